Partial Public Class 스크립_메인_폼

    ''' <summary>
    ''' Puts a fresh default script (메인 › 시작서브, 진행서브) into the editor and selects it. The
    ''' default file name makes Save ask for a name, and the script counts as unedited.
    ''' </summary>
    Public Sub 스크립트_기본값_불러오기()
        If 내부외부상황 = 1 Then C_외부스크립.셋_초기화() Else C_스크립.셋_초기화()
        파일열기_대화상자.FileName = C_실행경로 & "\SCRIPT\SCRIPT.ST1"
        If 내부외부상황 = 0 Then 기본메인_폼.Text = "sysanex 매니저"
        스크립편집중 = False
        스크립트_트리_표시()
    End Sub

    ''' <summary>
    ''' Reads a .ST1 into C_스크립 (C_외부스크립 in the import copy) and shows it. The reader adds to
    ''' the default groups, so the script is reset first and its tree emptied. When the reader
    ''' fails (it shows its own error box) the default script is shown instead.
    ''' </summary>
    Public Sub 스크립트_데이터_불러오기(ByVal 파일명 As String)
        Dim 스크립 As C_MACRO_SET = C_스크립
        If 내부외부상황 = 1 Then 스크립 = C_외부스크립
        스크립.셋_초기화()
        스크립.스크립트리.Nodes.Clear()
        If 스크립.스크립_불러오기_루틴(파일명) = False Then
            스크립트_기본값_불러오기()
            Exit Sub
        End If
        파일열기_대화상자.FileName = 파일명
        If 내부외부상황 = 1 Then
            스크립_외부가져오기_폼.Text = "외부 스크립트 창 - " & 파일명
        Else
            기본메인_폼.Text = "sysanex 매니저 - " & 파일명
        End If
        스크립트_트리_표시()
    End Sub

    ''' <summary>
    ''' Shows the script tree of this form (C_외부스크립 in the import copy) and selects its root.
    ''' </summary>
    Private Sub 스크립트_트리_표시()
        If 내부외부상황 = 1 Then V_루트노드 = C_외부스크립.스크립트리 Else V_루트노드 = C_스크립.스크립트리
        TreeView4.Nodes.Clear()
        TreeView4.Nodes.Add(V_루트노드)
        V_선택노드 = V_루트노드
        TreeView4.SelectedNode = V_루트노드
        트리_렉트_계산루틴()
        선택상하좌우_루틴()
        C_스크립_서브목록_폼.셋_뉴폼_로드()
        C_스크립_책갈피_폼.셋_뉴폼_로드()
    End Sub

    ''' <summary>
    ''' Selects V_선택노드 in TreeView4 and, when its box lies outside the picture above, below, left
    ''' or right, scrolls so that it sits 20 pixels inside the top or left edge. A node inside a
    ''' collapsed group has no box yet, so its groups are opened first.
    ''' </summary>
    Public Sub 선택상하좌우_루틴()
        Try
            TreeView4.SelectedNode = V_선택노드
            If V_선택노드.V위치.Width = 0 Then
                겟_서브노드_얻기(V_선택노드).HIDDDEN = 0
                겟_퍼스트레벨_얻기(V_선택노드).HIDDDEN = 0
                트리_렉트_계산루틴()
            End If
            Dim 위치 As Rectangle = V_선택노드.V위치
            If 위치.Top < 스크롤바_수직_컨트롤.Value Or 위치.Bottom > 스크롤바_수직_컨트롤.Value + 픽쳐박스.Height Then
                스크롤바_수직_컨트롤.Value = 스크롤_위치(스크롤바_수직_컨트롤, 위치.Top - 20)
            End If
            If 위치.Left < 스크롤바_수평_컨트롤.Value Or 위치.Right > 스크롤바_수평_컨트롤.Value + 픽쳐박스.Width Then
                스크롤바_수평_컨트롤.Value = 스크롤_위치(스크롤바_수평_컨트롤, 위치.Left - 20)
            End If
        Catch ex As Exception
        End Try
        픽쳐박스.Refresh()
    End Sub

    ''' <summary>
    ''' Keeps a position between 0 and the highest value a user can reach, Maximum - LargeChange + 1.
    ''' </summary>
    Private Function 스크롤_위치(ByVal 스크롤바 As ScrollBar, ByVal 포지션 As Integer) As Integer
        If 포지션 > 스크롤바.Maximum - 스크롤바.LargeChange Then 포지션 = 스크롤바.Maximum - 스크롤바.LargeChange + 1
        If 포지션 < 0 Then 포지션 = 0
        Return 포지션
    End Function

    ''' <summary>
    ''' Puts back the tree and the selection that the last edit stored. Only the main editor keeps
    ''' them, and nothing is stored before the first edit.
    ''' </summary>
    Public Sub S스크립_되돌리기_버튼_루틴()
        If 내부외부상황 = 1 Or 이전스크립트리.Nodes.Count = 0 Then Exit Sub
        C_스크립.스크립트리 = DirectCast(이전스크립트리.Clone, C_TREENode)
        스크립트_트리_표시()
        Dim 찾은노드() As TreeNode = V_루트노드.Nodes.Find(이전선택노드, True)
        If 찾은노드.Length > 0 Then
            V_선택노드 = 찾은노드(0)
            선택상하좌우_루틴()
        End If
        스크립편집중 = True
    End Sub

    ''' <summary>
    ''' Copies the selected step with its children to the end of the clip list; the clipboard
    ''' window then selects it.
    ''' </summary>
    Public Sub S스크립_전체복사_버튼_루틴()
        C_클립보드.Add(DirectCast(V_선택노드.Clone, C_TREENode))
        C_스크립_클립보드_폼.셋_클립보드_리스트_업데이트()
    End Sub

    ''' <summary>
    ''' Pastes the clip selected in the clipboard window, with its children and new names, under the
    ''' selected step and selects it. With an empty clip list nothing changes.
    ''' </summary>
    Public Sub S스크립_선택붙이기_버튼_루틴()
        Try
            Dim 복제노드 As C_TREENode = DirectCast(C_클립보드(C_스크립_클립보드_폼.선택클립보드).Clone, C_TREENode)
            If 내부외부상황 = 0 Then
                이전스크립트리 = DirectCast(C_스크립.스크립트리.Clone, C_TREENode)
                이전선택노드 = V_선택노드.Name
                스크립편집중 = True
            End If
            Call 전체붙이기_이름_초기화(복제노드)
            V_선택노드.Nodes.Add(복제노드)
            V_선택노드 = 복제노드
            트리_렉트_계산루틴()
            선택상하좌우_루틴()
            C_스크립_서브목록_폼.셋_뉴폼_로드()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Carries out the shortcuts that the menus and tooltips name, through the routines that their
    ''' items and buttons call. Start, stop and one step act on the main editor as the 테스트 menu
    ''' does. Arrow keys would move the focus away from the hidden 포커스 button, so they are taken as
    ''' input; a plain arrow walks the selection (up and down to the sibling, left to the parent,
    ''' right to the next step), and while it is held 키다운중 keeps the property form from following.
    ''' </summary>
    Private Sub 포커스_PreviewKeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.PreviewKeyDownEventArgs) Handles 포커스.PreviewKeyDown
        If e.KeyCode = Keys.Up Or e.KeyCode = Keys.Down Or e.KeyCode = Keys.Left Or e.KeyCode = Keys.Right Then e.IsInputKey = True
        Select Case e.KeyData
            Case Keys.Up : 선택_이동(V_선택노드.PrevNode)
            Case Keys.Down : 선택_이동(V_선택노드.NextNode)
            Case Keys.Left : 선택_이동(V_선택노드.Parent)
            Case Keys.Right : If V_선택노드.Nodes.Count > 0 Then 선택_이동(V_선택노드.Nodes(0))
            Case Keys.F3 : C_스크립_메인_폼.스크립_테스트_버튼_루틴()
            Case Keys.F4 : C_스크립_메인_폼.스크립_테스트_스톱_버튼_루틴()
            Case Keys.F5 : C_스크립_메인_폼.스크립_테스트1회_버튼_루틴()
            Case Keys.Control Or Keys.C : S스크립_전체복사_버튼_루틴()
            Case Keys.Control Or Keys.V : S스크립_선택붙이기_버튼_루틴()
            Case Keys.Control Or Keys.Shift Or Keys.V : S스크립_전체붙이기_버튼_루틴()
            Case Keys.Control Or Keys.Z : S스크립_되돌리기_버튼_루틴()
            Case Keys.Control Or Keys.F : S스크립_찾기_루틴()
            Case Keys.Control Or Keys.Insert : S스크립_하위추가_버튼_루틴()
            Case Keys.Shift Or Keys.Insert : S스크립_분기점추가_버튼_루틴()
            Case Keys.Control Or Keys.Delete : S스크립_삭제_루틴()
            Case Keys.Control Or Keys.Shift Or Keys.Delete : S스크립_전체삭제_루틴()
            Case Keys.Control Or Keys.Up : S스크립_위로이동_루틴()
            Case Keys.Control Or Keys.Down : S스크립_아래로이동_루틴()
            Case Keys.Control Or Keys.Left : S스크립_왼쪽이동_루틴()
            Case Keys.Control Or Keys.Right : S스크립_오른쪽이동_루틴()
            Case Keys.Control Or Keys.Multiply, Keys.Control Or Keys.Shift Or Keys.D8 : S스크립_책갈피_루틴()
        End Select
    End Sub

    ''' <summary>
    ''' F4 stops a run from KeyDown too: keys that reach the form while the run waits in 셋_대기 raise
    ''' no PreviewKeyDown under Mono.
    ''' </summary>
    Private Sub 포커스_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles 포커스.KeyDown
        If e.KeyData = Keys.F4 Then C_스크립_메인_폼.스크립_테스트_스톱_버튼_루틴()
    End Sub

    Private Sub 선택_이동(ByVal 노드 As C_TREENode)
        If 노드 Is Nothing Then Exit Sub
        키다운중 = 1
        V_선택노드 = 노드
        선택상하좌우_루틴()
    End Sub

    ''' <summary>
    ''' When the arrow that walked the selection is let go, the property form shows the step.
    ''' </summary>
    Private Sub 포커스_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles 포커스.KeyUp
        If 키다운중 = 0 Then Exit Sub
        키다운중 = 0
        If 내부외부상황 = 0 Then C_스크립_속성_폼.셋_설정값_표시(0)
    End Sub

End Class
