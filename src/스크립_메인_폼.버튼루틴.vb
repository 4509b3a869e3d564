Partial Public Class 스크립_메인_폼
    Inherits System.Windows.Forms.Form

#Region "선언 코드"
    ' 글자간격

    ' 노드 크기값

    ' 키다운중
#End Region

#Region "픽쳐박스 페인트 이벤트"
    ' 픽쳐박스 페인트
    Private Sub 픽쳐박스_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles 픽쳐박스.Paint
        ' Any exception ends this paint pass silently. Later layers are then not drawn.
        Try
            Dim V_그리기_룰렛 As C_TREENode
            '''''' 픽쳐 박스 영역
            Try
                ' 브러쉬
                Using V_브러쉬 As New SolidBrush(Color.FromArgb(50, 146, 159, 173))
                    ' 렉탱글 바로 앞 영역
                    e.Graphics.FillRectangle(V_브러쉬, New Rectangle(((노드크기.Y * 2) + (노드크기.X + 간격크기 / 2) + 20) - 스크롤바_수평_컨트롤.Value, 0, 노드크기.X + 간격크기, 픽쳐박스.Height))
                End Using
            Catch ex As Exception

            End Try
            ' 일반 라인
            겟노드_라인페인트(e, TreeView4.Nodes(0))

            ' 수직, 수평 라인
            겟노드_수평수직페인트(e, TreeView4.Nodes(0))

            ' 가상 라인
            Try
                ' The virtual line is drawn only when all four values are nonzero. Selecting a
                ' node zeroes it, which hides it.
                If 가상라인.X <> 0 And 가상라인.Y <> 0 And 가상라인.Width <> 0 And 가상라인.Height <> 0 Then
                    e.Graphics.DrawLine(Pens.LightPink, 가상라인.X - 스크롤바_수평_컨트롤.Value, 가상라인.Y - 스크롤바_수직_컨트롤.Value, 가상라인.Width - 스크롤바_수평_컨트롤.Value, 가상라인.Height - 스크롤바_수직_컨트롤.Value)
                End If

            Catch ex As Exception

            End Try

            ' 선택한 라인 제외 메뉴 라인
            겟노드_선택라인페인트(e, TreeView4.Nodes(0))

            ' 노드,색깔
            겟노드_페인트(e, TreeView4.Nodes(0))

            ' 선택한 노드
            V_그리기_룰렛 = TreeView4.SelectedNode
            ' If no node is selected, this rectangle is skipped.
            If V_그리기_룰렛 IsNot Nothing Then
                e.Graphics.DrawRectangle(Pens.Red, V_그리기_룰렛.V위치.X - 스크롤바_수평_컨트롤.Value, V_그리기_룰렛.V위치.Y - 스크롤바_수직_컨트롤.Value, V_그리기_룰렛.V위치.Width, V_그리기_룰렛.V위치.Height)
            End If

            ' 가상라인좌표
            Try
                If 가상라인.X > 0 Then ' '새로운 가로선좌표 표시용 동그라미
                    e.Graphics.FillEllipse(Brushes.LightPink, 가상라인.X - 스크롤바_수평_컨트롤.Value - 3, 가상라인.Y - 스크롤바_수직_컨트롤.Value - 3, 7, 7)
                End If
            Catch ex As Exception
            End Try

            Try
                ' X only flags that a previous position exists. The marker is drawn at the
                ' Width/Height point.
                If V_그리기_룰렛 IsNot Nothing AndAlso V_그리기_룰렛.MOVELINE.X > 0 Then ' '이동전  가로선좌표 표시용 동그라미
                    e.Graphics.FillEllipse(Brushes.DeepPink, V_그리기_룰렛.MOVELINE.Width - 스크롤바_수평_컨트롤.Value - 3, V_그리기_룰렛.MOVELINE.Height - 스크롤바_수직_컨트롤.Value - 3, 7, 7)
                End If

                If 무빙렉트.X > 0 Then
                    e.Graphics.DrawRectangle(Pens.DarkGray, 무빙렉트)
                End If
            Catch ex As Exception
            End Try
        Catch ex As Exception

        End Try
    End Sub
#End Region


#Region "노드 선택된 후 발생"
    ' 노드선택후
    Private Sub TreeView4_AfterSelect(ByVal sender As System.Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles TreeView4.AfterSelect
        Try
            포커스.Focus()
            가상라인 = New Rectangle(0, 0, 0, 0)
            V_선택노드 = TreeView4.SelectedNode
            ' While a key is held, the selection is stored but the property and preview updates
            ' are skipped.
            If 키다운중 = 1 Then
                Exit Sub
            End If

            ' The property form reflects the selection only in internal mode.
            If 내부외부상황 = 0 Then
                C_스크립_속성_폼.셋_설정값_표시(0)
            End If

            If C_스크립_실행_폼.C_작동중 = 0 Then
                If V_선택노드.TYPE = 타입리스트(20) Then

                End If
                C_스크립_프리뷰_폼.최근_활성창 = 3
            End If
        Catch ex As Exception
        End Try
    End Sub

#End Region

#Region "스크립트 추가, 삽입, 분기추가, 삽입, 삭제, 전체 삭제"
    ' 스크립 하위추가 버튼 루틴
    Public Sub S스크립_하위추가_버튼_루틴()
        '이전단계 설정
        If 내부외부상황 = 0 Then
            이전스크립트리 = C_스크립.스크립트리.Clone
            이전선택노드 = V_선택노드.Name
        End If
        '--------------------------------		
        Dim V_찾은수, V_변수 As Integer, V_임시노드, V_임시룰스 As C_TREENode
        ' This finds the first unused name "스크립0" & V_카운터 under the root. The counter only grows,
        ' so with 스크립05 and 스크립06 present and the counter at 5, the new name is 스크립07.
        Do
            V_찾은수 = 0
            트리이름으로검색_루틴(1, V_루트노드, "스크립0" & V_카운터, V_찾은수)
            If V_찾은수 > 0 Then
                V_카운터 += 1
            Else
                Exit Do
            End If
        Loop
        V_임시노드 = New C_TREENode("스크립0" & V_카운터, "스크립0" & V_카운터)


        ' The new step is not added directly under the selection. This walks the first-child chain
        ' to its deepest node and appends there. With A→B→C selected at A, the new node becomes a
        ' child of C.
        V_임시룰스 = V_선택노드
        Do While V_임시룰스.Nodes.Count > 0
            V_임시룰스 = V_임시룰스.Nodes(0)
        Loop

        '부모의 자식노드에 추가(같은수준)
        V_임시룰스.Nodes.Add(V_임시노드)
        V_선택노드 = V_임시노드
        '--------------------------------		
        트리_렉트_계산루틴()
        선택상하좌우_루틴()
        ' The sub-list form is reloaded after every structural change so that it matches the tree.
        C_스크립_서브목록_폼.셋_뉴폼_로드()
        '--------------------------------
        If 내부외부상황 = 0 Then
            스크립편집중 = True
        End If
    End Sub

    ' 스크립_하위삽입_버튼_루틴
    Public Sub S스크립_하위삽입_버튼_루틴()
        Try
            If V_선택노드.Level < 2 Then Exit Sub
            If V_선택노드.Index = 0 And V_선택노드.Level = 1 Then Exit Sub
            '이전단계 설정
            If 내부외부상황 = 0 Then
                이전스크립트리 = C_스크립.스크립트리.Clone
                이전선택노드 = V_선택노드.Name
            End If
            '--------------------------------
            Dim V_찾은수, V_변수 As Integer, V_임시노드, V_임시룰스 As C_TREENode
            Do
                V_찾은수 = 0
                트리이름으로검색_루틴(1, V_루트노드, "스크립0" & V_카운터, V_찾은수)
                If V_찾은수 > 0 Then
                    V_카운터 += 1
                Else
                    Exit Do
                End If
            Loop
            V_임시노드 = New C_TREENode("스크립0" & V_카운터, "스크립0" & V_카운터)


            ' The new node takes the selected node's index under the same parent. The selected
            ' node, as a clone with its children, becomes the new node's only child.
            V_임시룰스 = V_선택노드.Parent
            V_변수 = V_선택노드.Index
            '부모의 자식노드에 추가(같은수준)
            If V_선택노드.Nodes.Count > 0 Then ' 삽입 하위 스크립은 가지고 있음
                V_임시룰스.Nodes.Insert(V_변수, V_임시노드)
                V_임시노드.Nodes.Add(V_선택노드.Clone)
                ' V_변수 was read before the insert, so the original has shifted to V_변수+1 and is
                ' removed there.
                V_선택노드.Remove()
                V_선택노드 = V_임시노드
                '--------------------------------		
                트리_렉트_계산루틴()
                선택상하좌우_루틴()
            Else
                '--------------------------------		
                V_임시룰스.Nodes.Insert(V_변수, V_임시노드)
                V_임시노드.Nodes.Add(V_선택노드.Clone)
                V_선택노드.Remove()
                V_선택노드 = V_임시노드
                트리_렉트_계산루틴()
                선택상하좌우_루틴()
            End If
            '--------------------------------		
        Catch ex As Exception

        End Try

        C_스크립_서브목록_폼.셋_뉴폼_로드()
        '--------------------------------
        If 내부외부상황 = 0 Then
            스크립편집중 = True
        End If
    End Sub

    ' 스크립_분기점추가_버튼_루틴
    Public Sub S스크립_분기점추가_버튼_루틴()
        Try
            ' The root has no parent, so a branch can only be added beside a non-root node. The
            ' new node is appended as the last sibling.
            If V_선택노드.Level = 0 Then Exit Sub
            '이전단계 설정
            If 내부외부상황 = 0 Then
                이전스크립트리 = C_스크립.스크립트리.Clone
                이전선택노드 = V_선택노드.Name
            End If
            '--------------------------------		
            Dim V_찾은수, V_변수 As Integer, V_임시노드 As C_TREENode
            Do
                V_찾은수 = 0
                트리이름으로검색_루틴(1, V_루트노드, "스크립0" & V_카운터, V_찾은수)
                If V_찾은수 > 0 Then
                    V_카운터 += 1
                Else
                    Exit Do
                End If
            Loop
            V_임시노드 = New C_TREENode("스크립0" & V_카운터, "스크립0" & V_카운터)
            '부모의 자식노드에 추가(같은수준)
            V_선택노드.Parent.Nodes.Add(V_임시노드)
            V_선택노드 = V_임시노드

            '--------------------------------		
            트리_렉트_계산루틴()
            선택상하좌우_루틴()
        Catch ex As Exception

        End Try
        C_스크립_서브목록_폼.셋_뉴폼_로드()
        '--------------------------------
        If 내부외부상황 = 0 Then
            스크립편집중 = True
        End If
    End Sub

    ' 스크립_분기점삽입_버튼_루틴
    Public Sub S스크립_분기점삽입_버튼_루틴()
        If V_선택노드.Level = 0 Then Exit Sub
        ' The new sibling goes before the selection. Nothing is inserted before the first step
        ' under the root.
        If V_선택노드.Index = 0 And V_선택노드.Level = 1 Then Exit Sub

        '이전단계 설정
        If 내부외부상황 = 0 Then
            이전스크립트리 = C_스크립.스크립트리.Clone
            이전선택노드 = V_선택노드.Name
        End If
        '--------------------------------		
        Dim V_찾은수, V_변수 As Integer, V_임시노드 As C_TREENode
        Do
            V_찾은수 = 0
            트리이름으로검색_루틴(1, V_루트노드, "스크립0" & V_카운터, V_찾은수)
            If V_찾은수 > 0 Then
                V_카운터 += 1
            Else
                Exit Do
            End If
        Loop
        '--------------------------------		
        Try
            V_임시노드 = New C_TREENode("스크립0" & V_카운터, "스크립0" & V_카운터)
            V_변수 = V_선택노드.Index
            V_선택노드.Parent.Nodes.Insert(V_변수, V_임시노드)

            V_선택노드 = V_임시노드
            트리_렉트_계산루틴()
            선택상하좌우_루틴()
        Catch ex As Exception
        End Try
        C_스크립_서브목록_폼.셋_뉴폼_로드()
        '--------------------------------
        If 내부외부상황 = 0 Then
            스크립편집중 = True
        End If
    End Sub

    ' 스크립_삭제_루틴
    Public Sub S스크립_삭제_루틴()
        ' A node with two or more branches cannot be deleted. A node with one child is replaced by
        ' that child. The root and the sole leaf under the root are kept.
        Try
            If V_선택노드.Level = 0 Then Exit Sub
            If V_선택노드.Nodes.Count > 1 Then Exit Sub
            If V_선택노드.Level = 1 And V_선택노드.Nodes.Count = 0 And V_선택노드.Parent.Nodes.Count < 2 Then Exit Sub
            If MsgBox("선택한 스크립트를 삭제하시겠습니까?", vbYesNo) = vbNo Then Exit Sub
            ' The undo snapshot is taken only after the user confirms, so answering No leaves the
            ' previous undo state intact.
            If 내부외부상황 = 0 Then
                이전스크립트리 = C_스크립.스크립트리.Clone
                이전선택노드 = V_선택노드.Name
            End If
            Dim V_임시노드 As New C_TREENode,
                V_부모노드 As C_TREENode, V_순위 As Integer
            '-----------------------------					
            V_부모노드 = V_선택노드.Parent
            V_순위 = V_선택노드.Index
            If V_선택노드.Nodes.Count = 0 Then
                V_선택노드.Remove()
                '-----------------------------					
            ElseIf V_선택노드.Nodes.Count = 1 Then
                ' The single child is lifted into the deleted node's place at the same index.
                V_임시노드 = V_선택노드.Nodes(0).Clone
                V_부모노드.Nodes.Insert(V_순위, V_임시노드)
                V_선택노드.Remove()
                '-----------------------------						
            End If
            V_선택노드 = V_부모노드
            '-----------------------------
            트리_렉트_계산루틴()
            선택상하좌우_루틴()
        Catch ex As Exception

        End Try
        C_스크립_서브목록_폼.셋_뉴폼_로드()
        '--------------------------------
        If 내부외부상황 = 0 Then
            스크립편집중 = True
        End If
    End Sub

    ' 스크립_전체삭제_루틴
    Public Sub S스크립_전체삭제_루틴()
        '-----------------------------					
        Dim V_임시노드 As New C_TREENode
        ' If an exception occurs before the parent is read, the selection falls back to this node.
        V_임시노드 = V_선택노드
        Try
            If V_선택노드.Level = 0 Then Exit Sub
            ' This removes the whole subtree. The only child of the root is kept so the tree never
            ' becomes empty below the root.
            If V_선택노드.Level = 1 And V_선택노드.Parent.Nodes.Count < 2 Then Exit Sub
            If MsgBox("선택한 스크립트 전체를 삭제하시겠습니까?", vbYesNo) = vbNo Then Exit Sub
            If 내부외부상황 = 0 Then
                이전스크립트리 = C_스크립.스크립트리.Clone
                이전선택노드 = V_선택노드.Name
            End If
            '-----------------------------					
            V_임시노드 = V_선택노드.Parent
            V_선택노드.Remove()
            '-----------------------------					
        Catch ex As Exception

        End Try
        '-----------------------------
        V_선택노드 = V_임시노드
        트리_렉트_계산루틴()
        선택상하좌우_루틴()
        C_스크립_서브목록_폼.셋_뉴폼_로드()
        '--------------------------------
        If 내부외부상황 = 0 Then
            스크립편집중 = True
        End If
    End Sub
#End Region

#Region "스크립 찾기"
    Public Sub S스크립_찾기_루틴()
        포커스.Focus()
        If C_스크립_검색_폼.Visible = False Then
            C_스크립_검색_폼.Show(Me)
        End If
        Dim v_좌표기억 As Point
        ' The search form is placed left of the main form, overlapping it by 4 pixels. If that
        ' would go off-screen to the left, it aligns with this form instead.
        v_좌표기억.X = (기본메인_폼.Left - C_스크립_검색_폼.Width) + 4
        v_좌표기억.Y = (기본메인_폼.Top + Me.Top) + 30
        If v_좌표기억.X < 0 Then v_좌표기억.X = Me.Left + 4
        C_스크립_검색_폼.Location = v_좌표기억
    End Sub

    Public Sub S스크립_바로찾기_루틴(ByVal 위치 As Integer, ByVal 문자 As String)
        포커스.Focus()
        If C_스크립_검색_폼.Visible = False Then
            C_스크립_검색_폼.Show(Me)
        End If
        C_스크립_검색_폼.Location = New Point(기본메인_폼.Left + 위치, (기본메인_폼.Top + Me.Top) + 30)

        C_스크립_검색_폼.셋_외부검색(문자)
    End Sub

    Private Sub S스크립_책갈피_루틴()
        ' Val returns 0 for text without a leading number, so such a value counts as unset and
        ' becomes "100".
        If Val(V_선택노드.BOOKMARK) = 0 Then
            V_선택노드.BOOKMARK = "100"
        Else
            V_선택노드.BOOKMARK = "0"
        End If
        C_스크립_책갈피_폼.셋_뉴폼_로드()
        픽쳐박스.Refresh()
    End Sub

#End Region

#Region "스크립 이동, 이동, 이동, 이동"
    Private Sub S스크립_이동시키기_루틴()
        ' The target must be a different node with no children. The selection, with its subtree,
        ' is appended under it.
        If V_검색노드.Name = V_선택노드.Name Then Exit Sub
        If V_검색노드.Nodes.Count > 0 Then Exit Sub
        Dim V_상위노드 As C_TREENode = V_검색노드.Parent
        Do While V_상위노드 IsNot Nothing
            If V_상위노드.Name = V_선택노드.Name Then Exit Sub
            V_상위노드 = V_상위노드.Parent
        Loop
        If MsgBox(V_선택노드.Text & "을(를) " & V_검색노드.Text & "로 이동하시겠습니까",
                  vbYesNo) = vbNo Then Exit Sub
        '이전단계 설정
        If 내부외부상황 = 0 Then
            이전스크립트리 = C_스크립.스크립트리.Clone
            이전선택노드 = V_선택노드.Name
        End If
        '--------------------------------		
        V_검색노드.Nodes.Add(V_선택노드.Clone)
        V_선택노드.Remove()
        V_선택노드 = V_검색노드
        트리_렉트_계산루틴()
        선택상하좌우_루틴()
        '--------------------------------		
        C_스크립_서브목록_폼.셋_뉴폼_로드()
        '--------------------------------
        If 내부외부상황 = 0 Then
            스크립편집중 = True
        End If
    End Sub
    ' 스크립_왼쪽이동_루틴
    Private Sub S스크립_왼쪽이동_루틴()
        ' The left move applies only to a first child at level 3 or deeper.
        If V_선택노드.Level >= 3 AndAlso V_선택노드.Index <= 0 Then
            '이전단계 설정
            If 내부외부상황 = 0 Then
                이전스크립트리 = C_스크립.스크립트리.Clone
                이전선택노드 = V_선택노드.Name
            End If
            Dim V_백업룰스, V_임시룰스 As New C_TREENode
            '--------------------------------
            V_임시룰스 = V_선택노드.Parent
            ' These three copies swap the contents of the node and its parent, with V_백업룰스 as the
            ' temporary. Changing their order would overwrite one side before it is saved.
            V_백업룰스.셋_전체카피(V_선택노드)
            V_선택노드.셋_전체카피(V_임시룰스)
            V_임시룰스.셋_전체카피(V_백업룰스)

            ' The selection follows the moved contents, which now sit in the parent position.
            V_선택노드 = V_임시룰스
            '================================			
            트리_렉트_계산루틴()
            선택상하좌우_루틴()
            C_스크립_서브목록_폼.셋_뉴폼_로드()
            If 내부외부상황 = 0 Then
                스크립편집중 = True
            End If
        End If
    End Sub

    ' 스크립_오른쪽이동_루틴
    Private Sub S스크립_오른쪽이동_루틴()
        ' The right move needs a child to swap with and level 2 or deeper.
        If V_선택노드.Nodes.Count = 0 Then Exit Sub
        If V_선택노드.Level < 2 Then Exit Sub ' 레벨2 이상만 가능	

        '이전단계 설정
        If 내부외부상황 = 0 Then
            이전스크립트리 = C_스크립.스크립트리.Clone
            이전선택노드 = V_선택노드.Name
        End If
        Dim V_백업룰스, V_임시룰스 As New C_TREENode
        '--------------------------------
        V_임시룰스 = V_선택노드.Nodes(0)
        ' This is the same three-step swap as the left move, but with the first child instead of
        ' the parent.
        V_백업룰스.셋_전체카피(V_선택노드)
        V_선택노드.셋_전체카피(V_임시룰스)
        V_임시룰스.셋_전체카피(V_백업룰스)
        V_선택노드 = V_임시룰스
        '================================			
        트리_렉트_계산루틴()
        선택상하좌우_루틴()
        C_스크립_서브목록_폼.셋_뉴폼_로드()
        If 내부외부상황 = 0 Then
            스크립편집중 = True
        End If
    End Sub

    ' 스크립_위로이동_루틴
    Private Sub S스크립_위로이동_루틴()
        ' 레벨0 , 인덱스 0(최상위), 첫번째 인덱스, 첫번째 하위 인덱스 제외
        ' 레벨1 , 첫번째 인덱스 제외
        If V_선택노드.Level = 0 Then Exit Sub ' 레벨0보다 크고
        If V_선택노드.Parent.Nodes.Count = 1 Then Exit Sub ' 부모 노드수가 1보다 크고
        If V_선택노드.Index = 0 Then Exit Sub ' 선택 인덱스가 0이 아니고
        ' At level 1, nothing may move above index 1, so the first step under the root stays
        ' first.
        If V_선택노드.Level = 1 And V_선택노드.Index < 2 Then Exit Sub ' 레벨1 인덱스 1보다 크고

        '이전단계 설정
        If 내부외부상황 = 0 Then
            이전스크립트리 = C_스크립.스크립트리.Clone
            이전선택노드 = V_선택노드.Name
        End If
        Dim V_임시룰스 As New C_TREENode
        '--------------------------------
        V_임시룰스 = V_선택노드.Clone
        ' The clone is inserted one place earlier, and then the original, now one index later, is
        ' removed.
        V_선택노드.Parent.Nodes.Insert(V_선택노드.Index - 1, V_임시룰스)
        V_선택노드.Remove()
        V_선택노드 = V_임시룰스
        '================================			
        트리_렉트_계산루틴()
        선택상하좌우_루틴()
        C_스크립_서브목록_폼.셋_뉴폼_로드()
        If 내부외부상황 = 0 Then
            스크립편집중 = True
        End If
    End Sub

    ' 스크립_아래로이동_루틴
    Private Sub S스크립_아래로이동_루틴()
        ' 레벨0 , 레벨1 인덱스 0(최상위) 제외
        ' 부모 노드수가 1보다 크고
        ' 선택 인덱스가 부모 노드수 -1 보다 작으면
        If V_선택노드.Level = 0 Then Exit Sub '레벨0보다 크고
        ' The first step under the root never moves down.
        If V_선택노드.Level = 1 And V_선택노드.Index = 0 Then Exit Sub ' 레벨 1 인덱스 0 제외하고
        If V_선택노드.Parent.Nodes.Count = 1 Then Exit Sub ' 부모 노드수가 1보다 크고
        If V_선택노드.Index >= V_선택노드.Parent.Nodes.Count - 1 Then Exit Sub ' 선택 인덱스가 부모 노드수 -1 보다 작으면

        '이전단계 설정
        If 내부외부상황 = 0 Then
            이전스크립트리 = C_스크립.스크립트리.Clone
            이전선택노드 = V_선택노드.Name
        End If
        Dim V_임시룰스 As New C_TREENode
        '--------------------------------
        V_임시룰스 = V_선택노드.Clone

        ' The clone goes in at Index+2 because the original still holds Index; once it is removed,
        ' the clone lands at Index+1. For example, index 1 of 4 children inserts at 3 and ends at
        ' 2. From the last-but-one position, Add appends it instead.
        If V_선택노드.Index >= V_선택노드.Parent.Nodes.Count - 2 Then
            V_선택노드.Parent.Nodes.Add(V_임시룰스)
        Else
            V_선택노드.Parent.Nodes.Insert(V_선택노드.Index + 2, V_임시룰스)
        End If
        V_선택노드.Remove()
        V_선택노드 = V_임시룰스
        '================================
        트리_렉트_계산루틴()
        선택상하좌우_루틴()
        C_스크립_서브목록_폼.셋_뉴폼_로드()
        If 내부외부상황 = 0 Then
            스크립편집중 = True
        End If
    End Sub
#End Region

#Region "스크립 저장, 다른이름 저장"
    ' 스크립_저장하기_버튼_루틴
    Public Sub S스크립_저장하기_버튼_루틴()
        ' 초기 경로설정
        파일저장_대화상자.InitialDirectory = C_실행경로 & "\SCRIPT\"

        ' 0.샘플 덮어쓰기 불가(샘플 문자열 포함시),	
        If InStr(파일열기_대화상자.FileName, "\SCRIPT\Sample", CompareMethod.Text) > 1 Then ' SCRIPT\Sample
            S스크립_다른이름저장_버튼_루틴()
            Exit Sub
        ElseIf 파일열기_대화상자.FileName.Replace("/", "\") = (C_실행경로 & "\SCRIPT\SCRIPT.ST1").Replace("/", "\") Then ' 파일 열기 이름 같으면	
            S스크립_다른이름저장_버튼_루틴()
            Exit Sub
        End If

        ' 3.저장, 
        If C_스크립.스크립_저장_루틴(파일열기_대화상자.FileName) = True Then
            스크립편집중 = False
        End If
    End Sub

    ' 스크립_다른이름저장_버튼_루틴
    Public Sub S스크립_다른이름저장_버튼_루틴()
        ' 초기 경로설정
        파일저장_대화상자.InitialDirectory = C_실행경로 & "\SCRIPT\"

        ' If saving fails, the file name and title stay unchanged and the unsaved flag stays set.
        If 파일저장_대화상자.ShowDialog() = Windows.Forms.DialogResult.OK Then
            ' 3.저장, 
            If C_스크립.스크립_저장_루틴(파일저장_대화상자.FileName) = True Then
                파일열기_대화상자.FileName = 파일저장_대화상자.FileName
                기본메인_폼.Text = "sysanex 매니저 - " & 파일열기_대화상자.FileName
                스크립편집중 = False
            End If
        End If
    End Sub
#End Region

#Region "스크립 불러오기, 임포트, 새로시작"
    ' 스크립_불러오기_버튼_루틴
    Public Sub S스크립_불러오기_버튼_루틴()
        ' 수정한 데이터가 있으면 저장하시겠습니까? 
        If 스크립편집중 = True Then
            ' Yes saves and continues only if the save succeeded. No discards the changes. Cancel aborts the load.
            Select Case MsgBox("수정된 데이터가 있습니다. 저장하시겠습니까?", MsgBoxStyle.YesNoCancel)
                Case MsgBoxResult.Yes
                    S스크립_저장하기_버튼_루틴()
                    If 스크립편집중 = True Then Exit Sub
                Case MsgBoxResult.Cancel
                    Exit Sub
            End Select
        End If
        내부외부상황 = 0

        C_스크립_좌표변수박스_폼.내부외부상황 = 0
        C_스크립_이미지박스_폼.내부외부상황 = 0

        파일열기_대화상자.InitialDirectory = C_실행경로 & "\SCRIPT\"
        파일열기_대화상자.Filter = "스크립트파일|*.ST1"
        ' After a successful load, the undo snapshot is reset to the loaded tree, so undo cannot
        ' return to the previous file.
        If 파일열기_대화상자.ShowDialog() = Windows.Forms.DialogResult.OK Then
            스크립트_데이터_불러오기(파일열기_대화상자.FileName)
            스크립편집중 = False
            C_스크립_좌표변수박스_폼.셋_뉴폼로드()
            C_스크립_이미지박스_폼.셋_뉴폼로드()
            C_스크립_제어판_폼.셋_뉴_폼로드()
            C_스크립_게임설정_폼.셋_게임창설정(0)
            이전스크립트리 = C_스크립.스크립트리.Clone
            이전선택노드 = V_루트노드.Name
        End If
    End Sub


    ' 스크립_임포트_버튼_루틴
    Public Sub S스크립_임포트_버튼_루틴()
        파일열기_대화상자.InitialDirectory = C_실행경로 & "\SCRIPT\"
        파일열기_대화상자.Filter = "스크립트파일|*.ST1"
        If 파일열기_대화상자.ShowDialog() = Windows.Forms.DialogResult.OK Then
            내부외부상황 = 1
            좌표스크립_패널.Enabled = False
            ' Import switches to external mode, disables the coordinate panel and fills the external
            ' boxes. The undo snapshot and unsaved flag are left as they are.
            C_스크립_외부좌표변수박스_폼.내부외부상황 = 1
            C_스크립_외부이미지박스_폼.내부외부상황 = 1
            스크립트_데이터_불러오기(파일열기_대화상자.FileName)
            C_스크립_외부좌표변수박스_폼.셋_뉴폼로드()
            C_스크립_외부이미지박스_폼.셋_뉴폼로드()
        End If
    End Sub

    ' 스크립_새로시작_버튼_루틴
    Public Sub S스크립_새로시작_버튼_루틴()
        ' 수정한 데이터가 있으면 저장하시겠습니까? 
        If 스크립편집중 = True Then
            Select Case MsgBox("수정된 데이터가 있습니다. 저장하시겠습니까?",
                               MsgBoxStyle.YesNoCancel) 'vbYes, vbNo, vbCancel
                Case MsgBoxResult.Yes
                    S스크립_저장하기_버튼_루틴()
                    If 스크립편집중 = True Then Exit Sub
                Case MsgBoxResult.Cancel
                    Exit Sub
            End Select
        End If
        ' This asks a second time, even after saving, before the defaults replace the tree.
        If MsgBox("새로 만들겠습니까?", vbYesNo) <> MsgBoxResult.Yes Then Exit Sub
        스크립트_기본값_불러오기()
        C_스크립_좌표변수박스_폼.셋_뉴폼로드()
        C_스크립_이미지박스_폼.셋_뉴폼로드()
        C_스크립_제어판_폼.셋_뉴_폼로드()
        C_스크립_게임설정_폼.셋_게임창설정(1)
        이전스크립트리 = C_스크립.스크립트리.Clone
        이전선택노드 = V_루트노드.Name
    End Sub
#End Region
End Class
