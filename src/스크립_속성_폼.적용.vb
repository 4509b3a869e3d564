Imports System.Drawing
Imports System.Drawing.Imaging

Partial Public Class 스크립_속성_폼
    Inherits System.Windows.Forms.Form

    '_____________________________________________스크립트_스크르샷_영역__________________________________________


    Private Sub S스크립트_적용_버튼_Click(sender As System.Object, e As System.EventArgs) Handles S스크립트_적용_버튼.Click
        C_스크립_메인_폼.포커스.Focus()
        Try

            ' Level 0 leaves the sub entirely, so nothing below runs, including the tree copy, the
            ' redraw and the edited flag.
            If V_선택레벨 = 0 Then
                Exit Sub
            End If

            V_루트노드 = C_스크립_메인_폼.TreeView4.Nodes(0)

            If V_선택레벨 < 2 Then ''''''''''''''''''' 서브 이상
                Dim 중복인덱스 As Integer = 0

                ' Sub names can't contain spaces, and a name that Val reads as a nonzero number
                ' gets a leading underscore. For example, "12 run" becomes "12_run", Val gives 12,
                ' and the name becomes "_12_run". "0abc" gives 0 and is left as is.
                S_속성_이름_라벨.Text = S_속성_이름_라벨.Text.Replace(" ", "_")
                Dim 이름세자리 As Double = Val(S_속성_이름_라벨.Text)

                If 이름세자리.ToString <> 0 Then : S_속성_이름_라벨.Text = "_" & S_속성_이름_라벨.Text : End If

                트리이름으로검색_루틴(0, V_루트노드, S_속성_이름_라벨.Text, 중복인덱스)

                ' Any duplicate count aborts before the node is touched. Only the label text has
                ' been changed by this point.
                If 중복인덱스 > 0 Then
                    MsgBox("중복된 이름입니다.")
                    Exit Sub
                End If

                ' Renaming updates the calls that point to this node. Sub nodes then take the new
                ' text as their Name, so Name equals Text for levels 0 and 1.
                If V_선택노드.Text <> S_속성_이름_라벨.Text Then                             ' 콜이름 변경되면
                    C_스크립_메인_폼.셋_이동호출명_변경(V_선택노드.Name, S_속성_이름_라벨.Text, S_속성_이름_라벨.Text)
                End If
                V_선택노드.Name = S_속성_이름_라벨.Text
            Else
                If V_선택노드.Text <> S_속성_이름_라벨.Text Then                             ' 콜이름 변경되면
                    ' Step nodes keep their existing Name, which is passed as the third argument
                    ' in place of the new text.
                    C_스크립_메인_폼.셋_이동호출명_변경(V_선택노드.Name, S_속성_이름_라벨.Text, V_선택노드.Name)
                End If
            End If


            V_선택노드.Text = S_속성_이름_라벨.Text
            V_선택노드.TYPE = S_속성_타입_콤보.Text
            ' Subs always get REMARK "0". The comment checkbox only applies to steps at level 2
            ' and below.
            If V_선택레벨 < 2 Then
                V_선택노드.REMARK = "0"
            ElseIf S_속성_주석체크.Checked = True Then
                V_선택노드.REMARK = "1"
            Else
                V_선택노드.REMARK = "0"
            End If

            ' Every field is cleared before the type switch, so fields the new type doesn't use
            ' never keep values from the step's previous type. XYDEF falls back to the script's
            ' default reference point.
            V_선택노드.XYXY.X = 0
            V_선택노드.XYXY.Y = 0
            V_선택노드.XYXY.Width = 0
            V_선택노드.XYXY.Height = 0
            V_선택노드.VAL1 = ""
            V_선택노드.VAL2 = ""
            V_선택노드.EXT1 = ""
            V_선택노드.EXT2 = ""
            V_선택노드.REPT = ""
            V_선택노드.ETC1 = ""
            V_선택노드.ETC2 = ""
            V_선택노드.ETC3 = ""
            V_선택노드.OPT1 = ""
            V_선택노드.OPT2 = ""
            V_선택노드.OPT3 = ""
            V_선택노드.LOG = ""
            V_선택노드.DELAY = 0
            V_선택노드.XYDEF = C_스크립.스크립기준좌표

            Select Case V_선택노드.TYPE
                Case 타입리스트(0)
                    If V_선택레벨 <= 1 Then

                        ' At sub level, the first sub (index 0) is always "일반서브", whatever the
                        ' combo shows.
                        If V_선택인덱스 = 0 Then
                            V_선택노드.VAL1 = "일반서브"
                        Else
                            V_선택노드.VAL1 = S_속성_내용1_콤보.SelectedItem

                        End If
                    Else
                        V_선택노드.VAL1 = "일반서브"
                    End If
                Case 타입리스트(1), 타입리스트(2), 타입리스트(17)   '''''''''''화면검색 화면 딜레이 딜레이범위 탭이동
                    V_선택노드.VAL1 = S_속성_내용1_콤보.SelectedItem
                    V_선택노드.VAL2 = S_속성_내용2_콤보.SelectedItem
                    V_선택노드.XYXY.X = S_속성_X1_라벨.Text
                    V_선택노드.XYXY.Y = S_속성_Y1_라벨.Text
                    V_선택노드.XYXY.Width = S_속성_X2_라벨.Text
                    V_선택노드.XYXY.Height = S_속성_Y2_라벨.Text
                    V_선택노드.XYDEF = S_속성_기준_옵션.선택기준

                    If S_속성_좌표1_옵션.Checked = True Then
                        V_선택노드.EXT1 = "0"
                    ElseIf S_속성_좌표2_옵션.Checked = True Then
                        V_선택노드.EXT1 = "1"
                    ElseIf S_속성_좌표3_옵션.Checked = True Then
                        V_선택노드.EXT1 = "2"
                    ElseIf S_속성_좌표4_옵션.Checked = True Then
                        V_선택노드.EXT1 = "3"
                    ElseIf S_속성_좌표5_옵션.Checked = True Then
                        V_선택노드.EXT1 = "4"
                    End If
                    V_선택노드.ETC1 = Str(S_속성_클릭방식_콤보.SelectedIndex)
                    V_선택노드.REPT = S_속성_기타_검색반복횟수_라벨.Value

                    C_스크립_프리뷰_폼.표시좌표1 = V_선택노드.XYXY
                    C_스크립_프리뷰_폼.표시좌표기준 = V_선택노드.XYDEF
                    C_스크립_프리뷰_폼.표시렉트기준 = 1
                    C_스크립_프리뷰_폼.표시렉트1 = New Rectangle(0, 0, 0, 0)
                    C_스크립_프리뷰_폼.마우스배열좌표 = New Rectangle(0, 0, 0, 0)
                    C_스크립_프리뷰_폼.미리보기_창.Refresh()

                Case 타입리스트(3)                           ''''''''''''드레그
                    V_선택노드.VAL1 = S_속성_내용1_콤보.SelectedItem
                    V_선택노드.XYXY.X = S_속성_X1_라벨.Text
                    V_선택노드.XYXY.Y = S_속성_Y1_라벨.Text
                    V_선택노드.XYXY.Width = S_속성_X2_라벨.Text
                    V_선택노드.XYXY.Height = S_속성_Y2_라벨.Text
                    V_선택노드.XYDEF = S_속성_기준_옵션.선택기준
                    V_선택노드.EXT1 = S_속성_구분1_콤보.SelectedItem
                    V_선택노드.REPT = S_속성_기타_검색반복횟수_라벨.Value

                Case 타입리스트(4)                          ''''''''''''클릭
                    V_선택노드.VAL1 = S_속성_내용1_콤보.SelectedItem
                    V_선택노드.EXT1 = S_속성_구분1_콤보.SelectedItem

                    ' The constant option is read from its ForeColor, not from Checked. Black
                    ' stores the typed text with EXT2 "0". Any other color stores the selected
                    ' item with EXT2 "1".
                    If S_속성_기타_상수_체크.ForeColor = Color.Black Then
                        V_선택노드.VAL2 = S_속성_내용2_콤보.Text
                        V_선택노드.EXT2 = "0"
                    Else
                        V_선택노드.VAL2 = S_속성_내용2_콤보.SelectedItem
                        V_선택노드.EXT2 = "1"
                    End If

                Case 타입리스트(5)                          ''''''''''''라인
                    V_선택노드.VAL1 = S_속성_내용1_콤보.SelectedItem
                    V_선택노드.VAL2 = S_속성_내용2_콤보.SelectedItem
                    V_선택노드.EXT1 = S_속성_구분1_콤보.SelectedItem

                    If S_속성_기타_수행후복귀_체크.ForeColor = Color.Black Then
                        V_선택노드.EXT2 = "0"
                    Else
                        V_선택노드.EXT2 = "1"
                    End If

                    V_선택노드.REPT = S_속성_기타_검색반복횟수_라벨.Value
                    V_선택노드.XYXY.X = S_속성_X1_라벨2.Text
                    V_선택노드.XYXY.Y = S_속성_Y1_라벨2.Text
                    V_선택노드.XYXY.Width = S_속성_X2_라벨2.Text
                    V_선택노드.XYXY.Height = S_속성_Y2_라벨2.Text
                    V_선택노드.XYDEF = S_속성_기준_옵션2.선택기준

                    If S_속성_좌표_드래그_체크.Checked = True Then : V_선택노드.ETC3 = "1" : Else : V_선택노드.ETC3 = "0" : End If

                    Dim 임시변수2 As String = Trim(Str(S_속성_검색옵션_콤보.SelectedIndex))
                    Dim 임시변수1 As String = Trim(Str(S_속성_검색타입_콤보.SelectedIndex + 1))
                    ' This packs the search type index plus one and the search option index into
                    ' one string. For example, type 0 and option 3 give "13". Both are read by
                    ' position, so an index of 10 or more changes the width.
                    V_선택노드.ETC1 = 임시변수1 & 임시변수2
                    V_선택노드.ETC2 = Str(S_속성_클릭방식_콤보.SelectedIndex)

                    If Not S_속성_구분1_콤보.Items.Contains("화면 찾기") Then S_속성_구분1_콤보.Items.Add("화면 찾기")

                    ' The preview is refreshed only when the option selected is "화면 찾기".
                    If V_선택노드.EXT1 = "화면 찾기" Then
                        C_스크립_프리뷰_폼.표시좌표1 = V_선택노드.XYXY
                        C_스크립_프리뷰_폼.표시좌표기준 = V_선택노드.XYDEF
                        C_스크립_프리뷰_폼.표시렉트1 = New Rectangle(0, 0, 0, 0)
                        C_스크립_프리뷰_폼.마우스배열좌표 = New Rectangle(0, 0, 0, 0)
                        C_스크립_프리뷰_폼.미리보기_창.Refresh()

                    End If

                Case 타입리스트(6)
                    V_선택노드.VAL1 = S_속성_내용1_콤보.Text
                    V_선택노드.VAL2 = S_속성_내용2_콤보.SelectedItem
                Case 타입리스트(7)
                    V_선택노드.VAL1 = S_속성_내용1_콤보.SelectedItem
                    ' The selection is also kept in the combo's Tag, which the sub-call case reads
                    ' back as its key.
                    S_속성_내용1_콤보.Tag = S_속성_내용1_콤보.SelectedItem
                    V_선택노드.VAL2 = S_속성_내용1_콤보.SelectedItem

                Case 타입리스트(8)                          ''' 서브 호출
                    ' VAL2 keeps the Tag key, and VAL1 holds the tree text looked up from it.
                    V_선택노드.VAL1 = C_스크립_메인_폼.겟_트리텍스트_가져오기(S_속성_내용1_콤보.Tag)
                    V_선택노드.VAL2 = S_속성_내용1_콤보.Tag

                Case 타입리스트(9)                                    'ctrl

                    V_선택노드.VAL1 = S_속성_내용1_콤보.SelectedItem

                    If S_속성_기타_상수_체크.ForeColor = Color.Black Then
                        V_선택노드.VAL2 = S_속성_내용2_콤보.Text
                        V_선택노드.EXT2 = "0"
                    Else
                        V_선택노드.VAL2 = S_속성_내용2_콤보.SelectedItem
                        V_선택노드.EXT2 = "1"
                    End If

                    V_선택노드.REPT = S_속성_기타_검색반복횟수_라벨.Value

                Case 타입리스트(10)
                    V_선택노드.EXT1 = S_속성_구분1_콤보.SelectedItem
                Case 타입리스트(11)
                    V_선택노드.VAL1 = S_속성_내용1_콤보.SelectedItem

                Case 타입리스트(12)
                    V_선택노드.VAL1 = S_속성_내용1_콤보.SelectedItem
                    S_속성_내용1_콤보.Tag = S_속성_내용1_콤보.SelectedItem

                    V_선택노드.ETC1 = S_속성_내용1_콤보.SelectedItem

                    V_선택노드.EXT1 = S_속성_구분1_콤보.SelectedItem

                    If S_속성_기타_상수_체크.ForeColor = Color.Black Then
                        V_선택노드.VAL2 = S_속성_내용2_콤보.Text
                        V_선택노드.EXT2 = "0"
                    Else
                        V_선택노드.VAL2 = S_속성_내용2_콤보.SelectedItem
                        V_선택노드.EXT2 = "1"
                    End If

                Case 타입리스트(13)
                    V_선택노드.VAL1 = S_속성_내용1_콤보.SelectedItem
                    V_선택노드.EXT1 = S_속성_구분1_콤보.SelectedItem

                Case 타입리스트(14)
                    If S_속성_기타_상수_체크.ForeColor = Color.Black Then
                        V_선택노드.VAL1 = S_속성_내용2_콤보.Text
                        V_선택노드.EXT2 = "0"
                    Else
                        V_선택노드.VAL1 = S_속성_내용2_콤보.SelectedItem
                        V_선택노드.EXT2 = "1"
                    End If
                    V_선택노드.EXT1 = S_속성_구분1_콤보.SelectedItem
                    V_선택노드.ETC1 = S_속성_구분2_콤보.SelectedItem

                Case 타입리스트(15)
                    V_선택노드.VAL1 = S_속성_내용1_콤보.Text
                Case 타입리스트(16)
                    ' EXT2 holds the trimmed option index. Index 0 takes the typed text, and any
                    ' other index takes the selected item.
                    V_선택노드.EXT2 = Trim(Str(S_속성_구분1_콤보.SelectedIndex))

                    If S_속성_구분1_콤보.SelectedIndex = 0 Then
                        V_선택노드.VAL2 = S_속성_내용2_콤보.Text
                    Else
                        V_선택노드.VAL2 = S_속성_내용2_콤보.SelectedItem
                    End If

                Case 타입리스트(18)
                    V_선택노드.EXT1 = S_속성_구분1_콤보.SelectedItem
                Case 타입리스트(19)
                    V_선택노드.VAL1 = S_속성_내용1_콤보.SelectedItem
                    V_선택노드.VAL2 = S_속성_내용2_콤보.SelectedItem
                Case 타입리스트(20)
                    V_선택노드.XYDEF = S_속성_다중_기준점.선택기준

                    V_선택노드.XYXY.X = S_속성_다중_좌표X.Text
                    V_선택노드.XYXY.Y = S_속성_다중_좌표Y.Text
                    V_선택노드.XYXY.Width = S_속성_다중_좌표W.Text
                    V_선택노드.XYXY.Height = S_속성_다중_좌표H.Text
                    ' Format is columns-rows-direction-duplicate. For example, 3 by 2 with
                    ' duplicates excluded gives "3-2-<direction tag>-1".
                    V_선택노드.OPT1 = S_속성_다중_가로갯수.Text & "-" & S_속성_다중_세로갯수.Text & "-" & S_속성_다중_검색방향.Tag & "-" & IIf(S_속성_다중_중복_체크.Checked = True, "1", "0")
                    V_선택노드.OPT2 = S_속성_다중_항목범위1.Tag & "-" & S_속성_다중_항목범위2.Tag
                    V_선택노드.VAL1 = S_속성_다중_내용1.SelectedItem
                    V_선택노드.VAL2 = S_속성_다중_내용2.SelectedItem
                    V_선택노드.OPT3 = S_속성_다중_이벤트_콤보.SelectedItem

                    V_선택노드.ETC1 = S_속성_다중_드래그방향.SelectedIndex
                    ' Format is count-distance, for example "4-50" for 4 drags of 50%.
                    V_선택노드.ETC2 = S_속성_다중_드래그횟수.Text & "-" & S_속성_다중_드래그거리.Text                 ' drag

                    V_선택노드.ETC3 = S_속성_다중_검색명령.SelectedItem                                           ' 저장
                    V_선택노드.EXT1 = S_속성_다중_연산자_콤보.SelectedItem
                    V_선택노드.EXT2 = S_속성_다중_비교값_콤보.Text

                    C_스크립_프리뷰_폼.마우스배열좌표 = V_선택노드.XYXY
                    C_스크립_프리뷰_폼.표시렉트1 = New Rectangle(0, 0, 0, 0)


                    ' Non-numeric counts turn into 0 through Val, which gives an empty grid.
                    C_스크립_프리뷰_폼.마우스배열갯수 = New Size(Val(S_속성_다중_가로갯수.Text), Val(S_속성_다중_세로갯수.Text))
                    Dim 임시노드 As New L_TREENode                                                              ' 메인화면의 좌표 가져오기
                    Dim 임시카운드 As Integer

                    ' Each lookup that fails only blanks its own preview box, so the other boxes
                    ' are still drawn.
                    Try
                        임시노드 = C_스크립.배열검색2노드_루틴(V_선택노드.VAL1, "0", 임시카운드, -99)
                        C_스크립_프리뷰_폼.마우스배열메인 = 임시노드.XYXY
                    Catch ex As Exception
                        C_스크립_프리뷰_폼.마우스배열메인 = New Rectangle(0, 0, 0, 0)
                    End Try

                    Try
                        임시노드 = C_스크립.배열검색2노드_루틴(V_선택노드.VAL2, "0", 임시카운드, -99)
                        C_스크립_프리뷰_폼.마우스배열서브 = 임시노드.XYXY
                    Catch ex As Exception
                        C_스크립_프리뷰_폼.마우스배열서브 = New Rectangle(0, 0, 0, 0)
                    End Try

                    Try
                        임시노드 = C_스크립.배열검색2노드_루틴(V_선택노드.OPT3, "0", 임시카운드, -99)
                        If S_속성_다중_중복_체크.Checked = True Then
                            C_스크립_프리뷰_폼.마우스배열보관 = 임시노드.XYXY
                        Else
                            C_스크립_프리뷰_폼.마우스배열보관 = New Rectangle(0, 0, 0, 0)
                        End If

                        If S_속성_다중_중복_체크.Checked = True Then
                            C_스크립_프리뷰_폼.마우스배열중복 = 임시노드.XYWH
                        Else
                            C_스크립_프리뷰_폼.마우스배열중복 = New Rectangle(0, 0, 0, 0)
                        End If

                    Catch ex As Exception
                        C_스크립_프리뷰_폼.마우스배열보관 = New Rectangle(0, 0, 0, 0)
                    End Try

                    ' The list is cleared first. An error while filling it leaves it empty or
                    ' partly filled.
                    C_스크립_프리뷰_폼.마우스배열대화창.Clear()
                    Try
                        If 임시노드.Level > 0 Then
                            If 임시노드.Nodes.Count > 0 Then
                                Dim 임시바인드 As L_TREENode = New L_TREENode

                                For i As Integer = 0 To 임시노드.Nodes.Count - 1
                                    임시바인드 = 임시노드.Nodes.Item(i)
                                    C_스크립_프리뷰_폼.마우스배열대화창.Add(임시바인드.XYWH)
                                Next
                            End If
                        End If
                    Catch ex As Exception

                    End Try

                    C_스크립_프리뷰_폼.프리뷰_속성_온오프(1)

                    C_스크립_프리뷰_폼.임시멀티 = New Rectangle(-1, -1, 0, 0) : C_스크립_프리뷰_폼.임시배열 = New Rectangle(-1, -1, 0, 0) : C_스크립_프리뷰_폼.임시보관 = New Rectangle(-1, -1, 0, 0) : C_스크립_프리뷰_폼.임시세컨 = New Rectangle(-1, -1, 0, 0)

                    Dim 멀티텍스트 As String                        ' color


                    멀티텍스트 = "행열 : " & S_속성_다중_가로갯수.Text & "×" & S_속성_다중_세로갯수.Text & "    드래그 : " &
                        S_속성_다중_드래그방향.SelectedItem & " " & S_속성_다중_드래그횟수.Text & "회   " & S_속성_다중_드래그거리.Text & "%    "

                    멀티텍스트 = 멀티텍스트 & "선택갯수 : " & S_속성_다중_검색명령.SelectedItem & "개    동일아이템 : " & IIf(S_속성_다중_중복_체크.Checked = True, "중복 제외", "중복 무시")

                    C_속성_멀티스샷_폼.멀티_속성채우기(1, V_선택노드.XYXY, V_선택노드.VAL1, V_선택노드.VAL2, V_선택노드.OPT3, 멀티텍스트)

                    C_스크립_프리뷰_폼.미리보기_창.Refresh()


                Case 타입리스트(21)
                    If S_속성_기타_상수_체크.ForeColor = Color.Black Then
                        V_선택노드.VAL2 = S_속성_내용2_콤보.Text
                        V_선택노드.EXT2 = "0"
                    Else
                        V_선택노드.VAL2 = S_속성_내용2_콤보.SelectedItem
                        V_선택노드.EXT2 = "1"
                    End If
                Case 타입리스트(22)                          ' 쓰기

                    V_선택노드.VAL1 = S_속성_내용1_콤보.SelectedItem

                    V_선택노드.VAL2 = S_속성_내용2_콤보.SelectedItem
                    V_선택노드.EXT1 = S_속성_구분1_콤보.SelectedItem

                Case 타입리스트(23)
                    V_선택노드.VAL1 = S_속성_내용1_콤보.Text
                    V_선택노드.VAL2 = S_속성_내용2_콤보.SelectedItem

                Case 타입리스트(24)
                    V_선택노드.VAL1 = S_속성_내용1_콤보.Text
                    V_선택노드.VAL2 = S_속성_내용2_콤보.SelectedItem

                Case 타입리스트(25)
                    If S_속성_기타_상수_체크.ForeColor = Color.Black Then
                        V_선택노드.VAL1 = S_속성_내용2_콤보.Text
                        V_선택노드.EXT2 = "0"
                    Else
                        V_선택노드.VAL1 = S_속성_내용2_콤보.SelectedItem
                        V_선택노드.EXT2 = "1"
                    End If
                    V_선택노드.EXT1 = S_속성_구분1_콤보.SelectedItem



            End Select

            ' These three are set after the switch, so they apply to every type. DELAY replaces
            ' the 0 set above.
            If S_속성_로그_라벨.Checked = True Then : V_선택노드.LOG = "1" : Else : V_선택노드.LOG = "0" : End If
            V_선택노드.COMMET = S스크립트_참고_라벨.Text
            V_선택노드.DELAY = S_속성_딜레이_라벨.Value


        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub
        End Try


        ' Any exception in the block above is reported and leaves the sub, so this copy only runs
        ' once every field has been set. For example, a non-numeric coordinate label leaves the
        ' tree node as it was.
        Try
            Dim 셀바인드 As C_TREENode = C_스크립_메인_폼.TreeView4.SelectedNode

            셀바인드.셋_카피(V_선택노드)


            셀바인드.Text = V_선택노드.Text
            셀바인드.Name = V_선택노드.Name

        Catch ex As Exception

        End Try

        ' The redraw and the edited flag run on every path except the early exits.
        C_스크립_메인_폼.트리_렉트_계산루틴()
        C_스크립_메인_폼.픽쳐박스.Refresh()
        C_스크립_메인_폼.스크립편집중 = True

    End Sub

End Class
