Imports System
Imports System.Runtime.InteropServices
Imports Microsoft.Win32
Imports System.Drawing
Imports System.Windows.Forms
Imports System.Drawing.Drawing2D
Imports sysanex.기본모듈
Imports AForge.Imaging
Imports AForge.Imaging.Filters


Partial Public Class 스크립_이미지박스_폼
    Inherits System.Windows.Forms.Form

#Region "--- 그룹 트리 --"

    ''' <summary>
    ''' Returns True when no other child of the same parent has this name. Both names are trimmed,
    ''' so "A " and "A" count as the same, and the entry being edited is skipped by its index.
    ''' </summary>
    Private Function 트리항목중복검색_루틴(ByVal 임시노드 As L_TREENode, ByVal 이름 As String) As Boolean
        If 내부외부상황 = 0 Then
            Dim 몇번째 As Integer
            몇번째 = 임시노드.Index

            For A = 0 To 임시노드.Parent.Nodes.Count - 1
                Dim 임시 As New L_TREENode

                임시 = 임시노드.Parent.Nodes.Item(A)
                If (A <> 몇번째) Then
                    If (Trim(임시.Name) = Trim(이름)) Then
                        Return False
                    End If
                End If
            Next
            Return True
        End If
        Return True
    End Function

    ''' <summary>
    ''' With 구분 0, counts matches other than the selected entry, compared by NO. With 구분 1, counts
    ''' any match and keeps it in V_검색노드. Only the direct children of 임시노드 and the script's
    ''' coordinate variables are searched, with an exact, untrimmed comparison. The search stops at
    ''' the first match.
    ''' </summary>
    Private Function 트리이름으로검색_루틴(ByVal 구분 As Integer, ByVal 임시노드 As L_TREENode, ByVal 이름 As String, ByRef 중복카운트 As Integer) As Boolean
        Dim a As Integer

        ' If 임시노드 has no children, the coordinate variables are not searched either, and the
        ' result is True.
        If (임시노드.Nodes.Count > 0) Then
            For a = 0 To 임시노드.Nodes.Count - 1
                Dim 임시 As New L_TREENode

                임시 = 임시노드.Nodes.Item(a)
                If 구분 = 0 And 임시.Name = 이름 And 임시.NO <> V_선택노드.NO Then
                    중복카운트 = 중복카운트 + 1
                ElseIf 구분 = 1 And 임시.Name = 이름 Then
                    중복카운트 = 중복카운트 + 1
                    V_검색노드 = 임시
                End If
                If (중복카운트 > 0) Then
                    Return False
                End If
            Next

            ' Names must also differ from the coordinate variables of whichever script, internal
            ' or external, is being edited.
            If 내부외부상황 = 0 Then
                For a = 0 To C_스크립.좌표변수.Nodes.Count - 1
                    Dim 임시좌표 As New L_TREENode
                    임시좌표 = C_스크립.좌표변수.Nodes.Item(a)
                    If 구분 = 0 And 임시좌표.Name = 이름 And 임시좌표.NO <> V_선택노드.NO Then
                        중복카운트 = 중복카운트 + 1
                    ElseIf 구분 = 1 And 임시좌표.Name = 이름 Then
                        중복카운트 = 중복카운트 + 1
                        V_검색노드 = 임시좌표
                    End If
                    If (중복카운트 > 0) Then
                        Return False
                    End If
                Next
            Else
                For a = 0 To C_외부스크립.좌표변수.Nodes.Count - 1
                    Dim 임시좌표 As New L_TREENode
                    임시좌표 = C_외부스크립.좌표변수.Nodes.Item(a)
                    If 구분 = 0 And 임시좌표.Name = 이름 And 임시좌표.NO <> V_선택노드.NO Then
                        중복카운트 = 중복카운트 + 1
                    ElseIf 구분 = 1 And 임시좌표.Name = 이름 Then
                        중복카운트 = 중복카운트 + 1
                        V_검색노드 = 임시좌표
                    End If
                    If (중복카운트 > 0) Then
                        Return False
                    End If
                Next
            End If

        End If

        Return True
    End Function

    Public Sub 트리_인덱스_계산루틴()
        ' Numbers the entries in preorder, starting at 0. NO is what the duplicate search uses to
        ' skip the selected entry, so this must run again after any add or delete. Afterwards
        ' V_카운터 equals the number of entries, and the add routines use it as the first suffix they
        ' try.
        V_카운터 = 0
        If (V_루트노드.Nodes.Count > 0) Then
            트리_인덱스_계산루틴(V_루트노드)
        End If
        포커스.Focus()
    End Sub

    Private Function 트리_인덱스_계산루틴(ByVal 노드 As L_TREENode) As Integer
        Dim a As Integer
        노드.NO = V_카운터
        V_카운터 += 1
        If 노드.Nodes.Count > 0 Then
            For a = 0 To 노드.Nodes.Count - 1
                트리_인덱스_계산루틴(노드.Nodes.Item(a))
            Next
        End If
    End Function

    Private Sub S배열_리스트_적용_버튼_Click(sender As Object, e As EventArgs) Handles S_배열_이미지_적용_버튼.Click
        목록리스트_값_적용_루틴()
    End Sub
    Public Sub 목록리스트_값_적용_루틴()
        포커스.Focus()

        Try
            Dim 중복카운트 As Integer
            중복카운트 = 0

            ' Hyphens and spaces become underscores. A name with a nonzero leading number gets "_"
            ' in front, e.g. "3 apples" becomes "3_apples" and then "_3_apples".
            S_배열_이미지_이름_라벨.Text = S_배열_이미지_이름_라벨.Text.Replace("-", "_")
            S_배열_이미지_이름_라벨.Text = S_배열_이미지_이름_라벨.Text.Replace(" ", "_")
            If Val(S_배열_이미지_이름_라벨.Text).ToString <> 0 Then S_배열_이미지_이름_라벨.Text = "_" & S_배열_이미지_이름_라벨.Text

            ' Levels 0 and 1 are checked against the root's children and the coordinate variables.
            ' Level 2 is checked only among its siblings.
            If V_선택노드.Level < 2 Then
                트리이름으로검색_루틴(0, V_루트노드, S_배열_이미지_이름_라벨.Text, 중복카운트)
                If 중복카운트 > 0 Then
                    MsgBox("중복된 이름입니다.")
                    Exit Sub
                End If
            ElseIf V_선택노드.Level = 2 Then
                If 트리항목중복검색_루틴(V_선택노드, S_배열_이미지_이름_라벨.Text) = False Then
                    MsgBox("중복된 이름입니다.")
                    Exit Sub
                End If
            End If

            V_선택노드.Name = S_배열_이미지_이름_라벨.Text
            V_선택노드.Text = S_배열_이미지_이름_라벨.Text

            V_선택노드.XYDEF = S_배열_이미지_기준좌표_옵션.선택기준
            V_선택노드.XYXY.X = Val(S_배열_이미지_X1_라벨.Text)
            V_선택노드.XYXY.Y = Val(S_배열_이미지_Y1_라벨.Text)
            V_선택노드.XYXY.Width = Val(S_배열_이미지_X2_라벨.Text)
            V_선택노드.XYXY.Height = Val(S_배열_이미지_Y2_라벨.Text)
            Try

                ' A change in preview size replaces IMG2 with a blank bitmap of the new size. The
                ' user is asked first only when IMG2 is wider than 5. If IMG or IMG2 is Nothing,
                ' the exception is swallowed and the check is skipped.
                If (S_배열_이미지_프리뷰_패널.Image.Width = V_선택노드.IMG.Width) = False Or (S_배열_이미지_프리뷰_패널.Image.Height = V_선택노드.IMG.Height) = False Then
                    If V_선택노드.IMG2.Width > 5 Then
                        ' Answering No leaves the name and the first coordinates already written
                        ' to the entry. It also skips the image copy and the list refresh.
                        If MsgBox("이미지크기변경으로 필터채널이 초기화됩니다. 계속하시겠습니까?", MsgBoxStyle.YesNo) = MsgBoxResult.No Then
                            Exit Sub
                        End If
                    End If
                    V_선택노드.IMG2 = New Bitmap(S_배열_이미지_프리뷰_패널.Image.Width, S_배열_이미지_프리뷰_패널.Image.Height)
                End If
            Catch ex As Exception

            End Try

            V_선택노드.XYDEF2 = S_배열_이미지_기준좌표2_옵션.선택기준
            V_선택노드.XYWH.X = Val(S_배열_이미지_RX_라벨.Text)
            V_선택노드.XYWH.Y = Val(S_배열_이미지_RY_라벨.Text)
            V_선택노드.XYWH.Width = Val(S_배열_이미지_RW_라벨.Text)
            V_선택노드.XYWH.Height = Val(S_배열_이미지_RH_라벨.Text)

            V_선택노드.VALUE = S_배열_이미지_값_라벨.Text
            V_선택노드.VAL1 = S_배열_이미지_값_라벨.Text

            V_선택노드.EFF_1 = Val(색상조절_라벨1.Text)
            V_선택노드.EFF_2 = Val(색상조절_라벨2.Text)
            V_선택노드.EFF_3 = Val(색상조절_라벨3.Text)
            V_선택노드.EFF_4 = 색상교체위치
            V_선택노드.EFF_5 = 색상모드위치
            V_선택노드.EFF_6 = 색상필터위치
            ' This exact colour is stored as an empty EFF_7. Any other colour is stored as R:G:B,
            ' e.g. pure red gives "255:0:0".
            If 색상픽커컬러 = Color.FromArgb(254, 255, 255, 255) Then
                V_선택노드.EFF_7 = ""
            Else
                V_선택노드.EFF_7 = 색상픽커컬러.R & ":" & 색상픽커컬러.G & ":" & 색상픽커컬러.B
            End If
            V_선택노드.IMG_RATE = S_배열_이미지_인식률_라벨.Value

            Try
                ' Clone gives the entry its own bitmap, so later changes to the preview do not
                ' alter it.
                V_선택노드.IMG = S_배열_이미지_프리뷰_패널.Image.Clone
                ' Both branches copy the filter image. Position 0 differs only in that the filter
                ' is cancelled before the copy.
                If V_선택노드.EFF_6 = "0" Then '초기화했을때
                    셋_이미지_필터_취소루틴()
                    V_선택노드.IMG2 = S_배열_이미지_색상필터창_온오프_버튼.Image.Clone
                Else
                    V_선택노드.IMG2 = S_배열_이미지_색상필터창_온오프_버튼.Image.Clone
                End If
            Catch ex As Exception

            End Try

        Catch ex As Exception

        End Try

        원본이미지2변수_루틴(V_선택노드)
        목록리스트_값_출력_루틴()
        아이템목록_보내기(1)

        ' Only the internal script marks the main form as edited.
        If 내부외부상황 = 0 Then
            C_스크립_메인_폼.스크립편집중 = True
        End If
    End Sub
    Private Sub S배열_리스트_추가_버튼_Click(sender As Object, e As EventArgs) Handles S_배열_이미지_추가_버튼.Click
        S배열_리스트_추가_버튼_루틴()
    End Sub
    Private Sub S배열_리스트_추가_버튼_루틴()

        Try
            Dim 중복카운트 As Integer
            Dim 임시 As L_TREENode

            ' Tries root name & "0" & counter, raising the counter until no root child or
            ' coordinate variable matches. For example, root "IMG" with counter 5 tries "IMG05",
            ' then "IMG06". Deeper entries take parent name & "0" & (sibling count + 1) with no
            ' duplicate check.
            If V_선택노드.Level = 0 Or V_선택노드.Level = 1 Then
                Do
                    중복카운트 = 0
                    트리이름으로검색_루틴(1, V_루트노드, V_루트노드.Name & "0" & V_카운터, 중복카운트)
                    If 중복카운트 <= 0 Then Exit Do
                    V_카운터 += 1
                Loop
                S_배열_이미지_이름_라벨.Text = V_루트노드.Name & "0" & V_카운터
            Else
                S_배열_이미지_이름_라벨.Text = V_선택노드.Parent.Name & "0" & (V_선택노드.Parent.Nodes.Count + 1)
            End If

            S_배열_이미지_값_라벨.Text = ""

            임시 = New L_TREENode(S_배열_이미지_이름_라벨.Text, S_배열_이미지_이름_라벨.Text)

            ' At level 0 the new entry becomes a child of the root. Otherwise it is appended after
            ' the last sibling.
            If V_선택노드.Level = 0 Then
                V_선택노드.Nodes.Add(임시)
            Else
                V_선택노드.Parent.Nodes.Add(임시)
            End If
            이미지리스트_트리.SelectedNode = 임시

        Catch ex As Exception

        End Try

        트리_인덱스_계산루틴()
        아이템목록_보내기(1)

        If 내부외부상황 = 0 Then
            C_스크립_메인_폼.스크립편집중 = True
        End If
    End Sub

    Private Sub S배열_리스트_삽입_버튼_Click(sender As Object, e As EventArgs) Handles S_배열_이미지_삽입_버튼.Click
        Try
            ' With this entry selected, insert behaves like add and appends at the end.
            If V_선택노드.Name = "앱체크영역" Then
                S배열_리스트_추가_버튼_루틴()
                Exit Sub
            End If

            Dim 중복카운트 As Integer
            Dim 임시 As L_TREENode

            If V_선택노드.Level = 0 Or V_선택노드.Level = 1 Then
                Do
                    중복카운트 = 0
                    트리이름으로검색_루틴(1, V_루트노드, V_루트노드.Name & "0" & V_카운터, 중복카운트)
                    If 중복카운트 <= 0 Then Exit Do
                    V_카운터 += 1
                Loop
                S_배열_이미지_이름_라벨.Text = V_루트노드.Name & "0" & V_카운터
            Else
                S_배열_이미지_이름_라벨.Text = V_선택노드.Parent.Name & "0" & (V_선택노드.Parent.Nodes.Count + 1)
            End If

            S_배열_이미지_값_라벨.Text = ""

            임시 = New L_TREENode(S_배열_이미지_이름_라벨.Text, S_배열_이미지_이름_라벨.Text)
            If V_선택노드.Level = 0 Then
                V_선택노드.Nodes.Add(임시)
            Else
                ' Falls back to appending if inserting after the selected entry throws.
                Try
                    V_선택노드.Parent.Nodes.Insert(V_선택노드.Index + 1, 임시)
                Catch ex As Exception
                    V_선택노드.Parent.Nodes.Add(임시)
                End Try
            End If
            이미지리스트_트리.SelectedNode = 임시

        Catch ex As Exception

        End Try

        트리_인덱스_계산루틴()
        아이템목록_보내기(1)

        If 내부외부상황 = 0 Then
            C_스크립_메인_폼.스크립편집중 = True
        End If
    End Sub

    Private Sub S배열_리스트_자식추가_버튼_Click(sender As Object, e As EventArgs) Handles S_배열_이미지_자식추가_버튼.Click
        Try

            Dim 중복카운트 As Integer
            Dim 임시 As L_TREENode

            If V_선택노드.Level = 0 Then
                Do
                    중복카운트 = 0
                    트리이름으로검색_루틴(1, V_루트노드, V_루트노드.Name & "0" & V_카운터, 중복카운트)
                    If 중복카운트 <= 0 Then Exit Do
                    V_카운터 += 1
                Loop
                S_배열_이미지_이름_라벨.Text = V_루트노드.Name & "0" & V_카운터
            ElseIf V_선택노드.Level = 1 Then
                S_배열_이미지_이름_라벨.Text = V_선택노드.Name & "0" & (V_선택노드.Nodes.Count + 1)
            Else
                S_배열_이미지_이름_라벨.Text = V_선택노드.Parent.Name & "0" & (V_선택노드.Parent.Nodes.Count + 1)
            End If

            S_배열_이미지_값_라벨.Text = ""

            임시 = New L_TREENode(S_배열_이미지_이름_라벨.Text, S_배열_이미지_이름_라벨.Text)
            ' Entries at level 2 or deeper get a sibling, not a child, so new entries never go
            ' below level 2 this way.
            If V_선택노드.Level > 1 Then
                V_선택노드.Parent.Nodes.Add(임시)
            Else
                V_선택노드.Nodes.Add(임시)
            End If
            이미지리스트_트리.SelectedNode = 임시

        Catch ex As Exception

        End Try

        트리_인덱스_계산루틴()
        아이템목록_보내기(1)

        If 내부외부상황 = 0 Then
            C_스크립_메인_폼.스크립편집중 = True
        End If
    End Sub

    Private Sub S배열_리스트_삭제_버튼_Click(sender As Object, e As EventArgs) Handles S_배열_이미지_삭제_버튼.Click
        Try
            ' The root and the two fixed group entries cannot be deleted. Entries with children
            ' need a second confirmation.
            If V_선택노드.Level = 0 Then Exit Sub
            If V_선택노드.Name = "이벤트그룹" Or V_선택노드.Name = "앱체크영역" Then Exit Sub '그룹에서 지워질 수 없는 항목
            If MsgBox("선택한 그룹을 삭제하시겠습니까?", vbYesNo) = vbNo Then Exit Sub
            If V_선택노드.Nodes.Count > 0 Then
                If MsgBox("하위항목이 있습니다. 삭제하시겠습니까?", vbYesNo) = vbNo Then Exit Sub
            End If
            V_선택노드.Remove()
        Catch ex As Exception

        End Try

        트리_인덱스_계산루틴()
        아이템목록_보내기(1)

        If 내부외부상황 = 0 Then
            C_스크립_메인_폼.스크립편집중 = True
        End If
    End Sub

    Private Sub S배열_리스트_위로_버튼_Click(sender As Object, e As EventArgs) Handles S_배열_이미지_위로_버튼.Click
        If V_선택노드.Index = 0 Then Exit Sub

        If V_선택노드.Name = "이벤트그룹" Or V_선택노드.Name = "앱체크영역" Then Exit Sub
        ' Level-1 entries at index 0 to 2 never move up.
        If V_선택노드.Level = 1 And V_선택노드.Index < 3 Then Exit Sub

        ' A move inserts a clone and then removes the original. Unlike add and delete, it does not
        ' renumber the tree or resend the item list.
        Dim 임시 As L_TREENode
        임시 = V_선택노드.Clone
        V_선택노드.Parent.Nodes.Insert(V_선택노드.Index - 1, 임시)
        V_선택노드.Remove()
        이미지리스트_트리.SelectedNode = 임시
        If 내부외부상황 = 0 Then
            C_스크립_메인_폼.스크립편집중 = True
        End If
    End Sub

    Private Sub S배열_리스트_아래_버튼_Click(sender As Object, e As EventArgs) Handles S_배열_이미지_아래_버튼.Click
        If V_선택노드.Parent Is Nothing Then Exit Sub
        If V_선택노드.Index = V_선택노드.Parent.Nodes.Count - 1 Then Exit Sub
        If V_선택노드.Name = "이벤트그룹" Or V_선택노드.Name = "앱체크영역" Then Exit Sub
        Dim 임시 As L_TREENode
        임시 = V_선택노드.Clone
        ' Index + 2 because the original still holds its slot. For example, index 1 inserts at 3,
        ' and after the removal the clone sits at 2.
        V_선택노드.Parent.Nodes.Insert(V_선택노드.Index + 2, 임시)
        V_선택노드.Remove()
        이미지리스트_트리.SelectedNode = 임시
        If 내부외부상황 = 0 Then
            C_스크립_메인_폼.스크립편집중 = True
        End If
    End Sub

    Private Sub 중복체크_버튼_Click(sender As Object, e As EventArgs) Handles S_배열_이미지_중복체크_버튼.Click
        Dim 중복카운트 As Integer
        중복카운트 = 0
        ' Only levels 0 and 1 are checked. A level-2 name always turns blue.
        If V_선택노드.Level < 2 Then
            트리이름으로검색_루틴(0, V_루트노드, S_배열_이미지_이름_라벨.Text, 중복카운트)
            If 중복카운트 > 0 Then
                MsgBox("중복된 이름입니다.")
                Exit Sub
            End If
        End If
        ' Blue marks a checked name. Any key press turns it red again.
        S_배열_이미지_이름_라벨.ForeColor = Color.DarkBlue
    End Sub

    Private Sub S배열_리스트_이름_라벨_KeyPress(sender As Object, e As KeyPressEventArgs) Handles S_배열_이미지_이름_라벨.KeyPress
        S_배열_이미지_이름_라벨.ForeColor = Color.Red
    End Sub

    Private Sub S배열_리스트_이름_라벨_KeyUp(sender As Object, e As KeyEventArgs) Handles S_배열_이미지_이름_라벨.KeyUp
        If (e.KeyCode = Keys.Enter) Then
            S_배열_이미지_적용_버튼.Focus()
        End If
    End Sub

    Private Sub S배열_리스트_이름_라벨_TextChanged(sender As Object, e As EventArgs) Handles S_배열_이미지_이름_라벨.TextChanged

    End Sub

    ''' <summary>
    ''' Returns the names at the given level in preorder, starting from the tree's first top node.
    ''' Only the internal script pushes them into the property combo.
    ''' </summary>
    Public Function 아이템목록_보내기(ByVal 레벨 As Integer)
        Dim Q As New System.Collections.Generic.List(Of String)
        Dim 임시노드 As L_TREENode

        Q.Clear()
        임시노드 = 이미지리스트_트리.Nodes(0)
        아이템목록_보내기(레벨, 임시노드, Q)

        If 내부외부상황 = 0 Then
            C_스크립_속성_폼.셋_리스트목록_콤보설정_루틴(1, Q)
        End If

        Return Q
    End Function

    Private Sub 아이템목록_보내기(ByVal 레벨 As Integer, ByVal 노드 As L_TREENode, ByRef 아이템목록 As List(Of String))
        Dim A As Integer
        If (노드.Level = 레벨) Then
            아이템목록.Add(노드.Name)
        End If

        If (노드.Nodes.Count > 0) Then
            For A = 0 To 노드.Nodes.Count - 1
                아이템목록_보내기(레벨, 노드.Nodes.Item(A), 아이템목록)
            Next
        End If
    End Sub

    Private Sub S배열_리스트_값_라벨_KeyUp(sender As Object, e As KeyEventArgs) Handles S_배열_이미지_값_라벨.KeyUp
        If (e.KeyCode = Keys.Enter) Then
            S_배열_이미지_적용_버튼.Focus()
        End If
    End Sub

    Private Sub S배열_리스트_값_라벨_TextChanged(sender As Object, e As EventArgs) Handles S_배열_이미지_값_라벨.TextChanged

    End Sub


    Private Sub 좌표변수박스_폼_MouseLeave(sender As Object, e As EventArgs) Handles Me.MouseLeave

    End Sub

    Private Sub S배열_리스트_다시찍기_버튼_Click(sender As Object, e As EventArgs) Handles S_배열_이미지_다시찍기_버튼.Click
        Try
            C_스크립_프리뷰_폼.슷샷_이미지_다시찍기_루틴()
            셋_이미지_지정루틴(C_스크립_프리뷰_폼.클릭비트맵.Clone)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub S_배열_이미지_스포이드1_버튼_Click(sender As Object, e As EventArgs) Handles S_배열_이미지_스포이드1_버튼.Click
        배열_이미지_스포이드()
    End Sub

    Private Sub S_배열_이미지_스포이드2_버튼_Click(sender As Object, e As EventArgs) Handles S_배열_이미지_스포이드2_버튼.Click
        S_배열_이미지_기준좌표_옵션.선택기준 = C_스크립_프리뷰_폼.미리보기_기준_옵션.선택기준
        S_배열_이미지_X1_라벨.Text = C_스크립_프리뷰_폼.마우스클릭좌표.X
        S_배열_이미지_Y1_라벨.Text = C_스크립_프리뷰_폼.마우스클릭좌표.Y
        S_배열_이미지_적용_버튼.Focus()
    End Sub

    Private Sub S_배열_이미지_스포이드3_버튼_Click(sender As Object, e As EventArgs) Handles S_배열_이미지_스포이드3_버튼.Click
        배열_클릭_스포이드()
    End Sub

    Public Sub 배열_이미지_스포이드()
        ' A click at (0,0) is treated as no click.
        If C_스크립_프리뷰_폼.마우스클릭좌표.X = 0 And C_스크립_프리뷰_폼.마우스클릭좌표.Y = 0 Then
            Exit Sub
        End If

        S_배열_이미지_기준좌표2_옵션.선택기준 = C_스크립_프리뷰_폼.미리보기_기준_옵션.선택기준
        ' A zero-size selection becomes a 2×2 box around the click, e.g. (100,50) gives X 99, Y
        ' 49, W 2, H 2. The preview form's own value is changed, so a repeat call does not shift
        ' it again.
        If C_스크립_프리뷰_폼.마우스클릭좌표.Width = 0 And C_스크립_프리뷰_폼.마우스클릭좌표.Height = 0 Then
            C_스크립_프리뷰_폼.마우스클릭좌표.X -= 1
            C_스크립_프리뷰_폼.마우스클릭좌표.Y -= 1
            C_스크립_프리뷰_폼.마우스클릭좌표.Width = 2
            C_스크립_프리뷰_폼.마우스클릭좌표.Height = 2
        End If
        S_배열_이미지_RX_라벨.Text = C_스크립_프리뷰_폼.마우스클릭좌표.X
        S_배열_이미지_RY_라벨.Text = C_스크립_프리뷰_폼.마우스클릭좌표.Y
        S_배열_이미지_RW_라벨.Text = C_스크립_프리뷰_폼.마우스클릭좌표.Width
        S_배열_이미지_RH_라벨.Text = C_스크립_프리뷰_폼.마우스클릭좌표.Height

        ' Capture errors are swallowed, and the RX to RH fields keep the values just written.
        Try
            C_스크립_프리뷰_폼.스샷_이미지배열_생성_루틴()

            셋_이미지_지정루틴(C_스크립_프리뷰_폼.클릭비트맵.Clone)
        Catch ex As Exception

        End Try
        S_배열_이미지_적용_버튼.Focus()
    End Sub

#End Region

End Class
