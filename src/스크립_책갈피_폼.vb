Public Class 스크립_책갈피_폼

    Dim 폼이동좌표 As Rectangle
    Dim 눌림 As Integer
    Dim 책갈피리스트 As New List(Of C_TREENode)
    Dim 책갈피영역 As New List(Of Rectangle)
    Dim 선택서브 As Integer = -1

    Private Sub 스크립_책갈피_폼_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    Sub 셋_뉴폼_로드()
        셋_책갈피리스트()
        셋_리사이즈()
    End Sub

    Private Sub 스크립_책갈피_폼_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        ' When the user closes it, cancel the close and hide instead, so the same form instance
        ' stays usable and keeps its state; a real close would dispose it.
        If e.CloseReason = CloseReason.UserClosing Then
            e.Cancel = True
            Me.Hide()
        End If
    End Sub

    Private Sub 스크립_책갈피_폼_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove
        If 눌림 = 0 Then
            If Me.Width - e.X < 8 And Me.Height - e.Y < 8 Then
                Me.Cursor = Cursors.SizeNWSE
            ElseIf Me.Width - e.X < 8 And e.Y > 28 Then
                Me.Cursor = Cursors.SizeWE
            ElseIf Me.Height - e.Y < 8 Then
                Me.Cursor = Cursors.SizeNS
            Else
                Me.Cursor = Cursors.Arrow
            End If
        End If

        If 눌림 = 1 Then 'when press the title bar
            ' Shift by how far the cursor left the press point; the point stays fixed because the
            ' form moves with it.
            Me.Location = New System.Drawing.Point(Me.Location.X + (e.X - 폼이동좌표.X), Me.Location.Y + (e.Y - 폼이동좌표.Y))
        ElseIf 눌림 = 2 Then 'when press the right-bottom bar
            ' New size is the cursor plus the stored distance to the edge. Pressing at X 150 on a
            ' 157-wide form stores 7, and dragging to X 200 gives 207. MinimumSize and MaximumSize
            ' still clamp it.
            Me.Size = New System.Drawing.Point((e.X + 폼이동좌표.Width), (e.Y + 폼이동좌표.Height))
            Me.Refresh()
        ElseIf 눌림 = 3 Then 'when press the right bar
            Me.Size = New System.Drawing.Point((e.X + 폼이동좌표.Width), Me.Size.Height)
            Me.Refresh()
        ElseIf 눌림 = 4 Then 'when press the bottom bar
            Me.Size = New System.Drawing.Point(Me.Size.Width, (e.Y + 폼이동좌표.Height))
            Me.Refresh()
        End If
    End Sub

    Private Sub 스크립_책갈피_폼_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseUp
        눌림 = 0
        Me.Cursor = Cursors.Arrow
        폼이동좌표 = New Rectangle(0, 0, 0, 0)
        Me.Refresh()
    End Sub

    ''' <summary>
    ''' The 8-pixel edge zones must match the ones in MouseMove. The right edge counts only below y
    ''' 28, so the title-bar buttons are not resize handles. The rectangle stores the press point
    ''' and its distance to the right and bottom edges.
    ''' </summary>
    Private Sub 스크립_책갈피_폼_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseDown
        If Me.Width - e.X < 8 And Me.Height - e.Y < 8 Then
            눌림 = 2
            Me.Cursor = Cursors.SizeNWSE
        ElseIf Me.Width - e.X < 8 And e.Y > 28 Then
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

    Private Sub 스크립_책갈피_폼_MouseWheel(sender As Object, e As MouseEventArgs) Handles Me.MouseWheel
        Try
            ' One wheel notch is usually a Delta of 120, so it scrolls 30 pixels, one tile row.
            Dim pos As Integer = 스크롤바_수직_컨트롤.Value - e.Delta / 4
            If 0 > (pos) Then pos = 0
            ' A user can only reach Maximum - LargeChange + 1 on a scroll bar.
            If (pos) > 스크롤바_수직_컨트롤.Maximum - 스크롤바_수직_컨트롤.LargeChange Then
                pos = 스크롤바_수직_컨트롤.Maximum - 스크롤바_수직_컨트롤.LargeChange + 1
            End If
            스크롤바_수직_컨트롤.Value = pos
        Catch x As Exception

        End Try
    End Sub

    Private Sub 스크립_책갈피_폼_Resize(sender As Object, e As EventArgs) Handles MyBase.Resize
        셋_리사이즈()

    End Sub

    Private Sub 책갈피_창닫기_버튼_Click(sender As Object, e As EventArgs) Handles 책갈피_창닫기_버튼.Click
        Me.Hide()
    End Sub

    Private Sub 책갈피_도움말_버튼_Click(sender As Object, e As EventArgs) Handles 책갈피_도움말_버튼.Click

    End Sub

    Private Sub 스크롤바_수직_컨트롤_ValueChanged(sender As Object, e As EventArgs) Handles 스크롤바_수직_컨트롤.ValueChanged
        픽쳐박스.Refresh()
    End Sub

    Sub 셋_리사이즈()
        Dim 갯수 As Integer = 책갈피리스트.Count
        책갈피영역.Clear()
        선택서브 = -1
        If 갯수 = 0 Then
            픽쳐박스.Refresh()
            Exit Sub
        End If
        Try
            ' Tiles are 30 pixels apart. With 20 tiles and a 356-high box, 600 - 356 = 244,
            ' Maximum becomes 349, and the top value is 250.
            Dim pos = 갯수 * 30 - 픽쳐박스.Height
            If 0 > (pos) Then pos = 0
            스크롤바_수직_컨트롤.Maximum = pos + 스크롤바_수직_컨트롤.LargeChange + 5
        Catch x As Exception

        End Try
        Try
            ' Tile i matches 책갈피리스트(i) by index.
            For i = 0 To 갯수 - 1
                책갈피영역.Add(New Rectangle(8, i * 30 + 5, 픽쳐박스.Width - 15, 24))
            Next
        Catch x As Exception

        End Try
        픽쳐박스.Refresh()
    End Sub

    Sub 셋_책갈피리스트()
        Dim 갯수 As Integer = C_스크립.스크립트리.Nodes.Count
        책갈피리스트.Clear()
        선택서브 = -1
        If 갯수 = 0 Then Exit Sub
        겟_책갈피리스트(C_스크립.스크립트리)
    End Sub

    Private Sub 겟_책갈피리스트(노드 As C_TREENode)
        ' Val gives 0 for empty or non-numeric text. The walk visits a node before its children,
        ' so tiles follow tree order.
        If Val(노드.BOOKMARK) <> 0 Then 책갈피리스트.Add(노드)
        If 노드.Nodes.Count <> 0 Then
            For i = 0 To 노드.Nodes.Count - 1
                겟_책갈피리스트(노드.Nodes(i))
            Next
        End If
    End Sub

    Private Sub 픽쳐박스_MouseDoubleClick(sender As Object, e As MouseEventArgs) Handles 픽쳐박스.MouseDoubleClick
        For i = 0 To 책갈피영역.Count - 1
            ' Add the scroll offset to turn view coordinates into tile coordinates; Paint
            ' subtracts it.
            If 책갈피영역(i).Contains(e.X, e.Y + 스크롤바_수직_컨트롤.Value) Then
                C_현재작업노드 = 책갈피리스트(i)
                선택서브 = i
                C_스크립_메인_폼.셋_노드선택()
                픽쳐박스.Refresh()
                Exit For
            End If
        Next
    End Sub

    Private Sub 픽쳐박스_MouseUp(sender As Object, e As MouseEventArgs) Handles 픽쳐박스.MouseUp
        For i = 0 To 책갈피영역.Count - 1
            If 책갈피영역(i).Contains(e.X, e.Y + 스크롤바_수직_컨트롤.Value) Then
                선택서브 = i
                Exit For
            End If
        Next
        픽쳐박스.Refresh()
    End Sub

    Private Sub 픽쳐박스_Paint(sender As Object, e As PaintEventArgs) Handles 픽쳐박스.Paint
        Try
            Dim 색 As Color
            Dim 폰트 As New Font("돋움", 8)
            Dim 글자폰트 As New Font("돋움", 9.0!)
            Dim 문자열형식 As StringFormat
            Dim 트리버 As C_TREENode
            문자열형식 = New StringFormat()
            For i = 0 To 책갈피영역.Count - 1
                트리버 = New C_TREENode
                트리버 = 책갈피리스트(i)
                e.Graphics.FillRectangle(Brushes.AliceBlue, 책갈피영역(i).X, 책갈피영역(i).Y - 스크롤바_수직_컨트롤.Value, 책갈피영역(i).Width, 책갈피영역(i).Height)
                If 선택서브 = i Then
                    e.Graphics.DrawRectangle(Pens.Red, 책갈피영역(i).X, 책갈피영역(i).Y - 스크롤바_수직_컨트롤.Value, 책갈피영역(i).Width, 책갈피영역(i).Height)
                Else
                    e.Graphics.DrawRectangle(Pens.Blue, 책갈피영역(i).X, 책갈피영역(i).Y - 스크롤바_수직_컨트롤.Value, 책갈피영역(i).Width, 책갈피영역(i).Height)
                End If
                e.Graphics.DrawString(트리버.Text, 글자폰트, Brushes.Black, New Rectangle(책갈피영역(i).X + 16, 책갈피영역(i).Y - 스크롤바_수직_컨트롤.Value + 6, 책갈피영역(i).Width - 5, 12))
                Dim 숫자 As String = "B"
                색 = Color.SlateGray
                Using 붓 As New SolidBrush(색)
                    e.Graphics.FillRectangle(붓, New Rectangle(책갈피영역(i).X, 책갈피영역(i).Y - 스크롤바_수직_컨트롤.Value, 12, 12))
                End Using
                e.Graphics.DrawString(숫자.ToString, 폰트, Brushes.White, New Rectangle(책갈피영역(i).X, 책갈피영역(i).Y - 스크롤바_수직_컨트롤.Value, 12, 12), 문자열형식)
            Next
            폰트.Dispose()
            글자폰트.Dispose()
            문자열형식.Dispose()
        Catch x As Exception

        End Try
    End Sub

End Class
