Imports System.Drawing.Imaging
Imports tessnet2_32

Partial Public Class 스크립_속성_폼
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills the property panel for step type 타입명. It clears the option lists, fills the ones
    ''' this type uses, loads the selected node's saved values, sets tooltips and shows the
    ''' matching panels. The comment, log flag and delay are loaded for every type at the end.
    ''' </summary>
    Private Sub 셋_속성_타입콤보_설정(ByVal 타입명 As String)

        셋_설정_모두숨기기()
        ' Every call rebuilds the lists from empty. Without these clears, items from the
        ' previously selected step would pile up.
        S_속성_내용1_콤보.Items.Clear()
        S_속성_내용2_콤보.Items.Clear()
        S_속성_구분1_콤보.Items.Clear()
        S_속성_구분2_콤보.Items.Clear()

        ' Only nodes below level 1 can change their type; level 1 nodes keep theirs fixed.
        If V_선택레벨 > 1 Then
            S_속성_타입_콤보.Enabled = True
        Else
            S_속성_타입_콤보.Enabled = False
        End If

        Dim I As Integer

        Select Case 타입명

            Case 타입리스트(0)

                S_속성_내용1_콤보.Items.Add("일반서브")
                '해당서브가 함수서브이면 8번째에서 분기
                If V_선택인덱스 > 0 Then
                    ' The extra sub kinds are offered only when V_선택인덱스 is above 0. At 0, only
                    ' "일반서브" can be chosen.
                    S_속성_내용1_콤보.Items.Add("함수서브")
                    S_속성_내용1_콤보.Items.Add("스킬서브")
                    S_속성_내용1_콤보.Items.Add("부팅서브")
                    S_속성_내용1_콤보.Items.Add("앱체크서브")
                End If

                툴팁.SetToolTip(S_속성_내용1_콤보, "서브 종류 선택")

                ' Only a level 1 node shows and keeps its saved sub kind. At deeper levels the
                ' kind is forced to "일반서브" and its panel is hidden.
                If V_선택레벨 = 1 Then
                    S_속성_내용1_콤보.SelectedItem = V_선택노드.VAL1
                    ' After the clears nothing is selected, so a saved value missing from the
                    ' list leaves index -1. This fallback to the first item repeats
                    ' throughout.
                    If S_속성_내용1_콤보.SelectedIndex < 0 Then S_속성_내용1_콤보.SelectedIndex = 0
                    S_속성_내용1_패널.Visible = True
                Else
                    S_속성_내용1_콤보.SelectedItem = "일반서브"
                    S_속성_내용1_패널.Visible = False
                End If

            Case 타입리스트(1), 타입리스트(2), 타입리스트(17)   '클릭, 더블클릭, 롱클릭 '10번째

                ' The fixed entries come first so "_지정_" is index 0. That way the empty-VAL1
                ' default and the unmatched fallback give the same item.
                S_속성_내용1_콤보.Items.Add("_지정_") '좌표입력
                S_속성_내용1_콤보.Items.Add("_시작아이콘_") '이미지첨부
                S_속성_내용1_콤보.Items.Add("_검색좌표_") '사용안함
                ' Separator entries are ordinary items and can be selected and saved like any
                ' name.
                S_속성_내용1_콤보.Items.Add("------------")

                For I = 0 To S_속성_좌표목록_콤보.Items.Count - 1
                    S_속성_내용1_콤보.Items.Add(S_속성_좌표목록_콤보.Items(I))
                Next

                S_속성_내용1_콤보.Items.Add("------------")

                For I = 0 To S_속성_이미지목록_콤보.Items.Count - 1
                    S_속성_내용1_콤보.Items.Add(S_속성_이미지목록_콤보.Items(I))
                Next

                S_속성_내용1_콤보.Items.Add("------------")

                ' There are always ten groups, "[클립그룹0]" to "[클립그룹9]". The brackets are part
                ' of the name, and saved values must match it exactly.
                For I = 0 To 9
                    S_속성_내용1_콤보.Items.Add("[클립그룹" & I & "]")
                Next


                ' 내용2 gets the same lists without the three fixed entries and the first
                ' separator, so one name sits at different indexes in the two combos.
                For I = 0 To S_속성_좌표목록_콤보.Items.Count - 1
                    S_속성_내용2_콤보.Items.Add(S_속성_좌표목록_콤보.Items(I))
                Next
                S_속성_내용2_콤보.Items.Add("------------")
                For I = 0 To S_속성_이미지목록_콤보.Items.Count - 1
                    S_속성_내용2_콤보.Items.Add(S_속성_이미지목록_콤보.Items(I))
                Next
                S_속성_내용2_콤보.Items.Add("------------")
                For I = 0 To 9
                    S_속성_내용2_콤보.Items.Add("[클립그룹" & I & "]")
                Next

                툴팁.SetToolTip(S_속성_내용1_콤보, "클릭/드래그할 좌표 또는 그룹명 선택")

                툴팁.SetToolTip(S_속성_내용2_콤보, "항목번호가 지정된 그룹명")

                툴팁.SetToolTip(S_속성_기타_검색반복횟수_라벨, "클릭/드래그 반복횟수")

                ' The second point's X and Y are kept in the Width and Height fields of XYXY.
                S_속성_X1_라벨.Text = V_선택노드.XYXY.X
                S_속성_Y1_라벨.Text = V_선택노드.XYXY.Y
                S_속성_X2_라벨.Text = V_선택노드.XYXY.Width
                S_속성_Y2_라벨.Text = V_선택노드.XYXY.Height

                If V_선택노드.VAL1 = "" Then
                    S_속성_내용1_콤보.SelectedItem = "_지정_"
                Else
                    S_속성_내용1_콤보.SelectedItem = V_선택노드.VAL1
                End If
                If S_속성_내용1_콤보.SelectedIndex < 0 Then S_속성_내용1_콤보.SelectedIndex = 0
                S_속성_내용2_콤보.SelectedItem = V_선택노드.VAL2
                If S_속성_내용2_콤보.SelectedIndex < 0 Then S_속성_내용2_콤보.SelectedIndex = 0

                ' For click types the constant check gets the plain icon and is disabled.
                S_속성_기타_상수_체크.Image = S_속성_기타_상수_아이콘.Image
                S_속성_기타_상수_체크.Enabled = False

                ' Val reads the leading number, so an empty or non-numeric ETC1 selects the
                ' first click mode. The fallback below only catches -1.
                S_속성_클릭방식_콤보.SelectedIndex = Val(V_선택노드.ETC1)
                If S_속성_클릭방식_콤보.SelectedIndex < 0 Then S_속성_클릭방식_콤보.SelectedIndex = 0

                S_속성_기준_옵션.선택기준 = V_선택노드.XYDEF
                ' EXT1 "0" to "4" checks one of five coordinate options, and "2" to "4" also
                ' show the 내용2 panel for a second target. Other values check none here.
                If V_선택노드.EXT1 = "0" Then
                    S_속성_좌표1_옵션.Checked = True
                ElseIf V_선택노드.EXT1 = "1" Then
                    S_속성_좌표2_옵션.Checked = True
                ElseIf V_선택노드.EXT1 = "2" Then
                    S_속성_좌표3_옵션.Checked = True
                    S_속성_내용2_패널.Visible = True
                ElseIf V_선택노드.EXT1 = "3" Then
                    S_속성_좌표4_옵션.Checked = True
                    S_속성_내용2_패널.Visible = True
                ElseIf V_선택노드.EXT1 = "4" Then
                    S_속성_좌표5_옵션.Checked = True
                    S_속성_내용2_패널.Visible = True
                End If

                ' Val turns an empty REPT into 0.
                S_속성_기타_검색반복횟수_라벨.Value = Val(V_선택노드.REPT)
                S_속성_기타_수행후복귀_체크.Enabled = False
                S_속성_기타옵션_패널.Visible = True

                셋_내용1_상황_콤보설정()

                S_속성_클릭방식_패널.Visible = True
                S_속성_내용1_패널.Visible = True
                S_속성_좌표_패널.Visible = True

            Case 타입리스트(3)  '줌 3번째

                S_속성_내용1_콤보.Items.Add("줌인")
                S_속성_내용1_콤보.Items.Add("줌아웃")
                S_속성_내용1_패널.Visible = True
                S_속성_내용1_콤보.SelectedItem = V_선택노드.VAL1
                If S_속성_내용1_콤보.SelectedIndex < 0 Then S_속성_내용1_콤보.SelectedIndex = 0

                S_속성_X1_라벨.Text = V_선택노드.XYXY.X
                S_속성_Y1_라벨.Text = V_선택노드.XYXY.Y
                S_속성_X2_라벨.Text = V_선택노드.XYXY.Width
                S_속성_Y2_라벨.Text = V_선택노드.XYXY.Height

                S_속성_기준_옵션.선택기준 = V_선택노드.XYDEF

                S_속성_구분1_콤보.Items.Add("빠르게")
                S_속성_구분1_콤보.Items.Add("부드럽게")
                S_속성_구분1_콤보.SelectedItem = V_선택노드.EXT1
                S_속성_구분1_패널.Width = 120
                If S_속성_구분1_콤보.SelectedIndex < 0 Then S_속성_구분1_콤보.SelectedIndex = 0

                툴팁.SetToolTip(S_속성_내용1_콤보, "줌 인/아웃 선택")

                툴팁.SetToolTip(S_속성_기타_검색반복횟수_라벨, "줌 인/아웃 반복횟수")

                툴팁.SetToolTip(S_속성_구분1_콤보, "줌 모션")

                ' Zoom hides the coordinate option buttons but keeps the coordinate panel
                ' itself shown and enabled.
                S_속성_좌표_옵션패널.Visible = False

                S_속성_좌표_패널.Visible = True
                S_속성_좌표_패널.Enabled = True
                S_속성_구분1_패널.Visible = True

                S_속성_기타_검색반복횟수_라벨.Value = Val(V_선택노드.REPT)
                S_속성_기타_수행후복귀_체크.Enabled = False
                S_속성_기타옵션_패널.Visible = True

            Case 타입리스트(4)   '4번째 판단

                For I = 0 To S_속성_좌표목록_콤보.Items.Count - 1
                    S_속성_내용1_콤보.Items.Add(S_속성_좌표목록_콤보.Items(I))
                Next
                S_속성_내용1_콤보.Items.Add("------------")
                For I = 0 To S_속성_이미지목록_콤보.Items.Count - 1
                    S_속성_내용1_콤보.Items.Add(S_속성_이미지목록_콤보.Items(I))
                Next
                S_속성_내용1_콤보.Items.Add("------------")
                For I = 0 To 9
                    S_속성_내용1_콤보.Items.Add("[클립그룹" & I & "]")
                Next
                S_속성_내용1_콤보.SelectedItem = V_선택노드.VAL1
                If S_속성_내용1_콤보.SelectedIndex < 0 Then S_속성_내용1_콤보.SelectedIndex = 0
                ' Besides six operators, the list holds three branch modes: the first two
                ' items and the last.
                S_속성_구분1_콤보.Items.Add("스크립트 분기")
                S_속성_구분1_콤보.Items.Add("대소 비교")
                S_속성_구분1_콤보.Items.Add("=")
                S_속성_구분1_콤보.Items.Add(">")
                S_속성_구분1_콤보.Items.Add(">=")
                S_속성_구분1_콤보.Items.Add("<")
                S_속성_구분1_콤보.Items.Add("<=")
                S_속성_구분1_콤보.Items.Add("<>")
                S_속성_구분1_콤보.Items.Add("범위 분기")

                툴팁.SetToolTip(S_속성_내용1_콤보, "판단에 사용될 그룹명 선택")
                툴팁.SetToolTip(S_속성_내용2_콤보, "판단에 사용될 그룹명 또는 값")
                툴팁.SetToolTip(S_속성_구분1_콤보, "판단 방식 선택")
                S_속성_구분1_패널.Width = 120
                S_속성_내용2_패널.Width = 350

                셋_속성_기타상수_체크_설정()
                S_속성_기타_상수_체크.Enabled = True

                S_속성_구분1_콤보.SelectedItem = V_선택노드.EXT1
                If S_속성_구분1_콤보.SelectedIndex < 0 Then S_속성_구분1_콤보.SelectedIndex = 0

                ' The constant check's ForeColor, read after the setup call above, decides how
                ' VAL2 is shown. Black puts it in as free text; any other color picks it from
                ' the list. Keep the setup call before this test.
                If S_속성_기타_상수_체크.ForeColor = Color.Black Then
                    S_속성_내용2_콤보.Text = V_선택노드.VAL2
                Else
                    S_속성_내용2_콤보.SelectedItem = V_선택노드.VAL2
                    If S_속성_내용2_콤보.SelectedIndex < 0 Then S_속성_내용2_콤보.SelectedIndex = 0
                End If


                S_속성_내용1_패널.Visible = True
                S_속성_구분1_패널.Visible = True

                S_속성_기타_상수_체크.Visible = True

            Case 타입리스트(5)  'gstar 5번째

                Dim 타입 As Integer
                Dim 참조 As Integer

                For I = 0 To S_속성_이미지목록_콤보.Items.Count - 1
                    S_속성_내용1_콤보.Items.Add(S_속성_이미지목록_콤보.Items(I))
                Next
                ' The clip groups are left out when the saved mode is "스샷 저장". This is decided
                ' from the node's EXT1, not from the 구분1 combo, so picking another mode in the
                ' combo does not rebuild this list here.
                If V_선택노드.EXT1 <> "스샷 저장" Then
                    S_속성_내용1_콤보.Items.Add("------------")
                    For I = 0 To 9
                        S_속성_내용1_콤보.Items.Add("[클립그룹" & I & "]")
                    Next
                End If
                S_속성_내용1_콤보.SelectedItem = V_선택노드.VAL1
                If S_속성_내용1_콤보.SelectedIndex < 0 Then S_속성_내용1_콤보.SelectedIndex = 0

                S_속성_구분1_콤보.Items.Add("스샷 저장")
                S_속성_구분1_콤보.Items.Add("비교값 저장")
                S_속성_구분1_콤보.Items.Add("스샷 비교")
                S_속성_구분1_콤보.Items.Add("스샷 분기")
                S_속성_구분1_콤보.Items.Add("스샷 클릭")
                S_속성_구분1_콤보.Items.Add("스샷 드래그")
                S_속성_구분1_콤보.Items.Add("옵션 클릭")
                S_속성_구분1_콤보.Items.Add("화면 찾기")
                S_속성_구분1_콤보.Items.Add("다중 판단")
                S_속성_구분1_콤보.SelectedItem = V_선택노드.EXT1
                If S_속성_구분1_콤보.SelectedIndex < 0 Then S_속성_구분1_콤보.SelectedIndex = 0

                ' If 내용2 has no items at this point, setting index 0 throws. The empty Catch
                ' lets the rest of this step's values still load.
                Try
                    S_속성_내용2_콤보.SelectedItem = V_선택노드.VAL2
                    If S_속성_내용2_콤보.SelectedIndex < 0 Then S_속성_내용2_콤보.SelectedIndex = 0
                Catch ex As Exception
                End Try

                툴팁.SetToolTip(S_속성_내용1_콤보, "스샷영역 또는 이미지 저장에 사용될 그룹명 선택")
                툴팁.SetToolTip(S_속성_내용2_콤보, "검색된 이미지의 항목번호를 보관할 그룹명 선택")
                툴팁.SetToolTip(S_속성_구분1_콤보, "스샷 처리 방식 선택")

                툴팁.SetToolTip(S_속성_X1_라벨, "이전 화면으로 이동할 좌표 설정")
                툴팁.SetToolTip(S_속성_Y1_라벨, "이전 화면으로 이동할 좌표 설정")
                툴팁.SetToolTip(S_속성_X2_라벨, "다음 화면으로 이동할 좌표 설정")
                툴팁.SetToolTip(S_속성_Y2_라벨, "다음 화면으로 이동할 좌표 설정")

                ' Coordinates for this type go to the second set of labels and 기준_옵션2, not the
                ' X1 to Y2 labels used by click and zoom.
                S_속성_X1_라벨2.Text = V_선택노드.XYXY.X
                S_속성_Y1_라벨2.Text = V_선택노드.XYXY.Y
                S_속성_X2_라벨2.Text = V_선택노드.XYXY.Width
                S_속성_Y2_라벨2.Text = V_선택노드.XYXY.Height

                S_속성_기준_옵션2.선택기준 = V_선택노드.XYDEF

                타입 = Val(Mid(V_선택노드.ETC1, 2, 1))  '검색옵션
                ' ETC1 packs two digits: the first is the 1-based search type, the second the
                ' 0-based search option. For "31" the type combo gets index 2 and the option
                ' combo index 1. A one-character ETC1 gives an empty second part, which Val
                ' reads as 0. This index has no fallback.
                S_속성_검색옵션_콤보.SelectedIndex = 타입

                참조 = Val(Mid(V_선택노드.ETC1, 1, 1)) - 1   '검색타입
                ' An empty ETC1 gives Val 0, so 참조 is -1 and the line below falls back to the
                ' first type.
                S_속성_검색타입_콤보.SelectedIndex = 참조
                If S_속성_검색타입_콤보.SelectedIndex < 0 Then S_속성_검색타입_콤보.SelectedIndex = 0

                ' Click mode comes from ETC2 here, while the click types keep it in ETC1,
                ' because ETC1 here holds the search digits.
                S_속성_클릭방식_콤보.SelectedIndex = Val(V_선택노드.ETC2) '클릭방식
                If S_속성_클릭방식_콤보.SelectedIndex < 0 Then S_속성_클릭방식_콤보.SelectedIndex = 0

                ' Only "1" turns drag on; empty or any other text leaves it off.
                If V_선택노드.ETC3 = "1" Then
                    S_속성_좌표_드래그_체크.Checked = True
                Else
                    S_속성_좌표_드래그_체크.Checked = False
                End If

                셋_속성_기타수행후반복_체크_설정()

                S_속성_기타_검색반복횟수_라벨.Value = Val(V_선택노드.REPT)

                S_속성_기타_상수_체크.Image = S_속성_기타_상수_아이콘.Image
                S_속성_기타_상수_체크.Enabled = False

                S_속성_내용1_패널.Visible = True
                S_속성_구분1_패널.Visible = True


            ' Types 6 and 24 take a free expression, so 내용1 becomes an editable DropDown and
            ' is filled through Text. Nothing in this method sets the style back for other
            ' types.
            Case 타입리스트(6), 타입리스트(24) '계산함수_좌표, 계산함수_문자

                S_속성_내용1_패널.Width = 340
                S_속성_내용1_콤보.DropDownStyle = ComboBoxStyle.DropDown
                S_속성_내용1_콤보.Text = V_선택노드.VAL1

                For I = 0 To S_속성_좌표목록_콤보.Items.Count - 1
                    S_속성_내용2_콤보.Items.Add(S_속성_좌표목록_콤보.Items(I))
                Next
                S_속성_내용2_콤보.Items.Add("------------")
                For I = 0 To S_속성_이미지목록_콤보.Items.Count - 1
                    S_속성_내용2_콤보.Items.Add(S_속성_이미지목록_콤보.Items(I))
                Next
                S_속성_내용2_콤보.Items.Add("------------")
                For I = 0 To 9
                    S_속성_내용2_콤보.Items.Add("[클립그룹" & I & "]")
                Next
                S_속성_내용2_콤보.SelectedItem = V_선택노드.VAL2
                If S_속성_내용2_콤보.SelectedIndex < 0 Then S_속성_내용2_콤보.SelectedIndex = 0

                툴팁.SetToolTip(S_속성_내용1_콤보, "연산식 입력 (그룹명, 연산식 입력)")
                툴팁.SetToolTip(S_속성_내용2_콤보, "연산 결과를 보관할 그룹명 지정")

                S_속성_기타_상수_체크.Image = S_속성_기타_상수_아이콘.Image
                S_속성_기타_상수_체크.Enabled = False

                S_속성_내용1_패널.Visible = True
                S_속성_내용2_패널.Visible = True

            ' Same layout as types 6 and 24; only the tooltips differ.
            Case 타입리스트(23) '계산함수_좌표2

                S_속성_내용1_패널.Width = 340

                S_속성_내용1_콤보.DropDownStyle = ComboBoxStyle.DropDown
                S_속성_내용1_콤보.Text = V_선택노드.VAL1

                For I = 0 To S_속성_좌표목록_콤보.Items.Count - 1
                    S_속성_내용2_콤보.Items.Add(S_속성_좌표목록_콤보.Items(I))
                Next
                S_속성_내용2_콤보.Items.Add("------------")
                For I = 0 To S_속성_이미지목록_콤보.Items.Count - 1
                    S_속성_내용2_콤보.Items.Add(S_속성_이미지목록_콤보.Items(I))
                Next
                S_속성_내용2_콤보.Items.Add("------------")
                For I = 0 To 9
                    S_속성_내용2_콤보.Items.Add("[클립그룹" & I & "]")
                Next
                S_속성_내용2_콤보.SelectedItem = V_선택노드.VAL2
                If S_속성_내용2_콤보.SelectedIndex < 0 Then S_속성_내용2_콤보.SelectedIndex = 0

                툴팁.SetToolTip(S_속성_내용1_콤보, "연산식 입력{X,Y,X2,Y2} 또는 그룹명 더하기, 빼기 ")
                툴팁.SetToolTip(S_속성_내용2_콤보, "좌표연산 결과를 보관할 그룹명 지정")

                S_속성_기타_상수_체크.Image = S_속성_기타_상수_아이콘.Image
                S_속성_기타_상수_체크.Enabled = False

                S_속성_내용1_패널.Visible = True
                S_속성_내용2_패널.Visible = True

            Case 타입리스트(7)  '그룹이동 6번째

                S_속성_내용1_패널.Width = 240
                ' An exception while listing leaves the combo with the names gathered so far,
                ' and VAL2 is still handled below.
                Try

                    ' Only top-level tree nodes whose VAL1 is 함수서브, 부팅서브 or 앱체크서브 are offered.
                    ' 일반서브 and 스킬서브 nodes never appear here.
                    For I = 0 To 스크립_클래스_모듈.C_스크립.스크립트리.Nodes.Count - 1

                        Dim 확인 As New 트리뷰_모듈.C_TREENode

                        확인 = 스크립_클래스_모듈.C_스크립.스크립트리.Nodes(I)

                        If 확인.VAL1 = "함수서브" Or 확인.VAL1 = "부팅서브" Or 확인.VAL1 = "앱체크서브" Then

                            S_속성_내용1_콤보.Items.Add(확인.Name)

                        End If

                    Next

                    S_속성_내용1_콤보.SelectedItem = V_선택노드.VAL1
                    If S_속성_내용1_콤보.SelectedIndex < 0 Then S_속성_내용1_콤보.SelectedIndex = 0

                Catch ex As Exception

                End Try
                ' This writes into the node itself: just selecting the step fills an empty
                ' VAL2 with VAL1. The Tag then carries VAL2 alongside the combo.
                If V_선택노드.VAL2 = "" Then V_선택노드.VAL2 = V_선택노드.VAL1
                S_속성_내용1_콤보.Tag = V_선택노드.VAL2


                툴팁.SetToolTip(S_속성_내용1_콤보, "호출할 스크립트 이름 선택")

                S_속성_내용1_패널.Visible = True
                S_속성_뽑기_패널.Visible = False

            Case 타입리스트(8)  '계속실행 7번째

                S_속성_내용1_패널.Width = 240
                S_속성_내용1_콤보.DropDownStyle = ComboBoxStyle.DropDown
                S_속성_내용1_콤보.Text = V_선택노드.VAL1
                ' Same write-back as the group move case: an empty VAL2 is filled from VAL1
                ' when the step is shown.
                If V_선택노드.VAL2 = "" Then V_선택노드.VAL2 = V_선택노드.VAL1
                S_속성_내용1_콤보.Tag = V_선택노드.VAL2

                툴팁.SetToolTip(S_속성_내용1_콤보, "이동할 스크립트 이름 입력")

                S_속성_내용1_패널.Visible = True
                S_속성_뽑기_패널.Visible = True

            Case 타입리스트(9)  '전투회복 8번째
                For I = 0 To S_속성_이미지목록_콤보.Items.Count - 1
                    S_속성_내용1_콤보.Items.Add(S_속성_이미지목록_콤보.Items(I))
                Next
                S_속성_내용1_콤보.Items.Add("------------")
                For I = 0 To 9
                    S_속성_내용1_콤보.Items.Add("[클립그룹" & I & "]")
                Next
                S_속성_내용1_콤보.SelectedItem = V_선택노드.VAL1
                If S_속성_내용1_콤보.SelectedIndex < 0 Then S_속성_내용1_콤보.SelectedIndex = 0

                Try
                    For I = 0 To S_속성_스킬목록_콤보.Items.Count - 1
                        S_속성_구분1_콤보.Items.Add(S_속성_스킬목록_콤보.Items(I))
                    Next
                    ' No saved value is selected here, unlike the skill sub case, so the first
                    ' skill is shown. With no skills, index 0 throws and the Catch leaves the
                    ' list empty.
                    If S_속성_구분1_콤보.SelectedIndex < 0 Then S_속성_구분1_콤보.SelectedIndex = 0
                Catch ex As Exception
                End Try


                툴팁.SetToolTip(S_속성_내용1_콤보, "전투 완료 인식할 그룹 지정 / (그룹명의 값이 0 이면 스킬사용안함)")

                툴팁.SetToolTip(S_속성_내용2_콤보, "전투 완료 최대시간(초) 지정(지정시간 초과시 세번째 스크립트로 분기)")

                툴팁.SetToolTip(S_속성_구분1_콤보, "스킬서브 목록(참고용)")

                툴팁.SetToolTip(S_속성_기타_검색반복횟수_라벨, "스킬서브 연속사용 횟수 지정")

                툴팁.SetToolTip(S_속성_딜레이_라벨, "전투 중 스샷 체크 시간 지정(단위:초)")

                셋_속성_기타상수_체크_설정()
                S_속성_기타_상수_체크.Enabled = True


                If S_속성_기타_상수_체크.ForeColor = Color.Black Then
                    S_속성_내용2_콤보.Text = V_선택노드.VAL2
                Else
                    S_속성_내용2_콤보.SelectedItem = V_선택노드.VAL2
                    If S_속성_내용2_콤보.SelectedIndex < 0 Then S_속성_내용2_콤보.SelectedIndex = 0
                End If



                S_속성_기타_상수_체크.Visible = True
                S_속성_기타_검색반복횟수_라벨.Value = Val(V_선택노드.REPT)
                S_속성_기타_수행후복귀_체크.Enabled = False

                S_속성_내용1_패널.Visible = True
                S_속성_구분1_패널.Visible = True
                S_속성_내용2_패널.Visible = True

                S_속성_기타옵션_패널.Visible = True

            Case 타입리스트(10) '재부팅 9번째

                S_속성_구분1_콤보.Items.Add("사용안함")
                S_속성_구분1_콤보.Items.Add("게임실행")
                S_속성_구분1_콤보.SelectedItem = V_선택노드.EXT1
                If S_속성_구분1_콤보.SelectedIndex < 0 Then S_속성_구분1_콤보.SelectedIndex = 0

                툴팁.SetToolTip(S_속성_구분1_콤보, "재부팅후 자동 게임실행")

                S_속성_구분1_패널.Visible = True

            Case 타입리스트(11) '스킬서브 10번째
                For I = 0 To S_속성_좌표목록_콤보.Items.Count - 1
                    S_속성_내용1_콤보.Items.Add(S_속성_좌표목록_콤보.Items(I))
                Next
                S_속성_내용1_콤보.Items.Add("------------")
                For I = 0 To S_속성_이미지목록_콤보.Items.Count - 1
                    S_속성_내용1_콤보.Items.Add(S_속성_이미지목록_콤보.Items(I))
                Next
                S_속성_내용1_콤보.Items.Add("------------")
                For I = 0 To 9
                    S_속성_내용1_콤보.Items.Add("[클립그룹" & I & "]")
                Next
                S_속성_내용1_콤보.SelectedItem = V_선택노드.VAL1
                If S_속성_내용1_콤보.SelectedIndex < 0 Then S_속성_내용1_콤보.SelectedIndex = 0

                Try
                    For I = 0 To S_속성_스킬목록_콤보.Items.Count - 1
                        S_속성_구분1_콤보.Items.Add(S_속성_스킬목록_콤보.Items(I))
                    Next
                    S_속성_구분1_콤보.SelectedItem = V_선택노드.EXT1
                    If S_속성_구분1_콤보.SelectedIndex < 0 Then S_속성_구분1_콤보.SelectedIndex = 0
                Catch ex As Exception
                End Try

                툴팁.SetToolTip(S_속성_내용1_콤보, "스킬서브 번호 선택(그룹명의 값이 0 이면 스킬사용안함)")

                툴팁.SetToolTip(S_속성_구분1_콤보, "스킬서브 목록(참고용)")

                S_속성_내용1_패널.Visible = True
                S_속성_구분1_패널.Visible = True
            Case 타입리스트(12)
                '11번째
                S_속성_내용1_패널.Width = 240
                Try

                    For I = 0 To 스크립_클래스_모듈.C_스크립.스크립트리.Nodes.Count - 1

                        Dim 확인 As New 트리뷰_모듈.C_TREENode

                        확인 = 스크립_클래스_모듈.C_스크립.스크립트리.Nodes(I)

                        If 확인.VAL1 = "함수서브" Or 확인.VAL1 = "부팅서브" Or 확인.VAL1 = "앱체크서브" Then

                            S_속성_내용1_콤보.Items.Add(확인.Name)

                        End If

                    Next

                    S_속성_내용1_콤보.SelectedItem = V_선택노드.VAL1
                    If S_속성_내용1_콤보.SelectedIndex < 0 Then S_속성_내용1_콤보.SelectedIndex = 0

                Catch ex As Exception
                End Try
                ' VAL2 holds the call time shown in 내용2 below, so for this type the copy of
                ' VAL1 goes to ETC1 instead of VAL2.
                If V_선택노드.ETC1 = "" Then V_선택노드.ETC1 = V_선택노드.VAL1
                S_속성_내용1_콤보.Tag = V_선택노드.ETC1

                툴팁.SetToolTip(S_속성_내용1_콤보, "호출할 스크립트 이름 선택")

                S_속성_내용1_패널.Visible = True
                S_속성_뽑기_패널.Visible = False

                ' The separator sits at index 3, so the item index and the timer number differ
                ' for 타이머4 and 타이머5. The choice is saved by name in EXT1, so moving entries
                ' does not change saved steps, but renaming them does.
                S_속성_구분1_콤보.Items.Add("타이머1")
                S_속성_구분1_콤보.Items.Add("타이머2")
                S_속성_구분1_콤보.Items.Add("타이머3")
                S_속성_구분1_콤보.Items.Add("-------")
                S_속성_구분1_콤보.Items.Add("타이머4")
                S_속성_구분1_콤보.Items.Add("타이머5")
                S_속성_구분1_콤보.SelectedItem = V_선택노드.EXT1
                If S_속성_구분1_콤보.SelectedIndex < 0 Then S_속성_구분1_콤보.SelectedIndex = 0
                셋_속성_기타상수_체크_설정()
                S_속성_기타_상수_체크.Enabled = True

                If S_속성_기타_상수_체크.ForeColor = Color.Black Then
                    S_속성_내용2_콤보.Text = V_선택노드.VAL2
                Else
                    S_속성_내용2_콤보.SelectedItem = V_선택노드.VAL2
                    If S_속성_내용2_콤보.SelectedIndex < 0 Then S_속성_내용2_콤보.SelectedIndex = 0
                End If


                툴팁.SetToolTip(S_속성_내용1_콤보, "호출할 스크립트 이름 입력(전투스크립트 완료후 호출함)")
                툴팁.SetToolTip(S_속성_구분1_콤보, "사용할 타이머 선택(타이머4~5:전투중 호출)")
                툴팁.SetToolTip(S_속성_내용2_콤보, "호출타임을 지정할 그룹명 또는 시간 지정 (단위:초, 0=해제)")

                S_속성_구분1_패널.Visible = True
                S_속성_내용1_패널.Visible = True
                S_속성_내용2_패널.Visible = True

                S_속성_뽑기_패널.Visible = False
                S_속성_기타_상수_체크.Visible = True


            Case 타입리스트(13) '카운트 13번째

                For I = 0 To S_속성_좌표목록_콤보.Items.Count - 1
                    S_속성_내용1_콤보.Items.Add(S_속성_좌표목록_콤보.Items(I))
                Next
                S_속성_내용1_콤보.Items.Add("------------")
                For I = 0 To S_속성_이미지목록_콤보.Items.Count - 1
                    S_속성_내용1_콤보.Items.Add(S_속성_이미지목록_콤보.Items(I))
                Next
                S_속성_내용1_콤보.Items.Add("------------")
                For I = 0 To 9
                    S_속성_내용1_콤보.Items.Add("[클립그룹" & I & "]")
                Next
                S_속성_내용1_콤보.SelectedItem = V_선택노드.VAL1
                If S_속성_내용1_콤보.SelectedIndex < 0 Then S_속성_내용1_콤보.SelectedIndex = 0
                S_속성_구분1_콤보.Items.Clear()
                S_속성_구분1_콤보.Items.Add("리셋")
                S_속성_구분1_콤보.Items.Add("카운트")
                S_속성_구분1_콤보.SelectedItem = V_선택노드.EXT1
                If S_속성_구분1_콤보.SelectedIndex < 0 Then S_속성_구분1_콤보.SelectedIndex = 0

                툴팁.SetToolTip(S_속성_내용1_콤보, "카운트할 그룹명 선택")

                툴팁.SetToolTip(S_속성_구분1_콤보, "카운트 설정")

                S_속성_내용1_패널.Visible = True
                S_속성_구분1_패널.Visible = True

            Case 타입리스트(14) '기타명령_매킹토시전용 14번째

                S_속성_구분1_콤보.Items.Add("내부ADB")
                S_속성_구분1_콤보.Items.Add("외부명령")
                S_속성_구분1_콤보.Items.Add("CMD명령")
                S_속성_구분1_콤보.Items.Add("앱 실행")
                S_속성_구분1_콤보.Items.Add("앱 종료")
                S_속성_구분1_콤보.SelectedItem = V_선택노드.EXT1

                If S_속성_구분1_콤보.SelectedIndex < 0 Then S_속성_구분1_콤보.SelectedIndex = 0

                S_속성_구분2_콤보.Items.Add("완료대기")
                S_속성_구분2_콤보.Items.Add("바로진행")
                ' The wait mode is stored by name in ETC1.
                S_속성_구분2_콤보.SelectedItem = V_선택노드.ETC1
                If S_속성_구분2_콤보.SelectedIndex < 0 Then S_속성_구분2_콤보.SelectedIndex = 0

                S_속성_내용2_패널.Width = 420
                셋_속성_기타상수_체크_설정()

                S_속성_기타_상수_체크.Enabled = True


                If S_속성_기타_상수_체크.ForeColor = Color.Black Then
                    ' For this type the command text is saved in VAL1 but edited in the 내용2
                    ' combo, which is widened above to fit it.
                    S_속성_내용2_콤보.Text = V_선택노드.VAL1
                Else
                    S_속성_내용2_콤보.SelectedItem = V_선택노드.VAL1
                    If S_속성_내용2_콤보.SelectedIndex < 0 Then S_속성_내용2_콤보.SelectedIndex = 0
                End If

                툴팁.SetToolTip(S_속성_내용2_콤보, "실행할 명령문 입력하세요")

                툴팁.SetToolTip(S_속성_구분1_콤보, "명령방식 선택")

                툴팁.SetToolTip(S_속성_구분2_콤보, "실행후 대기 선택")

                S_속성_내용2_패널.Visible = True
                S_속성_구분1_패널.Visible = True
                S_속성_구분2_패널.Visible = True

            Case 타입리스트(15) '함수리턴 15번째

                S_속성_내용1_콤보.DropDownStyle = ComboBoxStyle.DropDown
                S_속성_내용1_콤보.Text = V_선택노드.VAL1

                툴팁.SetToolTip(S_속성_내용1_콤보, "호출함수 리턴시 분기값 입력(-1 ~ N")

                S_속성_내용1_패널.Visible = True

            Case 타입리스트(16) '문자입력 16번째

                S_속성_구분1_콤보.Items.Add("문자")
                S_속성_구분1_콤보.Items.Add("내부키")
                S_속성_구분1_콤보.Items.Add("그룹")

                ' The input kind is stored as an index in EXT2, not by name in EXT1 like most
                ' other types.
                S_속성_구분1_콤보.SelectedIndex = Val(V_선택노드.EXT2)
                If S_속성_구분1_콤보.SelectedIndex < 0 Then S_속성_구분1_콤보.SelectedIndex = 0

                셋_속성_키입력_콤보_설정()
                ' Plain text ("문자") goes in through SelectedText, which replaces only the
                ' highlighted part of the edit box. The other kinds pick VAL2 from the list
                ' filled by the key setup call above.
                If S_속성_구분1_콤보.SelectedIndex = 0 Then
                    S_속성_내용2_콤보.SelectedText = V_선택노드.VAL2
                Else
                    S_속성_내용2_콤보.SelectedItem = V_선택노드.VAL2
                    If S_속성_내용2_콤보.SelectedIndex < 0 Then S_속성_내용2_콤보.SelectedIndex = 0
                End If

                툴팁.SetToolTip(S_속성_구분1_콤보, "입력할 문자 또는 키이벤트 선택")


                툴팁.SetToolTip(S_속성_내용2_콤보, "입력할 문자 또는 키이벤트 선택")

                S_속성_기타_상수_체크.Enabled = False
                S_속성_구분1_패널.Visible = True
                S_속성_내용2_패널.Visible = True


            Case 타입리스트(18)   '스샷체크_클릭 18번째

                S_속성_구분1_콤보.Items.Add("일반")
                S_속성_구분1_콤보.Items.Add("고급")
                S_속성_구분1_콤보.SelectedItem = V_선택노드.EXT1

                툴팁.SetToolTip(S_속성_구분1_콤보, "스샷방식 선택")

                S_속성_구분1_패널.Visible = True
                If S_속성_구분1_콤보.SelectedIndex < 0 Then S_속성_구분1_콤보.SelectedIndex = 0

            Case 타입리스트(19) '복사

                For I = 0 To S_속성_좌표목록_콤보.Items.Count - 1
                    S_속성_내용1_콤보.Items.Add(S_속성_좌표목록_콤보.Items(I))
                Next
                S_속성_내용1_콤보.Items.Add("------------")
                For I = 0 To S_속성_이미지목록_콤보.Items.Count - 1
                    S_속성_내용1_콤보.Items.Add(S_속성_이미지목록_콤보.Items(I))
                Next
                S_속성_내용1_콤보.Items.Add("------------")
                For I = 0 To 9
                    S_속성_내용1_콤보.Items.Add("[클립그룹" & I & "]")
                Next
                S_속성_내용1_콤보.SelectedItem = V_선택노드.VAL1
                If S_속성_내용1_콤보.SelectedIndex < 0 Then S_속성_내용1_콤보.SelectedIndex = 0
                ' The destination list holds only the ten clip groups, so a copy can only
                ' target one of them.
                For I = 0 To 9
                    S_속성_내용2_콤보.Items.Add("[클립그룹" & I & "]")
                Next
                S_속성_내용2_콤보.SelectedItem = V_선택노드.VAL2
                If S_속성_내용2_콤보.SelectedIndex < 0 Then S_속성_내용2_콤보.SelectedIndex = 0


                툴팁.SetToolTip(S_속성_내용1_콤보, "복사할 원본 그룹명 선택")
                툴팁.SetToolTip(S_속성_내용2_콤보, "보관할 클립보드 그룹명 선택")

                S_속성_기타_상수_체크.Enabled = False
                S_속성_내용1_패널.Visible = True
                S_속성_내용2_패널.Visible = True

            Case 타입리스트(20) '다중판단

                ' These controls are not in the clears at the top, so they are cleared here
                ' before refilling.
                S_속성_다중_내용1.Items.Clear()
                S_속성_다중_내용2.Items.Clear()
                S_속성_다중_이벤트_콤보.Items.Clear()
                S_속성_다중_비교값_콤보.Items.Clear()

                ' "_이용안함_" is added first only to 내용2 and the event list, so their index-0
                ' fallback means not used. 내용1 and the compare list have no such entry, so
                ' their fallback is the first image group, or the separator when there are no
                ' images.
                S_속성_다중_내용2.Items.Add("_이용안함_")
                S_속성_다중_이벤트_콤보.Items.Add("_이용안함_")

                For I = 0 To S_속성_이미지목록_콤보.Items.Count - 1
                    S_속성_다중_내용1.Items.Add(S_속성_이미지목록_콤보.Items(I))
                    S_속성_다중_내용2.Items.Add(S_속성_이미지목록_콤보.Items(I))
                    S_속성_다중_이벤트_콤보.Items.Add(S_속성_이미지목록_콤보.Items(I))
                    S_속성_다중_비교값_콤보.Items.Add(S_속성_이미지목록_콤보.Items(I))
                Next
                S_속성_다중_내용1.Items.Add("------------")
                S_속성_다중_내용2.Items.Add("------------")
                S_속성_다중_이벤트_콤보.Items.Add("------------")
                S_속성_다중_비교값_콤보.Items.Add("------------")
                For I = 0 To 9
                    S_속성_다중_내용1.Items.Add("[클립그룹" & I & "]")
                    S_속성_다중_내용2.Items.Add("[클립그룹" & I & "]")
                    S_속성_다중_이벤트_콤보.Items.Add("[클립그룹" & I & "]")
                    S_속성_다중_비교값_콤보.Items.Add("[클립그룹" & I & "]")
                Next

                S_속성_다중_내용1.SelectedItem = V_선택노드.VAL1
                If S_속성_다중_내용1.SelectedIndex < 0 Then S_속성_다중_내용1.SelectedIndex = 0
                S_속성_다중_내용2.SelectedItem = V_선택노드.VAL2
                If S_속성_다중_내용2.SelectedIndex < 0 Then S_속성_다중_내용2.SelectedIndex = 0
                S_속성_다중_이벤트_콤보.SelectedItem = V_선택노드.OPT3
                If S_속성_다중_이벤트_콤보.SelectedIndex < 0 Then S_속성_다중_이벤트_콤보.SelectedIndex = 0

                S_속성_다중_기준점.선택기준 = V_선택노드.XYDEF
                S_속성_다중_좌표X.Text = V_선택노드.XYXY.X
                S_속성_다중_좌표Y.Text = V_선택노드.XYXY.Y
                S_속성_다중_좌표W.Text = V_선택노드.XYXY.Width
                S_속성_다중_좌표H.Text = V_선택노드.XYXY.Height


                Try

                    ' OPT1 is "across-down-direction-duplicate". For example, "3-2-1-0" gives
                    ' 3 across, 2 down, direction tag "1" and duplicates off. Fewer than four
                    ' parts restores 1, 1, "0" and off. Parts past the fourth are ignored.
                    If V_선택노드.OPT1.Split("-"c).Length < 4 Then
                        S_속성_다중_가로갯수.Text = "1"
                        S_속성_다중_세로갯수.Text = "1"
                        S_속성_다중_검색방향.Tag = "0"
                        S_속성_다중_중복_체크.Checked = False
                    Else
                        Dim 배열 As String() = V_선택노드.OPT1.Split("-"c)
                        S_속성_다중_가로갯수.Text = 배열(0)
                        S_속성_다중_세로갯수.Text = 배열(1)
                        S_속성_다중_검색방향.Tag = 배열(2)
                        S_속성_다중_중복_체크.Checked = If(Val(배열(3)) = 0, False, True)

                    End If

                    ' Only "0" shows the InitialImage. Any other direction tag shows the
                    ' ErrorImage, so the control's stored images act as the two state icons.
                    If S_속성_다중_검색방향.Tag = "0" Then
                        S_속성_다중_검색방향.Image = S_속성_다중_검색방향.InitialImage
                    Else
                        S_속성_다중_검색방향.Image = S_속성_다중_검색방향.ErrorImage
                    End If

                Catch ex As Exception
                End Try

                Try

                    ' OPT2 is "range1-range2", for example "1-4". With fewer than two parts
                    ' both tags become "0".
                    If V_선택노드.OPT2.Split("-"c).Length < 2 Then
                        S_속성_다중_항목범위1.Tag = "0"
                        S_속성_다중_항목범위2.Tag = "0"

                    Else
                        Dim 배열 As String() = V_선택노드.OPT2.Split("-"c)
                        S_속성_다중_항목범위1.Tag = 배열(0)
                        S_속성_다중_항목범위2.Tag = 배열(1)
                    End If

                    If S_속성_다중_항목범위1.Tag = "1" Then
                        S_속성_다중_항목범위1.Image = S_속성_다중_항목범위1.ErrorImage
                    ElseIf S_속성_다중_항목범위1.Tag = "2" Then
                        S_속성_다중_항목범위1.Image = S_속성_다중_항목범위1.InitialImage
                    Else
                        S_속성_다중_항목범위1.Image = S_속성_다중_항목범위1.BackgroundImage
                    End If

                    ' Range 2 has five states. States 3, 4 and 5 borrow their icons from the
                    ' 항목범위3 control.
                    If S_속성_다중_항목범위2.Tag = "1" Then
                        S_속성_다중_항목범위2.Image = S_속성_다중_항목범위2.ErrorImage
                    ElseIf S_속성_다중_항목범위2.Tag = "2" Then
                        S_속성_다중_항목범위2.Image = S_속성_다중_항목범위2.InitialImage
                    ElseIf S_속성_다중_항목범위2.Tag = "3" Then
                        S_속성_다중_항목범위2.Image = S_속성_다중_항목범위3.ErrorImage
                    ElseIf S_속성_다중_항목범위2.Tag = "4" Then
                        S_속성_다중_항목범위2.Image = S_속성_다중_항목범위3.Image
                    ElseIf S_속성_다중_항목범위2.Tag = "5" Then
                        S_속성_다중_항목범위2.Image = S_속성_다중_항목범위3.InitialImage
                    Else
                        S_속성_다중_항목범위2.Image = S_속성_다중_항목범위2.BackgroundImage
                    End If

                Catch ex As Exception
                End Try

                Try
                    ' Tag 4 offers six operators; tag 5 offers only "=" and "≠". Val of an
                    ' empty tag is 0.
                    If Val(S_속성_다중_항목범위2.Tag) = 4 Then
                        S_속성_다중_연산자_콤보.Items.Clear()
                        S_속성_다중_연산자_콤보.Items.Add("=")
                        S_속성_다중_연산자_콤보.Items.Add("<")
                        S_속성_다중_연산자_콤보.Items.Add("<=")
                        S_속성_다중_연산자_콤보.Items.Add(">")
                        S_속성_다중_연산자_콤보.Items.Add(">=")
                        S_속성_다중_연산자_콤보.Items.Add("≠")
                    End If

                    If Val(S_속성_다중_항목범위2.Tag) = 5 Then
                        S_속성_다중_연산자_콤보.Items.Clear()
                        S_속성_다중_연산자_콤보.Items.Add("=")
                        S_속성_다중_연산자_콤보.Items.Add("≠")
                    End If

                    ' Any tag of 4 or more shows the compare controls, but only 4 and 5
                    ' rebuild the operator list. For other values the list keeps whatever
                    ' items it already held.
                    If Val(S_속성_다중_항목범위2.Tag) >= 4 Then
                        S_속성_다중_비교값_콤보.Visible = True
                        S_속성_다중_연산자_콤보.Visible = True
                    Else
                        S_속성_다중_비교값_콤보.Visible = False
                        S_속성_다중_연산자_콤보.Visible = False
                    End If

                    ' The operator is matched by Text rather than SelectedItem. If the list is
                    ' empty, setting index 0 throws and the Catch skips the rest of this
                    ' block.
                    S_속성_다중_연산자_콤보.Text = V_선택노드.EXT1
                    If S_속성_다중_연산자_콤보.SelectedIndex < 0 Then S_속성_다중_연산자_콤보.SelectedIndex = 0

                Catch ex As Exception
                End Try
                S_속성_다중_패널_중.Visible = True


                S_속성_다중_비교값_콤보.Text = V_선택노드.EXT2

                Try
                    Try
                        ' An index past the end of the list throws, and the inner Catch then
                        ' picks 0.
                        S_속성_다중_드래그방향.SelectedIndex = Val(V_선택노드.ETC1)
                    Catch ex As Exception
                        S_속성_다중_드래그방향.SelectedIndex = 0
                    End Try

                    ' Unlike the other lists, a -1 here falls back to index 1, not 0.
                    If S_속성_다중_드래그방향.SelectedIndex < 0 Then S_속성_다중_드래그방향.SelectedIndex = 1

                    ' ETC2 is "count-distance", for example "3-150". With fewer than two parts
                    ' the defaults are 1 and 100.
                    If V_선택노드.ETC2.Split("-"c).Length < 2 Then
                        S_속성_다중_드래그횟수.Text = "1"
                        S_속성_다중_드래그거리.Text = "100"
                    Else

                        Dim 배열 As String() = V_선택노드.ETC2.Split("-"c)
                        S_속성_다중_드래그횟수.Text = 배열(0)
                        S_속성_다중_드래그거리.Text = 배열(1)
                    End If
                Catch ex As Exception
                End Try


                ' Direction index 0 disables the count box.
                If S_속성_다중_드래그방향.SelectedIndex = 0 Then
                    S_속성_다중_드래그횟수.Enabled = False
                Else
                    S_속성_다중_드래그횟수.Enabled = True
                End If
                S_속성_다중_검색명령.SelectedItem = V_선택노드.ETC3
                If S_속성_다중_검색명령.SelectedIndex < 0 Then S_속성_다중_검색명령.SelectedIndex = 0

                S_속성_다중_패널.Visible = True
                ' Stretches the panel to the right edge of 다중_패널_우.
                S_속성_다중_패널.Width = S_속성_다중_패널_우.Left + S_속성_다중_패널_우.Width


            ' The repeat count is kept in VAL2. The constant check decides whether it is shown
            ' as typed text or picked from the list.
            Case 타입리스트(21) '반복시작

                셋_속성_기타상수_체크_설정()
                S_속성_기타_상수_체크.Enabled = True

                If S_속성_기타_상수_체크.ForeColor = Color.Black Then
                    S_속성_내용2_콤보.Text = V_선택노드.VAL2
                Else
                    S_속성_내용2_콤보.SelectedItem = V_선택노드.VAL2
                    If S_속성_내용2_콤보.SelectedIndex < 0 Then S_속성_내용2_콤보.SelectedIndex = 0
                End If

                툴팁.SetToolTip(S_속성_내용2_콤보, "반복횟수 지정")
                S_속성_기타_상수_체크.Visible = True
                S_속성_내용2_패널.Visible = True

            ' Text recognition reads only from images or clip groups, while the result can go
            ' to any coordinate, image or clip group.
            Case 타입리스트(22) '문자인식 22번째

                For I = 0 To S_속성_이미지목록_콤보.Items.Count - 1
                    S_속성_내용1_콤보.Items.Add(S_속성_이미지목록_콤보.Items(I))
                Next
                S_속성_내용1_콤보.Items.Add("------------")
                For I = 0 To 9
                    S_속성_내용1_콤보.Items.Add("[클립그룹" & I & "]")
                Next
                S_속성_내용1_콤보.SelectedItem = V_선택노드.VAL1
                If S_속성_내용1_콤보.SelectedIndex < 0 Then S_속성_내용1_콤보.SelectedIndex = 0

                For I = 0 To S_속성_좌표목록_콤보.Items.Count - 1
                    S_속성_내용2_콤보.Items.Add(S_속성_좌표목록_콤보.Items(I))
                Next
                S_속성_내용2_콤보.Items.Add("------------")
                For I = 0 To S_속성_이미지목록_콤보.Items.Count - 1
                    S_속성_내용2_콤보.Items.Add(S_속성_이미지목록_콤보.Items(I))
                Next

                S_속성_내용2_콤보.Items.Add("------------")
                For I = 0 To 9
                    S_속성_내용2_콤보.Items.Add("[클립그룹" & I & "]")
                Next
                S_속성_내용2_콤보.SelectedItem = V_선택노드.VAL2
                If S_속성_내용2_콤보.SelectedIndex < 0 Then S_속성_내용2_콤보.SelectedIndex = 0

                S_속성_구분1_콤보.Items.Add("숫자")
                S_속성_구분1_콤보.Items.Add("영문")
                S_속성_구분1_콤보.SelectedItem = V_선택노드.EXT1
                If S_속성_구분1_콤보.SelectedIndex < 0 Then S_속성_구분1_콤보.SelectedIndex = 0

                툴팁.SetToolTip(S_속성_내용1_콤보, "문자 인식할 원본 이미지그룹")
                툴팁.SetToolTip(S_속성_내용2_콤보, "인식 결과를 보관할 그룹명 지정")
                툴팁.SetToolTip(S_속성_구분1_콤보, "숫자/영문 선택")

                S_속성_기타_상수_체크.Image = S_속성_기타_상수_아이콘.Image
                S_속성_기타_상수_체크.Enabled = False

                S_속성_내용1_패널.Visible = True
                S_속성_내용2_패널.Visible = True
                S_속성_구분1_패널.Visible = True

            Case 타입리스트(25)  '스샷처리 25번째

                S_속성_구분1_콤보.Items.Add("자동")
                S_속성_구분1_콤보.Items.Add("수동")
                S_속성_구분1_콤보.SelectedItem = V_선택노드.EXT1
                If S_속성_구분1_콤보.SelectedIndex < 0 Then S_속성_구분1_콤보.SelectedIndex = 0

                S_속성_내용2_패널.Width = 420
                셋_속성_기타상수_체크_설정()
                S_속성_기타_상수_체크.Enabled = True

                If S_속성_기타_상수_체크.ForeColor = Color.Black Then
                    ' As with the command type, the file name is saved in VAL1 but edited in
                    ' the 내용2 combo.
                    S_속성_내용2_콤보.Text = V_선택노드.VAL1
                Else
                    S_속성_내용2_콤보.SelectedItem = V_선택노드.VAL1
                    If S_속성_내용2_콤보.SelectedIndex < 0 Then S_속성_내용2_콤보.SelectedIndex = 0
                End If

                툴팁.SetToolTip(S_속성_내용2_콤보, "저장할 파일명을 입력하세요")

                툴팁.SetToolTip(S_속성_구분1_콤보, "저장유형 선택")
                S_속성_구분1_패널.Visible = True
                셋_구분1_상황_콤보설정()


        End Select


        ' This tail runs for every type, including a name that matches no case, which only
        ' clears and hides.
        S스크립트_참고_라벨.Text = V_선택노드.COMMET

        ' Only "1" checks the log box.
        If V_선택노드.LOG = "1" Then
            S_속성_로그_라벨.Checked = True
        Else
            S_속성_로그_라벨.Checked = False
        End If

        ' If the control rejects DELAY, the delay shows 0 and the load continues.
        Try
            S_속성_딜레이_라벨.Value = V_선택노드.DELAY
        Catch ex As Exception
            S_속성_딜레이_라벨.Value = 0
        End Try

        S_속성_딜레이_패널.Visible = True

        S_속성_적용_패널.Visible = True


    End Sub

End Class
