''' <summary>
''' Shows a numbered help image in a picture box and places the form next to the window that number
''' belongs to. The image is copied from a picture box on 게임설정_패널, and the form is sized to fit it.
''' The form handles its own moving and resizing: MouseDown picks a mode from where the pointer is,
''' MouseMove applies it, and MouseUp clears it. Closing only hides the form, so the same instance
''' is reused by later calls to 셋_뉴폼로드.
''' </summary>
Public Class 스크립_도움말_폼

    Public Sub 셋_뉴폼로드(ByVal 번호 As Integer)
        ' Any failure, such as no control matching the built name, is caught silently and the form
        ' keeps its previous image, place and size.
        Try
            Dim 해당이미지 As PictureBox = Nothing
            ' The number is padded to two digits: 5 gives "005", whose right two characters make
            ' "도움말_이미지05", while 12 gives "도움말_이미지12".
            Dim 이미지이름 As String = "도움말_이미지" & Strings.Right("00" & Trim(번호), 2)

            해당이미지 = DirectCast(게임설정_패널.Controls(이미지이름), PictureBox)
            도움말_픽처박스.Image = 해당이미지.Image

            ' Numbers up to 30 sit at an offset from the main form, and 31 to 35 sit just right of
            ' their script window, top-aligned; any other number keeps the current location.
            If 번호 <= 30 Then

                Me.Location = New Point(기본메인_폼.Left + 160, 기본메인_폼.Top + 100)

            ElseIf 번호 = 31 Then

                Me.Location = New Point(C_스크립_좌표변수박스_폼.Left + C_스크립_좌표변수박스_폼.Width, C_스크립_좌표변수박스_폼.Top)
            ElseIf 번호 = 32 Then

                Me.Location = New Point(C_스크립_이미지박스_폼.Left + C_스크립_이미지박스_폼.Width, C_스크립_이미지박스_폼.Top)
            ElseIf 번호 = 33 Then

                Me.Location = New Point(C_스크립_제어판_폼.Left + C_스크립_제어판_폼.Width, C_스크립_제어판_폼.Top)
            ElseIf 번호 = 34 Then

                Me.Location = New Point(C_스크립_프리뷰_폼.Left + C_스크립_프리뷰_폼.Width, C_스크립_프리뷰_폼.Top)
            ElseIf 번호 = 35 Then

                Me.Location = New Point(C_스크립_서브목록_폼.Left + C_스크립_서브목록_폼.Width, C_스크립_서브목록_폼.Top)
            End If

            ' Width is the image width plus 32, and height is the image height plus 50, capped at
            ' 300: a 400x200 image gives 432x250, and a 400x600 image gives 432x300.
            Me.Size = New Point(도움말_픽처박스.Image.Width + 32, IIf(도움말_픽처박스.Image.Height < 250, 도움말_픽처박스.Image.Height + 50, 300))
            Me.Refresh()

        Catch ex As Exception

        End Try


    End Sub

    Private Sub 스크립_도움말_폼_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing

        ' Cancelling the close and hiding keeps the instance alive for the next help request.
        e.Cancel = True
        Me.Hide()

    End Sub

    Private Sub 스크립_도움말_폼_Load(sender As Object, e As EventArgs) Handles Me.Load

    End Sub

    '도움말 폼 이동 및 크기조정
    Dim 눌림 As Integer
    ''' <summary>
    ''' 눌림 holds the mode: 0 is idle, 1 is move, 2 is corner resize, 3 is right-edge resize and 4 is
    ''' bottom-edge resize. 폼이동좌표 holds the press point in X and Y and the gap to the right and
    ''' bottom edges in Width and Height.
    ''' </summary>
    Dim 폼이동좌표 As Rectangle

    Private Sub 스크립_도움말_폼_MouseMove(sender As Object, e As MouseEventArgs) Handles Me.MouseMove

        If 눌림 = 0 Then

            If Me.Width - e.X < 8 And Me.Height - e.Y < 8 Then      '크기조정 NWSE
                Me.Cursor = Cursors.SizeNWSE
            ElseIf Me.Width - e.X < 8 And e.Y > 28 Then    '크기조정 WE
                Me.Cursor = Cursors.SizeWE
            ElseIf Me.Height - e.Y < 8 Then                         '크기조정 NS
                Me.Cursor = Cursors.SizeNS
            Else                                                    '마우스 기본
                Me.Cursor = Cursors.Arrow
            End If
        End If

        If 눌림 = 1 Then
            ' Mouse coordinates are relative to the form, so the pointer's offset from the press
            ' point is added to the location on each event.
            Me.Location = New Point(Me.Location.X + (e.X - 폼이동좌표.X), Me.Location.Y + (e.Y - 폼이동좌표.Y)) '이동

        ElseIf 눌림 = 2 Then
            ' The pointer position plus the stored gap keeps the edge the same distance from the
            ' pointer: with a width of 300 and a press at x 295 the gap is 5, so dragging to x 350
            ' gives a width of 355.
            Me.Size = New Point(e.X + 폼이동좌표.Width, e.Y + 폼이동좌표.Height)       '크기조정 NWSE
            Me.Refresh()
        ElseIf 눌림 = 3 Then
            Me.Size = New Point(e.X + 폼이동좌표.Width, Me.Size.Height)       '크기조정 WE
            Me.Refresh()
        ElseIf 눌림 = 4 Then
            Me.Size = New Point(Me.Size.Width, e.Y + 폼이동좌표.Height)     '크기조정 NS
            Me.Refresh()
        End If

    End Sub

    Private Sub 스크립_도움말_폼_MouseUp(sender As Object, e As MouseEventArgs) Handles Me.MouseUp
        눌림 = 0
        Me.Cursor = Cursors.Arrow
        폼이동좌표 = New Rectangle(0, 0, 0, 0)
        Me.Refresh()
    End Sub

    Private Sub 스크립_도움말_폼_MouseDown(sender As Object, e As MouseEventArgs) Handles Me.MouseDown
        ' These use the same zones as MouseMove, so the cursor shown while hovering matches the
        ' mode that starts.
        If Me.Width - e.X < 8 And Me.Height - e.Y < 8 Then      '크기조정 NWSE
            눌림 = 2
            Me.Cursor = Cursors.SizeNWSE
        ElseIf Me.Width - e.X < 8 And e.Y > 28 Then    '크기조정 WE
            눌림 = 3
            Me.Cursor = Cursors.SizeWE
        ElseIf Me.Height - e.Y < 8 Then                         '크기조정 NS
            눌림 = 4
            Me.Cursor = Cursors.SizeNS
        Else                                                    '마우스 기본
            눌림 = 1
            Me.Cursor = Cursors.Arrow
        End If
        폼이동좌표 = New Rectangle(e.X, e.Y, Me.Width - e.X, Me.Height - e.Y)

    End Sub


    Private Sub 스크립_도움말_창닫기_버튼_Click(sender As Object, e As EventArgs) Handles 도움말_창닫기_버튼.Click
        Me.Hide()
    End Sub

    Private Sub RichTextBox1_TextChanged(sender As Object, e As EventArgs)

    End Sub

    Private Sub PictureBox1_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub 도움말_비율맞추기_버튼_Click(sender As Object, e As EventArgs) Handles 도움말_비율맞추기_버튼.Click

        ' This restores the image's full height without the 300 cap used when loading.
        Me.Size = New Point(도움말_픽처박스.Image.Width + 32, 도움말_픽처박스.Image.Height + 50)

    End Sub
End Class
