Imports AForge.Imaging.Filters
Imports tessnet2

Partial Public Class 스크립_속성_폼
    Inherits System.Windows.Forms.Form

#Region " ▒ 스크립속성_지정루틴 "


    Public Sub 셋_스킬_지정루틴()
        ' Keep the current selection before the list is cleared so it can be selected again after
        ' the refill.
        Dim t As String = S_속성_스킬목록_콤보.SelectedItem, i As Integer
        S_속성_스킬목록_콤보.Items.Clear()

        ' Each skill item gets its Text as Name and its list position as Tag, e.g. the third item
        ' becomes "SKILL2". Reordering the skill list therefore changes the tags.
        If 스크립_클래스_모듈.C_스크립.스킬리스트.Items.Count > 0 Then
            For i = 0 To 스크립_클래스_모듈.C_스크립.스킬리스트.Items.Count - 1
                스크립_클래스_모듈.C_스크립.스킬리스트.Items(i).Name = 스크립_클래스_모듈.C_스크립.스킬리스트.Items(i).Text
                스크립_클래스_모듈.C_스크립.스킬리스트.Items(i).Tag = "SKILL" & Trim(i)
                S_속성_스킬목록_콤보.Items.Add(스크립_클래스_모듈.C_스크립.스킬리스트.Items(i).Text)
            Next
        End If

        ' If the saved skill is no longer in the list, the exception is swallowed.
        Try
            S_속성_스킬목록_콤보.SelectedItem = t
        Catch ex As Exception
        End Try
    End Sub

    Public Sub 셋_이름_지정루틴(ByVal 이름 As String, ByVal 텍스트 As String)

        ' Text and Tag are set even when the text is not in the list, so a free-typed name
        ' survives a failed selection.
        S_속성_내용1_콤보.Text = 텍스트
        S_속성_내용1_콤보.Tag = 이름

        Try
            S_속성_내용1_콤보.SelectedItem = 텍스트
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' 구분 0 refills the coordinate list and 1 refills the image list. Other values do nothing. Both
    ''' branches re-apply the current type, so the lists built from them are rebuilt too.
    ''' </summary>
    Public Sub 셋_리스트목록_콤보설정_루틴(ByVal 구분 As Integer, ByVal 변수목록 As List(Of String))

        If 구분 = 0 Then

            S_속성_좌표목록_콤보.Items.Clear()
            For i = 0 To 변수목록.Count - 1
                S_속성_좌표목록_콤보.Items.Add(변수목록(i))
            Next

            셋_속성_타입콤보_설정(S_속성_타입_콤보.SelectedItem)
        End If

        If 구분 = 1 Then

            Dim 내용1 As String = S_속성_내용1_콤보.SelectedItem

            S_속성_이미지목록_콤보.Items.Clear()
            For i = 0 To 변수목록.Count - 1
                S_속성_이미지목록_콤보.Items.Add(변수목록(i))
            Next

            셋_속성_타입콤보_설정(S_속성_타입_콤보.SelectedItem)
        End If

    End Sub

    Private Sub 스크립설정_폼_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Closing is always cancelled, so this instance and its field values live for the whole
        ' run.
        e.Cancel = True
    End Sub

    ''' <summary>
    ''' Other code compares the selected text against 타입리스트(n), so these indices identify the step
    ''' types. Changing a string or an index changes which branch a type takes.
    ''' </summary>
    Private Sub 스크립설정_폼_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        타입리스트(0) = "서브"
        타입리스트(1) = "클릭"
        타입리스트(2) = "드래그"
        타입리스트(3) = "줌"
        타입리스트(4) = "판단"
        타입리스트(5) = "스샷"
        타입리스트(6) = "연산"
        타입리스트(7) = "호출"
        타입리스트(8) = "이동"
        타입리스트(9) = "전투"
        타입리스트(10) = "재부팅"
        타입리스트(11) = "스킬"
        타입리스트(12) = "셋타임"
        타입리스트(13) = "카운터"
        타입리스트(14) = "명령문"
        타입리스트(15) = "리턴값"
        타입리스트(16) = "키입력"
        타입리스트(17) = "더블클릭"
        타입리스트(18) = "스크린캡처"
        타입리스트(19) = "그룹복사"
        타입리스트(20) = "멀티스샷"
        타입리스트(21) = "반복"
        타입리스트(22) = "문자인식"
        타입리스트(23) = "좌표연산"
        타입리스트(24) = "문자연산"
        타입리스트(25) = "제어판저장"
        클릭시간리스트(0) = 0.5
        클릭시간리스트(1) = 2
        클릭시간리스트(2) = 0.1
        클릭시간리스트(3) = 0.2
        클릭시간리스트(4) = 0.3
        클릭시간리스트(5) = 0.4
        클릭시간리스트(6) = 0.5
        클릭시간리스트(7) = 0.6
        클릭시간리스트(8) = 0.7
        클릭시간리스트(9) = 0.8
        클릭시간리스트(10) = 0.9
        클릭시간리스트(11) = 1
        클릭시간리스트(12) = 1.2
        클릭시간리스트(13) = 1.5
        클릭시간리스트(14) = 2
        클릭시간리스트(15) = 2.5
        클릭시간리스트(16) = 3
        클릭시간리스트(17) = 4
        클릭시간리스트(18) = 5
        클릭시간리스트(19) = 0.01
        클릭시간리스트(20) = 0.015
        클릭시간리스트(21) = 0.02
        클릭시간리스트(22) = 0.025
        클릭시간리스트(23) = 0.03
        클릭시간리스트(24) = 0.035
        클릭시간리스트(25) = 0.04
        클릭시간리스트(26) = 0.05
        클릭시간리스트(27) = 0.06
        클릭시간리스트(28) = 0.07
        클릭시간리스트(29) = 0.08
        클릭시간리스트(30) = 0.09


        ' Fixed starting widths. The key-input handling later widens 내용2 to 170 or 250.
        S_속성_내용1_패널.Width = 150
        S_속성_구분1_패널.Width = 100
        S_속성_내용2_패널.Width = 150

        S_속성_좌표_옵션패널.Top = 0
        S_속성_내용2옵션_패널.Top = 0


        ' The list is cleared first so a repeated Load does not add duplicates. Display order
        ' differs from index order, e.g. 더블클릭 (17) follows 클릭 (1).
        S_속성_타입_콤보.Items.Clear()

        S_속성_타입_콤보.Items.Add(타입리스트(0))
        S_속성_타입_콤보.Items.Add(타입리스트(1))
        S_속성_타입_콤보.Items.Add(타입리스트(17))
        S_속성_타입_콤보.Items.Add(타입리스트(2))
        S_속성_타입_콤보.Items.Add(타입리스트(16))
        S_속성_타입_콤보.Items.Add(타입리스트(3))
        S_속성_타입_콤보.Items.Add(타입리스트(22))
        S_속성_타입_콤보.Items.Add(타입리스트(5))
        S_속성_타입_콤보.Items.Add(타입리스트(20))
        S_속성_타입_콤보.Items.Add(타입리스트(21))
        S_속성_타입_콤보.Items.Add(타입리스트(4))
        S_속성_타입_콤보.Items.Add(타입리스트(6))
        S_속성_타입_콤보.Items.Add(타입리스트(24))
        S_속성_타입_콤보.Items.Add(타입리스트(23))

        S_속성_타입_콤보.Items.Add(타입리스트(13))
        S_속성_타입_콤보.Items.Add(타입리스트(12))
        S_속성_타입_콤보.Items.Add(타입리스트(7))
        S_속성_타입_콤보.Items.Add(타입리스트(8))
        S_속성_타입_콤보.Items.Add(타입리스트(15))
        S_속성_타입_콤보.Items.Add(타입리스트(9))
        S_속성_타입_콤보.Items.Add(타입리스트(11))
        S_속성_타입_콤보.Items.Add(타입리스트(10))

        S_속성_타입_콤보.Items.Add(타입리스트(14))
        S_속성_타입_콤보.Items.Add(타입리스트(18))
        S_속성_타입_콤보.Items.Add(타입리스트(19))
        S_속성_타입_콤보.Items.Add(타입리스트(25))

    End Sub

    ''' <summary>
    ''' Each axis is clamped separately. When a move would put the form left of 5, above 28, or
    ''' within 45 of the main form's right or bottom edge, the reference is reset to the mouse
    ''' position, so the delta on that axis becomes 0. Example: with Location.X = 10, reference 100
    ''' and e.X = 90, the new X of 0 is under 5, so the reference becomes 90 and X stays 10.
    ''' </summary>
    Private Sub 스크립설정_폼_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove

        If 눌림 = True Then

            If (Me.Location.X + (e.X - 폼이동좌표.X)) < 5 Then
                폼이동좌표.X = e.X
            End If
            If (Me.Location.Y + (e.Y - 폼이동좌표.Y)) < 28 Then
                폼이동좌표.Y = e.Y
            End If
            If (Me.Location.X + (e.X - 폼이동좌표.X)) > (기본메인_폼.Width - Me.Width) - 45 Then
                폼이동좌표.X = e.X
            End If
            If (Me.Location.Y + (e.Y - 폼이동좌표.Y)) > (기본메인_폼.Height - Me.Height) - 45 Then
                폼이동좌표.Y = e.Y
            End If

            Me.Location = New System.Drawing.Point((Me.Location.X + (e.X - 폼이동좌표.X)), (Me.Location.Y + (e.Y - 폼이동좌표.Y)))
        End If

    End Sub


    ''' <summary>
    ''' Ends the drag and zeroes the reference so the next drag starts fresh.
    ''' </summary>
    Private Sub 스크립설정_폼_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseUp
        눌림 = False
        폼이동좌표 = New Rectangle(0, 0, 0, 0)
    End Sub

    Private Sub S_타입_콤보_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles S_속성_타입_콤보.SelectedIndexChanged

        Try
            ' While a script is running, type changes are ignored. This Exit Sub also skips the
            ' focus call below.
            If (C_스크립_실행_폼.C_작동중 > 0) Then Exit Sub

            C_스크립_메인_폼.V_현재잡업툴 = 0

            셋_속성_타입콤보_설정(S_속성_타입_콤보.SelectedItem)
            C_스크립_메인_폼.픽쳐박스.Refresh()
        Catch
        End Try

        ' Focus returns to the main form even when the type setup above threw.
        C_스크립_메인_폼.포커스.Focus()

    End Sub

    Private Sub S_속성_내용1_콤보_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles S_속성_내용1_콤보.SelectedIndexChanged
        셋_내용1_상황_콤보설정()
    End Sub

    Private Sub S_속성_구분1_콤보_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles S_속성_구분1_콤보.SelectedIndexChanged
        셋_구분1_상황_콤보설정()
    End Sub

    Private Sub S_속성_검색옵션_콤보_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles S_속성_검색옵션_콤보.SelectedIndexChanged
        속성_검색옵션_콤보설정()
    End Sub

    Private Sub S_속성_기타_상수_체크_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles S_속성_기타_상수_체크.Click
        ' The label acts as a checkbox. White means on and Black means off.
        If S_속성_기타_상수_체크.ForeColor = Color.White Then
            S_속성_기타_상수_체크.ForeColor = Color.Black
        Else
            S_속성_기타_상수_체크.ForeColor = Color.White
        End If
        셋_속성_기타상수_체크_설정()

        If S_속성_기타_상수_체크.ForeColor = Color.White Then
            ' When switched on, select the first entry if nothing is selected yet.
            If (S_속성_내용2_콤보.SelectedIndex < 0 AndAlso S_속성_내용2_콤보.Items.Count > 0) Then S_속성_내용2_콤보.SelectedIndex = 0
        End If
    End Sub

    Private Sub S_속성_기타_수행후반복_체크_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles S_속성_기타_수행후복귀_체크.Click
        If S_속성_기타_수행후복귀_체크.ForeColor = Color.White Then
            S_속성_기타_수행후복귀_체크.ForeColor = Color.Black
        Else
            S_속성_기타_수행후복귀_체크.ForeColor = Color.White
        End If
        셋_속성_기타수행후반복_체크_설정()
    End Sub


    Private Sub 셋_속성_기타상수_체크_설정()

        ' The list is cleared even for key input (16), which builds its own list in the key-input
        ' routine.
        S_속성_내용2_콤보.Items.Clear()

        If (S_속성_타입_콤보.SelectedItem = 타입리스트(16)) Then
            Exit Sub
        End If

        ' When on, the list holds: [실행앱] (command type only), a separator, coordinates, a
        ' separator, images, a separator, then clip groups 0–9. DropDownList limits the entry to
        ' these items. When off, free text is allowed.
        If S_속성_기타_상수_체크.ForeColor = Color.White Then

            If (S_속성_타입_콤보.SelectedItem = 타입리스트(14)) Then S_속성_내용2_콤보.Items.Add("[실행앱]")

            S_속성_내용2_콤보.Items.Add("------------")

            Dim i As Integer

            For i = 0 To S_속성_좌표목록_콤보.Items.Count - 1
                S_속성_내용2_콤보.Items.Add(S_속성_좌표목록_콤보.Items(i))
            Next
            S_속성_내용2_콤보.Items.Add("------------")

            For i = 0 To S_속성_이미지목록_콤보.Items.Count - 1
                S_속성_내용2_콤보.Items.Add(S_속성_이미지목록_콤보.Items(i))
            Next
            S_속성_내용2_콤보.Items.Add("------------")

            For i = 0 To 9
                S_속성_내용2_콤보.Items.Add("[클립그룹" & i & "]")
            Next

            S_속성_내용2_콤보.DropDownStyle = ComboBoxStyle.DropDownList
            ' The icon box's Image is the "on" picture and its BackgroundImage is the "off"
            ' picture.
            S_속성_기타_상수_체크.Image = S_속성_기타_상수_아이콘.Image
        Else
            S_속성_내용2_콤보.DropDownStyle = ComboBoxStyle.DropDown
            S_속성_기타_상수_체크.Image = S_속성_기타_상수_아이콘.BackgroundImage
        End If

    End Sub

    Private Sub 셋_속성_기타수행후반복_체크_설정()
        If S_속성_기타_수행후복귀_체크.ForeColor = Color.White Then
            S_속성_기타_수행후복귀_체크.Image = S_속성_기타_수행후반복_아이콘.Image
        Else
            S_속성_기타_수행후복귀_체크.Image = S_속성_기타_수행후반복_아이콘.BackgroundImage
        End If
    End Sub


    '내용1 영역 변경
    Private Sub 셋_내용1_상황_콤보설정()


        ' For click, drag and double-click, the position mode is chosen by index. 0 keeps
        ' coordinates editable, 1 and 2 disable them, and 3 or higher shows the options. 내용2 is
        ' shown only when option 3, 4 or 5 is checked.
        If S_속성_타입_콤보.SelectedItem = 타입리스트(1) Or S_속성_타입_콤보.SelectedItem = 타입리스트(2) Or S_속성_타입_콤보.SelectedItem = 타입리스트(17) Then
            If S_속성_내용1_콤보.SelectedIndex = 0 Then
                S_속성_좌표_옵션패널.Visible = False
                S_속성_내용2_패널.Visible = False

                S_속성_좌표_패널.Enabled = True
            ElseIf S_속성_내용1_콤보.SelectedIndex = 1 Then
                S_속성_좌표_옵션패널.Visible = False
                S_속성_내용2_패널.Visible = False

                S_속성_좌표_패널.Enabled = False
            ElseIf S_속성_내용1_콤보.SelectedIndex = 2 Then
                S_속성_좌표_옵션패널.Visible = False
                S_속성_내용2_패널.Visible = False

                S_속성_좌표_패널.Enabled = False
            Else
                S_속성_좌표_옵션패널.Visible = True

                S_속성_좌표_패널.Enabled = True

                If (S_속성_좌표3_옵션.Checked Or S_속성_좌표4_옵션.Checked Or S_속성_좌표5_옵션.Checked) Then
                    S_속성_내용2_패널.Visible = True
                Else
                    S_속성_내용2_패널.Visible = False
                End If
            End If
        ElseIf S_속성_타입_콤보.SelectedItem = 타입리스트(7) Or S_속성_타입_콤보.SelectedItem = 타입리스트(12) Then

            Dim 부른명령 As String = S_속성_내용1_콤보.SelectedItem

            ' Trim returns "" for Nothing, so an empty selection leaves without a lookup.
            If Trim(부른명령) = "" Then
                Exit Sub
            Else
                C_스크립_메인_폼.겟_가상라인노드_가져오기(부른명령)
            End If

        End If

        ' Every type except call, move and set-time sends "해제" to clear the line nodes.
        If (S_속성_타입_콤보.SelectedItem = 타입리스트(7) Or S_속성_타입_콤보.SelectedItem = 타입리스트(8) Or S_속성_타입_콤보.SelectedItem = 타입리스트(12)) Then
        Else
            C_스크립_메인_폼.겟_가상라인노드_가져오기("해제")
        End If

    End Sub

    '키입력관련 구분1항목 설정
    Private Sub 셋_속성_키입력_콤보_설정()

        If S_속성_타입_콤보.SelectedItem = 타입리스트(16) Then

            ' Read before the list is cleared so the value can be selected again afterwards. Index
            ' 0 reads only the highlighted text.
            Dim sendkey As String

            If S_속성_구분1_콤보.SelectedIndex = 0 Then
                sendkey = S_속성_내용2_콤보.SelectedText
            Else
                sendkey = S_속성_내용2_콤보.SelectedItem
            End If

            If S_속성_구분1_콤보.SelectedItem = "내부키" Then

                S_속성_내용2_콤보.Items.Clear()

                Dim i As Integer

                For i = 0 To C_스크립_메인_폼.키코드_리스트.Items.Count - 1
                    S_속성_내용2_콤보.Items.Add(C_스크립_메인_폼.키코드_리스트.Items(i))
                Next

                S_속성_내용2_패널.Width = 170
                S_속성_내용2_콤보.DropDownStyle = ComboBoxStyle.DropDownList
                S_속성_내용2_콤보.SelectedItem = sendkey
                ' Falls back to the first key when the old value is not in the list. If 키코드_리스트 is
                ' empty, this assignment throws.
                If (S_속성_내용2_콤보.SelectedIndex < 0) Then S_속성_내용2_콤보.SelectedIndex = 0

            ElseIf S_속성_구분1_콤보.SelectedItem = "문자" Then

                S_속성_내용2_콤보.Items.Clear()
                ' Free text gets a wider panel (250) than the list modes (170).
                S_속성_내용2_패널.Width = 250
                S_속성_내용2_콤보.DropDownStyle = ComboBoxStyle.DropDown
                S_속성_내용2_콤보.SelectedText = sendkey


            ElseIf S_속성_구분1_콤보.SelectedItem = "그룹" Then

                S_속성_내용2_콤보.Items.Clear()

                Dim i As Integer
                For i = 0 To S_속성_좌표목록_콤보.Items.Count - 1
                    S_속성_내용2_콤보.Items.Add(S_속성_좌표목록_콤보.Items(i))
                Next
                S_속성_내용2_콤보.Items.Add("------------")

                For i = 0 To S_속성_이미지목록_콤보.Items.Count - 1
                    S_속성_내용2_콤보.Items.Add(S_속성_이미지목록_콤보.Items(i))
                Next
                S_속성_내용2_콤보.Items.Add("------------")

                For i = 0 To 9
                    S_속성_내용2_콤보.Items.Add("[클립그룹" & i & "]")
                Next

                S_속성_내용2_콤보.SelectedItem = sendkey
                If (S_속성_내용2_콤보.SelectedIndex < 0) Then S_속성_내용2_콤보.SelectedIndex = 0

                S_속성_내용2_패널.Width = 170
                S_속성_내용2_콤보.DropDownStyle = ComboBoxStyle.DropDownList

            End If

        End If

    End Sub

    Private Sub 속성_검색옵션_콤보설정()
        If S_속성_타입_콤보.SelectedItem = 타입리스트(5) _
            AndAlso S_속성_구분1_콤보.SelectedItem <> "스샷 저장" _
            AndAlso S_속성_구분1_콤보.SelectedItem <> "옵션 클릭" Then
            If S_속성_검색옵션_콤보.SelectedItem = "그룹명" Then
            ElseIf S_속성_검색옵션_콤보.SelectedItem = "단일항목" Then

            ElseIf S_속성_검색옵션_콤보.SelectedItem = "전체항목" Then
            End If
        End If
    End Sub


#End Region
End Class
