Imports System.Windows.Forms

Partial Public Class 스크립_속성_폼
    Inherits System.Windows.Forms.Form

    Private V_선택레벨 As Integer '선택된 노드 레벨
    Private V_선택인덱스 As Integer '선택된 노드 인덱스
    Private 눌림 As Boolean
    Private 폼이동좌표 As Rectangle

    ''' <summary>
    ''' Copies the selected tree step into V_선택노드, which must already hold an instance, and fills
    ''' the panel, preview window and multi-screenshot summary from it.
    ''' </summary>
    Public Sub 셋_설정값_표시(Optional ByVal 구분 As Integer = 0)
        Me.SuspendLayout()
        Dim V_트리뷰 As C_TREENode = C_스크립_메인_폼.TreeView4.SelectedNode

        ' With 구분 = 1 the settings come from the selected clipboard slot, but Text and Name below
        ' are still taken from the tree selection.
        If 구분 = 1 Then
            V_선택노드.셋_카피(C_클립보드(C_스크립_클립보드_폼.선택클립보드))
        Else
            V_선택노드.셋_카피(V_트리뷰)
        End If

        V_선택노드.Text = V_트리뷰.Text
        V_선택노드.Name = V_트리뷰.Name '글자에 ↓옵션 첨자 표시해야해서 이름에다 옵션글자를 모두삽입시킴.

        V_선택레벨 = C_스크립_메인_폼.TreeView4.SelectedNode.Level
        V_선택인덱스 = C_스크립_메인_폼.TreeView4.SelectedNode.Index

        ' Levels 0 and 1 are always shown as type 0, whatever type the node stores, and they get
        ' no comment checkbox.
        If V_선택레벨 < 2 Then V_선택노드.TYPE = 타입리스트(0)

        S_속성_이름_라벨.Text = V_선택노드.Text
        S_속성_타입_콤보.Text = V_선택노드.TYPE

        If V_선택레벨 < 2 Then
            S_속성_주석체크.Visible = False
            S_속성_주석체크.Checked = False
        Else
            S_속성_주석체크.Visible = True
            If V_선택노드.REMARK = "1" Then
                S_속성_주석체크.Checked = True
            Else
                S_속성_주석체크.Checked = False
            End If
        End If

        ' While a run is active only the header fields are refreshed and every settings panel is
        ' hidden, and ResumeLayout has to be called before leaving so it matches the SuspendLayout
        ' above.
        If C_스크립_실행_폼.C_작동중 Then
            셋_설정_모두숨기기2()
            Me.ResumeLayout()
            Exit Sub
        End If

        Select Case V_선택노드.TYPE
            Case 타입리스트(0) : 셋_속성_타입콤보_설정(타입리스트(0))
            ' Types 1, 2 and 17 share the editor layout of type 1.
            Case 타입리스트(1), 타입리스트(2), 타입리스트(17) : 셋_속성_타입콤보_설정(타입리스트(1))
            Case 타입리스트(3) : 셋_속성_타입콤보_설정(타입리스트(3))
            Case 타입리스트(4)
                If V_선택노드.EXT2 = "0" Then
                    S_속성_기타_상수_체크.ForeColor = Color.Black
                Else
                    S_속성_기타_상수_체크.ForeColor = Color.White
                End If
                셋_속성_타입콤보_설정(타입리스트(4))
            Case 타입리스트(5)
                If V_선택노드.EXT2 = "0" Then
                    S_속성_기타_수행후복귀_체크.ForeColor = Color.Black
                Else
                    S_속성_기타_수행후복귀_체크.ForeColor = Color.White
                End If
                셋_속성_타입콤보_설정(타입리스트(5))
            Case 타입리스트(6) : 셋_속성_타입콤보_설정(타입리스트(6))
            Case 타입리스트(7) : 셋_속성_타입콤보_설정(타입리스트(7))
            Case 타입리스트(8) : 셋_속성_타입콤보_설정(타입리스트(8))
            Case 타입리스트(9)
                ' Only type 9 also treats an empty EXT2 like "0"; the other types turn the label
                ' black only for exactly "0".
                If V_선택노드.EXT2 = "0" Or V_선택노드.EXT2 = "" Then
                    S_속성_기타_상수_체크.ForeColor = Color.Black
                Else
                    S_속성_기타_상수_체크.ForeColor = Color.White
                End If
                셋_속성_타입콤보_설정(타입리스트(9))

            Case 타입리스트(10) : 셋_속성_타입콤보_설정(타입리스트(10))

            Case 타입리스트(11) : 셋_속성_타입콤보_설정(타입리스트(11))
            Case 타입리스트(12)
                If V_선택노드.EXT2 = "0" Then
                    S_속성_기타_상수_체크.ForeColor = Color.Black
                Else
                    S_속성_기타_상수_체크.ForeColor = Color.White
                End If
                셋_속성_타입콤보_설정(타입리스트(12))
            Case 타입리스트(13) : 셋_속성_타입콤보_설정(타입리스트(13))
            Case 타입리스트(14)
                If V_선택노드.EXT2 = "0" Then
                    S_속성_기타_상수_체크.ForeColor = Color.Black
                Else
                    S_속성_기타_상수_체크.ForeColor = Color.White
                End If
                셋_속성_타입콤보_설정(타입리스트(14))
            Case 타입리스트(15) : 셋_속성_타입콤보_설정(타입리스트(15))
            Case 타입리스트(16) : 셋_속성_타입콤보_설정(타입리스트(16))
            Case 타입리스트(18) : 셋_속성_타입콤보_설정(타입리스트(18))
            Case 타입리스트(19) : 셋_속성_타입콤보_설정(타입리스트(19))
            Case 타입리스트(20) : 셋_속성_타입콤보_설정(타입리스트(20))
            Case 타입리스트(21)
                If V_선택노드.EXT2 = "0" Then
                    S_속성_기타_상수_체크.ForeColor = Color.Black
                Else
                    S_속성_기타_상수_체크.ForeColor = Color.White
                End If
                셋_속성_타입콤보_설정(타입리스트(21))
            Case 타입리스트(22) : 셋_속성_타입콤보_설정(타입리스트(22))
            Case 타입리스트(23) : 셋_속성_타입콤보_설정(타입리스트(23))
            Case 타입리스트(24) : 셋_속성_타입콤보_설정(타입리스트(24))
            Case 타입리스트(25) : 셋_속성_타입콤보_설정(타입리스트(25))

        End Select

        If V_선택노드.TYPE = 타입리스트(20) Then   '멀티스크린샷
            C_스크립_프리뷰_폼.마우스배열좌표 = V_선택노드.XYXY  '바탕 좌표 세팅
            C_스크립_프리뷰_폼.표시렉트1 = New Rectangle(0, 0, 0, 0)
            ' The grid size comes from the text boxes, not the node; Val gives 0 for empty or
            ' non-numeric text, so "3" and "" become Size(3, 0).
            C_스크립_프리뷰_폼.마우스배열갯수 = New Size(Val(S_속성_다중_가로갯수.Text), Val(S_속성_다중_세로갯수.Text))
            Dim 타깃1 As New L_TREENode
            Dim 찾은레벨 As Integer
            Try  '루틴을 돌릴때마다 변수가 바뀌는 문제가있어서 별도변수에 먼저대입하여 사용
                타깃1 = C_스크립.배열검색2노드_루틴(V_선택노드.VAL1, "0", 찾은레벨, -99)
                C_스크립_프리뷰_폼.마우스배열메인 = 타깃1.XYXY
            Catch EX As Exception
                C_스크립_프리뷰_폼.마우스배열메인 = New Rectangle(0, 0, 0, 0)
            End Try
            Try  '루틴을 돌릴때마다 변수가 바뀌는 문제가있어서 별도변수에 먼저대입하여 사용
                타깃1 = C_스크립.배열검색2노드_루틴(V_선택노드.VAL2, "0", 찾은레벨, -99)
                C_스크립_프리뷰_폼.마우스배열서브 = 타깃1.XYXY
            Catch EX As Exception
                C_스크립_프리뷰_폼.마우스배열서브 = New Rectangle(0, 0, 0, 0)
            End Try
            ' Each lookup falls back to empty rectangles on its own, so one missing target does
            ' not clear the others.
            Try  '루틴을 돌릴때마다 변수가 바뀌는 문제가있어서 별도변수에 먼저대입하여 사용
                타깃1 = C_스크립.배열검색2노드_루틴(V_선택노드.OPT3, "0", 찾은레벨, -99)
                ' With the duplicate check off, both the keep and duplicate areas stay empty even
                ' when the lookup succeeds.
                If S_속성_다중_중복_체크.Checked Then
                    C_스크립_프리뷰_폼.마우스배열보관 = 타깃1.XYXY
                Else
                    C_스크립_프리뷰_폼.마우스배열보관 = New Rectangle(0, 0, 0, 0)
                End If
                If S_속성_다중_중복_체크.Checked Then
                    C_스크립_프리뷰_폼.마우스배열중복 = 타깃1.XYWH
                Else
                    C_스크립_프리뷰_폼.마우스배열중복 = New Rectangle(0, 0, 0, 0)
                End If

            Catch EX As Exception
                C_스크립_프리뷰_폼.마우스배열보관 = New Rectangle(0, 0, 0, 0)
                C_스크립_프리뷰_폼.마우스배열중복 = New Rectangle(0, 0, 0, 0)
                타깃1 = Nothing
            End Try

            ' The list is cleared first, so a failed or childless lookup leaves it empty instead
            ' of holding the previous step's areas.
            C_스크립_프리뷰_폼.마우스배열대화창.Clear()

            Try
                ' Only a target below the root level contributes its children's XYWH areas.
                If 타깃1.Level > 0 Then
                    If 타깃1.Nodes.Count > 0 Then
                        Dim 임시노드 As New L_TREENode
                        For I As Integer = 0 To 타깃1.Nodes.Count - 1
                            임시노드 = 타깃1.Nodes(I)
                            C_스크립_프리뷰_폼.마우스배열대화창.Add(임시노드.XYWH)
                        Next
                    End If
                End If
            Catch ex As Exception

            End Try

            C_스크립_프리뷰_폼.프리뷰_속성_온오프(1)

            C_스크립_프리뷰_폼.임시멀티 = New Rectangle(-1, -1, 0, 0)
            C_스크립_프리뷰_폼.임시배열 = New Rectangle(-1, -1, 0, 0)
            C_스크립_프리뷰_폼.임시보관 = New Rectangle(-1, -1, 0, 0)
            C_스크립_프리뷰_폼.임시세컨 = New Rectangle(-1, -1, 0, 0)
            ' With 3 and 4 in the grid boxes the summary starts "행열 : 3×4".
            Dim 정보표시 As String
            정보표시 = "행열 : " & S_속성_다중_가로갯수.Text & "×" & S_속성_다중_세로갯수.Text & "    " & _
                         "드래그 : " & S_속성_다중_드래그방향.SelectedItem & " " & S_속성_다중_드래그횟수.Text & "회" & "   " & S_속성_다중_드래그거리.Text & "%" & "    "
            정보표시 = 정보표시 & "선택갯수 : " & S_속성_다중_검색명령.SelectedItem & "개" & "    동일아이템 : " & IIf(S_속성_다중_중복_체크.Checked, "중복 제외", "중복 무시")

            ' Mode 1 fills the summary panel and mode 0 at the other branch clears it, so the
            ' panel always matches the selected type.
            C_속성_멀티스샷_폼.멀티_속성채우기(1, V_선택노드.XYXY, V_선택노드.VAL1, V_선택노드.VAL2, V_선택노드.OPT3, 정보표시)
            C_스크립_프리뷰_폼.미리보기_창.Refresh()
        Else
            C_스크립_프리뷰_폼.프리뷰_속성_온오프(0)
            C_스크립_프리뷰_폼.마우스배열대화창.Clear()
            C_스크립_프리뷰_폼.마우스배열좌표 = New Rectangle(0, 0, 0, 0)
            C_스크립_프리뷰_폼.표시렉트1 = New Rectangle(0, 0, 0, 0)
            C_스크립_프리뷰_폼.표시좌표1 = V_선택노드.XYXY  '출력창 바탕 px(xd,yd,xr,YR)
            C_스크립_프리뷰_폼.표시좌표기준 = V_선택노드.XYDEF '출력창 바탕 % (xd,yd,xr,YR)
            C_스크립_프리뷰_폼.표시렉트기준 = 1
            C_스크립_프리뷰_폼.임시멀티 = New Rectangle(-1, -1, 0, 0)
            C_스크립_프리뷰_폼.임시배열 = New Rectangle(-1, -1, 0, 0)
            C_스크립_프리뷰_폼.임시보관 = New Rectangle(-1, -1, 0, 0)
            C_스크립_프리뷰_폼.임시세컨 = New Rectangle(-1, -1, 0, 0)
            C_스크립_프리뷰_폼.최근_활성창 = 3
            C_속성_멀티스샷_폼.멀티_속성채우기(0, New Rectangle(0, 0, 0, 0), "", "", "", "")
            C_스크립_프리뷰_폼.미리보기_창.Refresh()
        End If

        Me.ResumeLayout()
    End Sub

    Private Sub S_이동_뽑기_라벨_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles S_속성_스크립트_스포이드_버튼.Click
        ' Clicking again while a pick tool 7, 8 or 12 is on switches it off; otherwise a tool is
        ' chosen only for types 7, 8 and 12.
        If C_스크립_메인_폼.V_현재잡업툴 = 7 Or C_스크립_메인_폼.V_현재잡업툴 = 8 Or C_스크립_메인_폼.V_현재잡업툴 = 12 Then
            C_스크립_메인_폼.V_현재잡업툴 = 0
            C_스크립_메인_폼.픽쳐박스.Cursor = Cursors.Default
        Else
            If S_속성_타입_콤보.SelectedItem = 타입리스트(7) Then C_스크립_메인_폼.V_현재잡업툴 = 7 '토클1 이너선
            If S_속성_타입_콤보.SelectedItem = 타입리스트(8) Then C_스크립_메인_폼.V_현재잡업툴 = 8 '토클2 이너선
            If S_속성_타입_콤보.SelectedItem = 타입리스트(12) Then C_스크립_메인_폼.V_현재잡업툴 = 12 '트레인겐 자리
            If C_스크립_메인_폼.V_현재잡업툴 = 7 Or C_스크립_메인_폼.V_현재잡업툴 = 8 Or C_스크립_메인_폼.V_현재잡업툴 = 12 Then
                C_스크립_메인_폼.픽쳐박스.Cursor = Cursors.Hand
            End If
        End If

        C_스크립_메인_폼.픽쳐박스.Refresh()
    End Sub

    Private Sub 스크립설정_폼_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseDown
        눌림 = True
        폼이동좌표 = New Rectangle(e.X, e.Y, Me.Location.X, Me.Location.Y)
    End Sub
End Class
