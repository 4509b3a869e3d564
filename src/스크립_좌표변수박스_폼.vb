Imports System.Windows.Forms
Imports System.Environment
Imports System.text
Imports System.Net.WebRequestMethods


Public Class 스크립_좌표변수박스_폼

    Dim V_카운터 As Integer = 0
    Dim V_루트노드 As L_TREENode
    Dim V_선택노드 As L_TREENode
    Dim V_검색노드 As L_TREENode


    Dim 눌림 As Integer
    Dim 폼이동좌표 As Rectangle

    Dim 드래그전 As Integer
    Dim 드래그후 As Boolean
    Dim 드래그원본노드 As New L_TREENode
    Public 내부외부상황 As Integer = 0

    ''' <summary>
    ''' The script's own root node is added, not a copy, so every edit in this tree changes the
    ''' script data directly.
    ''' </summary>
    Public Sub 셋_뉴폼로드()

        변수리스트_트리.Nodes.Clear()
        If 내부외부상황 = 0 Then
            변수리스트_트리.Nodes.Add(C_스크립.좌표변수)
        Else
            변수리스트_트리.Nodes.Add(C_외부스크립.좌표변수)
        End If
        변수리스트_트리.SelectedNode = 변수리스트_트리.Nodes(0)
        변수리스트_트리.ExpandAll()

        V_루트노드 = 변수리스트_트리.Nodes(0)
        V_선택노드 = 변수리스트_트리.SelectedNode
        트리_인덱스_계산루틴()
        목록리스트_값_출력_루틴()

        아이템목록_보내기(1)

    End Sub

    Public Sub 셋_좌표영역_지정_루틴(ByVal 구분 As Integer, ByVal 영역 As Rectangle)
        S_배열_좌표_X1_라벨.Text = 영역.X
        S_배열_좌표_X2_라벨.Text = 영역.Width
        S_배열_좌표_Y1_라벨.Text = 영역.Y
        S_배열_좌표_Y2_라벨.Text = 영역.Height
    End Sub

    Private Sub 스크립_좌표변수박스_폼_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        C_스크립_프리뷰_폼.최근_활성창 = 1
    End Sub

    Private Sub 스크립_좌표변수박스_폼_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' Closing only hides the form, so the same instance and its tree stay in use.
        e.Cancel = True
        Me.Hide()
    End Sub

    Private Sub 스크립_좌표변수박스_폼_Load(sender As Object, e As EventArgs) Handles Me.Load

        AddHandler 변수리스트_트리.ItemDrag, AddressOf 변수리스트_트리_ItemDrag
        AddHandler 변수리스트_트리.DragEnter, AddressOf 변수리스트_트리_DragEnter
        AddHandler 변수리스트_트리.DragOver, AddressOf 변수리스트_트리_DragOver
        AddHandler 변수리스트_트리.DragDrop, AddressOf 변수리스트_트리_DragDrop

    End Sub


    Private Sub 좌표변수박스_폼_MouseMove(sender As Object, e As MouseEventArgs) Handles Me.MouseMove

        ' With 내부외부상황 = 1 the mouse handlers neither move nor resize the form.
        If 내부외부상황 = 1 Then Exit Sub

        If 눌림 = 0 Then
            ' An 8-pixel band along the right and bottom edges resizes the form. The right edge
            ' inside the top 28 pixels does not.
            If (Me.Width - e.X < 8) And (Me.Height - e.Y < 8) Then
                Me.Cursor = Cursors.SizeNWSE
            ElseIf (Me.Width - e.X < 8) And e.Y > 28 Then
                Me.Cursor = Cursors.SizeWE
            ElseIf Me.Height - e.Y < 8 Then
                Me.Cursor = Cursors.SizeNS
            Else
                Me.Cursor = Cursors.Arrow
            End If
        End If

        If 눌림 = 1 Then
            ' e is relative to the form, which moves with the cursor, so adding the offset from
            ' the press point keeps that point under the cursor.
            Me.Location = New Point(Me.Location.X + (e.X - 폼이동좌표.X), Me.Location.Y + (e.Y - 폼이동좌표.Y))

        ElseIf 눌림 = 2 Then
            Me.Size = New Point(e.X + 폼이동좌표.Width, e.Y + 폼이동좌표.Height)
            Me.Refresh()

        ElseIf 눌림 = 3 Then
            Me.Size = New Point(e.X + 폼이동좌표.Width, Me.Size.Height)
            Me.Refresh()

        ElseIf 눌림 = 4 Then
            Me.Size = New Point(Me.Size.Width, e.Y + 폼이동좌표.Height)
            Me.Refresh()
        End If

    End Sub


    Private Sub 좌표변수박스_폼_MouseUp(sender As Object, e As MouseEventArgs) Handles Me.MouseUp

        If 내부외부상황 = 1 Then Exit Sub
        눌림 = 0
        Me.Cursor = Cursors.Arrow
        폼이동좌표 = New Rectangle(0, 0, 0, 0)
        Me.Refresh()
    End Sub

    ''' <summary>
    ''' Stores the press point and its distance to the right and bottom edges. Example: width 380
    ''' and a press at X 375 give 5, so moving to X 400 makes the width 405.
    ''' </summary>
    Private Sub 좌표변수박스_폼_MouseDown(sender As Object, e As MouseEventArgs) Handles Me.MouseDown

        If 내부외부상황 = 1 Then Exit Sub
        If (Me.Width - e.X < 8) And (Me.Height - e.Y < 8) Then
            눌림 = 2
            Me.Cursor = Cursors.SizeNWSE
        ElseIf (Me.Width - e.X < 8) And e.Y > 28 Then
            눌림 = 3
            Me.Cursor = Cursors.SizeWE
        ElseIf Me.Height - e.Y < 8 Then
            눌림 = 4
            Me.Cursor = Cursors.SizeNS
        Else
            눌림 = 1
            Me.Cursor = Cursors.Arrow
        End If

        폼이동좌표 = New Rectangle(e.X, e.Y, Me.Width - e.X, Me.Height - e.Y)


    End Sub

    Public Sub 목록리스트_값_출력_루틴()

        Try
            S_배열_좌표_이름_라벨.Text = V_선택노드.Name
            S_배열_좌표_이름_라벨.ForeColor = Color.DarkBlue

        Catch ex As Exception

        End Try

        S_배열_좌표_값_라벨.Text = V_선택노드.VALUE


        If V_선택노드.VALUE = V_선택노드.VAL1 Then
            S_배열_좌표_값_텍스트.Text = ""
        Else
            S_배열_좌표_값_텍스트.Text = V_선택노드.VAL1
        End If

        C_스크립_프리뷰_폼.표시좌표기준 = V_선택노드.XYDEF
        C_스크립_프리뷰_폼.표시좌표1 = V_선택노드.XYXY


        S_배열_좌표_기준좌표_옵션.선택기준 = V_선택노드.XYDEF

        S_배열_좌표_X1_라벨.Text = V_선택노드.XYXY.X
        S_배열_좌표_Y1_라벨.Text = V_선택노드.XYXY.Y
        S_배열_좌표_X2_라벨.Text = V_선택노드.XYXY.Width
        S_배열_좌표_Y2_라벨.Text = V_선택노드.XYXY.Height

        C_스크립_프리뷰_폼.미리보기_창.Refresh()

    End Sub

    Private Sub 변수리스트_트리_AfterSelect(sender As Object, e As TreeViewEventArgs) Handles 변수리스트_트리.AfterSelect

        V_선택노드 = sender.SelectedNode
        Dim 임시노드레벨 As Integer = V_선택노드.Level
        C_스크립_프리뷰_폼.최근_활성창 = 1
        목록리스트_값_출력_루틴()


    End Sub

    ''' <summary>
    ''' Compares trimmed names among the siblings of 임시노드, skipping its own index; True means the
    ''' name is free. When 내부외부상황 is not 0, no check runs and True is returned.
    ''' </summary>
    Private Function 트리항목중복검색_루틴(ByVal 임시노드 As L_TREENode, ByVal 이름 As String) As Boolean

        If 내부외부상황 = 0 Then

            Dim i As Integer
            Dim 인덱스번호 As Integer = 임시노드.Index

            For i = 0 To 임시노드.Parent.Nodes.Count - 1
                Dim 확인노드 As New L_TREENode
                확인노드 = 임시노드.Parent.Nodes(i)
                If Not i = 인덱스번호 Then
                    If Trim(확인노드.Name) = Trim(이름) Then
                        Return False

                    End If
                End If
            Next

            Return True

        End If

        Return True

    End Function

    ''' <summary>
    ''' Reads only the direct children of 임시노드 (the groups, when called with the root) and the top
    ''' level of the image-variable tree, so a group name must also differ from every image-variable
    ''' name. Mode 0 skips the node whose NO equals the selected node, so that node does not count
    ''' against itself. Mode 1 also keeps the match in V_검색노드. The first match returns False. If
    ''' 임시노드 has no children, neither list is read and True comes back.
    ''' </summary>
    Private Function 트리이름으로검색_루틴(ByVal 구분 As Integer, ByVal 임시노드 As L_TREENode, ByVal 이름 As String, ByRef 중복카운트 As Integer) As Boolean
        '구분 0 = 전수조사해서 해당 노드와 동일한 이름의 노드가 있는지 확인
        '구분 1 = 해당 이름과 동일한 이름의 으로 찾기


        If 임시노드.Nodes.Count > 0 Then
            Dim i As Integer
            For i = 0 To 임시노드.Nodes.Count - 1

                Dim 확인노드 As New L_TREENode
                확인노드 = 임시노드.Nodes(i)

                If 구분 = 0 And 확인노드.Name = 이름 And Not 확인노드.NO = V_선택노드.NO Then
                    중복카운트 = 중복카운트 + 1

                ElseIf 구분 = 1 And 확인노드.Name = 이름 Then
                    중복카운트 = 중복카운트 + 1
                    V_검색노드 = 확인노드
                End If
                If 중복카운트 > 0 Then
                    Return False
                End If
            Next

            If 내부외부상황 = 0 Then

                For i = 0 To C_스크립.이미지변수.Nodes.Count - 1

                    Dim 확인노드 As New L_TREENode
                    확인노드 = C_스크립.이미지변수.Nodes(i)

                    If 구분 = 0 And 확인노드.Name = 이름 And Not 확인노드.NO = V_선택노드.NO Then
                        중복카운트 = 중복카운트 + 1

                    ElseIf 구분 = 1 And 확인노드.Name = 이름 Then
                        중복카운트 = 중복카운트 + 1
                        V_검색노드 = 확인노드
                    End If
                    If 중복카운트 > 0 Then
                        Return False
                    End If
                Next
            Else
                For i = 0 To C_외부스크립.이미지변수.Nodes.Count - 1

                    Dim 확인노드 As New L_TREENode
                    확인노드 = C_외부스크립.이미지변수.Nodes(i)

                    If 구분 = 0 And 확인노드.Name = 이름 And Not 확인노드.NO = V_선택노드.NO Then
                        중복카운트 = 중복카운트 + 1

                    ElseIf 구분 = 1 And 확인노드.Name = 이름 Then
                        중복카운트 = 중복카운트 + 1
                        V_검색노드 = 확인노드
                    End If
                    If 중복카운트 > 0 Then
                        Return False
                    End If
                Next
            End If

        End If

        Return True
    End Function

    Public Sub 트리_인덱스_계산루틴()

        V_카운터 = 0

        ' With no groups the root is not renumbered and V_카운터 stays 0.
        If V_루트노드.Nodes.Count > 0 Then
            트리_인덱스_계산루틴(V_루트노드)
        End If
        포커스.Focus()

    End Sub

    ''' <summary>
    ''' Numbers the subtree in pre-order starting from V_카운터. Example: root 0, group A 1, A's two
    ''' items 2 and 3, group B 4. Duplicate checks and drag-drop compare these NO values, so every
    ''' structural change must run this again.
    ''' </summary>
    Private Function 트리_인덱스_계산루틴(ByVal 노드 As L_TREENode) As Integer

        노드.NO = V_카운터
        V_카운터 += 1
        If 노드.Nodes.Count > 0 Then
            Dim i As Integer
            For i = 0 To 노드.Nodes.Count - 1
                트리_인덱스_계산루틴(노드.Nodes(i))
            Next
        End If

        Return 0
    End Function


    Private Sub S배열_리스트_적용_버튼_Click(sender As Object, e As EventArgs) Handles S_배열_좌표_적용_버튼.Click

        목록리스트_값_적용_루틴()

    End Sub

    Public Sub 목록리스트_값_적용_루틴()

        포커스.Focus()

        Try
            Dim 중복카운트 As Integer = 0

            ' Hyphens and spaces become underscores before the duplicate check, so the check sees
            ' the name exactly as it will be stored.
            S_배열_좌표_이름_라벨.Text = S_배열_좌표_이름_라벨.Text.Replace("-", "_")
            S_배열_좌표_이름_라벨.Text = S_배열_좌표_이름_라벨.Text.Replace(" ", "_")

            ' A name whose leading characters read as a non-zero number gets an underscore in
            ' front. Example: "12ab" becomes "_12ab", while "abc" and "0ab" both read as 0 and
            ' stay unchanged.
            If Val(S_배열_좌표_이름_라벨.Text).ToString <> 0 Then
                S_배열_좌표_이름_라벨.Text = "_" & S_배열_좌표_이름_라벨.Text
            End If

            ' Root and group names are checked across all groups and image variables. Item names
            ' (Level 2) are checked only against their siblings.
            If V_선택노드.Level < 2 Then

                트리이름으로검색_루틴(0, V_루트노드, S_배열_좌표_이름_라벨.Text, 중복카운트)

                If 중복카운트 > 0 Then
                    MsgBox("중복된 이름입니다.")
                    ' Leaving here skips the refresh and the edited flag below, so the typed name
                    ' stays in the box unapplied.
                    Exit Sub
                End If

            ElseIf V_선택노드.Level = 2 Then
                Dim 중복결과 As Boolean = 트리항목중복검색_루틴(V_선택노드, S_배열_좌표_이름_라벨.Text)
                '그룹항목 아래 item으로 변경시 중복 확인루틴
                If 중복결과 = 0 Then
                    MsgBox("중복된 이름입니다.")
                    Exit Sub
                End If
            End If


            V_선택노드.Name = S_배열_좌표_이름_라벨.Text
            ' Searches and item lists use Name; the tree displays Text.
            V_선택노드.Text = S_배열_좌표_이름_라벨.Text

            V_선택노드.XYDEF = S_배열_좌표_기준좌표_옵션.선택기준
            V_선택노드.XYXY.X = Val(S_배열_좌표_X1_라벨.Text)
            V_선택노드.XYXY.Y = Val(S_배열_좌표_Y1_라벨.Text)
            V_선택노드.XYXY.Width = Val(S_배열_좌표_X2_라벨.Text)
            V_선택노드.XYXY.Height = Val(S_배열_좌표_Y2_라벨.Text)

            ' VALUE and VAL1 are set equal here, so right after an apply no secondary value text
            ' is shown.
            V_선택노드.VALUE = S_배열_좌표_값_라벨.Text
            V_선택노드.VAL1 = S_배열_좌표_값_라벨.Text

            ' Every apply resets these three fields, whatever they held before.
            V_선택노드.XYDEF2 = 1
            V_선택노드.XYWH = New Rectangle(0, 0, 0, 0)
            V_선택노드.IMG_NO = "0"

        Catch ex As Exception

        End Try

        목록리스트_값_출력_루틴()

        아이템목록_보내기(1)

        If 내부외부상황 = 0 Then
            C_스크립_메인_폼.스크립편집중 = 1
        End If

    End Sub


    Private Sub S배열_리스트_추가_버튼_Click(sender As Object, e As EventArgs) Handles S_배열_좌표_추가_버튼.Click

        Try
            Dim V_노드검색카운터 As Integer
            Dim 새로운이름 As String
            Dim 새로운노드 As L_TREENode

            If V_선택노드.Level = 0 Or V_선택노드.Level = 1 Then
                Do
                    V_노드검색카운터 = 0
                    트리이름으로검색_루틴(1, V_루트노드, V_루트노드.Name & "0" & V_카운터, V_노드검색카운터)
                    If Not V_노드검색카운터 > 0 Then Exit Do
                    V_카운터 += 1
                Loop
                S_배열_좌표_이름_라벨.Text = V_루트노드.Name & "0" & V_카운터
            Else
                ' Items are named after the parent plus the sibling count plus one. Example: group
                ' "G" with three items gives "G04". The number counts up while a sibling has the name.
                Dim 항목번호 As Integer = V_선택노드.Parent.Nodes.Count + 1
                Do While V_선택노드.Parent.Nodes.ContainsKey(V_선택노드.Parent.Name & "0" & 항목번호)
                    항목번호 += 1
                Loop
                S_배열_좌표_이름_라벨.Text = V_선택노드.Parent.Name & "0" & 항목번호
            End If


            S_배열_좌표_값_라벨.Text = ""

            새로운노드 = New L_TREENode(S_배열_좌표_이름_라벨.Text, S_배열_좌표_이름_라벨.Text)

            ' At the root the new group goes under it; from a group or an item the new node
            ' becomes a sibling.
            If V_선택노드.Level = 0 Then
                V_선택노드.Nodes.Add(새로운노드)
            Else
                V_선택노드.Parent.Nodes.Add(새로운노드)
            End If

            변수리스트_트리.SelectedNode = 새로운노드

        Catch ex As Exception

        End Try


        트리_인덱스_계산루틴()
        아이템목록_보내기(1)

        If 내부외부상황 = 0 Then
            C_스크립_메인_폼.스크립편집중 = 1
        End If

    End Sub

    Private Sub S배열_리스트_삽입_버튼_Click(sender As Object, e As EventArgs) Handles S_배열_좌표_삽입_버튼.Click

        Try
            Dim V_노드검색카운터 As Integer
            Dim 새로운이름 As String
            Dim 새로운노드 As L_TREENode

            If V_선택노드.Level = 0 Or V_선택노드.Level = 1 Then
                Do
                    V_노드검색카운터 = 0
                    트리이름으로검색_루틴(1, V_루트노드, V_루트노드.Name & "0" & V_카운터, V_노드검색카운터)
                    If Not V_노드검색카운터 > 0 Then Exit Do
                    V_카운터 += 1
                Loop
                S_배열_좌표_이름_라벨.Text = V_루트노드.Name & "0" & V_카운터
            Else
                S_배열_좌표_이름_라벨.Text = V_선택노드.Parent.Name & "0" & V_선택노드.Parent.Nodes.Count + 1
            End If

            S_배열_좌표_값_라벨.Text = ""

            새로운노드 = New L_TREENode(S_배열_좌표_이름_라벨.Text, S_배열_좌표_이름_라벨.Text)

            If V_선택노드.Level = 0 Then
                V_선택노드.Nodes.Add(새로운노드)
            Else
                Try
                    ' The new node goes right after the selected one; if the insert throws, it is
                    ' appended at the end instead.
                    V_선택노드.Parent.Nodes.Insert(V_선택노드.Index + 1, 새로운노드)
                Catch ex As Exception
                    V_선택노드.Parent.Nodes.Add(새로운노드)
                End Try

            End If

            변수리스트_트리.SelectedNode = 새로운노드
        Catch ex As Exception

        End Try

        트리_인덱스_계산루틴()
        아이템목록_보내기(1)

        If 내부외부상황 = 0 Then
            C_스크립_메인_폼.스크립편집중 = 1
        End If

    End Sub

    ''' <summary>
    ''' From the root this adds a group, from a group an item inside it, and from an item another
    ''' item in the same group.
    ''' </summary>
    Private Sub S배열_리스트_자식추가_버튼_Click(sender As Object, e As EventArgs) Handles S_배열_좌표_자식추가_버튼.Click

        Try
            Dim V_노드검색카운터 As Integer
            Dim 새로운이름 As String
            Dim 새로운노드 As L_TREENode

            If V_선택노드.Level = 0 Then
                Do
                    V_노드검색카운터 = 0
                    트리이름으로검색_루틴(1, V_루트노드, V_루트노드.Name & "0" & V_카운터, V_노드검색카운터)
                    If Not V_노드검색카운터 > 0 Then Exit Do
                    V_카운터 += 1
                Loop

                S_배열_좌표_이름_라벨.Text = V_루트노드.Name & "0" & V_카운터

            ElseIf V_선택노드.Level = 1 Then

                S_배열_좌표_이름_라벨.Text = V_선택노드.Name & "0" & V_선택노드.Nodes.Count + 1

            Else

                S_배열_좌표_이름_라벨.Text = V_선택노드.Parent.Name & "0" & V_선택노드.Parent.Nodes.Count + 1

            End If


            S_배열_좌표_값_라벨.Text = ""

            새로운노드 = New L_TREENode(S_배열_좌표_이름_라벨.Text, S_배열_좌표_이름_라벨.Text)

            If V_선택노드.Level > 1 Then
                V_선택노드.Parent.Nodes.Add(새로운노드)
            Else
                V_선택노드.Nodes.Add(새로운노드)
            End If

            변수리스트_트리.SelectedNode = 새로운노드

        Catch ex As Exception

        End Try

        트리_인덱스_계산루틴()
        아이템목록_보내기(1)

        If 내부외부상황 = 0 Then
            C_스크립_메인_폼.스크립편집중 = 1
        End If

    End Sub


    Private Sub S배열_리스트_삭제_버튼_Click(sender As Object, e As EventArgs) Handles S_배열_좌표_삭제_버튼.Click

        Try
            ' The root is never deleted. Leaving inside the Try skips the renumbering and the
            ' edited flag, so a declined prompt changes nothing.
            If V_선택노드.Level = 0 Then Exit Sub

            If MsgBox("선택한 그룹을 삭제하시겠습니까?", MsgBoxStyle.YesNo) = MsgBoxResult.No Then
                Exit Sub
            End If

            If V_선택노드.Nodes.Count > 0 Then
                If MsgBox("하위항목이 있습니다. 삭제하시겠습니까?", MsgBoxStyle.YesNo) = MsgBoxResult.No Then
                    Exit Sub
                End If
            End If

            V_선택노드.Remove()

        Catch ex As Exception

        End Try

        트리_인덱스_계산루틴()
        아이템목록_보내기(1)

        If 내부외부상황 = 0 Then
            C_스크립_메인_폼.스크립편집중 = 1
        End If

    End Sub

    Private Sub S배열_리스트_위로_버튼_Click(sender As Object, e As EventArgs) Handles S_배열_좌표_위로_버튼.Click

        If Not V_선택노드.Index = 0 Then

            Dim 복사노드 As L_TREENode = V_선택노드.Clone
            ' The clone is inserted at Index - 1 before the original is removed, so it lands ahead
            ' of the previous sibling. Example: [A, B, C] with B at 1 becomes [B', A, B, C], then
            ' [B', A, C].
            V_선택노드.Parent.Nodes.Insert(V_선택노드.Index - 1, 복사노드)

            V_선택노드.Remove()
            트리_인덱스_계산루틴()
            변수리스트_트리.SelectedNode = 복사노드


            If 내부외부상황 = 0 Then
                C_스크립_메인_폼.스크립편집중 = 1
            End If


        End If

    End Sub

    Private Sub S배열_리스트_아래_버튼_Click(sender As Object, e As EventArgs) Handles S_배열_좌표_아래_버튼.Click

        If V_선택노드.Parent Is Nothing Then Exit Sub
        If Not V_선택노드.Index = V_선택노드.Parent.Nodes.Count - 1 Then

            Dim 복사노드 As L_TREENode = V_선택노드.Clone
            ' The original is still in the list when the clone goes in, so Index + 2 lands just
            ' after the next sibling. Example: in [A, B, C] with B at 1, the clone goes to 3,
            ' giving [A, B, C, B'], and removing B leaves [A, C, B'].
            V_선택노드.Parent.Nodes.Insert(V_선택노드.Index + 2, 복사노드)

            V_선택노드.Remove()
            트리_인덱스_계산루틴()
            변수리스트_트리.SelectedNode = 복사노드

            If 내부외부상황 = 0 Then
                C_스크립_메인_폼.스크립편집중 = 1
            End If

        End If

    End Sub

    Private Sub 중복체크_버튼_Click(sender As Object, e As EventArgs) Handles S_배열_좌표_중복체크_버튼.Click

        Dim 중복카운트 As Integer = 0

        If V_선택노드.Level < 2 Then

            트리이름으로검색_루틴(0, V_루트노드, S_배열_좌표_이름_라벨.Text, 중복카운트)
            If 중복카운트 > 0 Then
                MsgBox("중복된 이름입니다.")
                Exit Sub
            End If

        End If

        S_배열_좌표_이름_라벨.ForeColor = Color.DarkBlue

    End Sub

    Private Sub S배열_리스트_이름_라벨_KeyPress(sender As Object, e As KeyPressEventArgs) Handles S_배열_좌표_이름_라벨.KeyPress
        ' Red marks a name that has not yet been applied; an apply or a passing duplicate check
        ' restores dark blue.
        S_배열_좌표_이름_라벨.ForeColor = Color.Red
    End Sub

    Public Function 아이템목록_보내기(ByVal 레벨 As Integer)

        Dim 아이템목록 As New List(Of String)

        아이템목록.Clear()
        Dim 기준노드 As L_TREENode = 변수리스트_트리.Nodes(0)


        아이템목록_보내기(레벨, 기준노드, 아이템목록)

        If 내부외부상황 = 0 Then
            C_스크립_속성_폼.셋_리스트목록_콤보설정_루틴(0, 아이템목록)
        End If

        Return 아이템목록

    End Function

    ''' <summary>
    ''' Collects the names at the given level in pre-order; level 1 gives the group names.
    ''' </summary>
    Private Sub 아이템목록_보내기(ByVal 레벨 As Integer, ByVal 노드 As L_TREENode, ByRef 아이템목록 As List(Of String))
        Dim i As Integer


        If 노드.Level = 레벨 Then
            아이템목록.Add(노드.Name)
        End If

        If 노드.Nodes.Count > 0 Then
            For i = 0 To 노드.Nodes.Count - 1
                아이템목록_보내기(레벨, 노드.Nodes(i), 아이템목록)
            Next
        End If

    End Sub


    Private Sub 좌표변수박스_창닫기_버튼_Click(sender As Object, e As EventArgs) Handles 좌표변수박스_창닫기_버튼.Click
        Me.Hide()
    End Sub

    Private Sub S_배열_좌표_스포이드1_버튼_Click(sender As Object, e As EventArgs) Handles S_배열_좌표_스포이드1_버튼.Click

        S_배열_좌표_기준좌표_옵션.선택기준 = C_스크립_프리뷰_폼.미리보기_기준_옵션.선택기준
        S_배열_좌표_X1_라벨.Text = C_스크립_프리뷰_폼.마우스클릭좌표.X
        S_배열_좌표_Y1_라벨.Text = C_스크립_프리뷰_폼.마우스클릭좌표.Y
        S_배열_좌표_적용_버튼.Focus()

    End Sub

    Private Sub S_배열_좌표_스포이드2_버튼_Click(sender As Object, e As EventArgs) Handles S_배열_좌표_스포이드2_버튼.Click

        배열_좌표_스포이드()

    End Sub

    Public Sub 배열_좌표_스포이드()

        S_배열_좌표_기준좌표_옵션.선택기준 = C_스크립_프리뷰_폼.미리보기_기준_옵션.선택기준
        S_배열_좌표_X2_라벨.Text = C_스크립_프리뷰_폼.마우스클릭좌표.X
        S_배열_좌표_Y2_라벨.Text = C_스크립_프리뷰_폼.마우스클릭좌표.Y

        ' With drag direction X 0 the start point goes to X1; otherwise the two are swapped so
        ' that X1 holds the far edge. Example: X 100 and Width 50 give X1 100, X2 150, or X1 150,
        ' X2 100. The XYXY Width and Height fields therefore hold the second corner, not a size.
        If C_스크립_프리뷰_폼.드래그방향.X = 0 Then
            S_배열_좌표_X1_라벨.Text = C_스크립_프리뷰_폼.마우스클릭좌표.X
            S_배열_좌표_X2_라벨.Text = C_스크립_프리뷰_폼.마우스클릭좌표.X + C_스크립_프리뷰_폼.마우스클릭좌표.Width
        Else
            S_배열_좌표_X2_라벨.Text = C_스크립_프리뷰_폼.마우스클릭좌표.X
            S_배열_좌표_X1_라벨.Text = C_스크립_프리뷰_폼.마우스클릭좌표.X + C_스크립_프리뷰_폼.마우스클릭좌표.Width
        End If

        If C_스크립_프리뷰_폼.드래그방향.Y = 0 Then
            S_배열_좌표_Y1_라벨.Text = C_스크립_프리뷰_폼.마우스클릭좌표.Y
            S_배열_좌표_Y2_라벨.Text = C_스크립_프리뷰_폼.마우스클릭좌표.Y + C_스크립_프리뷰_폼.마우스클릭좌표.Height
        Else
            S_배열_좌표_Y2_라벨.Text = C_스크립_프리뷰_폼.마우스클릭좌표.Y
            S_배열_좌표_Y1_라벨.Text = C_스크립_프리뷰_폼.마우스클릭좌표.Y + C_스크립_프리뷰_폼.마우스클릭좌표.Height
        End If

        S_배열_좌표_적용_버튼.Focus()

    End Sub


    Private Sub 좌표변수박스_도움말_버튼_Click(sender As Object, e As EventArgs) Handles 좌표변수박스_도움말_버튼.Click
        Try
            If Not C_스크립_도움말_폼.Visible Then

                C_스크립_도움말_폼.Show(기본메인_폼)

            End If

        Catch ex As Exception

        End Try

        C_스크립_도움말_폼.셋_뉴폼로드(31)

    End Sub

    ''' <summary>
    ''' The root (level 0) never starts a drag. Both drop handlers add a clone and remove the
    ''' original, so a right-button copy drag also moves the node.
    ''' </summary>
    Private Sub 변수리스트_트리_ItemDrag(sender As Object, e As ItemDragEventArgs)

        드래그전 = e.Item.level

        드래그원본노드 = e.Item

        변수리스트_트리.SelectedNode = e.Item


        If Not 드래그전 = 0 Then

            If e.Button = Windows.Forms.MouseButtons.Left Then
                DoDragDrop(e.Item, System.Windows.Forms.DragDropEffects.Move)
            ElseIf e.Button = Windows.Forms.MouseButtons.Right Then
                DoDragDrop(e.Item, System.Windows.Forms.DragDropEffects.Copy)
            End If

        End If


    End Sub

    Private Sub 변수리스트_트리_DragEnter(sender As Object, e As DragEventArgs)
        e.Effect = e.AllowedEffect
    End Sub

    Private Sub 트리드래그_패널_DragEnter(sender As Object, e As DragEventArgs) Handles 트리드래그_패널.DragEnter
        e.Effect = e.AllowedEffect
    End Sub

    Private Sub 변수리스트_트리_DragOver(sender As Object, e As DragEventArgs)

    End Sub

    Private Sub 트리드래그_패널_DragDrop(sender As Object, e As DragEventArgs) Handles 트리드래그_패널.DragDrop

        Dim 드래그노드 As New L_TREENode()

        드래그노드 = 드래그원본노드

        ' Selecting the script root turns a drop on this panel into a drop at root level.
        Try
            변수리스트_트리.SelectedNode = V_루트노드
        Catch ex As Exception

        End Try

        ' Dropping a node on itself or on an item does nothing. A group that holds items may only
        ' drop onto the root. An item dropped on the root becomes a group, so its name is first
        ' checked against the groups. An empty group dropped on a group becomes an item. These
        ' checks rely on current NO values and on AfterSelect having updated V_선택노드.
        If Not 드래그노드.NO = V_선택노드.NO Then

            If Not V_선택노드.Level = 2 Then

                If Not (드래그노드.Nodes.Count > 0 And V_선택노드.Level >= 1) Then


                    If 드래그노드.Level = 2 And V_선택노드.Level = 0 Then
                        Dim 중복카운트 As Integer = 0
                        트리이름으로검색_루틴(0, V_루트노드, 드래그노드.Name, 중복카운트)
                        If 중복카운트 > 0 Then
                            MsgBox("중복된 이름입니다.")
                            Exit Sub
                        End If
                    End If

                    V_선택노드.Nodes.Add(드래그노드.Clone)
                    드래그노드.Remove()
                    V_선택노드.ExpandAll()
                    트리_인덱스_계산루틴()

                    아이템목록_보내기(1)


                    If 내부외부상황 = 0 Then
                        C_스크립_메인_폼.스크립편집중 = 1
                    End If


                End If

            End If
        End If

    End Sub

    Private Sub 변수리스트_트리_DragDrop(sender As Object, e As DragEventArgs)

        Dim 드래그노드 As New L_TREENode()

        드래그노드 = 드래그원본노드

        Dim 드롭좌표 As Point = 변수리스트_트리.PointToClient(New Point(e.X, e.Y))
        Dim 선택노드 As L_TREENode = 변수리스트_트리.GetNodeAt(드롭좌표)

        Try
            변수리스트_트리.SelectedNode = 변수리스트_트리.GetNodeAt(드롭좌표)
        Catch ex As Exception

        End Try


        ' Same rules as the panel drop, with the node under the cursor as the target.
        If Not 드래그노드.NO = V_선택노드.NO Then

            If Not V_선택노드.Level = 2 Then

                If Not (드래그노드.Nodes.Count > 0 And V_선택노드.Level >= 1) Then

                    If 드래그노드.Level = 2 And V_선택노드.Level = 0 Then
                        Dim 중복카운트 As Integer = 0
                        트리이름으로검색_루틴(0, V_루트노드, 드래그노드.Name, 중복카운트)
                        If 중복카운트 > 0 Then
                            MsgBox("중복된 이름입니다.")
                            Exit Sub
                        End If
                    End If

                    V_선택노드.Nodes.Add(드래그노드.Clone)
                    드래그노드.Remove()
                    V_선택노드.ExpandAll()

                    트리_인덱스_계산루틴()
                    아이템목록_보내기(1)


                    If 내부외부상황 = 0 Then
                        C_스크립_메인_폼.스크립편집중 = 1
                    End If

                End If

            End If

        End If

    End Sub
    ''' <summary>
    ''' True when node1 is an ancestor of node2 at any depth; a node with no parent gives False.
    ''' </summary>
    Private Function ContainsNode(ByVal node1 As TreeNode, ByVal node2 As TreeNode) As Boolean

        If node2.Parent Is Nothing Then

            Return False

        End If


        If node2.Parent.Equals(node1) Then

            Return True

        End If


        Return ContainsNode(node1, node2.Parent)

    End Function


    Public Sub S스크립_전체복사_버튼_루틴()

        L_클립보드 = V_선택노드.Clone()

    End Sub

    ''' <summary>
    ''' The shape of the clipboard picks the target. If any child has children of its own (a copied
    ''' root), each group is appended to the root. If it has children but no grandchildren (a
    ''' group), the whole group is appended to the root. With no children (an item), it goes into
    ''' the selected group, or beside the selected item.
    ''' </summary>
    Public Sub S스크립_전체붙이기_버튼_루틴()

        Dim XY상황 As Integer
        XY상황 = 1

        If L_클립보드.Nodes.Count = 0 Then
            XY상황 = 2

        Else

            For i As Integer = 0 To L_클립보드.Nodes.Count - 1

                Try
                    If Not L_클립보드.Nodes(i).Nodes.Count = 0 Then
                        XY상황 = 0
                        Exit For

                    End If
                Catch ex As Exception
                End Try

            Next

        End If

        If XY상황 = 0 Then

            For i As Integer = 0 To L_클립보드.Nodes.Count - 1
                Try

                    Dim P노드 As New L_TREENode
                    P노드 = L_클립보드.Nodes(i).Clone()


                    P노드.Name = 붙이기그룹이름_루틴(P노드.Name)
                    P노드.Text = P노드.Name
                    V_루트노드.Nodes.Add(P노드)
                Catch ex As Exception
                End Try
            Next


        ElseIf XY상황 = 1 Then

            Dim P그룹노드 As L_TREENode = L_클립보드.Clone
            P그룹노드.Name = 붙이기그룹이름_루틴(P그룹노드.Name)
            P그룹노드.Text = P그룹노드.Name
            V_루트노드.Nodes.Add(P그룹노드)

        Else

            If V_선택노드.Level = 2 Then

                V_선택노드.Parent.Nodes.Add(L_클립보드.Clone)

            Else
                V_선택노드.Nodes.Add(L_클립보드.Clone)

            End If

        End If

        트리_인덱스_계산루틴()
        아이템목록_보내기(1)


        If 내부외부상황 = 0 Then
            C_스크립_메인_폼.스크립편집중 = 1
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

    ''' <summary>
    ''' Only fills the editor fields and the preview; the selected node changes only when 적용 is
    ''' pressed.
    ''' </summary>
    Public Sub S스크립_선택붙이기_버튼_루틴()

        Try

            S_배열_좌표_기준좌표_옵션.선택기준 = L_클립보드.XYDEF

            S_배열_좌표_X1_라벨.Text = L_클립보드.XYXY.X
            S_배열_좌표_Y1_라벨.Text = L_클립보드.XYXY.Y
            S_배열_좌표_X2_라벨.Text = L_클립보드.XYXY.Width
            S_배열_좌표_Y2_라벨.Text = L_클립보드.XYXY.Height

            S_배열_좌표_값_라벨.Text = L_클립보드.VALUE

            If L_클립보드.VALUE = L_클립보드.VAL1 Then
                S_배열_좌표_값_텍스트.Text = ""
            Else
                S_배열_좌표_값_텍스트.Text = L_클립보드.VAL1
            End If

            C_스크립_프리뷰_폼.표시좌표기준 = L_클립보드.XYDEF
            C_스크립_프리뷰_폼.표시좌표1 = L_클립보드.XYXY

            C_스크립_프리뷰_폼.표시렉트기준 = L_클립보드.XYDEF2
            C_스크립_프리뷰_폼.표시렉트1 = L_클립보드.XYWH

            C_스크립_프리뷰_폼.미리보기_창.Refresh()

        Catch ex As Exception

        End Try


    End Sub

    Private Sub 변수리스트_트리_PreviewKeyDown(sender As Object, e As PreviewKeyDownEventArgs) Handles 변수리스트_트리.PreviewKeyDown
        If e.Control And e.KeyCode = Keys.C Then

            S스크립_전체복사_버튼_루틴()

        End If

        ' Ctrl+Shift+V must be tested first because the plain Ctrl+V test also matches while Shift
        ' is down.
        If e.Control And e.Shift And e.KeyCode = Keys.V Then

            S스크립_전체붙이기_버튼_루틴()
            Exit Sub

        ElseIf e.Control And e.KeyCode = Keys.V Then

            S스크립_선택붙이기_버튼_루틴()
            Exit Sub

        End If

        ' These read the live keyboard state and require Shift to be up, so Ctrl+Shift+T, G or R
        ' do nothing.
        If My.Computer.Keyboard.CtrlKeyDown And My.Computer.Keyboard.ShiftKeyDown = False And e.KeyCode = Keys.T Then
            S_배열_좌표_이름_라벨.Focus()
            Exit Sub

        ElseIf My.Computer.Keyboard.CtrlKeyDown And My.Computer.Keyboard.ShiftKeyDown = False And e.KeyCode = Keys.G Then

            For i As Integer = 0 To 변수리스트_트리.Nodes(0).Nodes.Count - 1
                변수리스트_트리.Nodes(0).Nodes(i).Collapse()
            Next
            Exit Sub

        ElseIf My.Computer.Keyboard.CtrlKeyDown And My.Computer.Keyboard.ShiftKeyDown = False And e.KeyCode = Keys.R Then
            Dim P_시작 As Rectangle

            Try
                If V_선택노드.XYXY.Width = 0 Then
                    P_시작.X = 0
                Else
                    P_시작.X = V_선택노드.XYXY.X
                End If

                If V_선택노드.XYXY.Height = 0 Then
                    P_시작.Y = 0
                Else
                    P_시작.Y = V_선택노드.XYXY.Y
                End If
                ' Turns the stored corner pair back into a size, and a zero second coordinate
                ' keeps the size at zero. Example: XYXY (100, 40, 150, 90) becomes (100, 40, 50,
                ' 50), and (100, 40, 0, 0) stays (100, 40, 0, 0).
                C_스크립_프리뷰_폼.마우스클릭좌표 = New Rectangle(V_선택노드.XYXY.X, V_선택노드.XYXY.Y, V_선택노드.XYXY.Width - P_시작.X, V_선택노드.XYXY.Height - P_시작.Y)
                C_스크립_프리뷰_폼.미리보기_창.Refresh()
            Catch ex As Exception

            End Try
        End If


    End Sub

    Private Sub S_배열_좌표_이름_라벨_KeyUp(sender As Object, e As KeyEventArgs) Handles S_배열_좌표_이름_라벨.KeyUp
        If e.KeyCode = Keys.Enter Then
            S_배열_좌표_적용_버튼.Focus()
        End If
    End Sub

    Private Sub S_배열_좌표_이름_라벨_TextChanged(sender As Object, e As EventArgs) Handles S_배열_좌표_이름_라벨.TextChanged

    End Sub

    Private Sub S_배열_좌표_X1_라벨_KeyUp(sender As Object, e As KeyEventArgs) Handles S_배열_좌표_X1_라벨.KeyUp
        If e.KeyCode = Keys.Enter Then
            S_배열_좌표_Y1_라벨.Focus()
        End If
    End Sub

    Private Sub S_배열_좌표_스포이드3_버튼_Click(sender As Object, e As EventArgs) Handles S_배열_좌표_스포이드3_버튼.Click

        If Not C_스크립_미니뷰_폼.Visible Then
            C_스크립_미니뷰_폼.Show()
            C_스크립_미니뷰_폼.Left = C_스크립_좌표변수박스_폼.Left + 좌표서브_패널.Left + S_배열_좌표_스포이드3_버튼.Left
            C_스크립_미니뷰_폼.Top = C_스크립_좌표변수박스_폼.Top + 좌표서브_패널.Top + 28

            If C_스크립.스크립스타일 = 스크립트_옵션.보통 Then
                If C_스크립_미니뷰_폼.Width < 300 Then C_스크립_미니뷰_폼.Width = 300
            ElseIf C_스크립.스크립스타일 = 스크립트_옵션.실속 Then
                If C_스크립_미니뷰_폼.Height < 300 Then C_스크립_미니뷰_폼.Width = 200
            End If

            C_스크립_미니뷰_폼.셋_뉴폼_로드(10, V_선택노드.XYXY, New Rectangle(-1, -1, 0, 0))
        End If

    End Sub

    Private Sub 그룹_검색_버튼_Click(sender As Object, e As EventArgs) Handles 그룹_검색_버튼.Click

        그룹_검색루틴(그룹_검색_라벨.Text)

    End Sub

    Private Sub 그룹_검색_라벨_KeyUp(sender As Object, e As KeyEventArgs) Handles 그룹_검색_라벨.KeyUp

        If e.KeyCode = Keys.Enter Then

            그룹_검색루틴(그룹_검색_라벨.Text)

        End If

    End Sub

    Private Sub 그룹_검색루틴(ByVal 검색문자 As String)

        Dim 확인노드 As New L_TREENode
        Dim 검색범위시작 As Integer
        Dim 검색범위종료 As Integer
        Dim 재검색 As Integer

        If Not Trim(검색문자) = "" Then

            If V_선택노드.Level = 0 Then
                검색범위시작 = 0
                검색범위종료 = V_루트노드.Nodes.Count - 1
                재검색 = 0

            ElseIf V_선택노드.Level = 1 Then
                ' When the current group is the last one, the whole list is searched once from 0.
                If V_선택노드.Index + 1 >= V_루트노드.Nodes.Count Then

                    검색범위시작 = 0
                    검색범위종료 = V_루트노드.Nodes.Count - 1
                    재검색 = 0
                Else

                    검색범위시작 = V_선택노드.Index + 1
                    검색범위종료 = V_루트노드.Nodes.Count - 1
                    재검색 = 1
                End If

            ElseIf V_선택노드.Level = 2 Then
                If V_선택노드.Parent.Index + 1 >= V_루트노드.Nodes.Count Then

                    검색범위시작 = 0
                    검색범위종료 = V_루트노드.Nodes.Count - 1
                    재검색 = 0
                Else

                    검색범위시작 = V_선택노드.Parent.Index + 1
                    검색범위종료 = V_루트노드.Nodes.Count - 1
                    재검색 = 1
                End If

            End If

            ' Case-insensitive substring search over group names, starting after the current group
            ' and wrapping around. Example: with five groups and group 2 selected, it searches 3
            ' to 4, then 0 to 3, so the current group is found last.
            For i = 검색범위시작 To 검색범위종료
                If InStr(V_루트노드.Nodes(i).Name, Trim(검색문자), CompareMethod.Text) > 0 Then
                    변수리스트_트리.SelectedNode = V_루트노드.Nodes(i)

                    Exit Sub
                End If
            Next

            If 재검색 = 1 Then
                For i = 0 To 검색범위시작
                    If InStr(V_루트노드.Nodes(i).Name, Trim(검색문자), CompareMethod.Text) > 0 Then
                        변수리스트_트리.SelectedNode = V_루트노드.Nodes(i)

                        Exit Sub
                    End If
                Next
            End If

        End If

    End Sub

    ''' <summary>
    ''' Nodes(String) finds a group by its key, which is its Name. When none matches, the Name
    ''' access below throws and the catch returns False.
    ''' </summary>
    Public Function 그룹_자동이동루틴(ByVal 검색문자 As String)

        Try

            Dim T노드 As New L_TREENode
            T노드 = V_루트노드.Nodes(검색문자)
            T노드.Name = T노드.Name
            변수리스트_트리.SelectedNode = T노드

            Return True

        Catch ex As Exception

            Return False

        End Try
    End Function

End Class
