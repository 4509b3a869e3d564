''' <summary>
''' The runner (스크립_실행_폼) through the editor's 시작 / 한단계 / 멈춤 routines and the main window's
''' pause label, on scripts built here in C_스크립 as the property form's Apply stores steps.
''' </summary>
Public Class RunnerTests
    Implements IDisposable

    ''' <summary>시작 runs only with a device connected.</summary>
    Public Sub New()
        Dim 폼 = UI.메인()
        UI.실행(Sub() DeviceTests.연결(폼))
    End Sub

    ''' <summary>Each test leaves the default script in the editor, as the program starts.</summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        UI.실행(Sub() C_스크립_메인_폼.스크립트_기본값_불러오기())
    End Sub

    Friend Shared Function 단계(ByVal 부모 As TreeNode, ByVal 이름 As String, ByVal 타입 As String, Optional ByVal 값1 As String = "", Optional ByVal 값2 As String = "", Optional ByVal 구분 As String = "", Optional ByVal 상수 As String = "0") As C_TREENode
        Dim 노드 As New C_TREENode(이름, 이름, 타입) With {.VAL1 = 값1, .VAL2 = 값2, .EXT1 = 구분, .EXT2 = 상수, .REMARK = "0", .LOG = "0"}
        부모.Nodes.Add(노드)
        Return 노드
    End Function

    Friend Shared Function 서브(ByVal 이름 As String) As C_TREENode
        Return C_스크립.스크립트리.Nodes(이름)
    End Function

    Friend Shared Function 값(ByVal 이름 As String) As String
        Return C_스크립.배열검색2노드_루틴(이름, "0", 0).VALUE
    End Function

    ''' <summary>A new script in the editor with the groups named, and a 함수서브 for each name in 함수들.</summary>
    Friend Shared Sub 새스크립트(ByVal 그룹들 As String(), ParamArray 함수들 As String())
        C_스크립_메인_폼.스크립트_기본값_불러오기()
        For Each 이름 In 그룹들
            C_스크립.좌표변수.Nodes.Add(New L_TREENode(이름, 이름))
        Next
        For Each 이름 In 함수들
            C_스크립.스크립트리.Nodes.Add(New C_TREENode(이름, 이름, "서브", "함수서브"))
        Next
    End Sub

    ''' <summary>
    ''' 시작서브 sets 값 to 10; 진행서브 repeats 3 times: 호출 함수1 (값 + 1, 리턴값 2) → second child
    ''' 판단 값 &gt; 5 → second child 카운터 횟수 → 이동 back to 반복; then 문자연산 끝.
    ''' </summary>
    Private Shared Sub 작업스크립트()
        새스크립트({"값", "횟수", "끝"}, "함수1")
        단계(서브("시작서브"), "초기값", "연산", "10", "값").LOG = "1"
        Dim 반복 = 단계(서브("진행서브"), "세번", "반복", "", "3")
        Dim 호출 = 단계(반복, "부르기", "호출", "함수1", "함수1")
        단계(호출, "리턴1", "연산", "-1", "값")
        Dim 판단 = 단계(호출, "크기", "판단", "값", "5", ">")
        단계(판단, "작음", "연산", "-2", "값")
        Dim 카운터 = 단계(판단, "세기", "카운터", "횟수", "", "카운트")
        카운터.LOG = "1"
        단계(카운터, "되돌기", "이동", "세번", "세번")
        단계(반복, "마침", "문자연산", """끝""", "끝").LOG = "1"
        단계(단계(서브("함수1"), "더하기", "연산", "값+1", "값"), "돌려주기", "리턴값", "2")
    End Sub

    <Fact>
    Public Sub 시작은_저장하고_불러온_스크립트를_끝까지_돌려_값과_로그를_남기고_멈춘_상태로_돌아온다()
        Dim 폼 = UI.메인()
        UI.실행(Sub()
                  작업스크립트()
                  Dim 파일 = Path.Combine(Path.GetTempPath(), "runner_job.ST1")
                  Assert.True(C_스크립.스크립_저장_루틴(파일))
                  C_스크립_메인_폼.스크립트_데이터_불러오기(파일)

                  폼.ICD_테스트_시작_버튼.PerformClick()

                  Assert.Equal("13", 값("값"))
                  Assert.Equal("3", 값("횟수"))
                  Assert.Equal("끝", 값("끝"))
                  Dim 로그 = C_스크립_로그_폼.로그_텍스트박스2.Text
                  Assert.Contains("초기값 [연산] 값 = 10", 로그)
                  Assert.Contains("세기 [카운터] 횟수 = 3", 로그)
                  Assert.Contains("마침 [문자연산] 끝 = 끝", 로그)
                  Assert.Contains("세기 [카운터] 횟수 = 3", File.ReadAllText(C_로그파일명))
                  Assert.Equal(0, C_스크립_실행_폼.C_작동중)
                  Assert.True(폼.ICD_테스트_시작_버튼.Visible)
                  Assert.False(폼.ICD_테스트_종료_버튼.Visible)
                  Assert.False(폼.ICD_테스트_일시정지_버튼.Enabled)
              End Sub)
    End Sub

    <Fact>
    Public Sub 한단계는_선택한_단계만_돌리고_다음_단계를_선택한다()
        Dim 폼 = UI.메인()
        UI.실행(Sub()
                  작업스크립트()
                  Dim 걸음 As New List(Of String)
                  For i = 1 To 9
                      C_스크립_메인_폼.스크립_테스트1회_버튼_루틴()
                      걸음.Add(C_스크립_메인_폼.TreeView4.SelectedNode.Name & "," & 값("값"))
                      Assert.Equal(0, C_스크립_실행_폼.C_작동중)
                  Next
                  Assert.Equal({"시작서브,", "초기값,", "진행서브,10", "세번,10", "부르기,10", "함수1,10", "더하기,10", "돌려주기,11", "크기,11"}, 걸음)
                  Assert.Equal("", 폼.ICD_테스트_1회시작_버튼.Text)
              End Sub)
    End Sub

    <Fact>
    Public Sub 판단은_방식마다_비교한_결과로_가지를_고른다()
        UI.메인()
        UI.실행(Sub()
                  새스크립트({"값", "기준", "가지"})
                  Dim 판단 = 단계(서브("시작서브"), "판단", "판단", "값")
                  For 가지 = 0 To 2
                      단계(판단, "가지" & 가지, "연산", 가지.ToString, "가지")
                  Next
                  C_스크립.배열검색2노드_루틴("기준", "0", 0).VALUE = "5"
                  For Each 경우 In {("스크립트 분기", "3", "", 2), ("스크립트 분기", "0", "", 0), ("대소 비교", "5", "5", 0), ("대소 비교", "7", "5", 1),
                                    ("대소 비교", "3", "5", 2), ("=", "5", "5", 1), ("=", "a", "b", 0), (">", "10", "9", 1), (">=", "5", "5", 1),
                                    ("<", "5", "5", 0), ("<=", "6", "5", 0), ("<>", "가", "나", 1), ("범위 분기", "15", "10,20", 1),
                                    ("범위 분기", "25", "10,20", 2), ("<", "4", "기준", 1)}
                      C_스크립.배열검색2노드_루틴("값", "0", 0).VALUE = 경우.Item2
                      판단.EXT1 = 경우.Item1
                      판단.VAL2 = 경우.Item3
                      판단.EXT2 = IIf(경우.Item3 = "기준", "1", "0")
                      C_스크립_메인_폼.스크립_테스트_버튼_루틴()
                      Assert.True(경우.Item4.ToString = 값("가지"), 경우.ToString & " → " & 값("가지"))
                  Next
              End Sub)
    End Sub

    <Fact>
    Public Sub 반복은_정한_횟수만큼_돌고_주석_단계는_건너뛴다()
        UI.메인()
        UI.실행(Sub()
                  새스크립트({"횟수", "건너뜀", "끝"})
                  Dim 반복 = 단계(서브("진행서브"), "반복", "반복", "", "횟수값", "", "1")
                  C_스크립.좌표변수.Nodes.Add(New L_TREENode("횟수값", "횟수값") With {.VALUE = "4"})
                  Dim 주석 = 단계(단계(반복, "세기", "카운터", "횟수", "", "카운트"), "주석", "카운터", "건너뜀", "", "카운트")
                  주석.REMARK = "1"
                  단계(주석, "되돌기", "이동", "반복", "반복")
                  단계(반복, "마침", "카운터", "끝", "", "카운트")
                  C_스크립_메인_폼.스크립_테스트_버튼_루틴()
                  Assert.Equal("4", 값("횟수"))
                  Assert.Equal("", 값("건너뜀"))
                  Assert.Equal("1", 값("끝"))
              End Sub)
    End Sub

    <Fact>
    Public Sub 호출은_리턴값의_가지로_돌아오고_마이너스1은_그_줄을_끝낸다()
        UI.메인()
        UI.실행(Sub()
                  새스크립트({"B횟수", "C결과", "A후"}, "함수A", "함수B", "함수C")
                  단계(단계(서브("함수A"), "A", "연산", "1", "A후"), "A끝", "리턴값", "-1")
                  단계(서브("함수B"), "B", "카운터", "B횟수", "", "카운트")
                  단계(단계(서브("함수C"), "C부르기B", "호출", "함수B", "함수B"), "C끝", "리턴값", "3")
                  Dim 호출C = 단계(단계(서브("시작서브"), "B부르기", "호출", "함수B", "함수B"), "C부르기", "호출", "함수C", "함수C")
                  단계(호출C, "가지1", "연산", "1", "C결과")
                  단계(호출C, "가지2", "연산", "2", "C결과")
                  단계(단계(호출C, "가지3", "연산", "3", "C결과"), "A부르기", "호출", "함수A", "함수A")
                  단계(C_스크립.트리노드2_노드루틴("A부르기"), "A다음", "연산", "2", "A후")
                  C_스크립_메인_폼.스크립_테스트_버튼_루틴()
                  Assert.Equal("2", 값("B횟수"))
                  Assert.Equal("3", 값("C결과"))
                  Assert.Equal("3", 호출C.RETVALUE)
                  Assert.Equal("1", 값("A후"))
              End Sub)
    End Sub

    <Fact>
    Public Sub 값_단계는_계산기로_그룹을_채우고_타이머는_때가_되면_서브를_부른다()
        UI.메인()
        UI.실행(Sub()
                  새스크립트({"값", "문자", "좌표", "수식", "타이머횟수", "끝"}, "함수1")
                  C_스크립.배열검색2노드_루틴("값", "0", 0).VALUE = "7"
                  Dim 노드 = 단계(서브("시작서브"), "문자", "문자연산", """가"" & 값", "문자")
                  노드 = 단계(노드, "좌표", "좌표연산", "{1,2,3,4}+{10,10,0,0}", "좌표")
                  노드 = 단계(노드, "수식", "연산", "값^1+2.0+값%0", "수식")
                  노드 = 단계(노드, "복사", "그룹복사", "값", "[클립그룹0]")
                  노드 = 단계(노드, "타이머", "셋타임", "함수1", "0.1", "타이머1")
                  노드 = 단계(노드, "기다림", "서브")
                  노드.DELAY = 0.3
                  단계(노드, "끝", "카운터", "끝", "", "카운트")
                  단계(서브("함수1"), "세기", "카운터", "타이머횟수", "", "카운트")
                  C_스크립_메인_폼.스크립_테스트_버튼_루틴()
                  Assert.Equal("가7", 값("문자"))
                  Assert.Equal(New Rectangle(11, 12, 3, 4), C_스크립.배열검색2노드_루틴("좌표", "0", 0).XYXY)
                  Assert.Equal("7", 값("[클립그룹0]"))
                  Assert.Equal("16", 값("수식"))
                  Assert.Equal("1", 값("타이머횟수"))
                  Assert.Equal("1", 값("끝"))
              End Sub)
    End Sub

    ''' <summary>Runs 작업 on the UI thread after 밀리초, while the runner waits.</summary>
    Private Shared Sub 나중에(ByVal 밀리초 As Integer, ByVal 작업 As Action)
        Dim 타이머 As New Timer With {.Interval = 밀리초}
        AddHandler 타이머.Tick, Sub()
                                  타이머.Stop()
                                  작업()
                              End Sub
        타이머.Start()
    End Sub

    <Fact>
    Public Sub 멈춤은_DELAY_중에도_곧바로_멈추고_일시정지는_그_자리에서_기다렸다_이어간다()
        Dim 폼 = UI.메인()
        UI.실행(Sub()
                  새스크립트({"A", "B"})
                  Dim 노드 = 단계(서브("시작서브"), "A", "카운터", "A", "", "카운트")
                  노드.DELAY = 0.3
                  단계(노드, "B", "카운터", "B", "", "카운트")
                  Dim 멈춘동안 As String = Nothing
                  나중에(100, Sub() 폼.오토일시정지_루틴())
                  나중에(800, Sub()
                                멈춘동안 = 값("B") & C_스크립_실행_폼.C_일시정지
                                폼.오토일시정지_루틴()
                            End Sub)
                  Dim 시계 = Stopwatch.StartNew()
                  C_스크립_메인_폼.스크립_테스트_버튼_루틴()
                  Assert.Equal("1", 멈춘동안)
                  Assert.Equal("1", 값("B"))
                  Assert.True(시계.ElapsedMilliseconds >= 900, 시계.ElapsedMilliseconds.ToString)

                  노드.DELAY = 30
                  나중에(300, Sub() 폼.IMD_테스트_종료.PerformClick())
                  시계.Restart()
                  C_스크립_메인_폼.스크립_테스트_버튼_루틴()
                  Assert.True(시계.ElapsedMilliseconds < 5000, 시계.ElapsedMilliseconds.ToString)
                  Assert.Equal("1", 값("B"))
                  Assert.Equal("2", 값("A"))
                  Assert.Equal(0, C_스크립_실행_폼.C_작동중)
                  Assert.True(폼.ICD_테스트_시작_버튼.Visible)

                  ' From the menu the run starts after the click; F4 comes as the waits hand on a key.
                  나중에(300, Sub() GetType(Control).GetMethod("WndProc", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(C_스크립_메인_폼.포커스, {Message.Create(C_스크립_메인_폼.포커스.Handle, &H100, New IntPtr(Keys.F4), IntPtr.Zero)}))
                  시계.Restart()
                  폼.IMD_테스트_시작.PerformClick()
                  UI.기다리기(Function() 값("A") = "3" AndAlso C_스크립_실행_폼.C_작동중 = 0)
                  Assert.True(시계.ElapsedMilliseconds < 5000, 시계.ElapsedMilliseconds.ToString)
                  Assert.Equal("1", 값("B"))
              End Sub)
    End Sub
End Class
