Imports System.ComponentModel
Imports System.Drawing.Imaging


Public Class 스크립_미니뷰_폼


    Dim 눌림 As Int32
    Dim 폼이동좌표 As Rectangle
    Private ADB구분 As Int32
    Private 사진로딩완료 As Int32 = 0
    Dim 수정 As Int32 = 0
    Dim 창닫기 As Int32 = 0

    Public 클릭비트맵 As New Bitmap(200, 200)

    Public 표시좌표1 As New Rectangle(-1, -1, 0, 0)

    Public 표시렉트1 As New Rectangle(-1, -1, 0, 0)

    Public 표시좌표기준 As Int32
    Public 표시렉트기준 As Int32

    Public 마우스클릭좌표 As New Rectangle(-1, -1, 0, 0)

    Public 드래그방향 As New Point(0, 0)
    Dim 마우스좌표 As Rectangle
    Dim 마우스무브좌표 As Rectangle
    Dim 마우스다운좌표 As Rectangle

    Dim 마우스_엔터 As Int32

    Private 스케일X As Single = 1
    Private 스케일Y As Single = 1
    Private 리턴창 As Int32 = 0

    Dim 확대축소 As Int32 = 1

    Private 화면위치 As New PointF(0.5, 0.5)

    Public Sub 스샷_이미지배열_생성_루틴()
        Dim 임시렉트 As New Rectangle

        클릭비트맵 = New Bitmap(200, 200)


        Try
            ' A point selection has no area to capture.
            If 마우스클릭좌표.Width = 0 Or 마우스클릭좌표.Height = 0 Then Exit Sub
            임시렉트 = New Rectangle(마우스클릭좌표.X, 마우스클릭좌표.Y, 마우스클릭좌표.Width, 마우스클릭좌표.Height)

            임시렉트 = C_스크립.셋_스케일렉트(임시렉트, C_스크립_외부이미지박스_폼.S_배열_이미지_기준좌표2_옵션.선택기준)
            If 임시렉트.Width = 0 Or 임시렉트.Height = 0 Then Exit Sub

        Catch ex As Exception
            Exit Sub
        End Try

        If C_기기연결 = False Then
            MsgBox("연결된 디바이스가 없습니다.", MsgBoxStyle.OkOnly, Nothing)
            If C_접속_폼.Visible = False Then C_접속_폼.Show(기본메인_폼)
            C_접속_폼.Location = New Point(기본메인_폼.Left + 8, 기본메인_폼.Top + 88)
            Exit Sub
        End If

        Try
            ' The raw screen data is taken from the device before the region is cut into an image.
            C_ADB.COM_RAW("SET/" & C_선택셋팅파일명 & "." & C_스크립.게임이니셜 & "P", 임시렉트, "")
            클릭비트맵 = C_ADB.RAW2IMG("SET/" & C_선택셋팅파일명 & "." & C_스크립.게임이니셜 & "P", 임시렉트, 마우스클릭좌표)
        Catch ex As Exception

        End Try

    End Sub

    Public Sub 셋_뉴폼_로드(ByVal 구분 As Int32, ByVal 기본좌표 As Rectangle, ByVal 기본렉트 As Rectangle)
        수정 = 0
        확대축소 = 1
        표시좌표1 = 기본좌표
        표시렉트1 = 기본렉트
        리턴창 = 구분

        If C_기기연결 = False Then
            MsgBox("연결된 디바이스가 없습니다.", MsgBoxStyle.OkOnly, Nothing)
            If C_접속_폼.Visible = False Then C_접속_폼.Show(기본메인_폼)
            C_접속_폼.Location = New Point(기본메인_폼.Left + 8, 기본메인_폼.Top + 88)
            Exit Sub
        End If

        셋_리사이즈(확대축소)
        Try
            ' Shows the last preview image at once while the fresh capture runs in the background.
            Me.미리보기_창.Image = C_스크립_프리뷰_폼.미리보기_창.Image
        Catch ex As Exception

        End Try

        My.Application.DoEvents()

        미리보기용_백그라운드_스타트_루틴(1)

    End Sub

    Public Sub 미리보기용_백그라운드_스타트_루틴(ByVal 구분 As Int32)
        ' RunWorkerAsync throws if the worker is busy, so this waits for the previous capture to
        ' finish.
        Do Until 미리보기용_백그라운드.IsBusy = False
            Delay2_밀리초(100)
        Loop

        ADB구분 = 구분
        미리보기용_백그라운드.RunWorkerAsync()
    End Sub

    Private Sub 미리보기용_백그라운드_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles 미리보기용_백그라운드.DoWork
        C_시작시간 = Now()
        Select Case ADB구분
            Case 1
                ' The first argument is 1 for the live screen and 0 for the still screen. Code 11
                ' captures nothing.
                C_ADB.COM_SCREEN(1, "SET/" & C_창이름 & "_SCR.RAW", "3") '라이브 화면
            Case 2
                C_ADB.COM_SCREEN(0, "SET/" & C_창이름 & "_SCR.RAW", "3") '정지 화면
            Case 11
        End Select

    End Sub

    Private Sub 미리보기용_백그라운드_RunWorkerCompleted(ByVal sender As System.Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles 미리보기용_백그라운드.RunWorkerCompleted
        Select Case ADB구분
            Case 1
                Me.미리보기_창.Image = C_ADB.스샷비트맵 '라이브 화면
                My.Application.DoEvents()
                사진로딩완료 = 1
            Case 2
                Me.미리보기_창.Image = C_ADB.스샷비트맵 '정지 화면
                My.Application.DoEvents()
                사진로딩완료 = 1
            Case 11
        End Select
        ' The preview form gets its own copy, not the bitmap shown here.
        C_스크립_프리뷰_폼.스샷이미지교체_루틴(C_ADB.스샷비트맵.Clone())

    End Sub

    Private Sub 스크립_미니뷰_폼_MouseWheel(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseWheel
        ' Deltas under 20 are ignored. Zoom stays between 1 and 4.
        If My.Computer.Keyboard.CtrlKeyDown = True AndAlso Math.Abs(e.Delta) >= 20 Then ' CTRL 키와 휠을 함께 누른 경우 줌인
            If e.Delta > 0 Then ' 휠을 굴려 올린 경우
                확대축소 += 1
            Else
                확대축소 -= 1
            End If
            If 확대축소 <= 1 Then 확대축소 = 1
            If 확대축소 >= 4 Then 확대축소 = 4
            셋_리사이즈(확대축소)
        End If
    End Sub

    Private Sub 스크립_미니뷰_폼_Deactivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Deactivate
        ' Losing focus hides the form.
        Me.Visible = False
    End Sub

    Private Sub 스크립_미니뷰_폼_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Closing is always cancelled so this one instance can be reused. Hide it with Visible =
        ' False instead.
        e.Cancel = True
    End Sub

    Private Sub 스크립_미니뷰_폼_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        셋_리사이즈(0)

    End Sub

    Private Sub 미니뷰_폼_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove
        If 눌림 = 0 Then '마우스에 의한 이벤트가 없으면 마우스 포인터의 모양을 바꿉니다.
            ' The form has no border, so resizing is done by hand: an 8-pixel grip on the right
            ' and bottom edges. The top 28 pixels are left out of the right-edge grip.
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

        ElseIf 눌림 = 2 Then

            ' All three grips change only the width. The Resize handler then sets the height from
            ' the aspect ratio. 폼이동좌표.Width keeps the edge at the same distance from the cursor.
            Me.Size = New Point(e.X + 폼이동좌표.Width, Me.Height) '폼 크기를 조절합니다.

            Me.Refresh()
        ElseIf 눌림 = 3 Then

            Me.Size = New Point(e.X + 폼이동좌표.Width, Me.Height) '폼 크기를 조절합니다.

            Me.Refresh()
        ElseIf 눌림 = 4 Then

            Me.Size = New Point(e.X + 폼이동좌표.Width, Me.Height) '폼 크기를 조절합니다.

            Me.Refresh()
        End If
    End Sub

    Private Sub 미니뷰_폼_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseUp

        눌림 = 0
        Me.Cursor = Cursors.Arrow
        폼이동좌표 = New Rectangle(0, 0, 0, 0)
        Me.Refresh()

    End Sub

    Private Sub 미니뷰_폼_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseDown
        '마우스 클릭시 커서의 위치에 따른 이벤트를 지정합니다.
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


    Private Sub 미니뷰_미리보기_배경패널_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles 미니뷰_미리보기_배경패널.MouseUp
        눌림 = 0
        미니뷰_미리보기_배경패널.Cursor = Cursors.Arrow
        미리보기_창.Enabled = True

        미니뷰_미리보기_배경패널.Capture = False
    End Sub

    Private Sub 미니뷰_미리보기_배경패널_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles 미니뷰_미리보기_배경패널.Paint

    End Sub


    Private Sub 미니뷰_미리보기_배경패널_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles 미니뷰_미리보기_배경패널.MouseMove
        창닫기 = 0
        If 눌림 = -1 Then
            미니뷰_미리보기_배경패널.Capture = True
            If My.Computer.Keyboard.CtrlKeyDown = True Then ' CTRL을 누르면서 드레그하면 화면 표시영역을 이동합니다
                미니뷰_미리보기_배경패널.Cursor = Cursors.NoMove2D

                ' The first move after a Ctrl press on the picture only records the start point.
                If 마우스다운좌표.X = -10 And 마우스다운좌표.Y = -10 Then
                    마우스다운좌표.X = e.X
                    마우스다운좌표.Y = e.Y
                End If

                If 마우스다운좌표.X = e.X And 마우스다운좌표.Y = e.Y Then Exit Sub

                ' 마우스다운좌표 is reset on every step, so each offset is the change since the last
                ' event.
                Dim 엑소프셋 As Point

                엑소프셋.X = e.X - 마우스다운좌표.X
                엑소프셋.Y = e.Y - 마우스다운좌표.Y

                마우스다운좌표 = New Rectangle(e.X, e.Y, 0, 0)

                '로서 재끼지 좀 못하게
                If 미리보기_창.Left + 미리보기_창.Width <= 미니뷰_미리보기_배경패널.Width And 엑소프셋.X <= 0 Then 엑소프셋.X = 0
                If 미리보기_창.Top + 미리보기_창.Height <= 미니뷰_미리보기_배경패널.Height And 엑소프셋.Y <= 0 Then 엑소프셋.Y = 0

                If 미리보기_창.Left >= 0 And 엑소프셋.X >= 0 Then 엑소프셋.X = 0
                If 미리보기_창.Top >= 0 And 엑소프셋.Y >= 0 Then 엑소프셋.Y = 0

                메인_미리보기_위치조절(엑소프셋)
                Application.DoEvents()
            End If
            Exit Sub
        End If

        Exit Sub

    End Sub

    Private Sub 미니뷰_미리보기_배경패널_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles 미니뷰_미리보기_배경패널.MouseDown
        ' Ctrl+press starts a pan. The picture is disabled until the panel's MouseUp turns it back
        ' on.
        If My.Computer.Keyboard.CtrlKeyDown = True Then ' CTRL
            눌림 = -1 ' CTRL + MOUSE DOWN 은 화면 이동을 의미합니다
            미리보기_창.Enabled = False
            미니뷰_미리보기_배경패널.Cursor = Cursors.NoMove2D
            마우스다운좌표 = New Rectangle(e.X, e.Y, 0, 0)

        Else
            미니뷰_미리보기_배경패널.Cursor = Cursors.Arrow
            Exit Sub
        End If


    End Sub

    Private Sub 미리보기_창_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles 미리보기_창.MouseEnter

        마우스_엔터 = 1
        창닫기 = 0
        미리보기_창.Refresh()
        Me.Cursor = Cursors.Arrow
    End Sub

    Private Sub 미리보기_창_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles 미리보기_창.MouseLeave
        마우스_엔터 = 0
        미리보기_창.Refresh()
        ' The form only closes on leaving after a selection has been passed on.
        If 수정 = 1 Then 창닫기 = 1


    End Sub


    Private Sub 미리보기_창_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles 미리보기_창.MouseMove
        마우스좌표.X = e.X
        마우스좌표.Y = e.Y

        If My.Computer.Keyboard.CtrlKeyDown = False Then 미리보기_창.Cursor = Cursors.Arrow

        If 눌림 = -1 Then ' 영역지정
            If My.Computer.Keyboard.CtrlKeyDown = True Then Exit Sub
            ' 마우스무브좌표.X > 0 means a drag of an existing selection. X,Y hold the grab offset inside
            ' it and Width,Height its old corner. Otherwise the drag resizes from the anchor set
            ' on MouseDown.
            If 마우스무브좌표.X > 0 Then
                If My.Computer.Keyboard.ShiftKeyDown = True Then
                    ' With Shift the move is locked to the axis that moved farther. The other axis
                    ' returns to its original position.
                    If Math.Abs(Int(e.X * 스케일X) - (마우스무브좌표.Width + 마우스무브좌표.X)) > Math.Abs(Int(e.Y * 스케일Y) - (마우스무브좌표.Height + 마우스무브좌표.Y)) Then

                        마우스클릭좌표.X = Int(e.X * 스케일X) - 마우스무브좌표.X
                        마우스클릭좌표.Y = 마우스무브좌표.Height
                    ElseIf Math.Abs(Int(e.X * 스케일X) - (마우스무브좌표.Width + 마우스무브좌표.X)) < Math.Abs(Int(e.Y * 스케일Y) - (마우스무브좌표.Height + 마우스무브좌표.Y)) Then
                        마우스클릭좌표.X = 마우스무브좌표.Width
                        마우스클릭좌표.Y = Int(e.Y * 스케일Y) - 마우스무브좌표.Y

                    End If

                Else
                    마우스클릭좌표.X = Int(e.X * 스케일X) - 마우스무브좌표.X
                    마우스클릭좌표.Y = Int(e.Y * 스케일Y) - 마우스무브좌표.Y
                End If
                ' Keeps a 3-pixel margin from every device edge. This rule is applied again in the
                ' key handler.
                If 마우스클릭좌표.X < 3 Then 마우스클릭좌표.X = 3
                If 마우스클릭좌표.Y < 3 Then 마우스클릭좌표.Y = 3
                If 마우스클릭좌표.X + 마우스클릭좌표.Width + 3 > C_스크립.스크립해상도.X Then 마우스클릭좌표.X = C_스크립.스크립해상도.X - 마우스클릭좌표.Width - 3
                If 마우스클릭좌표.Y + 마우스클릭좌표.Height + 3 > C_스크립.스크립해상도.Y Then 마우스클릭좌표.Y = C_스크립.스크립해상도.Y - 마우스클릭좌표.Height - 3

                좌표넘기기()
            Else
                마우스클릭좌표.Width = Int(e.X * 스케일X) - 마우스클릭좌표.X

                ' With Shift the size is forced square but keeps the sign of the vertical drag.
                If My.Computer.Keyboard.ShiftKeyDown = True Then

                    If Int(e.Y * 스케일Y) - 마우스클릭좌표.Y < 0 Then
                        마우스클릭좌표.Height = 0 - Math.Abs(마우스클릭좌표.Width)
                    Else
                        마우스클릭좌표.Height = Math.Abs(마우스클릭좌표.Width)
                    End If
                Else
                    마우스클릭좌표.Height = Int(e.Y * 스케일Y) - 마우스클릭좌표.Y
                End If

                If 마우스클릭좌표.Width + 마우스클릭좌표.X < 3 Then 마우스클릭좌표.Width = 0 - 마우스클릭좌표.X + 3
                If 마우스클릭좌표.Height + 마우스클릭좌표.Y < 3 Then 마우스클릭좌표.Height = 0 - 마우스클릭좌표.Y + 3

                ' A size limit of the resolution minus 6 leaves the 3-pixel margin on both sides
                ' in either drag direction.
                If 마우스클릭좌표.Width > C_스크립.스크립해상도.X - 6 Then 마우스클릭좌표.Width = C_스크립.스크립해상도.X - 6
                If 마우스클릭좌표.Height > C_스크립.스크립해상도.Y - 6 Then 마우스클릭좌표.Height = C_스크립.스크립해상도.Y - 6

                If 마우스클릭좌표.Width < 0 - (C_스크립.스크립해상도.X - 6) Then 마우스클릭좌표.Width = 0 - (C_스크립.스크립해상도.X - 6)
                If 마우스클릭좌표.Height < 0 - (C_스크립.스크립해상도.Y - 6) Then 마우스클릭좌표.Height = 0 - (C_스크립.스크립해상도.Y - 6)

                If 마우스클릭좌표.X < 3 Then 마우스클릭좌표.X = 3
                If 마우스클릭좌표.Y < 3 Then 마우스클릭좌표.Y = 3
                If 마우스클릭좌표.X + 마우스클릭좌표.Width + 3 > C_스크립.스크립해상도.X Then 마우스클릭좌표.Width = C_스크립.스크립해상도.X - 마우스클릭좌표.X - 3
                If 마우스클릭좌표.Y + 마우스클릭좌표.Height + 3 > C_스크립.스크립해상도.Y Then 마우스클릭좌표.Height = C_스크립.스크립해상도.Y - 마우스클릭좌표.Y - 3

                좌표넘기기()

            End If

        End If

        미리보기_창.Refresh()
        Exit Sub

    End Sub


    Private Sub 미리보기_창_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles 미리보기_창.MouseDown
        If My.Computer.Keyboard.CtrlKeyDown = True Then ' CTRL + MOUSE DOWN
            '화면 이동
            눌림 = -1
            미리보기_창.Enabled = False
            미니뷰_미리보기_배경패널.Cursor = Cursors.NoMove2D
            마우스다운좌표 = New Rectangle(-10, -10, 0, 0)
            '화면 이동 끝

        Else
            미리보기_창.Cursor = Cursors.Arrow
            마우스다운좌표 = New Rectangle(e.X, e.Y, 0, 0)

            ' A press inside the current selection starts a move. A press elsewhere starts a new
            ' selection at zero size. Presses within 3 device pixels of the top or left edge start
            ' nothing.
            If 마우스클릭좌표.X > 0 And 마우스클릭좌표.Contains(CInt(e.X * 스케일X), CInt(e.Y * 스케일Y)) = True Then '영역 이동 혹은 크기변화

                눌림 = -1
                마우스무브좌표.Width = 마우스클릭좌표.X
                마우스무브좌표.Height = 마우스클릭좌표.Y

                마우스무브좌표.X = Int(e.X * 스케일X) - 마우스클릭좌표.X
                마우스무브좌표.Y = Int(e.Y * 스케일Y) - 마우스클릭좌표.Y
            ElseIf Int(e.X * 스케일X) >= 3 And Int(e.Y * 스케일Y) >= 3 Then
                눌림 = -1
                마우스클릭좌표.X = Int(e.X * 스케일X)
                마우스클릭좌표.Y = Int(e.Y * 스케일Y)
                마우스클릭좌표.Width = 0
                마우스클릭좌표.Height = 0
                마우스무브좌표.X = 0
                마우스무브좌표.Y = 0
            End If

        End If

    End Sub

    Private Sub 미리보기_창_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles 미리보기_창.MouseUp
        눌림 = 0
        미리보기_창.Cursor = Cursors.Arrow

        If My.Computer.Keyboard.CtrlKeyDown = True Then Exit Sub ' CTRL + MOUSE DOWN 은 화면 이동
        ' A press and release at the same spot collapses a selection larger than 500x300 to a
        ' point at the cursor.
        If 마우스클릭좌표.Width > 500 Or 마우스클릭좌표.Height > 300 Then ' or 드레그 아닌 클릭
            If 마우스다운좌표.X = e.X And 마우스다운좌표.Y = e.Y Then
                마우스클릭좌표.X = Int(e.X * 스케일X)
                마우스클릭좌표.Y = Int(e.Y * 스케일Y)
                마우스클릭좌표.Width = 0
                마우스클릭좌표.Height = 0
            End If
        End If
        ' Negative sizes from an up-or-left drag are normalised here. 드래그방향 records the flip so
        ' 좌표넘기기 can restore the order of the corners.
        If 마우스클릭좌표.Width < 0 Then
            마우스클릭좌표.X = 마우스클릭좌표.X + 마우스클릭좌표.Width
            마우스클릭좌표.Width = Math.Abs(마우스클릭좌표.Width)
            드래그방향.X = 1
        Else
            드래그방향.X = 0
        End If
        If 마우스클릭좌표.Height < 0 Then
            마우스클릭좌표.Y = 마우스클릭좌표.Y + 마우스클릭좌표.Height
            마우스클릭좌표.Height = Math.Abs(마우스클릭좌표.Height)
            드래그방향.Y = 1
        Else
            드래그방향.Y = 0
        End If

        If 마우스클릭좌표.X >= 0 Then 미리보기_창.Refresh()

        마우스무브좌표.X = 0
        마우스무브좌표.Y = 0

        좌표넘기기()

    End Sub

    Private Sub 미리보기_창_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles 미리보기_창.Paint

        Try


            If 표시좌표1.X > 0 And 표시좌표1.Y > 0 Then
                If 표시좌표1.Width > 0 And 표시좌표1.Height > 0 Then
                    ' 표시좌표1 holds two points, not a size: a line runs from (X,Y) to
                    ' (Width,Height). When Width or Height is zero it is drawn as a single point
                    ' marker instead.
                    e.Graphics.DrawLine(Pens.White, 표시좌표1.X / 스케일X, 표시좌표1.Y / 스케일Y, 표시좌표1.Width / 스케일X, 표시좌표1.Height / 스케일Y)
                    e.Graphics.FillEllipse(Brushes.Yellow, 표시좌표1.X / 스케일X - 3, 표시좌표1.Y / 스케일Y - 3, 6, 6)
                    e.Graphics.FillRectangle(Brushes.White, 표시좌표1.Width / 스케일X - 3, 표시좌표1.Height / 스케일Y - 3, 6, 6)
                Else
                    e.Graphics.DrawEllipse(Pens.Black, CInt(표시좌표1.X / 스케일X) - 6, CInt(표시좌표1.Y / 스케일Y) - 6, 12, 12)
                    e.Graphics.DrawEllipse(Pens.White, CInt(표시좌표1.X / 스케일X) - 5, CInt(표시좌표1.Y / 스케일Y) - 5, 10, 10)
                    e.Graphics.DrawEllipse(Pens.White, CInt(표시좌표1.X / 스케일X) - 1, CInt(표시좌표1.Y / 스케일Y) - 1, 2, 2)
                End If
            End If
            If 표시렉트1.X > 0 And 표시렉트1.Y > 0 Then
                If 표시렉트1.Width > 0 And 표시렉트1.Height > 0 Then
                    e.Graphics.DrawRectangle(Pens.White, 표시렉트1.X / 스케일X, 표시렉트1.Y / 스케일Y, 표시렉트1.Width / 스케일X, 표시렉트1.Height / 스케일Y)
                End If
            End If
        Catch ex As Exception

        End Try

        If 마우스_엔터 = 1 Then
            Try
                e.Graphics.DrawLine(Pens.Cyan, 0, 마우스좌표.Y, 미리보기_창.Width, 마우스좌표.Y)
                e.Graphics.DrawLine(Pens.Cyan, 마우스좌표.X, 0, 마우스좌표.X, 미리보기_창.Height)
                e.Graphics.DrawEllipse(Pens.Cyan, 마우스좌표.X - 6, 마우스좌표.Y - 6, 12, 12)
            Catch ex As Exception

            End Try

        End If


        Try
            If 마우스클릭좌표.X > 0 And 마우스클릭좌표.Y > 0 Then
                If 마우스클릭좌표.Width <> 0 And 마우스클릭좌표.Height <> 0 Then
                    e.Graphics.DrawRectangle(Pens.Red, 마우스클릭좌표.X / 스케일X, 마우스클릭좌표.Y / 스케일Y, 마우스클릭좌표.Width / 스케일X, 마우스클릭좌표.Height / 스케일Y)
                ElseIf 마우스클릭좌표.Width = 0 And 마우스클릭좌표.Height = 0 Then
                    e.Graphics.DrawEllipse(Pens.Black, CInt(마우스클릭좌표.X / 스케일X) - 6, CInt(마우스클릭좌표.Y / 스케일Y) - 6, 12, 12)
                    e.Graphics.DrawEllipse(Pens.Red, CInt(마우스클릭좌표.X / 스케일X) - 5, CInt(마우스클릭좌표.Y / 스케일Y) - 5, 10, 10)
                    e.Graphics.DrawEllipse(Pens.Red, CInt(마우스클릭좌표.X / 스케일X) - 1, CInt(마우스클릭좌표.Y / 스케일Y) - 1, 2, 2)
                ElseIf 마우스클릭좌표.Width = 0 Or 마우스클릭좌표.Height = 0 Then
                    e.Graphics.DrawLine(Pens.Red, 마우스클릭좌표.X / 스케일X, 마우스클릭좌표.Y / 스케일Y, 마우스클릭좌표.X / 스케일X + 마우스클릭좌표.Width / 스케일X, 마우스클릭좌표.Y / 스케일Y + 마우스클릭좌표.Height / 스케일Y)
                End If
                ' While the button is down the drag is not yet normalised. It is drawn again from
                ' its true top-left corner.
                If 마우스클릭좌표.Width < 0 Or 마우스클릭좌표.Height < 0 Then
                    Dim 임시클릭렉트 As Rectangle = 마우스클릭좌표
                    If 마우스클릭좌표.Width < 0 Then
                        임시클릭렉트.X = 마우스클릭좌표.X + 마우스클릭좌표.Width
                        임시클릭렉트.Width = Math.Abs(마우스클릭좌표.Width)
                    End If
                    If 마우스클릭좌표.Height < 0 Then
                        임시클릭렉트.Y = 마우스클릭좌표.Y + 마우스클릭좌표.Height
                        임시클릭렉트.Height = Math.Abs(마우스클릭좌표.Height)
                    End If
                    If 마우스클릭좌표.Width = 0 Or 마우스클릭좌표.Height = 0 Then
                        e.Graphics.DrawLine(Pens.Red, 임시클릭렉트.X / 스케일X, 임시클릭렉트.Y / 스케일Y, 임시클릭렉트.X / 스케일X + 임시클릭렉트.Width / 스케일X, 임시클릭렉트.Y / 스케일Y + 임시클릭렉트.Height / 스케일Y)
                    Else
                        e.Graphics.DrawRectangle(Pens.Red, 임시클릭렉트.X / 스케일X, 임시클릭렉트.Y / 스케일Y, 임시클릭렉트.Width / 스케일X, 임시클릭렉트.Height / 스케일Y)
                    End If
                End If
            End If
        Catch

        End Try


    End Sub
    Private Sub 포커스_PreviewKeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.PreviewKeyDownEventArgs) Handles 포커스.PreviewKeyDown

        ' X = -1 means nothing is selected yet. Arrow keys are ignored during a drag.
        If 마우스클릭좌표.X = -1 Then Exit Sub
        If 눌림 = -1 Then Exit Sub
        Dim 배수 As Int32 = 1
        ' Ctrl moves by 5 pixels instead of 1. Shift resizes instead of moving, down to a minimum
        ' of 2x2.
        If My.Computer.Keyboard.CtrlKeyDown = True Then 배수 = 5
        If My.Computer.Keyboard.ShiftKeyDown = True Then

            If e.KeyCode = Keys.Right Then
                마우스클릭좌표.Width += 배수
            ElseIf e.KeyCode = Keys.Left Then
                마우스클릭좌표.Width -= 배수
            ElseIf e.KeyCode = Keys.Up Then
                마우스클릭좌표.Height -= 배수
            ElseIf e.KeyCode = Keys.Down Then
                마우스클릭좌표.Height += 배수
            End If
            If 마우스클릭좌표.Width < 2 Then 마우스클릭좌표.Width = 2
            If 마우스클릭좌표.Height < 2 Then 마우스클릭좌표.Height = 2
            ' A resize that would cross the margin is undone by one step.
            If 마우스클릭좌표.X + 마우스클릭좌표.Width + 3 > C_스크립.스크립해상도.X Then 마우스클릭좌표.Width -= 배수
            If 마우스클릭좌표.Y + 마우스클릭좌표.Height + 3 > C_스크립.스크립해상도.Y Then 마우스클릭좌표.Height -= 배수

        Else
            If e.KeyCode = Keys.Right Then
                마우스클릭좌표.Offset(배수, 0)
            ElseIf e.KeyCode = Keys.Left Then
                마우스클릭좌표.Offset(0 - 배수, 0)
            ElseIf e.KeyCode = Keys.Up Then
                마우스클릭좌표.Offset(0, 0 - 배수)
            ElseIf e.KeyCode = Keys.Down Then
                마우스클릭좌표.Offset(0, 배수)
            End If

        End If
        If 마우스클릭좌표.X < 3 Then 마우스클릭좌표.X = 3
        If 마우스클릭좌표.Y < 3 Then 마우스클릭좌표.Y = 3
        If 마우스클릭좌표.X + 마우스클릭좌표.Width + 3 > C_스크립.스크립해상도.X Then 마우스클릭좌표.X = C_스크립.스크립해상도.X - 마우스클릭좌표.Width - 3
        If 마우스클릭좌표.Y + 마우스클릭좌표.Height + 3 > C_스크립.스크립해상도.Y Then 마우스클릭좌표.Y = C_스크립.스크립해상도.Y - 마우스클릭좌표.Height - 3

        마우스무브좌표.X = 1
        마우스무브좌표.Y = 1

        좌표넘기기()

        미리보기_창.Refresh()
        Exit Sub

    End Sub

    Private Sub 미리보기_창_SizeChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles 미리보기_창.SizeChanged

    End Sub

    Private Sub 스크립_미니뷰_폼_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
        셋_리사이즈(0)
    End Sub
    Public Sub 셋_리사이즈(ByVal 구분 As Int32)


        Try

            미니뷰_미리보기_배경패널.Width = Me.Width - 10
            ' Height follows the device aspect ratio, so any resize only really sets the width.
            ' Example: 1280x720 with a panel 322 wide gives 10 + CInt(0.5625*322) = 191.
            Me.Height = 10 + CInt(C_스크립.스크립해상도.Y / C_스크립.스크립해상도.X * 미니뷰_미리보기_배경패널.Width)
            미니뷰_미리보기_배경패널.Height = Me.Height - 10
            미리보기_배경색_바탕.Width = Me.Width - 6
            미리보기_배경색_바탕.Height = Me.Height - 6

            Dim 로케이션 As New Point(미리보기_창.Left, 미리보기_창.Top)

            미리보기_창.Width = 미니뷰_미리보기_배경패널.Width * 확대축소
            미리보기_창.Height = 미니뷰_미리보기_배경패널.Height * 확대축소

            ' 화면위치 is the pan position as a 0-to-1 fraction, so a zoom change keeps the same part
            ' in view. Example: panel 322, picture 644 and 0.5 give Left = -161.
            Try
                로케이션.X = (미니뷰_미리보기_배경패널.Width - 미리보기_창.Width) * 화면위치.X
                로케이션.Y = (미니뷰_미리보기_배경패널.Height - 미리보기_창.Height) * 화면위치.Y

            Catch

            End Try

            스케일X = C_스크립.스크립해상도.X / 미리보기_창.Width
            스케일Y = 스케일X

            If 미리보기_창.Width <= 미니뷰_미리보기_배경패널.Width Then 로케이션.X = 0
            If 미리보기_창.Height <= 미니뷰_미리보기_배경패널.Height Then 로케이션.Y = 0

            ' The picture may never leave a gap inside the panel. When it is no bigger than the
            ' panel it is pinned at 0.
            If 로케이션.X + 미리보기_창.Width < 미니뷰_미리보기_배경패널.Width Then 로케이션.X = 미니뷰_미리보기_배경패널.Width - 미리보기_창.Width
            If 로케이션.Y + 미리보기_창.Height < 미니뷰_미리보기_배경패널.Height Then 로케이션.Y = 미니뷰_미리보기_배경패널.Height - 미리보기_창.Height

            If 로케이션.X > 0 Then 로케이션.X = 0
            If 로케이션.Y > 0 Then 로케이션.Y = 0

            미리보기_창.Location = 로케이션

        Catch ex As Exception

        End Try

    End Sub

    Private Sub 메인_미리보기_위치조절(ByVal 임시위치 As Point)

        Dim 로케이션 As New Point()
        Try

            로케이션.X = 임시위치.X + 미리보기_창.Left
            로케이션.Y = 임시위치.Y + 미리보기_창.Top

            If 미리보기_창.Width <= 미니뷰_미리보기_배경패널.Width Then 로케이션.X = 0
            If 미리보기_창.Height <= 미니뷰_미리보기_배경패널.Height Then 로케이션.Y = 0
            If 로케이션.X + 미리보기_창.Width < 미니뷰_미리보기_배경패널.Width Then 로케이션.X = 미니뷰_미리보기_배경패널.Width - 미리보기_창.Width
            If 로케이션.Y + 미리보기_창.Height < 미니뷰_미리보기_배경패널.Height Then 로케이션.Y = 미니뷰_미리보기_배경패널.Height - 미리보기_창.Height
            If 로케이션.X > 0 Then 로케이션.X = 0
            If 로케이션.Y > 0 Then 로케이션.Y = 0

            미리보기_창.Location = 로케이션

        Catch ex As Exception

        End Try

        ' Stores the pan as a fraction for 셋_리사이즈 to reuse.
        Try
            화면위치.X = (0 - 미리보기_창.Left) / (미리보기_창.Width - 미니뷰_미리보기_배경패널.Width)
            If Single.IsNaN(화면위치.X) Then 화면위치.X = 0.5
        Catch
            화면위치.X = 0.5
        End Try
        Try
            화면위치.Y = (0 - 미리보기_창.Top) / (미리보기_창.Height - 미니뷰_미리보기_배경패널.Height)
            If Single.IsNaN(화면위치.Y) Then 화면위치.Y = 0.5
        Catch
            화면위치.Y = 0.5
        End Try

        미리보기_창.Refresh()

    End Sub

    Private Sub 미리보기_창_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles 미리보기_창.Click

    End Sub

    ''' <summary>
    ''' Sends the selection to the form chosen by 리턴창. For every code except 20, Width and Height
    ''' carry the end corner, not a size, and the corner pressed first is listed first. Example: a
    ''' leftward drag from 300 to 200 was normalised to X=200, Width=100 with 드래그방향.X=1, so this
    ''' sends X=300, Width=200. Code 20 gets the plain X, Y, Width, Height rectangle. Setting 수정
    ''' arms the auto-hide.
    ''' </summary>
    Private Sub 좌표넘기기()
        Dim 임시렉트 As New Rectangle

        If 드래그방향.X = 0 Then
            임시렉트.X = 마우스클릭좌표.X
            임시렉트.Width = 마우스클릭좌표.X + 마우스클릭좌표.Width

        Else
            임시렉트.Width = 마우스클릭좌표.X
            임시렉트.X = 마우스클릭좌표.X + 마우스클릭좌표.Width
        End If
        If 드래그방향.Y = 0 Then
            임시렉트.Y = 마우스클릭좌표.Y
            임시렉트.Height = 마우스클릭좌표.Y + 마우스클릭좌표.Height
            If 리턴창 = 20 Then 임시렉트.Height = 마우스클릭좌표.Height
        Else
            임시렉트.Height = 마우스클릭좌표.Y
            임시렉트.Y = 마우스클릭좌표.Y + 마우스클릭좌표.Height
            If 리턴창 = 20 Then 임시렉트.Height = Math.Abs(마우스클릭좌표.Height)
        End If
        If 리턴창 = 20 Then 임시렉트 = 마우스클릭좌표
        If 리턴창 = 0 Or 리턴창 = 1 Or 리턴창 = 2 Then C_스크립_속성_폼.셋_좌표영역_지정_루틴(리턴창, 임시렉트)
        If 리턴창 = 10 Then C_스크립_좌표변수박스_폼.셋_좌표영역_지정_루틴(리턴창, 임시렉트)
        If 리턴창 = 20 Or 리턴창 = 21 Then C_스크립_이미지박스_폼.셋_좌표영역_지정_루틴(리턴창, 임시렉트)

        수정 = 1
    End Sub

    Private Sub 미리보기_창_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles 미리보기_창.MouseDoubleClick
        Me.Visible = False ' 더블클릭으로 종료
    End Sub

    Private Sub 스크립_미니뷰_폼_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.MouseLeave
        ' The picture is disabled only while panning, so leaving the form then must not close it.
        If 미리보기_창.Enabled = False Then Exit Sub
        If 수정 = 1 Then 창닫기 = 1

        ' 창닫기 is checked again after the delay. The enter and move handlers clear it, which keeps
        ' the form open.
        Delay2_밀리초(500) '0.5초 후 창 닫기

        If 창닫기 = 1 Then
            Me.Visible = False
        End If


    End Sub

    Private Sub 스크립_미니뷰_폼_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.MouseEnter
        창닫기 = 0
    End Sub

    Private Sub 스크립_미니뷰_폼_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        If Me.Visible = True Then Exit Sub

        If 리턴창 = 20 And 수정 = 1 Then
            Try
                If 마우스클릭좌표.X = 0 And 마우스클릭좌표.Y = 0 Then Exit Sub
                ' For image mode a point becomes a 2x2 box around it, so there is always something
                ' to capture.
                If 마우스클릭좌표.Width = 0 And 마우스클릭좌표.Height = 0 Then
                    마우스클릭좌표.X -= 1
                    마우스클릭좌표.Y -= 1
                    마우스클릭좌표.Width = 2
                    마우스클릭좌표.Height = 2
                End If


                C_스크립_이미지박스_폼.S_배열_이미지_RX_라벨.Text = 마우스클릭좌표.X
                C_스크립_이미지박스_폼.S_배열_이미지_RY_라벨.Text = 마우스클릭좌표.Y
                C_스크립_이미지박스_폼.S_배열_이미지_RW_라벨.Text = 마우스클릭좌표.Width
                C_스크립_이미지박스_폼.S_배열_이미지_RH_라벨.Text = 마우스클릭좌표.Height

                스샷_이미지배열_생성_루틴()
                C_스크립_이미지박스_폼.셋_미니뷰_이미지_루틴()
            Catch

            End Try
        End If

        ' Whatever the mode, the last selection is copied to the preview form when this form
        ' hides.
        C_스크립_프리뷰_폼.마우스클릭좌표.X = 마우스클릭좌표.X
        C_스크립_프리뷰_폼.마우스클릭좌표.Y = 마우스클릭좌표.Y
        C_스크립_프리뷰_폼.마우스클릭좌표.Width = 마우스클릭좌표.Width
        C_스크립_프리뷰_폼.마우스클릭좌표.Height = 마우스클릭좌표.Height
        C_스크립_프리뷰_폼.미리보기_창.Refresh()
    End Sub

    Private Sub 미리보기_창_MouseWheel(sender As Object, e As MouseEventArgs) Handles 미리보기_창.MouseWheel

    End Sub
End Class
