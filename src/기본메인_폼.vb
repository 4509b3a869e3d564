Imports System

Public Class 기본메인_폼
    Private 창좌 As Integer = 10
    Private 창상 As Integer = 46
    Private 창폭 As Integer = 440
    Private 창높이 As Integer = 260
    Private 메인폼위치(4) As Rectangle
    Public ADB명령문 As String

    Private Declare Sub Sleep Lib "kernel32" (ByVal dwMilliseconds As Integer)

    Private Sub 오토몬스터_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        ' Yes saves and goes on to the exit prompt only if the save succeeded, No drops the edits,
        ' and Cancel stops the close before the exit prompt appears.
        If C_스크립_메인_폼.스크립편집중 = True Then

            Dim Msgidx As MsgBoxResult = MsgBox("수정된 데이터가 있습니다. 저장하시겠습니까?", MsgBoxStyle.YesNoCancel)
            If Msgidx = MsgBoxResult.Yes Then
                C_스크립_메인_폼.S스크립_저장하기_버튼_루틴()
                If C_스크립_메인_폼.스크립편집중 = True Then
                    e.Cancel = True
                    Exit Sub
                End If
            ElseIf Msgidx = MsgBoxResult.Cancel Then
                e.Cancel = True
                Exit Sub
            End If

        End If


        If MsgBox(C_창타이틀 & "를 종료하시겠습니까", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then

            ' Undocking runs while the run window still holds a docking handle and before any form
            ' below is disposed.
            If C_스크립_실행_폼.도킹핸들 <> IntPtr.Zero Then C_스크립_실행_폼.셋_도킹(0)

            C_접속_폼.Dispose()
            C_스크립_메인_폼.Dispose()
            C_스크립_외부_폼.Dispose()
            C_스크립_제어판_폼.Dispose()
            C_스크립_도움말_폼.Dispose()
            C_스크립_서브목록_폼.Dispose()
            C_속성_멀티스샷_폼.Dispose()
            C_스크립_외부이미지박스_폼.Dispose()
            C_스크립_외부좌표변수박스_폼.Dispose()
            C_스크립_로그_폼.Dispose()
            C_스크립_검색_폼.Dispose()
            C_스크립_미니뷰_폼.Dispose()
            C_스크립_책갈피_폼.Dispose()
            C_스크립_클립보드_폼.Dispose()
            C_스크립_게임설정_폼.Dispose()
            C_스크립_좌표변수박스_폼.Dispose()
            C_스크립_이미지필터_폼.Dispose()
            C_스크립_이미지박스_폼.Dispose()
            C_스크립_프리뷰_폼.Dispose()
            C_스크립_속성_폼.Dispose()
            C_스크립_실행_폼.Dispose()
            ' The main form is disposed last, after all the tool windows it owns.
            Me.Dispose()

        End If
        ' Closing is always cancelled here. On Yes the window ends by disposing itself and every
        ' tool window instead of by the normal close path, and on No it simply stays open.
        e.Cancel = True
    End Sub

    Private Sub 브라우저1_DocumentCompleted(ByVal sender As System.Object, ByVal e As System.Windows.Forms.WebBrowserDocumentCompletedEventArgs) Handles 브라우저1.DocumentCompleted
    End Sub

    Private Sub 브라우저2_DocumentCompleted(ByVal sender As System.Object, ByVal e As System.Windows.Forms.WebBrowserDocumentCompletedEventArgs) Handles 브라우저2.DocumentCompleted

    End Sub

    ''' <summary>
    ''' The version file is read as text. Its first line is a version number and its second line is
    ''' a message for the user. Any failure is swallowed, so a failed check never stops startup.
    ''' </summary>
    Private Sub 버전확인()

        Dim 버전정보 As New System.Net.WebClient()

        Try

            Dim 버전문자열 As String
            버전문자열 = 버전정보.DownloadString("https://docs.google.com/uc?export=download&id=YOUR_VERSION_FILE_ID")

            Try
                Dim 버전문자열s() As String
                Dim 새버전 As String

                버전문자열s = 버전문자열.Split(Chr(10))

                새버전 = Val(버전문자열s(0).Replace(Chr(13), ""))
                ' Val compares the versions as numbers, not text. For example, "1.25" against
                ' "1.3" gives 1.25 < 1.3, so a newer version is reported.
                If Val(매니저버전) < Val(새버전) Then

                    ' A file with only one line throws on index 1. The inner Catch then skips the
                    ' prompt without any message.
                    If MsgBox("새버전이 존재합니다. V." & 새버전 & vbCrLf & 버전문자열s(1) & vbCrLf & "업데이트 싸이트로 이동합니다", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                        Dim str As String = "https://updates.example/kakauto"
                        Try
                            Process.Start(str)
                        Catch ex As Exception
                            Dim 브라우저오류 As System.ComponentModel.Win32Exception = TryCast(ex, System.ComponentModel.Win32Exception)
                            ' Only this one Win32 error code shows its message. Every other
                            ' failure to start the browser is ignored.
                            If 브라우저오류 IsNot Nothing AndAlso 브라우저오류.ErrorCode = -2147467259 Then
                                MessageBox.Show(브라우저오류.Message)
                            End If
                        End Try
                    End If

                End If

            Catch ex As Exception

            End Try

        Catch ex As Exception

        End Try


    End Sub

    Private Sub 오토몬스터_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' This adds the ADB subfolder to the folders searched when assemblies are loaded.
        System.AppDomain.CurrentDomain.AppendPrivatePath("ADB")
        메인폼위치(0).X = 0
        메인폼위치(0).Y = 0
        메인폼위치(0).Width = 창폭 + C_창두께 * 2
        메인폼위치(0).Height = 창높이 + (C_창캡션 + C_창두께 * 2)
        메인폼위치(1).X = 0
        메인폼위치(1).Y = 0
        메인폼위치(1).Width = 1920
        메인폼위치(1).Height = 1080
        ' Relative paths then resolve against the program folder, wherever the tool was started
        ' from.
        System.IO.Directory.SetCurrentDirectory(My.Application.Info.DirectoryPath)
        '스크립트 메인 폼 서페어런트④
        C_스크립_메인_폼.TopLevel = False
        메인_패널.Controls.Add(C_스크립_메인_폼)

        C_스크립_메인_폼.Show()
        '스크립트 속성 폼 서페어런트⑩
        C_스크립_속성_폼.TopLevel = False
        속성_패널.Controls.Add(C_스크립_속성_폼)
        C_스크립_속성_폼.Show()

        '이미지 외부 불러오기 서페어런트
        C_스크립_외부이미지박스_폼.TopLevel = False
        스크립_외부가져오기_폼.이미지_패널.Controls.Add(C_스크립_외부이미지박스_폼)
        C_스크립_외부이미지박스_폼.Dock = DockStyle.Fill
        C_스크립_외부이미지박스_폼.Show()

        '좌표 외부 불러오기 서페어런트
        C_스크립_외부좌표변수박스_폼.TopLevel = False
        스크립_외부가져오기_폼.변수_패널.Controls.Add(C_스크립_외부좌표변수박스_폼)
        C_스크립_외부좌표변수박스_폼.Dock = DockStyle.Fill
        C_스크립_외부좌표변수박스_폼.Show()

        '스크립트 불러오기 폼 서페어런트⑩
        C_스크립_외부_폼.TopLevel = False
        스크립_외부가져오기_폼.스크립_패널.Controls.Add(C_스크립_외부_폼)
        C_스크립_외부_폼.Dock = DockStyle.Fill
        C_스크립_외부_폼.Show()
        버전정보_라벨.Text = 버전
        서브창_리사이즈()

        ' This lets the layout and painting of the embedded forms finish before the setup calls
        ' below.
        My.Application.DoEvents()

        C_스크립_메인_폼.셋_뉴폼로드()
        C_스크립_좌표변수박스_폼.셋_뉴폼로드()
        C_스크립_이미지박스_폼.셋_뉴폼로드()
        C_스크립_제어판_폼.셋_뉴_폼로드()
        C_스크립_속성_폼.셋_설정값_표시(0)
        테스트_추가딜레이_콤보.SelectedIndex = 0
        IMD_딜레이값.SelectedIndex = 0
        버전확인()

        Try

            ' Adb2 to Adb4 are made from Adb.exe only when they are missing, and existing copies
            ' are left as they are. Failures such as a missing Adb.exe or a read-only folder are
            ' ignored.
            If System.IO.File.Exists(My.Application.Info.DirectoryPath & "\ADB\Adb2.exe") = False Then System.IO.File.Copy(My.Application.Info.DirectoryPath & "\ADB\Adb.exe", My.Application.Info.DirectoryPath & "\ADB\Adb2.exe")
            If System.IO.File.Exists(My.Application.Info.DirectoryPath & "\ADB\Adb3.exe") = False Then System.IO.File.Copy(My.Application.Info.DirectoryPath & "\ADB\Adb.exe", My.Application.Info.DirectoryPath & "\ADB\Adb3.exe")
            If System.IO.File.Exists(My.Application.Info.DirectoryPath & "\ADB\Adb4.exe") = False Then System.IO.File.Copy(My.Application.Info.DirectoryPath & "\ADB\Adb.exe", My.Application.Info.DirectoryPath & "\ADB\Adb4.exe")
        Catch ex As Exception
        End Try


    End Sub

    Private Sub 메인_폼_SizeChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.SizeChanged
        서브창_리사이즈()
    End Sub
    ''' <summary>
    ''' Only the width of the property form follows its panel, and its height is left unchanged.
    ''' Errors here are ignored.
    ''' </summary>
    Private Sub 서브창_리사이즈()
        Try
            C_스크립_메인_폼.Width = 메인_패널.Width
            C_스크립_메인_폼.Height = 메인_패널.Height

            C_스크립_속성_폼.Width = 속성_패널.Width
        Catch ex As Exception
        End Try
    End Sub

    Public Sub 메인창_확대축소(ByVal 값 As Integer)

    End Sub


    Private Sub IMD_새문서_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IMD_새문서.Click
        C_스크립_메인_폼.S스크립_새로시작_버튼_루틴()
    End Sub

    Private Sub IMD_불러오기_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IMD_불러오기.Click
        C_스크립_메인_폼.S스크립_불러오기_버튼_루틴()
    End Sub

    Private Sub IMD_임포트_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IMD_임포트.Click
        '우선 먼저 파일을 선택해야...
        C_스크립_외부_폼.S스크립_임포트_버튼_루틴()
        '파일 선택했으면..
        스크립_외부가져오기_폼.Show()
    End Sub

    Private Sub IMD_저장하기_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IMD_저장하기.Click
        C_스크립_메인_폼.S스크립_저장하기_버튼_루틴()
    End Sub

    Private Sub IMD_새이름저장_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IMD_새이름저장.Click
        C_스크립_메인_폼.S스크립_다른이름저장_버튼_루틴()
    End Sub

    Private Sub IMD_복사하기_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IMD_복사하기.Click
        C_스크립_메인_폼.S스크립_전체복사_버튼_루틴()
    End Sub

    Private Sub IMD_붙이기_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IMD_붙이기.Click
        C_스크립_메인_폼.S스크립_선택붙이기_버튼_루틴()
    End Sub
    Private Sub IMD_전체붙이기_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IMD_전체붙이기.Click
        C_스크립_메인_폼.S스크립_전체붙이기_버튼_루틴()
    End Sub
    Private Sub IMD_되돌리기_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IMD_되돌리기.Click
        C_스크립_메인_폼.S스크립_되돌리기_버튼_루틴()
    End Sub
    Private Sub IMD_로그_전체체크_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IMD_로그_전체체크.Click
        C_스크립_메인_폼.로그항목_전체체크_루틴()
    End Sub

    Private Sub IMD_로그_전체해제_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IMD_로그_전체해제.Click
        C_스크립_메인_폼.로그항목_전체해제_루틴()
    End Sub

    Private Sub IMD_로그_주석체크_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IMD_주석_전체체크.Click
        C_스크립_메인_폼.주석항목_전체체크_루틴()
    End Sub

    Private Sub IMD_주석_전체해제_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IMD_주석_전체해제.Click
        C_스크립_메인_폼.주석항목_전체해제_루틴()
    End Sub


    Private Sub IMD_마우스_전체일반_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IMD_마우스_전체일반.Click
        C_스크립_메인_폼.마우스옵션_전체옵션변경_루틴("0")
    End Sub
    Private Sub IMD_마우스_전체길게_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IMD_마우스_전체길게.Click
        C_스크립_메인_폼.마우스옵션_전체옵션변경_루틴("1")
    End Sub
    Private Sub IMD_마우스_전체짧게_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IMD_마우스_전체짧게.Click
        C_스크립_메인_폼.마우스옵션_전체옵션변경_루틴("19")
    End Sub

    Private Sub IMD_딜레이적용_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IMD_딜레이적용.Click
        ' SelectedItem is the list text, such as "1.5", passed as an Object.
        C_스크립_메인_폼.딜레이옵션_전체변경_루틴(IMD_딜레이값.SelectedItem)
    End Sub


    Private Sub IMD_항목_열추가_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IMD_항목_열추가.Click
        C_스크립_메인_폼.S스크립_하위추가_버튼_루틴()
    End Sub

    Private Sub IMD_항목_열삽입_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IMD_항목_열삽입.Click
        C_스크립_메인_폼.S스크립_하위삽입_버튼_루틴()
    End Sub

    Private Sub IMD_항목_행추가_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IMD_항목_행추가.Click
        C_스크립_메인_폼.S스크립_분기점추가_버튼_루틴()
    End Sub

    Private Sub IMD_항목_행삽입_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IMD_항목_행삽입.Click
        C_스크립_메인_폼.S스크립_분기점삽입_버튼_루틴()
    End Sub

    Private Sub IMD_삭제_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IMD_삭제.Click
        C_스크립_메인_폼.S스크립_삭제_루틴()
    End Sub
    Private Sub IMD_일괄삭제_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IMD_일괄삭제.Click
        C_스크립_메인_폼.S스크립_전체삭제_루틴()
    End Sub
    Private Sub IMD_찾기_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IMD_찾기.Click
        C_스크립_메인_폼.S스크립_찾기_루틴()
    End Sub

    Private Sub IMD_테스트_시작_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IMD_테스트_시작.Click, ICD_테스트_시작_버튼.Click
        ' From the menu the run starts once the item's Click is over: until then Mono's menu keeps
        ' the mouse and the keys, and 멈춤 and the pause label could not reach the run.
        If sender Is IMD_테스트_시작 Then BeginInvoke(New MethodInvoker(AddressOf C_스크립_메인_폼.스크립_테스트_버튼_루틴)) : Exit Sub
        C_스크립_메인_폼.스크립_테스트_버튼_루틴()
    End Sub
    Private Sub ICD_테스트_1회시작_버튼_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IMD_테스트_1회시작.Click, ICD_테스트_1회시작_버튼.Click
        C_스크립_메인_폼.스크립_테스트1회_버튼_루틴()
    End Sub

    Private Sub IMD_테스트_종료_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IMD_테스트_종료.Click, ICD_테스트_종료_버튼.Click
        C_스크립_메인_폼.스크립_테스트_스톱_버튼_루틴()
    End Sub
    Private Sub IMD_서브목록창_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IMD_서브목록창.Click
        ' Show(Me) makes this form the owner, so the tool window stays above it. When the window
        ' is already visible, a repeat click only moves it.
        If C_스크립_서브목록_폼.Visible = False Then C_스크립_서브목록_폼.Show(Me)
        Dim 팝업위치 As Point
        팝업위치.X = Me.Left - C_스크립_서브목록_폼.Width + 4

        팝업위치.Y = Me.Top + 메인_패널.Top + 30
        If 팝업위치.X < 0 Then 팝업위치.X = Me.Left + 4

        C_스크립_서브목록_폼.Location = 팝업위치

    End Sub

    Private Sub IMD_제어판_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IMD_제어판.Click
        If C_스크립_제어판_폼.Visible = False Then C_스크립_제어판_폼.Show(Me)

        Dim 팝업위치 As Point
        팝업위치.X = Me.Left + (Me.Width - C_스크립_제어판_폼.Width) / 2
        팝업위치.Y = Me.Top + (Me.Height - C_스크립_제어판_폼.Height) / 2
        C_스크립_제어판_폼.Location = 팝업위치
    End Sub


    Private Sub IMD_변수목록창_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IMD_변수목록창.Click
        If C_스크립_좌표변수박스_폼.Visible = False Then C_스크립_좌표변수박스_폼.Show(Me)
        C_스크립_좌표변수박스_폼.Top = Me.Top
    End Sub
    Private Sub IMD_이미지목록창_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IMD_이미지목록창.Click
        If C_스크립_이미지박스_폼.Visible = False Then C_스크립_이미지박스_폼.Show(Me)
        ' The image list opens 400 px below the top of the main window, so it does not cover the
        ' variable list, which is aligned with the top.
        C_스크립_이미지박스_폼.Top = Me.Top + 400
    End Sub
    Private Sub IMD_미리보기창_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IMD_미리보기창.Click
        If C_스크립_프리뷰_폼.Visible = False Then C_스크립_프리뷰_폼.Show(Me)
    End Sub

    Private Sub IMD_게임설정창_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IMD_게임설정창.Click
        If C_스크립_게임설정_폼.Visible = False Then C_스크립_게임설정_폼.Show(Me)
        Dim 팝업위치 As Point
        팝업위치.X = Me.Left + (Me.Width - C_스크립_게임설정_폼.Width) / 2
        팝업위치.Y = Me.Top + (Me.Height - C_스크립_게임설정_폼.Height) / 2
        C_스크립_게임설정_폼.Location = 팝업위치
    End Sub
    Private Sub IMD_클립보드_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IMD_클립보드.Click
        If C_스크립_클립보드_폼.Visible = False Then C_스크립_클립보드_폼.Show(Me)

        Dim 팝업위치 As Point
        팝업위치.X = Me.Left + (Me.Width - C_스크립_클립보드_폼.Width - 40)
        팝업위치.Y = Me.Top + 100
        If 팝업위치.X < 0 Then 팝업위치.X = Me.Left + 4
        C_스크립_클립보드_폼.Location = 팝업위치

    End Sub
    Private Sub IMD_책갈피_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IMD_책갈피.Click
        If C_스크립_책갈피_폼.Visible = False Then C_스크립_책갈피_폼.Show(Me)
        Dim 팝업위치 As Point
        팝업위치.X = Me.Left - C_스크립_책갈피_폼.Width + 4

        팝업위치.Y = Me.Top + 메인_패널.Top + 30
        If 팝업위치.X < 0 Then 팝업위치.X = Me.Left + 4

        C_스크립_책갈피_폼.Location = 팝업위치

    End Sub

    Private Sub IMD_로그정보_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IMD_로그정보.Click
        If C_스크립_로그_폼.Visible = False Then C_스크립_로그_폼.Show(Me)
        Dim 팝업위치 As Point
        팝업위치.X = Me.Left - C_스크립_로그_폼.Width + 4
        팝업위치.Y = Me.Top + 100
        If 팝업위치.X < 0 Then 팝업위치.X = Me.Left + 4
        C_스크립_로그_폼.Location = 팝업위치
    End Sub

    Private Sub IMD_기기연동_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IMD_기기연동.Click
        If C_접속_폼.Visible = False Then C_접속_폼.Show(Me)
        C_접속_폼.Location = New Point(Me.Left + 8, Me.Top + 88)
    End Sub
    ''' <summary>
    ''' The hidden 연동아이콘 holds both icons: Image means connected and BackgroundImage means not
    ''' connected. Only a connection also applies the game window settings.
    ''' </summary>
    Public Sub 셋_기기연동(ByVal 상황 As Boolean)
        If 상황 = True Then
            IMD_기기연동.Image = 연동아이콘.Image
            연동_메뉴.Image = 연동아이콘.Image
            C_스크립_게임설정_폼.셋_게임창설정(0)
        Else
            IMD_기기연동.Image = 연동아이콘.BackgroundImage
            연동_메뉴.Image = 연동아이콘.BackgroundImage
        End If
    End Sub


    Private Sub ICD_테스트_일시정지_버튼_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ICD_테스트_일시정지_버튼.Click
        오토일시정지_루틴()
    End Sub

    ''' <summary>
    ''' Only C_작동중 = 1 counts as running. In any other state the button is reset and disabled, and
    ''' no pause is toggled.
    ''' </summary>
    Public Sub 오토일시정지_루틴()
        If C_스크립_실행_폼.C_작동중 <> 1 Then

            ICD_테스트_일시정지_버튼.Image = 오토일시정지_아이콘.Image
            ' Refresh repaints the button now instead of waiting for the next paint message.
            ICD_테스트_일시정지_버튼.Refresh()
            ICD_테스트_일시정지_버튼.Enabled = False
            Exit Sub

        End If

        ' C_일시정지 switches between 0 and 1. Any other value is left alone, and the icon does not
        ' change.
        If C_스크립_실행_폼.C_일시정지 = 0 Then

            C_스크립_실행_폼.C_일시정지 = 1
            ' While paused the button shows the BackgroundImage, and otherwise it shows the Image.
            ICD_테스트_일시정지_버튼.Image = 오토일시정지_아이콘.BackgroundImage
            ICD_테스트_일시정지_버튼.Refresh()

        ElseIf C_스크립_실행_폼.C_일시정지 = 1 Then
            C_스크립_실행_폼.C_일시정지 = 0
            ICD_테스트_일시정지_버튼.Image = 오토일시정지_아이콘.Image
            ICD_테스트_일시정지_버튼.Refresh()
        End If
    End Sub

    ''' <summary>
    ''' Start and stop swap visibility, and the marker label moves next to whichever button was
    ''' visible before. A state change always clears the paused icon.
    ''' </summary>
    Public Sub 셋_테스트현황(ByVal 상황 As Boolean)
        ICD_테스트_1회시작_버튼.Text = ""
        If 상황 = True Then
            ICD_테스트_시작_버튼.Visible = False
            ICD_테스트_종료_버튼.Visible = True
            테스트_라벨.Left = ICD_테스트_시작_버튼.Left + 5
            테스트_라벨.Text = "▶"
        Else
            ICD_테스트_종료_버튼.Visible = False
            ICD_테스트_시작_버튼.Visible = True
            테스트_라벨.Left = ICD_테스트_종료_버튼.Left + 5
            테스트_라벨.Text = "■"
        End If

        If C_스크립_실행_폼.C_작동중 <> 1 Then

            ICD_테스트_일시정지_버튼.Image = 오토일시정지_아이콘.Image
            ICD_테스트_일시정지_버튼.Refresh()
            ICD_테스트_일시정지_버튼.Enabled = False

        Else
            ICD_테스트_일시정지_버튼.Image = 오토일시정지_아이콘.Image
            ICD_테스트_일시정지_버튼.Refresh()
            ICD_테스트_일시정지_버튼.Enabled = True
        End If

        ' This shows the new button state before control returns to the caller.
        My.Application.DoEvents()

    End Sub
    Public Sub 셋_1회용테스트현황(ByVal 상황 As Boolean)

        If 상황 = True Then
            ' "II" marks the one-step button while a single-step run is active.
            ICD_테스트_1회시작_버튼.Text = "II"
        Else
            ICD_테스트_1회시작_버튼.Text = ""
        End If

        My.Application.DoEvents()
    End Sub

    Private Sub 보기ToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles 보기ToolStripMenuItem.Click

    End Sub
    Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub 스크립트폭_조절바_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 스크립트폭_조절바.Scroll
        ' The track bar runs from 40 to 120 and starts at 90.
        C_스크립_메인_폼.셋_노드크기(스크립트폭_조절바.Value)
        C_스크립_메인_폼.Focus()
    End Sub

    Private Sub IMD_sysanex_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IMD_sysanex.Click

        스크립_카카오토정보.Show(Me)
        스크립_카카오토정보.Left = Me.Left + (Me.Width - 스크립_카카오토정보.Width) \ 2
        스크립_카카오토정보.Top = Me.Top + (Me.Height - 스크립_카카오토정보.Height) \ 2
    End Sub

    Private Sub 스크립트폭_조절타입_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 스크립트폭_조절타입.CheckedChanged

    End Sub

    Private Sub 스크립트폭_조절타입_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles 스크립트폭_조절타입.MouseClick
        C_스크립_메인_폼.셋_노드타입(스크립트폭_조절타입.Checked)
        C_스크립_메인_폼.Focus()
    End Sub

    Private Sub Button1_Click_2(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub IMD_닫기_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IMD_닫기.Click
        ' Close goes through FormClosing, so the save and exit prompts still appear.
        Me.Close()
    End Sub

    Private Sub 테스트_추가딜레이_콤보_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 테스트_추가딜레이_콤보.SelectedIndexChanged

    End Sub

    Private Sub 스크립트_검색_버튼_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 스크립트_검색_버튼.Click
        ' Blank text is ignored. The search box's horizontal position within the form is passed
        ' along with the text.
        If Trim(스크립트_검색_라벨.Text) <> "" Then C_스크립_메인_폼.S스크립_바로찾기_루틴(좌표스크립_패널.Left + 스크립트_검색_라벨.Left, 스크립트_검색_라벨.Text)
    End Sub

    Private Sub 스크립트_검색_라벨_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles 스크립트_검색_라벨.KeyUp
        If Trim(스크립트_검색_라벨.Text) <> "" Then
            ' Only Enter starts the search, and other keys just edit the text.
            If e.KeyCode = Keys.Enter Then
                C_스크립_메인_폼.S스크립_바로찾기_루틴(좌표스크립_패널.Left + 스크립트_검색_라벨.Left, 스크립트_검색_라벨.Text)
            End If
        End If
    End Sub

    Private Sub AxWebBrowser1_Enter(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button1_Click_3(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub


    Private Sub CaptureScreen()
        Dim form1 As New Form()
        Dim myBitmap As New Bitmap(245, 245)
        Dim myGraphics As Graphics = Graphics.FromImage(myBitmap)
        Dim canvasHdc As IntPtr = myGraphics.GetHdc()

        myGraphics.ReleaseHdc(canvasHdc)

        myGraphics.Flush()
        myGraphics.Dispose()

        If System.IO.File.Exists("d:\test.jpg") = True Then System.IO.File.Delete("d:\test.jpg")
        myBitmap.Save("d:\test.jpg", System.Drawing.Imaging.ImageFormat.Jpeg)
    End Sub

End Class
