''' <summary>
''' The runner's device steps through the editor's 시작 on the adb stand-in, checked by the inputs
''' that the stand-in logs (adb/input.log) and the state it keeps. The device is 1280×720 and the
''' script 800×480, so script points scale by 1.6 and 1.5.
''' </summary>
Public Class DeviceStepTests
    Implements IDisposable

    Private ReadOnly 폼 As 기본메인_폼 = UI.메인()

    Public Sub New()
        UI.실행(Sub() DeviceTests.연결(폼))
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        UI.실행(Sub() C_스크립_메인_폼.스크립트_기본값_불러오기())
    End Sub

    Private Shared Function 단계(ByVal 부모 As TreeNode, ByVal 타입 As String, Optional ByVal 값1 As String = "", Optional ByVal 값2 As String = "", Optional ByVal 구분 As String = "", Optional ByVal 상수 As String = "0") As C_TREENode
        Dim 노드 As New C_TREENode("단계" & C_스크립.스크립트리.GetNodeCount(True), 타입, 타입) With {.VAL1 = 값1, .VAL2 = 값2, .EXT1 = 구분, .EXT2 = 상수, .ETC1 = " 0", .REMARK = "0", .LOG = "0"}
        부모.Nodes.Add(노드)
        Return 노드
    End Function

    Private Shared Function 시작서브() As C_TREENode
        C_스크립_메인_폼.스크립트_기본값_불러오기()
        C_스크립_게임설정_폼.셋_게임창설정(0)
        Return C_스크립.스크립트리.Nodes("시작서브")
    End Function

    Private Shared Function 그룹(ByVal 이름 As String, ByVal 값 As String, ParamArray 점들 As Point()) As L_TREENode
        Dim 노드 As New L_TREENode(이름, 이름) With {.VALUE = 값}
        C_스크립.좌표변수.Nodes.Add(노드)
        For Each 점 In 점들
            노드.Nodes.Add(New L_TREENode(이름 & 점.X, 이름 & 점.X) With {.XYXY = New Rectangle(점, Size.Empty)})
        Next
        Return 노드
    End Function

    ''' <summary>Runs 시작 and returns the inputs that the device received meanwhile.</summary>
    Friend Shared Function 입력들() As String()
        Dim 파일 = Path.Combine(C_실행경로, "adb", "input.log")
        Dim 앞 = If(File.Exists(파일), File.ReadAllLines(파일).Length, 0)
        My.MyProject.Forms.기본메인_폼.ICD_테스트_시작_버튼.PerformClick()
        Assert.Equal(0, C_스크립_실행_폼.C_작동중)
        Return If(File.Exists(파일), File.ReadAllLines(파일).Skip(앞).ToArray(), {})
    End Function

    Private Shared Function 누름(ByVal 동작 As Integer, ByVal x As Integer, ByVal y As Integer) As String
        Return "DispatchPointer(0, 0, " & 동작 & ", " & x & ", " & y & ", 0, 0, 0, 0, 0, 0, 0)"
    End Function

    <Fact>
    Public Sub 저장하고_불러온_스크립트의_클릭_더블클릭_글자_키는_기기_좌표로_차례대로_들어간다()
        UI.실행(Sub()
                  Dim 노드 = 단계(시작서브(), "클릭", "버튼", "", "0")
                  C_스크립.좌표변수.Nodes.Add(New L_TREENode("버튼", "버튼") With {.XYXY = New Rectangle(372, 356, 0, 0)})
                  노드 = 단계(노드, "더블클릭", "_지정_")
                  노드.XYXY = New Rectangle(100, 200, 0, 0)
                  노드.XYDEF = 5
                  단계(단계(노드, "키입력", "", "hello world", "", "0"), "키입력", "", "ENTER", "", "1")
                  Dim 파일 = Path.Combine(Path.GetTempPath(), "device_steps.ST1")
                  Assert.True(C_스크립.스크립_저장_루틴(파일))
                  C_스크립_메인_폼.스크립트_데이터_불러오기(파일)

                  Assert.Equal({"input tap 595 534", 누름(0, 160, 300), 누름(1, 160, 300), 누름(0, 160, 300), 누름(1, 160, 300),
                                "input text hello%sworld", "input keyevent KEYCODE_ENTER"}, 입력들())
              End Sub)
    End Sub

    <Fact>
    Public Sub 그룹_클릭은_조건과_항목번호대로_항목들을_누르고_반복한다()
        UI.실행(Sub()
                  Dim 노드 = 시작서브()
                  그룹("목록", "0", New Point(10, 10), New Point(20, 20), New Point(30, 30))
                  그룹("번호", "1")
                  For Each 조건 In {"4", "1", "2", "3"}
                      노드 = 단계(노드, "클릭", "목록", "번호", 조건)
                      If 조건 = "2" Then 노드.REPT = "2"
                  Next
                  Assert.Equal({"input tap 32 30", "input tap 48 45", "input tap 32 30", "input tap 32 30", "input tap 16 15", "input tap 32 30"}, 입력들())
              End Sub)
    End Sub

    <Fact>
    Public Sub 드래그는_기기_좌표의_시작점에서_끝점까지_민다()
        UI.실행(Sub()
                  단계(시작서브(), "드래그", "_지정_").XYXY = New Rectangle(100, 100, 300, 200)
                  Dim 입력 = 입력들()
                  Assert.Equal(누름(0, 160, 150), 입력.First())
                  Assert.Equal(누름(1, 480, 300), 입력.Last())
                  Assert.Equal(29, 입력.Length)
                  Assert.True(입력.Skip(1).Take(27).All(Function(줄) 줄.StartsWith("DispatchPointer(0, 0, 2, ")))
              End Sub)
    End Sub

    <Fact>
    Public Sub 명령문은_그룹의_adb_명령으로_앱을_띄우고_앱_종료로_닫는다()
        UI.실행(Sub()
                  Dim 명령문 = 단계(시작서브(), "명령문", "명령", "", "내부ADB", "1")
                  그룹("명령", "shell am start -n com.sysanex.game/.Main")
                  입력들()
                  Assert.Contains("mResumedActivity: ActivityRecord{", C_ADB.COM_DEVICES_CONSOL("shell dumpsys activity"))
                  Assert.Contains(" com.sysanex.game/.Main ", C_ADB.COM_DEVICES_CONSOL("shell dumpsys activity"))
                  명령문.VAL1 = "com.sysanex.game"
                  명령문.EXT1 = "앱 종료"
                  명령문.EXT2 = "0"
                  입력들()
                  Assert.DoesNotContain("com.sysanex.game", C_ADB.COM_DEVICES_CONSOL("shell dumpsys activity"))
                  ' [실행앱] is the app that was in front at 시작.
                  C_ADB.COM_DEVICES_CONSOL("shell am start -n com.sysanex.game/.Main")
                  명령문.VAL1 = "[실행앱]"
                  입력들()
                  Assert.DoesNotContain("com.sysanex.game", C_ADB.COM_DEVICES_CONSOL("shell dumpsys activity"))
              End Sub)
    End Sub

    <Fact>
    Public Sub 스크린캡처는_기기_화면을_SCREEN_폴더에_PNG로_남긴다()
        UI.실행(Sub()
                  단계(시작서브(), "스크린캡처", "", "", "일반")
                  입력들()
                  Assert.StartsWith(C_실행경로 & "\SCREEN\", C_로그스샷명)
                  ' A name that Windows can hold: no ':' from the time of day.
                  Assert.DoesNotContain(":", C_로그스샷명.Substring(C_로그스샷명.LastIndexOf("\")))
                  Using 그림 = Image.FromStream(New MemoryStream(File.ReadAllBytes(C_로그스샷명)))
                      Assert.Equal(ImageFormat.Png, 그림.RawFormat)
                      Assert.Equal(New Size(C_ADB.해상도), 그림.Size)
                  End Using
                  File.Delete(C_로그스샷명)
              End Sub)
    End Sub

    <Fact>
    Public Sub 기기가_없으면_시작은_돌지_않고_접속창을_연다()
        UI.실행(Sub()
                  C_기기연결 = False
                  Try
                      단계(시작서브(), "클릭", "_지정_")
                      Assert.Empty(입력들())
                      Assert.True(C_접속_폼.Visible)
                      Assert.Contains("연결된 디바이스가 없습니다.", UI.메시지들)
                      ' Shown again with another owner, Mono leaves the window unmapped.
                      C_접속_폼.Hide()
                      폼.IMD_미리보기창.PerformClick()
                      누르기(C_스크립_프리뷰_폼.이미지스샷_버튼)
                      Assert.True(C_접속_폼.Visible)
                      Assert.Same(폼, C_접속_폼.Owner)
                  Finally
                      C_기기연결 = True
                      C_접속_폼.Hide()
                  End Try
              End Sub)
    End Sub

    ''' <summary>
    ''' A 전투 of 4 s with skill sub 1 (a tap at 160,150) while timer 4 (1 s) calls a sub that taps at
    ''' 480,150 and timer 1 (0.5 s) one that taps at 640,150: the skill goes on after each timer 4
    ''' sub, timer 1 waits until the battle has ended, and the panel's 값표시 draws the count.
    ''' </summary>
    <Fact>
    Public Sub 전투는_타이머4_서브_뒤에도_스킬을_쓰고_타이머1은_전투가_끝나야_부르며_값표시는_값을_그린다()
        UI.실행(Sub()
                  Dim 노드 = 시작서브()
                  For Each 서브 In {("스킬1", "스킬서브", 100), ("타이머4서브", "일반서브", 300), ("타이머1서브", "일반서브", 400)}
                      Dim 새서브 As New C_TREENode(서브.Item1, 서브.Item1, "서브", 서브.Item2)
                      C_스크립.스크립트리.Nodes.Add(새서브)
                      단계(새서브, "클릭", "_지정_").XYXY = New Rectangle(서브.Item3, 100, 0, 0)
                  Next
                  그룹("스킬번호", "1")
                  그룹("횟수", "")
                  노드 = 단계(단계(노드, "셋타임", "타이머4서브", "1", "타이머4"), "셋타임", "타이머1서브", "0.5", "타이머1")
                  단계(단계(노드, "전투", "스킬번호", "4"), "카운터", "횟수", "", "카운트")
                  Dim 값표시 As New 옵션_컨트롤 With {.타입 = 3, .연동변수 = "횟수"}
                  C_스크립.컨트롤변수.Add(값표시)
                  Dim 입력 = 입력들().ToList()
                  Dim 스킬 = Enumerable.Range(0, 입력.Count).Where(Function(i) 입력(i) = 누름(0, 160, 150)).ToList()
                  Assert.True(스킬.Count >= 4, 스킬.Count.ToString)
                  Assert.InRange(입력.IndexOf("input tap 480 150"), 0, 스킬.Last())
                  Assert.InRange(입력.IndexOf("input tap 640 150"), 스킬.Last(), 입력.Count)
                  Assert.Equal("1", 값표시.값_컨트롤.Text)
                  Dim 그림 As New Bitmap(값표시.값_컨트롤.Width, 값표시.값_컨트롤.Height)
                  Using 펜 = Graphics.FromImage(그림)
                      호출(값표시.값_컨트롤, "OnPaint", New PaintEventArgs(펜, 값표시.값_컨트롤.ClientRectangle))
                  End Using
                  Assert.Contains(Enumerable.Range(0, 그림.Width * 그림.Height).Select(Function(i) 그림.GetPixel(i Mod 그림.Width, i \ 그림.Width)), Function(색) 색.A > 0)
              End Sub)
    End Sub
End Class
