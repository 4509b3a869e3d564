Module 계산기_모듈

    ''' <summary>
    ''' This sentinel is left in C_최종계산값 on empty input or unbalanced parentheses, and 셋_계산 returns
    ''' it as text.
    ''' </summary>
    Private Const C_오류 = -9999999991

    ''' <summary>
    ''' Shared module state: every public entry clears and refills it, so calls must not overlap.
    ''' </summary>
    Private C_계산식리스트 As New List(Of String)


    Private C_스택 As New List(Of String)
    Private C_최종계산값 As Double
    Private C_후위값 As New List(Of String)

    Public 연산기준시간 As Date


    Public Function 셋_문자계산(ByVal 계산식 As String) As String
        '결과값에서 [NOW] [WEEK] [HOUR] [MINUTE] [TOTALMIN]

        계산식 = 계산식.Replace("=", "")
        C_계산식리스트.Clear()

        문자문자식분리하기_루틴(Trim(계산식))

        Return C_계산식리스트.Item(0)
    End Function

    Public Function 셋_좌표계산(ByVal 계산식 As String) As Rectangle
        '좌표값 연산
        '숫자 {} +- 만 처리함 .. 단  { }는 또다른  문제가 될듯함

        Dim brack = 0
        계산식 = 계산식.Replace(" ", "")
        계산식 = 계산식.Replace("=", "")
        C_계산식리스트.Clear()


        For S = 1 To 계산식.Length
            If Mid(계산식, S, 1) = "{" Then brack += 1
            If Mid(계산식, S, 1) = "}" Then brack -= 1
        Next

        ' An unbalanced brace returns an all-zero rectangle, while a parse failure below returns X
        ' = -999, so callers can tell the two apart. Only the net count is checked.
        If Not (brack = 0) Then 'BRACK이 있을경우.. 추가 검사임 ..
            Return New Rectangle(0, 0, 0, 0) '실패
        End If


        좌표문자식분리하기_루틴(계산식)      '문자를 분리하고
        Try
            ' The single remaining token is "x,y,w,h". Fewer than four fields throws and yields X
            ' = -999.
            Return New Rectangle(Val(C_계산식리스트.Item(0).Split(",")(0)), Val(C_계산식리스트.Item(0).Split(",")(1)), Val(C_계산식리스트.Item(0).Split(",")(2)), Val(C_계산식리스트.Item(0).Split(",")(3)))
        Catch ex As Exception
            Return New Rectangle(-999, 0, 0, 0)
        End Try
    End Function

    Public Function 셋_계산(ByVal 계산식 As String) As String
        C_최종계산값 = 0
        계산식 = 계산식.Replace(" ", "")
        계산하기_루틴(계산식)
        '*********************************************************************
        '* 결과값 리턴
        '*********************************************************************
        Return Trim(Str(C_최종계산값))

    End Function

    Private Function 계산하기_루틴(ByVal 계산식 As String) As Boolean

        Dim S As Integer, M = 0

        Dim 계산 = 계산식.Replace("=", "")
        계산 = 계산.Replace(",", "")

        ' A bare "0" returns at once. After that check, an empty expression is an error.
        If Trim(계산) = "0" Then
            C_최종계산값 = 0
            Return True
        End If


        C_계산식리스트.Clear()
        If 계산.Length = 0 Then
            C_최종계산값 = C_오류
            Return False
        End If

        For S = 1 To 계산.Length
            If Mid(계산, S, 1) = "(" Then M += 1
            If Mid(계산, S, 1) = ")" Then M -= 1
        Next
        If Not (M = 0) Then 'BRACK이 있을경우.. 추가 검사임 ..
            C_최종계산값 = C_오류
            Return False
        End If

        문자식분리하기_루틴(계산)      '문자를 분리하고
        중위2후위_함수()                    '후위계산 리스트에 넣고
        후위2합계_함수()                    '숫자로 바꾼다

        Return True

    End Function

    Private Function 셋푸시(ByVal 값 As String) As Boolean
        셋푸시 = False
        C_스택.Add(값)
    End Function

    ''' <summary>
    ''' An empty stack yields "", which Val reads as 0. This is what makes a leading minus work:
    ''' "-5" becomes postfix 5 - and evaluates as 0 - 5 = -5.
    ''' </summary>
    Private Function 겟팝() As String
        Try
            겟팝 = C_스택.Item(C_스택.Count - 1)
            C_스택.RemoveAt(C_스택.Count - 1)
        Catch ex As Exception
            겟팝 = ""
            C_스택.Clear()
        End Try
    End Function

    Private Function 겟탑_스택() As String
        If C_스택.Count = 0 Then Return "♥"
        Try
            Return C_스택.Item(C_스택.Count - 1)
        Catch ex As Exception
            Return "♥"
        End Try
    End Function

    Private Function 이즈_연산자(ByVal 값 As String) As Boolean
        If 값 = "+" Or 값 = "-" Or 값 = "*" Or 값 = "×" Or 값 = "÷" Or 값 = "≒" _
            Or 값 = "/" Or 값 = "^" Or 값 = "\" Or 값 = "%" Then
            Return True
        Else
            Return False
        End If
    End Function

    Private Function 셋연산순위_계산(ByVal 값 As String) As Integer
        ' "(" ranks 0, so no operator pops past an open parenthesis.
        If 값 = "(" Then
            셋연산순위_계산 = 0
        ElseIf 값 = "+" Or 값 = "-" Then
            셋연산순위_계산 = 1
        ElseIf 값 = "*" Or 값 = "/" Or 값 = "\" Or 값 = "×" Or 값 = "÷" Or 값 = "≒" Or 값 = "%" Then
            셋연산순위_계산 = 2
        ElseIf 값 = "^" Then
            셋연산순위_계산 = 3
        Else
            셋연산순위_계산 = 5
        End If
    End Function

    Private Sub 후위2합계_함수()
        Dim S As Integer
        Dim T = 1
        Dim 값 As String, 값1 As String, 계산 As Double

        C_스택.Clear()
        For S = 0 To C_후위값.Count - 1
            If C_후위값.Item(S) = "*" Or C_후위값.Item(S) = "×" Then
                Call 셋푸시(Val(겟팝()) * Val(겟팝()))
            ElseIf C_후위값.Item(S) = "+" Then
                Call 셋푸시(Val(겟팝()) + Val(겟팝()))
            ElseIf C_후위값.Item(S) = "/" Or C_후위값.Item(S) = "÷" Then
                값 = 겟팝()
                ' A zero divisor leaves the dividend unchanged, so 8/0 yields 8 instead of an
                ' error.
                If Val(값) = 0 Then
                    Call 셋푸시(Val(겟팝()) / 1)            '0으로 나눌수없음 그래서 .. 변경됨
                Else
                    Call 셋푸시(Val(겟팝()) / Val(값))
                End If
            ElseIf C_후위값.Item(S) = "\" Then
                값 = 겟팝()
                If Val(값) = 0 Then
                    Call 셋푸시(Val(겟팝()) / 1)            '0으로 나눌수없음 그래서 .. 변경됨
                Else
                    ' Int floors toward negative infinity: 7\2 gives 3 and -7\2 gives -4.
                    Call 셋푸시(Int(Val(겟팝()) / Val(값)))
                End If
            ElseIf C_후위값.Item(S) = "%" Then
                값 = 겟팝()
                If Val(값) = 0 Then
                    Call 셋푸시(Val(겟팝()) / 1)            '0으로 나눌수없음 그래서 .. 변경됨
                Else
                    Call 셋푸시(Val(겟팝()) Mod Val(값))
                End If
            ElseIf C_후위값.Item(S) = "≒" Then
                값 = 겟팝()
                값1 = 겟팝()
                ' Rounds the quotient up: 7≒2 gives 3.5, so Int(3.5)+1 = 4, while 6≒2 gives
                ' exactly 3. A zero divisor leaves the dividend as it is.
                If Val(값) = 0 Then
                    Call 셋푸시(Val(값1) / 1)            '0으로 나눌수없음 그래서 .. 변경됨
                Else
                    If ((값1 / 값) = Int(값1 / 값)) = True Then
                        Call 셋푸시(Val(값1) / Val(값))
                    Else
                        Call 셋푸시(Int(값1 / 값) + 1)
                    End If
                End If

            ElseIf C_후위값.Item(S) = "-" Then
                값 = 겟팝()
                Call 셋푸시(Val(겟팝()) - Val(값))
            ElseIf C_후위값.Item(S) = "^" Then
                값 = 겟팝()
                값1 = 겟팝()
                계산 = Val(값1)     'VB쪽에서 ^기능이 에러가 있으므로 직접 곱함
                ' The power is repeated multiplication: for 2^3, 2 is multiplied by 2 twice to get
                ' 8.
                If Val(값) > 1 Then
                    For T = 2 To Val(값)
                        계산 = 계산 * 값1
                    Next
                ElseIf Val(값) <> 1 Then
                    계산 = Val(값1) ^ Val(값)
                End If
                Call 셋푸시(계산)

            Else
                Call 셋푸시(C_후위값.Item(S))
            End If
        Next
        Try
            ' Only the top of the stack is taken as the result.
            C_최종계산값 = 겟팝()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub 중위2후위_함수()
        Dim S As Integer

        C_스택.Clear()
        C_후위값.Clear()
        For S = 0 To C_계산식리스트.Count - 1
            If C_계산식리스트.Item(S) = "(" Then
                Call 셋푸시(C_계산식리스트.Item(S))
            ElseIf C_계산식리스트.Item(S) = ")" Then
                Do
                    ' A ")" with no matching "(" simply stops at the empty stack.
                    If 겟탑_스택() = "♥" Then Exit Do
                    If 겟탑_스택() = "(" Then
                        Call 겟팝()
                        Exit Do
                    End If
                    C_후위값.Add(겟팝())
                Loop
            ElseIf 이즈_연산자(C_계산식리스트.Item(S)) = True Then
                ' VB And evaluates both sides, so 겟탑_스택 runs even on an empty stack; its "♥" rank
                ' of 5 keeps that harmless. Popping on equal rank makes every operator
                ' left-associative, ^ included: 2^3^2 gives (2^3)^2 = 64.
                Do While C_스택.Count <> 0 And 셋연산순위_계산(C_계산식리스트.Item(S)) <= 셋연산순위_계산(겟탑_스택())
                    C_후위값.Add(겟팝())
                Loop
                Call 셋푸시(C_계산식리스트.Item(S))
            Else
                ' Only a token that is exactly "0" or reads as a nonzero number enters the postfix
                ' list. Any other token that Val reads as zero is dropped.
                If Trim(C_계산식리스트.Item(S)) = "0" Or Not (Val(C_계산식리스트.Item(S)) = 0) Then
                    C_후위값.Add(C_계산식리스트.Item(S))
                End If
            End If
        Next
        Do
            Dim Q = 겟팝()
            If Trim(Q) = "" Then Exit Do
            C_후위값.Add(Q)
        Loop

    End Sub


    Private Sub 문자식분리하기_루틴(ByVal 문자식 As String)

        Dim S As Integer
        Dim O As New List(Of String)
        For S = 1 To 문자식.Length
            If 이즈_연산자(Mid(문자식, S, 1)) Or Mid(문자식, S, 1) = "(" Or Mid(문자식, S, 1) = ")" Then
                O.Add(Mid(문자식, S, 1))
                ' The Mid statement overwrites in place and keeps the length, so later positions
                ' stay aligned. Split on ▣ then leaves one operand slot before each operator plus
                ' a trailing one.
                Mid(문자식, S, 1) = "▣"
            ElseIf Asc(Mid(문자식, S, 1)) = 37 Then ' % 때문에 추가함
                O.Add(Mid(문자식, S, 1))
                Mid(문자식, S, 1) = "▣"
            ElseIf ((Not Asc(Mid(문자식, S, 1)) = 46)) And (Asc(Mid(문자식, S, 1)) < 48 Or Asc(Mid(문자식, S, 1)) > 57) Then
                '1.5같은것 예외처리 흠
            End If
        Next
        Dim C As String() = 문자식.Split("▣")
        For S = 0 To O.Count - 1
            If Trim(C(S)) <> "" Then C_계산식리스트.Add(C(S))
            Try
                C_계산식리스트.Add(O.Item(S))
            Catch ex As Exception

            End Try
        Next
        Try
            ' After the loop S equals O.Count, which is the slot of the operand after the last
            ' operator.
            If Trim(C(S)) <> "" Then C_계산식리스트.Add(C(S))
        Catch ex As Exception
        End Try


        ' Variables are resolved after splitting, so a value that contains operator characters is
        ' never split again.
        For S = 0 To C_계산식리스트.Count - 1
            C_계산식리스트.Item(S) = 계산식리스트_변수확인(C_계산식리스트.Item(S))
        Next

    End Sub

    Private Function 계산식리스트_변수확인(ByVal 문자 As String) As String

        If 이즈_연산자(문자) = False Then
            If 문자.ToString = Val(문자).ToString Then
            ElseIf IsNumeric(문자) Then
                문자 = Trim(Str(Val(문자)))
            Else
                If 문자 = "(" Or 문자 = ")" Then
                    계산식리스트_변수확인 = 문자
                Else
                    ' Whole seconds since 연산기준시간. If it was never set, this counts from the
                    ' minimum Date value.
                    If 문자.ToLower = "[now]" Then
                        계산식리스트_변수확인 = Str(Int((DateTime.Now - 연산기준시간).TotalSeconds))
                        Exit Function
                    End If
                    If 문자.ToLower = "[week]" Then
                        계산식리스트_변수확인 = Str(Now.DayOfWeek)
                        Exit Function
                    End If
                    If 문자.ToLower = "[hour]" Then
                        계산식리스트_변수확인 = Str(Now.Hour)
                        Exit Function
                    End If
                    If 문자.ToLower = "[minute]" Then
                        계산식리스트_변수확인 = Str(Now.Minute)
                        Exit Function
                    End If
                    If 문자.ToLower = "[totalmin]" Then
                        계산식리스트_변수확인 = Str((Now.Hour * 60) + Now.Minute)
                        Exit Function
                    End If

                    If InStr(문자.ToLower, "[rnd", CompareMethod.Text) > 0 Then
                        ' "[rnd10]" gives Mid from position 5 = "10]", Val reads 10, and the
                        ' result is a whole number from 1 to 10. Randomize reseeds from the system
                        ' timer on every call.
                        Dim RN As Integer = Val(Mid(문자, 5, 100))
                        Randomize()
                        Return CInt(Int(RN * Rnd() + 1))
                    End If

                    문자 = 변수값_가져오기(문자)    '변수냐 문자냐?
                    ' A missing variable or an empty value counts as 0 in numeric expressions.
                    If 문자 = "" Then 문자 = "0"    '문자가 없으면 0으로 해주자
                    '숫자면 바로 리턴하면됨 .. 바로리턴
                End If
            End If
        End If

        계산식리스트_변수확인 = 문자


    End Function

    Private Function 변수값_가져오기(ByVal 변수명 As String) As String

        Dim T As Integer
        Dim L As L_TREENode

        L = C_스크립.배열검색2노드_루틴(Trim(변수명), "0", T, -99)
        ' Here any nonzero T counts as found, while 문자값_가져오기 requires K = 1.
        If T Then
            Return L.VALUE
        Else
            Return "0"
        End If


    End Function

    Private Sub 문자문자식분리하기_루틴(ByVal 문자식 As String)

        Dim S As Integer
        Dim O As New List(Of String)
        Dim T = 0
        For S = 1 To 문자식.Length
            ' Quotes toggle T, so & and + inside a quoted literal stay as text and are not split.
            If Mid(문자식, S, 1) = """" And T = 0 Then
                T = 1
            ElseIf Mid(문자식, S, 1) = """" And T = 1 Then
                T = 0
            End If
            If T = 0 And (Mid(문자식, S, 1) = "&" Or Mid(문자식, S, 1) = "+") Then
                O.Add(Mid(문자식, S, 1))
                Mid(문자식, S, 1) = "▣"
            End If

        Next
        Dim C As String() = 문자식.Split("▣")
        S = 0
        If O.Count > 0 Then
            For S = 0 To O.Count - 1
                If Trim(C(S)) <> "" Then C_계산식리스트.Add(C(S))
                C_계산식리스트.Add(O.Item(S))
            Next
        End If
        If Trim(C(S)) <> "" Then C_계산식리스트.Add(C(S))

        If C_계산식리스트.Count > 0 Then
            For S = 0 To C_계산식리스트.Count - 1
                C_계산식리스트.Item(S) = 문자계산식리스트_변수확인(Trim(C_계산식리스트.Item(S)))
            Next
        End If

        Call 문자계산식리스트_계산하기()

    End Sub

    ''' <summary>
    ''' Folds left to right: [a,&amp;,b,&amp;,c] becomes [ab,&amp;,c] and then [abc]. Both &amp; and
    ''' + join text and never add numbers. Any other token in operator position collapses the result
    ''' to "".
    ''' </summary>
    Private Function 문자계산식리스트_계산하기() As String

        Dim TT As String

        If C_계산식리스트.Count = 0 Then C_계산식리스트.Add("")
        Do Until C_계산식리스트.Count = 1

            If C_계산식리스트.Item(1) = "&" Or C_계산식리스트.Item(1) = "+" Then
                Try
                    TT = C_계산식리스트.Item(0) & C_계산식리스트.Item(2)
                Catch ex As Exception
                    C_계산식리스트.Item(0) = ""
                    Exit Do
                End Try
            Else
                C_계산식리스트.Item(0) = ""
                Exit Do
            End If
            Try
                C_계산식리스트.RemoveAt(0)
                ' After RemoveAt(0) the operator sits at index 0 and the right operand at index 1,
                ' so this drops the right operand and index 0 then takes the joined text.
                C_계산식리스트.RemoveAt(1)
                C_계산식리스트.Item(0) = TT
            Catch ex As Exception
                C_계산식리스트.Item(0) = ""
                Exit Do
            End Try
        Loop

    End Function

    Private Function 문자계산식리스트_변수확인(ByVal 문자 As String) As String

        If Not (문자 = "&") And Not (문자 = "+") Then
            ' A token containing any quote is a literal and loses all its quotes. Otherwise an
            ' unknown name comes back as its own text, not as 0 as in the numeric path.
            If InStr(문자, """", CompareMethod.Text) > 0 Then
                문자계산식리스트_변수확인 = 문자.Replace("""", "")
            Else
                Try
                    문자계산식리스트_변수확인 = 문자값_가져오기(문자)
                Catch ex As Exception
                    문자계산식리스트_변수확인 = ""
                End Try
            End If

        Else
            문자계산식리스트_변수확인 = 문자
        End If

    End Function

    Private Function 문자값_가져오기(ByVal 변수명 As String) As String
        Dim K As Integer = Nothing
        Dim L As New L_TREENode
        Try
            L = C_스크립.배열검색2노드_루틴(Trim(변수명), "0", K, -99)
            If K = 1 Then
                Return L.VALUE
            Else
                Return 변수명
            End If
        Catch : Return ""
        End Try
    End Function


    Private Sub 좌표문자식분리하기_루틴(ByVal 문자식 As String)

        Dim S As Integer
        Dim O As New List(Of String)
        Dim T = 0
        For S = 1 To 문자식.Length
            ' Braces guard literal rectangles such as {10,-5,20,20}, so their minus signs are not
            ' taken as operators. T is an on/off flag, not a depth count.
            If Mid(문자식, S, 1) = "{" Then T = 1
            If Mid(문자식, S, 1) = "}" Then T = 0
            If T = 0 And (Mid(문자식, S, 1) = "+" Or Mid(문자식, S, 1) = "-") Then
                O.Add(Mid(문자식, S, 1))
                Mid(문자식, S, 1) = "▣"
            End If

        Next
        Dim C As String() = 문자식.Split("▣")
        S = 0
        If O.Count > 0 Then
            For S = 0 To O.Count - 1
                If Trim(C(S)) <> "" Then C_계산식리스트.Add(C(S))
                C_계산식리스트.Add(O.Item(S))
            Next
        End If
        If Trim(C(S)) <> "" Then C_계산식리스트.Add(C(S))

        If C_계산식리스트.Count > 0 Then
            For S = 0 To C_계산식리스트.Count - 1
                C_계산식리스트.Item(S) = 좌표계산식리스트_변수확인(C_계산식리스트.Item(S))
            Next
        End If


        Call 좌표계산식리스트_계산하기()
    End Sub

    Private Function 좌표계산식리스트_계산하기() As String


        Dim RR As Rectangle

        If C_계산식리스트.Count = 0 Then C_계산식리스트.Add("-999, 0, 0, 0")
        Do Until C_계산식리스트.Count = 1

            If C_계산식리스트.Item(1) = "+" Then
                Try
                    ' All four fields are added: 10,20,30,40 + 1,2,3,4 gives 11,22,33,44, so width
                    ' and height change too.
                    RR.X = Val(C_계산식리스트.Item(0).Split(",")(0)) + Val(C_계산식리스트.Item(2).Split(",")(0))
                    RR.Y = Val(C_계산식리스트.Item(0).Split(",")(1)) + Val(C_계산식리스트.Item(2).Split(",")(1))
                    RR.Width = Val(C_계산식리스트.Item(0).Split(",")(2)) + Val(C_계산식리스트.Item(2).Split(",")(2))
                    RR.Height = Val(C_계산식리스트.Item(0).Split(",")(3)) + Val(C_계산식리스트.Item(2).Split(",")(3))
                Catch ex As Exception
                    ' X = -999 is the failure marker, and 셋_좌표계산 passes it on as its own parse
                    ' failure.
                    C_계산식리스트.Item(0) = "-999, 0, 0, 0"
                    Exit Do
                End Try
            ElseIf C_계산식리스트.Item(1) = "-" Then
                Try
                    RR.X = Val(C_계산식리스트.Item(0).Split(",")(0)) - Val(C_계산식리스트.Item(2).Split(",")(0))
                    RR.Y = Val(C_계산식리스트.Item(0).Split(",")(1)) - Val(C_계산식리스트.Item(2).Split(",")(1))
                    RR.Width = Val(C_계산식리스트.Item(0).Split(",")(2)) - Val(C_계산식리스트.Item(2).Split(",")(2))
                    RR.Height = Val(C_계산식리스트.Item(0).Split(",")(3)) - Val(C_계산식리스트.Item(2).Split(",")(3))
                Catch ex As Exception
                    C_계산식리스트.Item(0) = "-999, 0, 0, 0"
                    Exit Do
                End Try
            Else
                C_계산식리스트.Item(0) = "-999, 0, 0, 0"
                Exit Do
            End If
            Try
                C_계산식리스트.RemoveAt(0)
                C_계산식리스트.RemoveAt(1)
                C_계산식리스트.Item(0) = RR.X & "," & RR.Y & "," & RR.Width & "," & RR.Height
            Catch ex As Exception
                C_계산식리스트.Item(0) = "-999, 0, 0, 0"
                Exit Do
            End Try
        Loop

    End Function

    Private Function 좌표계산식리스트_변수확인(ByVal 문자 As String) As String

        Dim 출력임시 As String = ""

        If 이즈_연산자(문자) = False Then

            Try
                ' The "[s" test comes first. So name[S] takes the child index from the node's
                ' VALUE, name[n] takes child n, {…} is a literal, and a bare name uses the node's
                ' own XYXY.
                If InStr(문자.ToLower, "[s", CompareMethod.Text) > 0 Then
                    출력임시 = 좌표값_가져오기(문자.Split("[")(0), "S")

                ElseIf InStr(문자.ToLower, "[", CompareMethod.Text) > 0 Then
                    출력임시 = 좌표값_가져오기(문자.Split("[")(0), Val(문자.Split("[")(1)))

                ElseIf InStr(문자.ToLower, "{", CompareMethod.Text) > 0 Then
                    문자 = 문자.Replace("{", "")
                    출력임시 = 문자.Replace("}", "")
                Else
                    출력임시 = 좌표값_가져오기(문자, "")
                End If

                좌표계산식리스트_변수확인 = 출력임시
            Catch ex As Exception
                좌표계산식리스트_변수확인 = "-999,0,0,0"
            End Try

        Else
            좌표계산식리스트_변수확인 = 문자
        End If

    End Function

    Private Function 좌표값_가져오기(ByVal 변수명 As String, ByVal 값 As String) As String
        Dim T As Boolean
        Dim L As New L_TREENode

        Try
            Dim K As Integer
            ' When the name is not found, Nothing is returned. It then fails to split and ends as
            ' the -999 marker.
            L = C_스크립.배열검색2노드_루틴(Trim(변수명), "0", T, -99)
            If T Then
                If 값 = "" Then 'XYXY
                    Return L.XYXY.X & "," & L.XYXY.Y & "," & L.XYXY.Width & "," & L.XYXY.Height
                ElseIf 값 = "S" Then
                    K = Val(L.VALUE)
                Else
                    K = Val(값)
                End If
                L = L.Nodes(K)
                Return L.XYXY.X & "," & L.XYXY.Y & "," & L.XYXY.Width & "," & L.XYXY.Height
            End If
        Catch
            Return "-999,0,0,0"
        End Try

    End Function

End Module
