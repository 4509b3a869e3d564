Imports System.IO.Ports
Imports System.Xml.XPath
Imports System.ComponentModel
Imports System.Drawing.Imaging
Imports System.Math
Imports System.Environment
''' <summary>
''' Preview form for device screenshots. Picked points and regions are stored in script-resolution
''' pixels. Painting divides them by 스케일X/스케일Y to place them on the zoomed picture box.
''' </summary>
Public Class 스크립_프리뷰_폼

    Public 클릭비트맵 As New Bitmap(200, 200)

    ''' <summary>
    ''' X = -1 means nothing is picked. Painting and tapping test X &gt; 0, so both -1 and 0 hide a
    ''' value.
    ''' </summary>
    Public 표시좌표1 As New Rectangle(-1, -1, 0, 0)
    Public 표시렉트1 As New Rectangle(-1, -1, 0, 0)
    Public 표시좌표기준 As Integer
    Public 표시렉트기준 As Integer
    ''' <summary>
    ''' Width and Height go negative while a drag runs left or up. MouseUp folds them back into a
    ''' positive rectangle.
    ''' </summary>
    Public 마우스클릭좌표 As New Rectangle(-1, -1, 0, 0)
    Public 마우스배열좌표 As New Rectangle(-1, -1, 0, 0)
    Public 마우스배열갯수 As New Size(1, 1)
    Public 마우스배열메인 As New Rectangle(-1, -1, 0, 0)
    Public 마우스배열서브 As New Rectangle(-1, -1, 0, 0)
    Public 마우스배열중복 As New Rectangle(-1, -1, 0, 0)
    Public 마우스배열보관 As New Rectangle(-1, -1, 0, 0)
    Public 마우스배열대화창 As New List(Of Rectangle)
    Public 최근_활성창 As Integer = 0
    ''' <summary>
    ''' 1 on an axis means the last drag on that axis ran left or up, before the rectangle was
    ''' folded positive.
    ''' </summary>
    Public 드래그방향 As New Point(0, 0)

    ''' <summary>
    ''' Stays 0 until the first live screenshot arrives. FormClosing refuses to close until then.
    ''' </summary>
    Private 사진로딩완료 As Integer = 0
    Private ADB구분 As Integer

    Private 마우스좌표 As Rectangle
    Private 마우스무브좌표 As Rectangle
    Private 마우스다운좌표 As Rectangle
    Private 마우스_엔터 As Integer

    Private 스케일X As Single = 1
    Private 스케일Y As Single = 1

    Private 표시글꼴 As New Font("돋움", 9)
    Private 중복브러시 As New SolidBrush(Color.FromArgb(96, 0, 128, 255))
    Private 대화브러시 As New SolidBrush(Color.FromArgb(96, 255, 255, 0))

    ''' <summary>
    ''' Drag state: 0 idle, 1 moving the form, 2 resizing both ways, 3 width only, 4 height only, -1
    ''' picking or panning inside the preview.
    ''' </summary>
    Private 눌림 As Integer
    Private 폼이동좌표 As Rectangle
    Private 기존스샷비트맵 As New Bitmap(100, 100)

    Private 확대축소 As Single = 1
    ''' <summary>
    ''' Scroll position as a fraction 0..1 of the distance the zoomed picture box can slide, with
    ''' 0.5 centred. 셋_리사이즈 reuses it so zooming keeps the same part of the image in view.
    ''' </summary>
    Private 화면위치 As New PointF(0.5, 0.5)
    Private 확대축소비율 As Single = 1

    Private 선택스크립트 As 트리뷰_모듈.C_TREENode

    Public 임시멀티 As New Rectangle(-1, -1, 0, 0)
    Public 임시배열 As New Rectangle(-1, -1, 0, 0)
    Public 임시세컨 As New Rectangle(-1, -1, 0, 0)
    Public 임시보관 As New Rectangle(-1, -1, 0, 0)

    ''' <summary>
    ''' Each of the four 멀티_ routines sets one temporary red outline and repaints. An outline shows
    ''' only while its width is non-zero.
    ''' </summary>
    Public Sub 멀티_영역_그리기_루틴(ByVal 영역 As Rectangle)
        임시멀티 = 영역
        미리보기_창.Refresh()
    End Sub
    Public Sub 멀티_현재배열_그리기_루틴(ByVal 영역 As Rectangle)
        임시배열 = 영역
        미리보기_창.Refresh()
    End Sub
    Public Sub 멀티_현재세컨_그리기_루틴(ByVal 영역 As Rectangle)
        임시세컨 = 영역
        미리보기_창.Refresh()
    End Sub
    Public Sub 멀티_현재보관_그리기_루틴(ByVal 영역 As Rectangle)
        임시보관 = 영역
        미리보기_창.Refresh()
    End Sub

    ''' <summary>
    ''' Recrops 클릭비트맵 from the region last shown through 표시렉트1, using its own basis.
    ''' </summary>
    Public Sub 슷샷_이미지_다시찍기_루틴()
        클릭비트맵 = New Bitmap(200, 200)
        If 표시렉트1.X >= 0 AndAlso 표시렉트1.Width > 0 And 표시렉트1.Height > 0 Then
            스샷_이미지배열_생성_루틴(표시렉트1, 표시렉트기준)
        End If
    End Sub
    Public Sub 스샷이미지교체_루틴(ByVal 이미지 As Image)
        ' Tag "0" is live-device mode. "1" means a fixed shot or a file is shown, and a fresh
        ' screenshot must not replace it.
        If 이미지_외부이미지가져오기_버튼.Tag = "0" Then
            미리보기_창.Image = 이미지
            미리보기_창.Refresh()
        End If
    End Sub
    Public Sub 슷샷_이미지_다시찍기_루틴(ByVal 좌표 As Rectangle, ByVal 기준 As Integer)
        클릭비트맵 = New Bitmap(200, 200)
        If 좌표.X >= 0 AndAlso 좌표.Width > 0 And 좌표.Height > 0 Then
            스샷_이미지배열_생성_루틴(좌표, 기준)
        End If
    End Sub
    ''' <summary>
    ''' Crops 클릭비트맵 from 임시렉 as given, with no basis conversion. 클릭비트맵 is reset first, so any
    ''' failure below leaves a blank 200×200 bitmap instead of the previous crop.
    ''' </summary>
    Public Sub 스샷_이미지배열_생성_루틴(ByVal 임시렉 As Rectangle)
        클릭비트맵 = New Bitmap(200, 200)

        If 임시렉.Width = 0 Or 임시렉.Height = 0 Then Exit Sub

        ' Live mode reads the region from the device. Otherwise it is cut from the image already
        ' on screen.
        If 이미지_외부이미지가져오기_버튼.Tag = "0" Then
            ' Without a device, this shows the connection form beside the main form and stops. The
            ' same block guards every device call in this form.
            If C_기기연결 = False Then
                MsgBox("연결된 디바이스가 없습니다.")
                If C_접속_폼.Visible = False Then C_접속_폼.Show(기본메인_폼)
                C_접속_폼.Location = New Point(기본메인_폼.Left + 8, 기본메인_폼.Top + 88)
                Exit Sub
            End If
            Try
                ' Capture errors are swallowed, which leaves the blank bitmap.
                C_ADB.COM_RAW("SET/" & C_선택셋팅파일명 & "." & 스크립_클래스_모듈.C_스크립.게임이니셜 & "P", 임시렉, "")
                클릭비트맵 = C_ADB.RAW2IMG("SET/" & C_선택셋팅파일명 & "." & 스크립_클래스_모듈.C_스크립.게임이니셜 & "P", 임시렉, 임시렉)
            Catch ex As Exception

            End Try
        Else
            Try
                Dim 임시비트 As New Bitmap(임시렉.Width, 임시렉.Height)
                Dim g As Graphics = Graphics.FromImage(임시비트)
                ' Copies 임시렉 from the displayed image at 1:1 pixel scale into a bitmap of the same
                ' size.
                g.DrawImage(미리보기_창.Image, New Rectangle(0, 0, 임시렉.Width, 임시렉.Height), 임시렉, GraphicsUnit.Pixel)

                클릭비트맵 = CType(임시비트.Clone, Bitmap)
                g.Dispose()
                임시비트.Dispose()

            Catch ex As Exception

            End Try
        End If

    End Sub
    ''' <summary>
    ''' Same crop, but 좌표 is first converted from basis 기준 by 셋_스케일렉트. RAW2IMG gets both the
    ''' converted and the original rectangle.
    ''' </summary>
    Public Sub 스샷_이미지배열_생성_루틴(ByVal 좌표 As Rectangle, ByVal 기준 As Integer)

        클릭비트맵 = New Bitmap(200, 200)
        Dim 임시렉 As Rectangle

        Try
            ' Zero width or height, before or after conversion, leaves the blank bitmap.
            If 좌표.Width = 0 Or 좌표.Height = 0 Then Exit Sub
            임시렉 = 스크립_클래스_모듈.C_스크립.셋_스케일렉트(좌표, 기준)
            If 임시렉.Width = 0 Or 임시렉.Height = 0 Then Exit Sub
        Catch ex As Exception
            Exit Sub
        End Try

        If 이미지_외부이미지가져오기_버튼.Tag = "0" Then

            If C_기기연결 = False Then
                MsgBox("연결된 디바이스가 없습니다.")
                If C_접속_폼.Visible = False Then C_접속_폼.Show(기본메인_폼)
                C_접속_폼.Location = New Point(기본메인_폼.Left + 8, 기본메인_폼.Top + 88)
                Exit Sub
            End If

            Try
                C_ADB.COM_RAW("SET/" & C_선택셋팅파일명 & "." & 스크립_클래스_모듈.C_스크립.게임이니셜 & "P", 임시렉, "")
                클릭비트맵 = C_ADB.RAW2IMG("SET/" & C_선택셋팅파일명 & "." & 스크립_클래스_모듈.C_스크립.게임이니셜 & "P", 임시렉, 좌표)
            Catch ex As Exception

            End Try
        Else
            Try
                Dim 임시비트 As New Bitmap(임시렉.Width, 임시렉.Height)
                Dim g As Graphics = Graphics.FromImage(임시비트)
                g.DrawImage(미리보기_창.Image, New Rectangle(0, 0, 임시렉.Width, 임시렉.Height), 임시렉, GraphicsUnit.Pixel)

                클릭비트맵 = CType(임시비트.Clone, Bitmap)

            Catch ex As Exception

            End Try
        End If

    End Sub

    ''' <summary>
    ''' Crops the current pick, 마우스클릭좌표, converted with the basis chosen in 미리보기_기준_옵션.
    ''' </summary>
    Public Sub 스샷_이미지배열_생성_루틴()
        클릭비트맵 = New Bitmap(200, 200)
        Dim 임시렉 As New Rectangle(0, 0, 0, 0)

        Try
            If 마우스클릭좌표.Width = 0 Or 마우스클릭좌표.Height = 0 Then Exit Sub
            임시렉 = New Rectangle(마우스클릭좌표.X, 마우스클릭좌표.Y, 마우스클릭좌표.Width, 마우스클릭좌표.Height)

            임시렉 = 스크립_클래스_모듈.C_스크립.셋_스케일렉트(임시렉, 미리보기_기준_옵션.선택기준) '스크립 설정 기준으로 바꾸기

            If 임시렉.Width = 0 Or 임시렉.Height = 0 Then Exit Sub
        Catch ex As Exception
            Exit Sub
        End Try

        If 이미지_외부이미지가져오기_버튼.Tag = "0" Then
            If C_기기연결 = False Then
                MsgBox("연결된 디바이스가 없습니다.")
                If C_접속_폼.Visible = False Then C_접속_폼.Show(기본메인_폼)
                C_접속_폼.Location = New Point(기본메인_폼.Left + 8, 기본메인_폼.Top + 88)
                Exit Sub
            End If

            Try
                C_ADB.COM_RAW("SET/" & C_선택셋팅파일명 & "." & 스크립_클래스_모듈.C_스크립.게임이니셜 & "P", 임시렉, "")
                클릭비트맵 = C_ADB.RAW2IMG("SET/" & C_선택셋팅파일명 & "." & 스크립_클래스_모듈.C_스크립.게임이니셜 & "P", 임시렉, 마우스클릭좌표)


            Catch ex As Exception

            End Try
        Else
            Try
                Dim 임시비트 As New Bitmap(임시렉.Width, 임시렉.Height)
                Dim g As Graphics = Graphics.FromImage(임시비트)
                g.DrawImage(미리보기_창.Image, New Rectangle(0, 0, 임시렉.Width, 임시렉.Height), 임시렉, GraphicsUnit.Pixel)

                클릭비트맵 = CType(임시비트.Clone, Bitmap)

            Catch ex As Exception

            End Try
        End If

    End Sub

    Private Sub 스크립_프리뷰_폼_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Closing is refused until the first screenshot has loaded. The form is hidden in either
        ' case.
        If 사진로딩완료 = 0 Then
            e.Cancel = True
        End If
        Me.Hide() '.Close는 창이 아예 닫혀서 안좋다.
    End Sub

    Private Sub 스크립_프리뷰_폼_Load(sender As System.Object, e As System.EventArgs) Handles Me.Load
        확대축소 = 1
        셋_리사이즈(확대축소)
        ' Height = property panel + 49 + picture height at the panel's width. With 1280×720, panel
        ' width 600 and panel height 120, that is 120 + 49 + 337.5, about 506. The same formula
        ' appears in several handlers and must stay in step with 셋_리사이즈.
        C_스크립_프리뷰_폼.Height = Me.프리뷰_속성_패널.Height + 49 + 스크립_클래스_모듈.C_스크립.스크립해상도.Y / 스크립_클래스_모듈.C_스크립.스크립해상도.X * 미리보기_배경패널.Width
        미리보기_배경패널.Focus()
    End Sub

    Private Sub 스크립_프리뷰_폼_MouseWheel(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseWheel
        If My.Computer.Keyboard.CtrlKeyDown Then
            ' Very small wheel deltas are ignored.
            If Math.Abs(e.Delta) < 20 Then Exit Sub
            ' Zooming in adds 0.4 and zooming out subtracts 0.8, so one notch out undoes two
            ' notches in.
            If e.Delta > 0 Then
                확대축소 += 0.4
            Else
                확대축소 -= 0.8
            End If

            ' Zoom is kept between 1 and 6.
            If 확대축소 <= 1 Then 확대축소 = 1
            If 확대축소 >= 6 Then 확대축소 = 6

            셋_리사이즈(확대축소)
        End If
    End Sub

    ''' <summary>
    ''' Freezes a screenshot. The current image is kept in 기존스샷비트맵, then a new capture is shown in
    ''' fixed mode (Tag "1", light-blue background).
    ''' </summary>
    Private Sub 이미지고정스샷_버튼_Click(sender As System.Object, e As System.EventArgs) Handles 이미지고정스샷_버튼.Click
        이미지_외부이미지닫기_버튼.Visible = False
        Try
            기존스샷비트맵 = CType(미리보기_창.Image.Clone, Bitmap)
        Catch ex As Exception

        End Try

        If C_기기연결 = False Then
            MsgBox("연결된 디바이스가 없습니다.")
            If C_접속_폼.Visible = False Then C_접속_폼.Show(기본메인_폼)
            C_접속_폼.Location = New Point(기본메인_폼.Left + 8, 기본메인_폼.Top + 88)
            Exit Sub
        End If

        C_ADB.COM_RAW("SET/" & C_선택셋팅파일명 & "." & 스크립_클래스_모듈.C_스크립.게임이니셜 & "P", "")

        미리보기_창.Image = C_ADB.RAW2IMG(1, "SET/" & C_선택셋팅파일명 & "." & 스크립_클래스_모듈.C_스크립.게임이니셜 & "P")
        이미지_외부이미지가져오기_버튼.Tag = "1"
        미리보기_배경색_바탕.BackColor = Color.LightSkyBlue
        미리보기_창.Refresh()

    End Sub

    Private Sub 이미지_외부이미지가져오기_버튼_Click(sender As System.Object, e As System.EventArgs) Handles 이미지_외부이미지가져오기_버튼.Click
        Try
            Dim op As New OpenFileDialog()
            op.Filter = "PNG파일|*.png"
            If op.ShowDialog() = Windows.Forms.DialogResult.OK Then
                Try
                    ' The image is saved only in live mode, so loading a second file does not
                    ' overwrite the saved live shot with the first file.
                    If 이미지_외부이미지가져오기_버튼.Tag = "0" Then 기존스샷비트맵 = CType(미리보기_창.Image.Clone, Bitmap)
                Catch ex As Exception

                End Try

                Using 파일비트 As New Bitmap(op.FileName)
                    미리보기_창.Image = New Bitmap(파일비트)
                End Using

                이미지_외부이미지닫기_버튼.Visible = True
                이미지_외부이미지가져오기_버튼.Tag = "1"
                미리보기_배경색_바탕.BackColor = Color.LightPink
                미리보기_창.Refresh()
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Restores the image saved before the file was loaded and returns to live mode.
    ''' </summary>
    Private Sub 이미지_외부이미지닫기_버튼_Click(sender As System.Object, e As System.EventArgs) Handles 이미지_외부이미지닫기_버튼.Click
        Try
            미리보기_창.Image = 기존스샷비트맵
            이미지_외부이미지닫기_버튼.Visible = False
            이미지_외부이미지가져오기_버튼.Tag = "0"
            미리보기_창.Refresh()
            미리보기_배경색_바탕.BackColor = Color.White
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Borderless form, so the cursor shows an 8 px grip at the right and bottom edges. The
    ''' right-edge grip starts below y = 28 to leave the title bar free.
    ''' </summary>
    Private Sub 프리뷰_폼_MouseMove(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove
        If 눌림 = 0 Then
            If Me.Width - e.X < 8 And Me.Height - e.Y < 8 Then '가로폭변경
                Me.Cursor = Cursors.SizeNWSE
            ElseIf Me.Width - e.X < 8 And e.Y > 28 Then '가로폭변경
                Me.Cursor = Cursors.SizeWE
            ElseIf Me.Height - e.Y < 8 Then '세로폭변경
                Me.Cursor = Cursors.SizeNS
            Else '이동모표
                Me.Cursor = Cursors.Arrow
            End If
        End If

        If 눌림 = 1 Then '이동
            ' e is relative to the form, which moves with the mouse, so the offset from the press
            ' point stays constant.
            Me.Location = New Point(Me.Location.X + (e.X - 폼이동좌표.X), Me.Location.Y + (e.Y - 폼이동좌표.Y))
        ElseIf 눌림 = 2 Then '양방향 리사이즈
            ' 폼이동좌표 Width/Height hold the distance from the press point to the right and bottom
            ' edges. Pressing at x = 615 on a form 619 wide and moving to x = 700 gives width 704.
            Me.Size = New Point(e.X + 폼이동좌표.Width, e.Y + 폼이동좌표.Height)
            Me.Refresh()
        ElseIf 눌림 = 3 Then '가로폭 리사이즈
            Me.Size = New Point(e.X + 폼이동좌표.Width, Me.Size.Height)
            Me.Refresh()
        ElseIf 눌림 = 4 Then '세로폭 리사이즈
            Me.Size = New Point(Me.Size.Width, e.Y + 폼이동좌표.Height)
            Me.Refresh()
        End If
    End Sub

    Private Sub 프리뷰_폼_MouseUp(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseUp
        눌림 = 0
        Me.Cursor = Cursors.Arrow
        폼이동좌표 = New Rectangle(0, 0, 0, 0)
        Me.Refresh()
    End Sub

    ''' <summary>
    ''' Picks the drag mode from the same edge zones MouseMove uses for the cursor, so both must
    ''' stay in step.
    ''' </summary>
    Private Sub 프리뷰_폼_MouseDown(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseDown
        If Me.Width - e.X < 8 And Me.Height - e.Y < 8 Then '양방향 리사이즈
            눌림 = 2
            Me.Cursor = Cursors.SizeNWSE
        ElseIf Me.Width - e.X < 8 And e.Y > 28 Then '가로폭변경
            눌림 = 3
            Me.Cursor = Cursors.SizeWE
        ElseIf Me.Height - e.Y < 8 Then '세로폭변경
            눌림 = 4
            Me.Cursor = Cursors.SizeNS
        Else '이동모표
            눌림 = 1
            Me.Cursor = Cursors.Arrow
        End If

        폼이동좌표 = New Rectangle(e.X, e.Y, Me.Width - e.X, Me.Height - e.Y)
    End Sub

    Private Sub 이미지스샷_버튼_Click(sender As System.Object, e As System.EventArgs) Handles 이미지스샷_버튼.Click
        If C_기기연결 = False Then
            MsgBox("연결된 디바이스가 없습니다.")
            If C_접속_폼.Visible = False Then C_접속_폼.Show(기본메인_폼)
            C_접속_폼.Location = New Point(기본메인_폼.Left + 8, 기본메인_폼.Top + 88)
            Exit Sub
        End If

        미리보기_창.Image = Nothing

        If 이미지_외부이미지가져오기_버튼.Tag = "1" Then
            이미지_외부이미지가져오기_버튼.Tag = "0"
            이미지_외부이미지닫기_버튼.Visible = False
        End If

        미리보기_배경색_바탕.BackColor = Color.White
        ' Lets the cleared view and white background paint before the capture starts.
        My.Application.DoEvents()

        미리보기용_백그라운드_스타트_루틴(1)
    End Sub
    ''' <summary>
    ''' RunWorkerAsync fails while the worker is busy, so this waits in 100 ms steps until it is
    ''' free.
    ''' </summary>
    Public Sub 미리보기용_백그라운드_스타트_루틴(ByVal 구분 As Integer)
        Dim 루프체크 As Integer = 1
        Do
            If 미리보기용_백그라운드.IsBusy = False Then
                루프체크 = 0
            Else
                Delay2_밀리초(100)
            End If
            If 루프체크 = 0 Then Exit Do
        Loop
        ' Set only after the previous job has finished, so that job's completion handler still
        ' reads the kind it ran with.
        ADB구분 = 구분

        미리보기용_백그라운드.RunWorkerAsync()
    End Sub

    ''' <summary>
    ''' Runs on the worker thread and only writes the capture file. The image is set in
    ''' RunWorkerCompleted on the UI thread.
    ''' </summary>
    Private Sub 미리보기용_백그라운드_DoWork(sender As System.Object, e As System.ComponentModel.DoWorkEventArgs) Handles 미리보기용_백그라운드.DoWork
        C_시작시간 = Now
        Select Case ADB구분
            Case 1
                C_ADB.COM_SCREEN(1, "SET/" & C_창이름 & "_SCR.RAW", "3")
            Case 2
                C_ADB.COM_SCREEN(0, "SET/" & C_창이름 & "_SCR.RAW", "3")
            Case 11 '안드로이드 스크린샷 그레이 빠른것

        End Select

    End Sub

    ''' <summary>
    ''' Kinds 1 and 2 show C_ADB.스샷비트맵 and unlock closing. Other kinds leave the view unchanged.
    ''' </summary>
    Private Sub 미리보기용_백그라운드_RunWorkerCompleted(sender As System.Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles 미리보기용_백그라운드.RunWorkerCompleted
        Select Case ADB구분
            Case 1
                미리보기_창.Image = C_ADB.스샷비트맵
                My.Application.DoEvents()
                사진로딩완료 = 1
            Case 2
                미리보기_창.Image = C_ADB.스샷비트맵
                My.Application.DoEvents()
                사진로딩완료 = 1
        End Select
    End Sub

    Private Sub 이미지회전_버튼_MouseClick(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles 이미지회전_버튼.MouseClick
        Try
            미리보기_창.Image.RotateFlip(RotateFlipType.Rotate180FlipNone)
        Catch ex As Exception

        End Try
        미리보기_창.Refresh()
    End Sub

    Private Sub 미리보기_창_MouseClick(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles 미리보기_창.MouseClick
        If 사진로딩완료 = 1 Then
            미리보기_타이틀바.Refresh()
        End If

        If 마우스클릭좌표.X >= 0 Then
            If Abs(마우스클릭좌표.X - 마우스클릭좌표.Width) < 5 And Abs(마우스클릭좌표.Y - 마우스클릭좌표.Height) < 5 Then
            End If
        End If


    End Sub

    'mouse down -> mouse down모드 ->  mouse move쪽에서 resize명령 -> .mouse up에서 원상복구 하고 mouse down 모드 취소
    Private Sub 미리보기_배경패널_MouseUp(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles 미리보기_배경패널.MouseUp
        눌림 = 0
        미리보기_배경패널.Cursor = Cursors.Arrow
        미리보기_창.Enabled = True
        미리보기_배경패널.Capture = False
    End Sub
    ''' <summary>
    ''' Focuses the panel so arrow keys and Enter reach its PreviewKeyDown.
    ''' </summary>
    Private Sub 미리보기_배경패널_MouseEnter(sender As Object, e As System.EventArgs) Handles 미리보기_배경패널.MouseEnter
        미리보기_배경패널.Focus()
    End Sub
    Private Sub 미리보기_배경패널_MouseMove(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles 미리보기_배경패널.MouseMove
        Dim 임시포인트 As Point

        ' 미리보기_창 is disabled while panning, so its mouse events arrive here. Capture keeps them
        ' coming after the cursor leaves the panel.
        If 눌림 = -1 Then
            미리보기_배경패널.Capture = True
            If My.Computer.Keyboard.CtrlKeyDown = True And My.Computer.Keyboard.ShiftKeyDown = False Then
                미리보기_배경패널.Cursor = Cursors.NoMove2D

                ' (-10, -10) comes from the picture box MouseDown, whose coordinates are not in
                ' panel space. The first move here becomes the anchor instead.
                If 마우스다운좌표.X = -10 And 마우스다운좌표.Y = -10 Then
                    마우스다운좌표.X = e.X : 마우스다운좌표.Y = e.Y
                End If

                If 마우스다운좌표.X = e.X And 마우스다운좌표.Y = e.Y Then
                    Exit Sub
                Else
                    임시포인트.X = e.X - 마우스다운좌표.X
                    임시포인트.Y = e.Y - 마우스다운좌표.Y

                    마우스다운좌표 = New Rectangle(e.X, e.Y, 0, 0)

                    ' An axis delta is zeroed when it would pull an edge of the picture box inside
                    ' the panel.
                    If 미리보기_창.Left + 미리보기_창.Width <= 미리보기_배경패널.Width And 임시포인트.X <= 0 Then
                        임시포인트.X = 0
                    End If

                    If 미리보기_창.Top + 미리보기_창.Height <= 미리보기_배경패널.Height And 임시포인트.Y <= 0 Then
                        임시포인트.Y = 0
                    End If

                    If 미리보기_창.Left >= 0 And 임시포인트.X >= 0 Then
                        임시포인트.X = 0
                    End If

                    If 미리보기_창.Top >= 0 And 임시포인트.Y >= 0 Then
                        임시포인트.Y = 0
                    End If

                    메인_미리보기_위치조절(임시포인트)
                    Windows.Forms.Application.DoEvents()
                End If

            End If

        End If

    End Sub

    ''' <summary>
    ''' Ctrl without Shift starts panning.
    ''' </summary>
    Private Sub 미리보기_배경패널_MouseDown(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles 미리보기_배경패널.MouseDown
        If My.Computer.Keyboard.CtrlKeyDown = True And My.Computer.Keyboard.ShiftKeyDown = False Then
            눌림 = -1
            미리보기_창.Enabled = False
            미리보기_배경패널.Cursor = Cursors.NoMove2D
            마우스다운좌표 = New Rectangle(e.X, e.Y, 0, 0)
        Else
            미리보기_배경패널.Cursor = Cursors.Arrow
        End If
    End Sub

    Private Sub 미리보기_창_MouseEnter(sender As System.Object, e As System.EventArgs) Handles 미리보기_창.MouseEnter
        마우스_엔터 = 1
        미리보기_배경패널.Focus()
        미리보기_창.Refresh()
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub 미리보기_창_MouseLeave(sender As System.Object, e As System.EventArgs) Handles 미리보기_창.MouseLeave
        마우스_엔터 = 0
        미리보기_창.Refresh()
    End Sub


    Private Sub 미리보기_창_MouseMove(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles 미리보기_창.MouseMove

        마우스좌표.X = e.X
        마우스좌표.Y = e.Y
        미리보기_타이틀바.Refresh()

        If My.Computer.Keyboard.CtrlKeyDown = False Then
            미리보기_창.Cursor = Cursors.Arrow
        End If

        ' While Ctrl is held, the panel does the panning. Otherwise 마우스무브좌표.X > 0 means the press
        ' landed inside an existing region, which is moved; else the region's size is dragged.
        If 눌림 = -1 Then
            If My.Computer.Keyboard.CtrlKeyDown = True And My.Computer.Keyboard.ShiftKeyDown = False Then

                Exit Sub

            ElseIf 마우스무브좌표.X > 0 Then

                If My.Computer.Keyboard.ShiftKeyDown = True Then
                    ' Shift locks the move to the axis that moved further from the start. On a tie
                    ' the region stays where it is.
                    If Math.Abs(Int(e.X * 스케일X) - (마우스무브좌표.Width + 마우스무브좌표.X)) > Math.Abs(Int(e.Y * 스케일Y) - (마우스무브좌표.Height + 마우스무브좌표.Y)) Then
                        마우스클릭좌표.X = CInt(Int(e.X * 스케일X)) - 마우스무브좌표.X
                        마우스클릭좌표.Y = 마우스무브좌표.Height
                    ElseIf Math.Abs(Int(e.X * 스케일X) - (마우스무브좌표.Width + 마우스무브좌표.X)) < Math.Abs(Int(e.Y * 스케일Y) - (마우스무브좌표.Height + 마우스무브좌표.Y)) Then
                        마우스클릭좌표.X = 마우스무브좌표.Width
                        마우스클릭좌표.Y = CInt(Int(e.Y * 스케일Y)) - 마우스무브좌표.Y
                    End If
                Else
                    마우스클릭좌표.X = CInt(Int(e.X * 스케일X)) - 마우스무브좌표.X
                    마우스클릭좌표.Y = CInt(Int(e.Y * 스케일Y)) - 마우스무브좌표.Y
                End If

                ' Keeps the region 3 px inside the script resolution on every side. With width
                ' 1280 and a region 100 wide, X is capped at 1177.
                If 마우스클릭좌표.X < 3 Then 마우스클릭좌표.X = 3
                If 마우스클릭좌표.Y < 3 Then 마우스클릭좌표.Y = 3

                If 마우스클릭좌표.X + 마우스클릭좌표.Width + 3 > 스크립_클래스_모듈.C_스크립.스크립해상도.X Then 마우스클릭좌표.X = 스크립_클래스_모듈.C_스크립.스크립해상도.X - 마우스클릭좌표.Width - 3
                If 마우스클릭좌표.Y + 마우스클릭좌표.Height + 3 > 스크립_클래스_모듈.C_스크립.스크립해상도.Y Then 마우스클릭좌표.Y = 스크립_클래스_모듈.C_스크립.스크립해상도.Y - 마우스클릭좌표.Height - 3

                If 마우스클릭좌표.X >= 0 Then
                    마우스클릭좌표_표시_루틴()
                End If

            Else

                마우스클릭좌표.Width = CInt(Int(e.X * 스케일X)) - 마우스클릭좌표.X

                ' Shift makes a square that keeps the sign of the vertical drag.
                If My.Computer.Keyboard.ShiftKeyDown = True Then
                    If CInt(Int(e.Y * 스케일Y)) - 마우스클릭좌표.Y < 0 Then
                        마우스클릭좌표.Height = 0 - Math.Abs(마우스클릭좌표.Width)
                    Else
                        마우스클릭좌표.Height = Math.Abs(마우스클릭좌표.Width)
                    End If
                Else
                    마우스클릭좌표.Height = CInt(Int(e.Y * 스케일Y)) - 마우스클릭좌표.Y
                End If

                If 마우스클릭좌표.Width + 마우스클릭좌표.X < 3 Then 마우스클릭좌표.Width = 0 - 마우스클릭좌표.X + 3
                If 마우스클릭좌표.Height + 마우스클릭좌표.Y < 3 Then 마우스클릭좌표.Height = 0 - 마우스클릭좌표.Y + 3

                ' Width and height magnitudes are capped at the resolution minus 6, which is the 3
                ' px margin on both sides.
                If 마우스클릭좌표.Width > 스크립_클래스_모듈.C_스크립.스크립해상도.X - 6 Then 마우스클릭좌표.Width = 스크립_클래스_모듈.C_스크립.스크립해상도.X - 6
                If 마우스클릭좌표.Height > 스크립_클래스_모듈.C_스크립.스크립해상도.Y - 6 Then 마우스클릭좌표.Height = 스크립_클래스_모듈.C_스크립.스크립해상도.Y - 6

                If 마우스클릭좌표.Width < 0 - (스크립_클래스_모듈.C_스크립.스크립해상도.X - 6) Then 마우스클릭좌표.Width = 0 - (스크립_클래스_모듈.C_스크립.스크립해상도.X - 6)
                If 마우스클릭좌표.Height < 0 - (스크립_클래스_모듈.C_스크립.스크립해상도.Y - 6) Then 마우스클릭좌표.Height = 0 - (스크립_클래스_모듈.C_스크립.스크립해상도.Y - 6)

                If 마우스클릭좌표.X < 3 Then 마우스클릭좌표.X = 3
                If 마우스클릭좌표.Y < 3 Then 마우스클릭좌표.Y = 3

                If 마우스클릭좌표.X + 마우스클릭좌표.Width + 3 > 스크립_클래스_모듈.C_스크립.스크립해상도.X Then 마우스클릭좌표.Width = 스크립_클래스_모듈.C_스크립.스크립해상도.X - 마우스클릭좌표.X - 3
                If 마우스클릭좌표.Y + 마우스클릭좌표.Height + 3 > 스크립_클래스_모듈.C_스크립.스크립해상도.Y Then 마우스클릭좌표.Height = 스크립_클래스_모듈.C_스크립.스크립해상도.Y - 마우스클릭좌표.Y - 3

                If 마우스클릭좌표.X >= 0 Then
                    마우스클릭좌표_표시_루틴()
                End If

            End If
        End If
        미리보기_창.Refresh()
    End Sub

    Private Sub 미리보기_창_MouseDown(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles 미리보기_창.MouseDown

        ' A Ctrl press starts a pan. (-10, -10) tells the panel to take its anchor on the first
        ' move.
        If My.Computer.Keyboard.CtrlKeyDown = True And My.Computer.Keyboard.ShiftKeyDown = False Then
            눌림 = -1
            미리보기_창.Enabled = False
            미리보기_배경패널.Cursor = Cursors.NoMove2D
            마우스다운좌표 = New Rectangle(-10, -10, 0, 0)
        Else
            미리보기_창.Cursor = Cursors.Arrow

            마우스다운좌표 = New Rectangle(e.X, e.Y, 0, 0)

            ' A press inside the current region moves it. 마우스무브좌표 keeps the original X/Y in
            ' Width/Height and the grab offset in X/Y.
            If 마우스클릭좌표.X > 0 And 마우스클릭좌표.Contains(CInt(e.X * 스케일X), CInt(e.Y * 스케일Y)) Then '마우스다운이벤트 영역테두리선택여부
                눌림 = -1

                마우스무브좌표.Width = 마우스클릭좌표.X
                마우스무브좌표.Height = 마우스클릭좌표.Y
                마우스무브좌표.X = Int(e.X * 스케일X) - 마우스클릭좌표.X
                마우스무브좌표.Y = Int(e.Y * 스케일Y) - 마우스클릭좌표.Y
            Else
                ' A new pick within 3 px of the top or left edge is ignored.
                If Int(e.X * 스케일X) < 3 Or Int(e.Y * 스케일Y) < 3 Then
                    Exit Sub
                Else
                    눌림 = -1

                    마우스클릭좌표.X = Int(e.X * 스케일X)
                    마우스클릭좌표.Y = Int(e.Y * 스케일Y)
                    마우스클릭좌표.Width = 0
                    마우스클릭좌표.Height = 0

                    마우스무브좌표.X = 0
                    마우스무브좌표.Y = 0
                End If
            End If
        End If
    End Sub

    Private Sub 미리보기_창_MouseUp(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles 미리보기_창.MouseUp
        눌림 = 0
        미리보기_창.Cursor = Cursors.Arrow

        If My.Computer.Keyboard.CtrlKeyDown = True And My.Computer.Keyboard.ShiftKeyDown = False Then
            Exit Sub
        End If

        ' A still click on a large region (over 500 wide or 300 high) would only start a move of
        ' it, so it places a new point instead.
        If (마우스클릭좌표.Width > 500 Or 마우스클릭좌표.Height > 300) And 마우스다운좌표.X = e.X And 마우스다운좌표.Y = e.Y Then '클릭 fast 체크
            마우스클릭좌표.X = Int(e.X * 스케일X)
            마우스클릭좌표.Y = Int(e.Y * 스케일Y)
            마우스클릭좌표.Width = 0
            마우스클릭좌표.Height = 0
        End If

        ' Folds a negative width or height into a positive rectangle. X = 400, Width = -100
        ' becomes X = 300, Width = 100, with 드래그방향.X = 1.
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

        If 마우스클릭좌표.X >= 0 Then
            마우스클릭좌표_표시_루틴()
        End If
        마우스무브좌표.X = 0
        마우스무브좌표.Y = 0

    End Sub


    ''' <summary>
    ''' All stored rectangles are in script pixels, and each is divided by the scale to draw on the
    ''' zoomed box.
    ''' </summary>
    Private Sub 미리보기_창_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs) Handles 미리보기_창.Paint
        Dim i As Integer

        Try '에러 마우스배열좌표.X = 0 일때

            If 마우스배열좌표.X > 0 And 마우스배열좌표.Y > 0 Then

                If 마우스배열좌표.Width > 0 And 마우스배열좌표.Height > 0 Then

                    ' Grid of 마우스배열갯수.Width columns by Height rows, each cell the size of 마우스배열좌표.
                    ' For a 100×50 cell at (200,100), 3 columns and scale 2, columns are drawn at
                    ' x 100, 150 and 200.
                    For i = 0 To 마우스배열갯수.Width - 1
                        For z = 0 To 마우스배열갯수.Height - 1
                            e.Graphics.DrawRectangle(Pens.WhiteSmoke, ((마우스배열좌표.Width / 스케일X) * i) + (마우스배열좌표.X / 스케일X), ((마우스배열좌표.Height / 스케일Y) * z) + (마우스배열좌표.Y / 스케일Y), 마우스배열좌표.Width / 스케일X, 마우스배열좌표.Height / 스케일Y)
                        Next
                    Next
                End If

                e.Graphics.DrawRectangle(Pens.Yellow, 마우스배열좌표.X / 스케일X, 마우스배열좌표.Y / 스케일Y, 마우스배열좌표.Width / 스케일X, 마우스배열좌표.Height / 스케일Y)

                e.Graphics.FillRectangle(Brushes.Yellow, 마우스배열좌표.X / 스케일X, 마우스배열좌표.Y / 스케일Y - 14, 30, 14)
                e.Graphics.DrawString("멀티", 표시글꼴, Brushes.Black, New Point(마우스배열좌표.X / 스케일X, 마우스배열좌표.Y / 스케일Y - 12))


                ' 메인, 세컨 and 체크 hold their right and bottom edges in Width and Height, so the
                ' drawn size is Width - X. 중복 and 대화 hold true sizes. These overlays show only
                ' while a multi area is set.
                If 마우스배열메인.X > 0 And 마우스배열메인.Y > 0 Then
                    e.Graphics.DrawRectangle(Pens.Yellow, 마우스배열메인.X / 스케일X, 마우스배열메인.Y / 스케일Y, (마우스배열메인.Width - 마우스배열메인.X) / 스케일X, (마우스배열메인.Height - 마우스배열메인.Y) / 스케일Y)
                    e.Graphics.DrawString("메인", 표시글꼴, Brushes.Red, New Point(마우스배열메인.X / 스케일X, 마우스배열메인.Y / 스케일Y))
                End If

                If 마우스배열서브.X > 0 And 마우스배열서브.Y > 0 Then
                    e.Graphics.DrawRectangle(Pens.Yellow, 마우스배열서브.X / 스케일X, 마우스배열서브.Y / 스케일Y, (마우스배열서브.Width - 마우스배열서브.X) / 스케일X, (마우스배열서브.Height - 마우스배열서브.Y) / 스케일Y)
                    e.Graphics.DrawString("세컨", 표시글꼴, Brushes.Red, New Point(마우스배열서브.X / 스케일X, 마우스배열서브.Y / 스케일Y))
                End If

                If 마우스배열보관.X > 0 And 마우스배열보관.Y > 0 Then
                    e.Graphics.DrawRectangle(Pens.Pink, 마우스배열보관.X / 스케일X, 마우스배열보관.Y / 스케일Y, 마우스배열보관.Width / 스케일X - 마우스배열보관.X / 스케일X, 마우스배열보관.Height / 스케일Y - 마우스배열보관.Y / 스케일Y)
                    e.Graphics.DrawString("체크", 표시글꼴, Brushes.Red, New Point(마우스배열보관.X / 스케일X, 마우스배열보관.Y / 스케일Y))
                End If

                If 마우스배열중복.X > 0 And 마우스배열중복.Y > 0 Then '중복배열체크
                    e.Graphics.FillRectangle(중복브러시, 마우스배열중복.X / 스케일X, 마우스배열중복.Y / 스케일Y, 마우스배열중복.Width / 스케일X, 마우스배열중복.Height / 스케일Y)
                    e.Graphics.DrawString("중복", 표시글꼴, Brushes.Red, New Point(마우스배열중복.X / 스케일X, 마우스배열중복.Y / 스케일Y))
                End If

                If 마우스배열대화창.Count > 0 Then '대화창용

                    For 좌표체크 = 0 To 마우스배열대화창.Count - 1
                        If 마우스배열대화창(좌표체크).X > 0 And 마우스배열대화창(좌표체크).Y > 0 Then '대화배열체크
                            e.Graphics.FillRectangle(대화브러시, 마우스배열대화창(좌표체크).X / 스케일X, 마우스배열대화창(좌표체크).Y / 스케일Y, 마우스배열대화창(좌표체크).Width / 스케일X, 마우스배열대화창(좌표체크).Height / 스케일Y)
                            e.Graphics.DrawString("대화" & Trim(좌표체크 + 1), 표시글꼴, Brushes.Blue, New Point(마우스배열대화창(좌표체크).X / 스케일X, 마우스배열대화창(좌표체크).Y / 스케일Y))
                        End If
                    Next
                End If

            End If


            ' With Width/Height set, 표시좌표1 is drawn as a line to the point (Width, Height).
            ' Otherwise it is a single point.
            If 표시좌표1.X > 0 And 표시좌표1.Y > 0 Then '좌표
                If 표시좌표1.Width > 0 And 표시좌표1.Height > 0 Then
                    e.Graphics.DrawLine(Pens.White, 표시좌표1.X / 스케일X, 표시좌표1.Y / 스케일Y, 표시좌표1.Width / 스케일X, 표시좌표1.Height / 스케일Y)
                    e.Graphics.FillEllipse(Brushes.Yellow, (표시좌표1.X / 스케일X) - 3, (표시좌표1.Y / 스케일Y) - 3, 6, 6)
                    e.Graphics.FillRectangle(Brushes.White, (표시좌표1.Width / 스케일X) - 3, (표시좌표1.Height / 스케일Y) - 3, 6, 6)

                Else
                    e.Graphics.DrawEllipse(Pens.Black, CInt(표시좌표1.X / 스케일X) - 6, CInt(표시좌표1.Y / 스케일Y) - 6, 12, 12)
                    e.Graphics.DrawEllipse(Pens.White, CInt(표시좌표1.X / 스케일X) - 5, CInt(표시좌표1.Y / 스케일Y) - 5, 10, 10)
                    e.Graphics.DrawEllipse(Pens.White, CInt(표시좌표1.X / 스케일X) - 1, CInt(표시좌표1.Y / 스케일Y) - 1, 2, 2)
                End If
            End If

            If 표시렉트1.X > 0 And 표시렉트1.Y > 0 Then '좌표
                If 표시렉트1.Width > 0 And 표시렉트1.Height > 0 Then
                    e.Graphics.DrawRectangle(Pens.White, 표시렉트1.X / 스케일X, 표시렉트1.Y / 스케일Y, 표시렉트1.Width / 스케일X, 표시렉트1.Height / 스케일Y)
                End If
            End If

        Catch

        End Try

        ' The crosshair uses raw box coordinates, not script pixels.
        If 마우스_엔터 = 1 Then
            Try
                If My.Computer.Keyboard.CtrlKeyDown = False Or My.Computer.Keyboard.ShiftKeyDown = True Then
                    '창의 가로폭에 마우스커서 지점 선 긋기
                    e.Graphics.DrawLine(Pens.Cyan, 0, 마우스좌표.Y, 미리보기_창.Width, 마우스좌표.Y)
                    '창의 세로폭에 마우스커서 지점 선 긋기
                    e.Graphics.DrawLine(Pens.Cyan, 마우스좌표.X, 0, 마우스좌표.X, 미리보기_창.Height)
                    e.Graphics.DrawEllipse(Pens.Cyan, 마우스좌표.X - 6, 마우스좌표.Y - 6, 12, 12)
                End If
            Catch ex As Exception

            End Try
        End If

        Try
            If 마우스클릭좌표.X > 0 And 마우스클릭좌표.Y > 0 Then

                If 마우스클릭좌표.Width <> 0 And 마우스클릭좌표.Height <> 0 Then '사각마우스 모드
                    e.Graphics.DrawRectangle(Pens.Red, 마우스클릭좌표.X / 스케일X, 마우스클릭좌표.Y / 스케일Y, 마우스클릭좌표.Width / 스케일X, 마우스클릭좌표.Height / 스케일Y)
                ElseIf 마우스클릭좌표.Width = 0 And 마우스클릭좌표.Height = 0 Then '포인트 모드
                    e.Graphics.DrawEllipse(Pens.Black, CInt(마우스클릭좌표.X / 스케일X) - 6, CInt(마우스클릭좌표.Y / 스케일Y) - 6, 12, 12)
                    e.Graphics.DrawEllipse(Pens.Red, CInt(마우스클릭좌표.X / 스케일X) - 5, CInt(마우스클릭좌표.Y / 스케일Y) - 5, 10, 10)
                    e.Graphics.DrawEllipse(Pens.Red, CInt(마우스클릭좌표.X / 스케일X) - 1, CInt(마우스클릭좌표.Y / 스케일Y) - 1, 2, 2)
                ElseIf 마우스클릭좌표.Width = 0 Or 마우스클릭좌표.Height = 0 Then  '직선 모드
                    e.Graphics.DrawLine(Pens.Red, 마우스클릭좌표.X / 스케일X, 마우스클릭좌표.Y / 스케일Y, (마우스클릭좌표.X / 스케일X) + (마우스클릭좌표.Width / 스케일X), (마우스클릭좌표.Y / 스케일Y) + (마우스클릭좌표.Height / 스케일Y))
                End If

                ' GDI+ draws nothing for a rectangle with a negative size, so a region still being
                ' dragged left or up is redrawn from a normalized copy.
                If 마우스클릭좌표.Width < 0 Or 마우스클릭좌표.Height < 0 Then
                    Dim 마우스좌표_임시 As Rectangle = 마우스클릭좌표
                    If 마우스클릭좌표.Width < 0 Then 마우스좌표_임시.X = 마우스클릭좌표.X + 마우스클릭좌표.Width : 마우스좌표_임시.Width = Math.Abs(마우스클릭좌표.Width)
                    If 마우스클릭좌표.Height < 0 Then 마우스좌표_임시.Y = 마우스클릭좌표.Y + 마우스클릭좌표.Height : 마우스좌표_임시.Height = Math.Abs(마우스클릭좌표.Height)

                    If 마우스클릭좌표.Width = 0 Or 마우스클릭좌표.Height = 0 Then  '직선 모드
                        e.Graphics.DrawLine(Pens.Red, 마우스좌표_임시.X / 스케일X, 마우스좌표_임시.Y / 스케일Y, (마우스좌표_임시.X / 스케일X) + (마우스좌표_임시.Width / 스케일X), (마우스좌표_임시.Y / 스케일Y) + (마우스좌표_임시.Height / 스케일Y))
                    Else
                        e.Graphics.DrawRectangle(Pens.Red, (마우스좌표_임시.X) / 스케일X, (마우스좌표_임시.Y) / 스케일Y, (마우스좌표_임시.Width / 스케일X), (마우스좌표_임시.Height / 스케일Y))
                    End If
                End If

            End If


            If 임시멀티.Width <> 0 Then
                e.Graphics.DrawRectangle(Pens.Red, 임시멀티.X / 스케일X, 임시멀티.Y / 스케일Y, 임시멀티.Width / 스케일X, 임시멀티.Height / 스케일Y)
            End If

            If 임시배열.Width <> 0 Then
                e.Graphics.DrawRectangle(Pens.Red, 임시배열.X / 스케일X, 임시배열.Y / 스케일Y, 임시배열.Width / 스케일X, 임시배열.Height / 스케일Y)
            End If

            If 임시세컨.Width <> 0 Then
                e.Graphics.DrawRectangle(Pens.Red, 임시세컨.X / 스케일X, 임시세컨.Y / 스케일Y, 임시세컨.Width / 스케일X, 임시세컨.Height / 스케일Y)
            End If

            If 임시보관.Width <> 0 Then
                e.Graphics.DrawRectangle(Pens.Red, 임시보관.X / 스케일X, 임시보관.Y / 스케일Y, 임시보관.Width / 스케일X, 임시보관.Height / 스케일Y)
            End If


        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Fits the form height to the image aspect at zoom 1.
    ''' </summary>
    Private Sub 미리보기_비율맞추기_버튼_Click(sender As System.Object, e As System.EventArgs) Handles 미리보기_비율맞추기_버튼.Click
        Try
            C_스크립_프리뷰_폼.Height = Me.프리뷰_속성_패널.Height + 49 + 스크립_클래스_모듈.C_스크립.스크립해상도.Y / 스크립_클래스_모듈.C_스크립.스크립해상도.X * 미리보기_배경패널.Width

            확대축소 = 1
            셋_리사이즈(0)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub 이미지삼대사보기_버튼_Click(sender As System.Object, e As System.EventArgs) Handles 이미지삼대사보기_버튼.Click
        Try
            ' Style 0 tests the width and other styles test the height. Over 1200 gives 30% of the
            ' script width, otherwise 60%, plus 1. Width 1280 in style 0 gives 385.
            If 스크립_클래스_모듈.C_스크립.스크립스타일 = 스크립트_옵션.보통 Then
                If 스크립_클래스_모듈.C_스크립.스크립해상도.X > 1200 Then
                    C_스크립_프리뷰_폼.Width = 스크립_클래스_모듈.C_스크립.스크립해상도.X * 0.3 + 1
                Else
                    C_스크립_프리뷰_폼.Width = 스크립_클래스_모듈.C_스크립.스크립해상도.X * 0.6 + 1
                End If
            Else
                If 스크립_클래스_모듈.C_스크립.스크립해상도.Y > 1200 Then
                    C_스크립_프리뷰_폼.Width = 스크립_클래스_모듈.C_스크립.스크립해상도.X * 0.3 + 1
                Else
                    C_스크립_프리뷰_폼.Width = 스크립_클래스_모듈.C_스크립.스크립해상도.X * 0.6 + 1
                End If
            End If
            C_스크립_프리뷰_폼.Height = Me.프리뷰_속성_패널.Height + 49 + 스크립_클래스_모듈.C_스크립.스크립해상도.Y / 스크립_클래스_모듈.C_스크립.스크립해상도.X * 미리보기_배경패널.Width

            확대축소 = 1
            셋_리사이즈(0)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub 일대일보기버튼_Click(sender As System.Object, e As System.EventArgs) Handles 이미지일대일보기_버튼.Click
        Try
            ' Width is 20 more than the script width, for 1:1 display.
            C_스크립_프리뷰_폼.Width = 스크립_클래스_모듈.C_스크립.스크립해상도.X + 20
            C_스크립_프리뷰_폼.Height = Me.프리뷰_속성_패널.Height + 49 + 스크립_클래스_모듈.C_스크립.스크립해상도.Y / 스크립_클래스_모듈.C_스크립.스크립해상도.X * 미리보기_배경패널.Width

            확대축소 = 1
            셋_리사이즈(0)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub 미리보기_창_SizeChanged(sender As System.Object, e As System.EventArgs) Handles 미리보기_창.SizeChanged
    End Sub


    Private Sub 스크립_프리뷰_폼_Resize(sender As System.Object, e As System.EventArgs) Handles Me.Resize
        셋_리사이즈(0)
    End Sub

    Public Sub 셋_리사이즈(ByVal 구분 As Integer)
        Try


            ' Picture height at panel width, times the zoom. The panel grows with it, up to the
            ' room left in the form.
            Dim 그림픽쳐박스높이 As Integer = 스크립_클래스_모듈.C_스크립.스크립해상도.Y / 스크립_클래스_모듈.C_스크립.스크립해상도.X * 미리보기_배경패널.Width
            Dim 임시위치 As New Point(미리보기_창.Location.X, 미리보기_창.Location.Y)
            Dim 임시확대축소 As Integer = 그림픽쳐박스높이 * 확대축소

            If 임시확대축소 >= Me.Height - (프리뷰_속성_패널.Height + 49) Then
                미리보기_배경패널.Height = Me.Height - (프리뷰_속성_패널.Height + 49)
            Else
                미리보기_배경패널.Height = 임시확대축소
            End If

            미리보기_창.Width = 미리보기_배경패널.Width * 확대축소
            미리보기_창.Height = 임시확대축소

            ' Position follows the saved scroll fraction and is negative when the box is larger
            ' than the panel. 스케일X maps box pixels to script pixels: script width 1280 on a box
            ' 640 wide gives 2. 스케일Y equals it because the box height is derived from the script
            ' aspect.
            Try
                임시위치.X = (미리보기_배경패널.Width - 미리보기_창.Width) * 화면위치.X
                임시위치.Y = (미리보기_배경패널.Height - 미리보기_창.Height) * 화면위치.Y
            Catch

            End Try

            스케일X = 스크립_클래스_모듈.C_스크립.스크립해상도.X / CDbl(미리보기_창.Width)
            스케일Y = 스케일X

            ' When the box fits on an axis, it is pinned at 0 and the fraction is reset to the
            ' centre.
            If 미리보기_창.Width <= 미리보기_배경패널.Width Then 임시위치.X = 0 : 화면위치.X = 0.5

            If 미리보기_창.Height <= 미리보기_배경패널.Height Then 임시위치.Y = 0 : 화면위치.Y = 0.5

            ' The box must always cover the panel: its right edge never left of the panel's, and
            ' its left edge never past 0.
            If 임시위치.X + 미리보기_창.Width < 미리보기_배경패널.Width Then 임시위치.X = 미리보기_배경패널.Width - 미리보기_창.Width
            If 임시위치.Y + 미리보기_창.Height < 미리보기_배경패널.Height Then 임시위치.Y = 미리보기_배경패널.Height - 미리보기_창.Height

            If 임시위치.X > 0 Then 임시위치.X = 0
            If 임시위치.Y > 0 Then 임시위치.Y = 0

            미리보기_창.Location = 임시위치
        Catch

        End Try
    End Sub

    ''' <summary>
    ''' Applies a pan delta with the same clamps as 셋_리사이즈. It then stores the new scroll fraction
    ''' so the next resize keeps this view.
    ''' </summary>
    Private Sub 메인_미리보기_위치조절(ByVal 임시위치 As Point)
        Try


            Dim 임시좌표 As New Point

            임시좌표.X = 임시위치.X + 미리보기_창.Left
            임시좌표.Y = 임시위치.Y + 미리보기_창.Top

            If 미리보기_창.Width <= 미리보기_배경패널.Width Then 임시좌표.X = 0

            If 미리보기_창.Height <= 미리보기_배경패널.Height Then 임시좌표.Y = 0

            If 임시좌표.X + 미리보기_창.Width < 미리보기_배경패널.Width Then 임시좌표.X = 미리보기_배경패널.Width - 미리보기_창.Width
            If 임시좌표.Y + 미리보기_창.Height < 미리보기_배경패널.Height Then 임시좌표.Y = 미리보기_배경패널.Height - 미리보기_창.Height

            If 임시좌표.X > 0 Then 임시좌표.X = 0
            If 임시좌표.Y > 0 Then 임시좌표.Y = 0

            미리보기_창.Location = 임시좌표
        Catch ex As Exception

        End Try

        Try
            화면위치.X = If(미리보기_창.Width <> 미리보기_배경패널.Width, (0 - 미리보기_창.Left) / (미리보기_창.Width - 미리보기_배경패널.Width), 0.5)
        Catch

            화면위치.X = 0.5
        End Try
        Try
            화면위치.Y = If(미리보기_창.Height <> 미리보기_배경패널.Height, (0 - 미리보기_창.Top) / (미리보기_창.Height - 미리보기_배경패널.Height), 0.5)
        Catch

            화면위치.Y = 0.5
        End Try

        미리보기_창.Refresh()

    End Sub

    Private Sub 미리보기_배경패널_KeyUp(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles 미리보기_배경패널.KeyUp
        If e.KeyCode = Keys.ControlKey Then
            미리보기_창.Cursor = Cursors.Arrow
            미리보기_창.Refresh()
        End If
    End Sub

    Private Sub 미리보기_배경패널_PreviewKeyDown(sender As System.Object, e As System.Windows.Forms.PreviewKeyDownEventArgs) Handles 미리보기_배경패널.PreviewKeyDown
        e.IsInputKey = True
        ' An X of -1 means nothing is picked yet, so keys do nothing. They also do nothing during
        ' a mouse drag.
        If 마우스클릭좌표.X <> -1 Then

            If 눌림 = -1 Then Exit Sub

            ' Arrow keys step 1 px, or 5 px with Ctrl.
            Dim 사작 As Integer = 1

            If My.Computer.Keyboard.CtrlKeyDown Then
                사작 = 5
            End If

            If e.KeyCode = Keys.ControlKey And My.Computer.Keyboard.ShiftKeyDown = False Then
                미리보기_창.Cursor = Cursors.NoMove2D
            Else

                미리보기_창.Cursor = Cursors.Arrow
            End If

            If My.Computer.Keyboard.ShiftKeyDown Then

                If e.KeyCode = Keys.Right Then '키패드 4키 38 //new key 5
                    마우스클릭좌표.Width += 사작
                ElseIf e.KeyCode = Keys.Left Then '키패드 3키 40 //new key 2
                    마우스클릭좌표.Width -= 사작
                ElseIf e.KeyCode = Keys.Up Then '키패드 8키 37 //new key 0
                    마우스클릭좌표.Height -= 사작
                ElseIf e.KeyCode = Keys.Down Then '키패드 n 39 //new key 3
                    마우스클릭좌표.Height += 사작
                End If

                ' Shift+arrows resize. The size stays at least 2, and a step that would cross the
                ' 3 px edge margin is undone.
                If 마우스클릭좌표.Width < 2 Then 마우스클릭좌표.Width = 2
                If 마우스클릭좌표.Height < 2 Then 마우스클릭좌표.Height = 2

                If 마우스클릭좌표.X + 마우스클릭좌표.Width + 3 > 스크립_클래스_모듈.C_스크립.스크립해상도.X Then 마우스클릭좌표.Width -= 사작
                If 마우스클릭좌표.Y + 마우스클릭좌표.Height + 3 > 스크립_클래스_모듈.C_스크립.스크립해상도.Y Then 마우스클릭좌표.Height -= 사작
            Else
                If e.KeyCode = Keys.Right Then '키패드 4키 38 //new key 5
                    마우스클릭좌표.Offset(사작, 0)
                ElseIf e.KeyCode = Keys.Left Then '키패드 3키 40 //new key 2
                    마우스클릭좌표.Offset(0 - 사작, 0)
                ElseIf e.KeyCode = Keys.Up Then '키패드 8키 37 //new key 0
                    마우스클릭좌표.Offset(0, 0 - 사작)
                ElseIf e.KeyCode = Keys.Down Then '키패드 n 39 //new key 3
                    마우스클릭좌표.Offset(0, 사작)
                End If

                ' Enter hands the pick to the form last recorded in 최근_활성창.
                If e.KeyCode = Keys.Enter Then

                    If 최근_활성창 = 1 Then
                        C_스크립_좌표변수박스_폼.배열_좌표_스포이드()
                    ElseIf 최근_활성창 = 2 Then
                        ' A pick wider and higher than 1 is sent as an image area. Anything
                        ' smaller is sent as a click point.
                        If 마우스클릭좌표.X > 0 And 마우스클릭좌표.Y > 0 Then
                            If 마우스클릭좌표.Width > 1 And 마우스클릭좌표.Height > 1 Then
                                C_스크립_이미지박스_폼.배열_이미지_스포이드()
                            Else
                                C_스크립_이미지박스_폼.배열_클릭_스포이드()
                            End If
                        End If
                    ElseIf 최근_활성창 = 3 Then
                        C_스크립_속성_폼.속성_좌표_스포이드()
                    ElseIf 최근_활성창 = 10 Then
                        C_속성_멀티스샷_폼.멀티배열_멀티_스포이드_루틴()
                    ElseIf 최근_활성창 = 11 Then
                        C_속성_멀티스샷_폼.멀티배열_메인_스포이드_루틴()

                    ElseIf 최근_활성창 = 12 Then
                        C_속성_멀티스샷_폼.멀티배열_세컨_스포이드_루틴()

                    ElseIf 최근_활성창 = 13 Then
                        C_속성_멀티스샷_폼.멀티배열_중복이미지_스포이드_루틴()

                    ElseIf 최근_활성창 = 14 Then
                        C_속성_멀티스샷_폼.멀티배열_중복닫기_스포이드_루틴()

                    ElseIf 최근_활성창 = 15 Then
                        C_속성_멀티스샷_폼.멀티배열_보관영역_스포이드_루틴()

                    ElseIf 최근_활성창 = 20 Then
                        C_속성_멀티스샷_폼.멀티배열_그룹이미지_스포이드_루틴()
                    End If
                End If

            End If

            If 마우스클릭좌표.X < 3 Then 마우스클릭좌표.X = 3
            If 마우스클릭좌표.Y < 3 Then 마우스클릭좌표.Y = 3

            If 마우스클릭좌표.X + 마우스클릭좌표.Width + 3 > 스크립_클래스_모듈.C_스크립.스크립해상도.X Then 마우스클릭좌표.X = 스크립_클래스_모듈.C_스크립.스크립해상도.X - 마우스클릭좌표.Width - 3
            If 마우스클릭좌표.Y + 마우스클릭좌표.Height + 3 > 스크립_클래스_모듈.C_스크립.스크립해상도.Y Then 마우스클릭좌표.Y = 스크립_클래스_모듈.C_스크립.스크립해상도.Y - 마우스클릭좌표.Height - 3

            마우스무브좌표.X = 1 : 마우스무브좌표.Y = 1
            마우스클릭좌표_표시_루틴()
        End If

    End Sub

    Private Sub 마우스클릭좌표_표시_루틴()
        Try
            미리보기_창.Refresh()
            미리보기_타이틀바.Refresh()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs)
        Dim imageG = Graphics.FromImage(New Bitmap(1920, 1080))
    End Sub

    Private Sub 작업창_종료_버튼_Click(sender As System.Object, e As System.EventArgs)

    End Sub

    Private Sub 미리보기_창_Click(sender As System.Object, e As System.EventArgs) Handles 미리보기_창.Click

    End Sub

    Private Sub 미리보기_창닫기_버튼_Click(sender As System.Object, e As System.EventArgs) Handles 미리보기_창닫기_버튼.Click
        Me.Hide()
    End Sub

    Private Sub 미리보기_타이틀바_Click(sender As System.Object, e As System.EventArgs) Handles 미리보기_타이틀바.Click

    End Sub

    Private Sub 미리보기_타이틀바_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs) Handles 미리보기_타이틀바.Paint

        Try
            ' The first line shows the cursor in script pixels. The second shows the current pick.
            e.Graphics.DrawString(Int(마우스좌표.X * 스케일X) & " | " & Int(마우스좌표.Y * 스케일Y), New Font("돋움", 10), Brushes.White, New Point(290, 1))
            e.Graphics.DrawString(마우스클릭좌표.X & "," & 마우스클릭좌표.Y & " | " & 마우스클릭좌표.Width & "," & 마우스클릭좌표.Height, New Font("돋움", 10, FontStyle.Bold), Brushes.Yellow, New Point(290, 14))
        Catch

        End Try

    End Sub

    Private Sub 미리보기_배경색_바탕_Click(sender As System.Object, e As System.EventArgs) Handles 미리보기_배경색_바탕.Click

    End Sub


    Private Sub 미리보기_도움말_버튼_Click(sender As System.Object, e As System.EventArgs) Handles 미리보기_도움말_버튼.Click
        Try
            If C_스크립_도움말_폼.Visible = False Then C_스크립_도움말_폼.Show(기본메인_폼)
        Catch

        End Try

        C_스크립_도움말_폼.셋_뉴폼로드(34)
    End Sub

    Private Sub 이미지회전_버튼_Click(sender As System.Object, e As System.EventArgs) Handles 이미지회전_버튼.Click


    End Sub


    Private Sub 미리보기_마우스클릭_버튼_Click(sender As System.Object, e As System.EventArgs) Handles 미리보기_마우스클릭_버튼.Click
        마우스클릭_루틴()
    End Sub
    ''' <summary>
    ''' Taps the device at the pick, converted to the chosen basis. Nothing happens without a pick.
    ''' </summary>
    Public Sub 마우스클릭_루틴()
        If C_기기연결 = False Then
            MsgBox("연결된 디바이스가 없습니다.")
            If C_접속_폼.Visible = False Then C_접속_폼.Show(기본메인_폼)
            C_접속_폼.Location = New Point(기본메인_폼.Left + 8, 기본메인_폼.Top + 88)
            Exit Sub
        End If

        If 마우스클릭좌표.X > 0 And 마우스클릭좌표.Y > 0 Then
            C_ADB.COM_TAP(스크립_클래스_모듈.C_스크립.셋_스케일좌표(마우스클릭좌표, 미리보기_기준_옵션.선택기준), 0, "")
        End If
    End Sub

    Private Sub 미리보기_창_MouseDoubleClick(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles 미리보기_창.MouseDoubleClick
        마우스클릭_루틴()
    End Sub

    Private Sub Label1_Click(sender As System.Object, e As System.EventArgs) Handles Label1.Click
        If 프리뷰_속성_패널.Visible = False Then
            프리뷰_속성_온오프(1)
        Else
            프리뷰_속성_온오프(0)
        End If

    End Sub
    ''' <summary>
    ''' 0 hides the property panel. Other values embed C_속성_멀티스샷_폼 in it at 160 px high. The form
    ''' height is recomputed either way.
    ''' </summary>
    Public Sub 프리뷰_속성_온오프(ByVal 구분 As Integer)
        If 구분 = 0 Then
            프리뷰_속성_패널.Height = 0
            프리뷰_속성_패널.Visible = False
        Else
            프리뷰_속성_패널.Height = 160
            프리뷰_속성_패널.Visible = True
            ' A form must have TopLevel off before it can be added to another control.
            C_속성_멀티스샷_폼.TopLevel = False
            프리뷰_속성_패널.Controls.Add(C_속성_멀티스샷_폼)
            C_속성_멀티스샷_폼.Location = New Point(0, 0)
            C_속성_멀티스샷_폼.Dock = DockStyle.Fill
            C_속성_멀티스샷_폼.Show()
        End If
        Try
            C_스크립_프리뷰_폼.Height = Me.프리뷰_속성_패널.Height + 49 + 스크립_클래스_모듈.C_스크립.스크립해상도.Y / 스크립_클래스_모듈.C_스크립.스크립해상도.X * 미리보기_배경패널.Width
        Catch

        End Try
    End Sub


End Class
