Partial Public Class 스크립_속성_폼
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Sets panel visibility from the chosen type and 구분1 action. Only the four listed types change
    ''' anything. Any other type just has its 내용2 option panel hidden.
    ''' </summary>
    Private Sub 셋_구분1_상황_콤보설정()
        ' Hidden up front because only the "화면 찾기" branch shows it again.
        S_속성_내용2옵션_패널.Visible = False
        If S_속성_타입_콤보.SelectedItem = 타입리스트(4) Then
            If S_속성_구분1_콤보.SelectedIndex = 0 Then
                S_속성_내용2_패널.Visible = False
            Else
                S_속성_내용2_패널.Visible = True
            End If
        ElseIf S_속성_타입_콤보.SelectedItem = 타입리스트(25) Then
            If S_속성_구분1_콤보.SelectedIndex = 0 Then
                S_속성_내용2_패널.Visible = False
            Else
                S_속성_내용2_패널.Visible = True
            End If
        ElseIf S_속성_타입_콤보.SelectedItem = 타입리스트(16) Then
            Call 셋_속성_키입력_콤보_설정()
        ElseIf S_속성_타입_콤보.SelectedItem = 타입리스트(5) Then
            ' These are defaults for this type. Later branches undo them: "스샷 저장" hides 기타옵션, and
            ' the click, drag, option-click and find actions show 클릭방식 again.
            S_속성_기타옵션_패널.Visible = True
            S_속성_검색옵션_패널.Visible = True
            S_속성_클릭방식_패널.Visible = False
            ' Items.Clear drops the selection, so the chosen item is saved here and put back by
            ' value once the list is rebuilt.
            Dim previous As String
            previous = S_속성_내용1_콤보.SelectedItem
            S_속성_내용1_콤보.Items.Clear()
            For i = 0 To S_속성_이미지목록_콤보.Items.Count - 1
                S_속성_내용1_콤보.Items.Add(S_속성_이미지목록_콤보.Items.Item(i))
            Next
            ' Clip groups can't be the target of a screenshot save. This adds a separator and then
            ' [클립그룹0] through [클립그룹9].
            If S_속성_구분1_콤보.SelectedItem <> "스샷 저장" Then
                S_속성_내용1_콤보.Items.Add("------------")
                For i = 0 To 9
                    S_속성_내용1_콤보.Items.Add("[클립그룹" & i & "]")
                Next
            End If
            S_속성_내용1_콤보.SelectedItem = previous
            ' The previous item may be gone from the list, such as a clip group after switching to
            ' "스샷 저장". Then nothing is selected, so fall back to the first entry.
            If S_속성_내용1_콤보.SelectedIndex < 0 AndAlso S_속성_내용1_콤보.Items.Count > 0 Then
                S_속성_내용1_콤보.SelectedIndex = 0
            End If
            If S_속성_구분1_콤보.SelectedItem = "스샷 저장" Then
                S_속성_내용2_패널.Visible = False
                S_속성_기타옵션_패널.Visible = False
                S_속성_검색타입_콤보.Enabled = False
            ElseIf S_속성_구분1_콤보.SelectedItem = "비교값 저장" Then
                ' The list is rebuilt in this order: coordinates, separator, images, separator,
                ' clip groups.
                S_속성_내용2_콤보.Items.Clear()
                For i = 0 To S_속성_좌표목록_콤보.Items.Count - 1
                    S_속성_내용2_콤보.Items.Add(S_속성_좌표목록_콤보.Items.Item(i))
                Next
                S_속성_내용2_콤보.Items.Add("------------")
                For i = 0 To S_속성_이미지목록_콤보.Items.Count - 1
                    S_속성_내용2_콤보.Items.Add(S_속성_이미지목록_콤보.Items.Item(i))
                Next
                S_속성_내용2_콤보.Items.Add("------------")
                For i = 0 To 9
                    S_속성_내용2_콤보.Items.Add("[클립그룹" & i & "]")
                Next
                ' Clear left no selection, so this always picks the first entry. With no stored
                ' coordinates, that entry is the separator.
                If S_속성_내용2_콤보.SelectedIndex < 0 Then
                    S_속성_내용2_콤보.SelectedIndex = 0
                End If
                S_속성_검색타입_콤보.Enabled = True
                S_속성_내용2_패널.Width = 200
                S_속성_내용2_패널.Visible = True
                S_속성_기타_수행후복귀_체크.Enabled = False
            ElseIf S_속성_구분1_콤보.SelectedItem = "스샷 비교" Then
                S_속성_내용2_패널.Visible = False
                S_속성_기타_수행후복귀_체크.Enabled = False
                S_속성_검색타입_콤보.Enabled = True
            ElseIf S_속성_구분1_콤보.SelectedItem = "스샷 분기" Then
                S_속성_내용2_패널.Visible = False
                S_속성_기타_수행후복귀_체크.Enabled = False
                S_속성_검색타입_콤보.Enabled = True

            ElseIf S_속성_구분1_콤보.SelectedItem = "스샷 클릭" Then
                S_속성_검색타입_콤보.Enabled = True
                S_속성_내용2_패널.Visible = False
                S_속성_기타_수행후복귀_체크.Enabled = True
                S_속성_클릭방식_패널.Visible = True

            ElseIf S_속성_구분1_콤보.SelectedItem = "스샷 드래그" Then
                S_속성_검색타입_콤보.Enabled = True
                S_속성_내용2_패널.Visible = False
                S_속성_기타_수행후복귀_체크.Enabled = True
                S_속성_클릭방식_패널.Visible = True

            ElseIf S_속성_구분1_콤보.SelectedItem = "옵션 클릭" Then
                S_속성_내용2_패널.Visible = False
                S_속성_기타_수행후복귀_체크.Enabled = False
                S_속성_검색타입_콤보.Enabled = True
                S_속성_클릭방식_패널.Visible = True

            ElseIf S_속성_구분1_콤보.SelectedItem = "화면 찾기" Then
                ' This width stays until 셋_설정_모두숨기기 or the "비교값 저장" branch sets it back to 200.
                S_속성_내용2_패널.Width = 195
                S_속성_검색타입_콤보.Enabled = True
                S_속성_내용2옵션_패널.Visible = True
                S_속성_내용2_패널.Visible = True
                S_속성_기타_수행후복귀_체크.Enabled = False
                S_속성_클릭방식_패널.Visible = True

            ElseIf S_속성_구분1_콤보.SelectedItem = "다중 판단" Then
                S_속성_내용2_패널.Visible = False
                S_속성_기타_수행후복귀_체크.Enabled = False
                S_속성_검색타입_콤보.Enabled = True
            End If
            Call 속성_검색옵션_콤보설정()
        End If
    End Sub
    ''' <summary>
    ''' Returns the form to its base layout: every panel hidden, default widths, list-only
    ''' dropdowns, delay limit and tooltips.
    ''' </summary>
    Private Sub 셋_설정_모두숨기기()
        S_속성_내용1_패널.Visible = False
        S_속성_좌표_패널.Visible = False
        S_속성_구분1_패널.Visible = False
        S_속성_구분2_패널.Visible = False
        S_속성_내용2_패널.Visible = False
        S_속성_기타옵션_패널.Visible = False
        S_속성_뽑기_패널.Visible = False
        S_속성_딜레이_패널.Visible = False
        S_속성_적용_패널.Visible = False
        S_속성_검색옵션_패널.Visible = False
        S_속성_내용2옵션_패널.Visible = False
        S_속성_클릭방식_패널.Visible = False
        S_속성_다중_패널.Visible = False
        S_속성_딜레이_패널.Visible = False
        S_속성_적용_패널.Visible = False
        S_속성_내용1_패널.Width = 170
        S_속성_내용2_패널.Width = 200
        S_속성_구분1_패널.Width = 100
        S_속성_구분2_패널.Width = 90
        S_속성_구분1_패널.Width = 100
        ' DropDownList allows only listed items. A caller that needs typed values must change the
        ' style after this runs.
        S_속성_내용1_콤보.DropDownStyle = ComboBoxStyle.DropDownList
        S_속성_내용2_콤보.DropDownStyle = ComboBoxStyle.DropDownList
        S_속성_딜레이_패널.Width = 110
        ' The tooltip gives the unit as seconds, so 6000 means up to 100 minutes. If the current
        ' value is higher, NumericUpDown lowers it to the new maximum.
        S_속성_딜레이_라벨.Maximum = 6000
        툴팁.SetToolTip(S_속성_딜레이_라벨, "스크립트 실행후 딜레이 타임(단위:초)")
        툴팁.SetToolTip(S_속성_기타_검색반복횟수_라벨, "이미지 검색 실패시 재검색 횟수")
        툴팁.SetToolTip(S_속성_X1_라벨, "클릭/드래그할 좌표 설정")
        툴팁.SetToolTip(S_속성_Y1_라벨, "클릭/드래그할 좌표 설정")
        툴팁.SetToolTip(S_속성_X2_라벨, "클릭/드래그할 좌표 설정")
        툴팁.SetToolTip(S_속성_Y2_라벨, "클릭/드래그할 좌표 설정")
        툴팁.SetToolTip(S_속성_기타_상수_체크, "값 입력 또는 그룹명 선택")
    End Sub
    ''' <summary>
    ''' Hides the same panels as 셋_설정_모두숨기기 but leaves widths, dropdown styles, the delay limit and
    ''' tooltips as they are.
    ''' </summary>
    Private Sub 셋_설정_모두숨기기2()
        ' Visible reads False while the form or a parent is hidden. In that state the check fails
        ' and the panel keeps its own visible setting.
        If S_속성_내용1_패널.Visible = True Then
            S_속성_내용1_패널.Visible = False
        End If
        If S_속성_좌표_패널.Visible = True Then
            S_속성_좌표_패널.Visible = False
        End If
        If S_속성_구분1_패널.Visible = True Then
            S_속성_구분1_패널.Visible = False
        End If
        If S_속성_구분2_패널.Visible = True Then
            S_속성_구분2_패널.Visible = False
        End If
        If S_속성_내용2_패널.Visible = True Then
            S_속성_내용2_패널.Visible = False
        End If
        If S_속성_기타옵션_패널.Visible = True Then
            S_속성_기타옵션_패널.Visible = False
        End If
        If S_속성_뽑기_패널.Visible = True Then
            S_속성_뽑기_패널.Visible = False
        End If
        If S_속성_딜레이_패널.Visible = True Then
            S_속성_딜레이_패널.Visible = False
        End If
        If S_속성_적용_패널.Visible = True Then
            S_속성_적용_패널.Visible = False
        End If
        If S_속성_검색옵션_패널.Visible = True Then
            S_속성_검색옵션_패널.Visible = False
        End If
        If S_속성_내용2옵션_패널.Visible = True Then
            S_속성_내용2옵션_패널.Visible = False
        End If
        If S_속성_클릭방식_패널.Visible = True Then
            S_속성_클릭방식_패널.Visible = False
        End If
        If S_속성_다중_패널.Visible = True Then
            S_속성_다중_패널.Visible = False
        End If
    End Sub
End Class
