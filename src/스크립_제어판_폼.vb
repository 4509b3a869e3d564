Imports AForge
Imports AForge.Imaging
Imports AForge.Imaging.Filters
Imports tessnet2
''' <summary>
''' Edits the script's option widgets on a 20 by 10 grid across twelve tabs. 컨트롤변수(0) is a scratch
''' widget used for editing, and real widgets start at index 1, which is why every loop here begins
''' at 1.
''' </summary>
Public Class 스크립_제어판_폼

    ''' <summary>
    ''' 0 is no drag, 1 moves the form, 2 resizes from the corner, 3 changes width only, and 4
    ''' changes height only.
    ''' </summary>
    Private 눌림 As Integer
    ''' <summary>
    ''' 5 means pressed without a drag yet, 6 means dragging a widget, and 0 means idle.
    ''' </summary>
    Private 눌림2 As Integer
    ''' <summary>
    ''' For a form drag, X and Y are the press point and Width and Height the distance to the right
    ''' and bottom edges. Panel presses reuse X and Y.
    ''' </summary>
    Private 폼이동좌표 As Rectangle
    Private 영역(200) As Rectangle
    Private V_선택패널번호 As Integer
    Private V_선택컨트롤번호 As Integer
    Private V_이전컨트롤번호 As Integer
    Private 선택_컨트롤 As 옵션_컨트롤
    Private 선택탭 As Integer = 0
    ''' <summary>
    ''' This stays 0 until the add button is clicked, after which an empty-cell click opens the
    ''' scratch widget for a new entry.
    ''' </summary>
    Private 신규여부 As Integer = 0
    Private 밑줄_영역(12, 10) As Rectangle
    Private 자동크기 As Boolean = False
    ''' <summary>
    ''' Index 1 is the snapped drop outline (-1 when none) and index 2 the outline last painted.
    ''' </summary>
    Private 이동중영역(3) As Rectangle
    Private C_클립보드컨트롤 As New 옵션_컨트롤
    ''' <summary>
    ''' This is the index of the widget to remove on the next paste, with 0 meaning none.
    ''' </summary>
    Private 잘라내기 As Integer = 0
    Private 잘라내기_컨트롤 As 옵션_컨트롤


    Public Sub 셋_뉴_폼체인지(Optional ByVal 탭 As Integer = 0)
        Me.컨트롤_패널.Visible = False
        Try
            ' The collection shrinks with each removal, so index 0 always hits an existing child.
            For ii = 0 To Me.컨트롤_패널.Controls.Count - 1
                Me.컨트롤_패널.Controls.RemoveAt(0)
            Next
        Catch ex As Exception

        End Try
        신규여부 = 0
        Me.S_컨트롤_적용_버튼.Enabled = False
        Me.컨트롤_추가_버튼.Visible = False
        V_선택컨트롤번호 = 0
        Try
            ' 선택탭 is set inside 탭_체인지, and the loop below filters widgets by it, so this call has
            ' to come first.
            Call 탭_체인지(탭)
        Catch ex As Exception

        End Try
        Try
            ' The scratch widget sits hidden on the panel so 클릭 and 빈클릭 can show it over a cell.
            Me.컨트롤_패널.Controls.Add(C_스크립.컨트롤변수(0))
            C_스크립.컨트롤변수(0).Visible = False
            선택_컨트롤 = C_스크립.컨트롤변수(0)
        Catch ex As Exception

        End Try
        If C_스크립.컨트롤변수.Count > 1 Then
            For i = 1 To C_스크립.컨트롤변수.Count - 1
                If C_스크립.컨트롤변수(i).탭 = 선택탭 Then
                    Me.컨트롤_패널.Controls.Add(C_스크립.컨트롤변수(i))
                    셋_위치조절(C_스크립.컨트롤변수(i))
                    C_스크립.컨트롤변수(i).셋_오픈컨트롤_셋팅()
                    C_스크립.컨트롤변수(i).활성화 = False
                    C_스크립.컨트롤변수(i).Enabled = False
                    C_스크립.컨트롤변수(i).Visible = True
                End If
            Next
        End If
        Me.컨트롤_패널.Visible = True

    End Sub
    Public Sub 셋_뉴_폼_변수값로딩()
        Dim i As Integer

        If C_스크립.컨트롤변수.Count > 1 Then
            For i = 1 To C_스크립.컨트롤변수.Count - 1
                ' Combo lists are filled before SelectedItem is set, since an item missing from
                ' the list cannot be selected.
                If C_스크립.컨트롤변수(i).타입 = 1 Then
                    Call 셋_리스트목록_하위콤보설정_루틴(C_스크립.컨트롤변수(i), C_스크립.컨트롤변수(i).연동변수)
                End If
                Try

                    ' A check default of "1" means checked and anything else unchecked. Each
                    ' widget has its own Try so one failure does not stop the rest.
                    If C_스크립.컨트롤변수(i).타입 = 0 Then C_스크립.컨트롤변수(i).체크_컨트롤.Checked = IIf(C_스크립.컨트롤변수(i).기본값 = "1", True, False)
                    If C_스크립.컨트롤변수(i).타입 = 1 Then C_스크립.컨트롤변수(i).콤보_컨트롤.SelectedItem = C_스크립.컨트롤변수(i).기본값
                    If C_스크립.컨트롤변수(i).타입 = 2 Then C_스크립.컨트롤변수(i).텍스트_컨트롤.Text = C_스크립.컨트롤변수(i).기본값
                    If C_스크립.컨트롤변수(i).타입 = 3 Then C_스크립.컨트롤변수(i).값_컨트롤.Text = C_스크립.컨트롤변수(i).기본값
                    If C_스크립.컨트롤변수(i).타입 = 5 Then C_스크립.컨트롤변수(i).기본값 = ""
                    Call 설정_옵션_기본값_계산(C_스크립.컨트롤변수(i))
                Catch ex As Exception

                End Try

            Next
        End If

    End Sub

    Public Sub 셋_뉴_폼로드(Optional ByVal 탭 As Integer = 0)
        Dim i As Integer
        Dim tmpw As Integer = 0

        If C_스크립.컨트롤변수.Count > 1 Then
            For i = 1 To C_스크립.컨트롤변수.Count - 1
                If tmpw < C_스크립.컨트롤변수(i).위치.X + C_스크립.컨트롤변수(i).위치.Width Then
                    tmpw = C_스크립.컨트롤변수(i).위치.X + C_스크립.컨트롤변수(i).위치.Width
                End If
            Next
        End If
        ' The form's MinimumSize and MaximumSize clamp the result to 459 to 800. A rightmost
        ' widget edge at 330 gives 399, which is raised to 459.
        Me.Width = Math.Min(Math.Max(tmpw + 69, MinimumSize.Width), MaximumSize.Width)

        Me.Refresh()
        셋_뉴_폼_변수값로딩()
        셋_뉴_폼체인지(탭)
    End Sub
    Public Sub 셋_위치조절(ByVal 컨트롤 As 옵션_컨트롤)
        Try
            컨트롤.Left = 컨트롤.위치.X
            컨트롤.Top = 컨트롤.위치.Y
        Catch ex As Exception

        End Try
    End Sub

    Private Sub 제어판_폼_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' Closing is cancelled and the form hidden, so the instance and its widgets survive to be
        ' shown again.
        e.Cancel = True
        Me.Hide()
    End Sub

    Private Sub 제어판_폼_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim i, j As Integer
        ' Cell j*20+i is 30 by 22 at (i*30, j*23), leaving a 1 px gap between rows. Cell 45 is at
        ' (150, 46).
        For j = 0 To 9
            For i = 0 To 19
                영역(j * 20 + i) = New Rectangle(i * 30, j * 23, 30, 22)
            Next
        Next
        ' The dots are 11 px circles at i*23+16. With this panel one pixel lower than the widget
        ' panel, each dot's centre meets the separator drawn there at i*23+22.
        For j = 0 To 11
            For i = 0 To 9
                밑줄_영역(j, i) = New Rectangle(1, i * 23 + 16, 11, 11)
            Next
        Next
        Me.S_컨트롤_타입_콤보.SelectedIndex = 0
        Me.S_컨트롤_연동_콤보.SelectedIndex = 0
        셋_리스트목록_콤보설정_루틴()
        셋_뉴_폼_변수값로딩()
    End Sub

    Private Sub 제어판_폼_MouseMove(sender As Object, e As MouseEventArgs) Handles MyBase.MouseMove
        If 눌림 = 0 Then
            ' These cursor zones match MouseDown and are updated only when no drag is in progress.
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

        If 눌림 = 1 Then
            ' The press point is in client coordinates and stays fixed relative to the moving
            ' form, so adding the pointer's offset from it moves the form with the pointer.
            Me.Location = New Point(Me.Location.X + (e.X - 폼이동좌표.X), Me.Location.Y + (e.Y - 폼이동좌표.Y))
            제어판_타이틀바.Refresh()
            제어판_배경색_바탕.Refresh()
            배경_패널.Refresh()
            S_컨트롤_적용_버튼.Refresh()

        ElseIf 눌림 = 2 Then
            ' The new size keeps the grab offset, since 폼이동좌표 holds the distance from the press
            ' point to the right and bottom edges. Pressing 4 px from the right of a 459 px form
            ' and dragging to x=500 gives a width of 504.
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

    Private Sub 제어판_폼_MouseUp(sender As Object, e As MouseEventArgs) Handles MyBase.MouseUp
        눌림 = 0
        Me.Cursor = Cursors.Arrow
        폼이동좌표 = New Rectangle(0, 0, 0, 0)
        Me.Refresh()
    End Sub

    Private Sub 제어판_폼_MouseDown(sender As Object, e As MouseEventArgs) Handles MyBase.MouseDown
        ' The corner is tested first so a press there is not taken as a pure edge. The right edge
        ' is ignored in the top 28 px.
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
    Private Sub 배경_패널_Paint(sender As Object, e As Windows.Forms.PaintEventArgs) Handles 배경_패널.Paint
        Dim buf As New Bitmap(배경_패널.Width, 배경_패널.Height)
        Dim bufg As Graphics = Graphics.FromImage(buf)
        Dim g As Graphics
        g = e.Graphics
        If 배경_패널.Height > 100 Then
            ' The 52 px corners of the source are copied unscaled, the edge strips are stretched
            ' along one axis and the centre along both, so the frame keeps its corners at any
            ' size.
            bufg.DrawImage(메인_픽쳐박스.Image, New Rectangle(0, 0, 52, 52), New Rectangle(0, 0, 52, 52), GraphicsUnit.Pixel)
            bufg.DrawImage(메인_픽쳐박스.Image, New Rectangle(52, 0, 배경_패널.Width - 52 - 52, 52), New Rectangle(52, 0, 52, 52), GraphicsUnit.Pixel)
            bufg.DrawImage(메인_픽쳐박스.Image, New Rectangle(배경_패널.Width - 52, 0, 52, 52), New Rectangle(메인_픽쳐박스.Image.Width - 52, 0, 52, 52), GraphicsUnit.Pixel)

            bufg.DrawImage(메인_픽쳐박스.Image, New Rectangle(0, 52, 52, 배경_패널.Height - 52 - 52), New Rectangle(0, 52, 52, 52), GraphicsUnit.Pixel)
            bufg.DrawImage(메인_픽쳐박스.Image, New Rectangle(52, 52, 배경_패널.Width - 52 - 52, 배경_패널.Height - 52 - 52), New Rectangle(52, 52, 메인_픽쳐박스.Image.Width - 52 - 52, 메인_픽쳐박스.Image.Height - 52 - 52), GraphicsUnit.Pixel)
            bufg.DrawImage(메인_픽쳐박스.Image, New Rectangle(배경_패널.Width - 52, 52, 52, 배경_패널.Height - 52 - 52), New Rectangle(메인_픽쳐박스.Image.Width - 52, 52, 52, 52), GraphicsUnit.Pixel)

            bufg.DrawImage(메인_픽쳐박스.Image, New Rectangle(0, 배경_패널.Height - 52, 52, 52), New Rectangle(0, 메인_픽쳐박스.Image.Height - 52, 52, 52), GraphicsUnit.Pixel)
            bufg.DrawImage(메인_픽쳐박스.Image, New Rectangle(52, 배경_패널.Height - 52, 배경_패널.Width - 52 - 52, 52), New Rectangle(52, 메인_픽쳐박스.Image.Height - 52, 52, 52), GraphicsUnit.Pixel)
            bufg.DrawImage(메인_픽쳐박스.Image, New Rectangle(배경_패널.Width - 52, 배경_패널.Height - 52, 52, 52), New Rectangle(메인_픽쳐박스.Image.Width - 52, 메인_픽쳐박스.Image.Height - 52, 52, 52), GraphicsUnit.Pixel)
        Else
            bufg.DrawImage(메인_픽쳐박스.BackgroundImage, New Rectangle(0, 0, 52, 52), New Rectangle(0, 0, 52, 52), GraphicsUnit.Pixel)
            bufg.DrawImage(메인_픽쳐박스.BackgroundImage, New Rectangle(52, 0, 배경_패널.Width - 52 - 52, 52), New Rectangle(52, 0, 52, 52), GraphicsUnit.Pixel)
            bufg.DrawImage(메인_픽쳐박스.BackgroundImage, New Rectangle(배경_패널.Width - 52, 0, 52, 52), New Rectangle(메인_픽쳐박스.Image.Width - 52, 0, 52, 52), GraphicsUnit.Pixel)

        End If

        g.DrawImageUnscaled(buf, 0, 0)
        bufg.Dispose()
        buf.Dispose()

    End Sub

    Private Sub 배경_패널_SizeChanged(sender As Object, e As EventArgs) Handles 배경_패널.SizeChanged


    End Sub

    Private Sub 밑줄_패널_Paint(sender As Object, e As PaintEventArgs) Handles 밑줄_패널.Paint
        Dim j As Integer
        For j = 0 To 9
            Try
                ' Only the first row of 밑줄_영역 is used, and all tabs share the same dot positions.
                e.Graphics.FillEllipse(Brushes.White, 밑줄_영역(0, j))
            Catch ex As Exception

            End Try

        Next
    End Sub

    Private Sub 밑줄_패널_MouseClick(sender As Object, e As MouseEventArgs) Handles 밑줄_패널.MouseClick
        Dim j As Integer

        For j = 0 To 9
            If 밑줄_영역(0, j).Contains(e.X, e.Y) Then

                ' Each click cycles this row's separator 0, 1, 2, 0 for the selected tab only. The
                ' line is drawn by the widget panel, hence its refresh.
                C_스크립.컨트롤밑줄(선택탭, j) += 1
                If C_스크립.컨트롤밑줄(선택탭, j) > 2 Then C_스크립.컨트롤밑줄(선택탭, j) = 0

                컨트롤_패널.Refresh()
                Exit Sub
            End If
        Next
    End Sub

    Private Sub 컨트롤_패널_MouseClick(sender As Object, e As MouseEventArgs) Handles 컨트롤_패널.MouseClick

    End Sub

    Private Sub 컨트롤_패널_MouseDown(sender As Object, e As MouseEventArgs) Handles 컨트롤_패널.MouseDown
        Dim p As Point = 컨트롤_패널.PointToClient(MousePosition) : e = New MouseEventArgs(e.Button, e.Clicks, p.X, p.Y, 0)

        Me.탭이동_패널.Visible = False
        Me.탭이동_취소_라벨.Visible = False
        눌림2 = 5
        폼이동좌표.X = e.X
        폼이동좌표.Y = e.Y
        전체_비활성화()
        ' The widget hidden by 클릭 is made visible again before the selection is reset.
        If V_선택컨트롤번호 > 0 Then
            C_스크립.컨트롤변수(V_선택컨트롤번호).Visible = True
        End If
        V_선택컨트롤번호 = 0
        V_선택패널번호 = -1

        If C_스크립.컨트롤변수.Count > 1 Then
            For i = 1 To C_스크립.컨트롤변수.Count - 1
                If C_스크립.컨트롤변수(i).탭 = 선택탭 Then
                    ' The first widget on this tab whose saved rectangle contains the point is
                    ' selected.
                    If C_스크립.컨트롤변수(i).위치.Contains(e.X, e.Y) Then
                        V_선택컨트롤번호 = i
                        Exit For
                    End If
                End If
            Next
        End If

        ' V_선택패널번호 stays -1 when the press falls outside the grid.
        For i = 0 To 199
            If 영역(i).Contains(e.X, e.Y) Then
                V_선택패널번호 = i

                Exit Sub
            End If
        Next

    End Sub

    Private Sub 컨트롤_패널_MouseMove(sender As Object, e As MouseEventArgs) Handles 컨트롤_패널.MouseMove
        Dim p As Point = 컨트롤_패널.PointToClient(MousePosition) : e = New MouseEventArgs(e.Button, e.Clicks, p.X, p.Y, 0)

        If 눌림2 = 5 Then
            If V_선택컨트롤번호 > 0 Then
                ' Dragging starts only after the pointer moves more than 10 px on either axis, so
                ' a jittery click still counts as a click.
                If Math.Abs(폼이동좌표.X - e.X) > 10 Or Math.Abs(폼이동좌표.Y - e.Y) > 10 Then
                    '클립으로 이동
                    눌림2 = 6
                    컨트롤_패널.Cursor = Cursors.Hand
                    이동중영역(0).X = e.X - C_스크립.컨트롤변수(V_선택컨트롤번호).Left
                    이동중영역(0).Y = e.Y - C_스크립.컨트롤변수(V_선택컨트롤번호).Top
                    이동중영역(1).X = (e.X \ 영역(0).Width) * 영역(0).Width
                    이동중영역(1).Y = (e.Y \ (영역(0).Height + 1)) * (영역(0).Height + 1)
                    이동중영역(1).Width = C_스크립.컨트롤변수(V_선택컨트롤번호).Width
                    이동중영역(1).Height = C_스크립.컨트롤변수(V_선택컨트롤번호).Height
                    컨트롤_패널.Refresh()
                End If
            End If
        End If

        If 눌림2 = 6 Then
            이동중영역(1).X = (e.X \ 영역(0).Width) * 영역(0).Width
            이동중영역(1).Y = (e.Y \ (영역(0).Height + 1)) * (영역(0).Height + 1)
            이동중영역(1).Width = C_스크립.컨트롤변수(V_선택컨트롤번호).Width
            이동중영역(1).Height = C_스크립.컨트롤변수(V_선택컨트롤번호).Height
            ' 이동중영역(2) holds the outline last painted, so the panel repaints only when the snapped
            ' outline reaches another cell.
            If 이동중영역(1) <> 이동중영역(2) Then
                컨트롤_패널.Refresh()
            End If
        End If
    End Sub

    Private Sub 컨트롤_패널_MouseUp(sender As Object, e As MouseEventArgs) Handles 컨트롤_패널.MouseUp
        Dim p As Point = 컨트롤_패널.PointToClient(MousePosition) : e = New MouseEventArgs(e.Button, e.Clicks, p.X, p.Y, 0)
        Dim i As Integer
        ' 패널번호.X is the cell under the pointer and .Y is the widget there. The outline is set to
        ' -1 and repainted first so no yellow rectangle is left behind.
        Dim 패널번호 As New Point(-1, 0)
        컨트롤_패널.Cursor = Cursors.Arrow
        이동중영역(1).X = -1
        이동중영역(1).Y = -1
        컨트롤_패널.Refresh()

        ' A press and release without a drag opens a widget for editing, starts an add on an empty
        ' cell, or just disables Apply outside the grid.
        If 눌림2 = 5 Then
            눌림2 = 0
            Try

                If V_선택컨트롤번호 >= 1 Then
                    Call 클릭(V_선택컨트롤번호)

                ElseIf V_선택패널번호 >= 0 Then
                    Call 빈클릭(V_선택패널번호)
                Else
                    S_컨트롤_적용_버튼.Enabled = False

                End If

            Catch ex As Exception

            End Try

            Exit Sub
        End If

        If 눌림2 = 6 Then
            눌림2 = 0
            If V_선택컨트롤번호 <> 0 Then
                ' A release on the one-pixel gap between rows lies in no cell, so the widget stays
                ' where it was.
                For i = 0 To 199
                    If 영역(i).Contains(e.X, e.Y) Then
                        패널번호.X = i
                        Exit For
                    End If
                Next
                If 패널번호.X >= 0 Then
                    If C_스크립.컨트롤변수.Count > 1 Then
                        For i = 1 To C_스크립.컨트롤변수.Count - 1
                            If C_스크립.컨트롤변수(i).탭 = 선택탭 Then
                                If C_스크립.컨트롤변수(i).위치.Contains(e.X, e.Y) Then
                                    패널번호.Y = i
                                    Exit For
                                End If
                            End If
                        Next
                        ' The move happens only when no widget on this tab covers the release
                        ' point, the dragged widget included, so a drop inside its own area keeps
                        ' it in place.
                        If 패널번호.Y < 1 Then
                            C_스크립.컨트롤변수(V_선택컨트롤번호).위치 = New Rectangle(영역(패널번호.X).X + 0, 영역(패널번호.X).Y + 0, C_스크립.컨트롤변수(V_선택컨트롤번호).위치.Width, C_스크립.컨트롤변수(V_선택컨트롤번호).위치.Height)
                            Call 셋_위치조절(C_스크립.컨트롤변수(V_선택컨트롤번호))

                        End If
                    End If
                End If
            End If
            Exit Sub
        End If

    End Sub

    Private Sub 컨트롤_패널_Paint(sender As Object, e As PaintEventArgs) Handles 컨트롤_패널.Paint
        Dim pg As Graphics
        Dim i As Integer
        Dim pen As New Pen(Color.FromArgb(80, 77, 64, 79))
        Dim 밑줄색(3) As Pen
        밑줄색(0) = New Pen(Color.FromArgb(0, 255, 255, 255))
        밑줄색(1) = New Pen(Color.FromArgb(128, 255, 255, 255))
        밑줄색(2) = New Pen(Color.FromArgb(255, 255, 255, 255))
        Dim buf As Bitmap
        Dim g As Graphics
        Try
            buf = New Bitmap(컨트롤_패널.Width, 컨트롤_패널.Height)
            g = Graphics.FromImage(buf)
            pg = e.Graphics

            For i = 0 To 199
                g.DrawRectangle(pen, 영역(i))
            Next
            For i = 0 To 9
                Try
                    ' Row i's separator lies on the 1 px gap below its cells. The tab's state 0, 1
                    ' or 2 picks a transparent, half or opaque white pen, and any other value
                    ' throws and that line is skipped.
                    g.DrawLine(밑줄색(C_스크립.컨트롤밑줄(선택탭, i)), 0, i * 23 + 22, 컨트롤_패널.Width, i * 23 + 22)
                Catch ex As Exception

                End Try
            Next
            If 눌림2 = 6 Then
                If 이동중영역(1).X >= 0 And 이동중영역(1).Y >= 0 Then
                    이동중영역(2) = 이동중영역(1)
                    g.DrawRectangle(Pens.Yellow, 이동중영역(1))
                End If
            End If

            Try
                pg.DrawImageUnscaled(buf, 0, 0)
            Catch ex As Exception

            End Try

        Catch ex As Exception

        End Try
        pen.Dispose()
        밑줄색(0).Dispose()
        밑줄색(1).Dispose()
        밑줄색(2).Dispose()
        If g IsNot Nothing Then g.Dispose()
        If buf IsNot Nothing Then buf.Dispose()

    End Sub

    Private Sub 컨트롤_삭제_버튼_Click(sender As Object, e As EventArgs) Handles 컨트롤_삭제_버튼.Click
        Try
            If V_선택컨트롤번호 > 0 Then
                If MsgBox("선택된 컨트롤을 제거하시겠습니까?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                    컨트롤_패널.Controls.Remove(C_스크립.컨트롤변수(V_선택컨트롤번호))
                    ' Removal shifts every later widget's index down by one, and the selection
                    ' returns to the scratch widget.
                    C_스크립.컨트롤변수.Remove(C_스크립.컨트롤변수(V_선택컨트롤번호))
                    선택_컨트롤 = C_스크립.컨트롤변수(0)
                    V_선택컨트롤번호 = 0
                    선택_컨트롤.Visible = False
                    컨트롤_패널.Refresh()

                End If
            End If
        Catch ex As Exception

        End Try

    End Sub

    Private Sub S_컨트롤_적용_버튼_Click(sender As Object, e As EventArgs) Handles S_컨트롤_적용_버튼.Click
        자동크기 = False

        Try

            선택_컨트롤.활성화 = False
            선택_컨트롤.Visible = False
            선택_컨트롤.Enabled = False
            선택_컨트롤.연동변수 = S_컨트롤_연동_콤보.SelectedItem

            ' Index 0 means an add, so a new widget is appended and filled from the scratch.
            ' Otherwise the scratch is copied back into the widget being edited.
            If V_선택컨트롤번호 = 0 Then '추가
                Dim newc As New 옵션_컨트롤
                C_스크립.컨트롤변수.Add(newc)
                V_선택컨트롤번호 = C_스크립.컨트롤변수.Count - 1
                복제(0, V_선택컨트롤번호)

                컨트롤_패널.Controls.Add(C_스크립.컨트롤변수(V_선택컨트롤번호))
                셋_위치조절(C_스크립.컨트롤변수(V_선택컨트롤번호))
            Else
                복제(0, V_선택컨트롤번호)
            End If
            With C_스크립.컨트롤변수(V_선택컨트롤번호)
                .탭 = 선택탭
                .연동변수 = S_컨트롤_연동_콤보.SelectedItem
                .라벨 = S_컨트롤_문자_라벨.Text
                .타입 = S_컨트롤_타입_콤보.SelectedIndex

                ' Check, combo and text defaults come from the edited inner controls. A value
                ' display takes its value from the bound node in 설정_옵션_기본값_계산.
                If .타입 = 0 Then
                    S_컨트롤_기본값_라벨.Text = IIf(.체크_컨트롤.Checked, 1, 0)
                    .기본값 = IIf(.체크_컨트롤.Checked, "1", "0")
                End If
                If .타입 = 1 Then
                    S_컨트롤_기본값_라벨.Text = .콤보_컨트롤.SelectedItem
                    .기본값 = .콤보_컨트롤.SelectedItem
                End If
                If .타입 = 2 Then
                    S_컨트롤_기본값_라벨.Text = .텍스트_컨트롤.Text
                    .기본값 = .텍스트_컨트롤.Text
                End If

                .셋_오픈컨트롤_셋팅()
                Call 설정_옵션_기본값_계산(C_스크립.컨트롤변수(V_선택컨트롤번호))

                .활성화 = False
                .Visible = True
                .Enabled = False
                .Show()

            End With

            S_컨트롤_적용_버튼.Text = "적 용"
            컨트롤_패널.Refresh()
            C_스크립_메인_폼.스크립편집중 = True
        Catch ex As Exception

        End Try

    End Sub
    Public Sub 설정_옵션_기본값_계산(ByVal 컨트롤 As 옵션_컨트롤)
        Dim tn As L_TREENode
        Try
            ' The Name read is a probe. If the coordinate tree lookup throws, the image tree is
            ' tried, and if that throws too, nothing is written.
            Dim dd As String = C_스크립.좌표변수.Nodes(컨트롤.연동변수).Name
            tn = C_스크립.좌표변수.Nodes(컨트롤.연동변수)
        Catch ex As Exception
            Try
                Dim dd As String = C_스크립.이미지변수.Nodes(컨트롤.연동변수).Name
                tn = C_스크립.이미지변수.Nodes(컨트롤.연동변수)
            Catch ex2 As Exception
                Exit Sub
            End Try
        End Try
        Try
            With 컨트롤
                ' Types 0 and 2 push the default into the node. Type 1 pushes the selected text to
                ' VAL1 and its index to VALUE. Type 3 pulls the node value into the widget, type 5
                ' clones the node image, and type 4 does nothing.
                If .타입 <> 4 Then
                    If .타입 = 0 Then
                        tn.VALUE = .기본값
                    ElseIf .타입 = 1 Then
                        tn.VAL1 = .콤보_컨트롤.SelectedItem
                        tn.VALUE = .콤보_컨트롤.SelectedIndex
                    ElseIf .타입 = 2 Then
                        tn.VALUE = .기본값
                    ElseIf .타입 = 3 Then
                        .기본값 = tn.VALUE
                    ElseIf .타입 = 5 Then
                        Try
                            .비트맵 = tn.IMG.Clone
                        Catch ex As Exception

                        End Try
                    End If
                End If
            End With
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' This copies editable state between the scratch widget at index 0 and a real widget.
    ''' </summary>
    Private Sub 복제(ByVal 원본 As Integer, ByVal 대상 As Integer)
        C_스크립.컨트롤변수(대상).타입 = C_스크립.컨트롤변수(원본).타입
        C_스크립.컨트롤변수(대상).라벨 = C_스크립.컨트롤변수(원본).라벨
        C_스크립.컨트롤변수(대상).기본값 = C_스크립.컨트롤변수(원본).기본값
        C_스크립.컨트롤변수(대상).연동변수 = C_스크립.컨트롤변수(원본).연동변수
        C_스크립.컨트롤변수(대상).활성화 = C_스크립.컨트롤변수(원본).활성화
        C_스크립.컨트롤변수(대상).위치크기 = C_스크립.컨트롤변수(원본).위치크기
        C_스크립.컨트롤변수(대상).탭 = C_스크립.컨트롤변수(원본).탭
        C_스크립.컨트롤변수(대상).컨트롤크기 = C_스크립.컨트롤변수(원본).컨트롤크기
        C_스크립.컨트롤변수(대상).테두리 = C_스크립.컨트롤변수(원본).테두리
        C_스크립.컨트롤변수(대상).Width = C_스크립.컨트롤변수(원본).Width
        C_스크립.컨트롤변수(대상).Height = C_스크립.컨트롤변수(원본).Height
        C_스크립.컨트롤변수(대상).Left = C_스크립.컨트롤변수(원본).Left
        C_스크립.컨트롤변수(대상).Top = C_스크립.컨트롤변수(원본).Top
        C_스크립.컨트롤변수(대상).라벨_컨트롤.Width = C_스크립.컨트롤변수(원본).라벨_컨트롤.Width

        ' The list must be refilled before SelectedItem is copied, for the same reason.
        If 선택_컨트롤.타입 = 1 Then
            Call 셋_리스트목록_하위콤보설정_루틴(C_스크립.컨트롤변수(대상), C_스크립.컨트롤변수(대상).연동변수)

        End If

        C_스크립.컨트롤변수(대상).콤보_컨트롤.SelectedItem = C_스크립.컨트롤변수(원본).콤보_컨트롤.SelectedItem
        C_스크립.컨트롤변수(대상).텍스트_컨트롤.Text = C_스크립.컨트롤변수(원본).텍스트_컨트롤.Text
        C_스크립.컨트롤변수(대상).체크_컨트롤.Checked = C_스크립.컨트롤변수(원본).체크_컨트롤.Checked
        C_스크립.컨트롤변수(대상).비트맵 = C_스크립.컨트롤변수(원본).비트맵
    End Sub

    Private Sub 클릭(ByVal 번호 As Integer)
        Try

            ' The real widget is hidden and the scratch widget at index 0 takes its place for
            ' editing. Apply copies the scratch back, and the next press on the panel shows the
            ' real widget again.
            C_스크립.컨트롤변수(번호).Visible = False
            If 번호 < 1 Then Exit Sub
            복제(번호, 0)

            선택_컨트롤 = C_스크립.컨트롤변수(0)
            셋_위치조절(선택_컨트롤)
            선택_컨트롤.셋_오픈컨트롤_셋팅()

            컨트롤_삭제_버튼.Visible = True
            컨트롤_넓게_버튼.Visible = True
            컨트롤_좁게_버튼.Visible = True
            컨트롤_낮게_버튼.Visible = True
            컨트롤_높게_버튼.Visible = True

            선택_컨트롤.Enabled = True
            선택_컨트롤.Visible = True

            선택_컨트롤.활성화 = True
            셋_리스트목록_콤보설정_루틴()

            S_컨트롤_문자_라벨.Text = 선택_컨트롤.라벨
            S_컨트롤_타입_콤보.SelectedIndex = 선택_컨트롤.타입
            S_컨트롤_기본값_라벨.Text = 선택_컨트롤.기본값

            S_컨트롤_연동_콤보.SelectedItem = 선택_컨트롤.연동변수
            ' A binding name missing from the list falls back to the first entry.
            If S_컨트롤_연동_콤보.SelectedIndex < 0 Then S_컨트롤_연동_콤보.SelectedIndex = 0
            If 선택_컨트롤.타입 = 1 Then
                Call 셋_리스트목록_하위콤보설정_루틴(선택_컨트롤, 선택_컨트롤.연동변수)
                선택_컨트롤.콤보_컨트롤.SelectedItem = 선택_컨트롤.기본값
                S_컨트롤_기본값_라벨.Text = 선택_컨트롤.콤보_컨트롤.SelectedItem
            End If

            S_컨트롤_적용_버튼.Text = "적 용"
            S_컨트롤_적용_버튼.Enabled = True
            선택_컨트롤.Show()
        Catch ex As Exception

        End Try
        컨트롤_패널.Refresh()
    End Sub

    Private Sub 빈클릭(ByVal 번호 As Integer)

        If 번호 < 0 Then
        Else

            ' Adding takes two steps. The first click on an empty cell only shows the add button
            ' there (cell position plus panel offset gives form coordinates) and focuses it. The
            ' add button then sets 신규여부 and calls back here.
            If 신규여부 = 0 Then
                컨트롤_추가_버튼.Left = 영역(번호).X + 컨트롤_패널.Left
                컨트롤_추가_버튼.Top = 영역(번호).Y + 컨트롤_패널.Top
                V_선택컨트롤번호 = 0 '새로 추가함
                컨트롤_추가_버튼.Visible = True
                컨트롤_패널.Refresh()
                컨트롤_추가_버튼.Focus()
                Exit Sub
            End If
            ' The new widget starts as a 60 by 22 checkbox, two columns wide, at the cell's
            ' top-left corner.
            Try
                선택_컨트롤 = C_스크립.컨트롤변수(0)
                선택_컨트롤.셋_리셋()
                선택_컨트롤.위치크기 = New Rectangle(영역(번호).X, 영역(번호).Y, 60, 22)
                셋_위치조절(선택_컨트롤)
                선택_컨트롤.셋_오픈컨트롤_셋팅()

                컨트롤_삭제_버튼.Visible = False
                컨트롤_넓게_버튼.Visible = False
                컨트롤_좁게_버튼.Visible = False
                컨트롤_낮게_버튼.Visible = False
                컨트롤_높게_버튼.Visible = False
                선택_컨트롤.Enabled = True
                선택_컨트롤.활성화 = True

                선택_컨트롤.라벨 = ""
                선택_컨트롤.타입 = 0
                선택_컨트롤.기본값 = ""

                S_컨트롤_연동_콤보.SelectedIndex = 0
                셋_리스트목록_콤보설정_루틴()

                S_컨트롤_문자_라벨.Text = 선택_컨트롤.라벨
                S_컨트롤_타입_콤보.SelectedIndex = 선택_컨트롤.타입
                S_컨트롤_기본값_라벨.Text = 선택_컨트롤.기본값

                S_컨트롤_연동_콤보.SelectedItem = 선택_컨트롤.연동변수
                If S_컨트롤_연동_콤보.SelectedIndex < 0 Then S_컨트롤_연동_콤보.SelectedIndex = 0
                자동크기 = True
                ' 자동크기 lets a new combo widget size itself to its longest item until Apply clears
                ' it.
                If 선택_컨트롤.타입 = 1 Then
                    Call 셋_리스트목록_하위콤보설정_루틴(선택_컨트롤, 선택_컨트롤.연동변수)
                    선택_컨트롤.콤보_컨트롤.SelectedItem = 선택_컨트롤.기본값
                    S_컨트롤_기본값_라벨.Text = 선택_컨트롤.콤보_컨트롤.SelectedItem
                End If

                S_컨트롤_적용_버튼.Text = "추 가"
                S_컨트롤_적용_버튼.Enabled = True
                선택_컨트롤.Show()
            Catch ex As Exception

            End Try
            컨트롤_패널.Refresh()
        End If

    End Sub


    ''' <summary>
    ''' This resets the panel to no selection: it clears 신규여부, disables Apply, hides the edit
    ''' buttons and scratch widget, and deactivates every widget.
    ''' </summary>
    Private Sub 전체_비활성화()

        신규여부 = 0
        S_컨트롤_적용_버튼.Enabled = False
        컨트롤_추가_버튼.Visible = False
        컨트롤_삭제_버튼.Visible = False
        컨트롤_넓게_버튼.Visible = False
        컨트롤_좁게_버튼.Visible = False
        컨트롤_낮게_버튼.Visible = False
        컨트롤_높게_버튼.Visible = False
        Dim j As Integer
        Try
            선택_컨트롤.Enabled = False
        Catch ex As Exception

        End Try
        If C_스크립.컨트롤변수.Count = 0 Then Exit Sub
        For j = 0 To C_스크립.컨트롤변수.Count - 1
            Try
                C_스크립.컨트롤변수(j).활성화 = False
            Catch ex As Exception

            End Try

        Next
        Try
            C_스크립.컨트롤변수(0).Visible = False
        Catch ex As Exception

        End Try

    End Sub

    Private Sub S_컨트롤_타입_콤보_SelectedIndexChanged(sender As Object, e As EventArgs) Handles S_컨트롤_타입_콤보.SelectedIndexChanged
        ' Apply stays disabled while 클릭 and 빈클릭 fill the option bar, so their SelectedIndex
        ' changes return here without altering the widget being edited.
        If S_컨트롤_적용_버튼.Enabled = False Then Exit Sub

        Try
            If S_컨트롤_타입_콤보.SelectedIndex > -1 Then
                선택_컨트롤.타입 = S_컨트롤_타입_콤보.SelectedIndex
            End If
            선택_컨트롤.셋_오픈컨트롤_셋팅()
        Catch ex As Exception

        End Try
        If 선택_컨트롤.타입 = 1 Then
            If 자동크기 = True Then
                Dim ww As Integer

                ww = 셋_리스트목록_하위콤보설정_루틴(선택_컨트롤, S_컨트롤_연동_콤보.SelectedItem)
                ' A longest item of 7 characters gives 84 px, and anything under 30 becomes 30.
                If ww < 30 Then ww = 30
                선택_컨트롤.셋_컨트롤크기2(ww)
            End If
        End If
    End Sub

    Private Sub S_컨트롤_연동_콤보_SelectedIndexChanged(sender As Object, e As EventArgs) Handles S_컨트롤_연동_콤보.SelectedIndexChanged
        Dim wwidth As Integer
        ' This is the same guard as on the type combo: only changes made while a widget is open
        ' for editing refill or resize it.
        If S_컨트롤_적용_버튼.Enabled = False Then Exit Sub
        If S_컨트롤_연동_콤보.SelectedIndex >= 0 Then
            Try
                wwidth = 셋_리스트목록_하위콤보설정_루틴(선택_컨트롤, S_컨트롤_연동_콤보.SelectedItem)
                If 자동크기 Then
                    If wwidth < 30 Then wwidth = 30
                    선택_컨트롤.셋_컨트롤크기2(wwidth)
                End If

            Catch ex As Exception

            End Try
        End If
    End Sub
    Public Function 셋_리스트목록_하위콤보설정_루틴(ByVal 컨트롤 As 옵션_컨트롤, ByVal 노드명 As String) As Integer


        ' The list is cleared first, so a failed lookup leaves it empty.
        Dim tn As L_TREENode
        컨트롤.콤보_컨트롤.Items.Clear()
        Dim i, mx, t As Integer
        Try
            Dim dd As String = C_스크립.좌표변수.Nodes(노드명).Name
            tn = C_스크립.좌표변수.Nodes(노드명)
        Catch ex As Exception
            Try
                Dim dd As String = C_스크립.이미지변수.Nodes(노드명).Name
                tn = C_스크립.이미지변수.Nodes(노드명)
            Catch ex2 As Exception
                Return 30

            End Try

        End Try
        Try
            For i = 0 To tn.Nodes.Count - 1
                컨트롤.콤보_컨트롤.Items.Add(Trim(tn.Nodes(i).Name))
                t = Len(Trim(tn.Nodes(i).Name))
                If mx < t Then mx = t
            Next
            ' The width is the longest trimmed item length in characters times 12, so 7 characters
            ' give 84. A node with no children returns 0, which callers raise to 30, and a name
            ' found in neither tree returns 30.
            Return mx * 12
        Catch ex As Exception
            Return 30
        End Try

    End Function

    ''' <summary>
    ''' One click changes the width by one 30 px column. The height buttons use the 23 px row pitch.
    ''' </summary>
    Private Sub 컨트롤_넓게_버튼_Click(sender As Object, e As EventArgs) Handles 컨트롤_넓게_버튼.Click
        선택_컨트롤.셋_컨트롤크기(+30)
    End Sub

    Private Sub 컨트롤_좁게_버튼_Click(sender As Object, e As EventArgs) Handles 컨트롤_좁게_버튼.Click
        선택_컨트롤.셋_컨트롤크기(-30)
    End Sub

    Private Sub 컨트롤_높게_버튼_Click(sender As Object, e As EventArgs) Handles 컨트롤_높게_버튼.Click
        선택_컨트롤.셋_컨트롤높이(+23)
    End Sub

    Private Sub 컨트롤_낮게_버튼_Click(sender As Object, e As EventArgs) Handles 컨트롤_낮게_버튼.Click
        선택_컨트롤.셋_컨트롤높이(-23)
    End Sub

    ''' <summary>
    ''' The list holds coordinate names, a dashed separator, image names, another separator, then
    ''' ten clip groups. Each section has its own Try so one failing source does not drop the
    ''' others.
    ''' </summary>
    Public Sub 셋_리스트목록_콤보설정_루틴()
        Try
            S_컨트롤_연동_콤보.Items.Clear()
            Try
                Dim i As Integer
                For i = 0 To C_스크립_속성_폼.S_속성_좌표목록_콤보.Items.Count - 1
                    S_컨트롤_연동_콤보.Items.Add(C_스크립_속성_폼.S_속성_좌표목록_콤보.Items(i))
                Next
            Catch ex As Exception

            End Try
            Try
                Dim i As Integer
                S_컨트롤_연동_콤보.Items.Add("----------")
                For i = 0 To C_스크립_속성_폼.S_속성_이미지목록_콤보.Items.Count - 1
                    S_컨트롤_연동_콤보.Items.Add(C_스크립_속성_폼.S_속성_이미지목록_콤보.Items(i))
                Next
            Catch ex As Exception

            End Try
            Try
                Dim i As Integer
                S_컨트롤_연동_콤보.Items.Add("----------")
                For i = 0 To 9
                    S_컨트롤_연동_콤보.Items.Add("[클립그룹" & i & "]")
                Next
            Catch ex As Exception

            End Try
        Catch ex As Exception

        End Try

    End Sub

    Private Sub 제어판_창닫기_버튼_Click(sender As Object, e As EventArgs) Handles 제어판_창닫기_버튼.Click
        Me.Hide()
    End Sub

    Private Sub S_컨트롤_문자_라벨_KeyUp(sender As Object, e As KeyEventArgs) Handles S_컨트롤_문자_라벨.KeyUp

    End Sub

    Private Sub 제어판_도움말_버튼_Click(sender As Object, e As EventArgs) Handles 제어판_도움말_버튼.Click
        Try
            If C_스크립_도움말_폼.Visible = False Then
                C_스크립_도움말_폼.Show(My.Forms.기본메인_폼)
            End If
        Catch ex As Exception

        End Try
        C_스크립_도움말_폼.셋_뉴폼로드(33)
    End Sub

    ''' <summary>
    ''' Setting 신규여부 makes 빈클릭 skip the add-button step and open the cell in V_선택패널번호 for editing.
    ''' </summary>
    Private Sub 컨트롤_추가_버튼_Click(sender As Object, e As EventArgs) Handles 컨트롤_추가_버튼.Click
        Try
            신규여부 = 1
            컨트롤_추가_버튼.Visible = False
            빈클릭(V_선택패널번호)
        Catch ex As Exception

        End Try

    End Sub

    Private Sub 탭_버튼_MouseMove(sender As Object, e As MouseEventArgs) Handles 탭_버튼0.MouseMove, 탭_버튼1.MouseMove, 탭_버튼2.MouseMove, 탭_버튼3.MouseMove, 탭_버튼4.MouseMove, 탭_버튼5.MouseMove, 탭_버튼6.MouseMove, 탭_버튼7.MouseMove, 탭_버튼8.MouseMove, 탭_버튼9.MouseMove, 탭_버튼10.MouseMove, 탭_버튼11.MouseMove
        ' While a move target is being chosen, the marker follows the hovered tab.
        If 탭이동_패널.Visible = True Then
            탭이동위치_아이콘.Left = sender.left
        End If

    End Sub

    Private Sub 탭_버튼_MouseClick(sender As Object, e As MouseEventArgs) Handles 탭_버튼0.MouseClick, 탭_버튼1.MouseClick, 탭_버튼2.MouseClick, 탭_버튼3.MouseClick, 탭_버튼4.MouseClick, 탭_버튼5.MouseClick, 탭_버튼6.MouseClick, 탭_버튼7.MouseClick, 탭_버튼8.MouseClick, 탭_버튼9.MouseClick, 탭_버튼10.MouseClick, 탭_버튼11.MouseClick
        Try

            ' Only the left button acts, and the right button opens the menu that starts a tab
            ' move. In move mode the click picks the target, and 탭이동_패널.Tag holds the source tab.
            If e.Button = MouseButtons.Left Then
                If 탭이동_패널.Visible = True Then
                    탭이동_루틴(탭이동_패널.Tag, sender.tag)
                    탭이동_패널.Visible = False
                    탭이동_취소_라벨.Visible = False
                Else

                    전체_비활성화()
                    Call 셋_뉴_폼체인지(Val(sender.tag))
                    Call 컨트롤_패널.Refresh()

                End If
            End If

        Catch ex As Exception

        End Try
    End Sub

    Private Sub 탭이동_루틴(ByVal 현재탭 As Integer, ByVal 이동탭 As Integer)
        Dim i As Integer
        Dim k As Integer

        If 현재탭 = 이동탭 Then Exit Sub

        If C_스크립.컨트롤변수.Count > 1 Then
            For i = 1 To C_스크립.컨트롤변수.Count - 1
                ' Moving a tab forward shifts every tab in between back by one, and moving it back
                ' shifts them forward. Moving tab 2 to 5 puts its widgets on 5 and those on 3, 4
                ' and 5 onto 2, 3 and 4.
                If 현재탭 < 이동탭 Then
                    If C_스크립.컨트롤변수(i).탭 = 현재탭 Then
                        C_스크립.컨트롤변수(i).탭 = 이동탭
                    ElseIf C_스크립.컨트롤변수(i).탭 > 현재탭 And C_스크립.컨트롤변수(i).탭 <= 이동탭 Then
                        C_스크립.컨트롤변수(i).탭 -= 1
                    End If
                ElseIf 현재탭 > 이동탭 Then
                    If C_스크립.컨트롤변수(i).탭 = 현재탭 Then
                        C_스크립.컨트롤변수(i).탭 = 이동탭
                    ElseIf C_스크립.컨트롤변수(i).탭 < 현재탭 And C_스크립.컨트롤변수(i).탭 >= 이동탭 Then
                        C_스크립.컨트롤변수(i).탭 += 1
                    End If

                End If
            Next

            ' The source tab's separator states are saved first because the shift below writes
            ' over that row.
            Dim tmp(10) As Integer
            For i = 0 To 10
                tmp(i) = C_스크립.컨트롤밑줄(현재탭, i)
            Next

            Dim m1 As Integer
            ' A forward shift runs upward and a backward shift runs downward, so each row is read
            ' before it is overwritten.
            If 현재탭 < 이동탭 Then
                For m1 = 현재탭 To 이동탭 - 1
                    For k = 0 To 10
                        C_스크립.컨트롤밑줄(m1, k) = C_스크립.컨트롤밑줄(m1 + 1, k)
                    Next
                Next
            ElseIf 현재탭 > 이동탭 Then
                For m1 = 현재탭 - 1 To 이동탭 Step -1
                    For k = 0 To 10
                        C_스크립.컨트롤밑줄(m1 + 1, k) = C_스크립.컨트롤밑줄(m1, k)
                    Next
                Next
            End If


            For i = 0 To 10
                C_스크립.컨트롤밑줄(이동탭, i) = tmp(i)
            Next


        End If
        전체_비활성화()
        Call 셋_뉴_폼체인지(이동탭)
        Call 컨트롤_패널.Refresh()
    End Sub
    Private Sub 탭_체인지(ByVal 번호 As Integer)
        Try
            선택탭 = 번호
            탭_버튼0.Image = Nothing
            탭_버튼1.Image = Nothing
            탭_버튼2.Image = Nothing
            탭_버튼3.Image = Nothing
            탭_버튼4.Image = Nothing
            탭_버튼5.Image = Nothing
            탭_버튼6.Image = Nothing
            탭_버튼7.Image = Nothing
            탭_버튼8.Image = Nothing
            탭_버튼9.Image = Nothing
            탭_버튼10.Image = Nothing
            탭_버튼11.Image = Nothing

            ' Each tab's ErrorImage holds its selected-state picture, and only the selected tab
            ' shows it. A number outside 0 to 11 leaves every tab unmarked.
            If 선택탭 = 0 Then
                탭_버튼0.Image = 탭_버튼0.ErrorImage
            ElseIf 선택탭 = 1 Then
                탭_버튼1.Image = 탭_버튼1.ErrorImage
            ElseIf 선택탭 = 2 Then
                탭_버튼2.Image = 탭_버튼2.ErrorImage
            ElseIf 선택탭 = 3 Then
                탭_버튼3.Image = 탭_버튼3.ErrorImage
            ElseIf 선택탭 = 4 Then
                탭_버튼4.Image = 탭_버튼4.ErrorImage
            ElseIf 선택탭 = 5 Then
                탭_버튼5.Image = 탭_버튼5.ErrorImage
            ElseIf 선택탭 = 6 Then
                탭_버튼6.Image = 탭_버튼6.ErrorImage
            ElseIf 선택탭 = 7 Then
                탭_버튼7.Image = 탭_버튼7.ErrorImage
            ElseIf 선택탭 = 8 Then
                탭_버튼8.Image = 탭_버튼8.ErrorImage
            ElseIf 선택탭 = 9 Then
                탭_버튼9.Image = 탭_버튼9.ErrorImage
            ElseIf 선택탭 = 10 Then
                탭_버튼10.Image = 탭_버튼10.ErrorImage
            ElseIf 선택탭 = 11 Then
                탭_버튼11.Image = 탭_버튼11.ErrorImage
            End If
        Catch ex As Exception

        End Try

    End Sub

    Public Sub 셋_상황판(ByVal 제목 As String, ByVal 타입 As String, ByVal 보조실행 As Boolean, ByVal 딜레이 As Single)
        Dim i As Integer

        Dim m As Integer
        Dim tn As L_TREENode

        ' Display widgets (type 3) get their node's value and image widgets (type 5) a clone of
        ' its image. Other types are left alone.
        If C_스크립.컨트롤변수.Count > 1 Then
            For i = 1 To C_스크립.컨트롤변수.Count - 1
                tn = C_스크립.배열검색2노드_루틴(C_스크립.컨트롤변수(i).연동변수, "0", m, -99)
                If C_스크립.컨트롤변수(i).타입 = 3 Then
                    Try
                        C_스크립.컨트롤변수(i).표시 = tn.VALUE
                    Catch ex As Exception

                    End Try

                End If
                If C_스크립.컨트롤변수(i).타입 = 5 Then
                    Try
                        C_스크립.컨트롤변수(i).비트맵 = tn.IMG.Clone
                    Catch ex As Exception

                    End Try

                End If
            Next
        End If

    End Sub

    ''' <summary>
    ''' The current tab is kept in 탭이동_패널.Tag until a target tab is clicked or the move is
    ''' cancelled.
    ''' </summary>
    Private Sub 현재탭이동ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 현재탭이동ToolStripMenuItem.Click
        전체_비활성화()
        탭이동_패널.Visible = True
        탭이동_취소_라벨.Visible = True
        탭이동_패널.Tag = 선택탭

    End Sub

    Private Sub 팝업메뉴_Opening(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles 팝업메뉴.Opening

    End Sub

    Private Sub 탭이동_취소_라벨_Click(sender As Object, e As EventArgs) Handles 탭이동_취소_라벨.Click
        전체_비활성화()
        탭이동_패널.Visible = False
        탭이동_취소_라벨.Visible = False

    End Sub

    Private Sub 컨트롤_패널_PreviewKeyDown(sender As Object, e As PreviewKeyDownEventArgs) Handles 컨트롤_패널.PreviewKeyDown
        ' Ctrl+C clears 잘라내기 after copying, so a plain copy never deletes the source. Ctrl+X
        ' leaves it set, so the next paste removes the original.
        If (e.Control = True) And (e.KeyCode = Keys.C) Then
            컨트롤_복사_버튼_루틴()
            잘라내기 = 0
        ElseIf (e.Control = True) And (e.KeyCode = Keys.X) Then
            컨트롤_잘라내기_버튼_루틴()
        ElseIf (e.Control = True) And (e.KeyCode = Keys.V) Then
            컨트롤_선택붙이기_버튼_루틴()
        End If

    End Sub

    Private Sub 컨트롤_잘라내기_버튼_루틴()
        컨트롤_복사_버튼_루틴()
        전체_비활성화()
    End Sub

    Private Sub 컨트롤_복사_버튼_루틴()
        ' The type index labels the clip through the type combo's items, so it must lie within 0
        ' to 5.
        If V_선택컨트롤번호 <= 0 Then Exit Sub
        잘라내기 = V_선택컨트롤번호
        잘라내기_컨트롤 = C_스크립.컨트롤변수(V_선택컨트롤번호)
        C_클립보드컨트롤.타입 = C_스크립.컨트롤변수(V_선택컨트롤번호).타입
        C_클립보드컨트롤.라벨 = C_스크립.컨트롤변수(V_선택컨트롤번호).라벨
        C_클립보드컨트롤.기본값 = C_스크립.컨트롤변수(V_선택컨트롤번호).기본값
        C_클립보드컨트롤.연동변수 = C_스크립.컨트롤변수(V_선택컨트롤번호).연동변수
        C_클립보드컨트롤.활성화 = C_스크립.컨트롤변수(V_선택컨트롤번호).활성화
        C_클립보드컨트롤.위치크기 = C_스크립.컨트롤변수(V_선택컨트롤번호).위치크기
        C_클립보드컨트롤.탭 = C_스크립.컨트롤변수(V_선택컨트롤번호).탭
        C_클립보드컨트롤.컨트롤크기 = C_스크립.컨트롤변수(V_선택컨트롤번호).컨트롤크기
        C_클립보드컨트롤.테두리 = C_스크립.컨트롤변수(V_선택컨트롤번호).테두리
        C_클립보드컨트롤.Width = C_스크립.컨트롤변수(V_선택컨트롤번호).Width
        C_클립보드컨트롤.Height = C_스크립.컨트롤변수(V_선택컨트롤번호).Height
        C_클립보드컨트롤.Left = C_스크립.컨트롤변수(V_선택컨트롤번호).Left
        C_클립보드컨트롤.Top = C_스크립.컨트롤변수(V_선택컨트롤번호).Top
        C_클립보드컨트롤.라벨_컨트롤.Width = C_스크립.컨트롤변수(V_선택컨트롤번호).라벨_컨트롤.Width


        If C_스크립.컨트롤변수(V_선택컨트롤번호).타입 = 1 Then
            Call 셋_리스트목록_하위콤보설정_루틴(C_클립보드컨트롤, C_스크립.컨트롤변수(V_선택컨트롤번호).연동변수)
        End If

        C_클립보드컨트롤.콤보_컨트롤.SelectedItem = C_스크립.컨트롤변수(V_선택컨트롤번호).콤보_컨트롤.SelectedItem
        C_클립보드컨트롤.텍스트_컨트롤.Text = C_스크립.컨트롤변수(V_선택컨트롤번호).텍스트_컨트롤.Text
        C_클립보드컨트롤.체크_컨트롤.Checked = C_스크립.컨트롤변수(V_선택컨트롤번호).체크_컨트롤.Checked
        C_클립보드컨트롤.비트맵 = C_스크립.컨트롤변수(V_선택컨트롤번호).비트맵.Clone
        클립보드내용_라벨.Text = "클립:" & C_클립보드컨트롤.연동변수 & "(" & S_컨트롤_타입_콤보.Items(C_클립보드컨트롤.타입) & ")"
    End Sub

    Private Sub 컨트롤_선택붙이기_버튼_루틴()
        ' A clipboard binding of "0" counts as empty, and nothing is pasted.
        If C_클립보드컨트롤.연동변수 <> "0" Then
            Dim colng As Integer
            C_스크립.컨트롤변수.Add(New 옵션_컨트롤)
            colng = C_스크립.컨트롤변수.Count - 1
            C_스크립.컨트롤변수(colng).탭 = 선택탭
            ' The paste goes to the last empty cell clicked, found from the add button's position
            ' minus the panel offset.
            C_스크립.컨트롤변수(colng).위치크기 = New Rectangle(컨트롤_추가_버튼.Left - 컨트롤_패널.Left, 컨트롤_추가_버튼.Top - 컨트롤_패널.Top, C_클립보드컨트롤.위치크기.Width, C_클립보드컨트롤.위치크기.Height)
            C_스크립.컨트롤변수(colng).타입 = C_클립보드컨트롤.타입
            C_스크립.컨트롤변수(colng).라벨 = C_클립보드컨트롤.라벨
            C_스크립.컨트롤변수(colng).기본값 = C_클립보드컨트롤.기본값
            C_스크립.컨트롤변수(colng).연동변수 = C_클립보드컨트롤.연동변수
            C_스크립.컨트롤변수(colng).활성화 = C_클립보드컨트롤.활성화
            C_스크립.컨트롤변수(colng).컨트롤크기 = C_클립보드컨트롤.컨트롤크기
            C_스크립.컨트롤변수(colng).테두리 = C_클립보드컨트롤.테두리
            C_스크립.컨트롤변수(colng).라벨_컨트롤.Width = C_클립보드컨트롤.라벨_컨트롤.Width

            If C_클립보드컨트롤.타입 = 1 Then
                Call 셋_리스트목록_하위콤보설정_루틴(C_스크립.컨트롤변수(colng), C_클립보드컨트롤.연동변수)
            End If

            C_스크립.컨트롤변수(colng).콤보_컨트롤.SelectedItem = C_클립보드컨트롤.콤보_컨트롤.SelectedItem
            C_스크립.컨트롤변수(colng).텍스트_컨트롤.Text = C_클립보드컨트롤.텍스트_컨트롤.Text
            C_스크립.컨트롤변수(colng).체크_컨트롤.Checked = C_클립보드컨트롤.체크_컨트롤.Checked
            C_스크립.컨트롤변수(colng).비트맵 = C_클립보드컨트롤.비트맵.Clone
            컨트롤_패널.Controls.Add(C_스크립.컨트롤변수(colng))

            C_스크립.컨트롤변수(colng).Left = C_스크립.컨트롤변수(colng).위치.X
            C_스크립.컨트롤변수(colng).Top = C_스크립.컨트롤변수(colng).위치.Y
            C_스크립.컨트롤변수(colng).Width = C_클립보드컨트롤.Width
            C_스크립.컨트롤변수(colng).Height = C_클립보드컨트롤.Height
            C_스크립.컨트롤변수(colng).활성화 = False
            C_스크립.컨트롤변수(colng).Visible = True
            C_스크립.컨트롤변수(colng).Enabled = False
            C_스크립.컨트롤변수(colng).셋_오픈컨트롤_셋팅()
            설정_옵션_기본값_계산(C_스크립.컨트롤변수(colng))
            C_스크립.컨트롤변수(colng).Show()
            ' The cut source is removed by reference, so index shifts since the cut do not
            ' matter. It is cleared afterwards so a second paste only duplicates.
            If 잘라내기 > 0 Then
                Try
                    컨트롤_패널.Controls.Remove(잘라내기_컨트롤)
                Catch ex As Exception

                End Try
                Try
                    C_스크립.컨트롤변수.Remove(잘라내기_컨트롤)
                Catch ex As Exception

                End Try
                잘라내기 = 0
                잘라내기_컨트롤 = Nothing
            End If
            C_스크립_메인_폼.스크립편집중 = True
            전체_비활성화()
            컨트롤_패널.Refresh()

        End If

    End Sub


    Private Sub 스크립_제어판_폼_PreviewKeyDown(sender As Object, e As PreviewKeyDownEventArgs) Handles Me.PreviewKeyDown

    End Sub

    ''' <summary>
    ''' After an empty-cell click the add button holds focus, so Ctrl+V arrives here and pastes into
    ''' that cell.
    ''' </summary>
    Private Sub 컨트롤_추가_버튼_PreviewKeyDown(sender As Object, e As PreviewKeyDownEventArgs) Handles 컨트롤_추가_버튼.PreviewKeyDown
        If (e.Control = True) And (e.KeyCode = Keys.V) Then
            컨트롤_선택붙이기_버튼_루틴()
        End If
    End Sub

    Private Sub 탭이동_패널_Paint(sender As Object, e As PaintEventArgs) Handles 탭이동_패널.Paint

    End Sub

    Private Sub 탭_버튼0_Click(sender As Object, e As EventArgs) Handles 탭_버튼0.Click

    End Sub

    Private Sub 탭_버튼9_Click(sender As Object, e As EventArgs) Handles 탭_버튼9.Click

    End Sub
End Class
