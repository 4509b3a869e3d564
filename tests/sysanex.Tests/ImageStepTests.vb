''' <summary>
''' The runner's image steps (스샷, 멀티스샷, 문자인식) on the adb stand-in, whose 1280×720 screen is drawn
''' here; the scripts are 800×480 and saved and loaded, so device coordinates are 1.6 × X and 1.5 × Y.
''' </summary>
Public Class ImageStepTests
    Implements IDisposable
    Private 이전화면 As String

    ''' <summary>Gives the stand-in its screen back and leaves the default script.</summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        If 이전화면 IsNot Nothing Then Environment.SetEnvironmentVariable("ADB_SCREEN", 이전화면)
        UI.실행(Sub() C_스크립_메인_폼.스크립트_기본값_불러오기())
    End Sub

    ''' <summary>A grey device screen with each picture drawn at its place.</summary>
    Private Sub 화면(ParamArray 그림들 As (그림 As Bitmap, 자리 As Point)())
        If 이전화면 Is Nothing Then 이전화면 = Environment.GetEnvironmentVariable("ADB_SCREEN")
        Dim 바탕 As New Bitmap(1280, 720)
        Using 펜 = Graphics.FromImage(바탕)
            펜.Clear(Color.FromArgb(90, 90, 90))
            For Each 하나 In 그림들
                펜.DrawImageUnscaled(하나.그림, 하나.자리)
            Next
        End Using
        Dim 파일 = Path.Combine(Path.GetTempPath(), "sysanex_ImageStepTests_" & 그림들.Length & ".png")
        바탕.Save(파일, ImageFormat.Png)
        Environment.SetEnvironmentVariable("ADB_SCREEN", 파일)
    End Sub

    Private Shared Function 잡음(ByVal 폭 As Integer, ByVal 높이 As Integer) As Bitmap
        Dim 그림 As New Bitmap(폭, 높이)
        Dim 난수 As New Random(5)
        For x = 0 To 폭 - 1
            For y = 0 To 높이 - 1
                그림.SetPixel(x, y, Color.FromArgb(난수.Next(256), 난수.Next(256), 난수.Next(256)))
            Next
        Next
        Return 그림
    End Function

    ''' <summary>
    ''' An image item under 부모 with picture 그림 at XYWH 영역: script coordinates, the size of the picture
    ''' (which the device shows unscaled, as the image box captures it).
    ''' </summary>
    Private Shared Function 그림항목(ByVal 부모 As TreeNode, ByVal 이름 As String, ByVal 그림 As Bitmap, ByVal 영역 As Rectangle) As L_TREENode
        Dim 항목 As New L_TREENode(이름, 이름) With {.IMG = 그림, .IMG2 = New Bitmap(그림.Width, 그림.Height), .XYWH = 영역}
        부모.Nodes.Add(항목)
        Return 항목
    End Function

    ''' <summary>Connects, saves the script built and loads it through the editor, as the job does.</summary>
    Private Shared Sub 불러오기(ByVal 폼 As 기본메인_폼)
        DeviceTests.연결(폼)
        Dim 파일 = Path.Combine(Path.GetTempPath(), "image_steps.ST1")
        Assert.True(C_스크립.스크립_저장_루틴(파일))
        C_스크립_메인_폼.스크립트_데이터_불러오기(파일)
    End Sub

    Private Shared Function 마지막입력(ByVal 줄수 As Integer) As String()
        Return File.ReadAllLines(Path.Combine(C_실행경로, "adb", "input.log")).Reverse().Take(줄수).Reverse().ToArray()
    End Function

    <Fact>
    Public Sub 스샷_비교는_그림이_있는_화면에서_일치로_없는_화면에서_불일치로_간다()
        Dim 폼 = UI.메인()
        Dim 로고 = 잡음(64, 48)
        UI.실행(Sub()
                  RunnerTests.새스크립트({"일치", "불일치"})
                  그림항목(C_스크립.이미지변수, "로고", 로고, New Rectangle(200, 100, 64, 48))
                  Dim 비교 = RunnerTests.단계(RunnerTests.서브("시작서브"), "비교", "스샷", "로고", "", "스샷 비교")
                  비교.ETC1 = "10"
                  RunnerTests.단계(비교, "맞음", "카운터", "일치", "", "카운트")
                  RunnerTests.단계(비교, "틀림", "카운터", "불일치", "", "카운트")
                  불러오기(폼)
                  화면((로고, New Point(320, 150)))
                  C_스크립_메인_폼.스크립_테스트_버튼_루틴()
                  Assert.Equal({"1", ""}, {RunnerTests.값("일치"), RunnerTests.값("불일치")})
                  화면()
                  C_스크립_메인_폼.스크립_테스트_버튼_루틴()
                  Assert.Equal({"1", "1"}, {RunnerTests.값("일치"), RunnerTests.값("불일치")})
              End Sub)
    End Sub

    <Fact>
    Public Sub 스샷_클릭은_그룹_영역에서_찾은_그림의_클릭점을_기기_좌표로_누른다()
        Dim 폼 = UI.메인()
        Dim 단추 = 잡음(64, 48)
        UI.실행(Sub()
                  RunnerTests.새스크립트({})
                  Dim 그룹 = 그림항목(C_스크립.이미지변수, "버튼", 단추, Rectangle.Empty)
                  그룹.XYXY = New Rectangle(400, 240, 500, 300)
                  그림항목(그룹, "확인", 단추, New Rectangle(0, 0, 64, 48)).XYXY = New Rectangle(10, 8, 0, 0)
                  Dim 클릭 = RunnerTests.단계(RunnerTests.서브("시작서브"), "누르기", "스샷", "버튼", "", "스샷 클릭")
                  클릭.ETC1 = "22"
                  클릭.ETC2 = Str(0)
                  불러오기(폼)
                  ' The area is (640, 360)-(800, 450) on the device, the picture at (700, 400) in it.
                  화면((단추, New Point(700, 400)))
                  C_스크립_메인_폼.스크립_테스트_버튼_루틴()
                  Assert.Equal({"input tap 716 412"}, 마지막입력(1))
              End Sub)
    End Sub

    <Fact>
    Public Sub 문자인식은_화면의_숫자를_그룹에_읽어_넣고_판단이_그_값으로_가른다()
        Dim 폼 = UI.메인()
        Dim 글줄 As New Bitmap(256, 45)
        Using 펜 = Graphics.FromImage(글줄), 글꼴 As New Font(FontFamily.GenericSansSerif, 14, FontStyle.Bold, GraphicsUnit.Pixel)
            펜.Clear(Color.FromArgb(223, 231, 239))
            펜.DrawString("Gold 2,480", 글꼴, Brushes.Black, 4, 5)
        End Using
        UI.실행(Sub()
                  RunnerTests.새스크립트({"금액", "작음", "큼"})
                  그림항목(C_스크립.이미지변수, "금액칸", 글줄, New Rectangle(100, 50, 160, 30))
                  Dim 판단 = RunnerTests.단계(RunnerTests.단계(RunnerTests.서브("시작서브"), "읽기", "문자인식", "금액칸", "금액", "숫자"), "크기", "판단", "금액", "1000", ">")
                  RunnerTests.단계(판단, "작을때", "카운터", "작음", "", "카운트")
                  RunnerTests.단계(판단, "클때", "카운터", "큼", "", "카운트")
                  불러오기(폼)
                  화면((글줄, New Point(160, 75)))
                  C_스크립_메인_폼.스크립_테스트_버튼_루틴()
                  Assert.Equal({"2480", "", "1"}, {RunnerTests.값("금액"), RunnerTests.값("작음"), RunnerTests.값("큼")})
              End Sub)
    End Sub

    <Fact>
    Public Sub 멀티스샷은_격자의_칸마다_그룹의_그림들을_찾아_정한_갯수만큼_누른다()
        Dim 폼 = UI.메인()
        Dim 물건 = 잡음(32, 24)
        UI.실행(Sub()
                  RunnerTests.새스크립트({"없음"})
                  ' The group's second image is the top-left corner of the first, at the same place.
                  Dim 그룹 = 그림항목(C_스크립.이미지변수, "물건들", 물건, Rectangle.Empty)
                  그림항목(그룹, "물건", 물건, New Rectangle(0, 0, 32, 24))
                  그림항목(그룹, "귀퉁이", 물건.Clone(New Rectangle(0, 0, 16, 12), 물건.PixelFormat), New Rectangle(0, 0, 16, 12))
                  Dim 멀티 = RunnerTests.단계(RunnerTests.서브("시작서브"), "고르기", "멀티스샷", "물건들", "_이용안함_")
                  멀티.XYXY = New Rectangle(500, 300, 200, 40)
                  멀티.OPT1 = "4-1-0-0"
                  멀티.ETC3 = "2"
                  RunnerTests.단계(멀티, "골랐음", "서브")
                  RunnerTests.단계(멀티, "못골랐음", "카운터", "없음", "", "카운트")
                  불러오기(폼)
                  ' Cells of 80×60 from (800, 450); the picture lies in the second, third and fourth.
                  화면((물건, New Point(890, 460)), (물건, New Point(975, 470)), (물건, New Point(1050, 480)))
                  C_스크립_메인_폼.스크립_테스트_버튼_루틴()
                  Assert.Equal({"input tap 906 472", "input tap 991 482"}, 마지막입력(2))
                  Assert.Equal("", RunnerTests.값("없음"))
              End Sub)
    End Sub
End Class
