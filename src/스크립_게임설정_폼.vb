Public Class 스크립_게임설정_폼
    Private 눌림 As Integer
    Private 폼이동좌표 As Rectangle
    Private 스케일변경값 As Integer = 0
    Private ADB구분 As Integer
    Private 마우스좌표 As Rectangle
    Private 현재좌표 As Point
    Private 로딩완료 As Boolean
    Private 스케일 As Single
    Sub 셋_게임창설정(ByVal 구분 As Integer)

        C_창타이틀 = C_스크립.게임명
        C_창이름 = C_스크립.게임이니셜

        S스크립_게임명_라벨.Text = C_스크립.게임명
        S스크립_이니셜_라벨.Text = C_스크립.게임이니셜
        S스크립_제작자_라벨.Text = C_스크립.게임제작자


        ' The chat flag is stored as an integer, and any non-zero value means on.
        S스크립_채팅창_체크.Checked = C_스크립.스크립채팅 <> 0
        S스크립_채팅방_라벨.Text = C_스크립.스크립채팅방이름

        S스크립_앱체크_라벨.Text = C_스크립.스크립앱체크횟수

        ' 구분 0 loads the style and ratio from the script. Any other value resets them to 가로형 and
        ' 늘이기.
        If 구분 = 0 Then
            If C_스크립.스크립스타일 = 스크립트_옵션.보통 Then S스크립_스타일1_옵션.Checked = True Else S스크립_스타일2_옵션.Checked = True
            If C_스크립.스크립비율 = 0 Then S스크립_배율1_옵션.Checked = True Else S스크립_배율2_옵션.Checked = True
        Else
            S스크립_스타일1_옵션.Checked = True
            S스크립_배율2_옵션.Checked = True
        End If

        C_스크립_게임설정_폼.게임화면_이미지_패널.Image = C_스크립.게임비트맵

        S스크립_해상도_라벨.Text = C_스크립.스크립해상도.X & "×" & C_스크립.스크립해상도.Y

        S스크립_기준좌표_컨트롤.선택기준 = C_스크립.스크립기준좌표

        S스크립_시작아이콘_라벨.Text = C_스크립.스크립시작아이콘.X & "×" & C_스크립.스크립시작아이콘.Y
        If C_스크립.스크립비율 = 0 Then
            ' With 스크립비율 0 (정비례) both axes use the Y ratio, which keeps the aspect. Example: a
            ' 1920×1080 device and an 800×480 script give 2.25 for both axes; otherwise X is 2.4
            ' and Y is 2.25.
            C_스크립.해상도배율(0) = C_ADB.해상도.Y / C_스크립.스크립해상도.Y
            C_스크립.해상도배율(1) = C_ADB.해상도.Y / C_스크립.스크립해상도.Y
        Else
            C_스크립.해상도배율(0) = C_ADB.해상도.X / C_스크립.스크립해상도.X
            C_스크립.해상도배율(1) = C_ADB.해상도.Y / C_스크립.스크립해상도.Y
        End If
        스케일변경값 = 0
        C_스크립_프리뷰_폼.셋_리사이즈(0)
    End Sub
    ''' <summary>
    ''' Closing is cancelled and the form is hidden, so the same instance and its field values are
    ''' reused.
    ''' </summary>
    Private Sub 스크립_게임설정_폼_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        e.Cancel = True
        Me.Hide()
    End Sub
    Private Sub 스크립_게임설정_폼_Load(sender As Object, e As EventArgs) Handles Me.Load

    End Sub
    Private Sub 스크립_게임설정_폼_MouseMove(sender As Object, e As MouseEventArgs) Handles Me.MouseMove
        If 눌림 = 1 Then
            ' The form has no border, so it is dragged by its client area. Only the X and Y of
            ' 폼이동좌표 (the press offset) are used.
            Me.Location = New Point(Me.Location.X + (e.X - 폼이동좌표.X), Me.Location.Y + (e.Y - 폼이동좌표.Y))
        End If
    End Sub

    Private Sub 스크립_게임설정_폼_MouseUp(sender As Object, e As MouseEventArgs) Handles Me.MouseUp
        눌림 = 0
        Me.Cursor = Cursors.Arrow
        폼이동좌표 = New Rectangle(0, 0, 0, 0)
        Me.Refresh()
    End Sub

    Private Sub 스크립_게임설정_폼_MouseDown(sender As Object, e As MouseEventArgs) Handles Me.MouseDown
        눌림 = 1
        Me.Cursor = Cursors.Arrow
        폼이동좌표 = New Rectangle(e.X, e.Y, Me.Width - e.X, Me.Height - e.Y)
    End Sub

    Private Sub 게임설정_창닫기_버튼_Click(sender As Object, e As EventArgs) Handles 게임설정_창닫기_버튼.Click
        미리보기_패널.Visible = False
        Me.Hide()
    End Sub

    Private Sub S_게임설정_적용_버튼_MouseClick(sender As Object, e As MouseEventArgs) Handles S_게임설정_적용_버튼.MouseClick
        게임설정()
    End Sub
    Sub 게임설정()


        C_스크립.게임명 = S스크립_게임명_라벨.Text.Replace(" ", "_")

        ' The apply step writes every field back to C_스크립. Coordinate rescaling runs before the
        ' script resolution is overwritten, and the factors are recomputed last.
        C_스크립.게임이니셜 = S스크립_이니셜_라벨.Text


        C_스크립.스크립스타일 = IIf(S스크립_스타일1_옵션.Checked, 0, 1)

        C_스크립.게임제작자 = S스크립_제작자_라벨.Text

        If S스크립_채팅창_체크.Checked Then
            C_스크립.스크립채팅 = 1
        Else
            C_스크립.스크립채팅 = 0
        End If
        C_스크립.스크립채팅방이름 = S스크립_채팅방_라벨.Text

        C_스크립.스크립앱체크횟수 = S스크립_앱체크_라벨.Text

        ' Value 2 means the user answered Yes twice in the resolution prompt. All coordinates in
        ' the script tree and both variable trees are rescaled here, while 스크립해상도 still holds the
        ' old resolution.
        If 스케일변경값 = 2 Then
            셋_스케일좌표_일괄변경(C_스크립.스크립트리)
            셋_스케일좌표_일괄변경(C_스크립.좌표변수)
            셋_스케일좌표_일괄변경(C_스크립.이미지변수)
        End If

        Dim s As String = S스크립_해상도_라벨.Text

        ' A text without "×" makes Split(...)(1) throw. The fallback then reads the last 4
        ' characters, or the last 3 if those give 0. Example: "800x480" with a Latin x gives 800
        ' and 480.
        Try
            C_스크립.스크립해상도 = New Rectangle(Val(s.Split("×")(0)), Val(s.Split("×")(1)), 0, 0)
        Catch ex As Exception
            Dim 임시 As Integer = Val(Microsoft.VisualBasic.Right(Trim(s), 4))
            If 임시 = 0 Then 임시 = Val(Microsoft.VisualBasic.Right(Trim(s), 3))
            C_스크립.스크립해상도 = New Rectangle(Val(s), 임시, 0, 0)
        End Try

        C_스크립.스크립비율 = IIf(S스크립_배율1_옵션.Checked, 0, 1)

        C_스크립.스크립기준좌표 = S스크립_기준좌표_컨트롤.선택기준

        Try
            C_스크립.스크립시작아이콘 = New Rectangle(Val(S스크립_시작아이콘_라벨.Text.Split("×")(0)), Val(S스크립_시작아이콘_라벨.Text.Split("×")(1)), 0, 0)
        Catch ex As Exception
            Dim 임시 As Integer = Val(Microsoft.VisualBasic.Right(Trim(S스크립_시작아이콘_라벨.Text), 4))
            If 임시 = 0 Then 임시 = Val(Microsoft.VisualBasic.Right(Trim(S스크립_시작아이콘_라벨.Text), 3))
            C_스크립.스크립시작아이콘 = New Rectangle(Val(S스크립_시작아이콘_라벨.Text), 임시, 0, 0)
        End Try




        ' Both 1 (No) and 2 adopt the device resolution, so the factors below become 1.0. With 1
        ' the stored coordinates stay untouched.
        If 스케일변경값 > 0 Then
            C_스크립.스크립해상도.X = C_ADB.해상도.X
            C_스크립.스크립해상도.Y = C_ADB.해상도.Y
        End If

        If C_스크립.스크립비율 = 0 Then
            C_스크립.해상도배율(0) = C_ADB.해상도.Y / C_스크립.스크립해상도.Y
            C_스크립.해상도배율(1) = C_ADB.해상도.Y / C_스크립.스크립해상도.Y
        Else
            C_스크립.해상도배율(0) = C_ADB.해상도.X / C_스크립.스크립해상도.X
            C_스크립.해상도배율(1) = C_ADB.해상도.Y / C_스크립.스크립해상도.Y
        End If

        스케일변경값 = 0
        C_스크립_프리뷰_폼.셋_리사이즈(0)
    End Sub
    ''' <summary>
    ''' This only updates the label and 스케일변경값. The coordinates are converted later, when the
    ''' settings are applied. Cancel or a second No leaves both unchanged.
    ''' </summary>
    Private Sub S스크립_해상도_다시찍기_Click(sender As Object, e As EventArgs) Handles S스크립_해상도_다시찍기.Click
        If C_기기연결 = False Then
            MsgBox("연결된 디바이스가 없습니다.")
            If C_접속_폼.Visible = False Then C_접속_폼.Show(기본메인_폼)
            C_접속_폼.Location = New Point(기본메인_폼.Left + 8, 기본메인_폼.Top + 88)
            Exit Sub
        End If

        스케일변경값 = 0

        Dim 구분 As Integer
        If S스크립_스타일1_옵션.Checked Then 구분 = 0 Else 구분 = 1

        ' The orientation is taken from the style option, so the reported resolution follows
        ' 가로형/세로형.
        C_ADB.COM_RESOLUCTION(구분)

        If C_스크립.스크립해상도.X <> C_ADB.해상도.X Or C_스크립.스크립해상도.Y <> C_ADB.해상도.Y Then
            Dim YN As MsgBoxResult = MsgBox("연결된 기기의 해상도와 스크립트 해상도가 다릅니다. 스크립트의 모든 좌표를 기기해상도로 변환하시겠습니까?", MsgBoxStyle.YesNoCancel)
            If YN = MsgBoxResult.Cancel Then
                Exit Sub
            ElseIf YN = MsgBoxResult.No Then
                스케일변경값 = 1
            ElseIf YN = MsgBoxResult.Yes Then
                Dim D As MsgBoxResult = MsgBox("해상도의 비율이 다른 경우 변환된 좌표위치가 다를 수 있으며, 모든 이미지 소스를 업데이트하셔야 합니다. 스케일과 스크립트의 기준위치들을 다시 확인하시길 권장합니다. 모든 좌표를 기기해상도로 변환하시겠습니까?", MsgBoxStyle.YesNo)
                If D = MsgBoxResult.No Then
                    Exit Sub
                Else
                    스케일변경값 = 2
                End If
            End If
        Else
            스케일변경값 = 0
        End If

        S스크립_해상도_라벨.Text = C_ADB.해상도.X & "×" & C_ADB.해상도.Y


    End Sub
    ''' <summary>
    ''' This recurses through all child nodes. The overload is chosen by the node type, and
    ''' L_TREENode also rescales its XYWH rectangle.
    ''' </summary>
    Private Sub 셋_스케일좌표_일괄변경(ByVal 노드 As C_TREENode)
        Dim D As Rectangle = C_스크립.셋_스케일좌표(노드.XYXY, 노드.XYDEF)
        노드.XYXY = D
        If 노드.Nodes.Count <> 0 Then
            Dim M As Integer
            Dim SUB_NODE As C_TREENode
            For M = 0 To 노드.Nodes.Count - 1
                SUB_NODE = 노드.Nodes(M)
                셋_스케일좌표_일괄변경(SUB_NODE)
            Next
        End If
    End Sub
    Private Sub 셋_스케일좌표_일괄변경(ByVal 노드 As L_TREENode)
        Dim D As Rectangle = C_스크립.셋_스케일렉트(노드.XYWH, 노드.XYDEF2)
        노드.XYWH = D
        D = C_스크립.셋_스케일좌표(노드.XYXY, 노드.XYDEF)
        노드.XYXY = D
        If 노드.Nodes.Count <> 0 Then
            Dim M As Integer
            Dim SUB_NODE As L_TREENode
            For M = 0 To 노드.Nodes.Count - 1
                SUB_NODE = 노드.Nodes(M)
                셋_스케일좌표_일괄변경(SUB_NODE)
            Next
        End If
    End Sub
    Private Sub 게임화면_이미지_패널_Click(sender As Object, e As EventArgs) Handles 게임화면_이미지_패널.Click

        Dim OX As OpenFileDialog = New OpenFileDialog
        OX.Filter = "이미지(JPG,GIF,JPEG,BMP,PNG)|*.gif;*.jpg;*.jpeg;*.bmp;*.png"
        If OX.ShowDialog() = DialogResult.OK Then
            Try
                Using FS As New System.IO.FileStream(OX.FileName, System.IO.FileMode.Open, System.IO.FileAccess.Read)
                    Using IMG As System.Drawing.Image = System.Drawing.Image.FromStream(FS)
                        ' Every image is stretched into a fixed 600×400 bitmap, whatever its aspect. Any
                        ' failure is swallowed and leaves the previous background.
                        Dim 새비트맵 As New Bitmap(600, 400)
                        Using G As System.Drawing.Graphics = System.Drawing.Graphics.FromImage(새비트맵)
                            G.DrawImage(IMG, New Rectangle(0, 0, 600, 400), New Rectangle(0, 0, IMG.Width, IMG.Height), Drawing.GraphicsUnit.Pixel)
                        End Using
                        C_스크립.게임비트맵 = 새비트맵
                        게임화면_이미지_패널.Image = C_스크립.게임비트맵
                        게임화면_이미지_패널.Refresh()
                    End Using
                End Using
            Catch ex As Exception

            End Try
        End If
    End Sub
    Private Sub S_게임설정_적용_버튼_Click(sender As Object, e As EventArgs) Handles S_게임설정_적용_버튼.Click
    End Sub
    Private Sub S스크립_시작아이콘_다시찍기_Click(sender As Object, e As EventArgs) Handles S스크립_시작아이콘_다시찍기.Click

        If 미리보기_패널.Visible = True Then
            미리보기_패널.Visible = False
            Exit Sub
        End If

        로딩완료 = False

        마우스좌표.X = Val(S스크립_시작아이콘_라벨.Text.Split("×")(0))
        마우스좌표.Y = Val(S스크립_시작아이콘_라벨.Text.Split("×")(1))

        S스크립_시작아이콘_라벨.Text = 마우스좌표.X & "×" & 마우스좌표.Y

        미리보기_패널.Left = 3
        미리보기_패널.Top = 3
        미리보기_패널.Width = 224
        미리보기_패널.Height = 224
        미리보기_박스.Image = Nothing
        미리보기_패널.Visible = True
        ' This lets the empty preview panel paint before the connection check and the capture.
        My.Application.DoEvents()

        If C_기기연결 = False Then
            MsgBox("연결된 디바이스가 없습니다.")
            If C_접속_폼.Visible = False Then C_접속_폼.Show(기본메인_폼)
            C_접속_폼.Location = New Point(기본메인_폼.Left + 8, 기본메인_폼.Top + 88)
            Exit Sub
        End If

        미리보기용_백그라운드_스타트_루틴(2)

    End Sub
    Sub 미리보기용_백그라운드_스타트_루틴(ByVal 구분 As Integer)
        ' RunWorkerAsync throws while the worker is busy, so this polls every 100 ms until it is
        ' idle.
        Do Until 미리보기용_백그라운드.IsBusy = False
            Delay2_밀리초(100)
        Loop
        ADB구분 = 구분
        미리보기용_백그라운드.RunWorkerAsync()
    End Sub
    Private Sub 미리보기용_백그라운드_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles 미리보기용_백그라운드.DoWork
        C_시작시간 = Now()
        Select Case ADB구분
            Case 1
                C_ADB.COM_SCREEN(1, "SET/" & C_창이름 & "_SCR.RAW", "3")
            Case 2
                C_ADB.COM_SCREEN(0, "SET/" & C_창이름 & "_SCR.RAW", "3")
            Case Else
        End Select
    End Sub
    Private Sub 미리보기용_백그라운드_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles 미리보기용_백그라운드.RunWorkerCompleted
        Select Case ADB구분
            Case 2
                ' A landscape shot fits the panel width and is bottom-aligned; a portrait shot
                ' fits the height. 스케일 is box pixels per screenshot pixel. Example: 1920×1080 in a
                ' 224 panel gives 224×126 and a scale of about 0.1167.
                If C_ADB.스샷비트맵.Width > C_ADB.스샷비트맵.Height Then
                    미리보기_박스.Left = 0
                    미리보기_박스.Width = 미리보기_패널.Width
                    미리보기_박스.Height = 미리보기_패널.Width * (C_ADB.스샷비트맵.Height / C_ADB.스샷비트맵.Width)
                    미리보기_박스.Top = 미리보기_패널.Height - 미리보기_박스.Height
                    스케일 = 미리보기_박스.Width / C_ADB.스샷비트맵.Width
                Else
                    미리보기_박스.Top = 0
                    미리보기_박스.Width = 미리보기_패널.Height / (C_ADB.스샷비트맵.Height / C_ADB.스샷비트맵.Width)
                    미리보기_박스.Height = 미리보기_패널.Height
                    미리보기_박스.Left = 0
                    스케일 = 미리보기_박스.Width / C_ADB.스샷비트맵.Width
                End If
                미리보기_박스.Image = C_ADB.스샷비트맵
                로딩완료 = True
                My.Application.DoEvents()
            Case 1

        End Select
    End Sub
    Private Sub 미리보기_박스_Click(sender As Object, e As EventArgs) Handles 미리보기_박스.Click
        ' This maps the box position back to device pixels. Example: x 112 at scale 0.1167 gives
        ' 960.
        S스크립_시작아이콘_라벨.Text = Int(현재좌표.X / 스케일) & "×" & Int(현재좌표.Y / 스케일)


    End Sub
    Private Sub 미리보기_박스_MouseMove(sender As Object, e As MouseEventArgs) Handles 미리보기_박스.MouseMove
        현재좌표.X = e.X
        현재좌표.Y = e.Y
        미리보기_박스.Refresh()
    End Sub
    Private Sub 미리보기_박스_Paint(sender As Object, e As PaintEventArgs) Handles 미리보기_박스.Paint
        If 로딩완료 = True Then
            Try
                ' The length of 300 is larger than the 224 panel, so the crosshair spans the whole
                ' box.
                e.Graphics.DrawLine(Pens.White, 현재좌표.X, 0, 현재좌표.X, 300)
                e.Graphics.DrawLine(Pens.White, 0, 현재좌표.Y, 300, 현재좌표.Y)
            Catch ex As Exception

            End Try
            ' An X of 0 is treated as no saved icon position, so no marker is drawn.
            If 마우스좌표.X > 0 Then
                e.Graphics.FillEllipse(Brushes.White, 마우스좌표.X * 스케일 - 3, 마우스좌표.Y * 스케일 - 3, 7, 7)
                e.Graphics.FillEllipse(Brushes.Red, 마우스좌표.X * 스케일 - 1, 마우스좌표.Y * 스케일 - 1, 3, 3)
            End If
        End If
    End Sub

    Private Sub S스크립_스타일1_옵션_CheckedChanged(sender As Object, e As EventArgs) Handles S스크립_스타일1_옵션.CheckedChanged

    End Sub
End Class
