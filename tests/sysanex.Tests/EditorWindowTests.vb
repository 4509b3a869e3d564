''' <summary>
''' The windows around the script editor: About, exit, drag move, browsing and the sub list, batch
''' edits, search, bookmarks and the property form with its pick and group buttons.
''' </summary>
Public Class EditorWindowTests
    Implements IDisposable
    Private Shared ReadOnly 숨김 As BindingFlags = BindingFlags.NonPublic Or BindingFlags.Instance

    ''' <summary>
    ''' The main window with the default script grown to 시작서브 › A 에이 (클릭) › B 비 (클릭) and
    ''' 진행서브 › P 부르기 (호출 시작서브) › J 가기 (이동 A).
    ''' </summary>
    Private Shared Function 준비() As 기본메인_폼
        Dim 폼 = UI.메인()
        UI.실행(Sub()
                  C_스크립_메인_폼.스크립트_기본값_불러오기()
                  Dim 트리 = C_스크립.스크립트리
                  트리.Nodes(0).Nodes.Add(New C_TREENode("A", "에이", "클릭"))
                  트리.Nodes(0).Nodes(0).Nodes.Add(New C_TREENode("B", "비", "클릭"))
                  트리.Nodes(1).Nodes.Add(New C_TREENode("P", "부르기", "호출") With {.VAL1 = "시작서브", .VAL2 = "시작서브"})
                  트리.Nodes(1).Nodes(0).Nodes.Add(New C_TREENode("J", "가기", "이동") With {.VAL1 = "에이", .VAL2 = "A"})
                  C_스크립_메인_폼.트리_렉트_계산루틴()
              End Sub)
        Return 폼
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        UI.실행(Sub() C_스크립_메인_폼.스크립트_기본값_불러오기())
    End Sub

    Private Shared Function 노드(ByVal 이름 As String) As C_TREENode
        Return C_스크립.스크립트리.Nodes.Find(이름, True)(0)
    End Function

    ''' <summary>The point on the editor's picture at (dx, dy) inside a step's box.</summary>
    Private Shared Function 점(ByVal 단계 As C_TREENode, ByVal dx As Integer, ByVal dy As Integer) As Point
        Return New Point(단계.V위치.X + dx - C_스크립_메인_폼.스크롤바_수평_컨트롤.Value, 단계.V위치.Y + dy - C_스크립_메인_폼.스크롤바_수직_컨트롤.Value)
    End Function

    ''' <summary>A mouse event raised on a control as the window system raises it.</summary>
    Private Shared Sub 마우스(ByVal 컨트롤 As Control, ByVal 이벤트 As String, ByVal 자리 As Point, Optional ByVal 횟수 As Integer = 1, Optional ByVal 휠 As Integer = 0)
        GetType(Control).GetMethod("On" & 이벤트, 숨김).Invoke(컨트롤, {New MouseEventArgs(MouseButtons.Left, 횟수, 자리.X, 자리.Y, 휠)})
    End Sub

    Private Shared Sub 누름(ByVal 컨트롤 As Control)
        GetType(Control).GetMethod("OnClick", 숨김).Invoke(컨트롤, {EventArgs.Empty})
    End Sub

    Private Shared Function 목록(ByVal 폼 As Form, ByVal 필드 As String) As String()
        Return CType(폼.GetType().GetField(필드, 숨김).GetValue(폼), List(Of C_TREENode)).Select(Function(단계) 단계.Text).ToArray()
    End Function

    <Fact>
    Public Sub 정보창은_파일메뉴에서_열리고_확인으로_닫힌다()
        Dim 폼 = UI.메인()
        UI.실행(Sub()
                  For 번 = 1 To 2
                      폼.IMD_sysanex.PerformClick()
                      Dim 정보 = Application.OpenForms.OfType(Of 스크립_카카오토정보)().Single()
                      Assert.True(정보.Visible)
                      Assert.Same(폼, 정보.Owner)
                      Assert.Equal(버전, 정보.정보_라벨.Text)
                      정보.확인_버튼.PerformClick()
                      Assert.Empty(Application.OpenForms.OfType(Of 스크립_카카오토정보)())
                  Next
              End Sub)
    End Sub

    ''' <summary>
    ''' Cancel at the save question keeps the window without the exit question; Yes saves (the
    ''' default name asks for a file) and then asks to quit, where No keeps the program for the
    ''' tests after this one.
    ''' </summary>
    <Fact>
    Public Sub 편집후_닫기는_저장을_묻고_취소는_창을_두고_예는_저장후_종료를_묻는다()
        Dim 폼 = 준비()
        Dim 파일 = Path.Combine(C_실행경로, "SCRIPT", "닫기.ST1")
        File.Delete(파일)
        UI.실행(Sub()
                  C_스크립_메인_폼.S스크립_하위추가_버튼_루틴()
                  UI.메시지들.Clear()
                  UI.대답(DialogResult.Cancel)
                  폼.IMD_닫기.PerformClick()
                  Assert.Equal({"수정된 데이터가 있습니다. 저장하시겠습니까?"}, UI.메시지들)
                  Assert.True(C_스크립_메인_폼.스크립편집중)
                  UI.대답(DialogResult.Yes, 파일, DialogResult.No)
                  폼.IMD_닫기.PerformClick()
                  Assert.Equal(C_창타이틀 & "를 종료하시겠습니까", UI.메시지들.Last())
                  Assert.True(File.Exists(파일))
                  Assert.False(C_스크립_메인_폼.스크립편집중)
                  Assert.True(폼.Visible And Not C_스크립_메인_폼.IsDisposed)
              End Sub)
    End Sub

    <Fact>
    Public Sub 끌어놓은_단계는_확인후_놓은_단계_아래로_옮겨진다()
        준비()
        UI.실행(Sub()
                  Dim 그림 = C_스크립_메인_폼.픽쳐박스
                  Dim 끌기 = Sub(출발단계 As C_TREENode, 도착단계 As C_TREENode)
                               C_스크립_메인_폼.TreeView4.SelectedNode = 출발단계
                               Dim 출발 = 점(출발단계, 20, 20), 도착 = 점(도착단계, 20, 20)
                               For Each 동작 In {("MouseDown", 출발), ("MouseMove", 도착), ("MouseClick", 도착), ("MouseUp", 도착)}
                                   마우스(그림, 동작.Item1, 동작.Item2)
                               Next
                           End Sub
                  UI.메시지들.Clear()
                  끌기(노드("A"), 노드("B"))
                  Assert.Empty(UI.메시지들)
                  Assert.Same(노드("A"), 노드("B").Parent)
                  UI.대답(DialogResult.Yes)
                  끌기(노드("B"), 노드("J"))
                  Assert.Equal({"비을(를) 가기로 이동하시겠습니까"}, UI.메시지들)
                  Assert.Same(노드("J"), 노드("B").Parent)
                  Assert.Empty(노드("A").Nodes)
              End Sub)
    End Sub

    ''' <summary>
    ''' A click on a sub's corner folds it, a drag on empty ground pans, the wheel scrolls, the size
    ''' bar and the layout box resize the boxes, and the sub list selects a sub or shows it alone.
    ''' </summary>
    <Fact>
    Public Sub 접기_끌기_휠_크기_배치와_서브목록이_보기를_바꾼다()
        Dim 폼 = 준비()
        UI.실행(Sub()
                  Dim 편집기 = C_스크립_메인_폼, 시작 = 노드("시작서브"), 진행 = 노드("진행서브")
                  Dim 접기 = 점(시작, 시작.V위치.Width - 5, 5)
                  For Each 이벤트 In {"MouseDown", "MouseClick", "MouseUp"}
                      마우스(편집기.픽쳐박스, 이벤트, 접기)
                  Next
                  Assert.Equal(1, 시작.HIDDDEN)
                  Assert.Equal(0, 노드("A").V위치.Width)

                  편집기.스크롤바_수평_컨트롤.Value = 0
                  편집기.스크롤바_수직_컨트롤.Value = 0
                  For Each 동작 In {("MouseDown", New Point(600, 400)), ("MouseMove", New Point(590, 400)), ("MouseMove", New Point(490, 330)), ("MouseUp", New Point(490, 330))}
                      마우스(편집기.픽쳐박스, 동작.Item1, 동작.Item2)
                  Next
                  마우스(편집기, "MouseWheel", Point.Empty, 0, -120)
                  Assert.Equal({100, 100}, {편집기.스크롤바_수평_컨트롤.Value, 편집기.스크롤바_수직_컨트롤.Value})

                  Dim 폭 = Function(값 As Integer, 병렬 As Boolean)
                             폼.스크립트폭_조절바.Value = 값
                             GetType(TrackBar).GetMethod("OnScroll", 숨김).Invoke(폼.스크립트폭_조절바, {EventArgs.Empty})
                             폼.스크립트폭_조절타입.Checked = 병렬
                             마우스(폼.스크립트폭_조절타입, "MouseClick", Point.Empty)
                             Return 시작.V위치.Width
                         End Function
                  Assert.Equal({50, 66, 90}, {폭(50, False), 폭(50, True), 폭(90, False)})

                  폼.IMD_서브목록창.PerformClick()
                  Dim 서브목록 = C_스크립_서브목록_폼
                  Assert.True(서브목록.Visible)
                  마우스(서브목록.픽쳐박스, "MouseDoubleClick", New Point(20, 40), 2)
                  Assert.Same(진행, 편집기.TreeView4.SelectedNode)
                  누름(서브목록.뷰타입_버튼)
                  마우스(서브목록.픽쳐박스, "MouseDoubleClick", New Point(20, 10), 2)
                  Assert.Same(시작, 편집기.TreeView4.SelectedNode)
                  Assert.Equal({0, 1}, {시작.HIDDDEN, 진행.HIDDDEN})
                  누름(서브목록.뷰타입_버튼)
                  서브목록.Hide()
              End Sub)
    End Sub

    <Fact>
    Public Sub 일괄_주석_로그_마우스_딜레이는_하위단계까지_바꾸고_속성창에_보인다()
        Dim 폼 = 준비()
        UI.실행(Sub()
                  C_스크립_메인_폼.TreeView4.SelectedNode = 노드("A")
                  폼.IMD_주석_전체체크.PerformClick()
                  폼.IMD_로그_전체체크.PerformClick()
                  폼.IMD_마우스_전체길게.PerformClick()
                  폼.IMD_딜레이값.SelectedItem = "1.5"
                  폼.IMD_딜레이적용.PerformClick()
                  Dim 비 = 노드("B")
                  Assert.Equal({"1", "1", "1", "1.5"}, {비.REMARK, 비.LOG, 비.ETC1, CStr(비.DELAY)})
                  Dim 속성 = C_스크립_속성_폼
                  Assert.True(속성.S_속성_주석체크.Checked And 속성.S_속성_로그_라벨.Checked)
                  Assert.Equal(1, 속성.S_속성_클릭방식_콤보.SelectedIndex)
                  Assert.Equal(1.5D, 속성.S_속성_딜레이_라벨.Value)
              End Sub)
    End Sub

    <Fact>
    Public Sub 위_검색칸과_검색창의_칸은_찾은_단계를_늘어놓는다()
        Dim 폼 = 준비()
        UI.실행(Sub()
                  Dim 검색 = C_스크립_검색_폼
                  폼.스크립트_검색_라벨.Text = "기"
                  폼.스크립트_검색_버튼.PerformClick()
                  Assert.True(검색.Visible)
                  Assert.Equal({"부르기", "가기"}, 목록(검색, "검색리스트"))
                  검색.찾기_라벨.Text = "비"
                  검색.찾기_버튼.PerformClick()
                  Assert.Equal({"비"}, 목록(검색, "검색리스트"))
                  마우스(검색.픽쳐박스, "MouseDoubleClick", New Point(20, 10), 2)
                  Assert.Same(노드("B"), C_스크립_메인_폼.TreeView4.SelectedNode)
                  검색.Hide()
              End Sub)
    End Sub

    <Fact>
    Public Sub 책갈피_버튼은_켜고_끄며_책갈피창이_따른다()
        Dim 폼 = 준비()
        UI.실행(Sub()
                  Dim 책갈피 = C_스크립_책갈피_폼
                  C_스크립_메인_폼.TreeView4.SelectedNode = 노드("B")
                  C_스크립_메인_폼.ICD_책갈피_버튼.PerformClick()
                  폼.IMD_책갈피.PerformClick()
                  Assert.True(책갈피.Visible)
                  Assert.Equal({"비"}, 목록(책갈피, "책갈피리스트"))
                  C_스크립_메인_폼.ICD_책갈피_버튼.PerformClick()
                  Assert.Empty(목록(책갈피, "책갈피리스트"))
                  책갈피.Hide()
              End Sub)
    End Sub

    ''' <summary>
    ''' Each type shows its own panel; Apply stores the fields; a sub name with a space and a
    ''' leading digit is mended and carried to the call; a taken name is refused by the check button
    ''' and by Apply; a step's new text is carried to the jump that names it.
    ''' </summary>
    <Fact>
    Public Sub 속성창은_타입별_칸을_보이고_적용은_저장하며_이름을_고치고_막고_옮긴다()
        준비()
        UI.실행(Sub()
                  Dim 속성 = C_스크립_속성_폼, 편집기 = C_스크립_메인_폼
                  편집기.TreeView4.SelectedNode = 노드("B")
                  Dim 칸들 = {속성.S_속성_좌표_패널, 속성.S_속성_구분1_패널, 속성.S_속성_뽑기_패널, 속성.S_속성_다중_패널}
                  Dim 타입들 = {20, 8, 4, 1}
                  For i = 0 To 3
                      속성.S_속성_타입_콤보.SelectedItem = 타입리스트(타입들(i))
                      Assert.Equal({3 - i}, Enumerable.Range(0, 4).Where(Function(j) 칸들(j).Visible))
                  Next
                  속성.S_속성_내용1_콤보.SelectedItem = "그룹1"
                  속성.S_속성_X1_라벨.Text = "12"
                  속성.S_속성_딜레이_라벨.Value = 2
                  속성.S스크립트_적용_버튼.PerformClick()
                  Dim 비 = 노드("B")
                  Assert.Equal({"클릭", "그룹1", "12", "2"}, {비.TYPE, 비.VAL1, CStr(비.XYXY.X), CStr(비.DELAY)})

                  편집기.TreeView4.SelectedNode = 노드("시작서브")
                  속성.S_속성_이름_라벨.Text = "1 시작"
                  속성.S스크립트_적용_버튼.PerformClick()
                  Assert.Equal({"_1_시작", "_1_시작", "_1_시작"}, {노드("_1_시작").Text, 노드("P").VAL1, 노드("P").VAL2})

                  속성.S_속성_이름_라벨.Text = "진행서브"
                  UI.메시지들.Clear()
                  누름(속성.S_스크립트이름_중복확인_버튼)
                  속성.S스크립트_적용_버튼.PerformClick()
                  Assert.Equal({"중복된 이름입니다.", "중복된 이름입니다."}, UI.메시지들)
                  Assert.Equal("_1_시작", 편집기.TreeView4.SelectedNode.Name)

                  편집기.TreeView4.SelectedNode = 노드("A")
                  속성.S_속성_이름_라벨.Text = "새 에이"
                  속성.S스크립트_적용_버튼.PerformClick()
                  Assert.Equal({"새 에이", "A"}, {노드("J").VAL1, 노드("J").VAL2})
              End Sub)
    End Sub

    <Fact>
    Public Sub 이동_대상은_트리에서_눌러_고르고_선이_그려진다()
        준비()
        UI.실행(Sub()
                  Dim 속성 = C_스크립_속성_폼, 편집기 = C_스크립_메인_폼, 에이 = 노드("A"), 비 = 노드("B")
                  편집기.TreeView4.SelectedNode = 비
                  속성.S_속성_타입_콤보.SelectedItem = 타입리스트(8)
                  누름(속성.S_속성_스크립트_스포이드_버튼)
                  마우스(편집기.픽쳐박스, "MouseClick", 점(에이, 에이.V위치.Width - 5, 5))
                  Assert.Equal({"에이", "A"}, {속성.S_속성_내용1_콤보.Text, CStr(속성.S_속성_내용1_콤보.Tag)})
                  Assert.Equal(New Rectangle(에이.V위치.X, 에이.V위치.Y, 비.V위치.X, 비.V위치.Y), 편집기.가상라인)
                  속성.S스크립트_적용_버튼.PerformClick()
                  비 = 노드("B")
                  Assert.Equal({"이동", "A"}, {비.TYPE, 비.VAL2})
                  Assert.Equal(New Rectangle(비.V위치.X, 비.V위치.Y, 에이.V위치.X, 에이.V위치.Y), 비.MOVELINE)
              End Sub)
    End Sub

    <Fact>
    Public Sub 단계의_그룹버튼은_좌표상자에서_그_그룹을_고른다()
        준비()
        UI.실행(Sub()
                  Dim 속성 = C_스크립_속성_폼
                  C_스크립_메인_폼.TreeView4.SelectedNode = 노드("B")
                  속성.S_속성_내용1_콤보.SelectedItem = "그룹1"
                  누름(속성.그룹_검색_버튼1)
                  Assert.Equal("그룹1", C_스크립_좌표변수박스_폼.변수리스트_트리.SelectedNode.Name)
              End Sub)
    End Sub

    <Fact>
    Public Sub 같은_이름의_서브가_있으면_저장을_거절한다()
        Dim 폼 = 준비()
        Dim 파일 = Path.Combine(C_실행경로, "SCRIPT", "중복.ST1")
        File.Delete(파일)
        UI.실행(Sub()
                  UI.대답(파일)
                  폼.IMD_새이름저장.PerformClick()
                  File.Delete(파일)
                  C_스크립.스크립트리.Nodes.Add(New C_TREENode("진행서브", "또진행"))
                  C_스크립_메인_폼.스크립편집중 = True
                  UI.메시지들.Clear()
                  UI.대답(파일)
                  폼.IMD_새이름저장.PerformClick()
                  Assert.Equal({"진행서브 - 중복된 서브명"}, UI.메시지들)
                  Assert.False(File.Exists(파일))
                  폼.IMD_저장하기.PerformClick()
                  Assert.Equal(2, UI.메시지들.Count)
                  Assert.True(C_스크립_메인_폼.스크립편집중)
              End Sub)
    End Sub
End Class
