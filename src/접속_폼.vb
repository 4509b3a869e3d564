Imports System.Windows.Forms
Imports System.Drawing
Imports Microsoft.VisualBasic
Imports System.ComponentModel

Public Class 접속_폼

    ''' <summary>
    ''' Selects the job DoWork runs: 1 list devices, 2 tcpip, 3 Wi-Fi, 4 USB, 5 console command.
    ''' DoWork overwrites it with 35 (Wi-Fi failed), 45 (USB failed) or 0 (nothing to report), and
    ''' RunWorkerCompleted reads the result from this same field.
    ''' </summary>
    Dim ADB접속번호 As Integer

    Dim ADB선택목록텍스트 As String
    Dim ADB콘솔명령문 As String

    Dim 눌림 As Integer
    Dim 폼이동좌표 As Rectangle

    ''' <summary>
    ''' Kept False while the grid is rebuilt, so SelectionChanged does not copy a half-filled row
    ''' into the address box.
    ''' </summary>
    Dim 선택중 As Boolean = False

    ''' <summary>
    ''' Closing is cancelled and the form only hidden, so this one instance and its fields survive
    ''' and can be shown again.
    ''' </summary>
    Private Sub 접속_폼_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        Me.Hide()
        e.Cancel = True
    End Sub
    Private Sub 접속_폼_Load(sender As Object, e As EventArgs) Handles Me.Load

        Me.메세지_패널.Top = 2
        Me.메세지_패널.Left = 2

        Me.콘솔창_텍스트박스.Top = 116
        Me.콘솔창_명령문_텍스트박스.Top = 233

        ' 165 is the collapsed height, equal to MinimumSize; the console toggle expands to 315.
        Me.Height = 165
        Me.와이파이주소_라벨.Text = 레지아이피_가져오기(1)
        If Me.와이파이주소_라벨.Text = "" Then
            Me.와이파이주소_라벨.Text = "192.168.0."
        End If

        ' The worker reads this field instead of the TextBox, because DoWork runs off the UI
        ' thread.
        ADB선택목록텍스트 = Me.와이파이주소_라벨.Text

        백그라운드_시작시연결_루틴()

    End Sub
    Private Sub 접속_폼_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove

        If 눌림 = 0 Then
            If Me.Width - e.X < 8 And Me.Height - e.Y < 8 Then
                Me.Cursor = Cursors.SizeNWSE '커서 모양
            ElseIf Me.Width - e.X < 8 And e.Y > 28 Then
                Me.Cursor = Cursors.SizeWE '커서 모양
            ElseIf Me.Height - e.Y < 8 Then
                Me.Cursor = Cursors.SizeNS '커서 모양
            Else
                Me.Cursor = Cursors.Arrow '커서 모양
            End If
        End If

        ' e is in client coordinates and the form moves with the cursor, so shifting by the
        ' distance from the press point keeps that point under the mouse.
        If 눌림 = 1 Then '폼이동
            Me.Location = New Point(Me.Location.X + (e.X - 폼이동좌표.X), Me.Location.Y + (e.Y - 폼이동좌표.Y))
        End If

        If 눌림 = 2 Then '오른쪽 아래 대각선
            ' Width and Height of 폼이동좌표 hold the press point's distance to the right and bottom
            ' edges. Example: 353 wide, pressed at X=348, stored 5; dragging to X=400 gives width
            ' 405.
            Me.Size = New System.Drawing.Size(e.X + 폼이동좌표.Width, e.Y + 폼이동좌표.Height)
            Me.Refresh()
        End If

        If 눌림 = 3 Then '오른쪽
            Me.Size = New System.Drawing.Size(e.X + 폼이동좌표.Width, Me.Size.Height)
            Me.Refresh()
        End If

        If 눌림 = 4 Then '아래쪽
            Me.Size = New System.Drawing.Size(Me.Size.Width, e.Y + 폼이동좌표.Height)
            Me.Refresh()
        End If

    End Sub
    Private Sub 접속_폼_MouseUp(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseUp

        눌림 = 0
        Me.Cursor = System.Windows.Forms.Cursors.Arrow '커서 모양
        폼이동좌표 = New Rectangle(0, 0, 0, 0)
        Me.Refresh()

    End Sub
    Private Sub 접속_폼_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseDown


        ' Edge zones are 8 px. The corner is tested first, and the right edge only counts below
        ' Y=28 so the title area drags instead. 눌림: 0 idle, 1 move, 2 corner, 3 right, 4 bottom.
        If Me.Width - e.X < 8 And Me.Height - e.Y < 8 Then
            눌림 = 2
            Me.Cursor = Cursors.SizeNWSE '커서 모양
        ElseIf Me.Width - e.X < 8 And e.Y > 28 Then
            눌림 = 3
            Me.Cursor = Cursors.SizeWE '커서 모양
        ElseIf Me.Height - e.Y < 8 Then
            눌림 = 4
            Me.Cursor = Cursors.SizeNS '커서 모양
        Else
            눌림 = 1
            Me.Cursor = Cursors.Arrow '커서 모양
        End If

        폼이동좌표 = New Rectangle(e.X, e.Y, Me.Width - e.X, Me.Height - e.Y)

    End Sub

    ''' <summary>
    ''' These buttons only show the confirmation panel; the work starts when OK is pressed.
    ''' </summary>
    Private Sub 기본폰연결_라벨_라벨_MouseClick(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles 기본폰연결_버튼.MouseClick
        백그라운드_기본폰연결_루틴()
    End Sub
    Private Sub 기본폰리셋_라벨_라벨_MouseClick(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles 기본폰리셋_버튼.MouseClick
        My.Application.DoEvents()
        트리뷰_모듈.검색기기목록.셋_ADB_KILL()
        백그라운드_기본폰연결_루틴()
    End Sub
    Private Sub 기본폰포트_버튼_MouseClick(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles 기본폰포트_버튼.MouseClick
        ' The port button starts its job at once, with no confirmation panel.
        접속용_백그라운드_스타트_루틴(2)
    End Sub

    Private Sub 와이파이주소_라벨_KeyUp(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles 와이파이주소_라벨.KeyUp

        ' The address is saved on every key release while the check returns 1, and Enter also
        ' starts the Wi-Fi flow. A failed save is ignored so connecting still goes ahead.
        If 트리뷰_모듈.검색기기목록.겟_와이파이확인(Me.와이파이주소_라벨.Text) = 1 Then
            Try
                레지아이피_저장(1, Me.와이파이주소_라벨.Text)
            Catch ex As Exception

            End Try
            If e.KeyCode = Keys.Enter Then
                백그라운드_WIFI연결_루틴()
            End If
        End If

    End Sub
    Private Sub WIFI연결_라벨_MouseClick(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles WIFI연결_버튼.MouseClick
        Try
            레지아이피_저장(1, Me.와이파이주소_라벨.Text)
        Catch ex As Exception

        End Try
        백그라운드_WIFI연결_루틴()
    End Sub
    Private Sub USB연결_라벨_MouseClick(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles USB연결_버튼.MouseClick
        백그라운드_USB연결_루틴()
    End Sub

    Private Sub 와이파이주소_라벨_TextChanged(sender As Object, e As EventArgs) Handles 와이파이주소_라벨.TextChanged

        Try
            ' "local" anywhere in the text, in any letter case, counts.
            If InStr(Me.와이파이주소_라벨.Text, "local", CompareMethod.Text) > 0 Then '전체 스캔
                Me.WIFI연결_버튼.Enabled = True
                Me.USB연결_버튼.Enabled = True
                Me.기본폰포트_버튼.Enabled = False
            ElseIf 트리뷰_모듈.검색기기목록.겟_와이파이확인(Me.와이파이주소_라벨.Text) = 1 Then '타게팅
                Me.WIFI연결_버튼.Enabled = True
                Me.USB연결_버튼.Enabled = False
                Me.기본폰포트_버튼.Enabled = False
            Else
                Me.WIFI연결_버튼.Enabled = False
                ' USB and port stay enabled only while a grid row is selected and the check
                ' returns 0.
                If Me.디바이스_리스트_뷰.SelectedRows.Count > 0 And 트리뷰_모듈.검색기기목록.겟_와이파이확인(Me.와이파이주소_라벨.Text) = 0 Then
                    Me.USB연결_버튼.Enabled = True
                    Me.기본폰포트_버튼.Enabled = True
                Else
                    Me.USB연결_버튼.Enabled = False
                    Me.기본폰포트_버튼.Enabled = False
                End If
            End If
            ' Set even when the text fails every check, so the worker always targets what the box
            ' shows.
            ADB선택목록텍스트 = Me.와이파이주소_라벨.Text

        Catch ex As Exception

        End Try

    End Sub
    Private Sub 디바이스_리스트_뷰_SelectionChanged(sender As Object, e As EventArgs) Handles 디바이스_리스트_뷰.SelectionChanged

        Try
            If 선택중 = True Then
                If Me.디바이스_리스트_뷰.SelectedRows.Count > 0 Then
                    ' Cells(0) is COL_IP_PORT. Setting the TextBox below raises TextChanged, which
                    ' updates the buttons again.
                    ADB선택목록텍스트 = Me.디바이스_리스트_뷰.SelectedRows(0).Cells(0).Value
                    Me.와이파이주소_라벨.Text = Me.디바이스_리스트_뷰.SelectedRows(0).Cells(0).Value
                End If
            End If

        Catch ex As Exception

        End Try

    End Sub

    Private Sub 메세지_캔슬_버튼_MouseClick(sender As Object, e As MouseEventArgs) Handles 메세지_캔슬_버튼.MouseClick
        Me.메세지_패널.Visible = False
    End Sub
    Private Sub 메세지_오케이_버튼_MouseClick(sender As Object, e As MouseEventArgs) Handles 메세지_오케이_버튼.MouseClick
        Me.메세지_패널.Visible = False
        메세지_처리_루틴()

    End Sub

    ''' <summary>
    ''' Tag maps to a job: 1 to device scan (1), 2 to Wi-Fi (3), 3 to USB (4). Any other Tag does
    ''' nothing.
    ''' </summary>
    Private Sub 메세지_처리_루틴()
        If Me.메세지_패널.Tag = 1 Then
            My.Application.DoEvents()
            접속용_백그라운드_스타트_루틴(1)
            Exit Sub
        End If
        If Me.메세지_패널.Tag = 2 Then
            My.Application.DoEvents()
            접속용_백그라운드_스타트_루틴(3)
            Exit Sub
        End If
        If Me.메세지_패널.Tag = 3 Then
            My.Application.DoEvents()
            접속용_백그라운드_스타트_루틴(4)
            Exit Sub
        End If

    End Sub
    Private Sub 백그라운드_시작시연결_루틴()
        Me.상황_라벨.Text = ""
        접속용_백그라운드_스타트_루틴(1)
    End Sub
    Private Sub 백그라운드_기본폰연결_루틴()
        Me.상황_라벨.Text = ""
        Me.메세지_패널.Tag = 1
        Me.메세지_타이틀_라벨.Text = "USB케이블을 연결하세요"
        Me.메세지_패널.Visible = True
    End Sub
    Private Sub 백그라운드_WIFI연결_루틴()
        Me.상황_라벨.Text = ""
        Me.메세지_패널.Tag = 2
        Me.메세지_타이틀_라벨.Text = "USB케이블 분리 가능합니다."
        Me.메세지_패널.Visible = True
    End Sub
    Private Sub 백그라운드_USB연결_루틴()
        Me.상황_라벨.Text = ""
        Me.메세지_패널.Tag = 3
        Me.메세지_타이틀_라벨.Text = "USB케이블을 연결하세요"
        Me.메세지_패널.Visible = True
    End Sub

    ''' <summary>
    ''' RunWorkerAsync throws while the worker is busy, so this waits in 100 ms steps for the
    ''' previous job to finish, and only then sets the job number, which that job still reads and
    ''' writes.
    ''' </summary>
    Public Sub 접속용_백그라운드_스타트_루틴(ByVal 접속번호 As Integer)
        While Me.접속용_백그라운드.IsBusy = True
            기본모듈.Delay2_밀리초(100)
        End While
        ADB접속번호 = 접속번호
        Me.접속용_백그라운드.RunWorkerAsync()
    End Sub

    Private Sub 접속용_백그라운드_DoWork(sender As Object, e As DoWorkEventArgs) Handles 접속용_백그라운드.DoWork

        Select Case ADB접속번호
            Case 1
            기본모듈.C_ADB.COM_DEVICES()
            Case 2
            기본모듈.C_ADB.COM_TCPIP(ADB선택목록텍스트)
            Case 3 'WIFI 연결
            Dim 타입 As String = "와이파이"
            ' Each step must pass in order. The first failure sets 35 and stops, and C_기기연결 is set
            ' True only after all four pass.
            If 기본모듈.C_ADB.COM_WIFI_CONNECT(ADB선택목록텍스트, 타입) = False Then
                ADB접속번호 = 35
                Exit Sub
            End If
            If 기본모듈.C_ADB.COM_WIFI_SEL_NAME(ADB선택목록텍스트) = False Then
                ADB접속번호 = 35
                Exit Sub
            End If
            If 기본모듈.C_ADB.COM_EMUL_NO() = False Then
                ADB접속번호 = 35
                Exit Sub
            End If
            If 기본모듈.C_ADB.COM_RESOLUCTION(C_스크립.스크립스타일) = False Then
                ADB접속번호 = 35
                Exit Sub
            End If
            기본모듈.C_기기연결 = True
            My.Application.DoEvents()

            Case 4 'USB연결
            ' An empty target returns 0, which the completion handler ignores, so no message is
            ' shown.
            If ADB선택목록텍스트 = "" Then
                ADB접속번호 = 0
                Exit Sub
            End If
            If 기본모듈.C_ADB.COM_USB_CONNECT(ADB선택목록텍스트) = False Then
                ADB접속번호 = 45
                Exit Sub
            End If
            If 기본모듈.C_ADB.COM_USB_SEL_NAME(ADB선택목록텍스트) = False Then
                ADB접속번호 = 45
                Exit Sub
            End If
            If 기본모듈.C_ADB.COM_EMUL_NO() = False Then
                ADB접속번호 = 45
                Exit Sub
            End If
            If 기본모듈.C_ADB.COM_RESOLUCTION(C_스크립.스크립스타일) = False Then
                ADB접속번호 = 45
                Exit Sub
            End If
            기본모듈.C_기기연결 = True
            My.Application.DoEvents()
            Case 5
            ' The same field carries the command in and ADB's output back out.
            Me.ADB콘솔명령문 = 기본모듈.C_ADB.COM_DEVICES_CONSOL(Me.ADB콘솔명령문)
        End Select


    End Sub
    Private Sub 접속용_백그라운드_RunWorkerCompleted(sender As Object, e As RunWorkerCompletedEventArgs) Handles 접속용_백그라운드.RunWorkerCompleted

        ' Raised on the UI thread, so controls may be updated here.
        Select Case ADB접속번호
            Case 35 'WIFI 연결실패
            Me.상황_라벨.Text = "WIFI 연결 실패"
            My.Application.DoEvents()
            ADB접속번호 = 0
            Case 45 'USB 연결실패
            Me.상황_라벨.Text = "연결된 디바이스 없음"
            My.Application.DoEvents()
            ADB접속번호 = 0

            Case 1
            선택중 = False
            Try
                Me.디바이스_리스트_뷰.ClearSelection()
                Me.디바이스_리스트_뷰.Rows.Clear()
            Catch ex As Exception

            End Try
            ' Returning here leaves 선택중 False, so row clicks are ignored until a later scan finds
            ' a device.
            If 기본모듈.C_ADB.제어디바이스리스트.Count = 0 Then
                Me.상황_라벨.Text = "연결된 디바이스 없음"
                Exit Sub
            End If
            ' The address and name lists are read by the same index; a row whose name entry is
            ' missing throws and is skipped.
            For 스캔 As Integer = 0 To 기본모듈.C_ADB.제어디바이스리스트.Count - 1
                Try
                    Dim 아이템1(1) As String
                    아이템1(0) = 기본모듈.C_ADB.제어디바이스리스트.Item(스캔)
                    아이템1(1) = 기본모듈.C_ADB.제어디바이스리스트명.Item(스캔)
                    Me.디바이스_리스트_뷰.Rows.Add(아이템1)
                Catch ex As Exception

                End Try
            Next
            ' Clearing after filling leaves no row selected, so the address box keeps the user's
            ' text.
            Try
                Me.디바이스_리스트_뷰.ClearSelection()
            Catch ex As Exception

            End Try
            선택중 = True
            Case 3
            Me.상황_라벨.Text = "WIFI 연결 성공"
            ' The main form receives whatever C_기기연결 holds; this window hides only when it is
            ' True.
            My.Forms.기본메인_폼.셋_기기연동(기본모듈.C_기기연결)
            If 기본모듈.C_기기연결 = True Then
                Me.Hide()
            End If
            Case 4
            Me.상황_라벨.Text = "USB 연결 성공"
            My.Forms.기본메인_폼.셋_기기연동(기본모듈.C_기기연결)
            If 기본모듈.C_기기연결 = True Then
                Me.Hide()
            End If
            Case 5
            Me.콘솔창_텍스트박스.Text = ADB콘솔명령문
        End Select

    End Sub

    Private Sub WIFI연결_라벨_Click(sender As Object, e As EventArgs)

    End Sub
    Private Sub 메세지_오케이_버튼_Click(sender As Object, e As EventArgs) Handles 메세지_오케이_버튼.Click

    End Sub
    Private Sub 접속_패널_Paint(sender As Object, e As PaintEventArgs) Handles 접속_패널.Paint

    End Sub
    Private Sub 접속창_창닫기_버튼_Click(sender As Object, e As EventArgs) Handles 접속창_창닫기_버튼.Click
        Me.Hide()
    End Sub
    Private Sub 기본폰연결_라벨_Click(sender As Object, e As EventArgs)

    End Sub
    Private Sub 콘솔_확대축소_버튼_Click(sender As Object, e As EventArgs) Handles 콘솔_확대축소_버튼.Click
        ' Only a height of exactly 315 counts as expanded; any other height expands. Collapsing
        ' also resets the width to 353.
        If Me.Height = 315 Then
            Me.Height = 165
            Me.Width = 353
            Me.콘솔창_텍스트박스.Visible = False
            Me.콘솔창_명령문_텍스트박스.Visible = False
        Else
            Me.Height = 315
            Me.콘솔창_텍스트박스.Visible = True
            Me.콘솔창_명령문_텍스트박스.Visible = True
            ' Mono moves hidden children by the collapse of Load only when they are shown again,
            ' from stale bounds; this puts them back where Load put them.
            Me.콘솔창_텍스트박스.Height = 113
            Me.콘솔창_명령문_텍스트박스.Top = 233
            Me.콘솔창_명령문_텍스트박스.Focus()
        End If
    End Sub
    Private Sub 콘솔창_명령문_텍스트박스_KeyUp(sender As Object, e As KeyEventArgs) Handles 콘솔창_명령문_텍스트박스.KeyUp
        If e.KeyCode = Keys.Enter Then
            ' "기기확인" and "기기연결" are handled locally; any other non-blank text goes to ADB through
            ' the worker.
            If Trim(Me.콘솔창_명령문_텍스트박스.Text) = "기기확인" Then
                Me.콘솔창_텍스트박스.Text = ""
                Me.콘솔창_텍스트박스.Text = "ADB경로 : " & 기본모듈.C_ADB.ADB경로 & vbNewLine
                Me.콘솔창_텍스트박스.Text &= "ADB파일 : " & 기본모듈.C_ADB.ADB파일 & vbNewLine & vbNewLine
                ' Expects at least eight directory entries; fewer raise an exception here, outside
                ' any Try.
                For 리스트 As Integer = 0 To 7
                    Me.콘솔창_텍스트박스.Text &= 트리뷰_모듈.가상에뮬_디렉토리(리스트) & vbNewLine
                Next
                Me.콘솔창_텍스트박스.Text &= vbNewLine & "가상기기 갯수 : " & 트리뷰_모듈.가상에뮬_리스트.Count & vbNewLine
                If 트리뷰_모듈.가상에뮬_리스트.Count > 0 Then
                    For 스캔 As Integer = 0 To 트리뷰_모듈.가상에뮬_리스트.Count - 1
                        Try
                            Me.콘솔창_텍스트박스.Text &= "기기종류 : " & 트리뷰_모듈.가상에뮬_리스트(스캔).기기타입 & vbNewLine
                            Me.콘솔창_텍스트박스.Text &= "창타이틀 : " & 트리뷰_모듈.가상에뮬_리스트(스캔).창타이틀 & "    기기이름 : " & 트리뷰_모듈.가상에뮬_리스트(스캔).기기이름 & vbNewLine
                            Me.콘솔창_텍스트박스.Text &= "아이피&포트 : " & 트리뷰_모듈.가상에뮬_리스트(스캔).아이피 & ":" & 트리뷰_모듈.가상에뮬_리스트(스캔).포트번호 & vbNewLine
                            Me.콘솔창_텍스트박스.Text &= "기기경로 : " & 트리뷰_모듈.가상에뮬_리스트(스캔).버추얼파일경로 & vbNewLine
                            Me.콘솔창_텍스트박스.Text &= "실행문 : " & 트리뷰_모듈.가상에뮬_리스트(스캔).실행명령문 & vbNewLine
                            Me.콘솔창_텍스트박스.Text &= "종료문 : " & 트리뷰_모듈.가상에뮬_리스트(스캔).종료명령문 & vbNewLine
                            Me.콘솔창_텍스트박스.Text &= "활성상태 : " & 트리뷰_모듈.가상에뮬_리스트(스캔).활성상태 & vbNewLine & vbNewLine
                        Catch ex As Exception
                        End Try
                    Next
                End If

            ElseIf Trim(Me.콘솔창_명령문_텍스트박스.Text) = "기기연결" Then
                기본모듈.C_ADB.COM_EMUL_NO("전체스캔")
                기본모듈.C_ADB.COM_RESOLUCTION(C_스크립.스크립스타일, "전체스캔")
                Me.콘솔창_텍스트박스.Text = ""
                If 트리뷰_모듈.가상에뮬_리스트.Count > 0 Then
                    For 스캔 As Integer = 0 To 트리뷰_모듈.가상에뮬_리스트.Count - 1
                        Try
                            If 트리뷰_모듈.가상에뮬_리스트(스캔).활성상태 = True Then
                                Me.콘솔창_텍스트박스.Text &= "기기타입 : " & 트리뷰_모듈.가상에뮬_리스트(스캔).기기타입 & vbNewLine
                                Me.콘솔창_텍스트박스.Text &= "기기종류 : " & 트리뷰_모듈.가상에뮬_리스트(스캔).창타이틀 & "/" & 트리뷰_모듈.가상에뮬_리스트(스캔).기기이름 & vbNewLine
                                Me.콘솔창_텍스트박스.Text &= "IP&포트 : " & 트리뷰_모듈.가상에뮬_리스트(스캔).아이피 & ":" & 트리뷰_모듈.가상에뮬_리스트(스캔).포트번호 & vbNewLine & vbNewLine
                                Me.콘솔창_텍스트박스.Text &= "이벤트번호 : " & 트리뷰_모듈.가상에뮬_리스트(스캔).이벤트번호 & vbNewLine
                                Me.콘솔창_텍스트박스.Text &= "해상도 : " & 트리뷰_모듈.가상에뮬_리스트(스캔).기기해상도.X & "×" & 트리뷰_모듈.가상에뮬_리스트(스캔).기기해상도.Y & vbNewLine & vbNewLine
                            End If
                        Catch ex As Exception
                        End Try
                    Next
                End If

            ElseIf Trim(Me.콘솔창_명령문_텍스트박스.Text) = "" Then

            Else
                While Me.접속용_백그라운드.IsBusy = True
                    기본모듈.Delay2_밀리초(100)
                End While
                Me.ADB콘솔명령문 = Me.콘솔창_명령문_텍스트박스.Text
                접속용_백그라운드_스타트_루틴(5)
            End If
        End If

    End Sub
    Private Sub 콘솔창_명령문_텍스트박스_TextChanged(sender As Object, e As EventArgs) Handles 콘솔창_명령문_텍스트박스.TextChanged

    End Sub
    Private Sub 기본폰리셋_버튼_Click(sender As Object, e As EventArgs) Handles 기본폰리셋_버튼.Click

    End Sub
    Private Sub 접속_폼_SizeChanged(sender As Object, e As EventArgs) Handles Me.SizeChanged
        ' Load puts the panel at left 2, so being 4 px narrower leaves 2 px at each side.
        Me.메세지_패널.Width = Me.접속_패널.Width - 4
    End Sub
    Private Sub 기본폰연결_버튼_Click(sender As Object, e As EventArgs) Handles 기본폰연결_버튼.Click

    End Sub
    Private Sub 기본폰포트_버튼_Click(sender As Object, e As EventArgs) Handles 기본폰포트_버튼.Click

    End Sub
    Private Sub 디바이스_리스트_뷰_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles 디바이스_리스트_뷰.CellContentClick

    End Sub
End Class
