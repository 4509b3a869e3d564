' Handles the script property form's controls for checking name duplicates in the script tree,
' opening the help and mini-view windows, and copying coordinates from the preview form. The 스포이드
' (eyedropper) buttons read the preview form's last click rectangle (마우스클릭좌표), its drag direction
' and its reference option into this form's labels. Image buttons keep their state as a string in
' Tag and show the matching image. Group search sends the chosen group name to the
' coordinate-variable box first and to the image box second.
Imports System.Windows.Forms

Imports System.Drawing

Imports 스크립트_옵션
Imports 트리뷰_모듈.C_TREENode


Partial Public Class 스크립_속성_폼
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Searches the whole tree from the root node, skipping the currently selected node. The label
    ''' turns dark blue only when no other node has the same name.
    ''' </summary>
    Private Sub 스크립트이름_중복확인_버튼_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles S_스크립트이름_중복확인_버튼.Click
        Dim 중복개수 As Integer = 0

        트리이름으로검색_루틴(0, sysanex.C_스크립_메인_폼.TreeView4.Nodes(0), S_속성_이름_라벨.Text, 중복개수)

        If 중복개수 > 0 Then
            MsgBox("중복된 이름입니다.")
        Else
            S_속성_이름_라벨.ForeColor = Drawing.Color.DarkBlue
            Exit Sub
        End If

    End Sub

    ''' <summary>
    ''' Walks the tree depth-first and counts name matches in the ByRef counter, which is the real
    ''' result; the caller ignores the Boolean. Mode 0 skips the node whose NO equals the selected
    ''' node's NO, and mode 1 counts every match.
    ''' </summary>
    Private Function 트리이름으로검색_루틴(ByVal 구분 As Integer, ByVal 임시노드 As 트리뷰_모듈.C_TREENode, ByVal 이름 As String, ByRef 중복카운트 As Integer) As Boolean

        Dim V_선택된노드 As 트리뷰_모듈.C_TREENode = sysanex.C_스크립_메인_폼.TreeView4.SelectedNode

        If 구분 = 0 And 임시노드.Name = 이름 And Not 임시노드.NO = V_선택된노드.NO Then
            중복카운트 = 중복카운트 + 1
        ElseIf 구분 = 1 And 임시노드.Name = 이름 Then
            중복카운트 = 중복카운트 + 1
        End If

        ' The search stops at the first match, so the counter ends at 0 or 1 whenever it starts at
        ' 0.
        If 중복카운트 > 0 Then
            Return False
        ElseIf 임시노드.Nodes.Count > 0 Then

            For index = 0 To 임시노드.Nodes.Count - 1

                트리이름으로검색_루틴(구분, 임시노드.Nodes(index), 이름, 중복카운트)

                If 중복카운트 > 0 Then
                    Return False
                End If

            Next
        Else
            Return False
        End If

    End Function


    ''' <summary>
    ''' Any error from showing the help form, owned by the main form, is swallowed. The page index
    ''' is the position of the selected type among 타입리스트 entries 0 to 25; if none match, no page is
    ''' loaded.
    ''' </summary>
    Private Sub S_속성_도움말_버튼_Click(sender As System.Object, e As System.EventArgs) Handles S_속성_도움말_버튼.Click
        Try
            If sysanex.C_스크립_도움말_폼.Visible = False Then
                sysanex.C_스크립_도움말_폼.Show(sysanex.기본메인_폼)
            End If
        Catch ex As Exception
        End Try

        For i = 0 To 25
            If S_속성_타입_콤보.SelectedItem = 타입리스트(i) Then
                sysanex.C_스크립_도움말_폼.셋_뉴폼로드(i)

                Exit For
            End If
        Next

    End Sub

    ''' <summary>
    ''' Works only when the mini-view is hidden, so a second click while it is open does nothing.
    ''' The form is placed under this button, 99 pixels below the top of the coordinate panel.
    ''' </summary>
    Private Sub S_속성_좌표_스포이드1_버튼_Click(sender As System.Object, e As System.EventArgs) Handles S_속성_좌표_스포이드1_버튼.Click
        If sysanex.C_스크립_미니뷰_폼.Visible = False Then
            sysanex.C_스크립_미니뷰_폼.Show()

            sysanex.C_스크립_미니뷰_폼.Left = sysanex.기본메인_폼.Left + S_속성_좌표_패널.Left + S_속성_좌표_스포이드1_버튼.Left
            sysanex.C_스크립_미니뷰_폼.Top = sysanex.기본메인_폼.Top + S_속성_좌표_패널.Top + 99

            If C_스크립.스크립스타일 = 보통 Then
                If sysanex.C_스크립_미니뷰_폼.Width < 300 Then sysanex.C_스크립_미니뷰_폼.Width = 300
            End If
            If C_스크립.스크립스타일 = 실속 Then
                If sysanex.C_스크립_미니뷰_폼.Height < 300 Then sysanex.C_스크립_미니뷰_폼.Width = 200
            End If

            ' Mode 0 passes the node's XYXY as the first rectangle; the eyedropper 5 button passes
            ' it as the second, with mode 1.
            sysanex.C_스크립_미니뷰_폼.셋_뉴폼_로드(0, Me.V_선택노드.XYXY, New Rectangle(-1, -1, 0, 0))

        End If
    End Sub

    ''' <summary>
    ''' Mirrors eyedropper 1, but is positioned against the second content panel.
    ''' </summary>
    Private Sub S_속성_좌표_스포이드5_버튼_Click(sender As System.Object, e As System.EventArgs) Handles S_속성_좌표_스포이드5_버튼.Click
        If sysanex.C_스크립_미니뷰_폼.Visible = False Then
            sysanex.C_스크립_미니뷰_폼.Show()

            sysanex.C_스크립_미니뷰_폼.Left = sysanex.기본메인_폼.Left + S_속성_내용2_패널.Left + S_속성_좌표_스포이드5_버튼.Left
            sysanex.C_스크립_미니뷰_폼.Top = sysanex.기본메인_폼.Top + S_속성_내용2_패널.Top + 99

            If C_스크립.스크립스타일 = 보통 Then
                If sysanex.C_스크립_미니뷰_폼.Width < 300 Then sysanex.C_스크립_미니뷰_폼.Width = 300
            End If
            If C_스크립.스크립스타일 = 실속 Then
                If sysanex.C_스크립_미니뷰_폼.Height < 300 Then sysanex.C_스크립_미니뷰_폼.Width = 200
            End If

            sysanex.C_스크립_미니뷰_폼.셋_뉴폼_로드(1, New Rectangle(-1, -1, 0, 0), Me.V_선택노드.XYXY)

        End If
    End Sub


    Private Sub S_속성_좌표_스포이드2_버튼_Click(sender As System.Object, e As System.EventArgs) Handles S_속성_좌표_스포이드2_버튼.Click
        속성_좌표_스포이드()
    End Sub

    ''' <summary>
    ''' Is Public so other forms can push the preview selection into this form. A nonzero drag
    ''' direction swaps the ends: with X=10 and Width=30, direction 0 gives X1=10 and X2=40, and a
    ''' nonzero direction gives X1=40 and X2=10. Y works the same way.
    ''' </summary>
    Public Sub 속성_좌표_스포이드()

        If sysanex.C_스크립_프리뷰_폼.드래그방향.X = 0 Then
            S_속성_X1_라벨.Text = sysanex.C_스크립_프리뷰_폼.마우스클릭좌표.X
            S_속성_X2_라벨.Text = sysanex.C_스크립_프리뷰_폼.마우스클릭좌표.X + sysanex.C_스크립_프리뷰_폼.마우스클릭좌표.Width

        Else
            S_속성_X2_라벨.Text = sysanex.C_스크립_프리뷰_폼.마우스클릭좌표.X
            S_속성_X1_라벨.Text = sysanex.C_스크립_프리뷰_폼.마우스클릭좌표.X + sysanex.C_스크립_프리뷰_폼.마우스클릭좌표.Width

        End If
        If sysanex.C_스크립_프리뷰_폼.드래그방향.Y = 0 Then
            S_속성_Y1_라벨.Text = sysanex.C_스크립_프리뷰_폼.마우스클릭좌표.Y
            S_속성_Y2_라벨.Text = sysanex.C_스크립_프리뷰_폼.마우스클릭좌표.Y + sysanex.C_스크립_프리뷰_폼.마우스클릭좌표.Height
        Else
            S_속성_Y2_라벨.Text = sysanex.C_스크립_프리뷰_폼.마우스클릭좌표.Y
            S_속성_Y1_라벨.Text = sysanex.C_스크립_프리뷰_폼.마우스클릭좌표.Y + sysanex.C_스크립_프리뷰_폼.마우스클릭좌표.Height
        End If

        ' Redraws the preview so it reflects the updated coordinates.
        sysanex.C_스크립_프리뷰_폼.미리보기_창.Refresh()
    End Sub

    ''' <summary>
    ''' Copies only the click point and the reference option into the first point of the second
    ''' coordinate set; Width and Height are not used.
    ''' </summary>
    Private Sub S_속성_좌표_스포이드3_버튼_Click(sender As System.Object, e As System.EventArgs) Handles S_속성_좌표_스포이드3_버튼.Click
        S_속성_기준_옵션2.선택기준 = sysanex.C_스크립_프리뷰_폼.미리보기_기준_옵션.선택기준
        S_속성_X1_라벨2.Text = sysanex.C_스크립_프리뷰_폼.마우스클릭좌표.X
        S_속성_Y1_라벨2.Text = sysanex.C_스크립_프리뷰_폼.마우스클릭좌표.Y

    End Sub

    ''' <summary>
    ''' Same as eyedropper 3, but fills the second point.
    ''' </summary>
    Private Sub S_속성_좌표_스포이드4_버튼_Click(sender As System.Object, e As System.EventArgs) Handles S_속성_좌표_스포이드4_버튼.Click
        S_속성_기준_옵션2.선택기준 = sysanex.C_스크립_프리뷰_폼.미리보기_기준_옵션.선택기준
        S_속성_X2_라벨2.Text = sysanex.C_스크립_프리뷰_폼.마우스클릭좌표.X
        S_속성_Y2_라벨2.Text = sysanex.C_스크립_프리뷰_폼.마우스클릭좌표.Y

    End Sub

    ''' <summary>
    ''' One handler serves all five options. The second content panel is shown only for options 3, 4
    ''' and 5.
    ''' </summary>
    Private Sub S_속성_좌표1_옵션_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles S_속성_좌표3_옵션.CheckedChanged, S_속성_좌표4_옵션.CheckedChanged, S_속성_좌표5_옵션.CheckedChanged, S_속성_좌표1_옵션.CheckedChanged, S_속성_좌표2_옵션.CheckedChanged

        If (S_속성_좌표3_옵션.Checked = True Or S_속성_좌표4_옵션.Checked = True Or S_속성_좌표5_옵션.Checked = True) Then
            S_속성_내용2_패널.Visible = True
        Else
            S_속성_내용2_패널.Visible = False
        End If

    End Sub

    ''' <summary>
    ''' Enter moves focus to the apply button instead of staying in the name field.
    ''' </summary>
    Private Sub S_속성_이름_라벨_KeyUp(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles S_속성_이름_라벨.KeyUp
        If e.KeyCode = Keys.Enter Then S스크립트_적용_버튼.Focus()
    End Sub

    Private Sub S_속성_이름_라벨_TextChanged(sender As System.Object, e As System.EventArgs) Handles S_속성_이름_라벨.TextChanged

    End Sub

    ''' <summary>
    ''' Unlike the single-point buttons, copies the full rectangle, including Width and Height.
    ''' </summary>
    Private Sub S_속성_다중_스포이드_Click(sender As System.Object, e As System.EventArgs) Handles S_속성_다중_스포이드.Click
        S_속성_다중_기준점.선택기준 = sysanex.C_스크립_프리뷰_폼.미리보기_기준_옵션.선택기준
        S_속성_다중_좌표X.Text = sysanex.C_스크립_프리뷰_폼.마우스클릭좌표.X
        S_속성_다중_좌표Y.Text = sysanex.C_스크립_프리뷰_폼.마우스클릭좌표.Y
        S_속성_다중_좌표W.Text = sysanex.C_스크립_프리뷰_폼.마우스클릭좌표.Width
        S_속성_다중_좌표H.Text = sysanex.C_스크립_프리뷰_폼.마우스클릭좌표.Height

    End Sub

    ''' <summary>
    ''' Two-state toggle. Any Tag other than "0", including an unset one, goes back to "0". The
    ''' ErrorImage and InitialImage properties serve as the two state images.
    ''' </summary>
    Private Sub S_속성_다중_검색방향_Click(sender As System.Object, e As System.EventArgs) Handles S_속성_다중_검색방향.Click
        If S_속성_다중_검색방향.Tag = "0" Then
            S_속성_다중_검색방향.Tag = "1"
            S_속성_다중_검색방향.Image = S_속성_다중_검색방향.ErrorImage

        Else
            S_속성_다중_검색방향.Tag = "0"
            S_속성_다중_검색방향.Image = S_속성_다중_검색방향.InitialImage

        End If
    End Sub

    ''' <summary>
    ''' Three-state cycle: "0" to "1" to "2" to "0". Any unexpected Tag resets to "0" and shows
    ''' BackgroundImage.
    ''' </summary>
    Private Sub S_속성_다중_항목범위1_Click(sender As System.Object, e As System.EventArgs) Handles S_속성_다중_항목범위1.Click
        If S_속성_다중_항목범위1.Tag = "0" Then
            S_속성_다중_항목범위1.Tag = "1"
            S_속성_다중_항목범위1.Image = S_속성_다중_항목범위1.ErrorImage

        ElseIf S_속성_다중_항목범위1.Tag = "1" Then
            S_속성_다중_항목범위1.Tag = "2"
            S_속성_다중_항목범위1.Image = S_속성_다중_항목범위1.InitialImage

        Else
            S_속성_다중_항목범위1.Tag = "0"
            S_속성_다중_항목범위1.Image = S_속성_다중_항목범위1.BackgroundImage

        End If
    End Sub

    ''' <summary>
    ''' Six-state cycle from "0" to "5". The images for states 3, 4 and 5 come from the
    ''' S_속성_다중_항목범위3 control.
    ''' </summary>
    Private Sub S_속성_다중_항목범위2_Click(sender As System.Object, e As System.EventArgs) Handles S_속성_다중_항목범위2.Click
        If S_속성_다중_항목범위2.Tag = "0" Then
            S_속성_다중_항목범위2.Tag = "1"
            S_속성_다중_항목범위2.Image = S_속성_다중_항목범위2.ErrorImage

        ElseIf S_속성_다중_항목범위2.Tag = "1" Then
            S_속성_다중_항목범위2.Tag = "2"
            S_속성_다중_항목범위2.Image = S_속성_다중_항목범위2.InitialImage

        ElseIf S_속성_다중_항목범위2.Tag = "2" Then
            S_속성_다중_항목범위2.Tag = "3"
            S_속성_다중_항목범위2.Image = S_속성_다중_항목범위3.ErrorImage

        ElseIf S_속성_다중_항목범위2.Tag = "3" Then
            S_속성_다중_항목범위2.Tag = "4"
            S_속성_다중_항목범위2.Image = S_속성_다중_항목범위3.Image

        ElseIf S_속성_다중_항목범위2.Tag = "4" Then
            S_속성_다중_항목범위2.Tag = "5"
            S_속성_다중_항목범위2.Image = S_속성_다중_항목범위3.InitialImage

        Else
            S_속성_다중_항목범위2.Tag = "0"
            S_속성_다중_항목범위2.Image = S_속성_다중_항목범위2.BackgroundImage

        End If

        ' The operator text is saved before Items.Clear below so the previous choice can be
        ' restored.
        Dim 연산자_쏘스 As String = S_속성_다중_연산자_콤보.Text

        ' The compare-value and operator combos appear only for states 4 and 5.
        If Val(S_속성_다중_항목범위2.Tag) >= 4 Then

            S_속성_다중_비교값_콤보.Visible = True
            S_속성_다중_연산자_콤보.Visible = True
        Else

            S_속성_다중_비교값_콤보.Visible = False
            S_속성_다중_연산자_콤보.Visible = False

        End If

        ' State 4 offers all six comparison operators; state 5 below offers only "=" and "≠".
        If Val(S_속성_다중_항목범위2.Tag) = 4 Then
            S_속성_다중_연산자_콤보.Items.Clear()
            S_속성_다중_연산자_콤보.Items.Add("=")
            S_속성_다중_연산자_콤보.Items.Add("<")
            S_속성_다중_연산자_콤보.Items.Add("<=")
            S_속성_다중_연산자_콤보.Items.Add(">")
            S_속성_다중_연산자_콤보.Items.Add(">=")
            S_속성_다중_연산자_콤보.Items.Add("≠")
            S_속성_다중_연산자_콤보.Text = 연산자_쏘스

            ' If the saved operator is not in the new list, "=" is selected instead. For example,
            ' "<=" chosen in state 4 does not survive the move to state 5.
            If S_속성_다중_연산자_콤보.SelectedIndex < 0 Then S_속성_다중_연산자_콤보.SelectedIndex = 0

        End If

        If Val(S_속성_다중_항목범위2.Tag) = 5 Then
            S_속성_다중_연산자_콤보.Items.Clear()
            S_속성_다중_연산자_콤보.Items.Add("=")
            S_속성_다중_연산자_콤보.Items.Add("≠")
            S_속성_다중_연산자_콤보.Text = 연산자_쏘스

            If S_속성_다중_연산자_콤보.SelectedIndex < 0 Then S_속성_다중_연산자_콤보.SelectedIndex = 0
        End If

        ' Widens the panel to the right edge of its right sub-panel after the combos change
        ' visibility.
        S_속성_다중_패널.Width = S_속성_다중_패널_우.Left + S_속성_다중_패널_우.Width


    End Sub

    ''' <summary>
    ''' The drag count applies only when a direction other than index 0 is chosen.
    ''' </summary>
    Private Sub S_속성_다중_드래그방향_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles S_속성_다중_드래그방향.SelectedIndexChanged
        If S_속성_다중_드래그방향.SelectedIndex = 0 Then
            S_속성_다중_드래그횟수.Enabled = False
        Else
            S_속성_다중_드래그횟수.Enabled = True
        End If
    End Sub

    Private Sub S_속성_타입_콤보_MouseClick(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles S_속성_타입_콤보.MouseClick

    End Sub

    Private Sub 그룹_검색_버튼1_Click(sender As System.Object, e As System.EventArgs) Handles 그룹_검색_버튼1.Click
        그룹_검색_루틴(0)
    End Sub

    Private Sub 그룹_검색_버튼2_Click(sender As System.Object, e As System.EventArgs) Handles 그룹_검색_버튼2.Click
        그룹_검색_루틴(1)
    End Sub

    ''' <summary>
    ''' Mode 0 reads the group name from content combo 1, and mode 1 from combo 2.
    ''' </summary>
    Private Sub 그룹_검색_루틴(ByVal 구분 As Integer)


        Dim 그룹차일드 As String
        Dim 첫번째인덱스 As Integer
        Dim 타입 As Object

        If 구분 = 0 Then
            ' Stops unless the combo is a fixed DropDownList.
            If S_속성_내용1_콤보.DropDownStyle <> ComboBoxStyle.DropDownList Then Exit Sub
            그룹차일드 = S_속성_내용1_콤보.SelectedItem
        Else
            If S_속성_내용2_콤보.DropDownStyle <> ComboBoxStyle.DropDownList Then Exit Sub
            그룹차일드 = S_속성_내용2_콤보.SelectedItem
        End If

        ' Does nothing when the selected node's type is 타입리스트(0).
        If Not V_선택노드.TYPE = 타입리스트(0) Then
            Dim 기준노드 As New 트리뷰_모듈.L_TREENode


            타입 = S_속성_타입_콤보.SelectedItem

            ' These eight types also end the search before any lookup.
            If (타입 = 타입리스트(0) OrElse 타입 = 타입리스트(3) OrElse 타입 = 타입리스트(7) OrElse 타입 = 타입리스트(8) OrElse 타입 = 타입리스트(10) OrElse 타입 = 타입리스트(12) OrElse 타입 = 타입리스트(18) OrElse 타입 = 타입리스트(20)) Then
                Exit Sub
            End If

            스크립_클래스_모듈.C_스크립.배열검색2노드_루틴(그룹차일드, "0", 첫번째인덱스, -99)

            ' The image box is tried only when the coordinate-variable box does not return True.
            If Not sysanex.C_스크립_좌표변수박스_폼.그룹_자동이동루틴(그룹차일드) = True Then sysanex.C_스크립_이미지박스_폼.그룹_자동이동루틴(그룹차일드)

        End If

    End Sub


End Class
