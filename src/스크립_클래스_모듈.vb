Imports System.Drawing.Imaging
Imports System.IO
Imports System.Math
Imports AForge.Imaging
Imports AForge.Imaging.Filters
Imports System.Drawing.Drawing2D

''' <summary>
''' Holds the current script in C_스크립, a second set in C_외부스크립, the clipboards, and the
''' image-matching and text-reading helpers.
''' </summary>
Module 스크립_클래스_모듈

    Public C_스크립 As New C_MACRO_SET
    Public C_외부스크립 As New C_MACRO_SET
    Public C_현재작업노드 As New C_TREENode
    Public C_클립보드 As New List(Of 트리뷰_모듈.C_TREENode)
    Public L_클립보드 As New L_TREENode
    Public 타입리스트(30) As String
    ''' <summary>
    ''' The upper bound is 40, giving 41 entries. Steps index it by Val(ETC1), so ETC1 must stay
    ''' within 0 to 40.
    ''' </summary>
    Public 클릭시간리스트(40) As Single
    ''' <summary>
    ''' Built once, when the module is first used, so the initial, settings name, date and hour are
    ''' those of that moment. The hour is padded to two digits, so 7 becomes "07".
    ''' </summary>
    Public C_로그파일명 As String = C_실행경로 & "\LOG\" & C_스크립.게임이니셜 & "_" & C_선택셋팅파일명 & "_" & Date.Now.ToShortDateString & "_" & Right("0" & CStr(Date.Now.Hour), 2) & ".TXT"
    Public C_로그스샷명 As String = C_실행경로 & "\SCREEN\" & C_스크립.게임이니셜 & "_" & C_선택셋팅파일명 & "_" & Date.Now.ToShortDateString & "_" & Date.Now.ToShortTimeString.Replace(":", "") & ".PNG"
    Public 이전선택노드 As String
    Public 이전스크립트리 As New 트리뷰_모듈.C_TREENode
    Public C_추가인식률 As Integer = 0
    Public 인식문자 As String
    Public 스샷검색노드 As New L_TREENode
    Private 오픈비트맵 As Bitmap
    Public 이미지효과비트맵 As New Bitmap(1, 1)
    ''' <summary>
    ''' One macro script: the script tree, coordinate, image and clip groups, option controls and
    ''' screen settings. It loads from and saves to the .ST1 text format and its image files.
    ''' </summary>
    Public Class C_MACRO_SET
        Public 좌표변수 As New L_TREENode
        Public 이미지변수 As New L_TREENode
        Public 클립변수 As New L_TREENode
        Public 스크립트리 As New 트리뷰_모듈.C_TREENode
        Public 컨트롤변수 As New List(Of 옵션_컨트롤)
        ''' <summary>
        ''' Upper bounds are 12 and 10. The file format uses rows 0 to 11 and columns 0 to 9.
        ''' </summary>
        Public 컨트롤밑줄(12, 10) As Integer
        Public 스킬리스트 As New ListView
        Public 게임명 As String = "게임"
        Public 게임이니셜 As String = "GA"
        Public 게임제작자 As String = "sysanex"
        ''' <summary>
        ''' Holds the script resolution with the width in X and the height in Y; Width and Height
        ''' stay 0. 스크립시작아이콘 uses X and Y the same way.
        ''' </summary>
        Public 스크립해상도 As New Rectangle(800, 480, 0, 0)
        Public 스크립스타일 As Integer = 0
        Public 스크립채팅 As Integer = 0
        Public 스크립채팅방이름 As String = "게임GA_sysanex"
        Public 스크립앱체크횟수 As Integer = 10
        Public 스크립비율 As Integer = 1
        Public 스크립기준좌표 As Integer = 1
        Public 게임비트맵 As New Bitmap(600, 400)
        Public 스크립시작아이콘 As New Rectangle(100, 100, 0, 0)
        ''' <summary>
        ''' Slot 0 is the X scale and slot 1 the Y scale, each device size over script size.
        ''' </summary>
        Public 해상도배율(2) As Single
        Public RGB2BGR As Boolean = False
        ''' <summary>
        ''' Creates LOG, SET, SCRIPT and SCREEN under the program folder when they are missing.
        ''' </summary>
        Public Sub New()
            MyBase.New()
            셋_초기화()
            If Directory.Exists(My.Application.Info.DirectoryPath & "\LOG") = False Then
                Directory.CreateDirectory(My.Application.Info.DirectoryPath & "\LOG")
            End If
            If Directory.Exists(My.Application.Info.DirectoryPath & "\SET") = False Then
                Directory.CreateDirectory(My.Application.Info.DirectoryPath & "\SET")
            End If
            If Directory.Exists(My.Application.Info.DirectoryPath & "\SCRIPT") = False Then
                Directory.CreateDirectory(My.Application.Info.DirectoryPath & "\SCRIPT")
            End If
            If Directory.Exists(My.Application.Info.DirectoryPath & "\SCREEN") = False Then
                Directory.CreateDirectory(My.Application.Info.DirectoryPath & "\SCREEN")
            End If
        End Sub
        Public Sub 셋_트리(ByRef 노드 As 트리뷰_모듈.C_TREENode, ByVal 이름 As String, ByVal 텍스트 As String)
            노드.Nodes.Add(New 트리뷰_모듈.C_TREENode(이름, 텍스트))
        End Sub
        Public Sub 셋_트리(ByRef 노드 As 트리뷰_모듈.C_TREENode, ByVal 이름 As String, ByVal 텍스트 As String, ByVal 타입 As String)
            노드.Nodes.Add(New 트리뷰_모듈.C_TREENode(이름, 텍스트, 타입))
        End Sub
        ''' <summary>
        ''' Resets to an empty script: 시작서브 and 진행서브, one coordinate group, 앱체크영역 and 이벤트그룹, ten
        ''' clip groups, and the control placeholder at index 0.
        ''' </summary>
        Public Sub 셋_초기화()
            좌표변수.Nodes.Clear()
            이미지변수.Nodes.Clear()
            클립변수.Nodes.Clear()
            스크립트리.Nodes.Clear()
            좌표변수.Name = "일반그룹"
            이미지변수.Name = "이미지"
            스크립트리.Name = "메인"
            좌표변수.Text = "일반그룹"
            이미지변수.Text = "이미지"
            스크립트리.Text = "메인"
            클립변수.Name = "클립그룹"
            클립변수.Text = "클립그룹"
            스크립트리.Nodes.Add(New 트리뷰_모듈.C_TREENode("시작서브", "시작서브"))
            스크립트리.Nodes.Add(New 트리뷰_모듈.C_TREENode("진행서브", "진행서브"))
            좌표변수.Nodes.Add(New 트리뷰_모듈.L_TREENode("그룹1", "그룹1"))
            이미지변수.Nodes.Add(New 트리뷰_모듈.L_TREENode("앱체크영역", "앱체크영역"))
            이미지변수.Nodes.Add(New 트리뷰_모듈.L_TREENode("이벤트그룹", "이벤트그룹"))

            컨트롤변수.Clear()
            컨트롤변수.Add(New 옵션_컨트롤)
            For i = 0 To 9
                컨트롤밑줄(0, i) = 0
                컨트롤밑줄(1, i) = 0
                컨트롤밑줄(2, i) = 0
                컨트롤밑줄(3, i) = 0
                컨트롤밑줄(4, i) = 0
                컨트롤밑줄(5, i) = 0
            Next


            For i = 0 To 9
                클립변수.Nodes.Add(New 트리뷰_모듈.L_TREENode("클립그룹" & i, "클립그룹" & i))
            Next
            게임명 = "게임"
            게임이니셜 = "GA"
            게임제작자 = "sysanex"
            스크립해상도 = New Rectangle(800, 480, 0, 0)
            스크립스타일 = 스크립트_옵션.보통
            스크립비율 = 1
            스크립기준좌표 = 1
            스크립채팅 = 1
            스크립채팅방이름 = "게임GA_sysanex"
            게임비트맵 = New Bitmap(600, 400)
            스크립시작아이콘 = New Rectangle(100, 100, 0, 0)
            해상도배율(0) = 1.0
            해상도배율(1) = 1.0
            스크립앱체크횟수 = 10
        End Sub

        Public Sub 셋_기본서브()


            스크립트리.Nodes.Add(New 트리뷰_모듈.C_TREENode("스킬서브", "스킬서브", "0", "스킬서브"))
            스크립트리.Nodes.Add(New 트리뷰_모듈.C_TREENode("재부팅서브", "재부팅서브", "0", "부팅서브"))
            스크립트리.Nodes.Add(New 트리뷰_모듈.C_TREENode("앱체크서브", "앱체크서브", "0", "앱체크서브"))

        End Sub

        ''' <summary>
        ''' Nothing checks for an existing sub. A second call adds a duplicate name, which saving
        ''' then refuses.
        ''' </summary>
        Public Sub 셋_기본서브(ByVal 구분 As String)
            If 구분 = "스킬서브" Then 스크립트리.Nodes.Add(New 트리뷰_모듈.C_TREENode("스킬서브", "스킬서브", "0", "스킬서브"))
            If 구분 = "부팅서브" Then 스크립트리.Nodes.Add(New 트리뷰_모듈.C_TREENode("재부팅서브", "재부팅서브", "0", "부팅서브"))
            If 구분 = "앱체크서브" Then 스크립트리.Nodes.Add(New 트리뷰_모듈.C_TREENode("앱체크서브", "앱체크서브", "0", "앱체크서브"))

        End Sub

        ''' <summary>
        ''' Loads name.ST1 together with its image strip name.png and its main image name_MAIN.PNG.
        ''' Returns False when the file is missing or the header fails to parse; errors in the line
        ''' loop only end reading.
        ''' </summary>
        Public Function 스크립_불러오기_루틴(ByVal 파일명 As String) As Boolean
            Dim C_파일읽기ST1 As FileStream
            Dim SR As StreamReader
            Dim 잠시문자열1(), 잠시문자열2() As String
            Dim 임시문자열 As String
            Dim 타입 As Integer = 0

            오픈비트맵 = New Bitmap(200, 200)
            If System.IO.File.Exists(파일명) = False Then Return False
            ' When the image strip is missing, a blank 200×200 PNG is written first so the open
            ' below succeeds. With a strip that is not 600 wide, the second column is read from
            ' x=200 instead of x=300.
            If System.IO.File.Exists(파일명.Replace(".ST1", ".png")) = False Then
                오픈비트맵.Save(파일명.Replace(".ST1", ".png"))

            End If
            Try
                C_파일읽기ST1 = New FileStream(파일명.Replace(".ST1", ".png"), FileMode.Open, FileAccess.Read)
                오픈비트맵 = DirectCast(System.Drawing.Image.FromStream(C_파일읽기ST1, True), System.Drawing.Bitmap)
                C_파일읽기ST1.Close()
            Catch ex As Exception

            End Try

            Try
                ' The main image is copied into a new Bitmap, so it no longer depends on the
                ' stream that is closed next. If _MAIN.PNG cannot be read, the Catch keeps the
                ' previous 게임비트맵.
                C_파일읽기ST1 = New FileStream(파일명.Replace(".ST1", "_MAIN.PNG"), FileMode.Open, FileAccess.Read)
                게임비트맵 = New Bitmap(System.Drawing.Image.FromStream(C_파일읽기ST1, True))
                C_파일읽기ST1.Close()
            Catch ex As Exception

            End Try
            SR = New StreamReader(파일명)
            ' Header lines come in exactly the order 스크립_저장_루틴 writes them: name, initial, style,
            ' resolution as "X×Y", ratio mode, anchor mode, start icon as "X×Y", four underline
            ' rows, maker, chat flag, chat room name, app-check count and version. A line without
            ' "×" makes Split(...)(1) throw, which ends in the error box and False.
            Try

                게임명 = SR.ReadLine
                게임이니셜 = SR.ReadLine
                스크립스타일 = Val(SR.ReadLine)
                임시문자열 = SR.ReadLine
                스크립해상도 = New Rectangle(Val(임시문자열.Split("×")(0)), Val(임시문자열.Split("×")(1)), 0, 0)
                스크립비율 = Val(SR.ReadLine)
                스크립기준좌표 = Val(SR.ReadLine)
                ' Ratio mode 0 scales both axes by the height ratio, so shapes keep their aspect.
                ' Any other value scales each axis by its own ratio. Example: a 1280×720 device
                ' and an 800×480 script give 1.5 and 1.5 in mode 0, and 1.6 and 1.5 otherwise.
                ' C_ADB must already hold the device resolution when this runs.
                If 스크립비율 = 0 Then
                    해상도배율(0) = 기본모듈.C_ADB.해상도.Y / 스크립해상도.Y
                    해상도배율(1) = 기본모듈.C_ADB.해상도.Y / 스크립해상도.Y
                Else
                    해상도배율(0) = 기본모듈.C_ADB.해상도.X / 스크립해상도.X
                    해상도배율(1) = 기본모듈.C_ADB.해상도.Y / 스크립해상도.Y
                End If
                임시문자열 = SR.ReadLine
                스크립시작아이콘.X = Val(임시문자열.Split("×")(0))
                스크립시작아이콘.Y = Val(임시문자열.Split("×")(1))

                Dim 밑줄(4) As String
                밑줄(0) = SR.ReadLine
                밑줄(1) = SR.ReadLine
                밑줄(2) = SR.ReadLine
                밑줄(3) = SR.ReadLine

                ' Each underline line holds 30 fields. Fields 0–9 go to row i, 10–19 to row i+4
                ' and 20–29 to row i+8. The last two groups are optional: each stops at the first
                ' index past the end of the split line, and cells after that keep their previous
                ' values.
                For i = 0 To 3
                    Dim 임시밑줄() As String = 밑줄(i).Split("↔")
                    For j = 0 To 9
                        컨트롤밑줄(i, j) = Val(임시밑줄(j))
                    Next
                    Try
                        For j = 0 To 9
                            컨트롤밑줄(i + 4, j) = Val(임시밑줄(j + 10))
                        Next
                    Catch ex As Exception

                    End Try
                    Try
                        For j = 0 To 9
                            컨트롤밑줄(i + 8, j) = Val(임시밑줄(j + 20))
                        Next
                    Catch ex As Exception

                    End Try

                Next

                게임제작자 = SR.ReadLine
                If 게임제작자 = "" Then 게임제작자 = "sysanex"
                ' A maker line that contains the field separator is replaced by the default, the
                ' same as a blank one.
                If InStr(게임제작자, "↔", CompareMethod.Text) > 0 Then 게임제작자 = "sysanex"
                스크립채팅 = Val(SR.ReadLine)
                스크립채팅방이름 = SR.ReadLine
                ' A room name shorter than four characters after trimming turns chat off.
                If Trim(스크립채팅방이름).Length < 4 Then 스크립채팅 = 0
                ' The count goes to the script being read, so an imported script leaves the open
                ' one's alone. Counts of 1 to 4 are raised to 5; 0 and negatives pass unchanged.
                스크립앱체크횟수 = Val(SR.ReadLine)
                If 스크립앱체크횟수 > 0 And 스크립앱체크횟수 < 5 Then 스크립앱체크횟수 = 5
                Dim 버전 As String = SR.ReadLine
                If 버전 = "3" Or 버전 = "4" Or 버전 = "5" Then 버전 = "1.5이전"
                ' Reading stops at the first blank line or at end of file, where ReadLine gives
                ' Nothing and Trim gives an empty string. It also stops at the first line that
                ' throws. Everything read before that point stays loaded.
                Do While 1 = 1

                    Try
                        임시문자열 = SR.ReadLine
                        If Trim(임시문자열) = "" Then Exit Do
                        ' A separator line moves reading to the next section: 0 is the script
                        ' tree, 1 the coordinate groups, 2 the image groups and 3 the option
                        ' controls. Both the ten-heart and eleven-heart forms are accepted; saving
                        ' writes eleven. Lines after a fourth separator fall into no branch.
                        If (Trim(임시문자열) = "♥♥♥♥♥♥♥♥♥♥♥") Or (Trim(임시문자열) = "♥♥♥♥♥♥♥♥♥♥") Then
                            타입 = 타입 + 1
                        Else
                            잠시문자열1 = 임시문자열.Split("▶")
                            잠시문자열2 = 잠시문자열1(0).Split("\")
                            If 타입 = 0 Then
                                ' Section 0 lines must carry a path that starts at 메인. This test
                                ' also passes over the "0" filler lines written after the version,
                                ' since they hold neither marker.
                                If (InStr(임시문자열, "메인▶", CompareMethod.Text) = 0 And InStr(임시문자열, "메인\", CompareMethod.Text) = 0) Then GoTo 다음
                                Dim 임시트리4 As New 트리뷰_모듈.C_TREENode
                                임시트리4 = 스크립트리
                                For j = 1 To 잠시문자열2.Length - 1
                                    Try
                                        ' The empty If only reads .Name. A missing child comes
                                        ' back as Nothing, so reading .Name throws into the Catch.
                                        ' The Catch then creates that child and steps into it.
                                        If 임시트리4.Nodes.Item(잠시문자열2(j)).Name = "" Then
                                        End If
                                        임시트리4 = 임시트리4.Nodes.Item(잠시문자열2(j))
                                    Catch ex As Exception
                                        임시트리4.Nodes.Add(New 트리뷰_모듈.C_TREENode(잠시문자열2(j), 잠시문자열2(j)))
                                        임시트리4 = 임시트리4.Nodes.Item(잠시문자열2(j))
                                    End Try
                                Next
                                임시트리4.셋_전체값(잠시문자열1(1))
                            ElseIf (타입 = 1) Or (타입 = 2) Then
                                Dim 임시트리노드 As New 트리뷰_모듈.L_TREENode
                                If 타입 = 1 Then 임시트리노드 = 좌표변수
                                If 타입 = 2 Then 임시트리노드 = 이미지변수
                                ' Only the first two path levels are walked. For deeper paths the
                                ' loop moves no further, so the values land on the second-level
                                ' node.
                                For j = 1 To 잠시문자열2.Length - 1
                                    Try
                                        If j = 1 Then
                                            ' This is the same probe as in the script section.
                                            ' Reading .Name of a missing group throws, and the
                                            ' outer Catch adds the group.
                                            If 임시트리노드.Nodes.Item(잠시문자열2(j)).Name = "" Then

                                            End If
                                            임시트리노드 = 임시트리노드.Nodes.Item(잠시문자열2(j))
                                        ElseIf j = 2 Then
                                            Try
                                                ' At the second level an existing entry is not
                                                ' reused. Unless the path is one of the listed
                                                ' defaults, a new node is added, keyed "_T_" plus
                                                ' the line's first field plus the name, so two saved
                                                ' entries with the same name stay separate. Only a
                                                ' missing entry throws here, and it is then created
                                                ' under its plain name.
                                                If 임시트리노드.Nodes.Item(잠시문자열2(j)).Name = "" Then

                                                End If
                                                If (잠시문자열1(0) <> "일반그룹\그룹1") And (잠시문자열1(0) <> "이미지\앱체크영역") And (잠시문자열1(0) <> "이미지\이미지그룹\항목1") And (잠시문자열1(0) <> "이미지\이미지그룹\항목2") And (잠시문자열1(0) <> "이미지\이벤트그룹") Then
                                                    임시트리노드.Nodes.Add(New 트리뷰_모듈.L_TREENode("_T_" & 잠시문자열1(1).Split("↔")(0) & 잠시문자열2(j), "_T_" & 잠시문자열1(1).Split("↔")(0) & 잠시문자열2(j)))
                                                    임시트리노드 = 임시트리노드.Nodes.Item("_T_" & 잠시문자열1(1).Split("↔")(0) & 잠시문자열2(j))
                                                Else
                                                    임시트리노드 = 임시트리노드.Nodes.Item(잠시문자열2(j))
                                                End If
                                            Catch ex As Exception
                                                임시트리노드.Nodes.Add(New 트리뷰_모듈.L_TREENode(잠시문자열2(j), 잠시문자열2(j)))
                                                임시트리노드 = 임시트리노드.Nodes.Item(잠시문자열2(j))
                                            End Try
                                        End If
                                    Catch ex As Exception
                                        임시트리노드.Nodes.Add(New 트리뷰_모듈.L_TREENode(잠시문자열2(j), 잠시문자열2(j)))
                                        임시트리노드 = 임시트리노드.Nodes.Item(잠시문자열2(j))
                                    End Try
                                Next


                                임시트리노드.셋_전체값(잠시문자열1(1))

                            ElseIf 타입 = 3 Then
                                Dim 잠시문자열() As String
                                Dim 컨트롤 As New 옵션_컨트롤
                                If InStr(임시문자열, "0↔↔0↔0↔0↔0↔30↔21↔0", CompareMethod.Text) > 0 Then GoTo 다음
                                If InStr(임시문자열, "0↔↔0↔0↔0↔0↔60↔21↔0", CompareMethod.Text) > 0 Then GoTo 다음
                                잠시문자열 = 임시문자열.Split("↔")
                                컨트롤.타입 = Val(잠시문자열(0))
                                컨트롤.라벨 = 잠시문자열(1)
                                컨트롤.기본값 = 잠시문자열(2)
                                컨트롤.연동변수 = 잠시문자열(3)
                                컨트롤.위치크기 = New Rectangle(Val(잠시문자열(4)), Val(잠시문자열(5)), Val(잠시문자열(6)), Val(잠시문자열(7)))
                                컨트롤.탭 = Val(잠시문자열(8))
                                컨트롤변수.Add(컨트롤)
                            End If
                        End If
다음:
                    Catch ex As Exception
                        Exit Do
                    End Try
                Loop

                SR.Close()
                ' The strip is cut from row 0 in the same preorder the save routine drew it. Pixel
                ' arrays can only be built once the templates exist.
                Dim 죠인 As Integer = 0
                리스트_이미지불러오기_루틴(이미지변수, 죠인)
                원본이미지2변수_루틴(이미지변수)
            Catch ex As Exception
                MsgBox("스크립트 파일 읽기 오류")
                Return False
            End Try
            Return True
        End Function

        ''' <summary>
        ''' Matches on the VAL1 of the top-level subs, not on their names.
        ''' </summary>
        Public Function 스크립_서브확인(ByVal 구분 As String) As Boolean
            Dim 트리서브 As New 트리뷰_모듈.C_TREENode
            For j = 0 To 스크립트리.Nodes.Count - 1
                트리서브 = 스크립트리.Nodes.Item(j)
                If 트리서브.VAL1 = 구분 Then Return True
            Next
            Return False
        End Function



        ''' <summary>
        ''' Returns False without writing when names repeat or the file name is reserved. Otherwise
        ''' it rewrites the whole file.
        ''' </summary>
        Public Function 스크립_저장_루틴(ByVal 파일명 As String) As Boolean
            Dim 밑줄(4) As String
            Try
                ' Duplicate names are checked only among the direct children of the three roots.
                If 스크립_스크립트명_중복확인_루틴(스크립트리) = False Then Return False
                If 스크립_스크립트명_중복확인_루틴(좌표변수) = False Then Return False
                If 스크립_스크립트명_중복확인_루틴(이미지변수) = False Then Return False
                ' Saving over the default script name or over sample files is refused.
                If 파일명.Replace("/", "\") = (C_실행경로 & "\SCRIPT\SCRIPT.ST1").Replace("/", "\") Then
                    MsgBox("기본파일명입니다. 바꿔주세요")
                    Return False
                End If
                If InStr(파일명, "SAMPLE\샘플", CompareMethod.Text) > 0 Then
                    MsgBox("샘플파일입니다.")
                    Return False
                End If

                If Directory.Exists(C_실행경로 & "\SCRIPT") = False Then
                    Directory.CreateDirectory(C_실행경로 & "\SCRIPT")
                End If
                ' Every write below appends, so the target must not exist beforehand. The old file
                ' is moved to .BAK, and an older .BAK is deleted first because File.Move fails
                ' when the destination already exists.
                If System.IO.File.Exists(파일명 & ".BAK") Then
                    System.IO.File.Delete(파일명 & ".BAK")
                End If

                ' The .HTML file next to the script is removed on every save.
                If System.IO.File.Exists(파일명.Replace(".ST1", "") & ".HTML") Then
                    System.IO.File.Delete(파일명.Replace(".ST1", "") & ".HTML")
                End If
                If System.IO.File.Exists(파일명) Then
                    System.IO.File.Move(파일명, 파일명 & ".BAK")
                End If
                If System.IO.File.Exists(파일명) Then
                    System.IO.File.Delete(파일명)
                End If
                Dim 게임비트맵PNG파일명 As String = 파일명.Replace(".ST1", "_MAIN.PNG").Replace("\", "/")
                Try
                    게임비트맵.Save(게임비트맵PNG파일명, ImageFormat.Png)
                Catch ex As Exception

                End Try

                스크립_문자저장_루틴(파일명, 게임명)
                스크립_문자저장_루틴(파일명, 게임이니셜)
                스크립_문자저장_루틴(파일명, 스크립스타일)
                스크립_문자저장_루틴(파일명, 스크립해상도.X & "×" & 스크립해상도.Y)
                스크립_문자저장_루틴(파일명, 스크립비율)
                스크립_문자저장_루틴(파일명, 스크립기준좌표)
                스크립_문자저장_루틴(파일명, 스크립시작아이콘.X & "×" & 스크립시작아이콘.Y)

                밑줄(0) = ""
                밑줄(1) = ""
                밑줄(2) = ""
                밑줄(3) = ""
                For j = 0 To 9
                    밑줄(0) += 컨트롤밑줄(0, j) & "↔"
                    밑줄(1) += 컨트롤밑줄(1, j) & "↔"
                    밑줄(2) += 컨트롤밑줄(2, j) & "↔"
                    밑줄(3) += 컨트롤밑줄(3, j) & "↔"
                Next
                For j = 0 To 9
                    밑줄(0) += 컨트롤밑줄(4, j) & "↔"
                    밑줄(1) += 컨트롤밑줄(5, j) & "↔"
                    밑줄(2) += 컨트롤밑줄(6, j) & "↔"
                    밑줄(3) += 컨트롤밑줄(7, j) & "↔"
                Next

                For j = 0 To 9
                    밑줄(0) += 컨트롤밑줄(8, j) & "↔"
                    밑줄(1) += 컨트롤밑줄(9, j) & "↔"
                    밑줄(2) += 컨트롤밑줄(10, j) & "↔"
                    밑줄(3) += 컨트롤밑줄(11, j) & "↔"
                Next

                스크립_문자저장_루틴(파일명, 밑줄(0))
                스크립_문자저장_루틴(파일명, 밑줄(1))
                스크립_문자저장_루틴(파일명, 밑줄(2))
                스크립_문자저장_루틴(파일명, 밑줄(3))

                스크립_문자저장_루틴(파일명, 게임제작자)
                스크립_문자저장_루틴(파일명, 스크립채팅)
                스크립_문자저장_루틴(파일명, 스크립채팅방이름)
                스크립_문자저장_루틴(파일명, 스크립앱체크횟수)

                스크립_문자저장_루틴(파일명, 매니저버전)
                ' Five filler lines of "0" follow the version; the loader skips them as lines
                ' without a 메인 path. After them the image strip is written, which renumbers IMG_NO
                ' in preorder. Then come the script tree, coordinate groups, image groups and
                ' controls, each followed by a separator line.
                For j = 5 To 9
                    스크립_문자저장_루틴(파일명, 0)
                Next


                리스트_이미지저장_루틴(파일명)
                스크립트리_저장_루틴(파일명, 스크립트리)
                스크립_문자저장_루틴(파일명, "♥♥♥♥♥♥♥♥♥♥♥")
                배열트리_저장_루틴(파일명, 좌표변수)
                스크립_문자저장_루틴(파일명, "♥♥♥♥♥♥♥♥♥♥♥")
                배열트리_저장_루틴(파일명, 이미지변수)
                스크립_문자저장_루틴(파일명, "♥♥♥♥♥♥♥♥♥♥♥")
                컨트롤_저장_루틴(파일명)
                스크립_문자저장_루틴(파일명, "♥♥♥♥♥♥♥♥♥♥♥")
                Return True
            Catch ex As Exception
                MsgBox("저장중 오류가 발생했습니다.")
                Return False
            End Try
        End Function


        ''' <summary>
        ''' Each option control is written as one "↔"-separated line. Index 0 is the placeholder
        ''' added by 셋_초기화, so writing starts at index 1. Nothing is written when only the
        ''' placeholder exists.
        ''' </summary>
        Public Sub 컨트롤_저장_루틴(ByVal 파일명 As String)
            Dim C_파일저장 As StreamWriter
            Try
                C_파일저장 = New StreamWriter(파일명, True)
                Dim 임시문자열 As String
                If 컨트롤변수.Count < 2 Then
                    C_파일저장.Close()
                    Exit Sub
                End If
                For i = 1 To 컨트롤변수.Count - 1
                    임시문자열 = 컨트롤변수(i).타입 & "↔" & 컨트롤변수(i).라벨 & "↔" & 컨트롤변수(i).기본값 & "↔" & _
                        컨트롤변수(i).연동변수 & "↔" & 컨트롤변수(i).위치.X & "↔" & 컨트롤변수(i).위치.Y & "↔" & 컨트롤변수(i).위치.Width & "↔" & 컨트롤변수(i).위치.Height & "↔" & 컨트롤변수(i).탭
                    C_파일저장.WriteLine(임시문자열)
                Next
                C_파일저장.Close()
            Catch ex As Exception
                MsgBox("컨트롤 저장중 오류가 발생했습니다.")
            End Try
        End Sub

        ''' <summary>
        ''' Appends one line per node in preorder, in the form "path▶fields". The path is built by
        ''' walking up Level parents; a node A under 진행서브 gives "메인\진행서브\A". The loader passes
        ''' everything after ▶ to 셋_전체값, so this field order is the file format.
        ''' </summary>
        Public Sub 스크립트리_저장_루틴(ByVal 파일명 As String, ByVal 노드 As 트리뷰_모듈.C_TREENode)
            Dim C_파일저장 As StreamWriter
            Try
                C_파일저장 = New StreamWriter(파일명, True)
                Dim 임시문자열 As String
                임시문자열 = 노드.NO & "↔" & 노드.Text & "↔" & 노드.TYPE & "↔" & 노드.XYDEF & "↔" & 노드.XYXY.X & "↔" & 노드.XYXY.Y & "↔" & 노드.XYXY.Width & "↔" & 노드.XYXY.Height & "↔" & 노드.VAL1 & "↔" & 노드.VAL2 & "↔" & 노드.DELAY & "↔" & 노드.EXT1 & "↔" & 노드.EXT2 & "↔" & 노드.REPT & "↔" & 노드.ETC1 & "↔" & 노드.ETC2 & "↔" &
                    노드.ETC3 & "↔" & 노드.COMMET & "↔" & 노드.LOG & "↔" & 노드.OPT1 & "↔" & 노드.OPT2 & "↔" & 노드.OPT3 & "↔" & 노드.REMARK & "↔" & 노드.BBB5
                Dim 임시문자열2 As String = ""
                Dim 임시트리 As 트리뷰_모듈.C_TREENode = 노드
                If 임시트리.Level = 0 Then
                    임시문자열2 = 임시트리.Name
                Else
                    For i = 1 To 임시트리.Level
                        임시문자열2 = "\" & 임시트리.Name & 임시문자열2
                        임시트리 = 임시트리.Parent
                    Next
                    임시문자열2 = 임시트리.Name & 임시문자열2
                End If
                C_파일저장.WriteLine(임시문자열2 & "▶" & 임시문자열)
                C_파일저장.Close()
                For i = 0 To 노드.Nodes.Count - 1
                    스크립트리_저장_루틴(파일명, 노드.Nodes.Item(i))
                Next
            Catch ex As Exception
                MsgBox("스크립트 저장중 오류가 발생했습니다.")
            End Try
        End Sub

        ''' <summary>
        ''' Coordinate and image groups use the same path▶fields layout. Loading hands the fields to
        ''' L_TREENode.셋_전체값, so the order here must stay as it is.
        ''' </summary>
        Public Sub 배열트리_저장_루틴(ByVal 파일명 As String, ByVal 노드 As 트리뷰_모듈.L_TREENode)
            Dim C_파일저장 As StreamWriter
            Try
                C_파일저장 = New StreamWriter(파일명, True)
                Dim 임시문자열 As String
                임시문자열 = 노드.NO & "↔" & 노드.IMG_NO & "↔" & 노드.XYDEF & "↔" & 노드.XYXY.X & "↔" & 노드.XYXY.Y & "↔" & 노드.XYXY.Width & "↔" & 노드.XYXY.Height & "↔" & 노드.XYDEF2 & "↔" & 노드.XYWH.X & "↔" & 노드.XYWH.Y & "↔" & 노드.XYWH.Width & "↔" & 노드.XYWH.Height & "↔" & 노드.VAL1 & "↔" & 노드.VALUE & "↔" & 노드.IMG_RATE & "↔" & 노드.EFF_1 & "↔" & 노드.EFF_2 & "↔" & 노드.EFF_3 & "↔" & 노드.EFF_4 & "↔" & 노드.EFF_5 & "↔" & 노드.EFF_6 & "↔" & 노드.EFF_7 & "↔" & 노드.EFF_8 & "↔" & 노드.EFF_9 & "↔" & 노드.EFF_10
                Dim 임시문자열2 As String = ""
                Dim 임시트리 As 트리뷰_모듈.L_TREENode = 노드
                If 임시트리.Level = 0 Then
                    임시문자열2 = 임시트리.Name
                Else
                    For i = 1 To 임시트리.Level
                        임시문자열2 = "\" & 임시트리.Name & 임시문자열2
                        임시트리 = 임시트리.Parent
                    Next
                    임시문자열2 = 임시트리.Name & 임시문자열2
                End If
                C_파일저장.WriteLine(임시문자열2 & "▶" & 임시문자열)
                C_파일저장.Close()
                For i = 0 To 노드.Nodes.Count - 1
                    배열트리_저장_루틴(파일명, 노드.Nodes.Item(i))
                Next
            Catch ex As Exception
                MsgBox("변수(배열) 저장중 오류가 발생했습니다.")
            End Try
        End Sub

        ''' <summary>
        ''' Each value opens the file, appends one line and closes it. A file left from an earlier
        ''' run would be extended, not replaced.
        ''' </summary>
        Public Sub 스크립_문자저장_루틴(ByVal 파일명 As String, ByVal 문자 As String)
            Dim C_파일저장 As StreamWriter
            C_파일저장 = New StreamWriter(파일명, True)
            C_파일저장.WriteLine(문자)
            C_파일저장.Close()
        End Sub
        ''' <summary>
        ''' Find with False searches only this collection, so a count above 1 means two siblings
        ''' share a name. An empty collection passes.
        ''' </summary>
        Public Function 스크립_스크립트명_중복확인_루틴(ByVal 노드 As 트리뷰_모듈.C_TREENode)
            If 노드.Nodes.Count = 0 Then Return True
            For i = 0 To 노드.Nodes.Count - 1
                If 노드.Nodes.Find(노드.Nodes.Item(i).Name, False).Count > 1 Then
                    MsgBox(노드.Nodes.Item(i).Name & " - 중복된 서브명")
                    Return False
                End If
            Next
            Return True
        End Function
        Public Function 스크립_스크립트명_중복확인_루틴(ByVal 노드 As 트리뷰_모듈.L_TREENode)
            If 노드.Nodes.Count = 0 Then Return True
            For i = 0 To 노드.Nodes.Count - 1
                If 노드.Nodes.Find(노드.Nodes.Item(i).Name, False).Count > 1 Then
                    MsgBox(노드.Nodes.Item(i).Name & " - 중복된 그룹명")
                    Return False
                End If
            Next
            Return True
        End Function

        ''' <summary>
        ''' Numbers the node and all its descendants in preorder, starting from the counter passed
        ''' in, and advances the counter.
        ''' </summary>
        Public Sub 배열_이미지검색_루틴(ByRef 이미지번호 As Integer, ByVal 노드 As 트리뷰_모듈.L_TREENode)
            노드.IMG_NO = 이미지번호
            이미지번호 = 이미지번호 + 1

            For i = 0 To 노드.Nodes.Count - 1
                배열_이미지검색_루틴(이미지번호, 노드.Nodes.Item(i))
            Next

        End Sub

        ''' <summary>
        ''' Also sums XYWH.Height over the whole subtree, root included. That sum sizes the strip
        ''' canvas.
        ''' </summary>
        Public Sub 배열_이미지높이_루틴(ByRef 이미지높이 As Integer, ByRef 이미지번호 As Integer, ByVal 노드 As 트리뷰_모듈.L_TREENode)
            노드.IMG_NO = 이미지번호
            이미지번호 = 이미지번호 + 1
            이미지높이 = 이미지높이 + 노드.XYWH.Height

            For i = 0 To 노드.Nodes.Count - 1
                배열_이미지높이_루틴(이미지높이, 이미지번호, 노드.Nodes.Item(i))
            Next

        End Sub


        ''' <summary>
        ''' Cuts each node's templates out of the strip: IMG from x=0 and IMG2 from x=300 (x=200 for
        ''' a strip not 600 wide), both at the running height. Nodes at level 0, or with zero width
        ''' or height, are skipped and do not advance the offset. Example: heights 20 and 30 are
        ''' read at rows 0 and 20, and the next node starts at row 50. The function always returns
        ''' 0.
        ''' </summary>
        Public Function 리스트_이미지불러오기_루틴(ByVal 임시노드 As 트리뷰_모듈.L_TREENode, ByRef 이미지높이 As Integer) As Integer
            Dim 임시비트맵, 임시비트맵2 As Bitmap
            If 임시노드.Level > 0 And 임시노드.XYWH.Width > 0 And 임시노드.XYWH.Height > 0 Then
                임시비트맵 = New Bitmap(임시노드.XYWH.Width, 임시노드.XYWH.Height, PixelFormat.Format32bppRgb)
                Dim 비트맵그라픽 As Graphics = Graphics.FromImage(임시비트맵)
                비트맵그라픽.DrawImage(오픈비트맵, New Rectangle(0, 0, 임시노드.XYWH.Width, 임시노드.XYWH.Height), New Rectangle(0, 이미지높이, 임시노드.XYWH.Width, 임시노드.XYWH.Height), GraphicsUnit.Pixel)
                임시노드.IMG = 임시비트맵.Clone


                임시비트맵2 = New Bitmap(임시노드.XYWH.Width, 임시노드.XYWH.Height, PixelFormat.Format32bppRgb)
                Dim 비트맵그라픽2 As Graphics = Graphics.FromImage(임시비트맵2)
                If 오픈비트맵.Width = 600 Then
                    비트맵그라픽2.DrawImage(오픈비트맵, New Rectangle(0, 0, 임시노드.XYWH.Width, 임시노드.XYWH.Height), New Rectangle(300, 이미지높이, 임시노드.XYWH.Width, 임시노드.XYWH.Height), GraphicsUnit.Pixel)
                Else
                    비트맵그라픽2.DrawImage(오픈비트맵, New Rectangle(0, 0, 임시노드.XYWH.Width, 임시노드.XYWH.Height), New Rectangle(200, 이미지높이, 임시노드.XYWH.Width, 임시노드.XYWH.Height), GraphicsUnit.Pixel)
                End If
                임시노드.IMG2 = 임시비트맵2.Clone
                이미지높이 = 이미지높이 + 임시노드.XYWH.Height
            End If
            If 임시노드.Nodes.Count > 0 Then
                For i = 0 To 임시노드.Nodes.Count - 1
                    리스트_이미지불러오기_루틴(임시노드.Nodes.Item(i), 이미지높이)
                Next
            End If
            Return 0

        End Function

        ''' <summary>
        ''' Draws IMG at x=0 and IMG2 at x=300, both at the running height. This walk must advance
        ''' for the same nodes, in the same order, as 리스트_이미지불러오기_루틴. Otherwise every later template
        ''' is cut from the wrong rows. A node whose draw throws does not advance the offset.
        ''' </summary>
        Public Sub 리스트_이미지저장_루틴(ByVal 노드 As 트리뷰_모듈.L_TREENode, ByRef 이미지높이 As Integer, ByRef gbitmap As Graphics)

            If 노드.Level > 0 Then
                Try
                    If 노드.XYWH.Height = 0 Then
                        이미지높이 = 이미지높이 + 0
                    Else
                        gbitmap.DrawImage(노드.IMG, New Rectangle(0, 이미지높이, 노드.IMG.Width, 노드.IMG.Height), New Rectangle(0, 0, 노드.IMG.Width, 노드.IMG.Height), GraphicsUnit.Pixel)
                        gbitmap.DrawImage(노드.IMG2, New Rectangle(300, 이미지높이, 노드.IMG.Width, 노드.IMG.Height), New Rectangle(0, 0, 노드.IMG.Width, 노드.IMG.Height), GraphicsUnit.Pixel)
                        이미지높이 = 이미지높이 + 노드.XYWH.Height
                    End If
                Catch ex As Exception

                End Try

            End If

            If 노드.Nodes.Count > 0 Then
                For i = 0 To 노드.Nodes.Count - 1
                    리스트_이미지저장_루틴(노드.Nodes.Item(i), 이미지높이, gbitmap)
                Next
            End If
        End Sub


        ''' <summary>
        ''' The canvas is 600 wide and as tall as the summed heights. When that sum is 0 the Bitmap
        ''' constructor throws, and the Catch leaves the strip unwritten.
        ''' </summary>
        Public Sub 리스트_이미지저장_루틴(ByVal 파일명 As String)
            Dim 높이 As Integer = 0
            Dim i임시번호 As Integer = 0
            Dim 임시트리 As 트리뷰_모듈.L_TREENode
            Dim 임시비트맵2 As Bitmap

            Try
                배열_이미지높이_루틴(높이, i임시번호, 이미지변수)
                임시트리 = 이미지변수
                임시비트맵2 = New Bitmap(600, 높이)
                Dim 비트맵그라픽2 As Graphics = Graphics.FromImage(임시비트맵2)
                높이 = 0
                리스트_이미지저장_루틴(임시트리, 높이, 비트맵그라픽2)
                임시비트맵2.Save(파일명.Replace(".ST1", ".png").Replace("\", "/"), ImageFormat.Png)
            Catch ex As Exception

            End Try

        End Sub
        ''' <summary>
        ''' Looks a named array up in 좌표변수 first, then in 이미지변수; a name in brackets searches 클립변수
        ''' first instead. 반환값 is 1 on success. When neither root has the name, 반환값 is -1 and the
        ''' 이미지변수 root is returned. Blank, _지정_ and _시작아이콘_ return the 좌표변수 root with 1, and _검색좌표_
        ''' returns 스샷검색노드.
        ''' </summary>
        Public Function 배열검색2노드_루틴(ByVal 이름 As String, ByVal 배열옵션 As String, ByRef 반환값 As Integer, Optional ByVal 배열인덱스 As Integer = -99) As 트리뷰_모듈.L_TREENode
            Dim 임시노드 As New 트리뷰_모듈.L_TREENode
            Dim 값 As Integer

            반환값 = 1
            임시노드 = 좌표변수
            If Trim(이름) = "" Or Trim(이름) = "_지정_" Then
                Return 임시노드
            ElseIf Trim(이름) = "_시작아이콘_" Then
                Return 임시노드
            ElseIf Trim(이름) = "_검색좌표_" Then
                Return 스샷검색노드
            End If
            If Left(Trim(이름), 1) = "[" And Right(Trim(이름), 1) = "]" Then
                임시노드 = 클립변수
                이름 = 이름.Replace("[", "").Replace("]", "")
            End If
            For i = 0 To 1
                Try
                    임시노드 = 임시노드.Nodes.Item(이름)
                    임시노드.Name = 임시노드.Name
                    If 배열인덱스 = -99 Then
                        값 = Val(임시노드.VALUE)
                    Else
                        값 = 배열인덱스
                    End If
                    ' Option 1 only reports through 반환값 whether 값 is positive, as 1 or 0. Option 2
                    ' returns the child at index 값, taken from VALUE unless 배열인덱스 is given. Option
                    ' 0 returns the node itself. Any other option moves on to the next root and
                    ' ends with -1.
                    If 배열옵션 = "1" Then
                        If 값 > 0 Then 반환값 = 1 Else 반환값 = 0
                        Return 임시노드
                    ElseIf 배열옵션 = "2" Then
                        임시노드 = 임시노드.Nodes.Item(값)
                        임시노드.Name = 임시노드.Name
                        Return 임시노드
                    ElseIf 배열옵션 = "0" Then
                        Return 임시노드
                    End If
                Catch ex As Exception

                End Try
                임시노드 = 이미지변수
            Next
            반환값 = -1
            Return 임시노드
        End Function


        '--------------------------------------------------------------------------------------------
        Public Function 트리노드2_노드루틴(ByVal 이름 As String) As 트리뷰_모듈.C_TREENode
            Dim 임시 As New 트리뷰_모듈.C_TREENode
            Try
                임시 = 스크립트리

                ' These names, and any name not found, resolve to the 스크립트리 root.
                If Trim(이름) = "" Or Trim(이름) = "_지정_" Then
                    Return 임시
                End If
                If Trim(이름) = "" Or Trim(이름) = "_사용 안함_" Then
                    Return 임시
                End If
                트리노드2_노드루틴(임시, Trim(이름), 임시)
                Return 임시
            Catch ex As Exception
                MsgBox("지정된 스크립트가 잘못 설정되었습니다.")
            End Try
            Return 임시
        End Function

        ''' <summary>
        ''' Depth-first search by exact Name that stops at the first hit, so with duplicate names
        ''' the earliest in preorder wins. 검색노드 keeps its input when nothing matches, so the public
        ''' overload then returns the 스크립트리 root.
        ''' </summary>
        Private Function 트리노드2_노드루틴(ByVal 노드 As 트리뷰_모듈.C_TREENode, ByVal 이름 As String, ByRef 검색노드 As 트리뷰_모듈.C_TREENode) As Boolean
            If 트리노드2_노드루틴 = True Then
                Return True
            End If
            If 노드.Name = 이름 Then
                검색노드 = 노드
                Return True
            End If
            If 노드.Nodes.Count > 0 Then
                For i = 0 To 노드.Nodes.Count - 1
                    If 트리노드2_노드루틴(노드.Nodes.Item(i), 이름, 검색노드) = True Then
                        Return True
                    End If
                Next
            End If
            Return False
        End Function


        Public Function 셋_클릭렉트(ByVal 좌표 As Rectangle) As Rectangle
        End Function

        Public Function 셋_전체렉트(ByVal 좌표 As Rectangle) As Rectangle
            좌표.X = 0
            좌표.Y = 0
            좌표.Width = C_ADB.해상도.X
            좌표.Height = C_ADB.해상도.Y
            Return 좌표
        End Function

        ''' <summary>
        ''' Grows the rectangle by one pixel on each side. Left and top stop at 0, but the size
        ''' still grows by 2, so (0,5,10,10) becomes (0,4,12,12).
        ''' </summary>
        Public Function 셋_주변좌표(ByVal 좌표 As Rectangle) As Rectangle
            If 좌표.X > 0 Then 좌표.X = 좌표.X - 1
            If 좌표.Y > 0 Then 좌표.Y = 좌표.Y - 1
            좌표.Width = 좌표.Width + 2
            좌표.Height = 좌표.Height + 2
            Return 좌표
        End Function

        ''' <summary>
        ''' Maps a pair of points from script to device coordinates. 기준 picks an anchor on a 3×3
        ''' grid: 1, 4 and 7 scale from the left edge, 2, 5 and 8 from the centre, 3, 6 and 9 from
        ''' the right. Likewise 1–3 scale from the top, 4–6 from the middle and 7–9 from the bottom.
        ''' Width and Height are treated as the second point's X and Y, not as sizes. A 기준 of 0
        ''' counts as 1; other values leave that axis as given.
        ''' </summary>
        Public Function 셋_스케일좌표(ByVal 좌표 As Rectangle, ByVal 기준 As Integer) As Rectangle
            Try

                Dim 해상도중심좌표 As New Point(C_ADB.해상도.X / 2, C_ADB.해상도.Y / 2)
                Dim 스크립기준중심좌표 As New Point(스크립해상도.X / 2, 스크립해상도.Y / 2)
                Dim 해상도변환좌표 As New Point(C_ADB.해상도.X, C_ADB.해상도.Y)
                Dim 스크립기준변환좌표 As New Point(스크립해상도.X, 스크립해상도.Y)
                Dim 좌표1 As Rectangle = 좌표

                If 기준 = 0 Then 기준 = 1
                Select Case 기준
                    ' Products are Single and are rounded when stored into Integer fields, with
                    ' halves going to even: 333×1.5 = 499.5 becomes 500.
                    Case 1, 4, 7
                        좌표1.X = 좌표.X * 해상도배율(0)
                        좌표1.Width = 좌표.Width * 해상도배율(0)
                    Case 2, 5, 8
                        좌표1.X = 해상도중심좌표.X - (스크립기준중심좌표.X - 좌표.X) * 해상도배율(0)
                        좌표1.Width = 해상도중심좌표.X - (스크립기준중심좌표.X - 좌표.Width) * 해상도배율(0)
                    ' Right-anchored points keep their scaled distance from the right edge.
                    ' Example: script width 800, device width 1280 and scale 1.6 turn X 700 into
                    ' 1280 − 100×1.6 = 1120. Centre anchoring turns X 500 into 640 + 100×1.6 =
                    ' 800.
                    Case 3, 6, 9
                        좌표1.X = 해상도변환좌표.X - (스크립기준변환좌표.X - 좌표.X) * 해상도배율(0)
                        좌표1.Width = 해상도변환좌표.X - (스크립기준변환좌표.X - 좌표.Width) * 해상도배율(0)
                End Select
                Select Case 기준
                    Case 1, 2, 3
                        좌표1.Y = 좌표.Y * 해상도배율(1)
                        좌표1.Height = 좌표.Height * 해상도배율(1)
                    Case 4, 5, 6
                        좌표1.Y = 해상도중심좌표.Y - (스크립기준중심좌표.Y - 좌표.Y) * 해상도배율(1)
                        좌표1.Height = 해상도중심좌표.Y - (스크립기준중심좌표.Y - 좌표.Height) * 해상도배율(1)
                    Case 7, 8, 9
                        좌표1.Y = 해상도변환좌표.Y - (스크립기준변환좌표.Y - 좌표.Y) * 해상도배율(1)
                        좌표1.Height = 해상도변환좌표.Y - (스크립기준변환좌표.Y - 좌표.Height) * 해상도배율(1)
                End Select
                Return 좌표1
            Catch ex As Exception
                ' On any error the box is shown and an empty Rectangle is returned.
                MsgBox("해상도 또는 좌표기준 부분에 오류가 있습니다.")
            End Try
        End Function

        ''' <summary>
        ''' Works like 셋_스케일좌표, except that Width and Height are true sizes. They are only scaled;
        ''' only X and Y are anchored.
        ''' </summary>
        Public Function 셋_스케일렉트(ByVal 좌표 As Rectangle, ByVal 기준 As Integer) As Rectangle
            Try
                Dim 해상도중심좌표 As New Point(C_ADB.해상도.X / 2, C_ADB.해상도.Y / 2)
                Dim 스크립기준중심좌표 As New Point(스크립해상도.X / 2, 스크립해상도.Y / 2)
                Dim 해상도변환좌표 As New Point(C_ADB.해상도.X, C_ADB.해상도.Y)
                Dim 스크립기준변환좌표 As New Point(스크립해상도.X, 스크립해상도.Y)
                Dim 좌표1 As Rectangle = 좌표
                If 기준 = 0 Then 기준 = 1

                좌표1.Width = 좌표.Width * 해상도배율(0)
                좌표1.Height = 좌표.Height * 해상도배율(1)

                Select Case 기준
                    Case 1, 4, 7
                        좌표1.X = 좌표.X * 해상도배율(0)
                    Case 2, 5, 8
                        좌표1.X = 해상도중심좌표.X - (스크립기준중심좌표.X - 좌표.X) * 해상도배율(0)
                    Case 3, 6, 9
                        좌표1.X = 해상도변환좌표.X - (스크립기준변환좌표.X - 좌표.X) * 해상도배율(0)
                End Select
                Select Case 기준
                    Case 1, 2, 3
                        좌표1.Y = 좌표.Y * 해상도배율(1)
                    Case 4, 5, 6
                        좌표1.Y = 해상도중심좌표.Y - (스크립기준중심좌표.Y - 좌표.Y) * 해상도배율(1)
                    Case 7, 8, 9
                        좌표1.Y = 해상도변환좌표.Y - (스크립기준변환좌표.Y - 좌표.Y) * 해상도배율(1)
                End Select
                Return 좌표1
            Catch ex As Exception
                MsgBox("해상도 또는 좌표기준 부분에 오류가 있습니다.")
            End Try
        End Function


        ''' <summary>
        ''' For each top-level sub whose VAL1 is 스킬서브, writes an input script to
        ''' SET\&lt;initial&gt;_SKILL&lt;n&gt;.TXT and pushes it with C_ADB.COM_PUSH. The path is
        ''' relative to the current directory. n counts only skill subs, so it matches the item's
        ''' index in 스킬리스트.
        ''' </summary>
        Public Sub 셋_스킬스크립()
            Dim 임시스크립, 임시파일명 As String
            Dim 임시트리 As New 트리뷰_모듈.C_TREENode
            임시스크립 = ""
            스킬리스트.Items.Clear()
            ' Any exception ends the whole loop silently, and later skill subs get no file.
            Try
                Dim 스킬번호 As Integer = 0
                For j = 0 To 스크립트리.Nodes.Count - 1
                    임시트리 = 스크립트리.Nodes.Item(j)
                    If 임시트리.VAL1 = "스킬서브" Then
                        스킬리스트.Items.Add(임시트리.Name)
                        스킬리스트.Items.Item(스킬번호).Name = 스킬리스트.Items.Item(스킬번호).Text
                        스킬리스트.Items.Item(스킬번호).Tag = 게임이니셜 & "_SKILL" & Trim(스킬번호)
                        임시스크립 = "# Start of Script" & vbCrLf & "Type = user" & vbCrLf & "speed = 1.0" & vbCrLf & "start data >> " & vbCrLf
                        셋_스킬스크립(임시트리.Nodes.Item(0), 임시스크립)
                        임시파일명 = "SET/" & 스킬리스트.Items.Item(스킬번호).Tag & ".TXT"
                        Dim SW As New StreamWriter(임시파일명, False)
                        SW.Write(임시스크립)
                        SW.Close()
                        C_ADB.COM_PUSH(임시파일명, "")
                        스킬번호 = 스킬번호 + 1
                    End If
                Next
            Catch ex As Exception

            End Try

        End Sub

        ''' <summary>
        ''' Emits the events for this step, then follows only the first child. Steps form a chain of
        ''' first children; other siblings are not emitted.
        ''' </summary>
        Public Sub 셋_스킬스크립(ByVal 노드 As 트리뷰_모듈.C_TREENode, ByRef 문자 As String)
            Dim 임시스크립 As String = ""
            Dim 임시좌표 As Rectangle = 노드.XYXY
            Dim 임시좌표노드 As New 트리뷰_모듈.L_TREENode

            Dim 임시딜레이 As Integer
            Dim 좌표정상 As Boolean

            Try

                ' Key presses ignore REPT and are sent once.
                If 노드.TYPE = "클릭" Or 노드.TYPE = "드래그" Or 노드.TYPE = "키입력" Or 노드.TYPE = "더블클릭" Then
                    임시좌표노드 = 배열검색2노드_루틴(노드.VAL1, "0", 좌표정상)
                    ' A coordinate variable above level 0 supplies the point. The root, which is
                    ' returned for blank or unknown names, falls back to the node's own XYXY.
                    If 임시좌표노드.Level > 0 Then
                        임시좌표 = 셋_스케일좌표(임시좌표노드.XYXY, 임시좌표노드.XYDEF)
                    Else
                        임시좌표 = 셋_스케일좌표(노드.XYXY, 노드.XYDEF)
                    End If
                    ' This changes REPT on the node itself, so a repeat of 0 becomes "1" in the
                    ' script tree.
                    If Val(노드.REPT) = 0 Then 노드.REPT = "1"
                    ' DELAY is in seconds. 50 ms is taken off for the final wait, with 50 ms as
                    ' the floor: 0.5 gives 450, and 0.05 gives 50.
                    If 노드.DELAY * 1000 - 50 > 10 Then
                        임시딜레이 = (노드.DELAY * 1000) - 50
                    Else
                        임시딜레이 = 50
                    End If


                    ' The third argument of DispatchPointer is the MotionEvent action: 0 down, 1
                    ' up, 2 move.
                    If 노드.TYPE = "클릭" Then
                        Dim C_클릭대기 As Integer
                        ' ETC1 0 holds for 80 ms and ETC1 1 for 200 ms. Larger values read
                        ' 클릭시간리스트, in seconds.
                        If Val(노드.ETC1) = 0 Then
                            C_클릭대기 = 80
                        ElseIf Val(노드.ETC1) = 1 Then
                            C_클릭대기 = 200
                        Else
                            C_클릭대기 = 클릭시간리스트(Val(노드.ETC1)) * 1000
                        End If


                        For i = 1 To Val(노드.REPT)
                            임시스크립 = "DispatchPointer(0, 0, 0, " & 임시좌표.X & ", " & 임시좌표.Y & ", 0, 0, 0, 0, 0, 0, 0)" & vbCrLf
                            임시스크립 += "UserWait(" & C_클릭대기 & ")" & vbCrLf
                            임시스크립 += "DispatchPointer(0, 0, 1, " & 임시좌표.X & ", " & 임시좌표.Y & ", 0, 0, 0, 0, 0, 0, 0)" & vbCrLf
                            임시스크립 += "UserWait(" & 임시딜레이 & ")" & vbCrLf
                            문자 = 문자 & 임시스크립
                        Next

                    ElseIf 노드.TYPE = "더블클릭" Then
                        For i = 1 To Val(노드.REPT)
                            임시스크립 = "DispatchPointer(0, 0, 0, " & 임시좌표.X & ", " & 임시좌표.Y & ", 0, 0, 0, 0, 0, 0, 0)" & vbCrLf
                            ' Two taps, each held 100 ms when the listed time is above 0.5 s and
                            ' 70 ms otherwise, with 50 ms between them.
                            If 클릭시간리스트(Val(노드.ETC1)) > 0.5 Then
                                임시스크립 += "UserWait(100)" & vbCrLf
                            Else
                                임시스크립 += "UserWait(70)" & vbCrLf
                            End If
                            임시스크립 += "DispatchPointer(0, 0, 1, " & 임시좌표.X & ", " & 임시좌표.Y & ", 0, 0, 0, 0, 0, 0, 0)" & vbCrLf
                            임시스크립 += "UserWait(50)" & vbCrLf

                            임시스크립 += "DispatchPointer(0, 0, 0, " & 임시좌표.X & ", " & 임시좌표.Y & ", 0, 0, 0, 0, 0, 0, 0)" & vbCrLf
                            If 클릭시간리스트(Val(노드.ETC1)) > 0.5 Then
                                임시스크립 += "UserWait(100)" & vbCrLf
                            Else
                                임시스크립 += "UserWait(70)" & vbCrLf
                            End If
                            임시스크립 += "DispatchPointer(0, 0, 1, " & 임시좌표.X & ", " & 임시좌표.Y & ", 0, 0, 0, 0, 0, 0, 0)" & vbCrLf
                            임시스크립 += "UserWait(" & 임시딜레이 & ")" & vbCrLf

                            문자 = 문자 & 임시스크립
                        Next
                    ElseIf 노드.TYPE = "드래그" Then
                        Dim C_드래그대기 As Integer
                        Dim 임시이밴트2 As Integer = 20
                        ' The listed time in seconds times 50 gives the number of move steps, each
                        ' 20 ms apart. From 50 steps on, the steps are halved and spaced 40 ms
                        ' apart, so the drag lasts about as long: 1.2 s gives 60 steps, halved to
                        ' 30 × 40 ms, while 0.6 s gives 30 × 20 ms. The count must be at least 1,
                        ' since each step divides the distance by it.
                        C_드래그대기 = 클릭시간리스트(Val(노드.ETC1)) * 50
                        If C_드래그대기 >= 50 Then
                            C_드래그대기 = C_드래그대기 \ 2
                            임시이밴트2 = 40
                        End If
                        For i = 1 To Val(노드.REPT)
                            임시스크립 = "DispatchPointer(0, 0, 0, " & 임시좌표.X & ", " & 임시좌표.Y & ", 0, 0, 0, 0, 0, 0, 0)" & vbCrLf
                            임시스크립 += "UserWait(20)" & vbCrLf
                            ' Moves along the line from (X, Y) to (Width, Height); XYXY keeps the
                            ' end point in Width and Height.
                            For j = 0 To C_드래그대기
                                임시스크립 += "DispatchPointer(0, 0, 2, " & 임시좌표.X + Int((임시좌표.Width - 임시좌표.X) / C_드래그대기 * j) & ", " & 임시좌표.Y + Int((임시좌표.Height - 임시좌표.Y) / C_드래그대기 * j) & ", 0, 0, 0, 0, 0, 0, 0)" & vbCrLf
                                임시스크립 += "UserWait(" & 임시이밴트2 & ")" & vbCrLf
                            Next
                            임시스크립 += "DispatchPointer(0, 0, 2, " & 임시좌표.Width & ", " & 임시좌표.Height & ", 0, 0, 0, 0, 0, 0, 0)" & vbCrLf
                            임시스크립 += "UserWait(100)" & vbCrLf
                            임시스크립 += "DispatchPointer(0, 0, 1, " & 임시좌표.Width & ", " & 임시좌표.Height & ", 0, 0, 0, 0, 0, 0, 0)" & vbCrLf
                            임시스크립 += "UserWait(" & 임시딜레이 & ")" & vbCrLf
                            문자 = 문자 & 임시스크립
                        Next
                    ElseIf 노드.TYPE = "키입력" Then
                        임시스크립 = "DispatchPress(" & "KEYCODE_" & 노드.VAL2 & ")" & vbCrLf
                        임시스크립 += "UserWait(" & 임시딜레이 & ")" & vbCrLf
                        문자 = 문자 & 임시스크립
                    End If
                End If
                If 노드.Nodes.Count > 0 Then 셋_스킬스크립(노드.Nodes.Item(0), 문자)


            Catch ex As Exception

            End Try

        End Sub


    End Class
    ''' <summary>
    ''' Returns the search area for a multi-image check, in device coordinates. With 서치유무 1 it uses
    ''' the node's XYXY corners, or the whole script screen when those are empty or scale to
    ''' nothing. Otherwise it takes the bounding box of the children's XYWH. X and Y of -1 mean
    ''' there is no usable area.
    ''' </summary>
    Public Function 스크립_다중판단_영역_지정_루틴(ByVal 임시노드 As 트리뷰_모듈.L_TREENode, ByVal 서치유무 As Integer) As Rectangle
        ' Start values for the min/max search. X and Y only shrink from 3000, so coordinates must
        ' be below that. Width and Height hold the right and bottom edges until they are turned
        ' into sizes.
        Dim 영역 As New Rectangle(3000, 3000, 1, 1)

        Try
            If 서치유무 = 1 Then
                If 임시노드.XYXY.Width = 0 Or 임시노드.XYXY.Height = 0 Then
                    영역 = C_스크립.셋_스케일렉트(New Rectangle(0, 0, C_스크립.스크립해상도.X, C_스크립.스크립해상도.Y), C_스크립.이미지변수.XYDEF)
                Else
                    영역 = C_스크립.셋_스케일렉트(New Rectangle(임시노드.XYXY.X, 임시노드.XYXY.Y, 임시노드.XYXY.Width - 임시노드.XYXY.X, 임시노드.XYXY.Height - 임시노드.XYXY.Y), 임시노드.XYDEF)
                    If 영역.Width < 1 Or 영역.Height < 1 Then 영역 = C_스크립.셋_스케일렉트(New Rectangle(0, 0, C_스크립.스크립해상도.X, C_스크립.스크립해상도.Y), C_스크립.이미지변수.XYDEF)
                End If
            Else
                For j = 0 To 임시노드.Nodes.Count - 1
                    Dim 임시1 As New 트리뷰_모듈.L_TREENode
                    임시1 = 임시노드.Nodes.Item(j)
                    If 영역.X > 임시1.XYWH.X Then 영역.X = 임시1.XYWH.X
                    If 영역.Y > 임시1.XYWH.Y Then 영역.Y = 임시1.XYWH.Y
                    If 영역.Width < 임시1.XYWH.X + 임시1.XYWH.Width Then 영역.Width = 임시1.XYWH.X + 임시1.XYWH.Width
                    If 영역.Height < 임시1.XYWH.Y + 임시1.XYWH.Height Then 영역.Height = 임시1.XYWH.Y + 임시1.XYWH.Height
                Next
                영역 = C_스크립.셋_스케일렉트(New Rectangle(영역.X, 영역.Y, 영역.Width - 영역.X, 영역.Height - 영역.Y), 임시노드.XYDEF)
            End If

            ' Only sizes of exactly zero are flagged.
            If 영역.Width = 0 Or 영역.Height = 0 Then 영역.X = -1 : 영역.Y = -1
        Catch ex As Exception
            영역.X = -1
            영역.Y = -1
        End Try

        Return 영역
    End Function


    ''' <summary>
    ''' Picks the node to match and the screen area to capture. 그룹범위 0, or a node without children,
    ''' uses the node itself with 이미지변수 as parent. Otherwise it uses the child at 임시노드인덱스 with the
    ''' node as parent. An index past the end returns -1,-1 and leaves 리턴노드 untouched.
    ''' </summary>
    Public Function 스크립_영역_지정_루틴(ByVal 노드 As 트리뷰_모듈.L_TREENode, ByVal 서치방식 As Integer, ByVal 그룹범위 As Integer, ByRef 리턴노드 As 트리뷰_모듈.L_TREENode, Optional ByVal 임시노드인덱스 As Integer = 0) As Rectangle
        Dim 임시좌표노드, 임시좌표부모 As New 트리뷰_모듈.L_TREENode
        '서치방식 - 0-첫번째서치(단순구조)    1-마지막서치(그룹)  2-전체서치

        Try
            If 그룹범위 = 0 Then
                임시좌표부모 = C_스크립.이미지변수
                임시좌표노드 = 노드
            Else
                If 노드.Nodes.Count = 0 Then
                    임시좌표부모 = C_스크립.이미지변수
                    임시좌표노드 = 노드
                Else
                    If 임시노드인덱스 >= 노드.Nodes.Count Then
                        스크립_영역_지정_루틴.X = -1
                        스크립_영역_지정_루틴.Y = -1
                        Exit Function
                    End If
                    임시좌표부모 = 노드
                    임시좌표노드 = 노드.Nodes.Item(임시노드인덱스)
                End If
            End If

            ' Mode 0 captures only the node's own XYWH, anchored by XYDEF2. Mode 1 uses the
            ' parent's XYXY area. Mode 2 uses the parent's XYXY area, or the children's bounding
            ' box when that area is empty.
            If 서치방식 = 0 Then
                스크립_영역_지정_루틴 = C_스크립.셋_스케일렉트(임시좌표노드.XYWH, 임시좌표노드.XYDEF2)
            ElseIf 서치방식 = 1 Then
                If 임시좌표부모.XYXY.Width = 0 Or 임시좌표부모.XYXY.Height = 0 Then
                    스크립_영역_지정_루틴 = C_스크립.셋_스케일렉트(New Rectangle(0, 0, C_스크립.스크립해상도.X, C_스크립.스크립해상도.Y), C_스크립.이미지변수.XYDEF)
                Else
                    스크립_영역_지정_루틴 = C_스크립.셋_스케일렉트(New Rectangle(임시좌표부모.XYXY.X, 임시좌표부모.XYXY.Y, 임시좌표부모.XYXY.Width - 임시좌표부모.XYXY.X, 임시좌표부모.XYXY.Height - 임시좌표부모.XYXY.Y), 임시좌표부모.XYDEF)
                    If 스크립_영역_지정_루틴.Width < 1 Or 스크립_영역_지정_루틴.Height < 1 Then 스크립_영역_지정_루틴 = C_스크립.셋_스케일렉트(New Rectangle(0, 0, C_스크립.스크립해상도.X, C_스크립.스크립해상도.Y), C_스크립.이미지변수.XYDEF)
                End If
            ElseIf 서치방식 = 2 Then
                스크립_영역_지정_루틴 = New Rectangle(3000, 3000, 1, 1)
                If 임시좌표부모.XYXY.Width = 0 Or 임시좌표부모.XYXY.Height = 0 Then
                    For j = 0 To 임시좌표부모.Nodes.Count - 1
                        Dim 임시1 As New 트리뷰_모듈.L_TREENode
                        임시1 = 임시좌표부모.Nodes.Item(j)
                        If 스크립_영역_지정_루틴.X > 임시1.XYWH.X Then 스크립_영역_지정_루틴.X = 임시1.XYWH.X
                        If 스크립_영역_지정_루틴.Y > 임시1.XYWH.Y Then 스크립_영역_지정_루틴.Y = 임시1.XYWH.Y
                        If 스크립_영역_지정_루틴.Width < 임시1.XYWH.X + 임시1.XYWH.Width Then 스크립_영역_지정_루틴.Width = 임시1.XYWH.X + 임시1.XYWH.Width
                        If 스크립_영역_지정_루틴.Height < 임시1.XYWH.Y + 임시1.XYWH.Height Then 스크립_영역_지정_루틴.Height = 임시1.XYWH.Y + 임시1.XYWH.Height
                    Next
                    스크립_영역_지정_루틴 = C_스크립.셋_스케일렉트(New Rectangle(스크립_영역_지정_루틴.X, 스크립_영역_지정_루틴.Y, 스크립_영역_지정_루틴.Width - 스크립_영역_지정_루틴.X, 스크립_영역_지정_루틴.Height - 스크립_영역_지정_루틴.Y), 임시좌표부모.XYDEF)
                    If 스크립_영역_지정_루틴.Width < 1 Or 스크립_영역_지정_루틴.Height < 1 Then 스크립_영역_지정_루틴 = C_스크립.셋_스케일렉트(New Rectangle(0, 0, C_스크립.스크립해상도.X, C_스크립.스크립해상도.Y), C_스크립.이미지변수.XYDEF)
                Else
                    스크립_영역_지정_루틴 = C_스크립.셋_스케일렉트(New Rectangle(임시좌표부모.XYXY.X, 임시좌표부모.XYXY.Y, 임시좌표부모.XYXY.Width - 임시좌표부모.XYXY.X, 임시좌표부모.XYXY.Height - 임시좌표부모.XYXY.Y), 임시좌표부모.XYDEF)
                    If 스크립_영역_지정_루틴.Width < 1 Or 스크립_영역_지정_루틴.Height < 1 Then
                        스크립_영역_지정_루틴 = C_스크립.셋_스케일렉트(New Rectangle(0, 0, C_스크립.스크립해상도.X, C_스크립.스크립해상도.Y), C_스크립.이미지변수.XYDEF)
                    End If
                End If

            End If

            리턴노드 = 임시좌표노드


            If 스크립_영역_지정_루틴.Width = 0 Or 스크립_영역_지정_루틴.Height = 0 Then 스크립_영역_지정_루틴.X = -1 : 스크립_영역_지정_루틴.Y = -1

        Catch ex As Exception
            스크립_영역_지정_루틴.X = -1
            스크립_영역_지정_루틴.Y = -1
        End Try

    End Function

    ''' <summary>
    ''' Captures the screen through ADB and looks for a template. X below 0 means nothing was found:
    ''' -1 for no area or an error, -2 for no match. On success, Width holds the index of the
    ''' matching child (0 in single mode). 스샷검색노드 gets a copy of the matched node, with the found
    ''' position in device pixels.
    ''' </summary>
    Public Function 스크립_영역_스샷_루틴(ByVal 노드 As 트리뷰_모듈.L_TREENode, ByVal 서치방식 As Integer, ByVal 그룹범위 As Integer, ByRef 리턴노드 As 트리뷰_모듈.L_TREENode, ByVal 일괄검색 As Integer) As Rectangle
        Dim 영역넘버, 영역, 임시영역, 검색영역, 리턴영역 As Rectangle
        Dim 스크랩 As Bitmap
        Dim 임시좌표노드 As 트리뷰_모듈.L_TREENode

        영역 = New Rectangle(-2, -2, 2, 2)
        리턴영역 = Nothing
        임시영역 = Nothing

        스크랩 = New Bitmap(10, 10)
        검색영역 = New Rectangle(0, 0, 0, 0)
        영역넘버 = New Rectangle(-2, -2, 2, 2)
        Try

            임시좌표노드 = 리턴노드
            If 그룹범위 = 0 Or 그룹범위 = 1 Then
                영역 = 스크립_영역_지정_루틴(노드, 서치방식, 그룹범위, 임시좌표노드, Val(노드.VALUE))
                If 영역.X = -1 And 영역.Y = -1 Then Return 영역
                ' Mode 0 captures one extra pixel around the template.
                If 서치방식 = 0 Then 영역 = C_스크립.셋_주변좌표(영역)
                C_ADB.COM_RAW("SET/" & C_선택셋팅파일명 & "." & C_스크립.게임이니셜 & "P", 영역, "")

                스크랩 = C_ADB.RAW2IMG("SET/" & C_선택셋팅파일명 & "." & C_스크립.게임이니셜 & "P", 영역, 영역)

                영역넘버 = 이미지판단_루틴(임시좌표노드, 스크랩, 임시좌표노드.EFF_1, 임시좌표노드.EFF_2, 임시좌표노드.EFF_3, 임시좌표노드.IMG_RATE, 0, New Point(0, 0))
                If 영역넘버.X < 0 Then Return 영역넘버

                스샷검색노드.셋_카피(임시좌표노드)

                리턴영역 = C_스크립.셋_스케일좌표(임시좌표노드.XYXY, 임시좌표노드.XYDEF)
                리턴영역.Width = 0


            Else
                If 서치방식 = 0 Then
                    ' With more than three children, mode 0 takes one capture of the bounding box
                    ' for all of them instead of one area per child.
                    If 노드.Nodes.Count > 3 Then 일괄검색 = 1
                End If
                ' Mode 2 (고정) always looks for each child at its place in one capture.
                If 서치방식 = 2 Then 일괄검색 = 1
                If 서치방식 = 1 Then
                    영역 = 스크립_영역_지정_루틴(노드, 서치방식, 그룹범위, 임시좌표노드, 0)
                    If 영역.X = -1 And 영역.Y = -1 Then Return 영역
                    C_ADB.COM_RAW("SET/" & C_선택셋팅파일명 & "." & C_스크립.게임이니셜 & "P", 영역, "")
                    스크랩 = C_ADB.RAW2IMG("SET/" & C_선택셋팅파일명 & "." & C_스크립.게임이니셜 & "P", 영역, 영역)
                ElseIf 일괄검색 = 1 Then
                    검색영역 = 스크립_영역_지정_루틴(노드, 2, 그룹범위, 임시좌표노드, 0)
                    If 검색영역.X = -1 And 검색영역.Y = -1 Then Return 검색영역
                    C_ADB.COM_RAW("SET/" & C_선택셋팅파일명 & "." & C_스크립.게임이니셜 & "P", 검색영역, "")
                    스크랩 = C_ADB.RAW2IMG("SET/" & C_선택셋팅파일명 & "." & C_스크립.게임이니셜 & "P", 검색영역, 검색영역)
                Else
                    ' Without a batch capture, a full screen is taken first. Each child below then
                    ' calls COM_RAW_PULL for its own area.
                    C_ADB.COM_RAW_PIC("")
                End If

                ' 일괄검색 × 20 puts 이미지판단_루틴 into crop mode. Each child's XYWH, one pixel larger on
                ' each side, is cut from the shared capture, using 검색영역's origin as the offset.
                For i = 0 To 노드.Nodes.Count - 1
                    임시좌표노드 = 노드.Nodes.Item(i)
                    If 서치방식 = 0 Then
                        ' A child with the same XYWH as the previous one reuses the current
                        ' capture.
                        If 임시좌표노드.XYWH.X <> 임시영역.X Or 임시좌표노드.XYWH.Y <> 임시영역.Y Or 임시좌표노드.XYWH.Width <> 임시영역.Width Or 임시좌표노드.XYWH.Height <> 임시영역.Height Then
                            영역 = 스크립_영역_지정_루틴(노드, 0, 2, 임시좌표노드, i)
                            If 영역.X = -1 And 영역.Y = -1 Then Return 영역
                            영역 = C_스크립.셋_주변좌표(영역)
                            임시영역 = 임시좌표노드.XYWH

                            If 일괄검색 = 0 Then
                                C_ADB.COM_RAW_PULL("SET/" & C_선택셋팅파일명 & "." & C_스크립.게임이니셜 & "P", 영역, "")
                                스크랩 = C_ADB.RAW2IMG("SET/" & C_선택셋팅파일명 & "." & C_스크립.게임이니셜 & "P", 영역, 영역)
                            End If
                        End If
                    End If
                    영역넘버 = 이미지판단_루틴(임시좌표노드, 스크랩, 임시좌표노드.EFF_1, 임시좌표노드.EFF_2, 임시좌표노드.EFF_3, 임시좌표노드.IMG_RATE, 일괄검색 * 20, New Point(검색영역.X, 검색영역.Y))

                    If 영역넘버.X >= 0 Then
                        리턴영역 = C_스크립.셋_스케일좌표(임시좌표노드.XYXY, 임시좌표노드.XYDEF)
                        스샷검색노드.셋_카피(임시좌표노드)
                        리턴영역.Width = i
                        Exit For
                    End If
                Next
            End If
            ' The found position is the capture origin plus the match offset inside the capture.
            If 영역넘버.X < 0 Then Return 영역넘버
            스샷검색노드.XYXY.X = 영역.X + 영역넘버.X
            스샷검색노드.XYXY.Y = 영역.Y + 영역넘버.Y
            스샷검색노드.XYXY.Width = 스샷검색노드.XYWH.Width
            스샷검색노드.XYXY.Height = 스샷검색노드.XYWH.Height

            ' Mode 1 also adds the scaled XYXY of the matched node to the capture origin and the
            ' match offset.
            If 서치방식 = 1 Then
                리턴영역.X = 영역.X + 리턴영역.X + 영역넘버.X
                리턴영역.Y = 영역.Y + 리턴영역.Y + 영역넘버.Y
            End If
            Return 리턴영역

        Catch ex As Exception
            리턴영역.X = -1
            리턴영역.Y = -1
            Return 리턴영역
        End Try
    End Function


    '--------------------------------------------------------------------------------------------

    Public Function 원본이미지2변수_루틴(ByVal 노드 As 트리뷰_모듈.L_TREENode) As Boolean
        ' Builds IMG_VAL from IMG with the node's effects, and IMG_FILTER from IMG2 unchanged, for
        ' the node and every descendant. The matchers run the same effect steps on the screen
        ' side, so both sides stay comparable. ReDim upper bounds make each array one larger than
        ' the image in both directions.
        Try
            ReDim 노드.IMG_VAL(노드.IMG.Width, 노드.IMG.Height, 4)
            ReDim 노드.IMG_FILTER(노드.IMG.Width, 노드.IMG.Height, 4)
            이미지2변수_루틴(노드.IMG, 노드.IMG_VAL)
            이미지2변수_루틴(노드.IMG2, 노드.IMG_FILTER)

            ' And binds tighter than Or. Contrast is skipped when EFF_1 to EFF_3 are all 0, or are
            ' 0, 128 and 255, which leaves values nearly unchanged.
            If 노드.EFF_1 = 0 And 노드.EFF_2 = 0 And 노드.EFF_3 = 0 Or 노드.EFF_1 = 0 And 노드.EFF_2 = 128 And 노드.EFF_3 = 255 Then
            Else
                이미지2변수_대비_루틴(노드.IMG_VAL, 노드.IMG.Width, 노드.IMG.Height, 노드.EFF_1, 노드.EFF_2, 노드.EFF_3)
            End If
            If 노드.EFF_4 <> 0 Then
                이미지2변수_교체_루틴(노드.IMG_VAL, 노드.IMG.Width, 노드.IMG.Height, 노드.EFF_4)
            End If
            ' EFF_5 codes are offset by 10, so they select the second group in 이미지2변수_교체처리_루틴.
            If 노드.EFF_5 <> 0 Then
                이미지2변수_교체_루틴(노드.IMG_VAL, 노드.IMG.Width, 노드.IMG.Height, 노드.EFF_5 + 10)
            End If
        Catch ex As Exception
        End Try


        ' The recursion sits outside the Try, so a node that fails still lets its children
        ' convert.
        If 노드.Nodes.Count > 0 Then
            For j = 0 To 노드.Nodes.Count - 1
                원본이미지2변수_루틴(노드.Nodes.Item(j))
            Next
        End If
        Return True
    End Function


    ''' <summary>
    ''' Copies B, G and R of each pixel into 리턴변수(x, y, 0..2); Format32bppRgb stores bytes in B, G,
    ''' R, X order. 리턴변수 must be at least as large as the bitmap. The work happens on a copy, so the
    ''' caller's bitmap is never locked.
    ''' </summary>
    Public Function 이미지2변수_루틴(ByVal 비트맵 As Bitmap, ByRef 리턴변수(,,) As Byte) As Boolean
        Dim i, j As Integer

        Try
            Dim 버퍼3 As Bitmap = New Bitmap(비트맵.Clone, 비트맵.Width, 비트맵.Height)
            Dim 임시비트맵 As Imaging.BitmapData = 버퍼3.LockBits(New Rectangle(0, 0, 비트맵.Width, 비트맵.Height), ImageLockMode.ReadWrite, PixelFormat.Format32bppRgb)
            Dim 포인터 As IntPtr = 임시비트맵.Scan0
            Dim 바디 As Integer = 임시비트맵.Stride

            For i = 0 To 비트맵.Width - 1
                For j = 0 To 비트맵.Height - 1
                    리턴변수(i, j, 0) = System.Runtime.InteropServices.Marshal.ReadByte(포인터, 바디 * j + 4 * i + 0)    '바탕화면색
                    리턴변수(i, j, 1) = System.Runtime.InteropServices.Marshal.ReadByte(포인터, 바디 * j + 4 * i + 1)
                    리턴변수(i, j, 2) = System.Runtime.InteropServices.Marshal.ReadByte(포인터, 바디 * j + 4 * i + 2)
                Next
            Next

            버퍼3.UnlockBits(임시비트맵)
            버퍼3.Dispose()
        Catch ex As Exception
            Return False
        End Try
        Return True
    End Function
    ''' <summary>
    ''' Same as above, for the 위치 area of 비트맵, which is drawn into a new bitmap first. Parts outside
    ''' the source come out as 0.
    ''' </summary>
    Public Function 이미지2변수_루틴(ByVal 비트맵 As Bitmap, ByRef 리턴변수(,,) As Byte, ByVal 위치 As Rectangle) As Boolean
        Dim i, j As Integer
        Try
            Dim 버퍼3 As Bitmap = New Bitmap(위치.Width, 위치.Height)
            Dim 임시변수 As Graphics = Graphics.FromImage(버퍼3)
            임시변수.DrawImage(비트맵.Clone, New Rectangle(0, 0, 위치.Width, 위치.Height), New Rectangle(위치.X, 위치.Y, 위치.Width, 위치.Height), GraphicsUnit.Pixel)

            임시변수.InterpolationMode = InterpolationMode.NearestNeighbor
            임시변수.SmoothingMode = SmoothingMode.HighQuality
            임시변수.PixelOffsetMode = PixelOffsetMode.HighQuality


            Dim 임시비트맵 As Imaging.BitmapData = 버퍼3.LockBits(New Rectangle(0, 0, 위치.Width, 위치.Height), ImageLockMode.ReadWrite, PixelFormat.Format32bppRgb)
            Dim 포인터 As IntPtr = 임시비트맵.Scan0
            Dim 바디 As Integer = 임시비트맵.Stride

            For i = 0 To 위치.Width - 1
                For j = 0 To 위치.Height - 1
                    리턴변수(i, j, 0) = System.Runtime.InteropServices.Marshal.ReadByte(포인터, 바디 * j + 4 * i + 0)    '바탕화면색
                    리턴변수(i, j, 1) = System.Runtime.InteropServices.Marshal.ReadByte(포인터, 바디 * j + 4 * i + 1)
                    리턴변수(i, j, 2) = System.Runtime.InteropServices.Marshal.ReadByte(포인터, 바디 * j + 4 * i + 2)
                Next
            Next

            버퍼3.UnlockBits(임시비트맵)
            버퍼3.Dispose()
        Catch ex As Exception
            Return False
        End Try
        Return True
    End Function

    Public Function 이미지2변수_대비_루틴(ByRef 리턴변수(,,) As Byte, ByVal 폭 As Integer, ByVal 높이 As Integer, ByVal 바1 As Integer, ByVal 바2 As Integer, ByVal 바3 As Integer) As Boolean
        Dim i, j As Integer
        Try
            For i = 0 To 폭 - 1
                For j = 0 To 높이 - 1
                    리턴변수(i, j, 0) = 이미지2변수_대비처리_루틴(바1, 바2, 바3, 리턴변수(i, j, 0))
                    리턴변수(i, j, 1) = 이미지2변수_대비처리_루틴(바1, 바2, 바3, 리턴변수(i, j, 1))
                    리턴변수(i, j, 2) = 이미지2변수_대비처리_루틴(바1, 바2, 바3, 리턴변수(i, j, 2))
                Next
            Next
        Catch ex As Exception
        End Try
        Return True
    End Function

    ''' <summary>
    ''' Piecewise linear curve: values up to 바1 give 0, values from 바1 to 바2 rise to 128, values
    ''' from 바2 to 바3 rise to 255, and values from 바3 on give 255. Example with 50, 100 and 200: 75
    ''' gives 64 and 150 gives 192. Expects 바1 ≤ 바2 ≤ 바3.
    ''' </summary>
    Public Function 이미지2변수_대비처리_루틴(ByVal 바1 As Integer, ByVal 바2 As Integer, ByVal 바3 As Integer, ByVal 값 As Byte) As Byte
        If 값 <= 바1 Then
            이미지2변수_대비처리_루틴 = 0
        ElseIf 값 > 바1 And 값 < 바2 Then
            이미지2변수_대비처리_루틴 = 128 / (바2 - 바1) * (값 - 바1)
        ElseIf 값 >= 바2 And 값 < 바3 Then
            이미지2변수_대비처리_루틴 = (128) / (바3 - 바2) * (값 - 바2) + 128
        Else
            이미지2변수_대비처리_루틴 = 256 - 1
        End If
    End Function
    Public Function 이미지2변수_교체_루틴(ByRef 버퍼(,,) As Byte, ByVal 폭 As Integer, ByVal 높이 As Integer, ByVal 값 As Integer) As Boolean
        Dim i, j As Integer
        Try
            For i = 0 To 폭 - 1
                For j = 0 To 높이 - 1
                    이미지2변수_교체처리_루틴(값, 버퍼(i, j, 0), 버퍼(i, j, 1), 버퍼(i, j, 2))
                Next
            Next
        Catch ex As Exception
        End Try
        Return True
    End Function


    ''' <summary>
    ''' Codes 1–3 come from EFF_4 and 11–16 from EFF_5. Codes 0 and 10, and any unlisted code, leave
    ''' the pixel alone. The buffers hold B, G and R in that order.
    ''' </summary>
    Public Function 이미지2변수_교체처리_루틴(ByVal 값 As Integer, ByRef 버퍼1 As Byte, ByRef 버퍼2 As Byte, ByRef 버퍼3 As Byte) As Boolean
        Try
            Select Case 값
                Case 0
                    Return True
                Case 1
                    If 버퍼1 = 0 And 버퍼2 = 0 And 버퍼3 = 0 Then
                        버퍼1 = 255
                        버퍼2 = 255
                        버퍼3 = 255
                    End If
                Case 2
                    If 버퍼1 = 255 And 버퍼2 = 255 And 버퍼3 = 255 Then
                        버퍼1 = 0
                        버퍼2 = 0
                        버퍼3 = 0
                    End If
                Case 3
                    버퍼1 = 255 - 버퍼1
                    버퍼2 = 255 - 버퍼2
                    버퍼3 = 255 - 버퍼3

                Case 10
                    Return True
                Case 11
                    If Not (버퍼1 = 0 And 버퍼2 = 0 And 버퍼3 = 0) Then
                        버퍼1 = 255
                        버퍼2 = 255
                        버퍼3 = 255
                    End If
                Case 12
                    If Not (버퍼1 = 255 And 버퍼2 = 255 And 버퍼3 = 255) Then
                        버퍼1 = 0
                        버퍼2 = 0
                        버퍼3 = 0
                    End If
                ' After thresholding, any pixel that is not pure black or pure white becomes
                ' B=255, G=0, R=0.
                Case 13
                    If 버퍼1 < 128 Then 버퍼1 = 0 Else 버퍼1 = 255
                    If 버퍼2 < 128 Then 버퍼2 = 0 Else 버퍼2 = 255
                    If 버퍼3 < 128 Then 버퍼3 = 0 Else 버퍼3 = 255

                    If 버퍼1 = 0 And 버퍼2 = 0 And 버퍼3 = 0 Then
                        Return True
                    ElseIf 버퍼1 = 255 And 버퍼2 = 255 And 버퍼3 = 255 Then
                        Return True

                    Else
                        버퍼1 = 255
                        버퍼2 = 0
                        버퍼3 = 0
                    End If


                Case 14
                    If 버퍼1 < 128 Then 버퍼1 = 0 Else 버퍼1 = 255
                    If 버퍼2 < 128 Then 버퍼2 = 0 Else 버퍼2 = 255
                    If 버퍼3 < 128 Then 버퍼3 = 0 Else 버퍼3 = 255

                ' Luma with weights of 306, 601 and 117 out of 1024 for R, G and B. White gives
                ' 255×1024 >> 10 = 255.
                Case 15
                    버퍼1 = (버퍼3 * 117 + 버퍼2 * 601 + 버퍼1 * 306) >> 10
                    버퍼2 = 버퍼1
                    버퍼3 = 버퍼1

                ' CInt widens before adding, since Byte + Byte overflows above 255.
                Case 16
                    버퍼1 = (CInt(버퍼1) + 버퍼2 + 버퍼3) \ 3
                    버퍼2 = 버퍼1
                    버퍼3 = 버퍼1
            End Select
        Catch ex As Exception
        End Try

        Return True
    End Function



    ''' <summary>
    ''' Scales the image to 200×200 with nearest-neighbour sampling, so 리턴변수 must hold 200×200.
    ''' </summary>
    Public Function 이미지2변수_필터_루틴xxx(ByVal 임시이미지 As Bitmap, ByRef 리턴변수(,,) As Byte) As Boolean
        Dim 필터이미지 As New Bitmap(200, 200)
        Dim 임시변수 As Graphics = Graphics.FromImage(필터이미지)
        임시변수.SmoothingMode = SmoothingMode.HighQuality       '부드럽지만 시간이 좀... 거리다 
        임시변수.InterpolationMode = InterpolationMode.NearestNeighbor
        임시변수.PixelOffsetMode = PixelOffsetMode.HighQuality

        임시변수.DrawImage(임시이미지.Clone, New Rectangle(0, 0, 200, 200), New Rectangle(0, 0, 임시이미지.Width, 임시이미지.Height), GraphicsUnit.Pixel)
        Call 이미지2변수_루틴(필터이미지, 리턴변수)
        Return True
    End Function

    ''' <summary>
    ''' Averages the colour of 사본. The bitmap must not be empty, since the integer division by its
    ''' area would throw.
    ''' </summary>
    Public Function 이미지색상_루틴(ByVal 노드 As 트리뷰_모듈.L_TREENode, ByVal 사본 As Bitmap) As Color
        Dim 비트단위변수(,,) As Byte
        Dim 임시색상 As Color
        Dim i, j As Integer
        Dim R, G, B As Long

        ReDim 비트단위변수(사본.Width, 사본.Height, 4)
        Call 이미지2변수_루틴(사본, 비트단위변수)


        For i = 0 To 사본.Width - 1
            For j = 0 To 사본.Height - 1
                R = R + 비트단위변수(i, j, 2)
                G = G + 비트단위변수(i, j, 1)
                B = B + 비트단위변수(i, j, 0)
            Next
        Next
        R = R \ (사본.Width * 사본.Height)
        G = G \ (사본.Width * 사본.Height)
        B = B \ (사본.Width * 사본.Height)
        임시색상 = Color.FromArgb(R, G, B)
        Return 임시색상
    End Function

    ''' <summary>
    ''' Runs one colour through the node's effect steps, stored as B, G, R like a one-pixel image.
    ''' </summary>
    Public Function 이미지색상_효과루틴(ByVal 노드 As 트리뷰_모듈.L_TREENode, ByVal 색상 As Color) As Color
        Dim 비트단위변수(1, 1, 4) As Byte
        비트단위변수(0, 0, 0) = 색상.B
        비트단위변수(0, 0, 1) = 색상.G
        비트단위변수(0, 0, 2) = 색상.R

        If 노드.EFF_1 = 0 And 노드.EFF_2 = 0 And 노드.EFF_3 = 0 Or 노드.EFF_1 = 0 And 노드.EFF_2 = 128 And 노드.EFF_3 = 255 Then
        Else
            이미지2변수_대비_루틴(비트단위변수, 1, 1, 노드.EFF_1, 노드.EFF_2, 노드.EFF_3)
        End If
        If 노드.EFF_4 <> 0 Then
            이미지2변수_교체_루틴(비트단위변수, 1, 1, 노드.EFF_4)
        End If
        If 노드.EFF_5 <> 0 Then
            이미지2변수_교체_루틴(비트단위변수, 1, 1, 노드.EFF_5 + 10)
        End If
        Return Color.FromArgb(비트단위변수(0, 0, 2), 비트단위변수(0, 0, 1), 비트단위변수(0, 0, 0))
    End Function
    ''' <summary>
    ''' Matches 원본 inside 배경 with AForge at threshold 인식률, from 0 to 1. Mode 0 keeps only the first
    ''' match; other modes keep all of them. Returns the first match's similarity, or 0 when there
    ''' is none or on error. The template must fit inside the background.
    ''' </summary>
    Public Function Aforge_다중판단_매칭(ByVal 배경 As Bitmap, ByVal 원본 As Bitmap, ByVal 인식률 As Single, ByRef 매칭 As List(Of Rectangle), ByVal 구분 As Integer) As Single
        Dim 버퍼5 As Bitmap = 배경.Clone(New Rectangle(0, 0, 배경.Width, 배경.Height), PixelFormat.Format24bppRgb)
        Dim 버퍼6 As Bitmap = 원본.Clone(New Rectangle(0, 0, 원본.Width, 원본.Height), PixelFormat.Format24bppRgb)


        Try
            Dim 임시이미지 As Bitmap = 버퍼5.Clone(New Rectangle(0, 0, 버퍼5.Width, 버퍼5.Height), PixelFormat.Format24bppRgb)
            Dim 임시이미지2 As Bitmap = 버퍼6.Clone(New Rectangle(0, 0, 버퍼6.Width, 버퍼6.Height), PixelFormat.Format24bppRgb)
            Dim tm As ExhaustiveTemplateMatching = New ExhaustiveTemplateMatching(인식률)
            Dim matchings2 As TemplateMatch() = tm.ProcessImage(임시이미지, 임시이미지2)
            If matchings2.Count > 0 Then
                If 구분 = 0 Then
                    매칭.Add(matchings2(0).Rectangle)
                Else
                    For i = 0 To matchings2.Count - 1
                        매칭.Add(matchings2(i).Rectangle)
                    Next
                End If
                Return matchings2(0).Similarity
            End If
        Catch ex As Exception
        End Try
        Return 0
    End Function

    ''' <summary>
    ''' Produces the processed screen part (비교이미지) and the processed template (원본이미지) for one child.
    ''' 판단타입 0 cuts the child's XYWH moved back by 오프셋 and fails on a negative origin; 1 uses all of
    ''' 사본.
    ''' </summary>
    Public Function 이미지다중판단_이미지처리루틴(ByVal 노드 As 트리뷰_모듈.L_TREENode, ByVal 사본 As Bitmap, ByVal 판단타입 As Integer, ByRef 비교이미지 As Bitmap, ByRef 원본이미지 As Bitmap, ByVal 오프셋 As Point) As Boolean
        Dim 비트단위변수(,,) As Byte
        '판단타입 - True-영역잡기, False-전체잡기
        Dim 영역 As Rectangle
        Try

            If 판단타입 = 0 Then
                ReDim 비트단위변수(노드.XYWH.Width, 노드.XYWH.Height, 4)
                Dim 임시영역 As Rectangle = New Rectangle(노드.XYWH.X - 오프셋.X, 노드.XYWH.Y - 오프셋.Y, 노드.XYWH.Width, 노드.XYWH.Height)
                If 임시영역.X < 0 Or 임시영역.Y < 0 Then
                    Return False
                End If
                Call 이미지2변수_루틴(사본, 비트단위변수, New Rectangle(노드.XYWH.X - 오프셋.X, 노드.XYWH.Y - 오프셋.Y, 노드.XYWH.Width, 노드.XYWH.Height))
                영역.Width = 노드.XYWH.Width
                영역.Height = 노드.XYWH.Height
            Else
                ReDim 비트단위변수(사본.Width, 사본.Height, 4)
                Call 이미지2변수_루틴(사본, 비트단위변수)
                영역.Width = 사본.Width
                영역.Height = 사본.Height
            End If
            If 노드.EFF_1 = 0 And 노드.EFF_2 = 0 And 노드.EFF_3 = 0 Or 노드.EFF_1 = 0 And 노드.EFF_2 = 128 And 노드.EFF_3 = 255 Then
            Else
                Call 이미지2변수_대비_루틴(비트단위변수, 영역.Width, 영역.Height, 노드.EFF_1, 노드.EFF_2, 노드.EFF_3)
            End If
            If 노드.EFF_4 <> 0 Then
                이미지2변수_교체_루틴(비트단위변수, 영역.Width, 영역.Height, 노드.EFF_4)
            End If
            If 노드.EFF_5 <> 0 Then
                이미지2변수_교체_루틴(비트단위변수, 영역.Width, 영역.Height, 노드.EFF_5 + 10)
            End If
            비교이미지 = 변수2이미지_루틴(비트단위변수, 영역.Width, 영역.Height)
            원본이미지 = 변수2이미지_루틴(노드.IMG_VAL, 노드.IMG.Width, 노드.IMG.Height)
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Checks a group of images that must appear together. Child 0 is searched first; for each hit,
    ''' every further child is checked at its stored place moved by the same displacement. At least
    ''' two children are needed: with only one, no hit is ever returned. Returns (-2,-2) when
    ''' nothing fits.
    ''' </summary>
    Public Function 이미지다중판단_루틴(ByVal 노드 As 트리뷰_모듈.L_TREENode, ByVal 사본 As Bitmap, ByVal 서치유무 As Integer, ByVal 오프셋 As Point) As Rectangle
        Dim 영역이미지, 배경이미지 As Bitmap
        Dim 임시정확도 As String
        Dim 시작노드, 임시다중노드 As New 트리뷰_모듈.L_TREENode
        Dim 좌표리스트1, 좌표리스트2 As New List(Of Rectangle)
        영역이미지 = New Bitmap(10, 10)
        배경이미지 = New Bitmap(10, 10)

        시작노드 = 노드.Nodes.Item(0)
        임시정확도 = (Val(시작노드.IMG_RATE) - C_추가인식률 / 2) / 100

        ' The threshold is a fraction: IMG_RATE 90 with C_추가인식률 4 gives (90 − 2) / 100 = 0.88.
        If 서치유무 = 0 Then
            If 이미지다중판단_이미지처리루틴(시작노드, 사본, 0, 영역이미지, 배경이미지, 오프셋) = False Then Return New Rectangle(-2, -2, 1, 1)
            If Aforge_다중판단_매칭(영역이미지, 배경이미지, 임시정확도, 좌표리스트1, 0) = 0 Then Return New Rectangle(-2, -2, 1, 1)
        Else
            If 이미지다중판단_이미지처리루틴(시작노드, 사본, 1, 영역이미지, 배경이미지, 오프셋) = False Then Return New Rectangle(-2, -2, 1, 1)
            If Aforge_다중판단_매칭(영역이미지, 배경이미지, 임시정확도, 좌표리스트1, 1) = 0 Then Return New Rectangle(-2, -2, 1, 1)
        End If


        Try
            For i = 0 To 좌표리스트1.Count - 1
                For j = 1 To 노드.Nodes.Count - 1
                    임시다중노드 = 노드.Nodes.Item(j)
                    임시정확도 = (Val(임시다중노드.IMG_RATE) - C_추가인식률 / 2) / 100
                    좌표리스트2.Clear()

                    Try
                        If 서치유무 = 0 Then       '0-부분서치
                            If 이미지다중판단_이미지처리루틴(임시다중노드, 사본, 0, 영역이미지, 배경이미지, New Point(오프셋.X, 오프셋.Y)) = False Then Exit For
                        Else
                            If 이미지다중판단_이미지처리루틴(임시다중노드, 사본, 0, 영역이미지, 배경이미지, New Point(시작노드.XYWH.X - 좌표리스트1.Item(i).X, 시작노드.XYWH.Y - 좌표리스트1.Item(i).Y)) = False Then Exit For
                        End If

                        If Aforge_다중판단_매칭(영역이미지, 배경이미지, 임시정확도, 좌표리스트2, 0) = 0 Then Exit For
                    Catch ex As Exception
                        Exit For
                    End Try

                Next
                ' The list is cleared for each child and filled only on a match. The loop reaches
                ' the last child only when every earlier one matched, so a non-empty list means
                ' all children matched.
                If 좌표리스트2.Count > 0 Then
                    If 서치유무 = 0 Then       '0-부분서치
                        Return New Rectangle(시작노드.XYWH.X, 시작노드.XYWH.Y, 1, 1)
                    Else
                        Return New Rectangle(좌표리스트1.Item(i).X + 오프셋.X, 좌표리스트1.Item(i).Y + 오프셋.Y, 1, 1)
                    End If
                End If
            Next
            Return New Rectangle(-2, -2, 1, 1)
        Catch ex As Exception
            Return New Rectangle(-2, -2, 1, 1)
        End Try


    End Function


    ''' <summary>
    ''' 판단타입 10 and up cuts the node's XYWH, one pixel larger on each side, out of 사본, whose origin
    ''' sits at 오프셋 on the screen. Example: XYWH (100,50,20,10) with offset (90,40) cuts
    ''' (9,9,22,12). Otherwise all of 사본 is searched. Returns the match's top-left inside 사본, or
    ''' (-2,-2).
    ''' </summary>
    Public Function 이미지판단_루틴(ByVal 노드 As 트리뷰_모듈.L_TREENode, ByVal 사본 As Bitmap, ByVal 이펙1 As Integer, ByVal 이펙2 As Integer, ByVal 이펙3 As Integer, ByVal 정확도 As String, ByVal 판단타입 As Integer, ByVal 오프셋 As Point) As Rectangle
        Dim 비트단위변수(,,) As Byte
        Dim 영역 As Rectangle
        If 판단타입 >= 10 Then
            판단타입 = 판단타입 Mod 10
            ReDim 비트단위변수(노드.XYWH.Width + 2, 노드.XYWH.Height + 2, 4)
            Call 이미지2변수_루틴(사본, 비트단위변수, New Rectangle(노드.XYWH.X - 1 - 오프셋.X, 노드.XYWH.Y - 1 - 오프셋.Y, 노드.XYWH.Width + 2, 노드.XYWH.Height + 2))
            영역.Width = 노드.XYWH.Width + 2
            영역.Height = 노드.XYWH.Height + 2
        Else
            ReDim 비트단위변수(사본.Width, 사본.Height, 4)
            Call 이미지2변수_루틴(사본, 비트단위변수)
            영역.Width = 사본.Width
            영역.Height = 사본.Height
        End If

        ' The accuracy is lowered by half of C_추가인식률, so 90 with 10 becomes 85.
        Try
            If 이펙1 = 0 And 이펙2 = 0 And 이펙3 = 0 Or 이펙1 = 0 And 이펙2 = 128 And 이펙3 = 255 Then
            Else
                Call 이미지2변수_대비_루틴(비트단위변수, 영역.Width, 영역.Height, 이펙1, 이펙2, 이펙3)
            End If
            If 노드.EFF_4 <> 0 Then
                이미지2변수_교체_루틴(비트단위변수, 영역.Width, 영역.Height, 노드.EFF_4)
            End If
            If 노드.EFF_5 <> 0 Then
                이미지2변수_교체_루틴(비트단위변수, 영역.Width, 영역.Height, 노드.EFF_5 + 10)
            End If

            정확도 = Val(정확도) - C_추가인식률 / 2

            Dim 배경이미지 As Bitmap = 변수2이미지_루틴(비트단위변수, 영역.Width, 영역.Height)
            Dim 원본이미지 As Bitmap = 변수2이미지_루틴(노드.IMG_VAL, 노드.IMG.Width, 노드.IMG.Height)
            Dim 좌표 As New Point(-2, -2)
            ' 90 + EFF_6 selects the matcher: a result ending in 0 gives plain matching, and any
            ' other ending uses IMG2 as a mask.
            If Aforge_매칭(90 + 노드.EFF_6, 배경이미지, 원본이미지, 노드.IMG2, 정확도, 좌표) > 0 Then
                Return New Rectangle(좌표.X, 좌표.Y, 1, 1)
            Else
                Return New Rectangle(-2, -2, 1, 1)
            End If

        Catch ex As Exception
            GoTo 다음1
        End Try
        Exit Function
다음1:
        Return New Rectangle(-2, -2, 1, 1)
    End Function

    Public Function 이미지멀티판단_루틴(ByVal 노드 As 트리뷰_모듈.L_TREENode, ByVal 사본 As Bitmap, ByVal 영역 As Rectangle, ByVal 시작위치 As Point) As Rectangle
        Dim 영역크기 As Rectangle
        Dim 비트단위변수(영역.Width, 영역.Height, 4) As Byte
        Call 이미지2변수_루틴(사본, 비트단위변수, New Rectangle(영역.X, 영역.Y, 영역.Width, 영역.Height))
        영역크기.Width = 영역.Width
        영역크기.Height = 영역.Height

        Try
            If 노드.EFF_1 = 0 And 노드.EFF_2 = 0 And 노드.EFF_3 = 0 Or 노드.EFF_1 = 0 And 노드.EFF_2 = 128 And 노드.EFF_3 = 255 Then
            Else
                Call 이미지2변수_대비_루틴(비트단위변수, 영역크기.Width, 영역크기.Height, 노드.EFF_1, 노드.EFF_2, 노드.EFF_3)
            End If
            If 노드.EFF_4 <> 0 Then
                이미지2변수_교체_루틴(비트단위변수, 영역크기.Width, 영역크기.Height, 노드.EFF_4)
            End If
            If 노드.EFF_5 <> 0 Then
                이미지2변수_교체_루틴(비트단위변수, 영역크기.Width, 영역크기.Height, 노드.EFF_5 + 10)
            End If

            Dim 정확도 As String = (노드.IMG_RATE - C_추가인식률 / 2)

            Dim 배경이미지 As Bitmap = 변수2이미지_루틴(비트단위변수, 영역크기.Width, 영역크기.Height)
            Dim 원본이미지 As Bitmap = 변수2이미지_루틴(노드.IMG_VAL, 노드.IMG.Width, 노드.IMG.Height)
            Dim 좌표 As New Point(-2, -2)

            If Aforge_매칭(200 + 노드.EFF_6, 배경이미지, 원본이미지, 노드.IMG2, 정확도, 좌표) > 0 Then
                Return New Rectangle(좌표.X, 좌표.Y, 1, 1)
            Else
                Return New Rectangle(-2, -2, 1, 1)
            End If

        Catch ex As Exception

        End Try
        Return New Rectangle(-2, -2, 1, 1)
    End Function

    Public Function 이미지판단_루틴(ByVal 구분 As Integer, ByVal 노드 As 트리뷰_모듈.L_TREENode, ByVal 사본 As Bitmap, ByVal 정확도 As String) As Boolean
        Dim 비트단위변수(사본.Width, 사본.Height, 4) As Byte
        정확도 = Val(정확도) - C_추가인식률 / 2


        Try
            Call 이미지2변수_루틴(사본, 비트단위변수)
            If 노드.EFF_1 = 0 And 노드.EFF_2 = 0 And 노드.EFF_3 = 0 Or 노드.EFF_1 = 0 And 노드.EFF_2 = 128 And 노드.EFF_3 = 255 Then

            Else
                Call 이미지2변수_대비_루틴(비트단위변수, 사본.Width, 사본.Height, 노드.EFF_1, 노드.EFF_2, 노드.EFF_3)
            End If
            If 노드.EFF_4 <> 0 Then
                이미지2변수_교체_루틴(비트단위변수, 사본.Width, 사본.Height, 노드.EFF_4)
            End If
            If 노드.EFF_5 <> 0 Then
                이미지2변수_교체_루틴(비트단위변수, 사본.Width, 사본.Height, 노드.EFF_5 + 10)
            End If

            Dim 배경이미지 As Bitmap = 변수2이미지_루틴(비트단위변수, 사본.Width, 사본.Height)
            Dim 원본이미지 As Bitmap = 변수2이미지_루틴(노드.IMG_VAL, 노드.IMG.Width, 노드.IMG.Height)
            Dim 좌표 As New Point(-1, -1)

            If Aforge_매칭(90 + 노드.EFF_6, 배경이미지, 원본이미지, 노드.IMG2, 정확도, 좌표) > 0 Then
                Return True
            Else
                Return False
            End If


        Catch ex As Exception
            Return False
        End Try
    End Function

    Public Function 이미지문자인식_루틴(ByVal 노드 As 트리뷰_모듈.L_TREENode, ByVal 사본 As Bitmap, ByVal 정확도 As String, ByVal 타입 As Boolean) As String
        Dim 비트단위변수(사본.Width, 사본.Height, 4) As Byte
        정확도 = Val(정확도) - C_추가인식률 / 2


        Try
            Call 이미지2변수_루틴(사본, 비트단위변수)
            If 노드.EFF_1 = 0 And 노드.EFF_2 = 0 And 노드.EFF_3 = 0 Or 노드.EFF_1 = 0 And 노드.EFF_2 = 128 And 노드.EFF_3 = 255 Then
            Else
                Call 이미지2변수_대비_루틴(비트단위변수, 사본.Width, 사본.Height, 노드.EFF_1, 노드.EFF_2, 노드.EFF_3)
            End If
            If 노드.EFF_4 <> 0 Then
                이미지2변수_교체_루틴(비트단위변수, 사본.Width, 사본.Height, 노드.EFF_4)
            End If
            If 노드.EFF_5 <> 0 Then
                이미지2변수_교체_루틴(비트단위변수, 사본.Width, 사본.Height, 노드.EFF_5 + 10)
            End If


            Dim 배경이미지 As Bitmap = 변수2이미지_루틴(비트단위변수, 사본.Width, 사본.Height)
            Dim 좌표 As New Point(-1, -1)

            Aforge_OCR(Val(노드.EFF_6), 배경이미지, 노드.IMG2, 정확도, 노드.EFF_7, 타입, 좌표, 0)

            Return 인식문자


        Catch ex As Exception
            Return "인식오류"
        End Try
    End Function

    Public Function 이미지멀티문자인식_루틴(ByVal 노드 As 트리뷰_모듈.L_TREENode, ByVal 사본 As Bitmap, ByVal 영역 As Rectangle, ByVal 시작위치 As Point, ByVal 타입 As Boolean, ByVal 방향 As Integer) As String
        Dim 비트단위변수(영역.Width, 영역.Height, 4) As Byte

        Call 이미지2변수_루틴(사본, 비트단위변수, New Rectangle(영역.X, 영역.Y, 영역.Width, 영역.Height))
        Dim 영역크기 As Rectangle
        영역크기.Width = 영역.Width
        영역크기.Height = 영역.Height
        Try
            If 노드.EFF_1 = 0 And 노드.EFF_2 = 0 And 노드.EFF_3 = 0 Or 노드.EFF_1 = 0 And 노드.EFF_2 = 128 And 노드.EFF_3 = 255 Then
            Else
                Call 이미지2변수_대비_루틴(비트단위변수, 영역크기.Width, 영역크기.Height, 노드.EFF_1, 노드.EFF_2, 노드.EFF_3)
            End If
            If 노드.EFF_4 <> 0 Then
                이미지2변수_교체_루틴(비트단위변수, 영역크기.Width, 영역크기.Height, 노드.EFF_4)
            End If
            If 노드.EFF_5 <> 0 Then
                이미지2변수_교체_루틴(비트단위변수, 영역크기.Width, 영역크기.Height, 노드.EFF_5 + 10)
            End If

            Dim 정확도 = Val(노드.IMG_RATE) - C_추가인식률 / 2

            Dim 배경이미지 As Bitmap = 변수2이미지_루틴(비트단위변수, 영역크기.Width, 영역크기.Height)
            Dim 좌표 As New Point(-1, -1)

            Aforge_OCR(Val(노드.EFF_6), 배경이미지, 노드.IMG2, 정확도, 노드.EFF_7, 타입, 좌표, 방향)

            Return 인식문자


        Catch ex As Exception
            Return "인식오류"
        End Try
    End Function


    ''' <summary>
    ''' Returns the similarity itself, or -1 on error. Code 100 or 101 lowers the threshold by 0.1
    ''' in Aforge_매칭, so 90 searches from 0.8.
    ''' </summary>
    Public Function 이미지정밀판단_루틴(ByVal 노드 As 트리뷰_모듈.L_TREENode, ByVal 사본 As Bitmap, ByVal 정확도 As String) As Single

        Dim 비트단위변수(사본.Width, 사본.Height, 4) As Byte

        Try
            Call 이미지2변수_루틴(사본, 비트단위변수)
            If 노드.EFF_1 = 0 And 노드.EFF_2 = 0 And 노드.EFF_3 = 0 Or 노드.EFF_1 = 0 And 노드.EFF_2 = 128 And 노드.EFF_3 = 255 Then
            Else
                Call 이미지2변수_대비_루틴(비트단위변수, 사본.Width, 사본.Height, 노드.EFF_1, 노드.EFF_2, 노드.EFF_3)
            End If
            If 노드.EFF_4 <> 0 Then
                이미지2변수_교체_루틴(비트단위변수, 사본.Width, 사본.Height, 노드.EFF_4)
            End If
            If 노드.EFF_5 <> 0 Then
                이미지2변수_교체_루틴(비트단위변수, 사본.Width, 사본.Height, 노드.EFF_5 + 10)
            End If

            정확도 = Val(정확도) - C_추가인식률 / 2

            Dim 배경이미지 As Bitmap = 변수2이미지_루틴(비트단위변수, 사본.Width, 사본.Height)
            Dim 원본이미지 As Bitmap = 변수2이미지_루틴(노드.IMG_VAL, 노드.IMG.Width, 노드.IMG.Height)
            Dim 좌표 As New Point(-1, -1)
            Return Aforge_매칭(100 + 노드.EFF_6, 배경이미지, 원본이미지, 노드.IMG2, 정확도, 좌표)
        Catch ex As Exception
            Return -1
        End Try
    End Function


    ''' <summary>
    ''' 정확도 is a percentage, so 90 means 0.9. A 구분 ending in 0 runs one grayscale match of the
    ''' template over 배경 and sets 좌표 to the best match's top-left. Other endings first find
    ''' candidates at a fixed 0.6, then recheck them with the mask. On no match or an error, 좌표
    ''' becomes (-1,-1) and 0 is returned. The masked path can also return 0 with 좌표 set to its
    ''' candidate.
    ''' </summary>
    Public Function Aforge_매칭(ByVal 구분 As Integer, ByVal 배경 As Bitmap, ByVal 원본 As Bitmap, ByVal 마스크 As Bitmap, ByVal 정확도 As String, ByRef 좌표 As Point) As Single
        Dim 버퍼5 As Bitmap = 배경.Clone(New Rectangle(0, 0, 배경.Width, 배경.Height), PixelFormat.Format24bppRgb)
        Dim 버퍼6 As Bitmap = 원본.Clone(New Rectangle(0, 0, 원본.Width, 원본.Height), PixelFormat.Format24bppRgb)

        Dim 인식률 As Single
        If 구분 = 100 Or 구분 = 101 Then
            인식률 = Val(정확도) / 100 - 0.1
        Else
            인식률 = Val(정확도) / 100
        End If

        Try
            If 구분 Mod 10 = 0 Then
                Dim 임시이미지 As Bitmap = 버퍼5.Clone(New Rectangle(0, 0, 버퍼5.Width, 버퍼5.Height), PixelFormat.Format8bppIndexed)
                Dim 임시이미지2 As Bitmap = 버퍼6.Clone(New Rectangle(0, 0, 버퍼6.Width, 버퍼6.Height), PixelFormat.Format8bppIndexed)
                Dim tm As ExhaustiveTemplateMatching = New ExhaustiveTemplateMatching(인식률)
                Dim matchings2 As TemplateMatch() = tm.ProcessImage(임시이미지, 임시이미지2)
                이미지효과비트맵 = 임시이미지.Clone
                If matchings2.Count > 0 Then
                    좌표 = New Point(matchings2(0).Rectangle.X, matchings2(0).Rectangle.Y)
                    Return matchings2(0).Similarity
                End If
            Else
                Dim tm2 As ExhaustiveTemplateMatching = New ExhaustiveTemplateMatching(0.6)
                Dim 임시이미지 As Bitmap = 버퍼5.Clone(New Rectangle(0, 0, 버퍼5.Width, 버퍼5.Height), PixelFormat.Format8bppIndexed)
                Dim 임시이미지2 As Bitmap = 버퍼6.Clone(New Rectangle(0, 0, 버퍼6.Width, 버퍼6.Height), PixelFormat.Format8bppIndexed)
                Dim matchings As TemplateMatch() = tm2.ProcessImage(임시이미지, 임시이미지2)
                If matchings.Count > 0 Then
                    Dim 매칭번호 As Integer = 0
                    ' 구분2 stays 0, so only the first candidate is rechecked and 매칭번호 is 0.
                    Dim 구분2 As Integer = 0
                    Dim 유사도(5) As Single
                    If matchings.Count > 0 Then 구분2 = 0
                    Dim matchings2() As TemplateMatch

                    Try
                        Dim 마스크변수 As Bitmap = New Grayscale(0, 0, 1).Apply(마스크)
                        마스크변수 = 마스크변수.Clone(New Rectangle(0, 0, 마스크변수.Width, 마스크변수.Height), PixelFormat.Format24bppRgb)
                        ' Add brightens both the template and each candidate by the grayscale
                        ' mask, saturating at 255. Where the mask is bright, both sides become
                        ' equally white before they are compared. IMG2 must be the same size as
                        ' the template.
                        Dim FILTER3 As AForge.Imaging.Filters.Add = New Add(마스크변수)
                        Dim 바디6 As Bitmap = FILTER3.Apply(버퍼6)
                        임시이미지2 = 바디6.Clone(New Rectangle(0, 0, 바디6.Width, 바디6.Height), PixelFormat.Format8bppIndexed)

                        For i = 0 To 구분2
                            Dim 임시이미지3 As Bitmap = FILTER3.Apply(버퍼5.Clone(matchings(i).Rectangle, PixelFormat.Format24bppRgb))
                            임시이미지 = 임시이미지3.Clone(New Rectangle(0, 0, 임시이미지3.Width, 임시이미지3.Height), PixelFormat.Format8bppIndexed)
                            Try
                                이미지효과비트맵 = 임시이미지.Clone
                            Catch ex As Exception
                            End Try
                            Dim tm As ExhaustiveTemplateMatching = New ExhaustiveTemplateMatching(인식률)
                            matchings2 = tm.ProcessImage(임시이미지, 임시이미지2)

                            If matchings2.Count > 0 Then
                                유사도(i) = matchings2(0).Similarity
                                ' A recheck at or below 0.99 moves on to the next candidate. With
                                ' 구분2 at 0 the loop then ends, and that similarity is returned.
                                If matchings2(0).Similarity <= 0.99 Then
                                    Continue For
                                End If
                            Else
                                유사도(i) = 0
                                Continue For
                            End If
                            Exit For
                        Next

                        If 구분2 = 0 Then
                            매칭번호 = 0
                        ElseIf 구분2 = 1 Then
                            If 유사도(0) > 유사도(1) Then
                                매칭번호 = 0
                            Else
                                매칭번호 = 1
                            End If
                        End If

                        좌표 = New Point(matchings(매칭번호).Rectangle.X, matchings(매칭번호).Rectangle.Y)
                        Return 유사도(매칭번호)
                    Catch ex As Exception
                    End Try
                End If
            End If
        Catch ex As Exception
        End Try
        좌표 = New Point(-1, -1)
        Return 0

    End Function

    ''' <summary>
    ''' Reads text from 배경 with tessnet2 and leaves it in the module field 인식문자; the return value is
    ''' always 0. 인식문자 is reset first, so a failure leaves it empty.
    ''' </summary>
    Public Function Aforge_OCR(ByVal 구분 As Integer, ByVal 배경 As Bitmap, ByVal 마스크 As Bitmap, ByVal 정확도 As String, ByVal 색상 As String, ByVal 타입 As Boolean, ByRef 좌표 As Point, ByVal 방향 As Integer) As Single
        Dim 버퍼5 As Bitmap = 배경.Clone(New Rectangle(0, 0, 배경.Width, 배경.Height), PixelFormat.Format24bppRgb)
        Dim 버퍼7 As Bitmap = 버퍼5.Clone

        인식문자 = ""

        Dim 증폭배율 As Single
        ' A 구분 ending in 1 applies the IMG2 mask first, as in Aforge_매칭.
        If 구분 Mod 10 = 1 Then
            Dim 마스크변수 As Bitmap
            마스크변수 = New Grayscale(0, 0, 1).Apply(마스크)
            마스크변수 = 마스크변수.Clone(New Rectangle(0, 0, 마스크변수.Width, 마스크변수.Height), PixelFormat.Format24bppRgb)
            Dim FILTER3 As AForge.Imaging.Filters.Add = New Add(마스크변수)
            Dim 바디5 As Bitmap = FILTER3.Apply(버퍼5)
            버퍼7 = 바디5.Clone(New Rectangle(0, 0, 바디5.Width, 바디5.Height), PixelFormat.Format24bppRgb)
        End If
        증폭배율 = 3
        Dim 버퍼8 As Bitmap = New Bitmap(버퍼7)
        ' The image is enlarged three times, so 40×12 becomes 120×36. It is drawn one pixel past
        ' the target size in each direction.
        Dim 버퍼9 As Bitmap = New Bitmap(CInt(버퍼8.Width * 증폭배율), CInt(버퍼8.Height * 증폭배율))
        Dim g = Graphics.FromImage(버퍼9)
        g.DrawImage(버퍼8, 0, 0, 버퍼9.Width + 1, 버퍼9.Height + 1)
        버퍼7 = 버퍼9


        ' 색상 is "R:G:B". Pixels farther than 180 − 정확도 from that colour are filled over, so 정확도
        ' 100 keeps colours within 80.
        If Trim(색상) <> "" Then
            Dim filter As New AForge.Imaging.Filters.EuclideanColorFiltering()
            filter.CenterColor = New AForge.Imaging.RGB(Val(색상.Split(":")(0)), Val(색상.Split(":")(1)), Val(색상.Split(":")(2)))
            filter.Radius = 180 - Val(정확도)
            filter.ApplyInPlace(버퍼7)
        End If

        Try
            이미지효과비트맵 = 버퍼7.Clone
        Catch ex As Exception
        End Try

        Dim tess As New tessnet2.Tesseract()
        Try


            ' 타입 True limits recognition to digits and the dot, and passes the numeric flag to
            ' Init.
            If 타입 = True Then tess.SetVariable("tessedit_char_whitelist", "0123456789.")

            tess.Init("", "eng", 타입)

            Dim result As String = ""
            Dim List1 As New List(Of String)
            Dim List2 As New List(Of Integer)
            Dim rect As Rectangle = Rectangle.Empty
            Dim ListRet As List(Of tessnet2.Word) = tess.DoOCR(버퍼7, rect)
            ' Words are joined with no spaces between them.
            For Each word As tessnet2.Word In ListRet
                result += word.Text
            Next
            List1.Add(result)
            List2.Add(0)
            인식문자 = List1(0)

        Catch ex As Exception
        End Try

        Return 0

    End Function


    ''' <summary>
    ''' Builds a bitmap from a B, G, R array. A 32bpp stride is always 4 × width, so the buffer can
    ''' be copied in one block; 10×3 pixels copy 120 bytes. The fourth byte stays 0, which
    ''' Format32bppRgb ignores.
    ''' </summary>
    Public Function 변수2이미지_루틴(ByVal 리턴변수(,,) As Byte, ByVal 가로 As Integer, ByVal 세로 As Integer) As Bitmap
        Dim 새이미지 As New Bitmap(가로, 세로, PixelFormat.Format32bppRgb)
        Dim 임시비트맵 As Imaging.BitmapData = 새이미지.LockBits(New Rectangle(0, 0, 가로, 세로), ImageLockMode.ReadWrite, PixelFormat.Format32bppRgb)
        Dim 포인터 As IntPtr = 임시비트맵.Scan0
        Dim 바디 As Integer = 임시비트맵.Stride
        Dim 버퍼2(가로 * 세로 * 4) As Byte
        For i = 0 To 가로 - 1
            For j = 0 To 세로 - 1
                Dim c As Byte = 버퍼2(바디 * j + 4 * i + 0)    '바탕화면색
                버퍼2(바디 * j + 4 * i + 0) = 리턴변수(i, j, 0)
                버퍼2(바디 * j + 4 * i + 1) = 리턴변수(i, j, 1)
                버퍼2(바디 * j + 4 * i + 2) = 리턴변수(i, j, 2)
            Next
        Next
        System.Runtime.InteropServices.Marshal.Copy(버퍼2, 0, 포인터, 가로 * 세로 * 4)
        새이미지.UnlockBits(임시비트맵)
        Return 새이미지
    End Function

    ''' <summary>
    ''' Copies the 원본 array onto 타겟. Values go across through 셋_카피, then the target's children are
    ''' replaced by clones of the source's. Nothing happens unless both lookups succeed. A blank
    ''' name resolves to the 좌표변수 root with success, so that whole group would take part.
    ''' </summary>
    Public Sub 배열복사_루틴(ByVal 원본 As String, ByVal 타겟 As String)
        Dim C_검색노드 As New 트리뷰_모듈.L_TREENode
        Dim C_타겟노드 As New 트리뷰_모듈.L_TREENode
        Dim C_임시번호 As Integer

        C_검색노드 = C_스크립.배열검색2노드_루틴(Trim(원본), "0", C_임시번호)
        If C_임시번호 >= 0 Then
            C_타겟노드 = C_스크립.배열검색2노드_루틴(Trim(타겟), "0", C_임시번호)
            If C_임시번호 >= 0 Then
                L_클립보드 = C_검색노드.Clone
                Try
                    C_타겟노드.Nodes.Clear()
                Catch ex As Exception
                End Try
                Try
                    C_타겟노드.셋_카피(L_클립보드)
                Catch ex As Exception
                End Try

                For i = 0 To L_클립보드.Nodes.Count - 1
                    Try
                        Dim C_임시노드 As New 트리뷰_모듈.L_TREENode
                        C_임시노드 = L_클립보드.Nodes.Item(i).Clone
                        C_타겟노드.Nodes.Add(C_임시노드)
                    Catch ex As Exception

                    End Try
                Next
            End If

        End If


    End Sub

    Public Sub 웹페이지생성(ByVal 구분 As Integer, ByVal 파일명 As String)


    End Sub
    ''' <summary>
    ''' The page text goes back through the ByRef 파일명; nothing is written to disk here.
    ''' </summary>
    Public Sub 웹페이지생성2(ByVal 구분 As Integer, ByRef 파일명 As String)


        Dim 입력문자열 As String = ""
        입력문자열 += "<!DOCTYPE html><head><meta charset=""utf-8""><meta http-equiv=""X-UA-Compatible"" content=""IE=edge"" >"
        입력문자열 += "<title>" & C_스크립.게임제작자 & "</title><style type=""text/css""> html, body {height: 100%; margin: 0px;background: #2D1919; }"
        입력문자열 += "</style></head><body><script type=""text/javascript"">"
        If 구분 = 1 Then
            입력문자열 += "var uharoom = ""zkzkmain1rkskek"";"
        ElseIf 구분 = 2 Then
            입력문자열 += "var uharoom = ""zkzkmain2rkskek"";"
        ElseIf 구분 = 3 Then
            입력문자열 += "var uharoom = """ & C_스크립.스크립채팅방이름 & """;"
        End If
        입력문자열 += "</script><script id=""UHACHATSCRIPT"" type=""text/javascript"" charset=""utf-8"" src=""http://chat.uha.kr/chat.js""></script>"
        입력문자열 += "</body></html>"

        파일명 = 입력문자열


    End Sub

    ''' <summary>
    ''' Matching runs only inside the (300,50,50,50) area of the first image, and hits are drawn in
    ''' red on the fourth.
    ''' </summary>
    Public Sub 테스트2()
        Dim c비트맵1, c비트맵2, c비트맵3, c비트맵4 As Bitmap

        c비트맵1 = New Bitmap(80, 80)
        c비트맵2 = New Bitmap(80, 80)
        c비트맵3 = New Bitmap(80, 80)
        c비트맵4 = New Bitmap(80, 80)


        c비트맵1 = System.Drawing.Image.FromFile("d:\org.png")
        c비트맵2 = System.Drawing.Image.FromFile("d:\222.png")
        c비트맵3 = System.Drawing.Image.FromFile("d:\222.png")
        c비트맵4 = System.Drawing.Image.FromFile("d:\org.png")

        '=========================================================================================================
        Dim 시작 As Date = Now
        Dim 버퍼5 As Bitmap = c비트맵1.Clone(New Rectangle(0, 0, c비트맵1.Width, c비트맵1.Height), PixelFormat.Format8bppIndexed)
        Dim 버퍼6 As Bitmap = c비트맵2.Clone(New Rectangle(0, 0, c비트맵2.Width, c비트맵2.Height), PixelFormat.Format8bppIndexed)
        Dim tm As ExhaustiveTemplateMatching = New ExhaustiveTemplateMatching(0.95)
        Dim matchings2 As TemplateMatch() = tm.ProcessImage(버퍼5, 버퍼6, New Rectangle(300, 50, 50, 50))

        If matchings2.Count > 0 Then
            Dim 바디 As Imaging.BitmapData = c비트맵4.LockBits(New Rectangle(0, 0, c비트맵4.Width, c비트맵4.Height), ImageLockMode.ReadWrite, c비트맵4.PixelFormat)
            For k = 0 To matchings2.Count - 1
                AForge.Imaging.Drawing.Rectangle(바디, matchings2(k).Rectangle, Color.Red)
            Next
            c비트맵4.UnlockBits(바디)
        End If

        Dim 끝 As TimeSpan = Now - 시작
        MsgBox(끝.TotalSeconds & "초")

        c비트맵1.Dispose()
        c비트맵2.Dispose()
        버퍼5.Dispose()
        버퍼6.Dispose()

    End Sub

    Public Sub 테스트()
        Dim c비트맵1 As Bitmap

        c비트맵1 = New Bitmap("d:\org.png")
    End Sub


End Module
