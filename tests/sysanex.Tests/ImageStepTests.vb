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

    ''' <summary>
    ''' 고정 over all images: one capture of the group's area, each image looked for at its own place
    ''' (script coordinates from the area's origin at 0, 0); 스샷 분기 takes the found image's child.
    ''' </summary>
    <Fact>
    Public Sub 고정_스샷_분기는_한_번_찍은_화면에서_그림마다_제자리를_본다()
        Dim 폼 = UI.메인()
        Dim 가 = 잡음(64, 48)
        Dim 나 = 잡음(48, 64)
        UI.실행(Sub()
                  RunnerTests.새스크립트({"가", "나", "없음"})
                  Dim 그룹 = 그림항목(C_스크립.이미지변수, "칸", 가, Rectangle.Empty)
                  그룹.XYXY = New Rectangle(0, 0, 400, 300)
                  그림항목(그룹, "가칸", 가, New Rectangle(100, 100, 64, 48))
                  그림항목(그룹, "나칸", 나, New Rectangle(300, 200, 48, 64))
                  Dim 분기 = RunnerTests.단계(RunnerTests.서브("시작서브"), "분기", "스샷", "칸", "", "스샷 분기")
                  분기.ETC1 = "32"
                  For Each 이름 In {"가", "나", "없음"}
                      RunnerTests.단계(분기, 이름 & "셈", "카운터", 이름, "", "카운트")
                  Next
                  불러오기(폼)
                  화면((가, New Point(200, 40)), (나, New Point(300, 200)))
                  C_스크립_메인_폼.스크립_테스트_버튼_루틴()
                  Assert.Equal({"", "1", ""}, {RunnerTests.값("가"), RunnerTests.값("나"), RunnerTests.값("없음")})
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

    ''' <summary>
    ''' Cells of 160×150 from (160, 150) on the device, three in a row; duplicates excluded, three to
    ''' pick, one drag left by half the grid, and the count compared with group 목표 (2) by &gt;=.
    ''' Each pick answers the dialog 확인창 at its click point and taps 세컨's image found in its area;
    ''' where the group's own 중복 image shows, the keep area is tapped instead and the pick not counted.
    ''' </summary>
    <Fact>
    Public Sub 멀티스샷은_칸마다_메인_그림을_골라_누르고_대화창_중복_세컨을_처리하고_끌어_넘기며_고른_수를_비교한다()
        Dim 폼 = UI.메인()
        Dim 가 = 잡음(40, 30)
        Dim 나 = 잡음(30, 40)
        Dim 대화 = 잡음(50, 20)
        Dim 중복 = 잡음(36, 28)
        Dim 세컨 = 잡음(44, 22)
        UI.실행(Sub()
                  RunnerTests.새스크립트({"일치", "불일치", "목표"})
                  C_스크립.배열검색2노드_루틴("목표", "0", 0).VALUE = "2"
                  Dim 메인 = 그림항목(C_스크립.이미지변수, "물건들", 가, Rectangle.Empty)
                  그림항목(메인, "가", 가, New Rectangle(0, 0, 40, 30))
                  그림항목(메인, "나", 나, New Rectangle(0, 0, 30, 40))
                  Dim 팝업 = 그림항목(C_스크립.이미지변수, "팝업", 중복, New Rectangle(600, 300, 36, 28))
                  팝업.XYXY = New Rectangle(600, 400, 700, 450)
                  그림항목(팝업, "확인창", 대화, New Rectangle(500, 40, 50, 20)).XYXY = New Rectangle(510, 50, 0, 0)
                  Dim 확인 = 그림항목(C_스크립.이미지변수, "확인", 세컨, Rectangle.Empty)
                  확인.XYXY = New Rectangle(100, 350, 300, 450)
                  그림항목(확인, "확인단추", 세컨, New Rectangle(0, 0, 44, 22)).XYXY = New Rectangle(10, 10, 0, 0)
                  Dim 멀티 = RunnerTests.단계(RunnerTests.서브("시작서브"), "고르기", "멀티스샷", "물건들", "확인", ">=", "목표")
                  멀티.XYXY = New Rectangle(100, 100, 100, 100)
                  멀티.OPT1 = "3-1-0-1"
                  멀티.OPT2 = "0-4"
                  멀티.OPT3 = "팝업"
                  멀티.ETC1 = "1"
                  멀티.ETC2 = "1-50"
                  멀티.ETC3 = "3"
                  RunnerTests.단계(멀티, "골랐음", "카운터", "일치", "", "카운트")
                  RunnerTests.단계(멀티, "모자람", "카운터", "불일치", "", "카운트")
                  불러오기(폼)
                  Dim 돌리기 = Function() As String()
                                 Dim 입력 = DeviceStepTests.입력들()
                                 Assert.Equal("DispatchPointer(0, 0, 0, 400, 225, 0, 0, 0, 0, 0, 0, 0)", 입력(입력.Length - 29))
                                 Assert.Equal("DispatchPointer(0, 0, 1, 160, 225, 0, 0, 0, 0, 0, 0, 0)", 입력.Last())
                                 Return 입력.Take(입력.Length - 29).ToArray()
                             End Function
                  화면((가, New Point(200, 200)), (가, New Point(350, 180)), (나, New Point(520, 220)), (대화, New Point(800, 60)), (세컨, New Point(300, 600)))
                  Assert.Equal({"input tap 220 215", "input tap 816 75", "input tap 316 615", "input tap 535 240", "input tap 816 75", "input tap 316 615"}, 돌리기())
                  Assert.Equal({"1", ""}, {RunnerTests.값("일치"), RunnerTests.값("불일치")})
                  화면((가, New Point(200, 200)), (나, New Point(520, 220)), (대화, New Point(800, 60)), (중복, New Point(960, 450)))
                  Assert.Equal({"input tap 220 215", "input tap 816 75", "input tap 1040 637", "input tap 535 240", "input tap 816 75", "input tap 1040 637"}, 돌리기())
                  화면()
                  Assert.Empty(돌리기())
                  Assert.Equal({"1", "2"}, {RunnerTests.값("일치"), RunnerTests.값("불일치")})
                  ' Re-captured in the 멀티스샷 panel, unsaved: 가 becomes the larger 다 and the duplicate window 겹침.
                  Dim 다 = 잡음(48, 36), 겹침 = 잡음(40, 32)
                  화면((다, New Point(320, 300)), (겹침, New Point(960, 450)))
                  Dim 프리뷰 = DeviceTests.실시간_스크린샷(폼), 판 = C_속성_멀티스샷_폼
                  C_스크립_메인_폼.TreeView4.SelectedNode = RunnerTests.서브("시작서브").Nodes("고르기")
                  누르기(판.멀티배열_메인_버튼)
                  판.멀티배열_이미지그룹_리스트.SelectedIndex = 1
                  프리뷰.마우스클릭좌표 = New Rectangle(200, 200, 48, 36)
                  누르기(판.멀티배열_그룹이미지_스포이드)
                  프리뷰.마우스클릭좌표 = New Rectangle(600, 300, 40, 32)
                  누르기(판.멀티배열_중복이미지_스포이드)
                  화면((다, New Point(200, 200)), (나, New Point(520, 220)), (대화, New Point(800, 60)), (겹침, New Point(960, 450)))
                  Assert.Equal({"input tap 224 218", "input tap 816 75", "input tap 1040 637", "input tap 535 240", "input tap 816 75", "input tap 1040 637"}, 돌리기())
              End Sub)
    End Sub
End Class
