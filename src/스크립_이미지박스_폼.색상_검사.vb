Option Explicit On
Imports System.Drawing
Imports System.Math
Imports System.Drawing.Imaging
Imports AForge.Imaging
Imports AForge.Imaging.Formats
Imports AForge.Imaging.ImageStatistics

Partial Public Class 스크립_이미지박스_폼
    Inherits System.Windows.Forms.Form

#Region "<클래스 로컬 변수 선언>"

#End Region

#Region "<클래스 전체 퍼블릭 루틴>"

#End Region

#Region "<클래스 전체 프라이빗 루틴>"


    Private Sub 색상모드_패널_Paint(sender As Object, e As PaintEventArgs) Handles 색상모드_패널.Paint
        ' Draws a red 20 by 20 square one pixel behind the selected mode label. 색상모드위치 must name
        ' an existing label, otherwise Controls returns Nothing.
        e.Graphics.FillRectangle(Brushes.Red, 색상모드_패널.Controls("S_배열_이미지_색상모드" & 색상모드위치 & "_라벨").Left - 1, 색상모드_패널.Controls("S_배열_이미지_색상모드" & 색상모드위치 & "_라벨").Top - 1, 20, 20)
    End Sub

    Private Sub 색상필터_패널_Paint(sender As Object, e As PaintEventArgs) Handles 색상필터_패널.Paint
        ' Position 0 highlights the first 20-pixel cell, and position 1 highlights the span from
        ' 26 to 100.
        If 색상필터위치 = 0 Then
            e.Graphics.FillRectangle(Brushes.Red, 색상필터위치 * 20 + 0, 0, 20, 20)
        End If
        If 색상필터위치 = 1 Then
            e.Graphics.FillRectangle(Brushes.Red, 26, 0, 74, 20)
        End If
    End Sub

    ''' <summary>
    ''' Tooltips appear at once over these labels, and leaving restores the 500 ms delay.
    ''' </summary>
    Private Sub S_배열_이미지_색상교체0_라벨_MouseEnter(sender As Object, e As EventArgs) Handles S_배열_이미지_색상모드0_라벨.MouseEnter, S_배열_이미지_색상모드1_라벨.MouseEnter, S_배열_이미지_색상모드2_라벨.MouseEnter, S_배열_이미지_색상모드3_라벨.MouseEnter, S_배열_이미지_색상모드4_라벨.MouseEnter, S_배열_이미지_색상모드5_라벨.MouseEnter, S_배열_이미지_색상교체0_라벨.MouseEnter, S_배열_이미지_색상교체1_라벨.MouseEnter, S_배열_이미지_색상교체2_라벨.MouseEnter, S_배열_이미지_색상모드6_라벨.MouseEnter
        툴팁.InitialDelay = 0
    End Sub
    Private Sub S_배열_이미지_색상교체0_라벨_MouseHover(sender As Object, e As EventArgs) Handles S_배열_이미지_색상모드0_라벨.MouseHover, S_배열_이미지_색상모드1_라벨.MouseHover, S_배열_이미지_색상모드2_라벨.MouseHover, S_배열_이미지_색상모드3_라벨.MouseHover, S_배열_이미지_색상모드4_라벨.MouseHover, S_배열_이미지_색상모드5_라벨.MouseHover, S_배열_이미지_색상교체0_라벨.MouseHover, S_배열_이미지_색상교체1_라벨.MouseHover, S_배열_이미지_색상교체2_라벨.MouseHover, S_배열_이미지_색상모드6_라벨.MouseEnter
        툴팁.InitialDelay = 0
    End Sub
    Private Sub S_배열_이미지_색상교체0_라벨_MouseLeave(sender As Object, e As EventArgs) Handles S_배열_이미지_색상모드0_라벨.MouseLeave, S_배열_이미지_색상모드1_라벨.MouseLeave, S_배열_이미지_색상모드2_라벨.MouseLeave, S_배열_이미지_색상모드3_라벨.MouseLeave, S_배열_이미지_색상모드4_라벨.MouseLeave, S_배열_이미지_색상모드5_라벨.MouseLeave, S_배열_이미지_색상교체0_라벨.MouseLeave, S_배열_이미지_색상교체1_라벨.MouseLeave, S_배열_이미지_색상교체2_라벨.MouseLeave, S_배열_이미지_색상모드6_라벨.MouseLeave
        툴팁.InitialDelay = 500
    End Sub

    Private Sub S_배열_이미지_문자검사_버튼_Click(sender As Object, e As EventArgs) Handles S_배열_이미지_문자검사_버튼.Click
        ' The node area is recaptured first, so the test reads the current screen.
        Call C_스크립_프리뷰_폼.슷샷_이미지_다시찍기_루틴(V_선택노드.XYWH, V_선택노드.XYDEF2)
        ' A height of 230 opens the result panel, and the close button shrinks it back to 30.
        S_배열_이미지_유효성검사_패널.Height = 230
        S_배열_이미지_유효성검사_라벨.Text = ""
        ' Recognition runs twice on separate clones: False reads text and True reads numbers. A
        ' result of "~" means nothing was recognized.
        Dim 문자 As String = 이미지문자인식_루틴(V_선택노드, C_스크립_프리뷰_폼.클릭비트맵.Clone, V_선택노드.IMG_RATE, False)
        If 문자 = "~" Then 문자 = "인식된 문자 없음"
        S_배열_이미지_유효성검사_라벨.Text = "문자 : " & 문자 & vbNewLine
        문자 = 이미지문자인식_루틴(V_선택노드, C_스크립_프리뷰_폼.클릭비트맵.Clone, V_선택노드.IMG_RATE, True)

        ' Bullets, periods and commas are dropped from the number result, so "1,234" shows as
        ' "1234".
        If 문자 = "~" Then 문자 = "인식된 숫자 없음"
        문자 = 문자.Replace("•", "")
        문자 = 문자.Replace(".", "")
        문자 = 문자.Replace(",", "")
        ' Shows the effect bitmap left after the numeric pass.
        S_배열_이미지_프리뷰이펙트_패널.Image = 이미지효과비트맵.Clone
        S_배열_이미지_유효성검사_라벨.Text &= "숫자 : " & 문자
        S_배열_이미지_유효성검사_라벨.Refresh()

    End Sub

    ''' <summary>
    ''' Scores the selected image against ten captures. 구분 0 searches the node's own scaled area
    ''' plus its surrounding margin. 구분 1 searches the parent group's area, or the full script
    ''' resolution. It returns -1 when no device is connected, the area fails, or the user declines.
    ''' </summary>
    Private Function 유효성검사_루틴(ByVal 구분 As Integer) As Single
        If C_기기연결 = False Then
            MsgBox("연결된 디바이스가 없습니다.")
            Return -1
        End If
        Dim 리턴값 As Single = 0
        Dim 일치횟수 As Integer = 0

        Dim 클릭비트맵 As New Bitmap(10, 10)
        Dim 루트노드 As New L_TREENode '테스트용 루트노드

        Dim 관계율 As Single = Val(V_선택노드.IMG_RATE)
        Dim S As Rectangle

        S_배열_이미지_유효성검사_패널.Height = 230
        S_배열_이미지_유효성검사_라벨.Text = ""

        루트노드 = V_선택노드.Parent
        If 구분 = 0 Then
            Try
                S = C_스크립.셋_스케일렉트(V_선택노드.XYWH, V_선택노드.XYDEF2)
                ' A result of -1,-1 from 셋_스케일렉트 marks a failed scale. Setting -100 sends it to
                ' the area-error report below.
                If S.X = -1 And S.Y = -1 Then
                    리턴값 = -100
                End If
                S = C_스크립.셋_주변좌표(S)
            Catch ex As Exception
                리턴값 = -100
            End Try
        Else
            Try
                ' XYXY holds two corners, so width and height are rebuilt as x2 - x1 and y2 - y1.
                ' For example, (100, 50, 400, 250) becomes Rectangle(100, 50, 300, 200). A zero in
                ' either stored value means the group has no area, so the whole script resolution
                ' is searched.
                If 루트노드.XYXY.Width = 0 Or 루트노드.XYXY.Height = 0 Then
                    S = C_스크립.셋_스케일렉트(New Rectangle(0, 0, C_스크립.스크립해상도.X, C_스크립.스크립해상도.Y), C_스크립.이미지변수.XYDEF)
                    If S.X = -1 And S.Y = -1 Then
                        리턴값 = -100
                    End If
                Else
                    S = C_스크립.셋_스케일렉트(New Rectangle(루트노드.XYXY.X, 루트노드.XYXY.Y, 루트노드.XYXY.Width - 루트노드.XYXY.X, 루트노드.XYXY.Height - 루트노드.XYXY.Y), 루트노드.XYDEF)
                    If S.X = -1 And S.Y = -1 Then
                        리턴값 = -100
                    End If
                End If

            Catch ex As Exception
                리턴값 = -100

            End Try
        End If

        If 리턴값 = -100 Then
            S_배열_이미지_유효성검사_라벨.Text = "이미지 영역계산 오류"
            Return -1
        End If

        ' This applies only to the group search. The user must confirm a search over the full
        ' resolution, and any answer other than Yes stops it.
        If 구분 = 1 And S.Width = C_스크립.스크립해상도.X And S.Height = C_스크립.스크립해상도.Y Then
            If MsgBox("서치 영역이 전체화면입니다. 검색하시겠습니까?", MsgBoxStyle.YesNo) <> MsgBoxResult.Yes Then
                Return -1
            End If
        End If

        ' The source image is loaded once; the loop only recaptures the screen.
        Call 원본이미지2변수_루틴(V_선택노드)

        ' Every pass takes a fresh screenshot of S, so the count out of 10 shows how steadily the
        ' image is found.
        For loop1 As Integer = 0 To 9
            Call C_스크립_프리뷰_폼.스샷_이미지배열_생성_루틴(S)
            리턴값 = 이미지정밀판단_루틴(V_선택노드, C_스크립_프리뷰_폼.클릭비트맵.Clone, 관계율) * 100

            ' The score is the match fraction times 100, so a -1 from the matcher shows as -100
            ' and an exact 0 as no match. The score is compared to IMG_RATE as a percentage. For
            ' example, 0.873 becomes 87.3, which counts as a match when the rate is 85.
            If 리턴값 = -100 Then
                S_배열_이미지_유효성검사_라벨.Text &= "검색 오류" & vbNewLine
            ElseIf 리턴값 = 0 Then
                S_배열_이미지_유효성검사_라벨.Text &= "0% - 불일치" & vbNewLine
            ElseIf 리턴값 >= 관계율 Then
                ' Mid keeps the first five characters of the number text, so 87.34567 prints as
                ' 87.34.
                S_배열_이미지_유효성검사_라벨.Text &= Mid(리턴값, 1, 5) & "% - 일치" & vbNewLine
                일치횟수 += 1
            Else
                S_배열_이미지_유효성검사_라벨.Text &= Mid(리턴값, 1, 5) & "% - 불일치" & vbNewLine
            End If
            S_배열_이미지_유효성검사_라벨.Refresh()
        Next
        S_배열_이미지_유효성검사_라벨.Text &= "총" & 일치횟수 & "회 일치" & vbNewLine
        S_배열_이미지_프리뷰이펙트_패널.Image = 이미지효과비트맵.Clone

    End Function
    Private Sub S_배열_이미지_유효성검사_서치_버튼_Click(sender As Object, e As EventArgs) Handles S_배열_이미지_유효성검사_서치_버튼.Click
        Call 유효성검사_루틴(1)
    End Sub

    Private Sub S_배열_이미지_유효성검사_버튼_Click(sender As Object, e As EventArgs) Handles S_배열_이미지_유효성검사_버튼.Click
        Call 유효성검사_루틴(0)
    End Sub

    Private Sub S_배열_이미지_유효성닫기_버튼_Click_1(sender As Object, e As EventArgs) Handles S_배열_이미지_유효성닫기_버튼.Click
        S_배열_이미지_유효성검사_패널.Height = 30
    End Sub
    Private Sub 이미지리스트_트리_PreviewKeyDown(sender As Object, e As PreviewKeyDownEventArgs) Handles 이미지리스트_트리.PreviewKeyDown

        ' Ctrl+C is a separate check. Ctrl+Shift+V must come before Ctrl+V, because the plain
        ' Ctrl+V test would also match it.
        If e.Control = True And e.KeyCode = Keys.C Then  ' ctrl + C
            S스크립_전체복사_버튼_루틴()
        End If
        If e.Control = True And e.Shift = True And e.KeyCode = Keys.V Then  ' ctrl + Shift + V
            S스크립_전체붙이기_버튼_루틴()
        ElseIf e.Control = True And e.KeyCode = Keys.V Then  ' ctrl + V
            S스크립_선택붙이기_버튼_루틴()
        ElseIf My.Computer.Keyboard.CtrlKeyDown = True And My.Computer.Keyboard.ShiftKeyDown = False And e.KeyCode = Keys.T Then
            S_배열_이미지_이름_라벨.Focus()
        ElseIf My.Computer.Keyboard.CtrlKeyDown = True And My.Computer.Keyboard.ShiftKeyDown = False And e.KeyCode = Keys.G Then
            For loop1 As Integer = 0 To 이미지리스트_트리.Nodes(0).Nodes.Count - 1
                이미지리스트_트리.Nodes(0).Nodes(loop1).Collapse()
            Next
        ElseIf My.Computer.Keyboard.CtrlKeyDown = True And My.Computer.Keyboard.ShiftKeyDown = False And e.KeyCode = Keys.R Then
            ' Outlines the node area on the preview. Any error, such as having no node selected,
            ' is ignored.
            Try
                C_스크립_프리뷰_폼.마우스클릭좌표 = New Rectangle(V_선택노드.XYWH.X, V_선택노드.XYWH.Y, V_선택노드.XYWH.Width, V_선택노드.XYWH.Height)

                C_스크립_프리뷰_폼.미리보기_창.Refresh()

            Catch ex As Exception

            End Try

        End If

    End Sub

    Private Sub S_배열_이미지_X1_라벨_KeyUp(sender As Object, e As KeyEventArgs) Handles S_배열_이미지_X1_라벨.KeyUp
        If e.KeyCode = Keys.Return Then S_배열_이미지_Y1_라벨.Focus()
    End Sub

    ''' <summary>
    ''' The thresholds stay ordered: bar 1 is between 0 and bar 2 - 16, bar 2 is between bar 1 + 16
    ''' and bar 3 - 12, and bar 3 is between bar 2 + 16 and 255. Line breaks are stripped before Val
    ''' parses the text, and text that is not a number parses as 0.
    ''' </summary>
    Private Sub 색상조절_라벨1_KeyUp(sender As Object, e As KeyEventArgs) Handles 색상조절_라벨1.KeyUp
        If e.KeyCode = Keys.Enter Then
            Dim 배열 As String = 색상조절_라벨1.Text
            배열 = 배열.Replace(vbLf, "")
            배열 = 배열.Replace(vbCr, "")
            Try
                If Val(배열) >= Val(색상조절_라벨2.Text) - 16 Then
                    배열 = Val(색상조절_라벨2.Text) - 16
                End If
                If Val(배열) < 0 Then
                    배열 = 0
                End If
                색상조절_라벨1.Text = Int(Val(배열))
                색상조절_바1.Left = Val(배열) / 2.5
                바영역(0).X = Val(배열) / 2.5

                색상조절_라벨2.Focus()
            Catch ex As Exception
                색상조절_라벨1.Text = Int(Val(배열))
            End Try

        End If
    End Sub

    Private Sub 색상조절_라벨2_KeyUp(sender As Object, e As KeyEventArgs) Handles 색상조절_라벨2.KeyUp
        If e.KeyCode = Keys.Enter Then
            Dim 배열 As String = 색상조절_라벨2.Text
            배열 = 배열.Replace(vbLf, "")
            배열 = 배열.Replace(vbCr, "")
            Try
                If Val(배열) >= Val(색상조절_라벨3.Text) - 12 Then
                    배열 = Val(색상조절_라벨3.Text) - 12
                End If
                If Val(배열) < Val(색상조절_라벨1.Text) + 16 Then
                    배열 = Val(색상조절_라벨1.Text) + 16
                End If
                색상조절_라벨2.Text = Int(Val(배열))
                색상조절_바2.Left = Val(배열) / 2.5
                바영역(1).X = Val(배열) / 2.5

                색상조절_라벨3.Focus()
            Catch ex As Exception
                색상조절_라벨2.Text = Int(Val(배열))
            End Try

        End If
    End Sub

    Private Sub 색상조절_라벨3_KeyUp(sender As Object, e As KeyEventArgs) Handles 색상조절_라벨3.KeyUp
        If e.KeyCode = Keys.Enter Then
            Dim 배열 As String = 색상조절_라벨3.Text
            배열 = 배열.Replace(vbLf, "")
            배열 = 배열.Replace(vbCr, "")
            Try
                If Val(배열) > 255 Then
                    배열 = 255
                End If

                If Val(배열) < Val(색상조절_라벨2.Text) + 16 Then
                    배열 = Val(색상조절_라벨2.Text) + 16
                End If
                ' The maximum value pins bar 3 directly at 102.
                If 배열 = 255 Then
                    색상조절_라벨3.Text = 255
                    색상조절_바3.Left = 102
                    바영역(2).X = 102
                Else
                    색상조절_라벨3.Text = Int(Val(배열))
                    색상조절_바3.Left = Val(배열) / 2.5
                    바영역(2).X = Val(배열) / 2.5
                End If
            Catch ex As Exception
                색상조절_라벨3.Text = Int(Val(배열))
            End Try

        End If
    End Sub

    Private Sub 색상조절_패널_Paint(sender As Object, e As PaintEventArgs) Handles 색상조절_패널.Paint

    End Sub

    Private Sub PictureBox10_Click(sender As Object, e As EventArgs) Handles PictureBox10.Click

    End Sub

    Private Sub 스크립_이미지박스_폼_MouseWheel(sender As Object, e As MouseEventArgs) Handles Me.MouseWheel
        ' Passes the wheel delta on to the filter form.
        Call C_스크립_이미지필터_폼.휠(e.Delta)
    End Sub

    Private Sub 트리드래그_패널_Paint(sender As Object, e As PaintEventArgs) Handles 트리드래그_패널.Paint

    End Sub

    Private Sub 트리드래그_패널_DragLeave(sender As Object, e As EventArgs) Handles 트리드래그_패널.DragLeave

    End Sub

    Private Sub 트리드래그_패널_DragOver(sender As Object, e As DragEventArgs) Handles 트리드래그_패널.DragOver

    End Sub

    Private Sub 색상조절_바2_Click(sender As Object, e As EventArgs) Handles 색상조절_바2.Click

    End Sub

    Private Sub 이미지필터_패널_Paint(sender As Object, e As PaintEventArgs) Handles 이미지필터_패널.Paint

    End Sub

    Private Sub 문자인식_검사_버튼_Click(sender As Object, e As EventArgs)

    End Sub



    Private Sub S_배열_이미지_스포이드4_버튼_Click(sender As Object, e As EventArgs) Handles S_배열_이미지_스포이드4_버튼.Click
        If C_스크립_미니뷰_폼.Visible = False Then
            Call C_스크립_미니뷰_폼.Show()
            C_스크립_미니뷰_폼.Left = C_스크립_이미지박스_폼.Left + 좌표서브_패널.Left + S_배열_이미지_스포이드4_버튼.Left
            C_스크립_미니뷰_폼.Top = C_스크립_이미지박스_폼.Top + 좌표서브_패널.Top + 43
            If C_스크립.스크립스타일 = 스크립트_옵션.보통 Then
                If C_스크립_미니뷰_폼.Width < 300 Then C_스크립_미니뷰_폼.Width = 300
            End If

            If C_스크립.스크립스타일 = 스크립트_옵션.실속 Then
                If C_스크립_미니뷰_폼.Height < 300 Then C_스크립_미니뷰_폼.Width = 200
            End If
            ' 20 selects this eyedropper, and 21 is used by 스포이드5.
            C_스크립_미니뷰_폼.셋_뉴폼_로드(20, V_선택노드.XYXY, New Rectangle(-1, -1, 0, 0))

        End If
    End Sub

    Private Sub S_배열_이미지_스포이드5_버튼_Click(sender As Object, e As EventArgs) Handles S_배열_이미지_스포이드5_버튼.Click
        If C_스크립_미니뷰_폼.Visible = False Then
            Call C_스크립_미니뷰_폼.Show()
            C_스크립_미니뷰_폼.Left = C_스크립_이미지박스_폼.Left + 좌표서브_패널.Left + S_배열_이미지_스포이드5_버튼.Left
            C_스크립_미니뷰_폼.Top = C_스크립_이미지박스_폼.Top + 좌표서브_패널.Top + 43
            If C_스크립.스크립스타일 = 스크립트_옵션.보통 Then
                If C_스크립_미니뷰_폼.Width < 300 Then C_스크립_미니뷰_폼.Width = 300
            End If

            If C_스크립.스크립스타일 = 스크립트_옵션.실속 Then
                If C_스크립_미니뷰_폼.Height < 300 Then C_스크립_미니뷰_폼.Width = 200
            End If
            C_스크립_미니뷰_폼.셋_뉴폼_로드(21, V_선택노드.XYXY, New Rectangle(-1, -1, 0, 0))

        End If
    End Sub

    Private Sub S_배열_이미지_프리뷰이펙트_패널_Click(sender As Object, e As EventArgs) Handles S_배열_이미지_프리뷰이펙트_패널.Click
        ' Clicks do nothing when the node has no area or when 내부외부상황 is not 0. Otherwise the click
        ' toggles the filter panel.
        If V_선택노드.XYWH.Height = 0 Then Exit Sub
        If 내부외부상황 <> 0 Then Exit Sub

        Call C_스크립_이미지필터_폼.셋_작업도구(1)

        If 이미지필터_패널.Visible = True Then
            이미지필터_패널.Visible = False
        Else
            이미지필터_패널.Visible = True
        End If
    End Sub

    Private Sub 그룹_검색_버튼_Click(sender As Object, e As EventArgs) Handles 그룹_검색_버튼.Click
        그룹_검색루틴(그룹_검색_라벨.Text)
    End Sub

    Private Sub 그룹_검색_라벨_KeyUp(sender As Object, e As KeyEventArgs) Handles 그룹_검색_라벨.KeyUp
        If e.KeyCode = Keys.Enter Then
            그룹_검색루틴(그룹_검색_라벨.Text)
        End If
    End Sub

    ''' <summary>
    ''' Finds the next group whose name contains the trimmed text, ignoring case. The search starts
    ''' after the selected group, or after the parent of a selected level-2 item. From level 0, or
    ''' from the last group, it scans every group starting at 0. Blank input does nothing.
    ''' </summary>
    Private Sub 그룹_검색루틴(ByVal 검색문자 As String)
        Dim 시작 As Integer
        Dim 종료 As Integer
        Dim 플래그 As Integer

        If Trim(검색문자) = "" Then Exit Sub

        Dim 노드1 As New L_TREENode

        If V_선택노드.Level = 0 Then
            시작 = 0
            종료 = V_루트노드.Nodes.Count - 1
            플래그 = 0
        ElseIf V_선택노드.Level = 1 Then
            If V_선택노드.Index + 1 >= V_루트노드.Nodes.Count Then
                시작 = 0
                종료 = V_루트노드.Nodes.Count - 1
                플래그 = 0
            Else
                시작 = V_선택노드.Index + 1
                종료 = V_루트노드.Nodes.Count - 1
                플래그 = 1
            End If
        ElseIf V_선택노드.Level = 2 Then
            If V_선택노드.Parent.Index + 1 >= V_루트노드.Nodes.Count Then
                시작 = 0
                종료 = V_루트노드.Nodes.Count - 1
                플래그 = 0
            Else
                시작 = V_선택노드.Parent.Index + 1
                종료 = V_루트노드.Nodes.Count - 1
                플래그 = 1
            End If
        End If

        For loop1 As Integer = 시작 To 종료
            If InStr(V_루트노드.Nodes(loop1).Name, Trim(검색문자), CompareMethod.Text) > 0 Then
                이미지리스트_트리.SelectedNode = V_루트노드.Nodes(loop1)
                Exit Sub
            End If
        Next

        ' Wraps around from the first group when the search started partway through.
        If 플래그 = 1 Then
            For loop1 As Integer = 0 To 시작
                If InStr(V_루트노드.Nodes(loop1).Name, Trim(검색문자), CompareMethod.Text) > 0 Then
                    이미지리스트_트리.SelectedNode = V_루트노드.Nodes(loop1)
                    Exit Sub
                End If
            Next
        End If

    End Sub

    ''' <summary>
    ''' Selects a group by its key. It returns True on success, and any failure in the lookup or
    ''' selection returns False.
    ''' </summary>
    Function 그룹_자동이동루틴(ByVal 검색문자 As String)
        Try
            Dim 노드1 As New L_TREENode
            노드1 = V_루트노드.Nodes(검색문자)
            노드1.Name = 노드1.Name
            이미지리스트_트리.SelectedNode = 노드1
            Return True
        Catch ex As Exception
        End Try
        Return False
    End Function
#End Region


End Class
