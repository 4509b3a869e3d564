Public Class 스크립_클립보드_폼
    ''' <summary>
    ''' 0 means idle, 1 moving, 2 corner resize, 3 width resize, 4 height resize. Set in MouseDown,
    ''' cleared in MouseUp.
    ''' </summary>
    Private 눌림 As Integer
    Private 폼이동좌표 As Rectangle
    Public 선택클립보드 As Integer
    Public Sub 셋_클립보드_리스트_업데이트()
        ' The detail grid must hold at least 8 rows, because the selection handler writes rows 0
        ' to 7 by index. With fewer rows, 8 more are added; for example, 3 rows become 11.
        If 클립보드_그리드.Rows.Count < 8 Then
            클립보드_그리드.Rows.Add(8)
        End If

        클립보드_리스트뷰.Items.Clear()
        ' With an empty clipboard, 선택클립보드 becomes -1 and Items(-1) throws. The exception is
        ' swallowed, so -1 marks "nothing selected".
        Try
            For a = 0 To C_클립보드.Count - 1
                클립보드_리스트뷰.Items.Add(C_클립보드(a).Text)
            Next
            선택클립보드 = 클립보드_리스트뷰.Items.Count - 1
            클립보드_리스트뷰.Items(선택클립보드).Selected = True
        Catch ex As Exception

        End Try
    End Sub


    Private Sub 스크립_클립보드_폼_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' Closing is cancelled and the form hidden, so the instance and its list survive to be
        ' shown again.
        e.Cancel = True
        Me.Hide()
    End Sub

    Private Sub 스크립_클립보드_폼_Load(sender As Object, e As EventArgs) Handles Me.Load
    End Sub

    Private Sub 스크립_클립보드_폼_MouseMove(sender As Object, e As MouseEventArgs) Handles Me.MouseMove

        If 눌림 = 0 Then
            ' Hot zones are the last 8 pixels at the right and bottom. The right edge only counts
            ' below y 28, so the title strip stays a move area.
            If Me.Width - e.X < 8 And Me.Height - e.Y < 8 Then
                Me.Cursor = Cursors.SizeNWSE
            ElseIf (Me.Width - e.X) < 8 And e.Y > 28 Then
                Me.Cursor = Cursors.SizeWE
            ElseIf (Me.Height - e.Y) < 8 Then
                Me.Cursor = Cursors.SizeNS
            Else
                Me.Cursor = Cursors.Arrow
            End If
        End If

        If 눌림 = 1 Then
            ' e is relative to the form, so adding the drift from the grab point keeps that point
            ' under the cursor. For example, grabbed at (50,10) with the mouse now at (55,12), the
            ' form shifts by (5,2).
            Me.Location = New System.Drawing.Point(Me.Location.X + (e.X - 폼이동좌표.X), Me.Location.Y + (e.Y - 폼이동좌표.Y))
            Exit Sub
        End If

        If 눌림 = 2 Then
            ' Width and Height of 폼이동좌표 hold the gap from the grab point to the right and bottom
            ' edges. For example, at width 336 grabbed at x 332 the gap is 4, so a cursor at x 400
            ' gives width 404, limited by MinimumSize and MaximumSize.
            Me.Size = New Point(e.X + 폼이동좌표.Width, e.Y + 폼이동좌표.Height)
            Exit Sub
        End If

        If 눌림 = 3 Then
            Me.Size = New Point(e.X + 폼이동좌표.Width, Me.Size.Height)
            Exit Sub
        End If

        If 눌림 = 4 Then
            Me.Size = New Point(Me.Size.Width, e.Y + 폼이동좌표.Height)
            Exit Sub
        End If

    End Sub

    Private Sub 스크립_클립보드_폼_MouseUp(sender As Object, e As MouseEventArgs) Handles Me.MouseUp
        눌림 = 0
        Me.Cursor = Cursors.Arrow
        폼이동좌표 = New Rectangle(0, 0, 0, 0)
        Me.Refresh()
    End Sub

    ''' <summary>
    ''' Records the grab point and its gaps to the right and bottom edges for MouseMove.
    ''' </summary>
    Private Sub 스크립_클립보드_폼_MouseDown(sender As Object, e As MouseEventArgs) Handles Me.MouseDown

        If Me.Width - e.X < 8 And Me.Height - e.Y < 8 Then
            눌림 = 2
            Me.Cursor = Cursors.SizeNWSE
        ElseIf (Me.Width - e.X) < 8 And e.Y > 28 Then
            눌림 = 3
            Me.Cursor = Cursors.SizeWE
        ElseIf (Me.Height - e.Y) < 8 Then
            눌림 = 4
            Me.Cursor = Cursors.SizeNS
        Else
            눌림 = 1
            Me.Cursor = Cursors.Arrow
        End If

        폼이동좌표 = New Rectangle(e.X, e.Y, Me.Width - e.X, Me.Height - e.Y)
    End Sub

    Private Sub 클립보드_그리드_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles 클립보드_그리드.CellContentClick

    End Sub

    Private Sub 클립보드_창닫기_버튼_Click(sender As Object, e As EventArgs) Handles 클립보드_창닫기_버튼.Click
        Me.Hide()
    End Sub

    Private Sub 클립보드_타이틀바_Click(sender As Object, e As EventArgs) Handles 클립보드_타이틀바.Click

    End Sub

    Private Sub Label1_Click(sender As Object, e As EventArgs) Handles 클립보드_스크립트이름_라벨.Click

    End Sub

    Private Sub 클립보드_리스트뷰_SelectedIndexChanged(sender As Object, e As EventArgs) Handles 클립보드_리스트뷰.SelectedIndexChanged
        ' With no selection, SelectedItems(0) throws and the previous index is kept.
        Try
            선택클립보드 = 클립보드_리스트뷰.SelectedItems(0).Index
        Catch ex As Exception

        End Try

        If 선택클립보드 >= 0 AndAlso 선택클립보드 < C_클립보드.Count Then
            클립보드_스크립트이름_라벨.Text = C_클립보드(선택클립보드).Text
            클립보드_스크립트하위_라벨.Text = "하위스크립트 수 : " & C_클립보드(선택클립보드).GetNodeCount(True)
            클립보드_스크립트타입_라벨.Text = "스크립트 : " & C_클립보드(선택클립보드).TYPE
            클립보드_그리드(0, 0).Value = "항목"
            클립보드_그리드(1, 0).Value = C_클립보드(선택클립보드).VAL1
            클립보드_그리드(0, 1).Value = "XY"
            클립보드_그리드(1, 1).Value = C_클립보드(선택클립보드).XYXY.X & "-" & C_클립보드(선택클립보드).XYXY.Y
            클립보드_그리드(0, 2).Value = "X2Y2"
            클립보드_그리드(1, 2).Value = C_클립보드(선택클립보드).XYXY.Width & "-" & C_클립보드(선택클립보드).XYXY.Height
            클립보드_그리드(0, 3).Value = "구분"
            클립보드_그리드(1, 3).Value = C_클립보드(선택클립보드).EXT1
            클립보드_그리드(0, 4).Value = "비교"
            클립보드_그리드(1, 4).Value = C_클립보드(선택클립보드).VAL2
            클립보드_그리드(0, 5).Value = "반복"
            클립보드_그리드(1, 5).Value = C_클립보드(선택클립보드).REPT
            클립보드_그리드(0, 6).Value = "기타"
            클립보드_그리드(1, 6).Value = C_클립보드(선택클립보드).EXT2
            클립보드_그리드(0, 7).Value = "Delay"
            클립보드_그리드(1, 7).Value = CStr(C_클립보드(선택클립보드).DELAY)
            셋_속성_타입콤보_설정(선택클립보드)
        End If
    End Sub

    Private Sub 클립보드_삭제_버튼_Click(sender As Object, e As EventArgs) Handles 클립보드_삭제_버튼.Click
        Try
            ' An index of -1 or out of range throws here and is ignored. The list is then rebuilt
            ' and the newest entry selected.
            C_클립보드.RemoveAt(선택클립보드)
        Catch ex As Exception

        End Try
        셋_클립보드_리스트_업데이트()
    End Sub

    ''' <summary>
    ''' Hides every row, then shows the rows for the node's type. Row 7 (Delay) is always shown; an
    ''' unmatched type shows only that row.
    ''' </summary>
    Private Sub 셋_속성_타입콤보_설정(번호 As Integer)

        Me.SuspendLayout()
        For i = 0 To 클립보드_그리드.Rows.Count - 1
            클립보드_그리드.Rows(i).Visible = False
        Next

        Dim 임시노드 As C_TREENode = C_클립보드(선택클립보드)
        Select Case 임시노드.TYPE
            Case 타입리스트(0)
                클립보드_그리드.Rows(0).Visible = True
            Case 타입리스트(1), 타입리스트(2)

                ' Any other VAL1 relabels row 3 as a condition. EXT1 "0" is always and "1" is
                ' true; any other value shows row 4.
                If 임시노드.VAL1 = "_지정_" Then
                    클립보드_그리드.Rows(0).Visible = True
                    클립보드_그리드.Rows(1).Visible = True
                    클립보드_그리드.Rows(2).Visible = True
                Else
                    클립보드_그리드(0, 3).Value = "조건"
                    If 임시노드.EXT1 = "0" Then
                        클립보드_그리드(1, 3).Value = "항상"
                    ElseIf 임시노드.EXT1 = "1" Then
                        클립보드_그리드(1, 3).Value = "참"
                    Else
                        클립보드_그리드(1, 3).Value = "항목번호"
                        클립보드_그리드.Rows(4).Visible = True
                    End If
                    클립보드_그리드.Rows(0).Visible = True
                    클립보드_그리드.Rows(3).Visible = True
                End If

            Case 타입리스트(3)
                클립보드_그리드.Rows(0).Visible = True

            Case 타입리스트(4)
                If 임시노드.EXT1 = "스샷 분기" Then
                    클립보드_그리드.Rows(0).Visible = True
                    클립보드_그리드.Rows(3).Visible = True
                Else
                    클립보드_그리드.Rows(0).Visible = True
                    클립보드_그리드.Rows(3).Visible = True
                    클립보드_그리드.Rows(4).Visible = True
                End If


            Case 타입리스트(5)
                If 임시노드.EXT1 = "스샷 저장" Then
                    클립보드_그리드.Rows(0).Visible = True
                    클립보드_그리드.Rows(3).Visible = True
                ElseIf 임시노드.EXT1 = "비교값 저장" Then
                    클립보드_그리드.Rows(0).Visible = True
                    클립보드_그리드.Rows(3).Visible = True
                    클립보드_그리드.Rows(4).Visible = True
                    클립보드_그리드.Rows(5).Visible = True
                ElseIf 임시노드.EXT1 = "스샷 분기" Or 임시노드.EXT1 = "옵션 클릭" Then
                    클립보드_그리드.Rows(0).Visible = True
                    클립보드_그리드.Rows(3).Visible = True
                    클립보드_그리드.Rows(5).Visible = True
                ElseIf 임시노드.EXT1 = "스샷 클릭" Or 임시노드.EXT1 = "스샷 드래그" Then
                    클립보드_그리드.Rows(0).Visible = True
                    클립보드_그리드.Rows(3).Visible = True
                    클립보드_그리드.Rows(5).Visible = True
                    클립보드_그리드.Rows(6).Visible = True
                    클립보드_그리드(0, 6).Value = "재실행"
                    ' EXT2 "1" shows re-run; any other value shows next.
                    If 임시노드.EXT2 = "1" Then
                        클립보드_그리드(1, 6).Value = "재실행"
                    Else
                        클립보드_그리드(1, 6).Value = "다음으로"
                    End If
                End If

            Case 타입리스트(6), 타입리스트(23)
                클립보드_그리드.Rows(0).Visible = True
                클립보드_그리드.Rows(3).Visible = True
            Case 타입리스트(7), 타입리스트(8)
                클립보드_그리드.Rows(0).Visible = True
                클립보드_그리드.Rows(3).Visible = True
            Case 타입리스트(9)
                클립보드_그리드.Rows(0).Visible = True
                클립보드_그리드.Rows(3).Visible = True
                클립보드_그리드.Rows(4).Visible = True
                클립보드_그리드.Rows(5).Visible = True
        End Select
        클립보드_그리드.Rows(7).Visible = True
        Me.ResumeLayout()
    End Sub

    Private Sub 클립보드_배경색_바탕_Click(sender As Object, e As EventArgs) Handles 클립보드_배경색_바탕.Click

    End Sub
End Class
