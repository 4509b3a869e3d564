Partial Public Class 스크립_메인_폼

    ''' <summary>
    ''' Puts a fresh default script (메인 › 시작서브, 진행서브) into the editor and selects it. The
    ''' default file name makes Save ask for a name.
    ''' </summary>
    Public Sub 스크립트_기본값_불러오기()
        If 내부외부상황 = 1 Then C_외부스크립.셋_초기화() Else C_스크립.셋_초기화()
        파일열기_대화상자.FileName = C_실행경로 & "\SCRIPT\SCRIPT.ST1"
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
    End Sub

    Public Sub 스크립트_데이터_불러오기(ByVal 파일명 As String)
    End Sub

    Public Sub 선택상하좌우_루틴()
    End Sub

    Public Sub S스크립_되돌리기_버튼_루틴()
    End Sub

    Public Sub S스크립_전체복사_버튼_루틴()
    End Sub

    Public Sub S스크립_선택붙이기_버튼_루틴()
    End Sub

End Class
