Imports System.Drawing
Imports System.Drawing.Drawing2D
Imports System.Drawing.Imaging
Imports AForge
Imports AForge.Imaging
Imports AForge.Imaging.Filters
Imports System.Drawing.Text
Imports System.Data.OleDb

Public Class 스크립_서브목록_폼

    Public Sub 셋_뉴폼_로드()
        셋_리사이즈()
    End Sub

    Private Sub 스크립_서브목록_폼_Load(sender As System.Object, e As System.EventArgs) Handles Me.Load

    End Sub

    Private Sub 스크립_서브목록_폼_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Cancelling the close and hiding keeps this form instance alive, so it can be shown again
        ' later without being rebuilt.
        e.Cancel = True
        Me.Hide()
    End Sub

    ''' <summary>
    ''' X and Y hold the press point. Width and Height hold the distance from that point to the
    ''' right and bottom edges.
    ''' </summary>
    Private 폼이동좌표 As New Rectangle
    ''' <summary>
    ''' 0 means no button is held, 1 means moving, 2 means corner resize, 3 means width-only resize
    ''' and 4 means height-only resize.
    ''' </summary>
    Private 눌림 As Integer
    Private Sub 스크립_서브목록_폼_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove
        If 눌림 = 0 Then
            ' The grip is 8 pixels wide. The e.Y > 28 test keeps the right-edge grip below the
            ' title bar buttons.
            If (Me.Width - e.X < 8) And (Me.Height - e.Y < 8) Then
                Me.Cursor = Cursors.SizeNWSE
            ElseIf Me.Width - e.X < 8 And e.Y > 28 Then
                Me.Cursor = Cursors.SizeWE
            ElseIf Me.Height - e.Y < 8 Then
                Me.Cursor = Cursors.SizeNS
            Else
                Me.Cursor = Cursors.Arrow
            End If
        End If

        If 눌림 = 1 Then
            Me.Location = New System.Drawing.Point(Me.Location.X + (e.X - 폼이동좌표.X), Me.Location.Y + (e.Y - 폼이동좌표.Y))
        ElseIf 눌림 = 2 Then
            ' The new size is the mouse position plus the stored distance to the edge. For
            ' example, pressing at (150, 390) on a 157x394 form stores (7, 4), so dragging to
            ' (200, 400) gives 207x404. MinimumSize and MaximumSize still clamp the result.
            Me.Size = New System.Drawing.Point(e.X + 폼이동좌표.Width, e.Y + 폼이동좌표.Height)
            Me.Refresh()
        ElseIf 눌림 = 3 Then
            Me.Size = New System.Drawing.Point(e.X + 폼이동좌표.Width, Me.Size.Height)
            Me.Refresh()
        ElseIf 눌림 = 4 Then
            Me.Size = New System.Drawing.Point(Me.Size.Width, e.Y + 폼이동좌표.Height)
            Me.Refresh()
        End If
    End Sub

    Private Sub 스크립_서브목록_폼_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseUp
        눌림 = 0
        Me.Cursor = Cursors.Arrow
        폼이동좌표 = New Rectangle(0, 0, 0, 0)
        Me.Refresh()
    End Sub

    Private Sub 스크립_서브목록_폼_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseDown
        If (Me.Width - e.X < 8) And (Me.Height - e.Y < 8) Then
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

    Private Sub 스크립메인_폼_MouseWheel(ByVal sender As Object, ByVal e As MouseEventArgs) Handles Me.MouseWheel

        Try
            ' A wheel notch of 120 moves 30 pixels, which is exactly one box row.
            Dim y As Integer = 스크롤바_수직_컨트롤.Value - (e.Delta / 4)
            If y < 0 Then y = 0
            ' Maximum - LargeChange + 1 is the highest value the scrollbar itself can reach.
            If y > 스크롤바_수직_컨트롤.Maximum - 스크롤바_수직_컨트롤.LargeChange Then
                y = 스크롤바_수직_컨트롤.Maximum - 스크롤바_수직_컨트롤.LargeChange + 1
            End If
            스크롤바_수직_컨트롤.Value = y
        Catch ex As Exception

        End Try
    End Sub

    Private Sub 스크립_서브목록_폼_Resize(sender As Object, e As System.EventArgs) Handles Me.Resize
        셋_리사이즈()
    End Sub

    Private Sub 서브목록_창닫기_버튼_Click(sender As System.Object, e As System.EventArgs) Handles 서브목록_창닫기_버튼.Click
        Me.Hide()
    End Sub

    Private Sub 서브목록_도움말_버튼_Click(sender As System.Object, e As System.EventArgs) Handles 서브목록_도움말_버튼.Click
        Try
            If C_스크립_도움말_폼.Visible = False Then
                C_스크립_도움말_폼.Show(기본메인_폼)
            End If
        Catch ex As Exception

        End Try
        C_스크립_도움말_폼.셋_뉴폼로드(35)

    End Sub

    Private Sub 스크롤바_수직_컨트롤_ValueChanged(sender As System.Object, e As System.EventArgs) Handles 스크롤바_수직_컨트롤.ValueChanged
        픽쳐박스.Refresh()
    End Sub

    Private 서브리스트 As New List(Of Rectangle)
    Private 선택서브 As Integer = -1
    Public Sub 셋_리사이즈()
        Dim 서브수 As Integer = C_스크립.스크립트리.Nodes.Count
        서브리스트.Clear()
        선택서브 = -1
        If 서브수 <> 0 Then
            Try
                ' Each sub takes 30 pixels, and m is the part that does not fit. For example, 20
                ' subs is 600 pixels, so with a 356-pixel box m is 244, Maximum is 349 and the
                ' highest value is 250.
                Dim m As Integer = (서브수 * 30) - 픽쳐박스.Height
                If m < 0 Then m = 0
                스크롤바_수직_컨트롤.Maximum = m + 스크롤바_수직_컨트롤.LargeChange + 5
            Catch ex As Exception

            End Try


            Try
                For i As Integer = 0 To 서브수 - 1
                    서브리스트.Add(New Rectangle(8, (i * 30) + 5, 픽쳐박스.Width - 15, 24))
                Next
            Catch ex As Exception
            End Try

            픽쳐박스.Refresh()
        End If

    End Sub

    Private Sub 픽쳐박스_MouseDoubleClick(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles 픽쳐박스.MouseDoubleClick
        For i As Integer = 0 To 서브리스트.Count() - 1
            ' The boxes are stored unscrolled, so the scroll value is added to map the click into
            ' list coordinates.
            If 서브리스트(i).Contains(e.X, e.Y + 스크롤바_수직_컨트롤.Value) Then
                선택서브 = i

                C_스크립_메인_폼.셋_서브선택(선택서브, Val(뷰타입_버튼.Tag))
                픽쳐박스.Refresh()
                Exit Sub
            End If
        Next
    End Sub

    Private Sub 픽쳐박스_MouseUp(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles 픽쳐박스.MouseUp

        For i As Integer = 0 To 서브리스트.Count() - 1
            If 서브리스트(i).Contains(e.X, e.Y + 스크롤바_수직_컨트롤.Value) Then
                선택서브 = i
                Exit For
            End If
        Next
        픽쳐박스.Refresh()
    End Sub

    Private Sub 픽쳐박스_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles 픽쳐박스.Paint

        Try
            Using fontt As New Font("돋움", 8), 폰트9 As New Font("돋움", 9), stringformat As New StringFormat
            Dim 색 As Color
            For i As Integer = 0 To 서브리스트.Count() - 1
                ' 서브리스트 is built from the node count, so 셋_리사이즈 must run again whenever the tree's
                ' nodes change.
                Dim 노드 As New C_TREENode
                노드 = C_스크립.스크립트리.Nodes(i)
                e.Graphics.FillRectangle(Brushes.AliceBlue, 서브리스트(i).X, 서브리스트(i).Y - 스크롤바_수직_컨트롤.Value, 서브리스트(i).Width, 서브리스트(i).Height)
                If 선택서브 = i Then
                    e.Graphics.DrawRectangle(Pens.Red, 서브리스트(i).X, 서브리스트(i).Y - 스크롤바_수직_컨트롤.Value, 서브리스트(i).Width, 서브리스트(i).Height)
                Else
                    e.Graphics.DrawRectangle(Pens.Blue, 서브리스트(i).X, 서브리스트(i).Y - 스크롤바_수직_컨트롤.Value, 서브리스트(i).Width, 서브리스트(i).Height)
                End If
                e.Graphics.DrawString(노드.Text, 폰트9, Brushes.Black, New Rectangle(서브리스트(i).X + 16, 서브리스트(i).Y - 스크롤바_수직_컨트롤.Value + 6, 서브리스트(i).Width - 5, 12))
                Dim 종류 As String = ""
                ' Any kind not listed here is drawn as N in slate gray.
                If 노드.VAL1 = "스킬서브" Then
                    종류 = "S"
                    색 = Color.DarkRed
                ElseIf 노드.VAL1 = "부팅서브" Then
                    종류 = "B"
                    색 = Color.DarkRed
                ElseIf 노드.VAL1 = "앱체크서브" Then
                    종류 = "X"
                    색 = Color.DarkRed
                ElseIf 노드.VAL1 = "함수서브" Then
                    종류 = "F"
                    색 = Color.DarkRed
                Else
                    종류 = "N"
                    색 = Color.SlateGray
                End If
                Using 브러시 As New SolidBrush(색)
                    e.Graphics.FillRectangle(브러시, New Rectangle(서브리스트(i).X, 서브리스트(i).Y - 스크롤바_수직_컨트롤.Value, 12, 12))
                End Using
                e.Graphics.DrawString(종류, fontt, Brushes.White, New Rectangle(서브리스트(i).X, 서브리스트(i).Y - 스크롤바_수직_컨트롤.Value, 12, 12), stringformat)

            Next
            End Using
        Catch ex As Exception

        End Try

    End Sub

    Private Sub 뷰타입_버튼_Click(sender As Object, e As System.EventArgs) Handles 뷰타입_버튼.Click
        ' When the tag goes back to "0", the ErrorImage is shown as the image. The tag is passed
        ' to 셋_서브선택 through Val.
        If 뷰타입_버튼.Tag = "1" Then
            뷰타입_버튼.Tag = "0"
            뷰타입_버튼.Image = CType(뷰타입_버튼.ErrorImage, System.Drawing.Image)
        Else
            뷰타입_버튼.Tag = "1"
            뷰타입_버튼.Image = Nothing
        End If

    End Sub

End Class
