Module 기본모듈
    Public 버전 As String = "sysanex 매니저 V1.71"
    Public 매니저버전 As String = "1.71"
    Public C_선택셋팅파일명 As String = "기본설정"
    Public C_실행경로 As String = My.Application.Info.DirectoryPath
    ''' <summary>
    ''' This name forms the registry key path, so changing it loses saved values.
    ''' </summary>
    Public C_창이름 As String = "GA"  '창이름으로 정할것.. 실행파일제외
    Public C_창타이틀 As String = "게임 for sysanex 매니저"
    Public C_창두께 As Integer = SystemInformation.FrameBorderSize.Width
    Public C_창캡션 As Integer = SystemInformation.CaptionHeight
    Public C_접속_폼 As New 접속_폼
    Public C_스크립_메인_폼 As New 스크립_메인_폼
    ''' <summary>
    ''' This is a second instance of the main script form, separate from C_스크립_메인_폼.
    ''' </summary>
    Public C_스크립_외부_폼 As New 스크립_메인_폼
    Public C_스크립_속성_폼 As New 스크립_속성_폼
    Public C_스크립_프리뷰_폼 As New 스크립_프리뷰_폼
    Public C_스크립_미니뷰_폼 As New 스크립_미니뷰_폼
    Public C_스크립_좌표변수박스_폼 As New 스크립_좌표변수박스_폼
    Public C_스크립_이미지박스_폼 As New 스크립_이미지박스_폼
    Public C_스크립_제어판_폼 As New 스크립_제어판_폼
    Public C_스크립_실행_폼 As New 스크립_실행_폼
    Public C_스크립_게임설정_폼 As New 스크립_게임설정_폼
    Public C_스크립_클립보드_폼 As New 스크립_클립보드_폼
    Public C_스크립_도움말_폼 As New 스크립_도움말_폼
    Public C_스크립_이미지필터_폼 As New 스크립_이미지필터_폼
    Public C_스크립_서브목록_폼 As New 스크립_서브목록_폼
    Public C_스크립_로그_폼 As New 스크립_로그_폼
    Public C_스크립_책갈피_폼 As New 스크립_책갈피_폼
    Public C_스크립_검색_폼 As New 스크립_검색_폼
    Public C_속성_멀티스샷_폼 As New 속성_멀티스샷_폼
    Public C_ADB As New ADB_모듈.ADB_CLASS
    Public C_ADB2 As New ADB_모듈.ADB_CLASS("2")

    Public C_스크립_외부좌표변수박스_폼 As New 스크립_좌표변수박스_폼
    Public C_스크립_외부이미지박스_폼 As New 스크립_이미지박스_폼

    Public C_시작시간 As Date = Now
    Public C_시간경과 As TimeSpan
    Public C_기기연결 As Boolean
    Public 가상라인노드 As New 트리뷰_모듈.C_TREENode

    Private 레지키 As Microsoft.Win32.RegistryKey

    Private Sleep As Action(Of Integer) = AddressOf Threading.Thread.Sleep

    Sub Delay2_밀리초(ByVal Num As Single)
        Dim day1 As Date = Now
        Dim wait_sec As Integer
        ' Assigning the Single to an Integer rounds it to the nearest whole millisecond, ties
        ' going to even, so 10.5 waits 10 ms.
        wait_sec = Num
        ' Each pass sleeps 20 ms and then pumps the message queue, so the UI stays responsive, but
        ' other event handlers can run during the wait and the wait can overshoot by about one
        ' pass.
        Do While (DateTime.Now - day1).TotalMilliseconds <= wait_sec
            Sleep(20)
            My.Application.DoEvents()
        Loop
    End Sub

    Sub 레지아이피_저장(ByVal 구분 As Integer, ByVal 아이피 As String)
        Try
            ' 1 stores the device address, and any other value stores the settings text under the
            ' "_SET" key.
            If 구분 = 1 Then
                레지키 = My.Computer.Registry.CurrentUser.OpenSubKey("Software\Kakaoto\" & C_창이름 & "_IP", True)
                If 레지키 Is Nothing Then
                    레지키 =
                    My.Computer.Registry.CurrentUser.CreateSubKey(
                     "Software\Kakaoto\" & C_창이름 & "_IP", Microsoft.Win32.RegistryKeyPermissionCheck.ReadWriteSubTree)
                End If
                레지키.SetValue(C_창이름 & "_lP", 아이피)
            Else
                레지키 = My.Computer.Registry.CurrentUser.OpenSubKey("Software\Kakaoto\" & C_창이름 & "_SET", True)
                If 레지키 Is Nothing Then
                    레지키 =
                    My.Computer.Registry.CurrentUser.CreateSubKey(
                     "Software\Kakaoto\" & C_창이름 & "_SET", Microsoft.Win32.RegistryKeyPermissionCheck.ReadWriteSubTree)
                End If
                레지키.SetValue(C_창이름 & "_SET", 아이피)
            End If
        Catch ex As Exception

        Finally
            If 레지키 IsNot Nothing Then 레지키.Close()
        End Try
    End Sub

    Function 레지아이피_가져오기(ByVal 구분 As Integer) As String
        ' A missing key makes GetValue throw, which returns "" for the address and "0" for
        ' settings. A present key without the value returns Nothing instead.
        If 구분 = 1 Then
            Try
                레지키 = My.Computer.Registry.CurrentUser.OpenSubKey("Software\Kakaoto\" & C_창이름 & "_IP", True)
                Return 레지키.GetValue(C_창이름 & "_lP")
            Catch ex As Exception
                Return ""
            Finally
                If 레지키 IsNot Nothing Then 레지키.Close()
            End Try
        Else
            Try
                레지키 = My.Computer.Registry.CurrentUser.OpenSubKey("Software\Kakaoto\" & C_창이름 & "_SET", True)
                Return 레지키.GetValue(C_창이름 & "_SET")
            Catch ex As Exception
                Return "0"
            Finally
                If 레지키 IsNot Nothing Then 레지키.Close()
            End Try
        End If
    End Function

End Module
