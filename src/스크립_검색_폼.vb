Public Class 스크립_검색_폼

    Private Sub 스크립_검색_폼_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Const 검색X As Integer = 8
    Private Const 검색Y As Integer = 5
    Private Const 영역콘트롤높이 As Integer = 24

    ''' <summary>
    ''' X and Y hold the press point. Width and Height hold its distance to the right and bottom
    ''' edges.
    ''' </summary>
    Private 폼이동좌표 As Rectangle
    ''' <summary>
    ''' 0 is idle, 1 is moving, 2 is corner resize, 3 is width only and 4 is height only.
    ''' </summary>
    Private 눌림 As Integer

    Private 검색리스트 As New List(Of C_TREENode)
    Private 검색영역 As New List(Of Rectangle)
    Private 선택서브 As Integer = -1

    Public Sub 셋_뉴폼_로드()
        셋_검색리스트()
        셋_리사이즈()

    End Sub

    Private Sub 스크립_검색_폼_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Cancelling keeps the form and its results for the next Show, since closing a modeless
        ' form disposes it.
        If e.CloseReason = CloseReason.UserClosing Then
            e.Cancel = True
            Me.Hide()
        End If

    End Sub

    Private Sub 스크립_검색_폼_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove
        ' The cursor shape is only updated while no drag is in progress.
        If 눌림 = 0 Then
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
            Me.Location = New Point(Me.Location.X + (e.X - 폼이동좌표.X), Me.Location.Y + (e.Y - 폼이동좌표.Y))
        ElseIf 눌림 = 2 Then
            ' Keeping the press-to-edge distance fixed stops the edge jumping to the cursor. For
            ' example, pressing at x=189 on a 192-wide form stores 3, and dragging to x=250 gives
            ' width 253. MinimumSize and MaximumSize still clamp the result.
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

    Private Sub 스크립_검색_폼_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseUp
        눌림 = 0
        Me.Cursor = Cursors.Arrow
        폼이동좌표 = New Rectangle(0, 0, 0, 0)
        Me.Refresh()

    End Sub

    Private Sub 스크립_검색_폼_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseDown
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

    Private Sub 스크립_검색_폼_MouseWheel(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseWheel
        Try
            ' One wheel notch (Delta 120) moves 30 pixels, the same as the row pitch, so each
            ' notch scrolls one row.
            Dim value As Integer = 스크롤바_수직_컨트롤.Value - (e.Delta / 4)
            If value < 0 Then value = 0
            ' Maximum - LargeChange + 1 is the highest Value a user can reach with the scroll bar
            ' itself, so the wheel stops where dragging does.
            If value > 스크롤바_수직_컨트롤.Maximum - 스크롤바_수직_컨트롤.LargeChange Then value = 스크롤바_수직_컨트롤.Maximum - 스크롤바_수직_컨트롤.LargeChange + 1
            스크롤바_수직_컨트롤.Value = value
        Catch ex As Exception

        End Try

    End Sub

    Private Sub 스크립_검색_폼_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
        셋_리사이즈()
    End Sub

    Private Sub 검색_창닫기_버튼_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 검색_창닫기_버튼.Click
        Me.Hide()
    End Sub

    Private Sub 스크롤바_수직_컨트롤_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 스크롤바_수직_컨트롤.ValueChanged
        픽쳐박스.Refresh()
    End Sub

    Public Sub 셋_리사이즈()
        Dim 리스트숫자 As Integer = 검색리스트.Count

        검색영역.Clear()
        선택서브 = -1
        If 리스트숫자 = 0 Then
            픽쳐박스.Refresh()
            Exit Sub
        End If

        Try
            ' Rows sit 30 pixels apart, so this is the content height beyond the visible area. For
            ' example, 20 matches in a 303-pixel box give 297, then Maximum 402 and a reachable
            ' top of 303, leaving a few spare pixels under the last row.
            Dim 서브높이 As Integer = 리스트숫자 * 30 - 픽쳐박스.Height
            If 서브높이 < 0 Then 서브높이 = 0
            스크롤바_수직_컨트롤.Maximum = 서브높이 + 스크롤바_수직_컨트롤.LargeChange + 5
        Catch ex As Exception
        End Try


        Try
            ' Rectangles are in content coordinates: painting subtracts the scroll value and hit
            ' tests add it. Row i starts at y = i*30+5 and is 24 tall, leaving a 6-pixel gap
            ' between rows.
            For i As Integer = 0 To 리스트숫자 - 1
                검색영역.Add(New Rectangle(검색X, i * 30 + 검색Y, 픽쳐박스.Width - 15, 영역콘트롤높이))
            Next
        Catch ex As Exception

        End Try

        픽쳐박스.Refresh()

    End Sub

    Public Sub 검색엔터()
        ' Blank input keeps the previous results but still rebuilds the rows and clears the
        ' highlight.
        If Trim(찾기_라벨.Text) <> "" Then
            셋_검색리스트()
        End If
        셋_리사이즈()

    End Sub

    Public Sub 셋_외부검색(ByVal 문자 As String)
        ' Blank text is ignored and leaves the search box and results unchanged.
        If Trim(문자) <> "" Then
            찾기_라벨.Text = 문자
            셋_검색리스트()
            셋_리사이즈()
            셋_검색리스트()
            셋_리사이즈()
        End If
    End Sub

    ''' <summary>
    ''' Clears 검색리스트 without rebuilding 검색영역. 셋_리사이즈 must follow, because painting and hit tests
    ''' index both lists with the same i.
    ''' </summary>
    Public Sub 셋_검색리스트()
        Dim 트리뷰숫자 As Integer = C_스크립.스크립트리.Nodes.Count

        검색리스트.Clear()
        선택서브 = -1
        ' The tree object itself is tested as a node too, but only when it has children.
        If 트리뷰숫자 = 0 Then Exit Sub
        겟_검색리스트(C_스크립.스크립트리)

    End Sub

    Private Sub 겟_검색리스트(ByVal 노드 As C_TREENode)
        ' CompareMethod.Text makes the match case-insensitive. The walk visits a parent before its
        ' children, so results follow tree order.
        If InStr(노드.Text, Trim(찾기_라벨.Text), CompareMethod.Text) > 0 Then
            검색리스트.Add(노드)
        End If
        If 노드.Nodes.Count <> 0 Then
            For i As Integer = 0 To 노드.Nodes.Count - 1
                겟_검색리스트(노드.Nodes(i))
            Next
        End If

    End Sub

    Private Sub 픽쳐박스_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles 픽쳐박스.MouseDoubleClick
        Dim index As Integer
        For index = 0 To 검색영역.Count - 1
            Try
                ' Adds the scroll offset to map the click into content coordinates.
                If 검색영역(index).Contains(e.X, e.Y + 스크롤바_수직_컨트롤.Value) Then
                    C_현재작업노드 = 검색리스트(index)
                    선택서브 = index
                    C_스크립_메인_폼.셋_노드선택()
                    픽쳐박스.Refresh()
                    Exit For
                End If
            Catch ex As Exception
            End Try
        Next

    End Sub

    ''' <summary>
    ''' A single click only highlights a row. Double-click is what selects it in the main editor.
    ''' </summary>
    Private Sub 픽쳐박스_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles 픽쳐박스.MouseUp
        Dim index As Integer
        For index = 0 To 검색영역.Count - 1
            If 검색영역(index).Contains(e.X, e.Y + 스크롤바_수직_컨트롤.Value) Then
                선택서브 = index
                Exit For
            End If
        Next
        픽쳐박스.Refresh()

    End Sub

    Private Sub 픽쳐박스_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles 픽쳐박스.Paint
        Dim 색 As Color

        Try
            Using 타입폰트 As New Font("돋움", 8), 타입포맷 As New StringFormat, 이름폰트 As New Font("돋움", 9)
            Dim i As Integer
            For i = 0 To 검색영역.Count - 1
                Dim TreeData As New C_TREENode
                TreeData = 검색리스트(i)

                e.Graphics.FillRectangle(Brushes.AliceBlue, 검색영역(i).X, 검색영역(i).Y - 스크롤바_수직_컨트롤.Value, 검색영역(i).Width, 검색영역(i).Height)
                e.Graphics.DrawString(TreeData.Text, 이름폰트, Brushes.Black, New Rectangle(검색영역(i).X + 18, 검색영역(i).Y - 스크롤바_수직_컨트롤.Value + 6, 검색영역(i).Width - 5, 12))

                ' 색 is declared outside the loop, so a TYPE that matches no branch below is
                ' painted with the previous row's colour.
                Dim 인식자 As String = Mid(TreeData.TYPE, 1, 1)
                If TreeData.TYPE = 타입리스트(0) Then
                    ' The VAL1 checks run in sequence, and the later ones override the colour set
                    ' here.
                    If TreeData.VAL1 = "함수서브" Then
                        인식자 = "함"
                        색 = Color.DarkRed
                    Else
                        색 = Color.LightSlateGray
                    End If

                    If TreeData.VAL1 = "스킬서브" Then
                        인식자 = "스"
                        색 = Color.Red
                    End If

                    If TreeData.VAL1 = "부팅서브" Then
                        인식자 = "부"
                        색 = Color.Red
                    End If

                    If TreeData.VAL1 = "앱체크서브" Then
                        인식자 = "팅"
                        색 = Color.Red
                    End If
                ElseIf TreeData.TYPE = 타입리스트(1) Or TreeData.TYPE = 타입리스트(2) Or TreeData.TYPE = 타입리스트(3) Then
                    색 = Color.DarkGreen

                ElseIf TreeData.TYPE = 타입리스트(4) Then
                    색 = Color.Blue
                ElseIf TreeData.TYPE = 타입리스트(5) Then
                    색 = Color.DarkBlue
                ElseIf TreeData.TYPE = 타입리스트(6) Then
                    색 = Color.DarkGoldenrod
                ElseIf TreeData.TYPE = 타입리스트(7) Or TreeData.TYPE = 타입리스트(8) Then
                    색 = Color.HotPink
                ElseIf TreeData.TYPE = 타입리스트(9) Then
                    색 = Color.Red
                ElseIf TreeData.TYPE = 타입리스트(10) Then
                    색 = Color.Blue
                ElseIf TreeData.TYPE = 타입리스트(11) Then
                    색 = Color.Blue
                ElseIf TreeData.TYPE = 타입리스트(12) Then
                    색 = Color.HotPink
                    인식자 = "타"
                ElseIf TreeData.TYPE = 타입리스트(13) Then
                    색 = Color.DarkGoldenrod
                ElseIf TreeData.TYPE = 타입리스트(14) Then
                    색 = Color.DarkRed
                ElseIf TreeData.TYPE = 타입리스트(15) Then
                    색 = Color.DarkGoldenrod
                ElseIf TreeData.TYPE = 타입리스트(16) Then
                    색 = Color.DarkGreen
                    인식자 = "K"
                ElseIf TreeData.TYPE = 타입리스트(17) Then
                    색 = Color.DarkGreen
                ElseIf TreeData.TYPE = 타입리스트(18) Then
                    색 = Color.Blue
                    인식자 = "캡"
                ElseIf TreeData.TYPE = 타입리스트(19) Then
                    색 = Color.DarkGoldenrod
                    인식자 = "복"
                ElseIf TreeData.TYPE = 타입리스트(20) Then
                    색 = Color.DarkBlue
                    인식자 = "멀"
                ElseIf TreeData.TYPE = 타입리스트(21) Then
                    색 = Color.HotPink
                ElseIf TreeData.TYPE = 타입리스트(22) Then
                    색 = Color.DarkGoldenrod
                    인식자 = "O"
                ElseIf TreeData.TYPE = 타입리스트(23) Then
                    색 = Color.DarkGoldenrod
                    인식자 = "XY"
                ElseIf TreeData.TYPE = 타입리스트(24) Then
                    색 = Color.DarkGoldenrod
                    인식자 = "연산"
                ElseIf TreeData.TYPE = 타입리스트(25) Then
                    색 = Color.DarkRed
                    인식자 = "제어"
                End If
                ' The badge is 15 pixels wide, which is why the name text starts at X+18.
                Using 배지브러시 As New SolidBrush(색)
                    e.Graphics.FillRectangle(배지브러시, New Rectangle(검색영역(i).X, 검색영역(i).Y - 스크롤바_수직_컨트롤.Value, 15, 영역콘트롤높이))
                End Using
                e.Graphics.DrawString(인식자, 타입폰트, Brushes.White, New Rectangle(검색영역(i).X, 검색영역(i).Y - 스크롤바_수직_컨트롤.Value + 7, 14, 12), 타입포맷)
                If 선택서브 = i Then
                    e.Graphics.DrawRectangle(Pens.Red, 검색영역(i).X, 검색영역(i).Y - 스크롤바_수직_컨트롤.Value, 검색영역(i).Width, 검색영역(i).Height)
                Else
                    e.Graphics.DrawRectangle(Pens.Blue, 검색영역(i).X, 검색영역(i).Y - 스크롤바_수직_컨트롤.Value, 검색영역(i).Width, 검색영역(i).Height)
                End If
            Next
            End Using
        Catch ex As Exception
        End Try
    End Sub

    Private Sub 찾기_라벨_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 찾기_라벨.TextChanged

    End Sub

    Private Sub 찾기_라벨_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles 찾기_라벨.KeyUp
        If e.KeyCode = Keys.Enter Then
            검색엔터()
        End If
    End Sub

    Private Sub 찾기_버튼_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 찾기_버튼.Click
        검색엔터()
    End Sub

    Private Sub 픽쳐박스_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 픽쳐박스.Click

    End Sub
End Class
