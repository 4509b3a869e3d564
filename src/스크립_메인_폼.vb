Imports System.Drawing
Imports System.Math


Partial Public Class 스크립_메인_폼
    Inherits System.Windows.Forms.Form

    Friend WithEvents 스크롤바_수평_컨트롤 As System.Windows.Forms.HScrollBar
    Friend WithEvents 파일열기_대화상자 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents 파일저장_대화상자 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents 좌표스크립_패널 As System.Windows.Forms.Panel
    Friend WithEvents ICD_행삽입_버튼 As System.Windows.Forms.Button
    Friend WithEvents ICD_일괄삭제_버튼 As System.Windows.Forms.Button
    Friend WithEvents ICD_삭제_버튼 As System.Windows.Forms.Button
    Friend WithEvents ICD_행추가_버튼 As System.Windows.Forms.Button
    Friend WithEvents ICD_열삽입_버튼 As System.Windows.Forms.Button
    Friend WithEvents ICD_열추가_버튼 As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents 툴팁 As System.Windows.Forms.ToolTip
    Friend WithEvents ICD_아래로_버튼 As System.Windows.Forms.Button
    Friend WithEvents ICD_위로_버튼 As System.Windows.Forms.Button
    Friend WithEvents 키코드_리스트 As System.Windows.Forms.ListBox
    Friend WithEvents ICD_오른쪽_버튼 As System.Windows.Forms.Button
    Friend WithEvents ICD_왼쪽_버튼 As System.Windows.Forms.Button
    Friend WithEvents ICD_책갈피_버튼 As System.Windows.Forms.Button
    Friend WithEvents ICD_찾기_버튼 As System.Windows.Forms.Button
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button


    '노드 클레인  픽쳐 박스 크기
    Private V_검색노드 As C_TREENode
    Private V_선택노드 As C_TREENode

    Private 마우스눌림 As Integer
    Private 마우스눌림위치 As Rectangle
    Public 가상라인 As Rectangle
    Private 무빙렉트 As Rectangle

    Public V_현재잡업툴 As Integer


    Public Sub 셋_뉴폼로드()
        파일열기_대화상자.FileName = C_실행경로 & "\SCRIPT\"
        스크립트_기본값_불러오기()

        스크립편집중 = False
    End Sub



    Private Sub IMD_항목_열추가_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ICD_열추가_버튼.Click
        '하위에 추가
        포커스.Focus()
        S스크립_하위추가_버튼_루틴()
    End Sub

    Private Sub IMD_항목_열삽입_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ICD_열삽입_버튼.Click
        '하위에 삽입
        포커스.Focus()
        S스크립_하위삽입_버튼_루틴()

    End Sub

    Private Sub IMD_항목_행추가_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ICD_행추가_버튼.Click
        '분기점 추가 
        포커스.Focus()
        S스크립_분기점추가_버튼_루틴()

    End Sub

    Private Sub IMD_항목_행삽입_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ICD_행삽입_버튼.Click
        '분기점 삽입
        포커스.Focus()
        S스크립_분기점삽입_버튼_루틴()

    End Sub

    Private Sub IMD_삭제_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ICD_삭제_버튼.Click
        포커스.Focus()
        S스크립_삭제_루틴()
    End Sub
    Private Sub IMD_일괄삭제_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ICD_일괄삭제_버튼.Click
        포커스.Focus()
        S스크립_전체삭제_루틴()
    End Sub

    Private Sub ICD_찾기_버튼_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ICD_찾기_버튼.Click
        S스크립_찾기_루틴()
    End Sub

    Private Sub ICD_위로_버튼_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ICD_위로_버튼.Click
        포커스.Focus()
        S스크립_위로이동_루틴()

    End Sub
    Private Sub ICD_아래로_버튼_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ICD_아래로_버튼.Click
        포커스.Focus()
        S스크립_아래로이동_루틴()
    End Sub

    Private Sub ICD_왼쪽_버튼_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ICD_왼쪽_버튼.Click
        포커스.Focus()
        S스크립_왼쪽이동_루틴()
    End Sub
    Private Sub ICD_오른쪽_버튼_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ICD_오른쪽_버튼.Click
        포커스.Focus()
        S스크립_오른쪽이동_루틴()
    End Sub

    Private Sub ICD_책갈피_버튼_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ICD_책갈피_버튼.Click
        포커스.Focus()
        S스크립_책갈피_루틴()
    End Sub

    ''' <summary>
    ''' CInt(True) is -1 in VB, so 간격타입 is -1 or 0. Only the test "= 0" matters, and any nonzero
    ''' value selects the parallel layout.
    ''' </summary>
    Public Sub 셋_노드타입(ByVal 타입 As Boolean)
        간격타입 = CInt(타입)
        셋_노드크기(기본메인_폼.스크립트폭_조절바.Value)
    End Sub

    Public Sub 셋_노드크기(ByVal 크기 As Integer)
        '0일때는 일렬
        '1일때는 병렬
        If 간격타입 = 0 Then
            노드크기.X = 크기
            ' Serial layout with width 크기. Below 60 the height shrinks with the width, e.g. 크기 48
            ' gives 29 - 12/6 = 27 and 크기 30 gives 24.
            If 크기 < 60 Then
                폰트크기 = 8
                노드크기.Y = 26
                간격크기 = 13
                노드크기.Y = 29 - (60 - 크기) / 6
            Else
                폰트크기 = 9
                노드크기.Y = 30
                간격크기 = 15
            End If
        Else
            노드크기.X = 크기 + 16
            ' Parallel layout is 16 wider than 크기. Below 60 the height is 크기 / 2.5, e.g. 50 gives
            ' 20, and the result is rounded when stored in the Integer field.
            If 크기 < 60 Then
                폰트크기 = 8
                간격크기 = 11
                노드크기.Y = 크기 / 2.5
            Else
                폰트크기 = 9
                노드크기.Y = 25
                간격크기 = 15
            End If
        End If
        트리_렉트_계산루틴()
        Try
            Dim 포지션 As Integer = 스크롤바_수직_컨트롤.Value
            If 포지션 < 0 Then 포지션 = 0
            ' The largest Value a user can reach with a scroll bar is Maximum - LargeChange + 1,
            ' so the old position is capped there after a resize. Setting a Value outside
            ' Minimum..Maximum throws, which the empty Catch swallows.
            If 포지션 > 스크롤바_수직_컨트롤.Maximum - 스크롤바_수직_컨트롤.LargeChange Then
                포지션 = 스크롤바_수직_컨트롤.Maximum - 스크롤바_수직_컨트롤.LargeChange + 1
            End If
            스크롤바_수직_컨트롤.Value = 포지션
        Catch ex As Exception
        End Try
        픽쳐박스.Refresh()


    End Sub

    Public Sub 셋_서브선택(ByVal 서브번호 As Integer, ByVal 뷰타입 As Integer)
        Try
            '뷰타입 0: 서브 선택
            '뷰타입 1: 단계선택 
            '뷰타입 2: 전체선택
            '뷰타입 3: 모두 비선택
            If 뷰타입 = 1 Or 뷰타입 = 3 Then
                ' With exactly one child under the tree, the sub exits before hiding or selecting
                ' anything.
                If C_스크립.스크립트리.Nodes.Count - 1 = 0 Then Exit Sub
                For I = 0 To C_스크립.스크립트리.Nodes.Count - 1
                    Dim TNODE As New C_TREENode
                    TNODE = C_스크립.스크립트리.Nodes.Item(I)
                    If 뷰타입 = 1 Then
                        If 서브번호 = I Then
                            TNODE.HIDDDEN = 0
                        Else
                            TNODE.HIDDDEN = 1
                        End If
                    ElseIf 뷰타입 = 3 Then
                        TNODE.HIDDDEN = 1
                    End If
                Next
            End If
            If 뷰타입 = 3 Then
                TreeView4.SelectedNode = TreeView4.Nodes.Item(0)
            Else
                ' 서브번호 indexes the children of the root node. An index out of range throws and
                ' skips the rest of the sub.
                TreeView4.SelectedNode = TreeView4.Nodes.Item(0).Nodes.Item(서브번호)
            End If
            트리_렉트_계산루틴()
            Try
                ' Scrolls so that the selected node sits 20 pixels below the top edge, never above
                ' position 0.
                Dim 포지션 As Integer = V_선택노드.V위치.Top - 20
                If 포지션 < 0 Then 포지션 = 0
                스크롤바_수직_컨트롤.Value = 포지션
            Catch ex As Exception
            End Try
            픽쳐박스.Refresh()
        Catch ex As Exception
        End Try
    End Sub

    Public Sub 셋_노드선택()
        Try
            ' Both ancestors are unhidden before the layout is recalculated so that the selected
            ' node gets a drawn position.
            V_선택노드 = C_현재작업노드
            겟_서브노드_얻기(V_선택노드).HIDDDEN = 0
            겟_퍼스트레벨_얻기(V_선택노드).HIDDDEN = 0
            트리_렉트_계산루틴()
            선택상하좌우_루틴()

        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Returns the level 1 ancestor by walking up Level - 1 times, e.g. a level 4 node goes up
    ''' three parents. Level 0 returns the node itself.
    ''' </summary>
    Private Function 겟_서브노드_얻기(ByVal 노드 As C_TREENode) As C_TREENode
        Try
            Dim Tn As C_TREENode = 노드
            If 노드.Level = 1 Then
                Return 노드
            ElseIf 노드.Level > 1 Then
                For I = 2 To (노드.Level)
                    Tn = Tn.Parent
                Next
                Return Tn
            End If

        Catch ex As Exception
        End Try
        Return 노드
    End Function

    '맨위 노드 리턴
    Private Function 겟_퍼스트레벨_얻기(ByVal 노드 As C_TREENode) As C_TREENode
        Try
            Dim Tn As C_TREENode = 노드
            If 노드.Level = 1 Then
                Return 노드
            ElseIf 노드.Level = 2 Then
                Return 노드
            ElseIf 노드.Level > 2 Then
                For I = 3 To (노드.Level)
                    Tn = Tn.Parent
                Next
                Return Tn
            End If
        Catch ex As Exception
        End Try
        Return 노드
    End Function


    Private Sub 스크립메인_폼_Activated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Activated

    End Sub

    Private Sub 스크립메인_폼_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load


    End Sub


    Private Sub 스크립_메인_폼_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
        셋_리사이즈()
    End Sub

    Public Sub 셋_리사이즈()

        Try
            ' The scroll range is the overflow of the tree past the visible area plus LargeChange
            ' plus a 300 pixel margin. For example, 노드탑 1000, height 600 and LargeChange 10 give
            ' Maximum 710, and the highest reachable Value is 701.
            Dim val As Integer = 노드탑 - 픽쳐박스.Height
            If val < 0 Then val = 0
            스크롤바_수직_컨트롤.Maximum = val + 스크롤바_수직_컨트롤.LargeChange + 300
        Catch ex As Exception
            Dim val As Integer = 노드탑 - 픽쳐박스.Height
            If val < 0 Then val = 0
            스크롤바_수직_컨트롤.Value = Min(스크롤바_수직_컨트롤.Value, val + 스크롤바_수직_컨트롤.LargeChange + 300)
            스크롤바_수직_컨트롤.Maximum = val + 스크롤바_수직_컨트롤.LargeChange + 300
        End Try
        Try
            Dim val As Integer = 노드폭 - 픽쳐박스.Width
            If val < 0 Then val = 0
            스크롤바_수평_컨트롤.Maximum = val + 스크롤바_수평_컨트롤.LargeChange + 300
        Catch ex As Exception
            Dim val As Integer = 노드폭 - 픽쳐박스.Width
            If val < 0 Then val = 0
            스크롤바_수평_컨트롤.Value = Min(스크롤바_수평_컨트롤.Value, val + 스크롤바_수평_컨트롤.LargeChange + 300)
            스크롤바_수평_컨트롤.Maximum = val + 스크롤바_수평_컨트롤.LargeChange + 300
        End Try
    End Sub

    Private Sub 스크립메인_폼_MouseWheel(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseWheel
        Try
            ' A wheel notch reports Delta 120, so each notch scrolls 30 pixels. Rolling up gives a
            ' positive Delta and moves toward the top.
            Dim postion As Integer = CInt(스크롤바_수직_컨트롤.Value - e.Delta / 4)
            If postion < 0 Then postion = 0
            If postion > 스크롤바_수직_컨트롤.Maximum - 스크롤바_수직_컨트롤.LargeChange Then
                postion = 스크롤바_수직_컨트롤.Maximum - 스크롤바_수직_컨트롤.LargeChange + 1
            End If
            스크롤바_수직_컨트롤.Value = postion
        Catch ex As Exception
        End Try
    End Sub

    Private Sub 스크롤바_수직_컨트롤_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 스크롤바_수직_컨트롤.ValueChanged
        If 마우스눌림 <> 12 And 마우스눌림 <> 13 Then 픽쳐박스.Refresh()
    End Sub

    Private Sub 스크롤바_수평_컨트롤_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 스크롤바_수평_컨트롤.ValueChanged
        If 마우스눌림 <> 12 And 마우스눌림 <> 13 Then 픽쳐박스.Refresh()
    End Sub

    Private Sub 픽쳐박스_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles 픽쳐박스.MouseClick
        포커스.Focus()
        C_스크립_프리뷰_폼.최근_활성창 = 3
        If 마우스눌림 = 13 Then Exit Sub
        Select Case V_현재잡업툴
            ' Tools 7, 8 and 12 pick a node by clicking. A hit below the root resets the tool to 0
            ' and passes the node to the property form.
            Case 7, 8, 12 '변수 설정창 부르기
                V_검색노드 = TreeView4.Nodes.Item(0)
                클릭_이동노드_가져오기(e.X, e.Y, V_검색노드)
                If V_검색노드.Level > 0 Then
                    V_현재잡업툴 = 0
                    C_스크립_속성_폼.셋_이름_지정루틴(V_검색노드.Name, V_검색노드.Text)
                    픽쳐박스.Cursor = Cursors.Default
                    가상라인노드 = V_검색노드
                    가상라인 = New Rectangle(V_검색노드.V위치.X, _
                                             V_검색노드.V위치.Y, V_선택노드.V위치.X, _
                                             V_선택노드.V위치.Y)
                End If
                Exit Select

            Case Else
                ' The press counts as a click only if the pointer moved less than 10 pixels on
                ' both axes since MouseDown; larger moves are handled as drags.
                If Abs(e.X - 마우스눌림위치.X) < 10 And Abs(e.Y - 마우스눌림위치.Y) < 10 Then
                    Try
                        ' Clicking a hide toggle only recalculates the layout and repaints, and
                        ' the selection is left unchanged.
                        If 클릭_히든_가져오기(e.X, e.Y, TreeView4.Nodes.Item(0)) = True Then
                            트리_렉트_계산루틴()
                            픽쳐박스.Refresh()
                            Exit Sub
                        End If
                        Dim temp As String = V_선택노드.Name
                        클릭_노드_가져오기(e.X, e.Y, TreeView4.Nodes.Item(0))

                    Catch ex As Exception

                    End Try
                ElseIf 마우스눌림 = 3 Then
                    V_검색노드 = TreeView4.Nodes.Item(0)
                    클릭_지정노드_가져오기(e.X, e.Y, V_검색노드)
                    S스크립_이동시키기_루틴()
                End If


        End Select
        픽쳐박스.Refresh()
    End Sub

    Private Sub 픽쳐박스_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles 픽쳐박스.MouseDown
        마우스눌림 = 1
        마우스눌림위치 = New Rectangle(e.X, e.Y, 0, 0)
        If V_선택노드.Level > 1 Then
            ' V위치 is in content coordinates, so the scroll offsets are added to the picture
            ' coordinates before the hit test. A press on the selected node below level 1 starts a
            ' possible drag (state 2).
            If V_선택노드.V위치.Contains(e.X + 스크롤바_수평_컨트롤.Value, e.Y + 스크롤바_수직_컨트롤.Value) Then
                마우스눌림 = 2
                Exit Sub
            End If
        End If
        ' A press outside the selected node sets state 12, which stops the ValueChanged handlers
        ' from repainting. A press on a level 1 selected node stays at state 1.
        If V_선택노드.V위치.Contains(e.X + 스크롤바_수평_컨트롤.Value, e.Y + 스크롤바_수직_컨트롤.Value) = False Then
            마우스눌림 = 12

        End If
    End Sub

    Private Sub 픽쳐박스_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles 픽쳐박스.MouseUp
        If 마우스눌림 = 3 Then
            무빙렉트 = New Rectangle(0, 0, 0, 0)
            픽쳐박스.Refresh()
        End If
        마우스눌림 = 0

        ' Restores the cursor for the active tool after any press ends.
        If V_현재잡업툴 = 0 Then 픽쳐박스.Cursor = Cursors.Default
        If V_현재잡업툴 = 7 Or V_현재잡업툴 = 8 Then 픽쳐박스.Cursor = Cursors.Hand

    End Sub

End Class
