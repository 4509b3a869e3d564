Imports System.Text
Partial Public Class 스크립_메인_폼
    Inherits System.Windows.Forms.Form

    '스크립트 트리 탐색

    ''' <summary>
    ''' Cancel leaves before the undo snapshot is taken, so cancelling changes nothing. Any
    ''' exception ends the paste silently, and steps already done stay done.
    ''' </summary>
    Public Sub S스크립_전체붙이기_버튼_루틴()
        Try
            Dim 버튼 As MsgBoxResult = MsgBox("하위항목 포함할까요? ", MsgBoxStyle.YesNoCancel)
            If 버튼 = MsgBoxResult.Cancel Then '"취소했을 경우
                Exit Sub
            End If
            '외부 실행일 경우 액션
            If 내부외부상황 = 0 Then
                '되돌리기
                이전스크립트리 = DirectCast(C_스크립.스크립트리.Clone, C_TREENode)
                이전선택노드 = V_선택노드.Name
            End If
            '이제 붙이기
            If 버튼 = MsgBoxResult.Yes Then '노드+자식 모두
                ' Yes clones the clipboard entry with its whole subtree. No copies the entry into
                ' a fresh node without its children.
                Dim 복제노드 As New C_TREENode
                복제노드 = DirectCast(C_클립보드(C_스크립_클립보드_폼.선택클립보드).Clone, C_TREENode)
                ' Renaming happens before Add, so the pasted nodes already carry new names when
                ' they join the tree.
                Call 전체붙이기_이름_초기화(복제노드)
                V_선택노드.Nodes.Add(복제노드)
            Else '노드만
                Dim 산플노드 As New C_TREENode

                산플노드.셋_카피(C_클립보드(C_스크립_클립보드_폼.선택클립보드))
                산플노드.Text = C_클립보드(C_스크립_클립보드_폼.선택클립보드).Text
                Call 전체붙이기_이름_초기화(산플노드)
                V_선택노드.Nodes.Add(산플노드)
            End If
            C_스크립_서브목록_폼.셋_뉴폼_로드()
            Call 트리_렉트_계산루틴()
            픽쳐박스.Refresh()
            If 내부외부상황 = 0 Then
                스크립편집중 = True
            End If

            ' Refreshes the property panel for the current selection.
            C_스크립_속성_폼.셋_설정값_표시(0)
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' The order of the three passes matters. Targets are collected while the old names still
    ''' exist. Every node is then renamed and the mapping is updated. Jumps are rewritten only after
    ''' all renames, so a jump to a later sibling is redirected as well. A target outside the pasted
    ''' branch keeps its old value, because its mapping entry is never changed.
    ''' </summary>
    Private Sub 전체붙이기_이름_초기화(ByVal 노드 As C_TREENode)
        Dim 카운트 As Integer = 0
        스크립트_변경이름.Clear()
        스크립트_이동이름.Clear()
        Call 전체붙이기_이동_보관(노드)
        Call 전체붙이기_이름초기화(노드, 카운트)
        Call 전체붙이기_이동이름_바꾸기2(2, 노드, "", "")
    End Sub



    Private Sub 전체붙이기_이동_보관(ByVal 노드 As C_TREENode)
        '만약 이동노드가 있으면 원 이동이름을 보관해야함
        If 노드.TYPE = "이동" Then
            ' Each target is stored once, which keeps the two lists aligned by index.
            If 스크립트_이동이름.IndexOf(노드.VAL2) < 0 Then
                스크립트_이동이름.Add(노드.VAL2)
                스크립트_변경이름.Add(노드.VAL2)
            End If
        End If
        '모든 하위 노드에 대해 적용
        If 노드.Nodes.Count > 0 Then
            For i As Integer = 0 To 노드.Nodes.Count - 1
                전체붙이기_이동_보관(DirectCast(노드.Nodes(i), C_TREENode))
            Next
        End If
    End Sub

    Private Function 전체붙이기_이름초기화(ByVal 노드 As C_TREENode, ByRef 카운트 As Integer) As Boolean
        ' The Try covers only the rename, so children are still visited if one node fails. The
        ' function always returns True.
        Try
            카운트 += 1
            '혹시 이름이 같으면?
            Dim 원이름 As String = 노드.Name
            ' 카운트 is shared ByRef across the recursion and numbers nodes in pre-order, starting at
            ' 1 with the pasted root. For example, on 2024-01-02 at 9:05:07.250 the third node gets
            ' "CSCT20240102090507250_3", because the time parts are zero-padded.
            Dim 새이름 As String = "CSCT" & DateTime.Now.ToString("yyyyMMddHHmmssfff") & "_" & 카운트

            노드.Name = 새이름
            '이동 타입이면 새이름으로 교환
            Call 전체붙이기_이동이름_바꾸기2(1, 노드, 새이름, 원이름)
        Catch ex As Exception
        End Try
        '모든 하위 노드에 대해 적용
        If 노드.Nodes.Count > 0 Then
            For i As Integer = 0 To 노드.Nodes.Count - 1
                Call 전체붙이기_이름초기화(DirectCast(노드.Nodes(i), C_TREENode), 카운트)
            Next
        End If
        Return True
    End Function


    ''' <summary>
    ''' 구분 1 records the new name for an old target. 구분 2 walks the subtree and rewrites jump VAL2
    ''' values. Any other value returns False.
    ''' </summary>
    Private Function 전체붙이기_이동이름_바꾸기2(ByVal 구분 As Integer, ByVal 노드 As C_TREENode, ByVal 새이름 As String, ByVal 구이름 As String) As Boolean
        If 구분 = 1 Then '목록 수정
            Dim 순위 As Integer = 스크립트_이동이름.IndexOf(구이름)
            If 순위 >= 0 Then
                스크립트_변경이름(순위) = 새이름
            End If
            Return True
        ElseIf 구분 = 2 Then '이동 명령 수정
            '이동 노드인지 전수조사
            If 노드.TYPE = "이동" Then
                Dim 순위 As Integer = 스크립트_이동이름.IndexOf(노드.VAL2)
                '스크립트_이동이름 리스트에 있음면 교체 없으면 해당없음
                If 순위 >= 0 Then
                    노드.VAL2 = 스크립트_변경이름(순위)
                End If
            End If
            '하위노드로 자식 계속 파고들기
            If 노드.Nodes.Count > 0 Then
                For i As Integer = 0 To 노드.Nodes.Count - 1
                    Call 전체붙이기_이동이름_바꾸기2(2, DirectCast(노드.Nodes(i), C_TREENode), "", "")
                Next
            End If
            Return True
        End If
        Return False
    End Function


    Private Sub 전체붙이기_이름수정x(ByVal 노드 As C_TREENode)
        Dim 카운트 As Integer = 0
        '이름변경
        Dim 원이름 As String = 노드.Name
        ' Only nodes where the selected level plus the node level is at least 2 are renamed, and
        ' their children are reached only through that branch.
        If V_선택노드.Level + 노드.Level >= 2 Then
            Dim 새이름 As String
            ' Keeps raising V_카운터 until "CSCT0" plus the counter matches no name anywhere under
            ' the root.
            Do
                카운트 = 0
                새이름 = "CSCT0" & V_카운터
                Call 트리이름으로검색_루틴(1, V_루트노드, 새이름, 카운트)
                If 카운트 > 0 Then
                    V_카운터 += 1
                Else
                    Exit Do 'while문
                End If
            Loop
            '이동이름 바꾸기
            Call 전체붙이기_이동이름_바꾸기x(1, 노드, 새이름, 원이름)
            '원 루틴
            노드.Name = 새이름
            V_카운터 += 1
            '하위노드로 자식 계속 파고들기
            If 노드.Nodes.Count Then
                For i As Integer = 0 To 노드.Nodes.Count - 1
                    Call 전체붙이기_이름수정x(DirectCast(노드.Nodes(i), C_TREENode))
                Next
            End If
        End If
    End Sub

    Private Sub 전체붙이기_이동이름_바꾸기x(ByVal 구분 As Integer, ByVal 노드 As C_TREENode, ByVal 새이름 As String, ByVal 구이름 As String)
        '이동이름 바꾸기
        If V_선택노드.Level + 노드.Level > 1 Then
            If 구분 = 1 Then '목록 수정
                ' The _TEMP_ prefix keeps a redirected target from matching a later old name in
                ' the same pass. 구분 2 strips it afterwards.
                If 노드.VAL2 = 구이름 Then
                    노드.VAL2 = "_TEMP_" & 새이름
                End If
            ElseIf 구분 = 2 Then
                노드.VAL2 = 노드.VAL2.Replace("_TEMP_", "")
            End If
        End If
        '하위노드로 자식 계속 파고들기
        If 노드.Nodes.Count > 0 Then
            For i As Integer = 0 To 노드.Nodes.Count - 1
                Call 전체붙이기_이동이름_바꾸기x(구분, DirectCast(노드.Nodes(i), C_TREENode), 새이름, 구이름)
            Next
        End If
    End Sub

    Public Sub 딜레이옵션_전체변경_루틴(ByVal 값 As String)
        Call 딜레이옵션_전체변경_루틴(값, V_선택노드)
        C_스크립_속성_폼.셋_설정값_표시(0)
    End Sub

    Private Sub 딜레이옵션_전체변경_루틴(ByVal 값 As String, ByVal 노드 As C_TREENode)
        '딜레이 옵션
        노드.DELAY = Val(값)
        '하위노드로 자식 계속 파고들기
        If 노드.Nodes.Count > 0 Then
            For i As Integer = 0 To 노드.Nodes.Count - 1
                Call 딜레이옵션_전체변경_루틴(값, DirectCast(노드.Nodes(i), C_TREENode))
            Next
        End If
    End Sub

    Public Sub 마우스옵션_전체옵션변경_루틴(ByVal 구분 As Integer)
        Call 마우스옵션_전체옵션변경_루틴(CStr(구분), V_선택노드)
        C_스크립_속성_폼.셋_설정값_표시(0)
    End Sub
    ''' <summary>
    ''' The option is stored as text. It goes in ETC1 for the three listed types, and in ETC2 for
    ''' type 5 only when EXT1 is one of the listed actions.
    ''' </summary>
    Private Sub 마우스옵션_전체옵션변경_루틴(ByVal 구분 As String, ByVal 노드 As C_TREENode)
        '마우스 옵션
        If 노드.TYPE = 타입리스트(1) Or 노드.TYPE = 타입리스트(2) Or 노드.TYPE = 타입리스트(17) Then
            노드.ETC1 = 구분
        End If
        If 노드.TYPE = 타입리스트(5) And (노드.EXT1 = "스샷 클릭" Or 노드.EXT1 = "스샷 드래그" Or 노드.EXT1 = "옵션 클릭" Or 노드.EXT1 = "화면 찾기") Then
            노드.ETC2 = 구분
        End If
        '하위노드로 자식 계속 파고들기
        If 노드.Nodes.Count > 0 Then
            For i As Integer = 0 To 노드.Nodes.Count - 1
                Call 마우스옵션_전체옵션변경_루틴(구분, DirectCast(노드.Nodes(i), C_TREENode))
            Next
        End If
    End Sub

    Public Sub 주석항목_전체체크_루틴()
        Call 주석항목_전체체크_루틴(V_선택노드)
        C_스크립_속성_폼.셋_설정값_표시(0)
        픽쳐박스.Refresh()
    End Sub

    Private Sub 주석항목_전체체크_루틴(ByVal 노드 As C_TREENode)
        ' Nodes at level 0 and 1 are never marked, even when they are the selected node.
        If 노드.Level > 1 Then
            노드.REMARK = "1"
        End If
        '하위노드로 자식 계속 파고들기
        If 노드.Nodes.Count > 0 Then
            For i As Integer = 0 To 노드.Nodes.Count - 1
                Call 주석항목_전체체크_루틴(DirectCast(노드.Nodes(i), C_TREENode))
            Next
        End If
    End Sub

    Public Sub 주석항목_전체해제_루틴()
        Call 주석항목_전체해제_루틴(V_선택노드)
        C_스크립_속성_폼.셋_설정값_표시(0)
        픽쳐박스.Refresh()
    End Sub

    Private Sub 주석항목_전체해제_루틴(ByVal 노드 As C_TREENode)
        ' Levels 0 and 1 are left unchanged, as in the check routine.
        If 노드.Level > 1 Then
            노드.REMARK = "0"
        End If
        '하위노드로 자식 계속 파고들기
        If 노드.Nodes.Count > 0 Then
            For i As Integer = 0 To 노드.Nodes.Count - 1
                Call 주석항목_전체해제_루틴(DirectCast(노드.Nodes(i), C_TREENode))
            Next
        End If
    End Sub

    Public Sub 로그항목_전체체크_루틴()
        Call 로그항목_전체체크_루틴(V_선택노드)
        C_스크립_속성_폼.셋_설정값_표시(0)
    End Sub
    Private Sub 로그항목_전체체크_루틴(ByVal 노드 As C_TREENode)
        '로그
        노드.LOG = "1"
        '하위노드로 자식 계속 파고들기
        If 노드.Nodes.Count > 0 Then
            For i As Integer = 0 To 노드.Nodes.Count - 1
                Call 로그항목_전체체크_루틴(DirectCast(노드.Nodes(i), C_TREENode))
            Next
        End If
    End Sub
    Public Sub 로그항목_전체해제_루틴()
        Call 로그항목_전체해제_루틴(V_선택노드)
        C_스크립_속성_폼.셋_설정값_표시(0)
    End Sub
    Private Sub 로그항목_전체해제_루틴(ByVal 노드 As C_TREENode)
        '로그
        노드.LOG = "0"
        '하위노드로 자식 계속 파고들기
        If 노드.Nodes.Count > 0 Then
            For i As Integer = 0 To 노드.Nodes.Count - 1
                Call 로그항목_전체해제_루틴(DirectCast(노드.Nodes(i), C_TREENode))
            Next
        End If
    End Sub



    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim 노드1 As New L_TREENode
        Dim 노드2 As New L_TREENode
        '좌표변수에서 가져오기

        Dim 지도 As String = "맵좌표"
        Dim 맵노드 As L_TREENode = C_스크립.좌표변수.Nodes.Item(지도)
        ' VALUE is used as a child index into the "맵좌표" node.
        Dim 매칭값 As Integer = Val(맵노드.VALUE)
        MsgBox(맵노드.Nodes(매칭값).Name)
    End Sub

    Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button1_Click_2(ByVal sender As System.Object, ByVal e As System.EventArgs)
        '-1,-1  0,1  1,1
        Dim max As Integer
        ' For each y the inner loops walk the square from y to -y and count its border cells,
        ' which is 1 for y = 0 and 8·|y| otherwise. The total for y = 0 to -4 is 1+8+16+24+32 =
        ' 81.
        For y As Integer = 0 To -4 Step -1
            For i As Integer = y To Math.Abs(y)
                For z As Integer = y To Math.Abs(y)
                    If Math.Abs(z) = Math.Abs(y) Or Math.Abs(i) = Math.Abs(y) Then
                        max += 1
                    End If
                Next z
            Next i
        Next y
        MsgBox(max)
    End Sub

    Private Sub 픽쳐박스_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 픽쳐박스.Click

    End Sub

    Private Sub 파일열기_대화상자_FileOk(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles 파일열기_대화상자.FileOk

    End Sub

    Private Sub TextBox2_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        Select Case e.KeyCode
            Case Keys.Enter
                '실행
        End Select
    End Sub

    ''' <summary>
    ''' process and startInfo must already be created before this is called, because no instance is
    ''' made here.
    ''' </summary>
    Public Sub CMD_준비()

        ' Start the Cmd.exe process.
        startInfo.FileName = "CMD.exe"
        startInfo.WorkingDirectory = My.Application.Info.DirectoryPath

        ' Do not use OS shell
        startInfo.UseShellExecute = False

        ' Any output, generated by application will be send to the output stream
        startInfo.RedirectStandardInput = True
        startInfo.RedirectStandardOutput = True
        startInfo.RedirectStandardError = True

        'Cmd.exe window will be hidden
        startInfo.WindowStyle = ProcessWindowStyle.Hidden
        'Cmd.exe will not raise any events
        process.EnableRaisingEvents = False
        '적용
        process.StartInfo = startInfo
    End Sub
    Public Sub CMD_끝()
        process.Close()
    End Sub

    Public Sub CMD_설정(ByVal 명령 As String)
        process.Start()
        ' Closing standard input lets cmd.exe exit, so both ReadToEnd calls can return.
        process.StandardInput.Write(명령 & System.Environment.NewLine)
        process.StandardInput.Close()
        Dim errorTask As System.Threading.Tasks.Task(Of String) = process.StandardError.ReadToEndAsync()
        Dim outputdata As String = process.StandardOutput.ReadToEnd
        Dim errordata As String = errorTask.Result

        Dim result As New StringBuilder

        result.Append("[ Result Info ]" & Chr(13) & Chr(10))
        result.Append(outputdata)
        result.Append(Chr(13) & Chr(10))
        result.Append("[ Error Info ]" & Chr(13) & Chr(10))
        result.Append(errordata)
    End Sub

    Private Sub Button1_Click_3(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub Button1_Click_4(ByVal sender As System.Object, ByVal e As System.EventArgs)
        C_ADB.CMD_준비(1, "adb", "devices", 0, 5000)
    End Sub

    Private Sub Button1_Click_5(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub Button1_Click_6(ByVal sender As System.Object, ByVal e As System.EventArgs)
        스크립_테스트_스톱_버튼_루틴()
    End Sub

    Private Sub Button1_Click_7(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button1_Click_8(ByVal sender As System.Object, ByVal e As System.EventArgs)
        C_ADB.COM_PING()
    End Sub

    Private Sub Button1_Click_9(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button1_Click_10(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim data As Date = Now()
        ' Seconds since midnight on the first day of the current month. For example, 00:00:10 on
        ' the 3rd gives 2×86400+10 = 172810.
        MsgBox((Now - DateSerial(data.Year, data.Month, 1)).TotalSeconds)
    End Sub

    Private Sub Button1_Click_11(ByVal sender As System.Object, ByVal e As System.EventArgs)
        '게임 찾기
        C_ADB.COM_GAME_NAME(0)
    End Sub

    Private Sub Button1_Click_12(ByVal sender As System.Object, ByVal e As System.EventArgs)
        테스트()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        테스트2()
    End Sub


    Private Sub Button1_Click_13(ByVal sender As System.Object, ByVal e As System.EventArgs)
        C_ADB.COM_CLICK(New Rectangle(100, 100, 100, 100), "")
    End Sub

    Private Sub Button2_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)
        C_ADB.COM_TAP2(New Rectangle(100, 100, 100, 100), 0, "")
    End Sub

    Private Sub Button1_Click_14(ByVal sender As System.Object, ByVal e As System.EventArgs)
        C_스크립_실행_폼.셋_도킹(1)
    End Sub

    Private Sub Button2_Click_2(ByVal sender As System.Object, ByVal e As System.EventArgs)
        C_스크립_실행_폼.셋_도킹(0)
    End Sub

    Private Sub Button1_Click_15(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        C_스크립_실행_폼.셋_도킹(1)
    End Sub

    Private Sub Button2_Click_3(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        C_스크립_실행_폼.셋_도킹(0)
    End Sub

    Private Sub Panel2_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs)

    End Sub

    Private Sub Panel2_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Panel2.Resize
        ' Any error from the docking call is ignored, so a resize never throws out of this
        ' handler.
        Try
            C_스크립_실행_폼.셋_도킹_리사이즈(0)
        Catch ex As Exception

        End Try

    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub PictureBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
End Class
