Partial Public Class 스크립_이미지박스_폼
    Inherits System.Windows.Forms.Form

    Sub 배열_클릭_스포이드()
        S_배열_이미지_기준좌표_옵션.선택기준 = C_스크립_프리뷰_폼.미리보기_기준_옵션.선택기준

        ' When the preview's horizontal drag direction is nonzero, X1 and X2 swap, so X1 takes
        ' X+Width and X2 takes X; the same applies to Y below.
        If C_스크립_프리뷰_폼.드래그방향.X = 0 Then
            S_배열_이미지_X1_라벨.Text = C_스크립_프리뷰_폼.마우스클릭좌표.X
            S_배열_이미지_X2_라벨.Text = C_스크립_프리뷰_폼.마우스클릭좌표.X + C_스크립_프리뷰_폼.마우스클릭좌표.Width
        Else
            S_배열_이미지_X2_라벨.Text = C_스크립_프리뷰_폼.마우스클릭좌표.X
            S_배열_이미지_X1_라벨.Text = C_스크립_프리뷰_폼.마우스클릭좌표.X + C_스크립_프리뷰_폼.마우스클릭좌표.Width
        End If


        If C_스크립_프리뷰_폼.드래그방향.Y = 0 Then
            S_배열_이미지_Y1_라벨.Text = C_스크립_프리뷰_폼.마우스클릭좌표.Y
            S_배열_이미지_Y2_라벨.Text = C_스크립_프리뷰_폼.마우스클릭좌표.Y + C_스크립_프리뷰_폼.마우스클릭좌표.Height
        Else
            S_배열_이미지_Y2_라벨.Text = C_스크립_프리뷰_폼.마우스클릭좌표.Y
            S_배열_이미지_Y1_라벨.Text = C_스크립_프리뷰_폼.마우스클릭좌표.Y + C_스크립_프리뷰_폼.마우스클릭좌표.Height
        End If

        S_배열_이미지_적용_버튼.Focus()
    End Sub


    Private Sub S_배열_이미지_색상_피커_Click(sender As Object, e As EventArgs) Handles S_배열_이미지_색상_피커.Click
        ' The filter panel only toggles when the search area has a nonzero height, and only when
        ' 내부외부상황 is 0.
        If V_선택노드.XYWH.Height Then
            If 내부외부상황 = 0 Then
                C_스크립_이미지필터_폼.셋_작업도구(1)
                If 이미지필터_패널.Visible Then
                    이미지필터_패널.Visible = False
                Else
                    이미지필터_패널.Visible = True
                End If
            End If
        End If
    End Sub

    Private Sub 이미지박스_도움말_버튼_Click(sender As Object, e As EventArgs) Handles 이미지박스_도움말_버튼.Click
        Try : If C_스크립_도움말_폼.Visible = False Then C_스크립_도움말_폼.Show(기본메인_폼)
        Catch ex As Exception
        End Try
        C_스크립_도움말_폼.셋_뉴폼로드(32)
    End Sub

    Private Sub 좌표변수박스_창닫기_버튼_Click(sender As Object, e As EventArgs) Handles 이미지박스_창닫기_버튼.Click
        Me.Hide()
    End Sub


    Private Sub 이미지리스트_트리_Paint(sender As Object, e As PaintEventArgs) Handles 이미지리스트_트리.Paint

    End Sub

    Private Sub 이미지리스트_트리_ItemDrag(sender As Object, e As ItemDragEventArgs)
        드래그전 = e.Item.level
        드래그원본노드 = e.Item
        이미지리스트_트리.SelectedNode = e.Item
        ' Level-0 nodes never start a drag because a zero level is false; the left button requests
        ' a move and the right button a copy.
        If 드래그전 Then
            If V_선택노드.Name = "이벤트그룹" Or V_선택노드.Name = "앱체크영역" Or V_선택노드.Name = "이미지그룹" Then
            Else
                If e.Button = MouseButtons.Left Then
                    DoDragDrop(e.Item, DragDropEffects.Move)
                ElseIf e.Button = MouseButtons.Right Then
                    DoDragDrop(e.Item, DragDropEffects.Copy)
                End If
            End If
        End If
    End Sub


    Private Sub 이미지리스트_트리_DragEnter(sender As Object, e As DragEventArgs)
        e.Effect = e.AllowedEffect
    End Sub

    Private Sub 트리드래그_패널_DragEnter(sender As Object, e As DragEventArgs) Handles 트리드래그_패널.DragEnter
        e.Effect = e.AllowedEffect
    End Sub

    Private Sub 이미지리스트_트리_DragOver(sender As Object, e As DragEventArgs)
    End Sub


    Private Sub 트리드래그_패널_DragDrop(sender As Object, e As DragEventArgs) Handles 트리드래그_패널.DragDrop
        Dim imsItem As New L_TREENode
        imsItem = 드래그원본노드
        ' A drop on the panel always targets this tree's root, whatever lies under the cursor.
        Try : 이미지리스트_트리.SelectedNode = V_루트노드 : Catch ex As Exception : End Try
        ' Drop rules: never onto itself, never onto a level-2 node, and a node with children may
        ' only land on a level-0 node.
        If imsItem.NO <> V_선택노드.NO Then
            If V_선택노드.Level <> 2 Then
                If Not (imsItem.Nodes.Count > 0 And V_선택노드.Level >= 1) Then
                    ' A level-2 entry moving straight under a top-level node is refused if its
                    ' name is already found anywhere in the tree.
                    If imsItem.Level = 2 And V_선택노드.Level = 0 Then
                        Dim 그룹번호 As Integer = 0
                        트리이름으로검색_루틴(0, V_루트노드, imsItem.Name, 그룹번호)
                        If 그룹번호 > 0 Then : MsgBox("중복된 이름입니다.") : Exit Sub : End If
                    End If
                    ' The clone is added before the original is removed, then indexes are
                    ' recalculated so the tree numbering matches the new order.
                    V_선택노드.Nodes.Add(imsItem.Clone)
                    imsItem.Remove()
                    V_선택노드.ExpandAll()
                    트리_인덱스_계산루틴()
                    아이템목록_보내기(1)
                    If 내부외부상황 = 0 Then
                        C_스크립_메인_폼.스크립편집중 = True
                    End If
                End If
            End If
        End If
    End Sub

    Private Sub 이미지리스트_트리_DragDrop(sender As Object, e As DragEventArgs)
        Dim imsItem As New L_TREENode
        imsItem = 드래그원본노드
        Dim ItemList As TreeNode
        Dim tvPoint As System.Drawing.Point = 이미지리스트_트리.PointToClient(New System.Drawing.Point(e.X, e.Y))
        ItemList = 이미지리스트_트리.GetNodeAt(tvPoint)
        Try : 이미지리스트_트리.SelectedNode = 이미지리스트_트리.GetNodeAt(tvPoint) : Catch ex As Exception : End Try
        If imsItem.NO <> V_선택노드.NO Then
            If V_선택노드.Level <> 2 Then
                If Not (imsItem.Nodes.Count > 0 And V_선택노드.Level >= 1) Then
                    If imsItem.Level = 2 And V_선택노드.Level = 0 Then
                        Dim 그룹번호 As Integer = 0
                        트리이름으로검색_루틴(0, V_루트노드, imsItem.Name, 그룹번호)
                        If 그룹번호 > 0 Then : MsgBox("중복된 이름입니다.") : Exit Sub : End If
                    End If
                    V_선택노드.Nodes.Add(imsItem.Clone)
                    imsItem.Remove()
                    V_선택노드.ExpandAll()
                    트리_인덱스_계산루틴()
                    아이템목록_보내기(1)
                    If 내부외부상황 = 0 Then
                        C_스크립_메인_폼.스크립편집중 = True
                    End If
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Returns True when node1 is an ancestor of node2, walking up parents until the root, where it
    ''' returns False.
    ''' </summary>
    Private Function ContainsNode(ByVal node1 As TreeNode, ByVal node2 As TreeNode) As Boolean
        If (node2.Parent Is Nothing) Then
            Return False
        End If
        If (node2.Parent.Equals(node1)) Then
            Return True
        End If
        Return ContainsNode(node1, node2.Parent)
    End Function

    Sub S스크립_전체복사_버튼_루틴()
        L_클립보드 = V_선택노드.Clone
    End Sub

    Sub S스크립_전체붙이기_버튼_루틴()
        ' No children in the clipboard means one node (2); any grandchild means its children go to
        ' the root one by one (0); otherwise the whole clipboard becomes one group under the root
        ' (1).
        Dim 붙이기위치 As Integer = 1 '0:일반노드붙이기 1:그룹붙이기 2: 전체붙이기
        If L_클립보드.Nodes.Count = 0 Then
            붙이기위치 = 2
        Else
            For no As Integer = 0 To L_클립보드.Nodes.Count - 1
                Try
                    If L_클립보드.Nodes.Item(no).Nodes.Count > 0 Then : 붙이기위치 = 0 : Exit For : End If
                Catch ex As Exception

                End Try
            Next
        End If
        If 붙이기위치 = 0 Then
            For no As Integer = 0 To L_클립보드.Nodes.Count - 1
                Try
                    Dim copy_Item As New L_TREENode
                    copy_Item = L_클립보드.Nodes.Item(no).Clone
                    copy_Item.Name = 붙이기그룹이름_루틴(copy_Item.Name)
                    copy_Item.Text = copy_Item.Name
                    V_루트노드.Nodes.Add(copy_Item)
                Catch ex As Exception

                End Try
            Next
        ElseIf (붙이기위치 = 1) Then
            Dim 그룹노드 As L_TREENode = L_클립보드.Clone
            그룹노드.Name = 붙이기그룹이름_루틴(그룹노드.Name)
            그룹노드.Text = 그룹노드.Name
            V_루트노드.Nodes.Add(그룹노드)
        ElseIf V_선택노드.Level = 2 Then
            V_선택노드.Parent.Nodes.Add(L_클립보드.Clone)
        Else
            V_선택노드.Nodes.Add(L_클립보드.Clone)
        End If
        트리_인덱스_계산루틴()
        아이템목록_보내기(1)
        If 내부외부상황 = 0 Then
            C_스크립_메인_폼.스크립편집중 = True
        End If
    End Sub

    Private Function 붙이기그룹이름_루틴(ByVal 이름 As String) As String
        Dim 중복카운트 As Integer
        Dim 번호 As Integer = 0
        Dim 새이름 As String = 이름
        Do
            중복카운트 = 0
            트리이름으로검색_루틴(1, V_루트노드, 새이름, 중복카운트)
            If Not 중복카운트 > 0 Then Return 새이름
            번호 += 1
            새이름 = 이름 & "0" & 번호
        Loop
    End Function


    Sub S스크립_선택붙이기_버튼_루틴()
        '트리 >선택노드 > 속성
        Try

            S_배열_이미지_기준좌표_옵션.선택기준 = L_클립보드.XYDEF
            S_배열_이미지_X1_라벨.Text = L_클립보드.XYXY.X
            S_배열_이미지_Y1_라벨.Text = L_클립보드.XYXY.Y
            S_배열_이미지_X2_라벨.Text = L_클립보드.XYXY.Width
            S_배열_이미지_Y2_라벨.Text = L_클립보드.XYXY.Height

            S_배열_이미지_기준좌표2_옵션.선택기준 = L_클립보드.XYDEF2
            S_배열_이미지_RX_라벨.Text = L_클립보드.XYWH.X
            S_배열_이미지_RY_라벨.Text = L_클립보드.XYWH.Y
            S_배열_이미지_RW_라벨.Text = L_클립보드.XYWH.Width
            S_배열_이미지_RH_라벨.Text = L_클립보드.XYWH.Height

            S_배열_이미지_값_라벨.Text = L_클립보드.VALUE
            ' The value text stays empty when VAL1 equals VALUE.
            If L_클립보드.VALUE = L_클립보드.VAL1 Then
                S_배열_이미지_값_텍스트.Text = ""
            Else
                S_배열_이미지_값_텍스트.Text = L_클립보드.VAL1
            End If

            S_배열_이미지_인식률_라벨.Value = L_클립보드.IMG_RATE

            Try
                셋_이미지_지정루틴(L_클립보드.IMG.Clone)
                S_배열_이미지_색상필터창_온오프_버튼.Image = L_클립보드.IMG2.Clone
            Catch ex As Exception
            End Try

            색상조절_라벨1.Text = L_클립보드.EFF_1
            색상조절_라벨2.Text = L_클립보드.EFF_2
            색상조절_라벨3.Text = L_클립보드.EFF_3

            Try
                셋_색조절_바(L_클립보드.EFF_1, L_클립보드.EFF_2, L_클립보드.EFF_3)
            Catch ex As Exception
            End Try

            '색상교체,색상모드,색상픽커
            색상교체위치 = L_클립보드.EFF_4
            색상교체_패널.Refresh()

            색상모드위치 = L_클립보드.EFF_5
            색상모드_패널.Refresh()

            색상필터위치 = L_클립보드.EFF_6
            색상필터_패널.Refresh()

            ' EFF_7 holds "R:G:B"; if it fails to parse, the colour falls back to
            ' ARGB(254,255,255,255) and the error image is shown.
            Try
                색상픽커컬러 = Color.FromArgb(Val(L_클립보드.EFF_7.Split(":")(0)), Val(L_클립보드.EFF_7.Split(":")(1)), Val(L_클립보드.EFF_7.Split(":")(2)))
                S_배열_이미지_색상_피커.Image = Nothing
                S_배열_이미지_색상_라벨.Text = 색상픽커컬러.R & ":" & 색상픽커컬러.G & ":" & 색상픽커컬러.B
            Catch ex As Exception
                색상픽커컬러 = Color.FromArgb(CInt(254), CInt(255), CInt(255), CInt(255))
                S_배열_이미지_색상_피커.Image = S_배열_이미지_색상_피커_배경.ErrorImage.Clone
                S_배열_이미지_색상_라벨.Text = "없음"
            End Try
            S_배열_이미지_색상_피커.BackColor = 색상픽커컬러

            색상조절_루틴(L_클립보드.IMG.Clone)

            C_스크립_프리뷰_폼.표시좌표기준 = L_클립보드.XYDEF
            C_스크립_프리뷰_폼.표시좌표1 = L_클립보드.XYXY
            C_스크립_프리뷰_폼.표시렉트기준 = L_클립보드.XYDEF2
            C_스크립_프리뷰_폼.표시렉트1 = L_클립보드.XYWH

            C_스크립_프리뷰_폼.미리보기_창.Refresh()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub 색상조절_패널_MouseDown(sender As Object, e As MouseEventArgs) Handles 색상조절_패널.MouseDown
        If 바영역(0).Contains(e.X, e.Y) = True Then
            눌림2 = 1
            Me.Cursor = Cursors.SizeWE
            바이동좌표.X = 색상조절_바1.Left - e.X
        End If
        If 바영역(1).Contains(e.X, e.Y) = True Then
            눌림2 = 2
            Me.Cursor = Cursors.SizeWE
            바이동좌표.X = 색상조절_바2.Left - e.X
        End If
        If 바영역(2).Contains(e.X, e.Y) = True Then
            눌림2 = 3
            Me.Cursor = Cursors.SizeWE
            바이동좌표.X = 색상조절_바3.Left - e.X
        End If
    End Sub

    Private Sub 색상조절_패널_MouseMove(sender As Object, e As MouseEventArgs) Handles 색상조절_패널.MouseMove
        If 눌림2 = 0 Then
            If 바영역(0).Contains(e.X, e.Y) = True Then
                Me.Cursor = Cursors.SizeWE
            ElseIf 바영역(1).Contains(e.X, e.Y) = True Then
                Me.Cursor = Cursors.SizeWE
            ElseIf 바영역(2).Contains(e.X, e.Y) = True Then
                Me.Cursor = Cursors.SizeWE
            Else
                Me.Cursor = Cursors.Arrow
            End If
        End If

        ' The offset taken on mouse down keeps the bar from jumping to the cursor.
        Dim 좌표 As Integer = e.X + 바이동좌표.X
        If 눌림2 = 1 Then
            If 좌표 < 0 Then 좌표 = 0
            ' The bars stay ordered with gaps of at least 4 pixels: bar1 < bar2 < bar3.
            If 좌표 > 색상조절_바2.Left - 4 Then 좌표 = 색상조절_바2.Left - 4
            If My.Computer.Keyboard.CtrlKeyDown = True Then 좌표 = 0
            색상조절_바1.Left = 좌표
            바영역(0).X = 좌표
            색상조절_라벨1.Text = Int(좌표 * 2.5)
            색상조절_패널.Refresh()
        ElseIf 눌림2 = 2 Then
            If 좌표 < 색상조절_바1.Left + 4 Then 좌표 = 색상조절_바1.Left + 4
            If 좌표 > 색상조절_바3.Left - 4 Then 좌표 = 색상조절_바3.Left - 4
            ' Ctrl snaps the middle bar to 51 px. 51 × 2.5 = 127.5 truncates to 127, which is why
            ' 51 is shown as 128 below.
            If My.Computer.Keyboard.CtrlKeyDown = True Then 좌표 = Math.Max(51, 색상조절_바1.Left + 4)
            색상조절_바2.Left = 좌표
            바영역(1).X = 좌표
            색상조절_라벨2.Text = Int(좌표 * 2.5)
            If 좌표 = 51 Then
                색상조절_라벨2.Text = 128
            End If
            색상조절_패널.Refresh()
        ElseIf 눌림2 = 3 Then
            If 좌표 < 색상조절_바2.Left + 4 Then 좌표 = 색상조절_바2.Left + 4
            If 좌표 > 색상조절_패널.Width - 2 Then 좌표 = 색상조절_패널.Width - 2
            ' Ctrl snaps the right bar to 102 px, which is 255.
            If My.Computer.Keyboard.CtrlKeyDown = True Then 좌표 = 102
            색상조절_바3.Left = 좌표
            바영역(2).X = 좌표
            ' Anything that would reach 256 or more is shown as 255; for example 103 px gives
            ' 257.5, shown as 255.
            If 좌표 * 2.5 >= 256 Then 색상조절_라벨3.Text = 255 Else 색상조절_라벨3.Text = Int(좌표 * 2.5)
            색상조절_패널.Refresh()
        End If
    End Sub

    Private Sub 색상조절_패널_MouseUp(sender As Object, e As MouseEventArgs) Handles 색상조절_패널.MouseUp
        Me.Cursor = Cursors.Arrow
        바이동좌표 = New Rectangle(0, 0, 0, 0)
        ' The effect image is only recomputed on release, not during the drag.
        If 눌림2 > 0 Then
            색상조절_루틴()
        End If
        눌림2 = 0
        색상조절_패널.Refresh()
    End Sub



    Private Sub 셋_색조절_바(ByVal 바1 As Integer, ByVal 바2 As Integer, ByVal 바3 As Integer)
        ' Zero for bars 2 and 3 counts as unset and defaults to 128 and 255; a zero for bar 1
        ' stays 0.
        If 바2 = 0 Then : 바2 = 128 : End If
        If 바3 = 0 Then : 바3 = 255 : End If
        ' Assigning a Double to an Integer rounds, so 128 / 2.5 = 51.2 gives 51 px and 100 gives
        ' 40 px.
        Dim 바1도트 As Integer = 바1 / 2.5
        Dim 바2도트 As Integer = 바2 / 2.5
        Dim 바3도트 As Integer
        If 바3 >= 255 Then 바3도트 = 102 Else 바3도트 = 바3 / 2.5
        색상조절_바1.Left = 바1도트
        색상조절_바2.Left = 바2도트
        색상조절_바3.Left = 바3도트

        바영역(0).X = 바1도트
        바영역(1).X = 바2도트
        바영역(2).X = 바3도트

        색상조절_라벨1.Text = Int(바1)
        색상조절_라벨2.Text = Int(바2)
        색상조절_라벨3.Text = Int(바3)
    End Sub

    Private Sub 색상조절_루틴(ByVal 이미지 As Bitmap)
        ' VB bounds are upper indexes, so this allocates (Width+1) × (Height+1) × 5 bytes.
        Dim arrBytes(이미지.Width, 이미지.Height, 4) As Byte
        이미지2변수_루틴(이미지, arrBytes)
        이미지2변수_대비_루틴(arrBytes, 이미지.Width, 이미지.Height, Val(색상조절_라벨1.Text), Val(색상조절_라벨2.Text), Val(색상조절_라벨3.Text))
        이미지2변수_교체_루틴(arrBytes, 이미지.Width, 이미지.Height, 색상교체위치)
        이미지2변수_교체_루틴(arrBytes, 이미지.Width, 이미지.Height, 색상모드위치 + 10)
        셋_이펙트이미지_지정루틴(변수2이미지_루틴(arrBytes, 이미지.Width, 이미지.Height))
    End Sub
    ''' <summary>
    ''' Always starts from the selected node's stored IMG, so repeated adjustments do not compound.
    ''' </summary>
    Private Sub 색상조절_루틴()
        Dim ImgItem As L_TREENode
        Try
            ImgItem = New L_TREENode
            ImgItem = V_선택노드.Clone
            ImgItem.EFF_1 = Val(색상조절_라벨1.Text)
            ImgItem.EFF_2 = Val(색상조절_라벨2.Text)
            ImgItem.EFF_3 = Val(색상조절_라벨3.Text)
            ImgItem.EFF_4 = 색상교체위치
            ImgItem.EFF_5 = 색상모드위치
            ImgItem.EFF_6 = 색상필터위치
        Catch ex As Exception
        End Try
        Dim 노드2변수(V_선택노드.IMG.Width, V_선택노드.IMG.Height, 4) As Byte
        이미지2변수_루틴(V_선택노드.IMG, 노드2변수)
        이미지2변수_대비_루틴(노드2변수, V_선택노드.IMG.Width, V_선택노드.IMG.Height, Val(색상조절_라벨1.Text), Val(색상조절_라벨2.Text), Val(색상조절_라벨3.Text))
        이미지2변수_교체_루틴(노드2변수, V_선택노드.IMG.Width, V_선택노드.IMG.Height, 색상교체위치)
        이미지2변수_교체_루틴(노드2변수, V_선택노드.IMG.Width, V_선택노드.IMG.Height, 색상모드위치 + 10)
        셋_이펙트이미지_지정루틴(변수2이미지_루틴(노드2변수, V_선택노드.IMG.Width, V_선택노드.IMG.Height))
    End Sub

    Private Sub S_배열_이미지_색상교체1_라벨_Click(sender As Object, e As EventArgs) Handles S_배열_이미지_색상교체2_라벨.Click, S_배열_이미지_색상교체1_라벨.Click, S_배열_이미지_색상교체0_라벨.Click, S_배열_이미지_색상교체3_라벨.Click
        색상교체위치 = Val((CType(sender, Object)).tag)
        색상교체_패널.Refresh()
        색상조절_루틴()
    End Sub

    Private Sub S_배열_이미지_색상모드1_라벨_Click(sender As Object, e As EventArgs) Handles S_배열_이미지_색상모드3_라벨.Click, S_배열_이미지_색상모드1_라벨.Click, S_배열_이미지_색상모드2_라벨.Click, S_배열_이미지_색상모드4_라벨.Click, S_배열_이미지_색상모드0_라벨.Click, S_배열_이미지_색상모드5_라벨.Click, S_배열_이미지_색상모드6_라벨.Click
        색상모드위치 = Val((CType(sender, Object)).tag)
        색상모드_패널.Refresh()
        색상조절_루틴()
    End Sub

    Private Sub S_배열_이미지_필터0_라벨_Click(sender As Object, e As EventArgs) Handles S_배열_이미지_필터1_라벨.Click, S_배열_이미지_필터0_라벨.Click
        색상필터위치 = Val((CType(sender, Object)).tag)
        색상필터_패널.Refresh()
        색상조절_루틴()
        If 색상필터위치 = 0 Then
            Try
                이미지필터_패널.Visible = False
            Catch ex As Exception

            End Try
        End If
        If 색상필터위치 = 1 Then
            Try
                ' A filter cannot stay on without a search area height, so the filter switches
                ' back to 0 and the panel hides.
                If V_선택노드.XYWH.Height = 0 Then
                    색상필터위치 = 0
                    색상필터_패널.Refresh()
                    이미지필터_패널.Visible = False
                    Exit Sub
                End If

                If 내부외부상황 = 0 Then
                    C_스크립_이미지필터_폼.셋_작업도구(0)
                    If 이미지필터_패널.Visible Then
                        이미지필터_패널.Visible = False
                    Else
                        이미지필터_패널.Visible = True
                        C_스크립_이미지필터_폼.필터_도구_닫기_버튼.Focus()
                    End If
                End If
            Catch ex As Exception

            End Try
        End If
    End Sub

    Private Sub S_배열_이미지_색상필터창_온오프_버튼_Click(sender As Object, e As EventArgs) Handles S_배열_이미지_색상필터창_온오프_버튼.Click
    End Sub


    Private Sub 색상교체_패널_Paint(sender As Object, e As PaintEventArgs) Handles 색상교체_패널.Paint
        ' The label is found by name, so 색상교체위치 must match an existing label number or sel_obj is
        ' Nothing.
        Dim sel_obj As Control = 색상교체_패널.Controls("S_배열_이미지_색상교체" & 색상교체위치 & "_라벨")
        e.Graphics.FillRectangle(Brushes.Red, sel_obj.Left - 1, sel_obj.Top - 1, 20, 20)

    End Sub

End Class
