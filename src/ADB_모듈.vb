Module ADB_모듈
    Public Class ADB_CLASS
        Public 내번호 As String = "" '해킹관련
        ''' <summary>
        ''' 0 means no rotation. 1 means the device reports portrait while landscape is wanted, and
        ''' images are turned 270°. 2 is the reverse, turned 90°. Set by COM_RESOLUCTION.
        ''' </summary>
        Public 회전 As Integer = 0 '화면회전

        ''' <summary>
        ''' Kept in the wanted orientation: COM_RESOLUCTION swaps the reported sides when it sets 회전
        ''' to 1 or 2.
        ''' </summary>
        Public 해상도 As System.Drawing.Point = New System.Drawing.Point With {.X = 800, .Y = 480}
        Public 비트맵 As System.Drawing.Bitmap '이미지 화면출력용 
        Public 스샷비트맵 As System.Drawing.Bitmap '이미지 화면출력용 
        Public C_인터럽트 As Integer = 0
        Public C_기기오류 As Integer = 0 '통신오류
        Public C_재부팅중 As Integer = 0 ' 0=아님 1 = 재부팅중
        Public C_앱실행중 As Integer = 0 ' 0=아님 

        Public ADB경로 As String = "adb/"
        Public ADB파일 As String = "adb"
        ''' <summary>
        ''' Filled by COM_EMUL_NO. Every /dev/input/event&lt;n&gt; path built below uses it, so it
        ''' must be read before any sendevent tap, click or zoom.
        ''' </summary>
        Private ADB이벤트번호 As String '이벤트번호
        Public 제어디바이스이름 As String

        Private 디바이스상황 As New System.Collections.Generic.List(Of String)
        ''' <summary>
        ''' COM_DEVICES adds to and clears this list and 제어디바이스리스트명 together, so one index names one
        ''' device in both.
        ''' </summary>
        Public 제어디바이스리스트 As New System.Collections.Generic.List(Of String)
        Public 제어디바이스리스트명 As New System.Collections.Generic.List(Of String)

        Declare Function SetWindowText Lib "user32" (ByVal hWnd As IntPtr, ByVal lpString As String) As Integer

        'CMD_준비 준비2명령 준비3명령(순서가 뒤바뀌지않게 사용) 많으면 타이머 늘려야함
        Public 명령타이머오버 As Boolean = False
        Public 명령타이머 As New System.Timers.Timer
        Public Pprocess As New System.Diagnostics.Process
        Public PstartInfo As New System.Diagnostics.ProcessStartInfo

        Public 명령타이머오버2 As Boolean = False
        Public 명령타이머2 As New System.Timers.Timer
        Public Rprocess As New System.Diagnostics.Process
        Public RstartInfo As New System.Diagnostics.ProcessStartInfo

        Public 명령타이머오버3 As Boolean = False
        Public 명령타이머3 As New System.Timers.Timer
        Public Qprocess As New System.Diagnostics.Process
        Public QstartInfo As New System.Diagnostics.ProcessStartInfo

        '체크~간혹 멈춰서 사용
        Public 감시타이머오버 As Boolean = False
        Public 감시타이머 As New System.Timers.Timer
        Public Xprocess As New System.Diagnostics.Process
        Public XstartInfo As New System.Diagnostics.ProcessStartInfo

        ''' <summary>
        ''' The parameterless form also fills the emulator install paths. 내번호 is still "" here
        ''' because field initialisers run first, so the search always runs.
        ''' </summary>
        Public Sub New()
            Try
                AddHandler 명령타이머.Elapsed, AddressOf Timer_Request
            Catch ex As Exception
            End Try

            Try
                AddHandler 명령타이머2.Elapsed, AddressOf Timer2_Request
            Catch ex As Exception
            End Try

            Try
                AddHandler 명령타이머3.Elapsed, AddressOf Timer3_Request
            Catch ex As Exception
            End Try

            Try
                AddHandler 감시타이머.Elapsed, AddressOf 감시Timer_Request
            Catch ex As Exception
            End Try


            Try
                If 내번호 = "" Then 겟_ADB경로()
            Catch ex As Exception

            End Try

        End Sub

        ''' <summary>
        ''' Attaches the timer handlers only; no install-path search is made.
        ''' </summary>
        Public Sub New(ByVal 번호 As String)
            Try
                AddHandler 명령타이머.Elapsed, AddressOf Timer_Request
            Catch ex As Exception
            End Try

            Try
                AddHandler 명령타이머2.Elapsed, AddressOf Timer2_Request
            Catch ex As Exception
            End Try

            Try
                AddHandler 명령타이머3.Elapsed, AddressOf Timer3_Request
            Catch ex As Exception
            End Try

            Try
                AddHandler 감시타이머.Elapsed, AddressOf 감시Timer_Request
            Catch ex As Exception
            End Try

        End Sub

        '인터럽트 시 모든 루틴 종료
        Public Sub 셋_인터럽트()
            ' Long loops poll this flag. 가상에뮬_재시작 clears it on entry and again after acting on it;
            ' 가상에뮬_에러확인 only reads it.
            C_인터럽트 = 1
        End Sub

#Region "백그라운드"

        Private Sub 명령_백그라운드_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs)
            Return

        End Sub

        Private Sub 명령_백그라운드2_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs)
            Delay2_밀리초(5)

        End Sub

        Private Sub 명령_백그라운드3_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs)
            Delay2_밀리초(5)
        End Sub

        Private Sub 감시_백그라운드_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs)
            Delay2_밀리초(5)
        End Sub
        'CMD_준비 명령종료
        Private Sub Timer_Request(Sender As Object, e As System.Timers.ElapsedEventArgs)
            명령타이머오버 = True
            명령타이머.Enabled = False
            ' Runs on a System.Timers thread, not the UI thread. The flag is raised first, so the
            ' waiting call sees the timeout even if closing the process fails.
            If Not Pprocess.HasExited Then

                If Pprocess.Responding Then
                    ' Close process by sending a close message to its main window.
                    Try
                        Pprocess.CloseMainWindow()
                    Catch ex As Exception

                    End Try
                Else
                    ' Close process by killing it.
                    Try
                        Pprocess.Kill()
                    Catch ex As Exception

                    End Try
                End If
            End If
            ' Close and kill are repeated without checking state. Errors from a process that has
            ' already exited are swallowed, so the handler never throws back into the timer.
            Try
                Pprocess.CloseMainWindow()
            Catch ex As Exception
            End Try

            Try
                Pprocess.Kill()
            Catch ex As Exception
            End Try

        End Sub
        'CMD_준비2 명령종료
        Private Sub Timer2_Request(Sender As Object, e As System.Timers.ElapsedEventArgs)
            명령타이머오버2 = True
            명령타이머2.Enabled = False
            ' Same timeout handling for CMD_준비2.
            If Not Rprocess.HasExited Then

                If Rprocess.Responding Then
                    ' Close process by sending a close message to its main window.
                    Try
                        Rprocess.CloseMainWindow()
                    Catch ex As Exception

                    End Try
                Else
                    ' Close process by killing it.
                    Try
                        Rprocess.Kill()
                    Catch ex As Exception

                    End Try
                End If
            End If
            Try
                Rprocess.CloseMainWindow()
            Catch ex As Exception
            End Try

            Try
                Rprocess.Kill()
            Catch ex As Exception
            End Try

        End Sub
        'CMD_준비3 명령종료
        Private Sub Timer3_Request(Sender As Object, e As System.Timers.ElapsedEventArgs)
            명령타이머오버3 = True
            명령타이머3.Enabled = False
            ' Same timeout handling for CMD_준비3.
            If Not Qprocess.HasExited Then

                If Qprocess.Responding Then
                    ' Close process by sending a close message to its main window.
                    Try
                        Qprocess.CloseMainWindow()
                    Catch ex As Exception

                    End Try
                Else
                    ' Close process by killing it.
                    Try
                        Qprocess.Kill()
                    Catch ex As Exception

                    End Try
                End If
            End If
            Try
                Qprocess.CloseMainWindow()
            Catch ex As Exception
            End Try

            Try
                Qprocess.Kill()
            Catch ex As Exception
            End Try

        End Sub
        Private Sub 감시Timer_Request(Sender As Object, e As System.Timers.ElapsedEventArgs)
            감시타이머오버 = True
            감시타이머.Enabled = False
            ' Same timeout handling for CMD_PING.
            If Not Xprocess.HasExited Then

                If Xprocess.Responding Then
                    ' Close process by sending a close message to its main window.
                    Try
                        Xprocess.CloseMainWindow()
                    Catch ex As Exception

                    End Try
                Else
                    ' Close process by killing it.
                    Try
                        Xprocess.Kill()
                    Catch ex As Exception

                    End Try
                End If
            End If
            Try
                Xprocess.CloseMainWindow()
            Catch ex As Exception
            End Try

            Try
                Xprocess.Kill()
            Catch ex As Exception
            End Try

        End Sub

#End Region

#Region "기본"

        ''' <summary>
        ''' Runs one command without redirected output and waits at most 8 s; the 10 s 감시타이머 is a
        ''' second bound behind that. Any exit code of zero or more gives "OK", so a remote command
        ''' that fails still counts as a reply. Only running out of time or a negative code gives
        ''' "응답없음".
        ''' </summary>
        Public Function CMD_PING(ByVal 명령 As String, ByVal 옵션 As String) As String
            Dim ERROR_LEVEL As Integer
            감시타이머오버 = False
            감시타이머.Interval = 10000
            감시타이머.Enabled = False
            감시타이머.Enabled = True

            Xprocess = New System.Diagnostics.Process
            XstartInfo = New System.Diagnostics.ProcessStartInfo


            XstartInfo.FileName = ADB경로 & 명령
            XstartInfo.Arguments = 옵션
            XstartInfo.WorkingDirectory = C_실행경로 '작업경로
            ' 옵션 설정
            XstartInfo.UseShellExecute = False                                 ' 윈도우탐색기 쉘 사용 여부 - DOS창 띄우지 않음
            XstartInfo.RedirectStandardOutput = False                          ' DOS창 출력 읽기

            XstartInfo.CreateNoWindow = True                                   ' DOS창 띄우기 여부(표준 출력을 리다이렉션할때는 안보이게 설정해야한다.)
            XstartInfo.WindowStyle = ProcessWindowStyle.Hidden                 ' DOS창 숨기기
            Xprocess.StartInfo = XstartInfo                                    ' StartInfo설정

            Xprocess.Start()

            Xprocess.WaitForExit(8000)
            '대기

            If Not Xprocess.HasExited Then

                If Xprocess.Responding Then
                    ' Close process by sending a close message to its main window.
                    Try
                        Xprocess.CloseMainWindow()
                    Catch ex As Exception

                    End Try
                Else
                    ' Close process by killing it.
                    Try
                        Xprocess.Kill()
                    Catch ex As Exception

                    End Try
                End If
                ERROR_LEVEL = -1
            Else
                ERROR_LEVEL = Xprocess.ExitCode
            End If

            감시타이머.Enabled = False

            If 감시타이머오버 Then ERROR_LEVEL = -1

            If ERROR_LEVEL < 0 Then
                CMD_PING = "응답없음"

            Else
                CMD_PING = "OK"
            End If
        End Function

        ''' <summary>
        ''' Runs an executable from ADB경로 and returns its stdout when 단방향 is 0. When 단방향 is 1 it
        ''' returns "0", because output is only read in the first mode. If every attempt times out
        ''' it returns the sentinel "응답없음", which callers compare against. 재확인 adds extra attempts
        ''' 100 ms apart, so 재확인 = 1 means up to two runs.
        ''' </summary>
        Public Function CMD_준비(ByVal 단방향 As Integer, ByVal 명령 As String, ByVal 옵션 As String, Optional 재확인 As Integer = 0, Optional ByVal 딜레이 As Integer = 5000) As String
            '명령 ADB파일
            Dim ERROR_LEVEL As Integer
            Dim 버퍼 As String
            For i As Integer = 0 To 재확인

                Try
                    ' Each attempt replaces Pprocess. Two overlapping CMD_준비 calls would share one
                    ' process field, one timer and one flag, so overlapping work has to go through
                    ' CMD_준비2 or CMD_준비3.
                    Pprocess.Dispose()
                Catch ex As Exception

                End Try

                Pprocess = New System.Diagnostics.Process
                PstartInfo = New System.Diagnostics.ProcessStartInfo


                PstartInfo.FileName = ADB경로 & 명령
                PstartInfo.Arguments = 옵션
                PstartInfo.WorkingDirectory = C_실행경로 '작업경로
                ' 옵션 설정
                PstartInfo.UseShellExecute = False                                 ' 윈도우탐색기 쉘 사용 여부 - DOS창 띄우지 않음

                PstartInfo.CreateNoWindow = True                                   ' DOS창 띄우기 여부(표준 출력을 리다이렉션할때는 안보이게 설정해야한다.)
                PstartInfo.WindowStyle = ProcessWindowStyle.Hidden                 ' DOS창 숨기기
                Pprocess.StartInfo = PstartInfo                                    ' StartInfo설정

                명령타이머오버 = False
                ' With redirected output there is no WaitForExit. ReadToEnd blocks until the child
                ' closes stdout, so this timer is the only bound. It fires after 딜레이 + 2000 ms
                ' (7000 ms for the default 5000) and kills the process, which ends the read.
                If 단방향 = 0 Then
                    PstartInfo.RedirectStandardOutput = True
                    명령타이머.Interval = 딜레이 + 2000
                    명령타이머.Enabled = False
                    명령타이머.Enabled = True

                Else
                    PstartInfo.RedirectStandardOutput = False

                End If

                버퍼 = "0"

                Pprocess.Start()

                If 단방향 = 0 Then
                    버퍼 = Pprocess.StandardOutput.ReadToEnd   ' 출력된 문자열 전체를 읽기
                    Pprocess.WaitForExit(딜레이)
                Else
                    ' Without redirection the timer stays off, and WaitForExit(딜레이) alone bounds
                    ' the run.
                    Pprocess.WaitForExit(딜레이)
                End If


                If Not Pprocess.HasExited Then

                    If Pprocess.Responding Then
                        ' Close process by sending a close message to its main window.
                        Try
                            Pprocess.CloseMainWindow()
                        Catch ex As Exception

                        End Try
                    Else
                        ' Close process by killing it.
                        Try
                            Pprocess.Kill()
                        Catch ex As Exception

                        End Try
                    End If
                    ERROR_LEVEL = -1
                Else
                    ERROR_LEVEL = Pprocess.ExitCode
                End If

                명령타이머.Enabled = False
                ' Timer_Request sets this flag on a timer thread. If the tick landed at all, even
                ' after the process had already exited, the attempt counts as timed out and is
                ' retried.
                If 명령타이머오버 = True Then ERROR_LEVEL = -1 '강제종료하는 방법으로 타임아웃 종료 체크

                If ERROR_LEVEL < 0 Then
                    '재시도
                    Delay2_밀리초(100)

                Else
                    Return 버퍼

                End If
            Next

            Return "응답없음"
        End Function

        ''' <summary>
        ''' Same contract as CMD_준비, but with its own process, timer and flag, so it can run while a
        ''' CMD_준비 call is still waiting.
        ''' </summary>
        Public Function CMD_준비2(ByVal 단방향 As Integer, ByVal 명령 As String, ByVal 옵션 As String, Optional 재확인 As Integer = 0, Optional ByVal 딜레이 As Integer = 5000) As String
            '명령 ADB파일
            Dim ERROR_LEVEL As Integer
            Dim 버퍼 As String
            For i As Integer = 0 To 재확인

                Try
                    Rprocess.Dispose()
                Catch ex As Exception

                End Try

                Rprocess = New System.Diagnostics.Process
                RstartInfo = New System.Diagnostics.ProcessStartInfo


                RstartInfo.FileName = ADB경로 & 명령
                RstartInfo.Arguments = 옵션
                RstartInfo.WorkingDirectory = C_실행경로 '작업경로
                ' 옵션 설정
                RstartInfo.UseShellExecute = False                                 ' 윈도우탐색기 쉘 사용 여부 - DOS창 띄우지 않음

                RstartInfo.CreateNoWindow = True                                   ' DOS창 띄우기 여부(표준 출력을 리다이렉션할때는 안보이게 설정해야한다.)
                RstartInfo.WindowStyle = ProcessWindowStyle.Hidden                 ' DOS창 숨기기
                Rprocess.StartInfo = RstartInfo                                    ' StartInfo설정

                명령타이머오버2 = False
                If 단방향 = 0 Then
                    RstartInfo.RedirectStandardOutput = True
                    명령타이머2.Interval = 딜레이 + 2000
                    명령타이머2.Enabled = False
                    명령타이머2.Enabled = True

                Else
                    RstartInfo.RedirectStandardOutput = False

                End If

                버퍼 = "0"

                Rprocess.Start()

                If 단방향 = 0 Then
                    버퍼 = Rprocess.StandardOutput.ReadToEnd   ' 출력된 문자열 전체를 읽기
                    Rprocess.WaitForExit(딜레이)
                Else
                    Rprocess.WaitForExit(딜레이)
                End If


                If Not Rprocess.HasExited Then

                    If Rprocess.Responding Then
                        ' Close process by sending a close message to its main window.
                        Try
                            Rprocess.CloseMainWindow()
                        Catch ex As Exception

                        End Try
                    Else
                        ' Close process by killing it.
                        Try
                            Rprocess.Kill()
                        Catch ex As Exception

                        End Try
                    End If
                    ERROR_LEVEL = -1
                Else
                    ERROR_LEVEL = Rprocess.ExitCode
                End If

                명령타이머2.Enabled = False
                If 명령타이머오버2 = True Then ERROR_LEVEL = -1 '강제종료하는 방법으로 타임아웃 종료 체크

                If ERROR_LEVEL < 0 Then
                    '재시도
                    Delay2_밀리초(100)

                Else
                    Return 버퍼

                End If
            Next

            Return "응답없음"
        End Function

        ''' <summary>
        ''' Like CMD_준비 with one attempt only, on its own process and timer. 구분 plays the role of
        ''' 단방향.
        ''' </summary>
        Public Function CMD_준비3(ByVal 구분 As Integer, ByVal 명령 As String, ByVal 옵션 As String, Optional ByVal 딜레이 As Integer = 5000, Optional ByVal 재부팅 As Integer = 0) As String
            Dim ERROR_LEVEL As Integer
            Dim 버퍼 As String

            Try
                Qprocess.Dispose()
            Catch ex As Exception

            End Try

            Qprocess = New System.Diagnostics.Process
            QstartInfo = New System.Diagnostics.ProcessStartInfo


            QstartInfo.FileName = ADB경로 & 명령
            QstartInfo.Arguments = 옵션
            QstartInfo.WorkingDirectory = C_실행경로 '작업경로
            ' 옵션 설정
            QstartInfo.UseShellExecute = False                                 ' 윈도우탐색기 쉘 사용 여부 - DOS창 띄우지 않음

            QstartInfo.CreateNoWindow = True                                   ' DOS창 띄우기 여부(표준 출력을 리다이렉션할때는 안보이게 설정해야한다.)
            QstartInfo.WindowStyle = ProcessWindowStyle.Hidden                 ' DOS창 숨기기

            If 구분 = 0 Then
                QstartInfo.RedirectStandardOutput = True
            Else
                QstartInfo.RedirectStandardOutput = False
            End If
            Qprocess.StartInfo = QstartInfo
            명령타이머오버3 = False
            If 구분 = 0 Then
                QstartInfo.RedirectStandardOutput = True
                명령타이머3.Interval = 딜레이 + 2000
                명령타이머3.Enabled = False
                명령타이머3.Enabled = True

            Else
                QstartInfo.RedirectStandardOutput = False

            End If


            Qprocess.Start()
            버퍼 = "0"
            If 구분 = 0 Then
                버퍼 = Qprocess.StandardOutput.ReadToEnd   ' 출력된 문자열 전체를 읽기
                Qprocess.WaitForExit(딜레이)
            Else
                Qprocess.WaitForExit(딜레이)

            End If
            If Not Qprocess.HasExited Then

                If Qprocess.Responding Then
                    ' Close process by sending a close message to its main window.
                    Try
                        Qprocess.CloseMainWindow()
                    Catch ex As Exception

                    End Try
                Else
                    ' Close process by killing it.
                    Try
                        Qprocess.Kill()
                    Catch ex As Exception

                    End Try
                End If
                ERROR_LEVEL = -1
            Else
                ERROR_LEVEL = Qprocess.ExitCode
            End If

            명령타이머3.Enabled = False
            If 명령타이머오버3 = True Then ERROR_LEVEL = -1 '강제종료하는 방법으로 타임아웃 종료 체크

            If ERROR_LEVEL < 0 Then
                Return "응답없음"

            Else
                Return 버퍼

            End If
        End Function

        ''' <summary>
        ''' Phones and unknown types are not restarted: the app is force-stopped and True is
        ''' returned after 3 s. Emulators are killed, started again and checked by 가상에뮬_에러확인, with
        ''' C_재부팅중 = 1 during the run.
        ''' </summary>
        Public Function 가상에뮬_재시작() As Boolean
            Dim i사용횟수 As Integer = 0
            C_인터럽트 = 0
            C_재부팅중 = 1
            C_스크립_로그_폼.셋_로그(Date.Now.ToShortDateString & " " & Date.Now.ToLongTimeString & vbTab & "재부팅 명령 수행")
            Do
                If 가상에뮬_선택.기기타입 = "정보없음" Or 가상에뮬_선택.기기타입 = "스마트폰" Then
                    CMD_준비(1, ADB파일, " -s " & 제어디바이스이름 & " shell am force-stop " & 가상에뮬_선택.게임패키지명)

                    If C_인터럽트 = 1 Then
                        C_인터럽트 = 0
                        C_스크립_로그_폼.셋_로그(Date.Now.ToShortDateString & " " & Date.Now.ToLongTimeString & vbTab & "강제 중지")
                        Return False
                    End If
                    Delay2_밀리초(3000)
                    Return True
                Else
                    i사용횟수 += 1
                    C_스크립_로그_폼.셋_로그(Date.Now.ToShortDateString & " " & Date.Now.ToLongTimeString & vbTab & "재부팅시도 " & i사용횟수 & "회")
                    If C_인터럽트 = 1 Then
                        C_인터럽트 = 0
                        C_스크립_로그_폼.셋_로그(Date.Now.ToShortDateString & " " & Date.Now.ToLongTimeString & vbTab & "강제 중지")
                        Return False
                    End If
                    C_스크립_로그_폼.셋_로그(Date.Now.ToShortDateString & " " & Date.Now.ToLongTimeString & vbTab & 가상에뮬_선택.창타이틀 & " 종료 시작")
                    If 가상에뮬_선택.SET_DEVICES_KILL() = False Then
                        C_스크립_로그_폼.셋_로그(Date.Now.ToShortDateString & " " & Date.Now.ToLongTimeString & vbTab & 가상에뮬_선택.창타이틀 & " 종료 실패")
                        Delay2_밀리초(1000)
                    Else
                        C_스크립_로그_폼.셋_로그(Date.Now.ToShortDateString & " " & Date.Now.ToLongTimeString & vbTab & 가상에뮬_선택.창타이틀 & " 종료 성공")
                        If C_인터럽트 = 1 Then
                            C_인터럽트 = 0
                            C_스크립_로그_폼.셋_로그(Date.Now.ToShortDateString & " " & Date.Now.ToLongTimeString & vbTab & "강제 중지")
                            Return False
                        End If
                        ' Waits 5 s after a kill before starting again, and another 5 s after the
                        ' start before the boot check.
                        Delay2_밀리초(5000)
                        Try
                            C_스크립_로그_폼.셋_로그(Date.Now.ToShortDateString & " " & Date.Now.ToLongTimeString & vbTab & 가상에뮬_선택.창타이틀 & " 실행 시작")
                            If 가상에뮬_선택.SET_DEVICES_START() = False Then
                                C_스크립_로그_폼.셋_로그(Date.Now.ToShortDateString & " " & Date.Now.ToLongTimeString & vbTab & 가상에뮬_선택.창타이틀 & " 실행 실패")
                                Delay2_밀리초(1000)
                                Continue Do
                            Else
                                Delay2_밀리초(5000)

                                If C_인터럽트 = 1 Then
                                    C_인터럽트 = 0
                                    C_스크립_로그_폼.셋_로그(Date.Now.ToShortDateString & " " & Date.Now.ToLongTimeString & vbTab & "강제 중지")
                                    Return False
                                End If

                                If 가상에뮬_에러확인() Then
                                    C_재부팅중 = 0
                                    C_스크립_로그_폼.셋_로그(Date.Now.ToShortDateString & " " & Date.Now.ToLongTimeString & vbTab & 가상에뮬_선택.창타이틀 & " 재부팅 완료")
                                    Delay2_밀리초(3000)
                                    검색기기목록.겟_INSTALL_ERROR_SERCH()
                                    Try
                                        ' The on-device script log is removed after each
                                        ' successful restart; a failure here is ignored.
                                        CMD_준비(1, ADB파일, " -s " & 제어디바이스이름 & " shell rm /sdcard/scriptlog.txt")

                                    Catch ex As Exception

                                    End Try

                                    Delay2_밀리초(2000)
                                    Return True
                                End If

                                If C_인터럽트 = 1 Then
                                    C_인터럽트 = 0
                                    C_스크립_로그_폼.셋_로그(Date.Now.ToShortDateString & " " & Date.Now.ToLongTimeString & vbTab & "강제 중지")
                                    Return False
                                End If
                                Delay2_밀리초(3000)
                            End If
                        Catch ex As Exception

                        End Try

                        ' More than five attempts ends the loop and returns False.
                        If i사용횟수 > 5 Then
                            Exit Do
                        End If
                    End If
                End If
            Loop
            C_재부팅중 = 0
            Return False

        End Function

        ''' <summary>
        ''' Returns True once `ps` on the device lists com.android.systemui. Limits: 20 outer passes
        ''' (k), 360 s from entry, and per pass up to six connect attempts 2 s apart and five ps
        ''' checks 3 s apart. Phones and unknown types pass at once.
        ''' </summary>
        Public Function 가상에뮬_에러확인() As Boolean
            If 가상에뮬_선택.기기타입 = "정보없음" Or 가상에뮬_선택.기기타입 = "스마트폰" Then
                Return True
            Else

                Dim 부팅시간 As DateTime = Now
                Dim 시간체크 As System.TimeSpan
                Dim k As Integer = 0

                Do
                    If C_인터럽트 = 1 Then
                        Return False

                    End If

                    If 검색기기목록.겟_INSTALL_ERROR_SERCH() = False Then
                        C_스크립_로그_폼.셋_로그(Date.Now.ToShortDateString & " " & Date.Now.ToLongTimeString & vbTab & 가상에뮬_선택.창타이틀 & " 실행중 오류발생")
                        Return False
                    Else
                        k = k + 1
                        If k > 20 Then
                            C_스크립_로그_폼.셋_로그(Date.Now.ToShortDateString & " " & Date.Now.ToLongTimeString & vbTab & 가상에뮬_선택.창타이틀 & " 부팅체크횟수 경과")
                            Return False
                        Else
                            C_스크립_로그_폼.셋_로그(Date.Now.ToShortDateString & " " & Date.Now.ToLongTimeString & vbTab & 가상에뮬_선택.창타이틀 & " 부팅체크횟수 : " & k & "회")
                        End If
                    End If
                    Try
                        가상에뮬_선택.SET_DEVICE_INFO()
                        ' "9999" is the port sentinel, also written by COM_DEVICES when an entry
                        ' throws. The pass waits 5 s and reads the info again.
                        If 가상에뮬_선택.포트번호 = "9999" Then
                            C_스크립_로그_폼.셋_로그(Date.Now.ToShortDateString & " " & Date.Now.ToLongTimeString & vbTab & 가상에뮬_선택.창타이틀 & " 포트 인식 실패")
                            Delay2_밀리초(5000)
                            Continue Do
                        Else
                            Dim j As Integer = 0
                            Delay2_밀리초(5000)
                            ' Windroy waits 10 s before the first connect instead of 5 s.
                            If 가상에뮬_선택.기기타입 = "윈드로이" Then
                                Delay2_밀리초(5000)
                            End If
                            Do
                                If C_인터럽트 = 1 Then
                                    Return False
                                End If
                                j = j + 1
                                Delay2_밀리초(2000)
                                If COM_WIFI_CONNECT2(Trim(가상에뮬_선택.아이피) & ":" & Trim(가상에뮬_선택.포트번호), 가상에뮬_선택.아이피) = True Then
                                    Exit Do

                                Else
                                    C_스크립_로그_폼.셋_로그(Date.Now.ToShortDateString & " " & Date.Now.ToLongTimeString & vbTab & 가상에뮬_선택.창타이틀 & " 연동시도중 : " & j & "회")
                                End If

                            Loop Until j > 5

                            If j > 5 Then
                                C_스크립_로그_폼.셋_로그(Date.Now.ToShortDateString & " " & Date.Now.ToLongTimeString & vbTab & 가상에뮬_선택.창타이틀 & " 연동시도 횟수 경과")
                                Continue Do
                            Else
                                제어디바이스이름 = 가상에뮬_선택.아이피 & ":" & 가상에뮬_선택.포트번호
                                C_스크립_로그_폼.셋_로그(Date.Now.ToShortDateString & " " & Date.Now.ToLongTimeString & vbTab & 가상에뮬_선택.창타이틀 & " 연동완료 - " & 제어디바이스이름)
                                Dim l As Integer = 0
                                Do
                                    If C_인터럽트 = 1 Then
                                        Return False
                                    End If
                                    l = l + 1
                                    If l > 5 Then Exit Do

                                    ' Output is read, so this call is bounded by the 7 s timer in
                                    ' CMD_준비.
                                    Dim value As String = CMD_준비(0, ADB파일, " -s " & 제어디바이스이름 & " shell ps")

                                    Try
                                        If value = "응답없음" Then
                                            Delay2_밀리초(2000)
                                            C_스크립_로그_폼.셋_로그(Date.Now.ToShortDateString & " " & Date.Now.ToLongTimeString & vbTab & 가상에뮬_선택.창타이틀 & " 로딩 확인 중")
                                        Else
                                            ' The comparison ignores case. "error: device" in the
                                            ' reply ends the check at once with False.
                                            If InStr(value, "com.android.systemui", CompareMethod.Text) > 0 Then
                                                C_스크립_로그_폼.셋_로그(Date.Now.ToShortDateString & " " & Date.Now.ToLongTimeString & vbTab & 가상에뮬_선택.창타이틀 & " 로딩 완료...")
                                                Return True
                                            ElseIf InStr(value, "error: device", CompareMethod.Text) > 0 Then
                                                C_스크립_로그_폼.셋_로그(Date.Now.ToShortDateString & " " & Date.Now.ToLongTimeString & vbTab & 가상에뮬_선택.창타이틀 & " 디바이스 오류")
                                                Return False
                                            Else
                                                C_스크립_로그_폼.셋_로그(Date.Now.ToShortDateString & " " & Date.Now.ToLongTimeString & vbTab & 가상에뮬_선택.창타이틀 & " 로딩 중.....")
                                            End If
                                        End If
                                    Catch ex As Exception

                                        C_스크립_로그_폼.셋_로그(Date.Now.ToShortDateString & " " & Date.Now.ToLongTimeString & vbTab & 가상에뮬_선택.창타이틀 & " 로딩 확인 실패")

                                    End Try

                                    Delay2_밀리초(3000)
                                Loop Until l > 5

                            End If
                        End If

                    Catch ex As Exception
                        C_스크립_로그_폼.셋_로그(Date.Now.ToShortDateString & " " & Date.Now.ToLongTimeString & vbTab & 가상에뮬_선택.창타이틀 & " 부팅중 알수 없는 오류")
                        Return False

                    End Try

                    시간체크 = Date.Now - 부팅시간
                    ' Passes that left through Continue Do never reach this check; for those, the
                    ' 20-pass limit on k is the bound.
                    Try
                        If 시간체크.TotalSeconds > 360 Then
                            C_스크립_로그_폼.셋_로그(Date.Now.ToShortDateString & " " & Date.Now.ToLongTimeString & vbTab & 가상에뮬_선택.창타이틀 & " 부팅체크 타임오버")
                            Return False
                        End If
                    Catch ex As Exception

                    End Try
                    Delay2_밀리초(3000)
                Loop
            End If

        End Function

        Public Sub 셋_강제종료()
            가상에뮬_선택.SET_DEVICES_KILL_PID()
        End Sub

#End Region
#Region "ADB준비"

        ''' <summary>
        ''' Fills the eight install folders. Index i is the folder used by the i-th 겟_…_LIST call in
        ''' 겟_EMUL_LIST, from GENY at 0 to TIAN at 7. An index that throws keeps its old value, and
        ''' the rest are still read.
        ''' </summary>
        Public Sub 겟_ADB경로()
            For i As Integer = 0 To 7

                Try
                    가상에뮬_디렉토리(i) = 검색기기목록.겟_INSTALL_PATH(i)
                Catch ex As Exception

                End Try
            Next
            ADB경로 = "adb/"
        End Sub
#End Region
#Region "COM 명령"

        '기기 전체 정보
        Public Sub 겟_EMUL_LIST()
            ' An empty folder entry skips that emulator family. The list is cleared first, so
            ' entries added by COM_WIFI_CONNECT or COM_DEVICES are dropped.
            Dim 임시 As New DEVICES_LIST_CLASS
            가상에뮬_리스트.Clear() '지니모션 기기 리스트 배열
            C_기기오류 = 0
            If 가상에뮬_디렉토리(0) <> "" Then 검색기기목록.겟_GENY_LIST(가상에뮬_디렉토리(0), 가상에뮬_리스트)
            If 가상에뮬_디렉토리(1) <> "" Then 검색기기목록.겟_BLUE_LIST(가상에뮬_디렉토리(1), 가상에뮬_리스트)
            If 가상에뮬_디렉토리(2) <> "" Then 검색기기목록.겟_WIND_LIST(가상에뮬_디렉토리(2), 가상에뮬_리스트)
            If 가상에뮬_디렉토리(3) <> "" Then 검색기기목록.겟_NOX_LIST(가상에뮬_디렉토리(3), 가상에뮬_리스트)
            If 가상에뮬_디렉토리(4) <> "" Then 검색기기목록.겟_MEMU_LIST(가상에뮬_디렉토리(4), 가상에뮬_리스트)
            If 가상에뮬_디렉토리(5) <> "" Then 검색기기목록.겟_DUOS_LIST(가상에뮬_디렉토리(5), 가상에뮬_리스트)
            If 가상에뮬_디렉토리(6) <> "" Then 검색기기목록.겟_KOP_LIST(가상에뮬_디렉토리(6), 가상에뮬_리스트)
            If 가상에뮬_디렉토리(7) <> "" Then 검색기기목록.겟_TIAN_LIST(가상에뮬_디렉토리(7), 가상에뮬_리스트)

        End Sub

        '기기 전체 IP정보
        Public Sub 겟_EMUL_IP_PORT()
            ' One throwing entry ends the loop; later entries keep their previous info.
            Try
                If 가상에뮬_리스트.Count = 0 Then Exit Sub
                For i As Integer = 0 To 가상에뮬_리스트.Count - 1

                    가상에뮬_리스트.Item(i).SET_DEVICE_INFO()

                Next
            Catch ex As Exception

            End Try

        End Sub

        ''' <summary>
        ''' Parses `getevent -i` on the selected device and copies its event number into ADB이벤트번호
        ''' for all later sendevent commands.
        ''' </summary>
        Public Function COM_EMUL_NO() As Boolean
            Try
                Dim value As String
                C_기기오류 = 0
                value = CMD_준비(0, ADB파일, " -s " & 제어디바이스이름 & " shell getevent -i")

                Dim 반환값 As Boolean = 가상에뮬_선택.SET_DEVICES_EMUL_NO(value)
                ADB이벤트번호 = 가상에뮬_선택.이벤트번호


                Return 반환값

            Catch ex As Exception

            End Try
            Return False
        End Function

        ''' <summary>
        ''' Runs `getevent -i` on every active entry so each records its own event number; ADB이벤트번호
        ''' is not changed.
        ''' </summary>
        Public Function COM_EMUL_NO(ByVal 구분 As String) As Boolean
            Try
                Dim value, 디바이스명 As String
                C_기기오류 = 0
                If 가상에뮬_리스트.Count > 0 Then
                    For i As Integer = 0 To 가상에뮬_리스트.Count - 1
                        If 가상에뮬_리스트.Item(i).활성상태 = True Then

                            If 가상에뮬_리스트.Item(i).포트번호 <> "" Then
                                디바이스명 = 가상에뮬_리스트.Item(i).아이피 & ":" & 가상에뮬_리스트.Item(i).포트번호
                            Else
                                디바이스명 = 가상에뮬_리스트.Item(i).아이피
                            End If

                            value = CMD_준비(0, ADB파일, " -s " & 디바이스명 & " shell getevent -i")
                            가상에뮬_리스트.Item(i).SET_DEVICES_EMUL_NO(value)

                        End If
                    Next

                End If

            Catch ex As Exception

            End Try
            Return False

        End Function

        Public Function GET_EVENT() As Boolean

        End Function

        ''' <summary>
        ''' Without a port, the adb TCP default 5555 is assumed. Matching is exact on 아이피:포트번호, and
        ''' the first match becomes 가상에뮬_선택.
        ''' </summary>
        Public Function COM_WIFI_SEL_NAME(ByVal 아이피 As String) As Boolean
            If 가상에뮬_리스트.Count = 0 Then Return False


            If InStr(아이피, ":", CompareMethod.Text) = 0 Then 아이피 = 아이피 & ":5555"

            Try
                For i As Integer = 0 To 가상에뮬_리스트.Count - 1

                    If 가상에뮬_리스트.Item(i).아이피 + ":" + 가상에뮬_리스트.Item(i).포트번호 = 아이피 Then
                        가상에뮬_선택 = 가상에뮬_리스트.Item(i)
                        Return True
                    End If
                Next

            Catch ex As Exception

            End Try
            Return False

        End Function

        Public Function COM_USB_SEL_NAME(ByVal 기기명 As String) As Boolean
            If 가상에뮬_리스트.Count = 0 Then Return False

            Try
                For i As Integer = 0 To 가상에뮬_리스트.Count - 1

                    If 가상에뮬_리스트.Item(i).기기이름 = 기기명 Then
                        가상에뮬_선택 = 가상에뮬_리스트.Item(i)
                        Return True
                    End If
                Next

            Catch ex As Exception

            End Try
            Return False
        End Function

        ''' <summary>
        ''' Names with a colon are already network addresses and are left alone; others are switched
        ''' to TCP mode on port 5555.
        ''' </summary>
        Public Sub COM_TCPIP(ByVal 이름 As String)
            If InStr(이름, ":", CompareMethod.Text) = 0 Then

                CMD_준비(1, ADB파일, " -s " & 이름 & "  tcpip 5555")

            End If

        End Sub
        Public Sub COM_TCPIP()
            If 제어디바이스리스트.Count = 0 Then Exit Sub

            For i As Integer = 0 To 제어디바이스리스트.Count - 1
                If 검색기기목록.겟_와이파이확인(제어디바이스리스트(i)) = 0 Then
                    ' emulator-… serials are never switched; only entries for which 겟_와이파이확인 gives
                    ' 0 are tried.
                    If InStr(제어디바이스리스트(i), "emulator-", CompareMethod.Text) <= 0 Then
                        CMD_준비(1, ADB파일, " -s " & 제어디바이스리스트(i) & "  tcpip 5555")
                    End If
                End If
            Next


        End Sub

        ''' <summary>
        ''' Accepts any name as long as at least one device is listed; the name itself is not looked
        ''' up.
        ''' </summary>
        Public Function COM_USB_CONNECT(ByVal 이름 As String) As Boolean

            If 제어디바이스리스트.Count = 0 Then
                제어디바이스이름 = ""
                Return False
            End If
            제어디바이스이름 = 이름
            Return True
        End Function

        ''' <summary>
        ''' A name without a dot is taken as a USB serial. An address is first looked for in `adb
        ''' devices`, and `adb connect` runs only if it is missing. The reply must then contain
        ''' "connected to", which "already connected to" also matches. New addresses join 가상에뮬_리스트
        ''' with type code 99.
        ''' </summary>
        Public Function COM_WIFI_CONNECT(ByVal 이름 As String, ByVal 목록이름 As String) As Boolean
            If InStr(이름, ".", CompareMethod.Text) = 0 Then
                '과거방식
                If 제어디바이스리스트.Count = 0 Then
                    제어디바이스이름 = ""
                    Return False
                Else
                    제어디바이스이름 = 이름
                    Return True
                End If
            Else
                If InStr(이름, ":", CompareMethod.Text) = 0 Then
                    '과거방식
                    이름 = 이름 & ":5555"
                End If

                If COM_DEVICES(Trim(이름)) = False Then
                    If InStr(CMD_준비(0, ADB파일, " connect " & Trim(이름)), "connected to", CompareMethod.Text) = 0 Then
                        Return False
                    End If

                End If

                If COM_FIND_LIST(이름) = -1 Then
                    Dim 임시 As New DEVICES_LIST_CLASS

                    임시.SET_DEVICE_LIST(99, 이름, 이름, "", "")
                    임시.SET_DEVICE_INFO(이름)

                    가상에뮬_리스트.Add(임시)
                    Delay2_밀리초(1000)
                End If

                제어디바이스이름 = 이름
                Return True
            End If

        End Function

        ''' <summary>
        ''' Always runs `adb connect`, without the device-list check or list update of
        ''' COM_WIFI_CONNECT.
        ''' </summary>
        Public Function COM_WIFI_CONNECT2(ByVal 이름 As String, ByVal 목록이름 As String) As Boolean

            If InStr(이름, ":", CompareMethod.Text) = 0 Then
                '과거방식
                이름 = 이름 & ":5555"
            End If

            If InStr(CMD_준비(0, ADB파일, " connect " & Trim(이름)), "connected to", CompareMethod.Text) = 0 Then
                Return False
            Else
                Return True
            End If

        End Function

        ''' <summary>
        ''' Returns the index in 가상에뮬_리스트 whose 아이피:포트번호 equals the argument, or -1. The parameter
        ''' is Object, so the comparison is late-bound.
        ''' </summary>
        Public Function COM_FIND_LIST(ByVal 아이피포트 As Object) As Integer
            Dim strValue As Integer

            If 가상에뮬_리스트.Count = 0 Then
                Return -1
            End If

            For strValue = 0 To 가상에뮬_리스트.Count - 1
                If 가상에뮬_리스트.Item(strValue).아이피 + ":" + 가상에뮬_리스트.Item(strValue).포트번호 = 아이피포트 Then
                    Return strValue
                End If
            Next

            Return -1

        End Function

        ''' <summary>
        ''' X and Y are used as width and height: (720, 1280) sends `wm size 720x1280`.
        ''' </summary>
        Public Function COM_SET_RESOLUCTION(ByVal 좌표 As System.Drawing.Rectangle) As Boolean
            If CMD_준비(0, ADB파일, " -s " & 제어디바이스이름 & " shell wm size " & Trim(좌표.X) & "x" & Trim(좌표.Y)) = "응답없음" Then
                C_기기오류 = 1
                Return False
            Else
                Return True
            End If

        End Function

        ''' <summary>
        ''' Reads the first "init=WxH" line of `dumpsys window` and stores 해상도 in the wanted
        ''' orientation: 구분 0 is landscape, anything else portrait. If no such line is found, or
        ''' parsing throws, it returns False and leaves 해상도 and 회전 unchanged.
        ''' </summary>
        Public Function COM_RESOLUCTION(ByVal 구분 As Integer) As Boolean
            Dim value As String
            Dim 분해후() As String
            Dim 해상도값(2) As Integer
            Dim 분해전() As String
            Dim i As Integer
            If 구분 = 0 Then '가로
                해상도값(0) = 800

                해상도값(1) = 480
            Else
                해상도값(0) = 480

                해상도값(1) = 800

            End If

            value = CMD_준비(0, ADB파일, " -s " & 제어디바이스이름 & " shell dumpsys window")
            ' Lines are split on CR and leftover LF is removed, so CRLF output gives one entry per
            ' line.
            Try
                분해후 = value.Split(vbCr)
                For i = 0 To 분해후.Count - 1
                    분해후(i) = 분해후(i).Replace(vbLf, "")
                    If Trim(분해후(i)) <> "" Then
                        If InStr(분해후(i), "init=", CompareMethod.Text) > 0 Then
                            '                       Display: init=480x800 cur=480x800 app=480x800 rng=322x481-796x799
                            '                       Display: init=800x480 cur=896x480 app=896x480 rng=562x353-1136x790
                            분해후(i) = Replace(분해후(i), "Display:", "")
                            분해후(i) = Replace(분해후(i), "init=", "")
                            분해후(i) = Trim(분해후(i))
                            분해전 = 분해후(i).Split("x")
                            해상도값(0) = Val(분해전(0))
                            해상도값(1) = Val(분해전(1).Split(" ")(0))
                            ' init=480x800 with 구분 0 gives 해상도 (800, 480) and 회전 = 1. init=800x480
                            ' with 구분 1 gives (480, 800) and 회전 = 2.
                            If 구분 = 0 Then
                                If 해상도값(0) < 해상도값(1) Then
                                    해상도 = New Point(해상도값(1), 해상도값(0))
                                    회전 = 1
                                Else
                                    해상도 = New Point(해상도값(0), 해상도값(1))
                                    회전 = 0

                                End If
                            Else
                                If 해상도값(0) > 해상도값(1) Then
                                    해상도 = New Point(해상도값(1), 해상도값(0))
                                    회전 = 2
                                Else
                                    해상도 = New Point(해상도값(0), 해상도값(1))
                                    회전 = 0

                                End If
                            End If

                            ' The pipe sits inside the adb argument string and UseShellExecute is
                            ' False, so grep runs in the device shell, not on Windows.
                            value = CMD_준비(0, ADB파일, " -s " & 제어디바이스이름 & " shell getprop |grep ro.build.version.release")
                            Try
                                ' getprop prints "[key]: [value]". After splitting on "[", the
                                ' third piece starts with the version, and Val reads its leading
                                ' number: "7.1.2]" gives 7.1. From Android 6 on, 회전 is forced back
                                ' to 0.
                                If Val(value.Split("[")(2)) >= 6 Then
                                    회전 = 0
                                End If
                            Catch ex As Exception

                            End Try

                            ' Only the first line containing init= is used.
                            Return True
                        End If

                    End If

                Next i


            Catch ex As Exception

            End Try
            Return False

        End Function

        ''' <summary>
        ''' Reads `dumpsys window` for every active entry; a USB entry with an empty port is
        ''' addressed by its serial alone. Returns True even when no entry was read.
        ''' </summary>
        Public Function COM_RESOLUCTION(ByVal 구분 As Integer, ByVal 내역 As String) As Boolean
            If 가상에뮬_리스트.Count = 0 Then Return False
            Dim value, 디바이스명 As String
            Try

                For i As Integer = 0 To 가상에뮬_리스트.Count - 1
                    If 가상에뮬_리스트.Item(i).활성상태 = True Then

                        If 가상에뮬_리스트.Item(i).포트번호 <> "" Then
                            디바이스명 = 가상에뮬_리스트.Item(i).아이피 & ":" & 가상에뮬_리스트.Item(i).포트번호
                        Else
                            디바이스명 = 가상에뮬_리스트.Item(i).아이피
                        End If

                        value = CMD_준비(0, ADB파일, " -s " & 디바이스명 & " shell dumpsys window")
                        가상에뮬_리스트.Item(i).SET_DEVICES_RESOLUCTION(구분, value)

                    End If
                Next

            Catch ex As Exception

            End Try
            Return True


        End Function

        Public Function COM_GAME_NAME(ByVal 구분 As Integer) As Boolean

            Dim value As String

            value = CMD_준비(0, ADB파일, " -s " & 제어디바이스이름 & " shell dumpsys activity", 1)
            If value = "응답없음" Then
                Return False
            Else
                Return 가상에뮬_선택.SET_GAME_ACT(value)
            End If

        End Function

        ''' <summary>
        ''' 리턴값 gets the package part of the component, before "/". On a mismatch it becomes
        ''' "현재:&lt;found&gt; ≠ 게임:&lt;expected&gt;" for the log; with no reply it is "응답없음".
        ''' </summary>
        Public Function COM_FINDSCREEN_NAME(ByVal 구분 As Integer, ByRef 리턴값 As String) As Boolean

            Dim value As String

            value = CMD_준비(0, ADB파일, " -s " & 제어디바이스이름 & " shell dumpsys activity", 1)
            If value = "응답없음" Then
                리턴값 = "응답없음"
                Return False
            Else
                리턴값 = 가상에뮬_선택.GET_GAME_ACT(value)
                리턴값 = 리턴값.Split("/")(0)
                If 리턴값 = 가상에뮬_선택.게임패키지명 Then
                    Return True
                Else
                    리턴값 = "현재:" & 리턴값 & " ≠ 게임:" & 가상에뮬_선택.게임패키지명
                    Return False
                End If
            End If

        End Function

        ''' <summary>
        ''' Up to five `am start` tries. A try succeeds when the reply contains the package part of
        ''' 게임액티비티명. A failed try costs 1 s plus 5 s, and success sets C_앱실행중 = 1.
        ''' </summary>
        Public Function COM_GAME_RUN() As Boolean
            Dim value As String
            Dim i As Integer = 1
            Dim 총사용 As Integer = 5

            C_스크립_로그_폼.셋_로그(Date.Now.ToShortDateString & " " & Date.Now.ToLongTimeString & vbTab & 가상에뮬_선택.창타이틀 & "-액티비티명:" & 가상에뮬_선택.게임액티비티명)
            Do

                value = CMD_준비(0, ADB파일, " -s " & 제어디바이스이름 & " shell am start -n " & 가상에뮬_선택.게임액티비티명)
                Delay2_밀리초(1000)
                If value = "응답없음" Then
                    C_스크립_로그_폼.셋_로그(Date.Now.ToShortDateString & " " & Date.Now.ToLongTimeString & vbTab & 가상에뮬_선택.창타이틀 & " 게임실행 오류" & i & "회")
                    Delay2_밀리초(5000)
                Else

                    If InStr(value, 가상에뮬_선택.게임액티비티명.Split("/")(0), CompareMethod.Text) > 0 Then
                        C_스크립_로그_폼.셋_로그(Date.Now.ToShortDateString & " " & Date.Now.ToLongTimeString & vbTab & 가상에뮬_선택.창타이틀 & " 게임실행 성공")
                        C_앱실행중 = 1
                        Return True
                    Else
                        Delay2_밀리초(5000)

                    End If

                End If

                i = i + 1
            Loop Until i > 5

            value = CMD_준비(0, ADB파일, " -s " & 제어디바이스이름 & " shell ps")

            Return False
        End Function

        ''' <summary>
        ''' Same as COM_GAME_RUN with an explicit component name.
        ''' </summary>
        Public Function COM_GAME_RUN(ByVal 액티비티명 As String) As Boolean
            Dim value As String
            Dim i As Integer = 1
            Dim 총사용 As Integer = 5

            C_스크립_로그_폼.셋_로그(Date.Now.ToShortDateString & " " & Date.Now.ToLongTimeString & vbTab & 가상에뮬_선택.창타이틀 & "-액티비티명:" & 액티비티명)
            Do

                value = CMD_준비(0, ADB파일, " -s " & 제어디바이스이름 & " shell am start -n " & 액티비티명)
                Delay2_밀리초(1000)
                If value = "응답없음" Then
                    C_스크립_로그_폼.셋_로그(Date.Now.ToShortDateString & " " & Date.Now.ToLongTimeString & vbTab & 가상에뮬_선택.창타이틀 & " 게임실행 오류" & i & "회")
                    Delay2_밀리초(5000)
                Else

                    If InStr(value, 액티비티명.Split("/")(0), CompareMethod.Text) > 0 Then
                        C_스크립_로그_폼.셋_로그(Date.Now.ToShortDateString & " " & Date.Now.ToLongTimeString & vbTab & 가상에뮬_선택.창타이틀 & " 게임실행 성공")
                        C_앱실행중 = 1
                        Return True
                    Else
                        Delay2_밀리초(5000)

                    End If

                End If

                i = i + 1
            Loop Until i > 5

            Return False
        End Function

        ''' <summary>
        ''' True whenever adb replied, whether or not the package was running.
        ''' </summary>
        Public Function COM_GAME_EXIT() As Boolean
            Dim 반환값 As String

            반환값 = CMD_준비(0, ADB파일, " -s " & 제어디바이스이름 & " shell am force-stop " & 가상에뮬_선택.게임패키지명)
            If 반환값 = "응답없음" Then

                Return False
            Else
                Return True
            End If

        End Function

        Public Function COM_GAME_EXIT(ByVal 패키지명 As String) As Boolean
            Dim 반환값 As String

            반환값 = CMD_준비(0, ADB파일, " -s " & 제어디바이스이름 & " shell am force-stop " & 패키지명)
            If 반환값 = "응답없음" Then

                Return False
            Else
                Return True
            End If
        End Function

        ''' <summary>
        ''' Rebuilds the device lists. Emulators come from the install-path scan, then `adb devices`
        ''' adds phones that are not in 가상에뮬_리스트 yet.
        ''' </summary>
        Public Sub COM_DEVICES()
            Dim lines() As String
            Dim boxs() As String
            C_기기오류 = 0
            '지니모션 마다 다름 충분한 지연시간 필요

            디바이스상황.Clear()
            제어디바이스리스트.Clear()
            제어디바이스리스트명.Clear()

            '기기 전체
            겟_EMUL_LIST()
            겟_EMUL_IP_PORT()

            For t As Integer = 0 To 가상에뮬_리스트.Count - 1

                ' An entry that throws here gets port "9999", the sentinel 가상에뮬_에러확인 checks.
                Try
                    If 가상에뮬_리스트.Item(t).활성상태 = True Then
                        디바이스상황.Add("device")
                        제어디바이스리스트.Add(Trim(가상에뮬_리스트.Item(t).아이피 + ":" + 가상에뮬_리스트.Item(t).포트번호))
                        제어디바이스리스트명.Add(가상에뮬_리스트.Item(t).창타이틀)
                    End If
                Catch ex As Exception
                    가상에뮬_리스트.Item(t).포트번호 = "9999"

                End Try
            Next

            Try
                ' 10 s wait for output: the timer allows 12 s before the read is cut off.
                lines = CMD_준비(0, ADB파일, "devices", 0, 10000).Split(vbCr)

                If lines.Count = 0 Then Exit Sub
            Catch ex As Exception
                ' CMD_준비 always returns a string, so this catch takes exceptions thrown by
                ' Process.Start inside it.
                MsgBox("ADB 오류입니다. 다시 실행해주세요")
                Exit Sub
            End Try


            For i As Integer = 0 To lines.Count - 1
                Try
                    lines(i) = lines(i).Replace(vbLf, "")
                    ' The first blank line ends parsing.
                    If Trim(lines(i)) = "" Then
                        Exit For
                    End If
                    If InStr(lines(i), "* daemon", CompareMethod.Text) > 0 Then Continue For
                    If InStr(lines(i), "List of", CompareMethod.Text) > 0 Then Continue For
                    If InStr(lines(i), "127.0.0.1:5555", CompareMethod.Text) > 0 Then Continue For
                    If InStr(lines(i), "emulator-", CompareMethod.Text) > 0 Then
                        Continue For
                        '014324BBCd935A    device
                        'emulator-5554
                    Else
                        ' Lines are "serial<TAB>state". A line without a tab throws on boxs(1) and
                        ' is skipped by the catch.
                        boxs = lines(i).Split(vbTab)
                        디바이스상황.Add(Trim(boxs(1)))


                        If Trim(boxs(1)) = "device" Then

                            ' A USB phone keeps an empty port, so its key in 가상에뮬_리스트 is the
                            ' serial alone; it is listed with the name "스마트폰".
                            If COM_FIND_LIST(Trim(boxs(0))) = -1 Then
                                Dim 임시 As New DEVICES_LIST_CLASS
                                임시.SET_DEVICE_LIST(99, Trim(boxs(0)), Trim(boxs(0)), "", "")

                                '와이파이연결인지 usb연결인지 파악
                                If 검색기기목록.겟_와이파이확인(boxs(0)) = 1 Then
                                    임시.SET_DEVICE_INFO(Trim(boxs(0)))

                                Else
                                    임시.SET_DEVICE_INFO(Trim(boxs(0)))
                                    임시.포트번호 = ""
                                End If
                                가상에뮬_리스트.Add(임시)


                                제어디바이스리스트.Add(Trim(boxs(0)))
                                제어디바이스리스트명.Add("스마트폰")
                            End If

                        Else
                            If Trim(boxs(1)) = "offline" Then
                                Dim 삭제번호 As Integer = COM_FIND_LIST(Trim(boxs(0)))
                                If 삭제번호 >= 0 Then
                                    제어디바이스리스트.RemoveAt(삭제번호)
                                    제어디바이스리스트명.RemoveAt(삭제번호)
                                End If

                            End If
                        End If
                    End If
                Catch ex As Exception

                End Try
            Next

        End Sub

        ''' <summary>
        ''' True if a line in state "device" contains 디바이스명 anywhere in its serial, ignoring case. A
        ''' name that is part of a longer serial also matches.
        ''' </summary>
        Public Function COM_DEVICES(ByVal 디바이스명 As String) As Boolean
            C_기기오류 = 0
            Dim line() As String
            '지니모션 마다 다름 충분한 지연시간 필요
            Try
                line = CMD_준비(0, ADB파일, "devices", 0, 10000).Split(vbCr)
                If line.Count = 0 Then Return False
            Catch ex As Exception
                Return False
            End Try


            For i As Integer = 0 To line.Count - 1
                Try
                    line(i) = line(i).Replace(vbLf, "")
                    If Trim(line(i)) = "" Then
                        Exit For
                    End If
                    If InStr(line(i), "* daemon", CompareMethod.Text) > 0 Then Continue For
                    If InStr(line(i), "List of", CompareMethod.Text) > 0 Then Continue For
                    Dim strData() As String = line(i).Split(vbTab)
                    If Trim(strData(1)) = "device" Then
                        If InStr(strData(0), 디바이스명, CompareMethod.Text) > 0 Then
                            Return True
                        End If
                    End If

                Catch ex As Exception

                End Try


            Next

            Return False
        End Function

        ''' <summary>
        ''' "ADB" and "NOX_ADB" are removed wherever they occur, not only at the start. The command
        ''' is lower-cased before it runs, so argument case is lost. A bare "shell" would open an
        ''' interactive session and is not run.
        ''' </summary>
        Public Function COM_DEVICES_CONSOL(ByVal 명령문 As String) As String
            명령문 = Trim(명령문.ToUpper.Replace("NOX_ADB", ""))
            명령문 = Trim(명령문.ToUpper.Replace("ADB", ""))

            If Trim(명령문.ToUpper) = "SHELL" Then
                Return ""

            Else
                Return CMD_준비(0, ADB파일, 명령문.ToLower, 0, 5000)
            End If


        End Function

        ''' <summary>
        ''' Output is read, so the call waits until adb ends or the 7 s timer cuts it; the result is
        ''' not checked.
        ''' </summary>
        Public Function COM_REBOOT() As Boolean
            CMD_준비(0, ADB파일, " -s " & 제어디바이스이름 & " reboot")

            Return True

        End Function

        Public Function COM_GET_VERSION() As Boolean
            Dim value As String
            Dim 버전 As Single

            value = CMD_준비(0, ADB파일, " -s " & 제어디바이스이름 & " shell getprop ro.build.version.release")
            If value = "응답없음" Then
                Return False
            End If

            버전 = Val(value)
            Return True

        End Function

        ''' <summary>
        ''' Two tries through CMD_PING, each at most 8 s.
        ''' </summary>
        Public Function COM_PING() As Boolean


            Dim 명령문 As String
            명령문 = " shell ping"
            Try
                If CMD_PING(ADB파일, " -s " & 제어디바이스이름 & 명령문) <> "응답없음" Then
                    Return True
                Else
                    If CMD_PING(ADB파일, " -s " & 제어디바이스이름 & 명령문) = "응답없음" Then

                        Return False

                    Else

                        Return True

                    End If
                End If
            Catch ex As Exception

            End Try

            Return False

        End Function

        ''' <summary>
        ''' 구분 0 runs an adb command on the selected device and is True only when it replied. 1 runs
        ''' a program directly, 2 runs it through cmd /c, 3 starts an app and 4 stops one. "[실행앱]"
        ''' stands for the selected game's activity or package. Modes 1–4 always return True.
        ''' </summary>
        Public Function COM_COMMADN(ByVal 명령문 As String, ByVal 구분 As Integer, ByVal 대기 As Boolean) As Boolean
            Dim value As String
            If 구분 = 0 Then
                Try
                    value = CMD_준비(0, ADB파일, " -s " & 제어디바이스이름 & " " & 명령문, 1)
                    If value = "응답없음" Then

                        Return False

                    Else

                        Return True

                    End If
                Catch ex As Exception

                End Try
            ElseIf 구분 = 1 Then
                Shell(명령문, AppWinStyle.Hide, 대기)
            ElseIf 구분 = 2 Then
                Shell("Cmd.exe /c " & 명령문, AppWinStyle.Hide, 대기)
            ElseIf 구분 = 3 Then
                If 명령문 = "[실행앱]" Then 명령문 = 가상에뮬_선택.게임액티비티명
                COM_GAME_RUN(명령문)
                Delay2_밀리초(5000)
            ElseIf 구분 = 4 Then
                If 명령문 = "[실행앱]" Then 명령문 = 가상에뮬_선택.게임패키지명
                COM_GAME_EXIT(명령문)
                Delay2_밀리초(1000)
            End If

            Return True

        End Function

        ''' <summary>
        ''' A count of 0, or one that is not a number, runs the script once. 구분번호 is appended to the
        ''' executable name, so 1 runs adb1 from ADB경로, and so on. Waits up to 15 s with one retry.
        ''' </summary>
        Public Function COM_MONKEY_RUN(ByVal 파일명 As String, ByVal 반복 As String, Optional ByVal 구분번호 As String = "") As Boolean
            If Val(반복) = 0 Then
                반복 = " 1"
            Else
                반복 = " " & 반복
            End If

            Dim value As String
            Dim 명령문 As String
            명령문 = " shell monkey -f /sdcard/" & 파일명 & 반복

            value = CMD_준비(1, ADB파일 & 구분번호, " -s " & 제어디바이스이름 & 명령문, 1, 15000)
            If value = "응답없음" Then
                Return False
            Else
                Return True
            End If
        End Function

        Public Function COM_ZOOM3(ByVal 좌표 As System.Drawing.Rectangle, ByVal 구분 As String, Optional 구분번호 As String = "") As Boolean
            Dim 명령문 As String = ""
            Dim 기본문 As String

            기본문 = "sendevent /dev/input/event" & ADB이벤트번호 & " "

            명령문 = 기본문 & "1 " & 29 & " 1 ; "
            명령문 = 명령문 & 기본문 & "0 0 0 ; "
            명령문 = 명령문 & 기본문 & "2 8 1 ; "
            명령문 = 명령문 & 기본문 & "0 0 0 ; "
            명령문 = 명령문 & 기본문 & "2 8 1 ; "
            명령문 = 명령문 & 기본문 & "0 0 0 ; "
            명령문 = 명령문 & 기본문 & "2 8 1 ; "
            명령문 = 명령문 & 기본문 & "0 0 0 ; "
            명령문 = 명령문 & 기본문 & "2 8 1 ; "
            명령문 = 명령문 & 기본문 & "0 0 0 ; "
            명령문 = 명령문 & 기본문 & "2 8 1 ; "
            명령문 = 명령문 & 기본문 & "1 " & 29 & " 0 ; "
            명령문 = 명령문 & 기본문 & "0 0 0 ; "

            If CMD_준비(1, ADB파일 & 구분번호, " -s " & 제어디바이스이름 & " shell " & 명령문, 1, 5000) = "응답없음" Then
                C_기기오류 = 1
                Return False
            Else
                Return True
            End If

        End Function

        ''' <summary>
        ''' The rectangle holds two finger points, (X, Y) and (Width, Height), not a size. Phones
        ''' and Windroy return True without sending anything.
        ''' </summary>
        Public Function COM_ZOOM(ByVal 좌표1 As System.Drawing.Rectangle, ByVal 구분 As String, ByVal 동작방식 As String, Optional 구분번호 As String = "") As Boolean
            Dim 명령문 As String = ""
            Dim 한번거리 As Point
            Dim 기본문 As String
            Dim 좌표 As System.Drawing.Rectangle
            Dim i As Integer
            Dim 분할 As Integer
            Dim 세로이면 As Integer
            Dim 비율 As System.Drawing.PointF = New PointF With {.X = 1, .Y = 1}

            기본문 = "sendevent /dev/input/event" & ADB이벤트번호 & " "
            If 가상에뮬_선택.기기타입 = "스마트폰" Then
                Return True '스마트폰은 멀티터치 사용
            ElseIf 가상에뮬_선택.기기타입 = "윈드로이" Then
                Return True
            Else

                좌표 = 좌표1

                ' 분할 is the number of frames: 5 for "빠르게", otherwise 12.
                If 동작방식 = "빠르게" Then
                    분할 = 5

                Else
                    분할 = 12

                End If

                ' Coordinates are scaled so the full screen maps to 32768 on BlueStacks: with
                ' 해상도.X = 800 the factor is 40.96, and x = 400 becomes 16384. DuOS maps to 2048,
                ' and other types keep pixels. The factors swap sides when 회전 is not 0.
                If 가상에뮬_선택.기기타입 = "블루스택" Then
                    If 회전 = 0 Then
                        비율.X = 32768 / 해상도.X
                        비율.Y = 32768 / 해상도.Y

                    Else
                        비율.X = 32768 / 해상도.Y
                        비율.Y = 32768 / 해상도.X

                    End If
                ElseIf 가상에뮬_선택.기기타입 = "DuOS" Then
                    If 회전 = 0 Then
                        비율.X = 2048 / 해상도.X
                        비율.Y = 2048 / 해상도.Y

                    Else
                        비율.X = 2048 / 해상도.Y
                        비율.Y = 2048 / 해상도.X

                    End If

                End If



                ' Corners are put in order so that X ≤ Width and Y ≤ Height.
                If 좌표1.X > 좌표1.Width Then
                    좌표.X = 좌표1.Width
                    좌표.Width = 좌표1.X
                End If
                If 좌표1.Y > 좌표1.Height Then
                    좌표.Y = 좌표1.Height
                    좌표.Height = 좌표1.Y
                End If

                한번거리.X = (좌표.Width - 좌표.X) / 2 / 분할 '패스
                한번거리.Y = (좌표.Height - 좌표.Y) / 2 / 분할 '패스

                ' 한번거리 is half the span per frame: X = 100, Width = 700, 분할 = 12 gives 600 / 2 /
                ' 12 = 25. Zoom-in starts 275 in from each side, at 375 and 425, and moves out 25
                ' per frame to 100 and 700. Zoom-out runs the other way.
                If 구분 = "줌인" Then
                    좌표.X = 좌표.X + 한번거리.X * (분할 - 1)
                    좌표.Y = 좌표.Y + 한번거리.Y * (분할 - 1)
                    좌표.Width = 좌표.Width - 한번거리.X * (분할 - 1)
                    좌표.Height = 좌표.Height - 한번거리.Y * (분할 - 1)
                End If

                If 회전 = 1 Then '세로이면
                    좌표.Y = 해상도.X - 좌표.X
                    좌표.X = 좌표.Y

                    좌표.Height = 해상도.X - 좌표.Width
                    좌표.Width = 좌표.Height


                    세로이면 = 한번거리.X
                    한번거리.Y = 한번거리.X
                    한번거리.X = 세로이면
                End If

                좌표.X = 좌표.X * 비율.X  '48
                좌표.Y = 좌표.Y * 비율.Y
                좌표.Width = 좌표.Width * 비율.X '49
                좌표.Height = 좌표.Height * 비율.Y

                한번거리.X = 한번거리.X * 비율.X  '48
                한번거리.Y = 한번거리.Y * 비율.Y


                If 가상에뮬_선택.기기타입 = "블루스택" Then

                    명령문 = "sendevent /dev/input/event0 4 4 " & 29 & " ; "
                    명령문 = 명령문 & "sendevent /dev/input/event0 1 " & 29 & " 1 ; "
                    명령문 = 명령문 & "sendevent /dev/input/event0 0 0 0 ; "

                    명령문 = 명령문 & 기본문 & "3 " & 53 & " " & 좌표.X & " ; "
                    명령문 = 명령문 & 기본문 & "3 " & 54 & " " & 좌표.Y & " ; "
                    명령문 = 명령문 & 기본문 & "0 2 0 ; "
                    명령문 = 명령문 & 기본문 & "0 0 0 ; "
                ElseIf 가상에뮬_선택.기기타입 = "지니모션" Or 가상에뮬_선택.기기타입 = "녹스" Or 가상에뮬_선택.기기타입 = "MEmu" Or 가상에뮬_선택.기기타입 = "KOPlayer" Or 가상에뮬_선택.기기타입 = "TIANPlayer" Then

                    명령문 = 기본문 & "1 " & 330 & " 1 ; "
                    명령문 = 명령문 & 기본문 & "3 " & 58 & " 1 ; "
                    명령문 = 명령문 & 기본문 & "3 " & 53 & " " & 좌표.X & " ; "
                    명령문 = 명령문 & 기본문 & "3 " & 54 & " " & 좌표.Y & " ; "
                    명령문 = 명령문 & 기본문 & "0 2 0 ; "
                    '지니모션 똑같이
                    If 가상에뮬_선택.기기타입 <> "지니모션" Then
                        명령문 = 명령문 & 기본문 & "3 " & 58 & " 1 ; "
                    End If
                    명령문 = 명령문 & 기본문 & "3 " & 53 & " " & 좌표.Width & " ; "
                    명령문 = 명령문 & 기본문 & "3 " & 54 & " " & 좌표.Height & " ; "
                    명령문 = 명령문 & 기본문 & "0 2 0 ; "
                    명령문 = 명령문 & 기본문 & "0 0 0 "
                ElseIf 가상에뮬_선택.기기타입 = "DuOS" Then


                    명령문 = 기본문 & "3 " & 53 & " " & 좌표.X & " ; "
                    명령문 = 명령문 & 기본문 & "3 " & 54 & " " & 좌표.Y & " ; "
                    명령문 = 명령문 & 기본문 & "0 2 0 ; "
                    명령문 = 명령문 & 기본문 & "1 " & 330 & " 1 ; "
                    명령문 = 명령문 & 기본문 & "0 0 0 ; "


                End If

                ' The opening command differs per emulator type; the frames after it are the same
                ' for all.
                If CMD_준비(1, ADB파일 & 구분번호, " -s " & 제어디바이스이름 & " shell " & 명령문, 1, 5000) = "응답없음" Then
                    C_기기오류 = 1
                    Return False
                End If

                ' Frames 1 … 분할 − 1 move each point by one 한번거리. Any failed send sets C_기기오류 and
                ' stops.
                For i = 1 To 분할 - 1

                    If 구분 = "줌아웃" Then
                        좌표.X = 좌표.X + 한번거리.X
                        좌표.Y = 좌표.Y + 한번거리.Y
                        좌표.Width = 좌표.Width - 한번거리.X
                        좌표.Height = 좌표.Height - 한번거리.Y
                    Else
                        좌표.X = 좌표.X - 한번거리.X
                        좌표.Y = 좌표.Y - 한번거리.Y
                        좌표.Width = 좌표.Width + 한번거리.X
                        좌표.Height = 좌표.Height + 한번거리.Y

                    End If
                    명령문 = 기본문 & "3 " & 53 & " " & 좌표.X & " ; "
                    명령문 = 명령문 & 기본문 & "3 " & 54 & " " & 좌표.Y & " ; "
                    명령문 = 명령문 & 기본문 & "0 2 0 ; "
                    명령문 = 명령문 & 기본문 & "3 " & 53 & " " & 좌표.Width & " ; "
                    명령문 = 명령문 & 기본문 & "3 " & 54 & " " & 좌표.Height & " ; "
                    명령문 = 명령문 & 기본문 & "0 2 0 ; "
                    명령문 = 명령문 & 기본문 & "0 0 0 "

                    If CMD_준비(1, ADB파일 & 구분번호, " -s " & 제어디바이스이름 & " shell " & 명령문, 1, 5000) = "응답없음" Then
                        C_기기오류 = 1
                        Return False
                    End If

                Next i


                ' The release sequence differs per emulator type.
                If 가상에뮬_선택.기기타입 = "지니모션" Then

                    명령문 = 기본문 & "1 " & 330 & " 0 ; "
                    명령문 = 명령문 & 기본문 & "3 " & 58 & " 0 ; "
                    명령문 = 명령문 & 기본문 & "0 2 0 ; "
                    명령문 = 명령문 & 기본문 & "0 0 0 "

                ElseIf 가상에뮬_선택.기기타입 = "블루스택" Then

                    명령문 = 기본문 & "0 2 0 ; "
                    명령문 = 명령문 & 기본문 & "0 0 0 ;"
                    명령문 = 명령문 & "sendevent /dev/input/event0 4 4 " & 29 & " ; "
                    명령문 = 명령문 & "sendevent /dev/input/event0 1 " & 29 & " 0 ; "
                    명령문 = 명령문 & "sendevent /dev/input/event0 0 0 0  "

                ElseIf 가상에뮬_선택.기기타입 = "녹스" Or 가상에뮬_선택.기기타입 = "MEmu" Or 가상에뮬_선택.기기타입 = "KOPlayer" Or 가상에뮬_선택.기기타입 = "TIANPlayer" Then

                    명령문 = 기본문 & "0 2 0 ; "
                    명령문 = 명령문 & 기본문 & "0 0 0 ;"

                    명령문 = 명령문 & 기본문 & "0 2 0 ; "
                    명령문 = 명령문 & 기본문 & "0 0 0 ;"

                    명령문 = 명령문 & 기본문 & "1 " & 330 & " 0 ; "
                    명령문 = 명령문 & 기본문 & "3 " & 58 & " 0 ; "

                    명령문 = 명령문 & 기본문 & "0 2 0 ; "
                    명령문 = 명령문 & 기본문 & "0 0 0 "
                ElseIf 가상에뮬_선택.기기타입 = "DuOS" Then

                    명령문 = 기본문 & "1 " & 330 & " 0 ; "
                    명령문 = 명령문 & 기본문 & "0 0 0 ;"

                End If

                If CMD_준비(1, ADB파일 & 구분번호, " -s " & 제어디바이스이름 & " shell " & 명령문, 1, 5000) = "응답없음" Then
                    C_기기오류 = 1
                    Return False

                Else
                    Return True

                End If
            End If


        End Function

        ''' <summary>
        ''' The rectangle holds the start (X, Y) and the end (Width, Height). The path is written as
        ''' a monkey script, pushed to /sdcard and run. Steps = 클릭시간리스트(구분) × 50: 0.5 gives 25 steps
        ''' 20 ms apart, and 2 gives 100, halved to 50 steps 40 ms apart. Combo entries (구분 ≥ 19)
        ''' use 3 steps.
        ''' </summary>
        Public Function COM_SWIPE(ByVal 좌표 As System.Drawing.Rectangle, ByVal 구분 As Integer, Optional 구분번호 As String = "") As Boolean
            Dim i As Integer
            Dim 명령문 As String

            Dim 드레그소숫점 As Integer = 20
            ' 구분번호 is part of the file name, so callers with different numbers write different
            ' files. COM_DOUBLE_TAP and COM_TAP2 write the same DRG.TXT name.
            Dim 스크립트파일이름 As String = "SET/" & C_스크립.게임이니셜 & 구분번호 & "DRG.TXT"
            Dim 버튼터치시간 As Integer
            버튼터치시간 = 클릭시간리스트(구분) * 50


            '밀리초1000정도 1칸

            If 구분 >= 19 Then '콤보매크로
                버튼터치시간 = 3
            End If

            If 버튼터치시간 >= 50 Then
                버튼터치시간 = 버튼터치시간 \ 2
                드레그소숫점 = 40
            End If

            Dim 터치좌표 As System.Drawing.Rectangle

            ' In DispatchPointer the third argument goes 0 once at the start, 2 for each move and
            ' 1 once at the end; the fourth and fifth are x and y.
            Try
                명령문 = "# Start Of Script" & vbCrLf & "Type = user" & vbCrLf & "speed = 1.0" & vbCrLf & "start data >> " & vbCrLf
                명령문 = 명령문 & "DispatchPointer(0, 0, 0, " & 좌표.X & ", " & 좌표.Y & ", 0, 0, 0, 0, 0, 0, 0)" & vbCrLf
                명령문 = 명령문 & "UserWait(" & "20" & ")" & vbCrLf
                ' The loop is inclusive: 버튼터치시간 + 1 moves, the last exactly on the end point.
                For i = 0 To 버튼터치시간
                    터치좌표.X = 좌표.X + Int((좌표.Width - 좌표.X) / 버튼터치시간 * i) '패스
                    터치좌표.Y = 좌표.Y + Int((좌표.Height - 좌표.Y) / 버튼터치시간 * i) '패스
                    명령문 = 명령문 & "DispatchPointer(0, 0, 2, " & 터치좌표.X & ", " & 터치좌표.Y & ", 0, 0, 0, 0, 0, 0, 0)" & vbCrLf
                    명령문 = 명령문 & "UserWait(" & 드레그소숫점 & ")" & vbCrLf
                Next i

                명령문 = 명령문 & "DispatchPointer(0, 0, 2, " & 터치좌표.X & ", " & 터치좌표.Y & ", 0, 0, 0, 0, 0, 0, 0)" & vbCrLf
                명령문 = 명령문 & "UserWait(" & "20" & ")" & vbCrLf
                ' 구분 2 to 18 hold the end point for two more 300 ms waits before release.
                If 구분 > 1 And 구분 < 19 Then '콤보매크로
                    명령문 = 명령문 & "DispatchPointer(0, 0, 2, " & 터치좌표.X & ", " & 터치좌표.Y & ", 0, 0, 0, 0, 0, 0, 0)" & vbCrLf
                    명령문 = 명령문 & "UserWait(" & "300" & ")" & vbCrLf
                    명령문 = 명령문 & "DispatchPointer(0, 0, 2, " & 터치좌표.X & ", " & 터치좌표.Y & ", 0, 0, 0, 0, 0, 0, 0)" & vbCrLf
                    명령문 = 명령문 & "UserWait(" & "300" & ")" & vbCrLf
                End If

                명령문 = 명령문 & "DispatchPointer(0, 0, 1, " & 터치좌표.X & ", " & 터치좌표.Y & ", 0, 0, 0, 0, 0, 0, 0)" & vbCrLf


                Dim sWriter As New System.IO.StreamWriter(스크립트파일이름, False)
                sWriter.Write(명령문)
                sWriter.Close()


                If COM_PUSH(스크립트파일이름, 구분번호) = False Then
                    C_기기오류 = 1
                    Return False
                End If

                If COM_MONKEY_RUN((스크립_클래스_모듈.C_스크립.게임이니셜 & 구분번호 & "DRG.TXT"), 1, 구분번호) = False Then
                    C_기기오류 = 1
                    Return False

                End If


                Return True

            Catch ex As Exception

                Return True

            End Try

        End Function

        ''' <summary>
        ''' 구분 0 and phones use `input tap`. 구분 19 on Nox or BlueStacks sends raw events; on any
        ''' other type it falls through to the monkey script. The script holds 200 ms for 구분 1,
        ''' otherwise 클릭시간리스트(구분) × 1000 ms: 0.3 gives 300 ms.
        ''' </summary>
        Public Function COM_TAP(ByVal 좌표 As System.Drawing.Rectangle, ByVal 구분 As Integer, Optional 구분번호 As String = "") As Boolean

            Try
                Dim 명령문 As String
                Dim 터치시간 As Integer
                Dim value2 As Boolean
                Dim 파일이름 As String

                '과거방식
                If 구분 = 0 Then
                    명령문 = 좌표.X & " " & 좌표.Y
                    If CMD_준비(1, ADB파일 & 구분번호, " -s " & 제어디바이스이름 & " shell input tap " & 명령문, 1, 5000) = "응답없음" Then
                        C_기기오류 = 1
                        Return False
                    Else
                        Return True
                    End If
                ElseIf 구분 = 19 Then '콤보매크로
                    If 가상에뮬_선택.기기타입 = "녹스" Then

                        Dim 기본문 As String
                        기본문 = "sendevent /dev/input/event" & ADB이벤트번호 & " "

                        명령문 = 기본문 & "1 " & 330 & " 1 ; "
                        명령문 = 명령문 & 기본문 & "3 " & 58 & " 1 ; "
                        ' When rotated, x is sent as 해상도.Y − y and y as x. With 해상도 (800, 480),
                        ' the point (100, 50) is sent as 430, 100.
                        If 회전 = 0 Then
                            명령문 = 명령문 & 기본문 & "3 " & 53 & " " & 좌표.X & " ; "
                            명령문 = 명령문 & 기본문 & "3 " & 54 & " " & 좌표.Y & " ; "

                        Else
                            명령문 = 명령문 & 기본문 & "3 " & 53 & " " & 해상도.Y - 좌표.Y & " ; "
                            명령문 = 명령문 & 기본문 & "3 " & 54 & " " & 좌표.X & " ; "

                        End If

                        명령문 = 명령문 & 기본문 & "0 2 0 ; "
                        명령문 = 명령문 & 기본문 & "0 0 0 ; "

                        명령문 = 명령문 & 기본문 & "1 " & 330 & " 0 ; "
                        명령문 = 명령문 & 기본문 & "3 " & 58 & " 0 ; "
                        명령문 = 명령문 & 기본문 & "0 2 0 ; "
                        명령문 = 명령문 & 기본문 & "0 0 0"

                        If CMD_준비(1, ADB파일 & 구분번호, " -s " & 제어디바이스이름 & " shell " & 명령문, 1, 5000) = "응답없음" Then
                            C_기기오류 = 1
                            Return False
                        Else
                            Return True
                        End If
                    ElseIf 가상에뮬_선택.기기타입 = "블루스택" Then


                        Dim 기본문 As String
                        기본문 = "sendevent /dev/input/event" & ADB이벤트번호 & " "

                        Dim 서브값 As String = "sendevent /dev/input/event0 "

                        ' Scaled so the full screen maps to 32768: with 해상도 (800, 480), (400, 240)
                        ' becomes (16384, 16384).
                        If 회전 = 0 Then
                            좌표.X = 좌표.X * (32768 / 해상도.X)
                            좌표.Y = 좌표.Y * (32768 / 해상도.Y)
                        Else
                            좌표.X = 32768 - (좌표.Y * (32768 / 해상도.Y))
                            좌표.Y = 좌표.X * (32768 / 해상도.X)

                        End If

                        명령문 = 서브값 & "4 4 0 ; "

                        명령문 = 명령문 & 서브값 & "0 0 0 ; "

                        명령문 = 명령문 & 기본문 & "3 " & 53 & " " & 좌표.X & " ; "
                        명령문 = 명령문 & 기본문 & "3 " & 54 & " " & 좌표.Y & " ; "
                        명령문 = 명령문 & 기본문 & "0 2 0 ; "
                        명령문 = 명령문 & 기본문 & "0 0 0 ; "
                        명령문 = 명령문 & 기본문 & "0 2 0 ; "
                        명령문 = 명령문 & 기본문 & "0 0 0"

                        If CMD_준비(1, ADB파일 & 구분번호, " -s " & 제어디바이스이름 & " shell " & 명령문, 1, 5000) = "응답없음" Then
                            C_기기오류 = 1
                            Return False
                        Else
                            Return True
                        End If

                    End If

                End If

                If 가상에뮬_선택.기기타입 = "스마트폰" Then
                    명령문 = 좌표.X & " " & 좌표.Y

                    If CMD_준비(1, ADB파일 & 구분번호, " -s " & 제어디바이스이름 & " shell input tap " & 명령문, 1, 5000) = "응답없음" Then
                        C_기기오류 = 1
                        Return False
                    Else
                        Return True
                    End If
                End If

                파일이름 = "SET/" & C_스크립.게임이니셜 & 구분번호 & "CLK.TXT"

                If 구분 = 1 Then
                    터치시간 = 200
                Else
                    터치시간 = 클릭시간리스트(구분) * 1000
                End If


                Try
                    명령문 = "# Start Of Script" & vbCrLf & "Type = user" & vbCrLf & "speed = 1.0" & vbCrLf & "start data >> " & vbCrLf
                    '실시간과 시간딜레이 한줄떨어짐
                    명령문 = 명령문 & "DispatchPointer(0, 0, 0, " & 좌표.X & ", " & 좌표.Y & ", 0, 0, 0, 0, 0, 0, 0)" & vbCrLf
                    명령문 = 명령문 & "UserWait(" & 터치시간 & ")" & vbCrLf
                    명령문 = 명령문 & "DispatchPointer(0, 0, 1, " & 좌표.X & ", " & 좌표.Y & ", 0, 0, 0, 0, 0, 0, 0)" & vbCrLf
                    ' The combo entry ends without the 50 ms wait after release.
                    If 구분 <> 19 Then '콤보매크로
                        '마지막 떼는거 빨리후 다음작업
                        명령문 = 명령문 & "UserWait(" & 50 & ")" & vbCrLf
                    End If

                    Dim sWriter As New System.IO.StreamWriter(파일이름, False)
                    sWriter.Write(명령문)
                    sWriter.Close()

                    If COM_PUSH(파일이름, 구분번호) = False Then
                        C_기기오류 = 1
                        Return False
                    End If
                    value2 = COM_MONKEY_RUN(스크립_클래스_모듈.C_스크립.게임이니셜 & 구분번호 & "CLK.TXT", 1, 구분번호)
                    If value2 = False Then
                        C_기기오류 = 1
                        Return False
                    Else
                        Return True
                    End If

                Catch ex As Exception

                End Try

            Catch ex As Exception

            End Try

            Return False


        End Function

        ''' <summary>
        ''' Two press/release pairs 50 ms apart. Each press is held 100 ms when 클릭시간리스트(구분) &gt;
        ''' 0.5, otherwise 70 ms.
        ''' </summary>
        Public Function COM_DOUBLE_TAP(ByVal 좌표 As System.Drawing.Rectangle, ByVal 구분 As Integer, Optional 구분번호 As String = "") As Boolean
            Dim 명령문 As String
            Dim 터치시간 As String
            Dim 스크립트파일이름 As String = "SET/" & C_스크립.게임이니셜 & 구분번호 & "DRG.TXT"

            If 스크립_클래스_모듈.클릭시간리스트(구분) > 0.5 Then
                터치시간 = "100"
            Else
                터치시간 = "70"
            End If

            Try
                명령문 = "# Start Of Script" & vbCrLf & "Type = user" & vbCrLf & "speed = 1.0" & vbCrLf & "start data >> " & vbCrLf
                명령문 = 명령문 & "DispatchPointer(0, 0, 0, " & 좌표.X & ", " & 좌표.Y & ", 0, 0, 0, 0, 0, 0, 0)" & vbCrLf
                명령문 = 명령문 & "UserWait(" & 터치시간 & ")" & vbCrLf
                명령문 = 명령문 & "DispatchPointer(0, 0, 1, " & 좌표.X & ", " & 좌표.Y & ", 0, 0, 0, 0, 0, 0, 0)" & vbCrLf
                명령문 = 명령문 & "UserWait(" & "50" & ")" & vbCrLf

                명령문 = 명령문 & "DispatchPointer(0, 0, 0, " & 좌표.X & ", " & 좌표.Y & ", 0, 0, 0, 0, 0, 0, 0)" & vbCrLf
                명령문 = 명령문 & "UserWait(" & 터치시간 & ")" & vbCrLf
                명령문 = 명령문 & "DispatchPointer(0, 0, 1, " & 좌표.X & ", " & 좌표.Y & ", 0, 0, 0, 0, 0, 0, 0)" & vbCrLf
                명령문 = 명령문 & "UserWait(" & "50" & ")" & vbCrLf

                Dim sWriter As New System.IO.StreamWriter(스크립트파일이름, False)
                sWriter.Write(명령문)
                sWriter.Close()

            Catch ex As Exception

            End Try

            Try
                If COM_PUSH(스크립트파일이름, 구분번호) = False Then
                    C_기기오류 = 1
                    Return False
                Else
                    If COM_MONKEY_RUN((스크립_클래스_모듈.C_스크립.게임이니셜 & 구분번호 & "DRG.TXT"), 1, 구분번호) = False Then
                        C_기기오류 = 1
                        Return False
                    Else
                        Return True
                    End If
                End If

            Catch ex As Exception

            End Try
            Return False

        End Function

        ''' <summary>
        ''' 구분 "1" sends KEYCODE_&lt;키&gt; and "0" types 키. Anything else looks 키 up as a node name
        ''' and types its VALUE, or the name itself when no node is found. Spaces become %s, which
        ''' `input text` reads as a space.
        ''' </summary>
        Public Function COM_KEY(ByVal 구분 As String, ByVal 키 As String, Optional 구분번호 As String = "") As Boolean
            Dim 노드찾음 As Boolean
            Dim 명령문 As String

            Try

                If 구분 = "1" Then '엔터
                    명령문 = "keyevent KEYCODE_" & 키

                ElseIf 구분 = "0" Then
                    명령문 = "text " & 키.Replace(" ", "%s")

                Else
                    Dim 노드 As 트리뷰_모듈.L_TREENode
                    노드 = 스크립_클래스_모듈.C_스크립.배열검색2노드_루틴(Trim(키), "0", 노드찾음, -99)
                    If 노드찾음 Then
                        키 = 노드.VALUE
                    End If

                    명령문 = "text " & 키.Replace(" ", "%s")

                End If


                If CMD_준비(1, ADB파일 & 구분번호, " -s " & 제어디바이스이름 & " shell input " & 명령문, 1, 5000) = "응답없음" Then
                    C_기기오류 = 1
                    Return False
                Else
                    Return True
                End If
            Catch ex As Exception

            End Try
            Return False

        End Function

        ''' <summary>
        ''' Like COM_TAP without the per-emulator branches: 구분 0 uses `input tap`, anything else a
        ''' DRG.TXT monkey script with the same hold times.
        ''' </summary>
        Public Function COM_TAP2(ByVal 좌표 As System.Drawing.Rectangle, ByVal 구분 As Integer, Optional 구분번호 As String = "") As Boolean
            Try
                Dim 명령문 As String
                Dim 터치시간 As Integer
                Dim value2 As Boolean
                Dim 파일이름 As String

                '과거방식
                If 구분 = 0 Then
                    Dim 시간시작 As Date = Now
                    명령문 = 좌표.X & " " & 좌표.Y
                    '최근 7.0이후 값이 약 1초정도소요 빠른루틴작성은 시간지연필요
                    '과거 핸드폰은 1초 이내 수행

                    Dim value As String = CMD_준비(1, ADB파일 & 구분번호, " -s " & 제어디바이스이름 & " shell input tap " & 명령문, 1, 5000)

                    Dim 지연시간 As System.TimeSpan = Now - 시간시작

                    If value = "응답없음" Then
                        C_기기오류 = 1
                        Return False
                    Else
                        Return True
                    End If
                Else
                    파일이름 = "SET/" & C_스크립.게임이니셜 & 구분번호 & "DRG.TXT"

                    If 구분 = 1 Then
                        터치시간 = 200
                    Else
                        터치시간 = 클릭시간리스트(구분) * 1000
                    End If


                    Try
                        명령문 = "# Start Of Script" & vbCrLf & "Type = user" & vbCrLf & "speed = 1.0" & vbCrLf & "start data >> " & vbCrLf
                        '실시간과 시간딜레이 한줄떨어짐
                        명령문 = 명령문 & "DispatchPointer(0, 0, 0, " & 좌표.X & ", " & 좌표.Y & ", 0, 0, 0, 0, 0, 0, 0)" & vbCrLf
                        명령문 = 명령문 & "UserWait(" & 터치시간 & ")" & vbCrLf
                        명령문 = 명령문 & "DispatchPointer(0, 0, 1, " & 좌표.X & ", " & 좌표.Y & ", 0, 0, 0, 0, 0, 0, 0)" & vbCrLf
                        '마지막 떼는거 빨리후 다음작업
                        명령문 = 명령문 & "UserWait(" & 50 & ")" & vbCrLf

                        Dim sWriter As New System.IO.StreamWriter(파일이름, False)
                        sWriter.Write(명령문)
                        sWriter.Close()

                        If COM_PUSH(파일이름, 구분번호) = False Then
                            C_기기오류 = 1
                            Return False
                        End If
                        value2 = COM_MONKEY_RUN(스크립_클래스_모듈.C_스크립.게임이니셜 & 구분번호 & "DRG.TXT", 1, 구분번호)
                        If value2 = False Then
                            C_기기오류 = 1
                            Return False
                        Else
                            Return True
                        End If

                    Catch ex As Exception

                    End Try

                End If
            Catch ex As Exception

            End Try

            Return False


        End Function

        ''' <summary>
        ''' Emulators get sendevent through Shell with wait = True and no time limit, so a hung adb
        ''' blocks here. True is returned without checking the result. BlueStacks coordinates are
        ''' multiplied by 36: (100, 50) is sent as (3600, 1800).
        ''' </summary>
        Public Function COM_CLICK(ByVal 좌표 As System.Drawing.Rectangle, Optional 구분번호 As String = "") As Boolean
            Dim 명령문 As String
            Dim 시간시작 As Date
            Dim 시간종료 As Date

            Dim 지연시간 As System.TimeSpan

            Dim 서브값 As String

            명령문 = ""
            Dim 보냄 As System.Drawing.Rectangle


            If 가상에뮬_선택.기기타입 <> "스마트폰" Then
                시간시작 = Now
                Dim 기본문 As String

                기본문 = "sendevent /dev/input/event" & ADB이벤트번호 & " "
                If 가상에뮬_선택.기기타입 = "블루스택" Then
                    좌표.X = 좌표.X * 36
                    좌표.Y = 좌표.Y * 36
                    서브값 = "sendevent /dev/input/event0 "

                    명령문 = 명령문 & 서브값 & "4 4 0 ; "
                    명령문 = 명령문 & 서브값 & "0 0 0 ; "
                    명령문 = 명령문 & 기본문 & "3 " & 53 & " " & 좌표.X & " ; "
                    명령문 = 명령문 & 기본문 & "3 " & 54 & " " & 좌표.Y & " ; "
                    명령문 = 명령문 & 기본문 & "0 2 0 ; "
                    명령문 = 명령문 & 기본문 & "0 0 0 ; "
                    명령문 = 명령문 & 기본문 & "0 2 0 ; "
                    명령문 = 명령문 & 기본문 & "0 0 0"
                Else
                    명령문 = 명령문 & 기본문 & "1 " & 330 & " 1 ; "
                    명령문 = 명령문 & 기본문 & "3 " & 57 & " 0; "
                    ' The rotated mapping is the same as in COM_TAP.
                    If 회전 = 0 Then
                        명령문 = 명령문 & 기본문 & "3 " & 53 & " " & 좌표.X & " ; "
                        명령문 = 명령문 & 기본문 & "3 " & 54 & " " & 좌표.Y & " ; "
                    Else
                        명령문 = 명령문 & 기본문 & "3 " & 53 & " " & 해상도.Y - 좌표.Y & " ; "
                        명령문 = 명령문 & 기본문 & "3 " & 54 & " " & 좌표.X & " ; "
                    End If
                    명령문 = 명령문 & 기본문 & "0 0 0 ; "
                    명령문 = 명령문 & 기본문 & "1 " & 330 & " 0 ; "
                    명령문 = 명령문 & 기본문 & "3 " & 57 & " -1; "
                    명령문 = 명령문 & 기본문 & "0 0 0 "
                End If

                Shell("""" & ADB경로 & ADB파일 & """ -s " & 제어디바이스이름 & " shell " & 명령문, AppWinStyle.Hide, True)
                시간종료 = Now

                지연시간 = 시간종료 - 시간시작

                Return True
            Else

                If 가상에뮬_선택.기기타입 = "스마트폰" Then
                    Dim 기본문 As String

                    기본문 = "sendevent /dev/input/event" & ADB이벤트번호 & " "
                    If 회전 = 0 Then
                        보냄.X = 좌표.X
                        보냄.Y = 좌표.Y
                    Else
                        보냄.X = 해상도.Y - 좌표.Y
                        보냄.Y = 좌표.X
                    End If

                    명령문 = 명령문 & 기본문 & "3 " & 47 & " 0 ; "
                    명령문 = 명령문 & 기본문 & "3 " & 57 & " 1 ; "
                    명령문 = 명령문 & 기본문 & "1 " & 330 & " 1 ; "


                    명령문 = 명령문 & 기본문 & "3 " & 53 & " " & 보냄.X & " ; "
                    명령문 = 명령문 & 기본문 & "3 " & 54 & " " & 보냄.Y & " ; "

                    명령문 = 명령문 & 기본문 & "3 " & 50 & " 9 ; "
                    명령문 = 명령문 & 기본문 & "3 " & 60 & " 0 ; "

                    명령문 = 명령문 & 기본문 & "0 0 0 ; "
                    명령문 = 명령문 & 기본문 & "3 " & 57 & " -1 ; "
                    명령문 = 명령문 & 기본문 & "1 " & 330 & " 0 ; "

                    명령문 = 명령문 & 기본문 & "0 0 0 "

                Else
                    COM_TAP(좌표, 0, "")
                    Return True


                End If

                ' Phones go through cmd /c, which also waits with no time limit.
                Shell("Cmd.exe /c """ & ADB경로 & ADB파일 & """ -s " & 제어디바이스이름 & " shell " & 명령문, vbHide, True)
                Return True
            End If

        End Function

        ''' <summary>
        ''' `screencap -p` writes a PNG to /sdcard/PS&lt;구분번호&gt;, which is then pulled to 파일명. Each
        ''' step gets one attempt, bounded at 5 s and 9 s.
        ''' </summary>
        Public Function COM_SCREEN(ByVal 구분 As Integer, ByVal 파일명 As String, Optional 구분번호 As String = "") As Boolean
            Dim ScreenPath As IO.FileStream

            If CMD_준비(1, ADB파일 & 구분번호, " -s " & 제어디바이스이름 & " shell screencap -p /sdcard/PS" & 구분번호, 0, 5000) = "응답없음" Then
                Return False
            End If

            If CMD_준비(1, ADB파일 & 구분번호, " -s " & 제어디바이스이름 & " pull /sdcard/PS" & 구분번호 & " """ & 파일명 & """", 0, 9000) = "응답없음" Then
                Return False
            End If
            ' Lets queued UI messages run before the file is opened.
            My.Application.DoEvents()

            Dim ScreenImg As System.Drawing.Image
            Try
                ScreenPath = New IO.FileStream(파일명, IO.FileMode.Open, IO.FileAccess.Read)

            Catch ex As Exception
                COM_SCREEN = False
                If ScreenPath IsNot Nothing Then ScreenPath.Close()
                MsgBox("기기연결 끊어짐")
                Exit Function

            End Try

            ScreenImg = System.Drawing.Image.FromStream(ScreenPath)
            ScreenPath.Close()

            스샷비트맵 = New Bitmap(ScreenImg, ScreenImg.Width, ScreenImg.Height)

            If 구분 = 1 Then
                If 회전 = 0 Then
                    스샷비트맵.RotateFlip(System.Drawing.RotateFlipType.RotateNoneFlipNone)
                ElseIf 회전 = 1 Then
                    스샷비트맵.RotateFlip(System.Drawing.RotateFlipType.Rotate270FlipNone)
                ElseIf 회전 = 2 Then
                    스샷비트맵.RotateFlip(System.Drawing.RotateFlipType.Rotate90FlipNone)
                End If
            ElseIf 구분 = 0 Then
                스샷비트맵.RotateFlip(System.Drawing.RotateFlipType.RotateNoneFlipNone)

            End If
            Return True



        End Function

        ''' <summary>
        ''' screencap without -p writes the raw frame that RAW2IMG reads: a 12-byte header, then 4
        ''' bytes per pixel.
        ''' </summary>
        Public Function COM_RAW(ByVal 파일명 As String, Optional 구분번호 As String = "") As Boolean
            Dim value As String

            Try
                value = CMD_준비(1, ADB파일 & 구분번호, " -s " & 제어디바이스이름 & " shell screencap /sdcard/P" & 구분번호, 1, 5000)
                If value = "응답없음" Then
                    C_기기오류 = 1
                    Return False
                End If

                value = CMD_준비(1, ADB파일 & 구분번호, " -s " & 제어디바이스이름 & " pull /sdcard/P" & 구분번호 & " " & 파일명, 1, 9000)

                If value = "응답없음" Then
                    C_기기오류 = 1
                    Return False
                End If

                Return True

            Catch ex As Exception

            End Try

            Return False

        End Function

        Public Function COM_RAW(ByVal 파일명 As String, ByVal 영역 As System.Drawing.Rectangle, Optional 구분번호 As String = "") As Boolean
            Dim value As String
            Dim 추가명령 As String = ""

            Try

                value = CMD_준비(1, ADB파일 & 구분번호, " -s " & 제어디바이스이름 & " shell screencap /sdcard/P" & 구분번호, 1, 5000)
                If value = "응답없음" Then
                    C_기기오류 = 1
                    Return False
                End If

                ' dd copies whole rows: bs is one row (width × 4 bytes), and skip and count are in
                ' rows. With 해상도.X = 800, 영역.Y = 100 and Height = 50 this gives bs=3200 skip=100
                ' count=51. For 회전 1 and 2 the stored rows are 해상도.Y wide and the region's X range
                ' picks them. For 회전 2 rows are counted from the far side: X = 100, Width = 50 on
                ' 800 gives skip=650.
                If 회전 = 0 Then
                    추가명령 = "bs=" & 해상도.X * 4 & " skip=" & 영역.Y & " count=" & 영역.Height + 1
                ElseIf 회전 = 1 Then
                    추가명령 = "bs=" & 해상도.Y * 4 & " skip=" & 영역.X & " count=" & 영역.Width + 1

                ElseIf 회전 = 2 Then
                    추가명령 = "bs=" & 해상도.Y * 4 & " skip=" & 해상도.X - (영역.X + 영역.Width) & " count=" & 영역.Width + 1
                End If
                ' The 12-byte header is not part of the row arithmetic, so the copy starts 12
                ' bytes before the wanted row. RAW2IMG adds 12 when it seeks.
                value = CMD_준비(1, ADB파일 & 구분번호, " -s " & 제어디바이스이름 & " shell dd if=/sdcard/P" & 구분번호 & " of=/sdcard/C" & 구분번호 & " " & 추가명령, 1, 5000)
                If value = "응답없음" Then
                    C_기기오류 = 1
                    Return False

                End If

                value = CMD_준비(1, ADB파일 & 구분번호, " -s " & 제어디바이스이름 & " pull /sdcard/C" & 구분번호 & " " & 파일명, 1, 9000)

                If value = "응답없음" Then
                    C_기기오류 = 1
                    Return False
                End If

                Return True

            Catch ex As Exception

            End Try

            Return False

        End Function

        ''' <summary>
        ''' Capture only: COM_RAW_PULL crops and pulls this same /sdcard/P&lt;n&gt; file, so one
        ''' capture can be cut into several regions.
        ''' </summary>
        Public Function COM_RAW_PIC(Optional 구분번호 As String = "") As Boolean

            Try

                If CMD_준비(1, ADB파일 & 구분번호, " -s " & 제어디바이스이름 & " shell screencap /sdcard/P" & 구분번호, 1, 5000) = "응답없음" Then
                    C_기기오류 = 1
                    Return False

                End If

                Return True

            Catch ex As Exception

            End Try

            Return False

        End Function

        ''' <summary>
        ''' Same row arithmetic as COM_RAW; no new capture is taken.
        ''' </summary>
        Public Function COM_RAW_PULL(ByVal 파일명 As String, ByVal 영역 As System.Drawing.Rectangle, Optional 구분번호 As String = "") As Boolean
            Dim 추가명령 As String = ""

            Try


                If 회전 = 0 Then
                    추가명령 = "bs=" & 해상도.X * 4 & " skip=" & 영역.Y & " count=" & 영역.Height + 1

                ElseIf 회전 = 1 Then
                    추가명령 = "bs=" & 해상도.Y * 4 & " skip=" & 영역.X & " count=" & 영역.Width + 1
                ElseIf 회전 = 2 Then
                    추가명령 = "bs=" & 해상도.Y * 4 & " skip=" & 해상도.X - (영역.X + 영역.Width) & " count=" & 영역.Width + 1

                End If
                If CMD_준비(1, ADB파일 & 구분번호, " -s " & 제어디바이스이름 & " shell dd if=/sdcard/P" & 구분번호 & " of=/sdcard/C" & 구분번호 & " " & 추가명령, 1, 5000) = "응답없음" Then
                    C_기기오류 = 1
                    Return False

                End If
                If CMD_준비(1, ADB파일 & 구분번호, " -s " & 제어디바이스이름 & " pull /sdcard/C" & 구분번호 & " " & 파일명, 1, 9000) = "응답없음" Then
                    C_기기오류 = 1
                    Return False
                Else
                    Return True

                End If


            Catch ex As Exception

            End Try

            Return False

        End Function

        ''' <summary>
        ''' Pushes into /sdcard/ under the same file name, which is where COM_MONKEY_RUN looks. The
        ''' local path is relative: StreamWriter resolves it against the current directory and adb
        ''' against C_실행경로, so both must be the same folder.
        ''' </summary>
        Public Function COM_PUSH(ByVal 파일명 As String, Optional 구분번호 As String = "") As Boolean
            Dim 추가명령 As String
            추가명령 = 파일명 & " /sdcard/"

            Try


                If CMD_준비(1, ADB파일 & 구분번호, " -s " & 제어디바이스이름 & " push " & 추가명령, 1, 5000) = "응답없음" Then
                    C_기기오류 = 1
                    Return False
                Else
                    Return True

                End If


            Catch ex As Exception

            End Try

            Return False

        End Function

        ''' <summary>
        ''' RAW2IMG gives Nothing or a 1×1 bitmap on failure, so a width under 20 is taken as no
        ''' image. Nothing throws on .Width and is caught below.
        ''' </summary>
        Public Function RAW2PNG(ByVal 파일명 As String) As Boolean

            Try

                If RAW2IMG(0, 파일명).Width < 20 Then
                    Return False '파일이 너무 작음
                End If
                If 회전 = 0 Then
                    비트맵.RotateFlip(System.Drawing.RotateFlipType.RotateNoneFlipNone)
                ElseIf 회전 = 1 Then
                    비트맵.RotateFlip(System.Drawing.RotateFlipType.Rotate270FlipNone)
                ElseIf 회전 = 2 Then
                    비트맵.RotateFlip(System.Drawing.RotateFlipType.Rotate90FlipNone)
                End If
                RAW2PNG = True

            Catch ex As Exception

            End Try
            Return False

        End Function

        ''' <summary>
        ''' Reads rows from the seek position. 렉트 sets the offset inside the row, and the extra 12
        ''' skips the bytes before the first row (the raw header, or the shifted start of a dd
        ''' copy). The result is cut to 원본렉트's size from the top-left of the rotated image.
        ''' </summary>
        Public Function RAW2IMG(ByVal 파일명 As String, ByVal 렉트 As System.Drawing.Rectangle, ByVal 원본렉트 As System.Drawing.Rectangle) As Image
            Dim 자를값 As System.Drawing.Point
            Dim newBit As Bitmap
            Try

                Dim info As New IO.FileStream(파일명, IO.FileMode.Open, IO.FileAccess.Read)


                If 회전 = 0 Then
                    자를값.X = 해상도.X
                    자를값.Y = 렉트.Height

                    info.Seek((렉트.X * 4) + 12, IO.SeekOrigin.Begin)

                ElseIf 회전 = 1 Then

                    자를값.X = 해상도.Y
                    자를값.Y = 렉트.Width

                    info.Seek(((해상도.Y - 렉트.Y) * 4) + 12, IO.SeekOrigin.Begin)
                ElseIf 회전 = 2 Then

                    자를값.X = 해상도.Y
                    자를값.Y = 렉트.Width


                    info.Seek((렉트.Y * 4) + 12, IO.SeekOrigin.Begin)

                End If
                ' For 회전 0, 자를값 is (해상도.X, 렉트.Height): 800 × 51 rows × 4 = 163200 bytes read.
                Dim bs((자를값.X * 자를값.Y * 4)) As Byte
                info.Read(bs, 0, 자를값.X * 자를값.Y * 4)
                info.Close()

                Dim newBmp As New Bitmap(자를값.X, 자를값.Y)

                Dim newData As System.Drawing.Imaging.BitmapData = newBmp.LockBits(New Rectangle(0, 0, 자를값.X, 자를값.Y), System.Drawing.Imaging.ImageLockMode.ReadWrite, System.Drawing.Imaging.PixelFormat.Format32bppRgb)
                Dim p As IntPtr = newData.Scan0
                Dim bitStride As Integer = newData.Stride
                Dim swap1 As Byte


                ' Format32bppRgb rows are exactly width × 4 bytes, so bitStride * x + 4 * y is
                ' column y of row x; the loop names are the other way round from the axes. Bytes 0
                ' and 2 of each pixel are exchanged, turning the device's R,G,B,A into the B,G,R
                ' order GDI+ keeps in memory.
                For y As Integer = 0 To 자를값.X - 1
                    For x As Integer = 0 To 자를값.Y - 1
                        swap1 = bs(bitStride * x + (4 * y) + 0)
                        bs(bitStride * x + (4 * y) + 0) = bs(bitStride * x + (4 * y) + 2)
                        bs(bitStride * x + (4 * y) + 2) = swap1
                    Next x
                Next y

                System.Runtime.InteropServices.Marshal.Copy(bs, 0, p, 자를값.X * 자를값.Y * 4)
                newBmp.UnlockBits(newData)




                If 회전 = 0 Then
                    newBmp.RotateFlip(System.Drawing.RotateFlipType.RotateNoneFlipNone)
                ElseIf 회전 = 1 Then
                    newBmp.RotateFlip(System.Drawing.RotateFlipType.Rotate270FlipNone)

                ElseIf 회전 = 2 Then
                    newBmp.RotateFlip(System.Drawing.RotateFlipType.Rotate90FlipNone)

                End If
                newBit = New Bitmap(원본렉트.Width, 원본렉트.Height)
                System.Drawing.Graphics.FromImage(newBit).DrawImage(newBmp.Clone, New Rectangle(0, 0, 원본렉트.Width, 원본렉트.Height), New Rectangle(0, 0, 원본렉트.Width, 원본렉트.Height), System.Drawing.GraphicsUnit.Pixel)

                Return newBit

            Catch ex As Exception

            End Try

            Return New Bitmap(1, 1)

        End Function

        ''' <summary>
        ''' Width comes from bytes 0–1 and height from bytes 4–5, low byte first, so only the low 16
        ''' bits count: bytes 20 03 give 3 × 256 + 32 = 800. Pixel data starts at byte 12.
        ''' </summary>
        Public Function RAW2IMG(ByVal 구분 As Integer, ByVal 파일명 As String) As Image

            Dim 가로세로() As Byte

            Dim info As IO.FileStream

            ReDim 가로세로(8)

            Dim 해상도() As Integer
            ReDim 해상도(2)

            Try
                info = New IO.FileStream(파일명, IO.FileMode.Open, IO.FileAccess.Read)
                info.Seek(0, IO.SeekOrigin.Begin)
                info.Read(가로세로, 0, 8)
                해상도(0) = 가로세로(1) * 256 + 가로세로(0)
                해상도(1) = 가로세로(5) * 256 + 가로세로(4)

                info.Seek(1 * 12, IO.SeekOrigin.Begin)

            Catch ex As Exception

                ' Returns Nothing when the file cannot be opened, but a 1×1 bitmap when decoding
                ' fails. Callers must handle both.
                MsgBox("기기연결 끊어짐")
                Return Nothing

            End Try

            Dim bs() As Byte
            ReDim bs(해상도(0) * 해상도(1) * 4)

            info.Read(bs, 0, 해상도(0) * 해상도(1) * 4)
            info.Close()
            Try
                Dim newBmp As New Bitmap(해상도(0), 해상도(1))
                Dim newData As System.Drawing.Imaging.BitmapData = newBmp.LockBits(New Rectangle(0, 0, 해상도(0), 해상도(1)), System.Drawing.Imaging.ImageLockMode.ReadWrite, System.Drawing.Imaging.PixelFormat.Format32bppRgb)
                Dim p As IntPtr = newData.Scan0
                Dim bitStride As Integer = newData.Stride
                Dim swap1 As Byte
                For y As Integer = 0 To 해상도(0) - 1
                    For x As Integer = 0 To 해상도(1) - 1
                        swap1 = bs(bitStride * x + (4 * y) + 0)
                        bs(bitStride * x + (4 * y) + 0) = bs(bitStride * x + (4 * y) + 2)
                        bs(bitStride * x + (4 * y) + 2) = swap1
                    Next x
                Next y

                System.Runtime.InteropServices.Marshal.Copy(bs, 0, p, 해상도(0) * 해상도(1) * 4)
                newBmp.UnlockBits(newData)

                ' 구분 1 turns the image into the wanted orientation (회전 1 → 270°, 회전 2 → 90°); 구분 0
                ' leaves it as stored.
                If 구분 = 1 Then
                    If 회전 = 0 Then
                        newBmp.RotateFlip(System.Drawing.RotateFlipType.RotateNoneFlipNone)
                    ElseIf 회전 = 1 Then
                        newBmp.RotateFlip(System.Drawing.RotateFlipType.Rotate270FlipNone)
                    ElseIf 회전 = 2 Then
                        newBmp.RotateFlip(System.Drawing.RotateFlipType.Rotate90FlipNone)
                    End If
                ElseIf 구분 = 0 Then
                    newBmp.RotateFlip(System.Drawing.RotateFlipType.RotateNoneFlipNone)

                End If

                Return newBmp

            Catch ex As Exception

            End Try

            Return New Bitmap(1, 1)

        End Function

#End Region

    End Class


End Module
