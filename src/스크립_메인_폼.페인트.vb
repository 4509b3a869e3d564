Imports System.Linq

Partial Public Class 스크립_메인_폼
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Draws the connector lines for a node and all its descendants. Line geometry is kept in
    ''' content coordinates, so every point subtracts the scroll bar values. V라인수직 and V라인수평 hold a
    ''' segment, not a box: (X, Y) is the start point and (Width, Height) is the end point.
    ''' </summary>
    Private Function 겟노드_수평수직페인트(ByVal e As PaintEventArgs, ByVal 노드 As 트리뷰_모듈.C_TREENode) As Boolean
        Try
            ' A start X of 0 means the node has no line of this kind.
            If (노드.V라인수직.X <> 0) Then
                If (노드.Level < 3) Then
                    e.Graphics.DrawLine(Pens.Blue, 노드.V라인수직.X - 스크롤바_수평_컨트롤.Value, 노드.V라인수직.Y - 스크롤바_수직_컨트롤.Value, 노드.V라인수직.Width - 스크롤바_수평_컨트롤.Value, 노드.V라인수직.Height - 스크롤바_수직_컨트롤.Value)
                Else
                    ' From level 3 down, the connector is an elbow: straight down at X to the end
                    ' Y, then across to the end X. That across part ends in an arrowhead.
                    e.Graphics.DrawLine(Pens.Blue, 노드.V라인수직.X - 스크롤바_수평_컨트롤.Value, 노드.V라인수직.Y - 스크롤바_수직_컨트롤.Value, 노드.V라인수직.X - 스크롤바_수평_컨트롤.Value, 노드.V라인수직.Height - 스크롤바_수직_컨트롤.Value)
                    ' The vertical part above is drawn outside this check, so a connector that
                    ' crosses the viewport still shows when its node is off-screen.
                    If (노드.V위치.Y - 스크롤바_수직_컨트롤.Value > -50 And 노드.V위치.Y - 스크롤바_수직_컨트롤.Value < Me.Height + 50) Then
                        e.Graphics.DrawLine(Pens.Blue, 노드.V라인수직.X - 스크롤바_수평_컨트롤.Value, 노드.V라인수직.Height - 스크롤바_수직_컨트롤.Value, 노드.V라인수직.Width - 스크롤바_수평_컨트롤.Value, 노드.V라인수직.Height - 스크롤바_수직_컨트롤.Value)
                        Try
                            ' These three strokes make a triangle with its tip on the end point,
                            ' its base 5 px back and 6 px tall. For an end point of (200, 100),
                            ' the base runs from (195, 97) to (195, 103).
                            e.Graphics.DrawLine(Pens.Blue, 노드.V라인수직.Width - 스크롤바_수평_컨트롤.Value - 5, 노드.V라인수직.Height - 스크롤바_수직_컨트롤.Value - 3, 노드.V라인수직.Width - 스크롤바_수평_컨트롤.Value - 5, 노드.V라인수직.Height - 스크롤바_수직_컨트롤.Value + 3)
                            e.Graphics.DrawLine(Pens.Blue, 노드.V라인수직.Width - 스크롤바_수평_컨트롤.Value - 5, 노드.V라인수직.Height - 스크롤바_수직_컨트롤.Value - 3, 노드.V라인수직.Width - 스크롤바_수평_컨트롤.Value, 노드.V라인수직.Height - 스크롤바_수직_컨트롤.Value)
                            e.Graphics.DrawLine(Pens.Blue, 노드.V라인수직.Width - 스크롤바_수평_컨트롤.Value - 5, 노드.V라인수직.Height - 스크롤바_수직_컨트롤.Value + 3, 노드.V라인수직.Width - 스크롤바_수평_컨트롤.Value, 노드.V라인수직.Height - 스크롤바_수직_컨트롤.Value)
                        Catch ex As Exception
                        End Try
                    End If
                End If
            End If
            ' Culling tests only Y: the node top must lie between 50 px above the view and 50 px
            ' below Me.Height.
            If (노드.V위치.Y - 스크롤바_수직_컨트롤.Value > -50 And 노드.V위치.Y - 스크롤바_수직_컨트롤.Value < Me.Height + 50) Then
                If (노드.V라인수평.X <> 0) Then
                    e.Graphics.DrawLine(Pens.Blue, 노드.V라인수평.X - 스크롤바_수평_컨트롤.Value, 노드.V라인수평.Y - 스크롤바_수직_컨트롤.Value, 노드.V라인수평.Width - 스크롤바_수평_컨트롤.Value, 노드.V라인수평.Height - 스크롤바_수직_컨트롤.Value)
                    Try
                        e.Graphics.DrawLine(Pens.Blue, 노드.V라인수평.Width - 스크롤바_수평_컨트롤.Value - 5, 노드.V라인수평.Height - 스크롤바_수직_컨트롤.Value - 3, 노드.V라인수평.Width - 스크롤바_수평_컨트롤.Value - 5, 노드.V라인수평.Height - 스크롤바_수직_컨트롤.Value + 3)
                        e.Graphics.DrawLine(Pens.Blue, 노드.V라인수평.Width - 스크롤바_수평_컨트롤.Value - 5, 노드.V라인수평.Height - 스크롤바_수직_컨트롤.Value - 3, 노드.V라인수평.Width - 스크롤바_수평_컨트롤.Value, 노드.V라인수평.Height - 스크롤바_수직_컨트롤.Value)
                        e.Graphics.DrawLine(Pens.Blue, 노드.V라인수평.Width - 스크롤바_수평_컨트롤.Value - 5, 노드.V라인수평.Height - 스크롤바_수직_컨트롤.Value + 3, 노드.V라인수평.Width - 스크롤바_수평_컨트롤.Value, 노드.V라인수평.Height - 스크롤바_수직_컨트롤.Value)
                    Catch ex As Exception
                    End Try
                End If
            End If
        Catch ex As Exception
        End Try
        ' Children are walked even when this node is off-screen or its drawing threw.
        If 노드.Nodes.Count > 0 Then
            Dim C02 As Integer = 0
            For C02 = 0 To 노드.Nodes.Count - 1
                겟노드_수평수직페인트(e, 노드.Nodes.Item(C02))
            Next
        End If
        Return True
    End Function

    ''' <summary>
    ''' Marks, with an 11x11 hot-pink square, the nodes that respond while the current tool is 8.
    ''' There is no Return, so it yields False, and callers ignore it. An exception in either rule
    ''' only leaves that marker undrawn.
    ''' </summary>
    Private Function 겟노드_이동클릭영역페인트(ByVal e As PaintEventArgs, ByVal 노드 As 트리뷰_모듈.C_TREENode) As Boolean
        If V_현재잡업툴 = 8 Then
            Try
                ' Subs are compared by Text, so two subs with the same caption both count as the
                ' selected node's sub.
                If (스크립_서브레벨_얻기(노드).Text = 스크립_서브레벨_얻기(Me.V_선택노드).Text) Then
                    If 노드.Level > 1 Then
                        e.Graphics.FillRectangle(Brushes.HotPink, New Rectangle(노드.V위치.X + 노드.V위치.Width - 11 - 스크롤바_수평_컨트롤.Value, 노드.V위치.Y - 스크롤바_수직_컨트롤.Value, 11, 11))
                    End If
                End If
            Catch ex As Exception
            End Try
            ' This rule is independent of the first, so one node can satisfy both. Index > 0
            ' leaves the first level-1 node out.
            Try
                If (스크립_서브레벨_얻기(Me.V_선택노드).VAL1 = "일반서브") Then
                    If (노드.Level = 1 And 노드.VAL1 = "일반서브" And 노드.Index > 0) Then
                        e.Graphics.FillRectangle(Brushes.HotPink, New Rectangle(노드.V위치.X + 노드.V위치.Width - 11 - 스크롤바_수평_컨트롤.Value, 노드.V위치.Y - 스크롤바_수직_컨트롤.Value, 11, 11))
                    End If
                End If
            Catch ex As Exception
            End Try
        End If
    End Function

    ''' <summary>
    ''' Draws one node box, then its children in order. Children paint after their parent, so they
    ''' end up on top where areas overlap.
    ''' </summary>
    Private Function 겟노드_페인트(ByVal e As PaintEventArgs, ByVal 노드 As 트리뷰_모듈.C_TREENode) As Boolean
        ' TYPE is overwritten on every paint for levels 0 and 1. Their badge colour therefore
        ' depends on VAL1 alone.
        If (노드.Level < 2) Then
            노드.TYPE = 타입리스트(0)
        End If
        ' The background is filled before the visibility check, so every node gets a fill. Only
        ' text, badges and outlines are culled.
        If (노드.Level < 2) Then
            e.Graphics.FillRectangle(Brushes.AliceBlue, New Rectangle(노드.V위치.X - 스크롤바_수평_컨트롤.Value, 노드.V위치.Y - 스크롤바_수직_컨트롤.Value, 노드.V위치.Width, 노드.V위치.Height))
        Else
            If (노드.REMARK = "1") Then
                Using 배경브러시 As New SolidBrush(Color.FromArgb(141, 154, 166))
                    e.Graphics.FillRectangle(배경브러시, New Rectangle(노드.V위치.X - 스크롤바_수평_컨트롤.Value, 노드.V위치.Y - 스크롤바_수직_컨트롤.Value, 노드.V위치.Width, 노드.V위치.Height))
                End Using
            Else
                e.Graphics.FillRectangle(Brushes.LightSteelBlue, New Rectangle(노드.V위치.X - 스크롤바_수평_컨트롤.Value, 노드.V위치.Y - 스크롤바_수직_컨트롤.Value, 노드.V위치.Width, 노드.V위치.Height))
            End If
        End If
        Dim C01 As Integer
        Using SF As New StringFormat
        SF.Alignment = StringAlignment.Near
        SF.LineAlignment = StringAlignment.Center
        If (노드.V위치.Y - 스크롤바_수직_컨트롤.Value > -50 And 노드.V위치.Y - 스크롤바_수직_컨트롤.Value < Me.Height + 50) Then
            ' A node with X <= 0 gets no text, badge or outline, but its children are still
            ' walked.
            If (Not 노드.V위치.X <= 0) Then
                ' With 간격타입 0, the badge is an 11 px strip across the top and the text starts 15
                ' px down. Otherwise the badge is a 15 px column on the left and the text sits 16
                ' px in, centred in a 14 px line. For a height of 30 the line offset is (30 - 14)
                ' \ 2 + 3 = 11. Level 0 gets no text in that mode.
                Using 노드폰트 As New Font("돋움", 폰트크기)
                If (간격타입 = 0) Then
                    e.Graphics.DrawString(노드.Text, 노드폰트, Brushes.Black, New Rectangle(노드.V위치.X - 스크롤바_수평_컨트롤.Value, 노드.V위치.Y - 스크롤바_수직_컨트롤.Value + 15, 노드.V위치.Width, 노드.V위치.Height - 15))
                ElseIf 노드.Level > 0 Then
                    e.Graphics.DrawString(노드.Text, 노드폰트, Brushes.Black, New Rectangle(노드.V위치.X - 스크롤바_수평_컨트롤.Value + 16, 노드.V위치.Y - 스크롤바_수직_컨트롤.Value + ((노드.V위치.Height - 14) \ 2) + 3, 노드.V위치.Width - 16, 14), SF)
                End If
                End Using
                Dim CL As Color
                ' A TYPE that matches no branch leaves CL as Color.Empty, whose alpha is 0. The
                ' badge fill is then invisible, while the white label is still drawn.
                If (노드.TYPE = 타입리스트(0)) Then
                    If (노드.VAL1 = "함수서브") Then
                        CL = Color.DarkRed
                    Else
                        CL = Color.LightSlateGray
                    End If
                    ' This runs after the choice above, so these three VAL1 values are red
                    ' whatever that choice was.
                    If (노드.VAL1 = "스킬서브" Or 노드.VAL1 = "부팅서브" Or 노드.VAL1 = "앱체크서브") Then CL = Color.Red
                ElseIf (노드.TYPE = 타입리스트(1) Or 노드.TYPE = 타입리스트(2) Or 노드.TYPE = 타입리스트(3)) Then
                    CL = Color.DarkGreen
                ElseIf (노드.TYPE = 타입리스트(4)) Then
                    CL = Color.Blue
                ElseIf (노드.TYPE = 타입리스트(5)) Then
                    CL = Color.DarkBlue
                ElseIf (노드.TYPE = 타입리스트(6)) Then
                    CL = Color.DarkGoldenrod
                ElseIf (노드.TYPE = 타입리스트(7) Or 노드.TYPE = 타입리스트(8)) Then
                    CL = Color.HotPink
                ElseIf (노드.TYPE = 타입리스트(9)) Then
                    CL = Color.Red
                ElseIf (노드.TYPE = 타입리스트(10)) Then
                    CL = Color.Blue
                ElseIf (노드.TYPE = 타입리스트(11)) Then
                    CL = Color.Blue
                ElseIf (노드.TYPE = 타입리스트(12)) Then
                    CL = Color.HotPink
                ElseIf (노드.TYPE = 타입리스트(13)) Then
                    CL = Color.DarkGoldenrod
                ElseIf (노드.TYPE = 타입리스트(14)) Then
                    CL = Color.DarkRed
                ElseIf (노드.TYPE = 타입리스트(15)) Then
                    CL = Color.DarkGoldenrod
                ElseIf (노드.TYPE = 타입리스트(16)) Then
                    CL = Color.DarkGreen
                ElseIf (노드.TYPE = 타입리스트(17)) Then
                    CL = Color.DarkGreen
                ElseIf (노드.TYPE = 타입리스트(18)) Then
                    CL = Color.Blue
                ElseIf (노드.TYPE = 타입리스트(19)) Then
                    CL = Color.DarkGoldenrod
                ElseIf (노드.TYPE = 타입리스트(20)) Then
                    CL = Color.DarkBlue
                ElseIf (노드.TYPE = 타입리스트(21)) Then
                    CL = Color.HotPink
                ElseIf (노드.TYPE = 타입리스트(22)) Then
                    CL = Color.DarkGoldenrod
                ElseIf (노드.TYPE = 타입리스트(23)) Then
                    CL = Color.DarkGoldenrod
                ElseIf (노드.TYPE = 타입리스트(24)) Then
                    CL = Color.DarkGoldenrod
                ElseIf (노드.TYPE = 타입리스트(25)) Then
                    CL = Color.DarkRed
                End If
                Using FONT As Font = New Font("돋움", 8)
                Dim STR As String = 노드.TYPE
                ' The level-based labels are set before the shortening below. The shortening
                ' matches exact full type names only.
                If (노드.Level = 0) Then
                    STR = "메인"
                End If
                If (노드.Level = 1 And 노드.VAL1 = "스킬서브") Then
                    STR = "스킬"
                End If
                If (노드.Level = 1 And 노드.VAL1 = "부팅서브") Then
                    STR = "부팅"
                End If
                If (노드.Level = 1 And 노드.VAL1 = "함수서브") Then
                    STR = "함수"
                End If
                If (노드.Level = 1 And 노드.VAL1 = "앱체크서브") Then
                    STR = "체크"
                End If
                If (STR = "셋타임") Then
                    STR = "타임"
                End If
                If (STR = "키입력") Then
                    STR = "KEY"
                End If
                If (STR = "더블클릭") Then
                    STR = "더블"
                End If
                If (STR = "스크린캡처") Then
                    STR = "캡처"
                End If
                If (STR = "그룹복사") Then
                    STR = "복사"
                End If
                If (STR = "멀티스샷") Then
                    STR = "멀티"
                End If
                If (STR = "문자인식") Then
                    STR = "OCR"
                End If
                If (STR = "좌표연산") Then
                    STR = "좌표"
                End If
                If (STR = "문자연산") Then
                    STR = "연산"
                End If
                If (STR = "제어판저장") Then
                    STR = "제어"
                End If
                ' SF is shared by all the text in this method. It switches from Near to Center
                ' only after the node text has been drawn.
                SF.Alignment = StringAlignment.Center
                If (간격타입 = 0) Then
                    ' The badge width equals the node height, and its height is a fixed 11 px.
                    Using 배지브러시 As New SolidBrush(CL)
                        e.Graphics.FillRectangle(배지브러시, New Rectangle(노드.V위치.X - 스크롤바_수평_컨트롤.Value, 노드.V위치.Y - 스크롤바_수직_컨트롤.Value, 노드.V위치.Height, 11))
                    End Using
                    ' A 5x5 red flag sits just right of the badge.
                    If (노드.TYPE = 타입리스트(13) And 노드.EXT1 = "리셋") Then
                        e.Graphics.FillRectangle(Brushes.Red, New Rectangle(노드.V위치.X - 스크롤바_수평_컨트롤.Value + 노드.V위치.Height, 노드.V위치.Y - 스크롤바_수직_컨트롤.Value, 5, 5))
                    End If
                    If (노드.TYPE = 타입리스트(12) And 노드.VAL2 = "0") Then
                        e.Graphics.FillRectangle(Brushes.Red, New Rectangle(노드.V위치.X - 스크롤바_수평_컨트롤.Value + 노드.V위치.Height, 노드.V위치.Y - 스크롤바_수직_컨트롤.Value, 5, 5))
                    End If
                    e.Graphics.DrawString(STR, FONT, Brushes.White, New Rectangle(노드.V위치.X - 스크롤바_수평_컨트롤.Value, 노드.V위치.Y - 스크롤바_수직_컨트롤.Value + 1, 노드.V위치.Height, 14), SF)
                Else
                    ' The label set above is replaced by "M" on a square badge as tall as the
                    ' node.
                    If (노드.Level = 0) Then
                        STR = "M"
                        Using 배지브러시 As New SolidBrush(CL)
                            e.Graphics.FillRectangle(배지브러시, New Rectangle(노드.V위치.X - 스크롤바_수평_컨트롤.Value, 노드.V위치.Y - 스크롤바_수직_컨트롤.Value, 노드.V위치.Height, 노드.V위치.Height))
                        End Using
                        e.Graphics.DrawString(STR, FONT, Brushes.White, New Rectangle(노드.V위치.X - 스크롤바_수평_컨트롤.Value, 노드.V위치.Y - 스크롤바_수직_컨트롤.Value, 노드.V위치.Height, 노드.V위치.Height), SF)
                    Else
                        Using 배지브러시 As New SolidBrush(CL)
                            e.Graphics.FillRectangle(배지브러시, New Rectangle(노드.V위치.X - 스크롤바_수평_컨트롤.Value, 노드.V위치.Y - 스크롤바_수직_컨트롤.Value, 15, 노드.V위치.Height))
                        End Using
                        If (노드.TYPE = 타입리스트(13) And 노드.EXT1 = "리셋") Then
                            e.Graphics.FillRectangle(Brushes.Red, New Rectangle(노드.V위치.X - 스크롤바_수평_컨트롤.Value + 15, 노드.V위치.Y - 스크롤바_수직_컨트롤.Value, 5, 5))
                        End If
                        If (노드.TYPE = 타입리스트(12) And 노드.VAL2 = "0") Then
                            e.Graphics.FillRectangle(Brushes.Red, New Rectangle(노드.V위치.X - 스크롤바_수평_컨트롤.Value + 15, 노드.V위치.Y - 스크롤바_수직_컨트롤.Value, 5, 5))
                        End If
                        e.Graphics.DrawString(STR, FONT, Brushes.White, New Rectangle(노드.V위치.X - 스크롤바_수평_컨트롤.Value, 노드.V위치.Y - 스크롤바_수직_컨트롤.Value + ((노드.V위치.Height - 14) \ 2) + 3, 15, 14), SF)
                    End If
                End If
                ' The marker covers the bottom-right quarter square of the node. Dividing with /
                ' gives a Double, and the conversion to Integer rounds half to even: a height of
                ' 25 gives 12.5 → 12, and 27 gives 13.5 → 14.
                If (V_현재잡업툴 = 7 Or V_현재잡업툴 = 12) Then
                    If (노드.Level = 1) Then
                        If (노드.VAL1 <> "스킬서브") Then
                            e.Graphics.FillRectangle(Brushes.HotPink, New Rectangle(노드.V위치.X + 노드.V위치.Width - (노드.V위치.Height / 2) - 스크롤바_수평_컨트롤.Value, 노드.V위치.Y - 스크롤바_수직_컨트롤.Value + (노드.V위치.Height / 2), (노드.V위치.Height / 2), (노드.V위치.Height / 2)))
                        End If
                    End If
                End If
                ' Val reads the leading number, so an empty or non-numeric BOOKMARK gives 0 and no
                ' dot. The 7x7 dot sits 8 px inside the bottom-right corner.
                If (Val(노드.BOOKMARK) <> 0) Then
                    e.Graphics.FillEllipse(Brushes.DarkOrange, New Rectangle(노드.V위치.X + 노드.V위치.Width - 8 - 스크롤바_수평_컨트롤.Value, 노드.V위치.Y + 노드.V위치.Height - 8 - 스크롤바_수직_컨트롤.Value, 7, 7))
                End If
                If (노드.Level = 0) Then
                    e.Graphics.DrawRectangle(Pens.DarkGoldenrod, 노드.V위치.X - 스크롤바_수평_컨트롤.Value, 노드.V위치.Y - 스크롤바_수직_컨트롤.Value, 노드.V위치.Width, 노드.V위치.Height)
                ElseIf (노드.Level = 1) Then
                    ' This is the collapse toggle strip at HIDRECT, always 11 px tall. It shows
                    ' "+" when HIDDDEN is 1 and "-" otherwise.
                    e.Graphics.FillRectangle(Brushes.SlateGray, 노드.HIDRECT.X - 스크롤바_수평_컨트롤.Value, 노드.HIDRECT.Y - 스크롤바_수직_컨트롤.Value, 노드.HIDRECT.Width, 11)
                    If (노드.HIDDDEN = 1) Then
                        e.Graphics.DrawString("+", FONT, Brushes.White, New Rectangle(노드.HIDRECT.X - 스크롤바_수평_컨트롤.Value, 노드.HIDRECT.Y - 스크롤바_수직_컨트롤.Value + 1, 노드.HIDRECT.Height + 2, 11), SF)
                        겟노드_이동클릭영역페인트(e, 노드)
                        ' The marker is painted before the outline, so the outline stays on top of
                        ' it.
                        e.Graphics.DrawRectangle(Pens.Blue, 노드.V위치.X - 스크롤바_수평_컨트롤.Value, 노드.V위치.Y - 스크롤바_수직_컨트롤.Value, 노드.V위치.Width, 노드.V위치.Height)
                        e.Graphics.DrawRectangle(Pens.Blue, New Rectangle(노드.V위치.X + 노드.V위치.Width - 스크롤바_수평_컨트롤.Value, 노드.V위치.Y - 스크롤바_수직_컨트롤.Value, 30, 15))
                        e.Graphics.DrawString("생략", FONT, Brushes.White, New Rectangle(노드.V위치.X + 노드.V위치.Width - 스크롤바_수평_컨트롤.Value, 노드.V위치.Y - 스크롤바_수직_컨트롤.Value + 3, 30, 13), SF)
                        ' Returning here skips the child loop, so the children of an on-screen
                        ' collapsed node are not painted. The 30x15 "생략" tab stands in for them.
                        Return True
                    Else
                        e.Graphics.DrawString("-", FONT, Brushes.White, New Rectangle(노드.HIDRECT.X - 스크롤바_수평_컨트롤.Value, 노드.HIDRECT.Y - 스크롤바_수직_컨트롤.Value + 1, 노드.HIDRECT.Height + 2, 11), SF)
                        겟노드_이동클릭영역페인트(e, 노드)
                        e.Graphics.DrawRectangle(Pens.Blue, 노드.V위치.X - 스크롤바_수평_컨트롤.Value, 노드.V위치.Y - 스크롤바_수직_컨트롤.Value, 노드.V위치.Width, 노드.V위치.Height)
                    End If
                ElseIf (노드.Level = 2) Then
                    e.Graphics.FillRectangle(Brushes.SlateGray, 노드.HIDRECT.X - 스크롤바_수평_컨트롤.Value, 노드.HIDRECT.Y - 스크롤바_수직_컨트롤.Value, 노드.HIDRECT.Width, 11)
                    If (노드.HIDDDEN = 1) Then
                        e.Graphics.DrawString("+", FONT, Brushes.White, New Rectangle(노드.HIDRECT.X - 스크롤바_수평_컨트롤.Value, 노드.HIDRECT.Y - 스크롤바_수직_컨트롤.Value + 1, 노드.HIDRECT.Height + 2, 11), SF)
                        겟노드_이동클릭영역페인트(e, 노드)
                        e.Graphics.DrawRectangle(Pens.MediumBlue, 노드.V위치.X - 스크롤바_수평_컨트롤.Value, 노드.V위치.Y - 스크롤바_수직_컨트롤.Value, 노드.V위치.Width, 노드.V위치.Height)
                        e.Graphics.DrawRectangle(Pens.MediumBlue, New Rectangle(노드.V위치.X + 노드.V위치.Width - 스크롤바_수평_컨트롤.Value, 노드.V위치.Y - 스크롤바_수직_컨트롤.Value, 30, 15))
                        e.Graphics.DrawString("생략", FONT, Brushes.White, New Rectangle(노드.V위치.X + 노드.V위치.Width - 스크롤바_수평_컨트롤.Value, 노드.V위치.Y - 스크롤바_수직_컨트롤.Value + 3, 30, 13), SF)
                        Return True
                    Else
                        e.Graphics.DrawString("-", FONT, Brushes.White, New Rectangle(노드.HIDRECT.X - 스크롤바_수평_컨트롤.Value, 노드.HIDRECT.Y - 스크롤바_수직_컨트롤.Value + 1, 노드.HIDRECT.Height + 2, 11), SF)
                        겟노드_이동클릭영역페인트(e, 노드)
                        e.Graphics.DrawRectangle(Pens.MediumBlue, 노드.V위치.X - 스크롤바_수평_컨트롤.Value, 노드.V위치.Y - 스크롤바_수직_컨트롤.Value, 노드.V위치.Width, 노드.V위치.Height)
                    End If
                Else
                    겟노드_이동클릭영역페인트(e, 노드)
                    ' Levels 3 and deeper get only an outline, with no collapse toggle.
                    e.Graphics.DrawRectangle(Pens.DarkGreen, 노드.V위치.X - 스크롤바_수평_컨트롤.Value, 노드.V위치.Y - 스크롤바_수직_컨트롤.Value, 노드.V위치.Width, 노드.V위치.Height)
                End If
                End Using
            End If
        End If
        If (노드.Nodes.Count > 0) Then
            For C01 = 0 To 노드.Nodes.Count - 1
                Call 겟노드_페인트(e, 노드.Nodes.Item(C01))
            Next
        End If
        End Using
        Return True
    End Function

End Class
