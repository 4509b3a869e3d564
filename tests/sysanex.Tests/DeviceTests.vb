''' <summary>
''' The device jobs through the program's forms and ADB_CLASS, against the adb stand-in that the
''' build lays out beside sysanex.exe (adb/adb, adb2 …). Its screen is the picture drawn here, named
''' by ADB_SCREEN: every pixel differs, so any shifted, scaled or swapped pixel shows.
''' </summary>
Public Class DeviceTests
    Private Shared ReadOnly 화면 As Bitmap = 화면_만들기()
    Private Const 시리얼 As String = "0123456789ABCDEF"

    Private Shared Function 화면_만들기() As Bitmap
        Dim 그림 As New Bitmap(1280, 720, PixelFormat.Format32bppArgb)
        Dim 값(1280 * 720 - 1) As Integer
        For i As Integer = 0 To 값.Length - 1
            값(i) = &HFF000000 Or i
        Next
        Dim 데이터 = 그림.LockBits(New Rectangle(0, 0, 1280, 720), ImageLockMode.WriteOnly, PixelFormat.Format32bppArgb)
        Marshal.Copy(값, 0, 데이터.Scan0, 값.Length)
        그림.UnlockBits(데이터)
        Dim 파일 As String = Path.Combine(Path.GetTempPath(), "sysanex_DeviceTests_screen.png")
        그림.Save(파일, ImageFormat.Png)
        Environment.SetEnvironmentVariable("ADB_SCREEN", 파일)
        Return 그림
    End Function

    <Fact>
    Public Sub 검색과_와이파이_연결은_기기를_찾고_이벤트번호와_해상도를_읽어_아이콘과_배율을_바꾸고_주소를_남긴다()
        Dim 폼 = UI.메인()
        UI.실행(Sub()
                  C_기기연결 = False
                  Dim 접속 = 접속창_열기(폼)
                  누르기(접속.기본폰연결_버튼)
                  누르기(접속.메세지_오케이_버튼)
                  기다리기(Function() Not 접속.접속용_백그라운드.IsBusy)
                  Assert.Contains(시리얼, 접속.디바이스_리스트_뷰.Rows.Cast(Of DataGridViewRow)().Select(Function(줄) CStr(줄.Cells(0).Value)))
                  와이파이_연결(접속)
                  Assert.True(C_기기연결)
                  Assert.False(접속.Visible)
                  Assert.Equal("2", 가상에뮬_선택.이벤트번호)
                  Assert.Equal(New Point(1280, 720), C_ADB.해상도)
                  Assert.Same(폼.연동아이콘.Image, 폼.IMD_기기연동.Image)
                  Assert.Equal({1.6F, 1.5F}, {C_스크립.해상도배율(0), C_스크립.해상도배율(1)})
                  Assert.Equal("127.0.0.2:5555", 레지아이피_가져오기(1))
              End Sub)
    End Sub

    <Fact>
    Public Sub 콘솔은_기기확인_기기연결과_입력한_명령의_답을_보인다()
        Dim 폼 = UI.메인()
        UI.실행(Sub()
                  연결(폼)
                  Dim 접속 = 접속창_열기(폼)
                  콘솔(접속, "기기확인")
                  Assert.Contains("ADB경로 : adb/", 접속.콘솔창_텍스트박스.Text)
                  콘솔(접속, "기기연결")
                  Assert.Contains("이벤트번호 : 2", 접속.콘솔창_텍스트박스.Text)
                  Assert.Contains("해상도 : 1280×720", 접속.콘솔창_텍스트박스.Text)
                  콘솔(접속, "shell getprop ro.build.version.release")
                  Assert.Equal("7.1.2", 접속.콘솔창_텍스트박스.Text.Trim())
                  접속.Hide()
              End Sub)
    End Sub

    <Fact>
    Public Sub 미리보기의_실시간과_고정_스크린샷은_기기_화면을_그대로_보인다()
        Dim 폼 = UI.메인()
        UI.실행(Sub()
                  연결(폼)
                  Dim 프리뷰 = 실시간_스크린샷(폼)
                  같은그림(화면, 프리뷰.미리보기_창.Image)
                  누르기(프리뷰.이미지고정스샷_버튼)
                  Assert.Equal("1", 프리뷰.이미지_외부이미지가져오기_버튼.Tag)
                  같은그림(화면, 프리뷰.미리보기_창.Image)
              End Sub)
    End Sub

    <Fact>
    Public Sub 미리보기에서_고른_점을_누르면_기기가_프로그램이_환산한_좌표에서_탭을_받는다()
        Dim 폼 = UI.메인()
        UI.실행(Sub()
                  연결(폼)
                  Dim 프리뷰 = C_스크립_프리뷰_폼
                  프리뷰.마우스클릭좌표 = New Rectangle(372, 356, 0, 0)
                  Dim 기기좌표 = C_스크립.셋_스케일좌표(프리뷰.마우스클릭좌표, 프리뷰.미리보기_기준_옵션.선택기준)
                  누르기(프리뷰.미리보기_마우스클릭_버튼)
                  Assert.Equal("input tap " & 기기좌표.X & " " & 기기좌표.Y, File.ReadAllLines(Path.Combine(C_실행경로, "adb", "input.log")).Last())
                  Assert.Equal(New Point(595, 534), 기기좌표.Location)
              End Sub)
    End Sub

    <Fact>
    Public Sub 이미지그룹의_스포이드는_고른_영역을_기기에서_잘라_그대로_담는다()
        Dim 폼 = UI.메인()
        UI.실행(Sub()
                  연결(폼)
                  Dim 프리뷰 = 실시간_스크린샷(폼)
                  프리뷰.마우스클릭좌표 = New Rectangle(60, 75, 160, 109)
                  Dim 기기영역 = C_스크립.셋_스케일렉트(프리뷰.마우스클릭좌표, 프리뷰.미리보기_기준_옵션.선택기준)
                  폼.IMD_이미지목록창.PerformClick()
                  누르기(C_스크립_이미지박스_폼.S_배열_이미지_스포이드1_버튼)
                  같은그림(화면.Clone(New Rectangle(기기영역.X, 기기영역.Y, 160, 109), 화면.PixelFormat), C_스크립_이미지박스_폼.S_배열_이미지_프리뷰_패널.Image)
                  C_스크립_이미지박스_폼.Hide()
              End Sub)
    End Sub

    <Fact>
    Public Sub 기기_목록은_오프라인인_기기를_빼고_부팅이_끝나면_다시_넣는다()
        Dim 폼 = UI.메인()
        UI.실행(Sub()
                  연결(폼)
                  C_ADB.COM_REBOOT()
                  C_ADB.COM_DEVICES()
                  Assert.Empty(C_ADB.제어디바이스리스트)
                  기다리기(Function()
                           C_ADB.COM_DEVICES()
                           Return C_ADB.제어디바이스리스트.Contains(시리얼)
                       End Function)
              End Sub)
    End Sub

    <Fact>
    Public Sub 세로로_원하면_가로_화면의_해상도를_뒤집고_안드로이드_6부터는_돌리지_않는다()
        Dim 폼 = UI.메인()
        UI.실행(Sub()
                  연결(폼)
                  Try
                      Assert.True(C_ADB.COM_RESOLUCTION(1))
                      Assert.Equal(New Point(720, 1280), C_ADB.해상도)
                      Assert.Equal(0, C_ADB.회전)
                  Finally
                      C_ADB.COM_RESOLUCTION(0)
                  End Try
                  Assert.Equal(New Point(1280, 720), C_ADB.해상도)
              End Sub)
    End Sub

    <Fact>
    Public Sub 한_번_찍은_원시_화면에서_여러_영역을_끝자리까지_정확히_잘라낸다()
        Dim 폼 = UI.메인()
        UI.실행(Sub()
                  연결(폼)
                  Assert.True(C_ADB.COM_RAW_PIC(""))
                  For Each 영역 In {New Rectangle(0, 0, 50, 40), New Rectangle(1200, 650, 80, 70)}
                      Assert.True(C_ADB.COM_RAW_PULL("SET/DeviceTests.P", 영역, ""))
                      같은그림(화면.Clone(영역, 화면.PixelFormat), C_ADB.RAW2IMG("SET/DeviceTests.P", 영역, 영역))
                  Next
              End Sub)
    End Sub

    ''' <summary>
    ''' Connects by Wi-Fi through the connection window, as a user does, unless connected; the
    ''' script then scales to the device as connecting makes it.
    ''' </summary>
    Friend Shared Sub 연결(ByVal 폼 As 기본메인_폼)
        If Not C_기기연결 Then 와이파이_연결(접속창_열기(폼))
        C_스크립_게임설정_폼.셋_게임창설정(0)
    End Sub

    Private Shared Function 접속창_열기(ByVal 폼 As 기본메인_폼) As 접속_폼
        폼.IMD_기기연동.PerformClick()
        기다리기(Function() Not C_접속_폼.접속용_백그라운드.IsBusy)
        Return C_접속_폼
    End Function

    Private Shared Sub 와이파이_연결(ByVal 접속 As 접속_폼)
        접속.와이파이주소_라벨.Text = "127.0.0.2:5555"
        누르기(접속.WIFI연결_버튼)
        누르기(접속.메세지_오케이_버튼)
        기다리기(Function() Not 접속.접속용_백그라운드.IsBusy AndAlso Not 접속.Visible)
    End Sub

    Private Shared Sub 콘솔(ByVal 접속 As 접속_폼, ByVal 명령 As String)
        If Not 접속.콘솔창_명령문_텍스트박스.Visible Then 누르기(접속.콘솔_확대축소_버튼)
        접속.콘솔창_명령문_텍스트박스.Text = 명령
        호출(접속.콘솔창_명령문_텍스트박스, "OnKeyUp", New KeyEventArgs(Keys.Enter))
        기다리기(Function() Not 접속.접속용_백그라운드.IsBusy)
    End Sub

    Friend Shared Function 실시간_스크린샷(ByVal 폼 As 기본메인_폼) As 스크립_프리뷰_폼
        폼.IMD_미리보기창.PerformClick()
        Dim 프리뷰 = C_스크립_프리뷰_폼
        누르기(프리뷰.이미지스샷_버튼)
        기다리기(Function() Not 프리뷰.미리보기용_백그라운드.IsBusy AndAlso 프리뷰.미리보기_창.Image IsNot Nothing)
        Return 프리뷰
    End Function

    Private Shared Sub 같은그림(ByVal 기대 As Bitmap, ByVal 실제 As Image)
        Assert.Equal(기대.Size, 실제.Size)
        Assert.True(화소(기대).SequenceEqual(화소(CType(실제, Bitmap))), "pixels differ")
    End Sub

    Private Shared Function 화소(ByVal 그림 As Bitmap) As IEnumerable(Of Integer)
        Dim 데이터 = 그림.LockBits(New Rectangle(Point.Empty, 그림.Size), ImageLockMode.ReadOnly, PixelFormat.Format32bppArgb)
        Dim 값(그림.Width * 그림.Height - 1) As Integer
        Marshal.Copy(데이터.Scan0, 값, 0, 값.Length)
        그림.UnlockBits(데이터)
        Return 값.Select(Function(v) v And &HFFFFFF)
    End Function
End Class
