''' <summary>
''' The tool windows' jobs through the windows as the program creates them: preview picks and the
''' droppers, the coordinate groups box, the control panel, game settings, help and log. Each test
''' starts from 파일 › 새 스크립트 on the adb stand-in's example screen.
''' </summary>
Public Class WindowTests

    <Fact>
    Public Sub 미리보기에서_끌고_화살표로_옮긴_영역은_엔터로_좌표상자_이미지상자_속성창_멀티스샷창에_간다()
        Dim 폼 = 새스크립트()
        UI.실행(Sub()
                  Dim 프리뷰 = DeviceTests.실시간_스크린샷(폼)
                  Dim 고르기 = Function() As Rectangle
                                끌기(프리뷰.미리보기_창, New Point(50, 40), New Point(90, 70))
                                Dim 끈 = 프리뷰.마우스클릭좌표
                                For Each 키값 In {Keys.Right, Keys.Right, Keys.Down}
                                    키(프리뷰, 키값)
                                Next
                                Assert.Equal(New Rectangle(끈.X + 2, 끈.Y + 1, 끈.Width, 끈.Height), 프리뷰.마우스클릭좌표)
                                Return 프리뷰.마우스클릭좌표
                            End Function
                  Dim 고른 = 고르기()
                  폼.IMD_변수목록창.PerformClick()
                  Dim 박스 = C_스크립_좌표변수박스_폼
                  박스.변수리스트_트리.SelectedNode = 박스.변수리스트_트리.Nodes(0).Nodes(0)
                  키(프리뷰, Keys.Enter)
                  Assert.Equal({고른.X, 고른.Y, 고른.Right, 고른.Bottom}, {박스.S_배열_좌표_X1_라벨, 박스.S_배열_좌표_Y1_라벨, 박스.S_배열_좌표_X2_라벨, 박스.S_배열_좌표_Y2_라벨}.Select(Function(칸) CInt(칸.Text)))
                  폼.IMD_이미지목록창.PerformClick()
                  Dim 이미지 = C_스크립_이미지박스_폼
                  이미지.이미지리스트_트리.SelectedNode = 이미지.이미지리스트_트리.Nodes(0).Nodes(1)
                  키(프리뷰, Keys.Enter)
                  Assert.Equal({고른.X, 고른.Y, 고른.Width, 고른.Height}, {이미지.S_배열_이미지_RX_라벨, 이미지.S_배열_이미지_RY_라벨, 이미지.S_배열_이미지_RW_라벨, 이미지.S_배열_이미지_RH_라벨}.Select(Function(칸) CInt(칸.Text)))
                  Assert.Equal(고른.Size, 이미지.S_배열_이미지_프리뷰_패널.Image.Size)
                  이미지.Hide()
                  호출(C_스크립_메인_폼.픽쳐박스, "OnMouseClick", New MouseEventArgs(MouseButtons.Left, 1, 1, 1, 0))
                  키(프리뷰, Keys.Enter)
                  Dim 속성 = C_스크립_속성_폼
                  Assert.Equal({고른.X, 고른.Y, 고른.Right, 고른.Bottom}, {속성.S_속성_X1_라벨, 속성.S_속성_Y1_라벨, 속성.S_속성_X2_라벨, 속성.S_속성_Y2_라벨}.Select(Function(칸) CInt(칸.Text)))
                  Dim 단계 = C_스크립.스크립트리.Nodes(0)
                  C_스크립_메인_폼.TreeView4.SelectedNode = 단계
                  C_속성_멀티스샷_폼.멀티_속성채우기(0, Rectangle.Empty, "", "", "", "")
                  누르기(C_속성_멀티스샷_폼.멀티배열_멀티_버튼)
                  고른 = 고르기()
                  키(프리뷰, Keys.Enter)
                  Assert.Equal(고른, CType(단계, C_TREENode).XYXY)
                  Assert.Equal(CStr(고른.Width), C_속성_멀티스샷_폼.멀티배열_좌표W.Text)
                  박스.Hide()
              End Sub)
    End Sub

    <Fact>
    Public Sub 스포이드는_미리보기와_미니뷰에서_고른_좌표를_좌표상자와_속성창에_넣는다()
        Dim 폼 = 새스크립트()
        UI.실행(Sub()
                  Dim 프리뷰 = DeviceTests.실시간_스크린샷(폼)
                  프리뷰.마우스클릭좌표 = New Rectangle(120, 80, 30, 20)
                  폼.IMD_변수목록창.PerformClick()
                  Dim 박스 = C_스크립_좌표변수박스_폼
                  Dim 좌표 = Function(칸 As TextBox()) 칸.Select(Function(하나) CInt(하나.Text)).ToArray()
                  누르기(박스.S_배열_좌표_스포이드2_버튼)
                  Assert.Equal({120, 80, 150, 100}, 좌표({박스.S_배열_좌표_X1_라벨, 박스.S_배열_좌표_Y1_라벨, 박스.S_배열_좌표_X2_라벨, 박스.S_배열_좌표_Y2_라벨}))
                  Dim 속성 = C_스크립_속성_폼
                  Dim 속성칸 = {속성.S_속성_X1_라벨, 속성.S_속성_Y1_라벨, 속성.S_속성_X2_라벨, 속성.S_속성_Y2_라벨}
                  누르기(속성.S_속성_좌표_스포이드2_버튼)
                  Assert.Equal({120, 80, 150, 100}, 좌표(속성칸))
                  For Each 스포이드 In {박스.S_배열_좌표_스포이드3_버튼, 속성.S_속성_좌표_스포이드1_버튼}
                      누르기(스포이드)
                      Dim 미니 = C_스크립_미니뷰_폼
                      기다리기(Function() Not 미니.미리보기용_백그라운드.IsBusy)
                      끌기(미니.미리보기_창, New Point(40, 30), New Point(40, 30))
                      Dim 점 = 미니.마우스클릭좌표
                      Assert.True(점.X > 3 AndAlso 점.Y > 3)
                      Assert.Equal({점.X, 점.Y, 점.X, 점.Y}, 좌표(If(스포이드 Is 속성.S_속성_좌표_스포이드1_버튼, 속성칸, {박스.S_배열_좌표_X1_라벨, 박스.S_배열_좌표_Y1_라벨, 박스.S_배열_좌표_X2_라벨, 박스.S_배열_좌표_Y2_라벨})))
                      미니.Visible = False
                      Assert.Equal(점, 프리뷰.마우스클릭좌표)
                  Next
                  박스.Hide()
              End Sub)
    End Sub

    <Fact>
    Public Sub 좌표그룹상자는_더하고_고치고_옮기고_지우고_복사하고_끌어놓으며_속성창_목록이_따른다()
        Dim 폼 = 새스크립트()
        UI.실행(Sub()
                  폼.IMD_변수목록창.PerformClick()
                  Dim 박스 = C_스크립_좌표변수박스_폼
                  Dim 트리 = 박스.변수리스트_트리
                  Dim 루트 = 트리.Nodes(0)
                  Dim 이름들 = Function() String.Join(",", 루트.Nodes.Cast(Of TreeNode)().Select(Function(노드) 노드.Name & If(노드.Nodes.Count > 0, "(" & String.Join(",", 노드.Nodes.Cast(Of TreeNode)().Select(Function(항목) 항목.Name)) & ")", "")))
                  트리.SelectedNode = 루트
                  박스.S_배열_좌표_추가_버튼.PerformClick()
                  박스.S_배열_좌표_이름_라벨.Text = "B"
                  박스.S_배열_좌표_X1_라벨.Text = "10"
                  박스.S_배열_좌표_Y1_라벨.Text = "20"
                  박스.S_배열_좌표_값_라벨.Text = "7"
                  박스.S_배열_좌표_적용_버튼.PerformClick()
                  박스.S_배열_좌표_자식추가_버튼.PerformClick()
                  트리.SelectedNode = 루트.Nodes(0)
                  박스.S_배열_좌표_삽입_버튼.PerformClick()
                  Assert.Equal("그룹1,일반그룹04,B(B01)", 이름들())
                  UI.대답(DialogResult.Yes)
                  박스.S_배열_좌표_삭제_버튼.PerformClick()
                  트리.SelectedNode = 루트.Nodes(1)
                  박스.S_배열_좌표_위로_버튼.PerformClick()
                  Assert.Equal("B(B01),그룹1", 이름들())
                  Assert.Contains("B", C_스크립_속성_폼.S_속성_좌표목록_콤보.Items.Cast(Of String)())
                  Dim 개수 = UI.메시지들.Count
                  트리.SelectedNode = 루트.Nodes(1)
                  박스.S_배열_좌표_이름_라벨.Text = "B"
                  박스.S_배열_좌표_적용_버튼.PerformClick()
                  Assert.Equal("중복된 이름입니다.", UI.메시지들.Last())
                  Assert.Equal("그룹1", 루트.Nodes(1).Name)
                  트리.SelectedNode = 루트.Nodes(0)
                  박스.그룹_검색_라벨.Text = ""
                  박스.그룹_검색_버튼.PerformClick()
                  Assert.Same(루트.Nodes(0), 트리.SelectedNode)
                  호출(트리, "OnPreviewKeyDown", New PreviewKeyDownEventArgs(Keys.Control Or Keys.C))
                  트리.SelectedNode = 루트.Nodes(1)
                  호출(트리, "OnPreviewKeyDown", New PreviewKeyDownEventArgs(Keys.Control Or Keys.V))
                  Assert.Equal({"10", "20", "7"}, {박스.S_배열_좌표_X1_라벨.Text, 박스.S_배열_좌표_Y1_라벨.Text, 박스.S_배열_좌표_값_라벨.Text})
                  호출(트리, "OnPreviewKeyDown", New PreviewKeyDownEventArgs(Keys.Control Or Keys.Shift Or Keys.V))
                  Assert.Equal("B(B01),그룹1,B01(B01)", 이름들())
                  루트.Nodes(2).Remove()
                  GetType(스크립_좌표변수박스_폼).GetField("드래그원본노드", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).SetValue(박스, 루트.Nodes(0).Nodes(0))
                  호출(박스.트리드래그_패널, "OnDragDrop", New DragEventArgs(Nothing, 0, 0, 0, DragDropEffects.Move, DragDropEffects.Move))
                  Assert.Equal("B,그룹1,B01", 이름들())
                  Assert.Equal(개수 + 1, UI.메시지들.Count)
                  박스.Hide()
              End Sub)
    End Sub

    <Fact>
    Public Sub 제어판은_빈칸에_위젯을_더하고_적용하면_묶은_그룹에_기본값을_쓰며_스크립트와_함께_저장되고_읽힌다()
        Dim 폼 = 새스크립트()
        UI.실행(Sub()
                  Dim 그룹 = CType(C_스크립.좌표변수.Nodes(0), L_TREENode)
                  그룹.Nodes.Add(New L_TREENode("A", "A"))
                  그룹.Nodes.Add(New L_TREENode("B", "B"))
                  폼.IMD_제어판.PerformClick()
                  Dim 판 = C_스크립_제어판_폼
                  Assert.Equal(판.MinimumSize.Width, 판.Width)
                  Dim 틀 = C_스크립.컨트롤변수(0)
                  틀.체크_컨트롤.Checked = True
                  판_추가(판, 0, "켬", 0)
                  Assert.Equal("1", 그룹.VALUE)
                  판_추가(판, 1, "고름", 1, Sub() 틀.콤보_컨트롤.SelectedItem = "B")
                  Assert.Equal({"B", "1"}, {그룹.VAL1, 그룹.VALUE})
                  틀.텍스트_컨트롤.Text = "55"
                  판_추가(판, 2, "글", 2)
                  판_추가(판, 3, "값", 3)
                  Assert.Equal("55", C_스크립.컨트롤변수(4).값_컨트롤.Text)
                  Dim 값자리 = C_스크립.컨트롤변수(4).위치크기
                  판_누르기(판, New Point(10, 3 * 23 + 10))
                  호출(판.컨트롤_패널, "OnPreviewKeyDown", New PreviewKeyDownEventArgs(Keys.Control Or Keys.X))
                  판_누르기(판, New Point(10, 2 * 23 + 10))
                  UI.대답(DialogResult.Yes)
                  호출(판.컨트롤_삭제_버튼, "OnClick", EventArgs.Empty)
                  판_누르기(판, New Point(10, 4 * 23 + 10))
                  호출(판.컨트롤_추가_버튼, "OnPreviewKeyDown", New PreviewKeyDownEventArgs(Keys.Control Or Keys.V))
                  Assert.Equal({"켬", "고름", "값"}, C_스크립.컨트롤변수.Skip(1).Select(Function(위젯) 위젯.라벨))
                  Assert.NotEqual(값자리, C_스크립.컨트롤변수(3).위치크기)
                  호출(판.밑줄_패널, "OnMouseClick", New MouseEventArgs(MouseButtons.Left, 1, 5, 21, 0))
                  Assert.Equal(1, C_스크립.컨트롤밑줄(0, 0))
                  호출(판.탭_버튼1, "OnMouseClick", New MouseEventArgs(MouseButtons.Left, 1, 1, 1, 0))
                  Assert.Equal(1, 판.컨트롤_패널.Controls.Count)
                  Dim 파일 = Path.Combine(C_실행경로, "SCRIPT", "WindowTests_panel.ST1")
                  File.Delete(파일)
                  UI.대답(파일)
                  폼.IMD_새이름저장.PerformClick()
                  C_스크립.컨트롤변수(1).기본값 = "0"
                  UI.대답(파일)
                  폼.IMD_불러오기.PerformClick()
                  Assert.Equal({"켬:0:1:그룹1", "고름:1:B:그룹1", "값:3:1:그룹1"}, C_스크립.컨트롤변수.Skip(1).Select(Function(위젯) 위젯.라벨 & ":" & 위젯.타입 & ":" & 위젯.기본값 & ":" & 위젯.연동변수))
                  Assert.True(C_스크립.컨트롤변수(1).체크_컨트롤.Checked)
                  Assert.Equal("B", C_스크립.컨트롤변수(2).콤보_컨트롤.SelectedItem)
                  Assert.Equal(1, C_스크립.컨트롤밑줄(0, 0))
                  Assert.Equal(4, 판.컨트롤_패널.Controls.Count)
                  판.Hide()
              End Sub)
    End Sub

    <Fact>
    Public Sub 게임설정은_이름과_배치를_적용하고_기기해상도로_좌표를_바꾸고_시작아이콘과_표지를_저장한다()
        Dim 폼 = 새스크립트()
        UI.실행(Sub()
                  DeviceTests.연결(폼)
                  CType(C_스크립.좌표변수.Nodes(0), L_TREENode).XYXY = New Rectangle(100, 200, 0, 0)
                  Dim 가운데 As New L_TREENode("가운데", "가운데") With {.XYXY = New Rectangle(500, 300, 500, 300), .XYDEF = 5}
                  C_스크립.좌표변수.Nodes.Add(가운데)
                  폼.IMD_게임설정창.PerformClick()
                  Dim 설정 = C_스크립_게임설정_폼
                  설정.S스크립_게임명_라벨.Text = "My Game"
                  설정.S스크립_이니셜_라벨.Text = "MG"
                  설정.S스크립_배율1_옵션.Checked = True
                  호출(설정.S스크립_기준좌표_컨트롤.기준좌표_박스9, "OnClick", EventArgs.Empty)
                  UI.대답(DialogResult.Yes, DialogResult.Yes)
                  누르기(설정.S스크립_해상도_다시찍기)
                  Assert.Equal("1280×720", 설정.S스크립_해상도_라벨.Text)
                  누르기(설정.S스크립_시작아이콘_다시찍기)
                  기다리기(Function() Not 설정.미리보기용_백그라운드.IsBusy AndAlso 설정.미리보기_박스.Image IsNot Nothing)
                  호출(설정.미리보기_박스, "OnMouseMove", New MouseEventArgs(MouseButtons.None, 0, 112, 63, 0))
                  누르기(설정.미리보기_박스)
                  Assert.Equal("640×360", 설정.S스크립_시작아이콘_라벨.Text)
                  UI.대답(Path.Combine(C_실행경로, "adb", "screen.png"))
                  누르기(설정.게임화면_이미지_패널)
                  누르기(설정.S_게임설정_적용_버튼)
                  Assert.Equal({"My_Game", "MG", "0", "9", "1280,720", "640,360"}, {C_스크립.게임명, C_스크립.게임이니셜, CStr(C_스크립.스크립비율), CStr(C_스크립.스크립기준좌표), C_스크립.스크립해상도.X & "," & C_스크립.스크립해상도.Y, C_스크립.스크립시작아이콘.X & "," & C_스크립.스크립시작아이콘.Y})
                  Assert.Equal(New Rectangle(160, 300, 0, 0), CType(C_스크립.좌표변수.Nodes(0), L_TREENode).XYXY)
                  Assert.Equal(New Rectangle(800, 450, 800, 450), 가운데.XYXY)
                  Dim 표지 = Path.Combine(C_실행경로, "SCRIPT", "WindowTests_MG_MAIN.PNG")
                  File.Delete(표지.Replace("_MAIN.PNG", ".ST1"))
                  File.Delete(표지)
                  UI.대답("WindowTests_MG.ST1")
                  폼.IMD_새이름저장.PerformClick()
                  Using 그림 As New Bitmap(표지)
                      Assert.Equal(New Size(600, 400), 그림.Size)
                  End Using
                  UI.대답(DialogResult.Yes)
                  폼.IMD_새문서.PerformClick()
                  Assert.Equal({"게임", "True"}, {설정.S스크립_게임명_라벨.Text, CStr(설정.S스크립_배율2_옵션.Checked)})
                  설정.Hide()
              End Sub)
    End Sub

    <Fact>
    Public Sub 필터창의_색상_피커는_누른_곳에_그려진_색을_담는다()
        Dim 폼 = 새스크립트()
        UI.실행(Sub()
                  Dim 그림 As New Bitmap(20, 10)
                  Using 펜 = Graphics.FromImage(그림)
                      펜.Clear(Color.Red)
                      펜.FillRectangle(Brushes.Blue, 10, 0, 10, 10)
                  End Using
                  Dim 항목 As New L_TREENode("그림", "그림") With {.IMG = 그림, .IMG2 = 그림, .XYWH = New Rectangle(0, 0, 20, 10)}
                  C_스크립.이미지변수.Nodes(0).Nodes.Add(항목)
                  폼.IMD_이미지목록창.PerformClick()
                  Dim 상자 = C_스크립_이미지박스_폼
                  상자.셋_뉴폼로드()
                  상자.이미지리스트_트리.SelectedNode = 항목
                  누르기(상자.S_배열_이미지_색상_피커)
                  Dim 박스 = C_스크립_이미지필터_폼.필터_미리보기_박스
                  Dim 화면 As New Bitmap(박스.Width, 박스.Height)
                  Using 펜 = Graphics.FromImage(화면)
                      호출(박스, "OnPaint", New PaintEventArgs(펜, New Rectangle(Point.Empty, 박스.Size)))
                  End Using
                  Dim 점 As New Point(박스.Width * 3 \ 4, 박스.Height \ 2)
                  호출(박스, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, 점.X, 점.Y, 0))
                  호출(박스, "OnMouseClick", New MouseEventArgs(MouseButtons.Left, 1, 점.X, 점.Y, 0))
                  누르기(C_스크립_이미지필터_폼.필터_도구_적용_버튼)
                  Dim 색 = 화면.GetPixel(점.X, 점.Y)
                  Assert.Equal(색.R & ":" & 색.G & ":" & 색.B, 항목.EFF_7)
                  Assert.Equal("0:0:255", 항목.EFF_7)
                  상자.Hide()
              End Sub)
    End Sub

    <Fact>
    Public Sub 도움말_버튼마다_도움말창이_그_그림을_보인다()
        Dim 폼 = 새스크립트()
        UI.실행(Sub()
                  Dim 도움말 = C_스크립_도움말_폼
                  For Each 버튼과번호 In {Tuple.Create(CType(C_스크립_좌표변수박스_폼.좌표변수박스_도움말_버튼, Control), 31), Tuple.Create(CType(C_스크립_이미지박스_폼.이미지박스_도움말_버튼, Control), 32),
                                     Tuple.Create(CType(C_스크립_제어판_폼.제어판_도움말_버튼, Control), 33), Tuple.Create(CType(C_스크립_프리뷰_폼.미리보기_도움말_버튼, Control), 34),
                                     Tuple.Create(CType(C_스크립_서브목록_폼.서브목록_도움말_버튼, Control), 35), Tuple.Create(CType(C_스크립_속성_폼.S_속성_도움말_버튼, Control), 0)}
                      도움말.Hide()
                      호출(버튼과번호.Item1, "OnClick", EventArgs.Empty)
                      Assert.True(도움말.Visible)
                      Assert.Same(CType(도움말.게임설정_패널.Controls("도움말_이미지" & 버튼과번호.Item2.ToString("00")), PictureBox).Image, 도움말.도움말_픽처박스.Image)
                  Next
                  도움말.Hide()
              End Sub)
    End Sub

    <Fact>
    Public Sub 로그창은_남긴_줄을_보이고_파일에_쓰며_지우기로_비운다()
        Dim 폼 = 새스크립트()
        UI.실행(Sub()
                  폼.IMD_로그정보.PerformClick()
                  Dim 로그 = C_스크립_로그_폼
                  로그.셋_초기화()
                  로그.셋_로그("WindowTests 한 줄")
                  Assert.StartsWith("WindowTests 한 줄", 로그.로그_텍스트박스2.Text)
                  Assert.Equal("WindowTests 한 줄", File.ReadAllLines(C_로그파일명).Last())
                  누르기(로그.로그_삭제_버튼)
                  Assert.Equal("", 로그.로그_텍스트박스2.Text)
                  로그.Hide()
              End Sub)
    End Sub

    ''' <summary>The main window with a fresh script from 파일 › 새 스크립트, unedited.</summary>
    Private Shared Function 새스크립트() As 기본메인_폼
        Dim 폼 = UI.메인()
        UI.실행(Sub()
                  DeviceTests.연결(폼)
                  C_스크립_메인_폼.스크립편집중 = False
                  UI.대답(DialogResult.Yes)
                  폼.IMD_새문서.PerformClick()
              End Sub)
        Return 폼
    End Function

    ''' <summary>Enters the picture, presses at 시작, moves to 끝 and releases there.</summary>
    Private Shared Sub 끌기(ByVal 창 As Control, ByVal 시작 As Point, ByVal 끝 As Point)
        호출(창, "OnMouseEnter", EventArgs.Empty)
        호출(창, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, 시작.X, 시작.Y, 0))
        호출(창, "OnMouseMove", New MouseEventArgs(MouseButtons.Left, 0, 끝.X, 끝.Y, 0))
        호출(창, "OnMouseUp", New MouseEventArgs(MouseButtons.Left, 1, 끝.X, 끝.Y, 0))
    End Sub

    ''' <summary>A key press as the message loop hands it to the preview's focused panel, which keeps it rather than moving the focus on.</summary>
    Private Shared Sub 키(ByVal 프리뷰 As 스크립_프리뷰_폼, ByVal 키값 As Keys)
        Dim 패널 = 프리뷰.미리보기_배경패널
        Dim 메시지 = Message.Create(패널.Handle, &H100, New IntPtr(키값), IntPtr.Zero)
        Assert.Equal(PreProcessControlState.MessageNeeded, 패널.PreProcessControlMessage(메시지))
    End Sub

    ''' <summary>Clicks a grid cell, then its add button, sets type and label and applies.</summary>
    Private Shared Sub 판_추가(ByVal 판 As 스크립_제어판_폼, ByVal 행 As Integer, ByVal 라벨 As String, ByVal 타입 As Integer, Optional ByVal 고르기 As Action = Nothing)
        판_누르기(판, New Point(10, 행 * 23 + 10))
        호출(판.컨트롤_추가_버튼, "OnClick", EventArgs.Empty)
        판.S_컨트롤_타입_콤보.SelectedIndex = 타입
        If 고르기 IsNot Nothing Then 고르기()
        판.S_컨트롤_문자_라벨.Text = 라벨
        판.S_컨트롤_적용_버튼.PerformClick()
    End Sub

    ''' <summary>Moves the panel so that the cursor is on 칸, then presses and releases there.</summary>
    Private Shared Sub 판_누르기(ByVal 판 As 스크립_제어판_폼, ByVal 칸 As Point)
        Dim 화면 = 판.컨트롤_패널.PointToScreen(칸)
        판.Location = New Point(판.Left + Cursor.Position.X - 화면.X, 판.Top + Cursor.Position.Y - 화면.Y)
        호출(판.컨트롤_패널, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 0))
        호출(판.컨트롤_패널, "OnMouseUp", New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 0))
    End Sub

End Class
