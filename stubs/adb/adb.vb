' Stand-in for adb and the Android device behind it (no device can be had here): a console
' program that answers the commands ADB_CLASS (ADB___.vb) sends, with CRLF line ends as adb prints
' them on Windows. The device's screen is an image file: the environment variable ADB_SCREEN names
' it, else screen.png beside this program. Its /sdcard is the folder sdcard/ beside this program,
' its state (connected addresses, resumed activity, boot time) is kept in device.txt there, and
' every input it receives is appended as one line to input.log there.

Module 기기_대역
    Private ReadOnly 폴더 As String = AppDomain.CurrentDomain.BaseDirectory
    Private ReadOnly 상태파일 As String = Path.Combine(폴더, "device.txt")
    Private ReadOnly 출력 As New StringBuilder
    Private Const 시리얼 As String = "0123456789ABCDEF"
    Private Const 안드로이드버전 As String = "7.1.2"
    Private Const 홈액티비티 As String = "com.android.launcher3/.Launcher"
    ''' <summary>After reboot the device is listed offline for this long.</summary>
    Private Const 부팅초 As Integer = 3

    Function Main(ByVal 인자() As String) As Integer
        Dim 목록 As New List(Of String)(인자)
        If 목록.Count >= 2 AndAlso 목록(0) = "-s" Then 목록.RemoveRange(0, 2)
        Dim 결과 As Integer = 1
        If 목록.Count = 0 Then
            줄("adb: usage: no command")
        Else
            Try
                결과 = 명령(목록(0), 목록.Skip(1).ToList())
            Catch ex As Exception
                줄("error: " & ex.Message)
            End Try
        End If
        Console.Out.Write(출력.ToString())
        Console.Out.Flush()
        Return 결과
    End Function

    Private Sub 줄(ByVal 글 As String)
        출력.Append(글).Append(vbCrLf)
    End Sub

    Private Function 명령(ByVal 이름 As String, ByVal 인자 As List(Of String)) As Integer
        Select Case 이름
            Case "devices"
                줄("List of devices attached")
                Dim 상태 As String = If(부팅중(), "offline", "device")
                For Each 기기 In {시리얼}.Concat(연결목록())
                    줄(기기 & vbTab & 상태)
                Next
                줄("")
                Return 0
            Case "connect"
                Dim 주소 As String = 인자.FirstOrDefault()
                If 주소 Is Nothing Then 줄("adb: usage: adb connect <host>[:<port>]") : Return 1
                If Not 주소.Contains(":") Then 주소 &= ":5555"
                If 주소.Split(":"c)(1) <> 상태값("tcpip", "5555") Then 줄("failed to connect to " & 주소) : Return 1
                Dim 목록 = 연결목록()
                If 목록.Contains(주소) Then 줄("already connected to " & 주소) : Return 0
                목록.Add(주소)
                상태저장("connected", String.Join(",", 목록))
                줄("connected to " & 주소)
                Return 0
        End Select
        If 부팅중() Then 줄("error: device offline") : Return 1
        Select Case 이름
            Case "tcpip"
                상태저장("tcpip", 인자(0))
                줄("restarting in TCP mode port: " & 인자(0))
            Case "reboot"
                상태저장("boot", Now.AddSeconds(부팅초).Ticks.ToString())
            Case "push"
                If Not File.Exists(인자(0)) Then 줄("adb: error: cannot stat '" & 인자(0) & "': No such file or directory") : Return 1
                Dim 대상 As String = 인자(1)
                If 대상.EndsWith("/") Then 대상 &= Path.GetFileName(인자(0))
                File.Copy(인자(0), 기기경로(대상), True)
                줄(인자(0) & ": 1 file pushed.")
            Case "pull"
                If Not File.Exists(기기경로(인자(0))) Then 줄("adb: error: remote object '" & 인자(0) & "' does not exist") : Return 1
                File.Copy(기기경로(인자(0)), 인자(1), True)
                줄(인자(0) & ": 1 file pulled.")
            Case "shell"
                Dim 결과 As Integer = 0
                For Each 명령문 In String.Join(" ", 인자).Split(";"c)
                    If 명령문.Trim() <> "" Then 결과 = 셸(명령문)
                Next
                Return 결과
            Case Else
                줄("adb: unknown command " & 이름)
                Return 1
        End Select
        Return 0
    End Function

    ''' <summary>One device shell command; "| grep 글" after it keeps only the lines holding 글.</summary>
    Private Function 셸(ByVal 명령문 As String) As Integer
        Dim 관 = 명령문.Split("|"c)
        Dim 낱말 = 관(0).Split({" "c}, StringSplitOptions.RemoveEmptyEntries)
        Dim 앞 As Integer = 출력.Length
        Dim 결과 As Integer = 0
        Select Case 낱말(0)
            Case "getprop"
                Dim 속성 As New Dictionary(Of String, String) From {
                    {"ro.build.version.release", 안드로이드버전}, {"ro.build.version.sdk", "25"},
                    {"ro.product.model", "sysanex stand-in"}, {"ro.serialno", 시리얼}}
                If 낱말.Length > 1 Then
                    줄(If(속성.ContainsKey(낱말(1)), 속성(낱말(1)), ""))
                Else
                    For Each 쌍 In 속성
                        줄("[" & 쌍.Key & "]: [" & 쌍.Value & "]")
                    Next
                End If
            Case "getevent"
                Dim 크기 = 화면().Size
                줄("add device 1: /dev/input/event1")
                줄("  name:     ""gpio-keys""")
                줄("  events:")
                줄("    KEY (0001): 0072  0073  0074")
                줄("add device 2: /dev/input/event2")
                줄("  name:     ""touchscreen""")
                줄("  events:")
                줄("    KEY (0001): 014a")
                줄("    ABS (0003): 0030  : value 0, min 0, max 255, fuzz 0, flat 0, resolution 0")
                줄("                0035  : value 0, min 0, max " & 크기.Width - 1 & ", fuzz 0, flat 0, resolution 0")
                줄("                0036  : value 0, min 0, max " & 크기.Height - 1 & ", fuzz 0, flat 0, resolution 0")
                줄("                0039  : value 0, min 0, max 65535, fuzz 0, flat 0, resolution 0")
                줄("  input props:")
                줄("    INPUT_PROP_DIRECT")
            Case "dumpsys"
                If 낱말.Length > 1 AndAlso 낱말(1) = "window" Then
                    Dim 크기 = 화면().Size
                    Dim 초기 As String = 크기.Width & "x" & 크기.Height
                    Dim 현재 As String = 상태값("wmsize", 초기)
                    줄("WINDOW MANAGER DISPLAY CONTENTS (dumpsys window displays)")
                    줄("  Display: mDisplayId=0")
                    줄("    init=" & 초기 & " 320dpi cur=" & 현재 & " app=" & 현재)
                ElseIf 낱말.Length > 1 AndAlso 낱말(1) = "activity" Then
                    Dim 활동 As String = 상태값("activity", 홈액티비티)
                    줄("ACTIVITY MANAGER ACTIVITIES (dumpsys activity activities)")
                    줄("  Stack #0:")
                    줄("    mResumedActivity: ActivityRecord{" & Hex(활동.GetHashCode() And &HFFFFFFF) & " u0 " & 활동 & " t1}")
                End If
            Case "am"
                If 낱말(1) = "start" Then
                    Dim 활동 As String = 낱말(Array.IndexOf(낱말, "-n") + 1)
                    상태저장("activity", 활동)
                    줄("Starting: Intent { cmp=" & 활동 & " }")
                ElseIf 낱말(1) = "force-stop" AndAlso 상태값("activity", 홈액티비티).StartsWith(낱말(2) & "/") Then
                    상태저장("activity", 홈액티비티)
                End If
            Case "ps"
                줄("USER      PID   PPID  VSIZE  RSS   WCHAN            PC  NAME")
                줄("root      1     0     9224   1052  SyS_epoll_ 0000000000 S /init")
                줄("system    612   301   1642144 91244 SyS_epoll_ 0000000000 S com.android.systemui")
                Dim 활동 As String = 상태값("activity", 홈액티비티)
                If 활동 <> 홈액티비티 Then 줄("u0_a80    2114  301   1456788 80112 SyS_epoll_ 0000000000 S " & 활동.Split("/"c)(0))
                줄("u0_a20    1001  301   1501234 85320 SyS_epoll_ 0000000000 S com.android.launcher3")
            Case "input", "sendevent"
                입력기록(String.Join(" ", 낱말))
            Case "monkey"
                Dim 파일 As String = 기기경로(낱말(Array.IndexOf(낱말, "-f") + 1))
                If Not File.Exists(파일) Then 줄("** Error: Unable to open script " & 낱말(Array.IndexOf(낱말, "-f") + 1)) : Return 1
                Dim 횟수 As Integer = CInt(Val(낱말.Last()))
                Dim 사건 As Integer = 0
                For 회 As Integer = 1 To Math.Max(횟수, 1)
                    For Each 행 In File.ReadAllLines(파일)
                        If 행.Trim().StartsWith("DispatchPointer") Then 입력기록(행.Trim()) : 사건 += 1
                    Next
                Next
                줄("Events injected: " & 사건)
            Case "screencap"
                Dim 그림 = 화면()
                If 낱말(1) = "-p" Then
                    그림.Save(기기경로(낱말(2)), ImageFormat.Png)
                Else
                    File.WriteAllBytes(기기경로(낱말(1)), 원시화면(그림))
                End If
            Case "dd"
                Dim 값 = 낱말.Skip(1).Where(Function(a) a.Contains("=")).ToDictionary(Function(a) a.Split("="c)(0), Function(a) a.Split("="c)(1))
                Dim 원본 = File.ReadAllBytes(기기경로(값("if")))
                Dim 블록 As Long = If(값.ContainsKey("bs"), CLng(값("bs")), 512)
                Dim 시작 As Long = Math.Min(원본.Length, 블록 * If(값.ContainsKey("skip"), CLng(값("skip")), 0))
                Dim 길이 As Long = 원본.Length - 시작
                If 값.ContainsKey("count") Then 길이 = Math.Min(길이, 블록 * CLng(값("count")))
                Dim 사본(CInt(길이) - 1) As Byte
                Array.Copy(원본, 시작, 사본, 0, 길이)
                File.WriteAllBytes(기기경로(값("of")), 사본)
            Case "rm"
                File.Delete(기기경로(낱말.Last()))
            Case "wm"
                If 낱말.Length > 2 Then 상태저장("wmsize", 낱말(2))
            Case "ping"
                줄("ping: Needs 1 argument")
                결과 = 1
            Case Else
                줄("/system/bin/sh: " & 낱말(0) & ": not found")
                결과 = 127
        End Select
        For Each 거름 In 관.Skip(1)
            Dim 글 = 거름.Trim().Split({" "c}, 2)(1)
            Dim 줄들 = 출력.ToString(앞, 출력.Length - 앞).Split({vbCrLf}, StringSplitOptions.RemoveEmptyEntries)
            출력.Length = 앞
            For Each 행 In 줄들.Where(Function(a) a.Contains(글))
                줄(행)
            Next
        Next
        Return 결과
    End Function

    ''' <summary>The raw screencap frame: u32 width, u32 height, u32 format (1 = RGBA_8888), then RGBA rows.</summary>
    Private Function 원시화면(ByVal 그림 As Bitmap) As Byte()
        Dim 폭 As Integer = 그림.Width, 높이 As Integer = 그림.Height
        Dim 데이터 = 그림.LockBits(New Rectangle(0, 0, 폭, 높이), ImageLockMode.ReadOnly, PixelFormat.Format32bppArgb)
        Dim 화소(폭 * 높이 * 4 - 1) As Byte
        Runtime.InteropServices.Marshal.Copy(데이터.Scan0, 화소, 0, 화소.Length)
        그림.UnlockBits(데이터)
        Dim 결과(12 + 화소.Length - 1) As Byte
        BitConverter.GetBytes(CUInt(폭)).CopyTo(결과, 0)
        BitConverter.GetBytes(CUInt(높이)).CopyTo(결과, 4)
        BitConverter.GetBytes(1UI).CopyTo(결과, 8)
        For i As Integer = 0 To 화소.Length - 1 Step 4
            결과(12 + i) = 화소(i + 2)
            결과(13 + i) = 화소(i + 1)
            결과(14 + i) = 화소(i)
            결과(15 + i) = 255
        Next
        Return 결과
    End Function

    Private Function 화면() As Bitmap
        Dim 파일 As String = Environment.GetEnvironmentVariable("ADB_SCREEN")
        If String.IsNullOrEmpty(파일) Then 파일 = Path.Combine(폴더, "screen.png")
        Return New Bitmap(파일)
    End Function

    Private Function 기기경로(ByVal 경로 As String) As String
        If Not 경로.StartsWith("/sdcard/") Then Throw New IOException(경로 & ": Permission denied")
        Directory.CreateDirectory(Path.Combine(폴더, "sdcard"))
        Return Path.Combine(폴더, "sdcard", 경로.Substring(8))
    End Function

    Private Sub 입력기록(ByVal 글 As String)
        File.AppendAllText(Path.Combine(폴더, "input.log"), 글 & vbCrLf)
    End Sub

    Private Function 부팅중() As Boolean
        Return Now.Ticks < CLng(상태값("boot", "0"))
    End Function

    Private Function 연결목록() As List(Of String)
        Return 상태값("connected", "").Split({","c}, StringSplitOptions.RemoveEmptyEntries).ToList()
    End Function

    Private Function 상태들() As Dictionary(Of String, String)
        If Not File.Exists(상태파일) Then Return New Dictionary(Of String, String)
        Return File.ReadAllLines(상태파일).Where(Function(a) a.Contains("=")).ToDictionary(Function(a) a.Split("="c)(0), Function(a) a.Substring(a.IndexOf("="c) + 1))
    End Function

    Private Function 상태값(ByVal 키 As String, ByVal 기본 As String) As String
        Dim 모두 = 상태들()
        Return If(모두.ContainsKey(키), 모두(키), 기본)
    End Function

    Private Sub 상태저장(ByVal 키 As String, ByVal 값 As String)
        Dim 모두 = 상태들()
        모두(키) = 값
        File.WriteAllLines(상태파일, 모두.Select(Function(a) a.Key & "=" & a.Value))
    End Sub
End Module
