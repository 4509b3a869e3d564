Imports System.Drawing.Drawing2D
Imports System.Drawing.Text

''' <summary>
''' Tool window that edits a per-pixel 0/1 mask over a captured bitmap (작업타입 0) or picks a colour
''' from it (작업타입 1), and hands the result to C_스크립_이미지박스_폼.
''' </summary>
Public Class 스크립_이미지필터_폼

    Declare Function SetTextCharacterExtra Lib "gdi32" Alias "SetTextCharacterExtraA" _
   (ByVal hDC As Integer, _
    ByVal nCharExtra As Integer) As Integer

    Public 작업타입 As Integer = 0
    Public 필터비트맵 As New Bitmap(10, 10)
    ''' <summary>
    ''' Indexed (X, Y) in bitmap pixels. ReDim bounds are inclusive, so there is one spare column
    ''' and row that is never filled.
    ''' </summary>
    Public 필터배열(,) As Byte
    ''' <summary>
    ''' Undo snapshot. It is written only in 셋_뉴폼로드, so 되돌리기 returns to the mask as loaded, not to
    ''' the last stroke.
    ''' </summary>
    Public 이전배열(,) As Byte
    Dim 현재포인트칼라 As Color

    Dim 기본도구 As Integer = 1 '0이면 제거, 1이면 추가
    Dim 기본모드 As Integer = 0 '0이면 전체, 1이면 알파
    Dim 기본붓 As Integer = 0   '0이면 1개, 1이면 3개, 2면 5개
    Dim 기본단위 As GraphicsUnit = GraphicsUnit.Pixel
    Dim 기본스케일 As Single = 1.0
    ''' <summary>
    ''' Pan position as a fraction: 0 puts the box's left/top edge at the panel's, 1 puts its
    ''' right/bottom edge at the panel's, 0.5 centres it.
    ''' </summary>
    Dim 화면위치 As New PointF(0.5, 0.5)
    Dim 눌림 As Boolean
    Dim 이전 As New Point(0, 0)
    Dim 눌림2 As Boolean
    Dim 이전2 As New Point(0, 0)
    Dim 현재포인트 As New Point(0, 0)
    Dim 크기변경중 As Boolean = False

    Dim 지정폰트 As New PrivateFontCollection
    Dim 폰트 As Font

    ''' <summary>
    ''' One wheel notch is 120, so each notch changes the zoom by one step. Zoom happens only with
    ''' Ctrl held and only inside 1 to 30.
    ''' </summary>
    Sub 휠(ByVal 값 As Integer)
        If Math.Abs(값) < 20 Then Exit Sub
        If My.Computer.Keyboard.CtrlKeyDown = False Then Exit Sub
        If 기본스케일 + (값 / 120) < 1.0 Then Exit Sub
        If 기본스케일 + (값 / 120) > 30.0 Then Exit Sub

        Call 미리보기_크기조절(값 / 120)
    End Sub

    ''' <summary>
    ''' Moves the preview box by the drag delta, then derives 화면위치 back from the new offset so a
    ''' later zoom keeps the same spot in view.
    ''' </summary>
    Private Sub 메인_미리보기_위치조절(ByVal 임시위치 As Point)

        Me.필터_미리보기_박스.Left = 임시위치.X + Me.필터_미리보기_박스.Left
        Me.필터_미리보기_박스.Top = 임시위치.Y + Me.필터_미리보기_박스.Top

        Me.화면위치.X = (0 - Me.필터_미리보기_박스.Left) / (Me.필터_미리보기_박스.Width - Me.필터_미리보기_패널.Width)
        Me.화면위치.Y = (0 - Me.필터_미리보기_박스.Top) / (Me.필터_미리보기_박스.Height - Me.필터_미리보기_패널.Height)

        ' A box with more than 25px of free space stays centred on that axis.
        If Me.필터_미리보기_박스.Width + 25 < Me.필터_미리보기_패널.Width Then
            Me.화면위치.X = 0.5
        End If
        If Me.필터_미리보기_박스.Height + 25 < Me.필터_미리보기_패널.Height Then
            Me.화면위치.Y = 0.5
        End If

        Me.필터_미리보기_박스.Refresh()
    End Sub
    Public Sub 셋_작업도구(ByVal 구분 As Integer)
        If 구분 = 0 Then
            Me.작업타입 = 0
            Me.필터도구상자_패널.Visible = True
            Me.필터도구상자_패널2.Visible = False
        Else
            Me.작업타입 = 1
            Me.필터도구상자_패널.Visible = False
            Me.필터도구상자_패널2.Visible = True
            기본붓 = 0
            기본모드 = 0
        End If
    End Sub
    ''' <summary>
    ''' Only the bitmap changes. 필터배열 and 이전배열 keep the size set by 셋_뉴폼로드. A failed clone leaves
    ''' the old bitmap.
    ''' </summary>
    Public Sub 셋_리딤(ByVal 비트맵 As Bitmap)

        Try
            필터비트맵 = 비트맵.Clone
            필터_미리보기_박스.Refresh()
        Catch ex As Exception
        End Try
    End Sub

    Public Sub 셋_뉴폼로드(ByVal 비트맵 As Bitmap, ByVal 이미지배열(,,) As Byte)

        ' This alpha-254 white is the value 색상3 sets, so the picker shows 색상3's image instead of a
        ' plain swatch.
        If C_스크립_이미지박스_폼.S_배열_이미지_색상_피커.BackColor = Color.FromArgb(254, 255, 255, 255) Then

            필터_이미지_색상_피커.Image = 색상3.Image.Clone
        Else
            필터_이미지_색상_피커.Image = Nothing
        End If
        필터_이미지_색상_피커.BackColor = C_스크립_이미지박스_폼.S_배열_이미지_색상_피커.BackColor
        필터_이미지_색상_피커2.BackColor = C_스크립_이미지박스_폼.S_배열_이미지_색상_피커.BackColor

        If 비트맵.Width <> 0 Then
            Try
                Dim 이전비트맵 As Bitmap = 필터비트맵
                필터비트맵 = 비트맵.Clone
                If 이전비트맵 IsNot Nothing AndAlso 이전비트맵 IsNot 필터비트맵 Then 이전비트맵.Dispose()
            Catch ex As Exception

            End Try
            기본도구 = 1
            필터_도구_추가.BackColor = Color.SlateGray
            필터_도구_제거.BackColor = Color.FromArgb(50, 255, 255, 255)
            기본모드 = 0
            필터_모드_전체_버튼.BackColor = Color.FromArgb(100, 128, 128, 164)
            필터_모드_알파_버튼.BackColor = Color.FromArgb(50, 255, 255, 255)
            기본붓 = 0
            필터_붓1_버튼.BackColor = Color.FromArgb(100, 128, 128, 164)
            필터_붓3_버튼.BackColor = Color.FromArgb(50, 255, 255, 255)
            필터_붓5_버튼.BackColor = Color.FromArgb(50, 255, 255, 255)

            ' Only a value of exactly 255 becomes 1, because \ is integer division: 255 \ 255 = 1
            ' and 254 \ 255 = 0. Both arrays start equal.
            Try
                ReDim 필터배열(필터비트맵.Width, 필터비트맵.Height)
                ReDim 이전배열(필터비트맵.Width, 필터비트맵.Height)
                For X = 0 To 필터비트맵.Width - 1
                    For Y = 0 To 필터비트맵.Height - 1
                        필터배열(X, Y) = 이미지배열(X, Y, 0) \ 255
                        이전배열(X, Y) = 이미지배열(X, Y, 0) \ 255
                    Next
                Next
            Catch ex As Exception
            End Try

            ' \ rounds to the nearest whole number: a 383px panel over a 100px bitmap gives 3.83,
            ' which becomes 4. A bitmap at least twice the panel width gives 0, which is raised to 1.
            Try
                기본스케일 = Math.Max(1, (필터_미리보기_패널.Width / 필터비트맵.Width) \ 1)
                ' Steps back about a fifth from the fit scale. With scale 4, 4 - 0.8 = 3.2 rounds
                ' to 3.
                Call 미리보기_크기조절(-기본스케일 / 5)

                If C_스크립_이미지박스_폼.이미지필터_패널.Visible = True Then C_스크립_이미지박스_폼.포커스.Focus()
            Catch ex As Exception
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Rounds the new scale to a whole number and resizes the box to bitmap size × scale. It then
    ''' clamps 화면위치 so the box can overshoot the panel edge by at most 25px. 크기변경중 makes Paint skip
    ''' the intermediate bounds set.
    ''' </summary>
    Private Sub 미리보기_크기조절(ByVal 임시스캐일 As Single)
        Dim 이전스캐일 As Single = 기본스케일
        Dim 임시패널 As New Rectangle(필터_미리보기_박스.Left, 필터_미리보기_박스.Top, 필터_미리보기_박스.Width, 필터_미리보기_박스.Height)

        기본스케일 = (기본스케일 + 임시스캐일) \ 1


        ' The height keeps the bitmap's aspect ratio. A 10×6 bitmap at scale 4 gives 40×24.
        Dim 변경비율 As New Rectangle
        변경비율.Width = 기본스케일 * 필터비트맵.Width
        변경비율.Height = (기본스케일 * 필터비트맵.Width) * (필터비트맵.Height / 필터비트맵.Width)

        If 필터_미리보기_패널.Width >= 변경비율.Width + 50 Then
            화면위치.X = 0.5
        Else
            ' With a 383px panel and an 800px box, the lower limit is -25/417. That places the
            ' box's left edge at +25.
            If 화면위치.X < (-25) / (변경비율.Width - 필터_미리보기_패널.Width) Then
                화면위치.X = (-25) / (변경비율.Width - 필터_미리보기_패널.Width)
            End If
            If 화면위치.X > 1 + ((25) / (변경비율.Width - 필터_미리보기_패널.Width)) Then
                화면위치.X = 1 + ((25) / (변경비율.Width - 필터_미리보기_패널.Width))
            End If
        End If
        If 필터_미리보기_패널.Height > 변경비율.Height + 50 Then
            화면위치.Y = 0.5
        Else
            If 화면위치.Y < (-25) / (변경비율.Height - 필터_미리보기_패널.Height) Then
                화면위치.Y = (-25) / (변경비율.Height - 필터_미리보기_패널.Height)
            End If
            If 화면위치.Y > 1 + ((25) / (변경비율.Height - 필터_미리보기_패널.Height)) Then
                화면위치.Y = 1 + ((25) / (변경비율.Height - 필터_미리보기_패널.Height))
            End If

        End If

        임시패널.X = (필터_미리보기_패널.Width - 변경비율.Width) * 화면위치.X
        임시패널.Y = (필터_미리보기_패널.Height - 변경비율.Height) * 화면위치.Y

        크기변경중 = True

        필터_미리보기_박스.Left = 임시패널.X
        필터_미리보기_박스.Top = 임시패널.Y
        필터_미리보기_박스.Width = 변경비율.Width
        필터_미리보기_박스.Height = 변경비율.Height

        크기변경중 = False


        필터_미리보기_박스.Refresh()
    End Sub

    Private Sub 스크립_이미지필터_폼_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        필터_미리보기_박스.Refresh()
    End Sub

    Private Sub 스크립_이미지필터_폼_Resize(sender As Object, e As EventArgs) Handles Me.Resize

    End Sub

    Private Sub 필터_픽처박스_Click(sender As Object, e As EventArgs) Handles 필터_미리보기_박스.Click

    End Sub


    Private Sub 필터_픽처박스_Paint(ByVal sender As Object,
                      ByVal e As System.Windows.Forms.PaintEventArgs)

        Try
            With e.Graphics
                ' 그래픽 모드를 조정 한다.
                .SmoothingMode =
                  System.Drawing.Drawing2D.SmoothingMode.HighQuality
                .InterpolationMode =
                  System.Drawing.Drawing2D.InterpolationMode.NearestNeighbor
                .PixelOffsetMode =
                  System.Drawing.Drawing2D.PixelOffsetMode.HighQuality

            End With
        Catch ex As Exception
        End Try
    End Sub

    Private Sub 미리보기_패널_MouseDown(sender As Object, e As MouseEventArgs) Handles 필터_미리보기_패널.MouseDown
        눌림2 = True

        이전2.X = e.X
        이전2.Y = e.Y
    End Sub

    Private Sub 미리보기_패널_MouseMove(sender As Object, e As MouseEventArgs) Handles 필터_미리보기_패널.MouseMove

        ' Releasing Ctrl anywhere over the panel ends pan mode. It strips the +100 flag and
        ' re-enables the box.
        If My.Computer.Keyboard.CtrlKeyDown = False Then
            기본도구 = 기본도구 Mod 100
            필터_미리보기_박스.Enabled = True

            필터_미리보기_패널.Cursor = Cursors.Arrow
            Exit Sub
        End If
        Dim 임시위치 As Point

        ' Adding 100 to 기본도구 marks pan mode. The painting code acts only on 0 or 1, so no cells
        ' change while panning.
        If 눌림2 = True Then
            If My.Computer.Keyboard.CtrlKeyDown = True Then
                기본도구 = (기본도구 Mod 100) + 100
                필터_미리보기_패널.Cursor = Cursors.NoMove2D
                If 필터_미리보기_박스.Enabled = True Then 필터_미리보기_박스.Enabled = False
            End If

            If 이전2.X = e.X And 이전2.Y = e.Y Then
            Else
                임시위치.X = e.X - 이전2.X
                임시위치.Y = e.Y - 이전2.Y

                ' Drags are blocked once the box is already 25px inside the panel on the side it
                ' would move away from.
                If 필터_미리보기_박스.Left + 필터_미리보기_박스.Width + 25 < 필터_미리보기_패널.Width And 임시위치.X < 0 Then 임시위치.X = 0
                If 필터_미리보기_박스.Top + 필터_미리보기_박스.Height + 25 < 필터_미리보기_패널.Height And 임시위치.Y < 0 Then 임시위치.Y = 0
                If 필터_미리보기_박스.Left > 25 And 임시위치.X > 0 Then 임시위치.X = 0
                If 필터_미리보기_박스.Top > 25 And 임시위치.Y > 0 Then 임시위치.Y = 0

                이전2.X = e.X
                이전2.Y = e.Y
                Call 메인_미리보기_위치조절(임시위치)
            End If
        End If
    End Sub

    Private Sub 미리보기_패널_MouseUp(sender As Object, e As MouseEventArgs) Handles 필터_미리보기_패널.MouseUp
        눌림2 = False

        기본도구 = 기본도구 Mod 100
        필터_미리보기_박스.Enabled = True

        필터_미리보기_패널.Cursor = Cursors.Arrow
        필터_미리보기_박스.Cursor = Cursors.Arrow
    End Sub

    ''' <summary>
    ''' MouseClick is raised before MouseUp, so 눌림2 is still True here.
    ''' </summary>
    Private Sub 미리보기_박스_MouseClick(sender As Object, e As MouseEventArgs) Handles 필터_미리보기_박스.MouseClick
        현재포인트 = New Point(e.X, e.Y)

        If My.Computer.Keyboard.CtrlKeyDown = True Then
            기본도구 = (기본도구 Mod 100) + 100
            필터_미리보기_패널.Cursor = Cursors.NoMove2D
            If 필터_미리보기_박스.Enabled = True Then 필터_미리보기_박스.Enabled = False
        Else
            필터_미리보기_패널.Cursor = Cursors.Cross

            If 눌림2 = True Then
                ' A click sets the colour that 적용 sends. Hover only updates the preview swatch
                ' 필터_이미지_색상_피커2.
                If 작업타입 = 1 Then
                    Try
                        필터_이미지_색상_피커.Image = Nothing
                        현재포인트칼라 = 필터비트맵.GetPixel(e.X \ 기본스케일, e.Y \ 기본스케일)
                        필터_이미지_색상_피커.BackColor = 현재포인트칼라
                    Catch ex As Exception
                    End Try
                Else
                    Try
                        If 기본도구 = 1 Then
                            ' 기본붓 0, 1, 2 paints a square of 1×1, 3×3 or 5×5 cells centred on the
                            ' pixel under the cursor. At scale 4, e.X = 13 maps to column 3.
                            For 임시X = 0 - 기본붓 To 기본붓
                                For 임시Y = 0 - 기본붓 To 기본붓
                                    ' Each cell has its own Try, so cells past any edge, including
                                    ' negative indexes, are skipped while the rest of the brush
                                    ' still paints.
                                    Try
                                        필터배열(e.X \ 기본스케일 + 임시X, e.Y \ 기본스케일 + 임시Y) = 1
                                    Catch ex As Exception
                                    End Try

                                Next
                            Next
                        ElseIf 기본도구 = 0 Then
                            For 임시X = 0 - 기본붓 To 기본붓
                                For 임시Y = 0 - 기본붓 To 기본붓
                                    Try
                                        필터배열(e.X \ 기본스케일 + 임시X, e.Y \ 기본스케일 + 임시Y) = 0
                                    Catch ex As Exception
                                    End Try
                                Next
                            Next
                        End If
                    Catch ex As Exception
                    End Try
                    필터_미리보기_박스.Refresh()
                End If
            End If
        End If
    End Sub
    Private Sub 미리보기_박스_MouseDown(sender As Object, e As MouseEventArgs) Handles 필터_미리보기_박스.MouseDown
        눌림2 = True

        이전2.X = e.X
        이전2.Y = e.Y
    End Sub

    Private Sub 미리보기_박스_MouseMove(sender As Object, e As MouseEventArgs) Handles 필터_미리보기_박스.MouseMove
        현재포인트 = New Point(e.X, e.Y)

        If My.Computer.Keyboard.CtrlKeyDown = True Then
            기본도구 = (기본도구 Mod 100) + 100
            필터_미리보기_패널.Cursor = Cursors.NoMove2D
            If 필터_미리보기_박스.Enabled = True Then 필터_미리보기_박스.Enabled = False
        Else
            필터_미리보기_패널.Cursor = Cursors.Cross

            ' Colour mode samples on every move and never touches the mask.
            If 작업타입 = 1 Then

                Try
                    현재포인트칼라 = 필터비트맵.GetPixel(e.X \ 기본스케일, e.Y \ 기본스케일)
                    필터_이미지_색상_피커2.BackColor = 현재포인트칼라

                Catch ex As Exception
                End Try
                필터_미리보기_박스.Refresh()
            Else
                If 눌림2 = True Then
                    Try
                        If 기본도구 = 1 Then
                            For 임시X = 0 - 기본붓 To 기본붓
                                For 임시Y = 0 - 기본붓 To 기본붓
                                    Try
                                        필터배열(e.X \ 기본스케일 + 임시X, e.Y \ 기본스케일 + 임시Y) = 1
                                    Catch ex As Exception
                                    End Try
                                Next
                            Next
                        ElseIf 기본도구 = 0 Then
                            For 임시X = 0 - 기본붓 To 기본붓
                                For 임시Y = 0 - 기본붓 To 기본붓
                                    Try
                                        필터배열(e.X \ 기본스케일 + 임시X, e.Y \ 기본스케일 + 임시Y) = 0
                                    Catch ex As Exception
                                    End Try
                                Next
                            Next
                        End If
                    Catch ex As Exception
                    End Try
                End If
                필터_미리보기_박스.Refresh()

            End If


        End If
    End Sub

    Private Sub 미리보기_박스_MouseUp(sender As Object, e As MouseEventArgs) Handles 필터_미리보기_박스.MouseUp
        눌림2 = False

        기본도구 = 기본도구 Mod 100
        If 필터_미리보기_박스.Enabled = False Then 필터_미리보기_박스.Enabled = True

        필터_미리보기_패널.Cursor = Cursors.Arrow
        필터_미리보기_박스.Cursor = Cursors.Arrow

    End Sub

    Private Sub 미리보기_박스_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles 필터_미리보기_박스.Paint

        ' Skips painting while 미리보기_크기조절 is part way through setting the box bounds.
        If 크기변경중 = True Then Exit Sub
        e.Graphics.PageUnit = 기본단위
        ' The scale makes one bitmap pixel one drawing unit (libgdiplus ignores PageScale). The
        ' image and the 1×1 mask cells then line up at any zoom.
        Try
            e.Graphics.ScaleTransform(기본스케일, 기본스케일)
        Catch ex As Exception
        End Try

        Dim 임시브러쉬 As New Pen(Color.Red, 0.15)
        Dim 임시브러쉬2 As New Pen(Color.Red, 0.25)

        Try
            With e.Graphics
                ' 그래픽 모드를 조정 한다.
                .SmoothingMode =
                  System.Drawing.Drawing2D.SmoothingMode.HighQuality
                ' NearestNeighbor keeps enlarged pixels as hard-edged squares, matching the cell
                ' grid.
                .InterpolationMode =
                  System.Drawing.Drawing2D.InterpolationMode.NearestNeighbor
                .PixelOffsetMode =
                  System.Drawing.Drawing2D.PixelOffsetMode.HighQuality

                ' Alpha mode draws no image, so masked cells show as opaque dark red on the box's
                ' white background.
                If 기본모드 = 0 Then
                    '이미지를 그린다.
                    e.Graphics.DrawImage(필터비트맵, New Rectangle(0, 0, 필터비트맵.Width, 필터비트맵.Height))
                End If

                ' The mask overlay is drawn only in mask mode. Unset cells are filled with a
                ' transparent brush and leave the image visible.
                If 작업타입 = 0 Then
                    For X = 0 To 필터비트맵.Width - 1
                        For Y = 0 To 필터비트맵.Height - 1
                            Try
                                Using 리전 As New SolidBrush(Color.Transparent)

                                If 필터배열(X, Y) = 1 Then
                                    If 기본모드 = 0 Then
                                        리전.Color = Color.FromArgb(128, 255, 200, 200)
                                    End If
                                    If 기본모드 = 1 Then
                                        리전.Color = Color.FromArgb(255, 128, 64, 64)
                                    End If
                                End If
                                e.Graphics.FillRectangle(리전, X, Y, 1, 1)
                                End Using
                            Catch ex As Exception
                            End Try
                        Next
                    Next

                End If

                Try
                    ' The cursor outline is drawn in control pixels, because 현재포인트 comes straight
                    ' from the mouse event.
                    e.Graphics.ResetTransform()

                    ' Half the brush width in screen pixels. With brush 1 and scale 4, (3 × 4) \ 2
                    ' = 6, so the outline is 12px, covering 3 cells.
                    Dim 픽셀 As Integer = (((기본붓 * 2) + 1) * 기본스케일) \ 2
                    e.Graphics.DrawRectangle(Pens.BlanchedAlmond, New Rectangle(현재포인트.X - 픽셀, 현재포인트.Y - 픽셀, 픽셀 * 2, 픽셀 * 2))

                Catch ex As Exception
                End Try
            End With
        Catch ex As Exception
        End Try

        Try
            e.Graphics.PageScale = 1
        Catch ex As Exception
        End Try

        Dim X2 = 5
        Do
            X2 = X2 + 5

        Loop Until X2 > 210
        X2 = 10
        Do
            X2 = X2 + 10

        Loop Until X2 > 210

        X2 = 5
        Do
            X2 = X2 + 5

        Loop Until X2 > 297
        X2 = 10
        Do
            X2 = X2 + 10

        Loop Until X2 > 297

        임시브러쉬.Dispose()
        임시브러쉬2.Dispose()
    End Sub

    Private Sub 필터_미리보기_패널_Paint(sender As Object, e As PaintEventArgs)

    End Sub

    Private Sub 필터_도구_추가_Click(sender As System.Object, e As System.EventArgs) Handles 필터_도구_추가.Click
        기본도구 = 1

        필터_도구_추가.BackColor = Color.SlateGray
        필터_도구_제거.BackColor = Color.FromArgb(50, 255, 255, 255)
    End Sub


    Private Sub 필터_도구_제거_Click(sender As System.Object, e As System.EventArgs) Handles 필터_도구_제거.Click
        기본도구 = 0

        필터_도구_제거.BackColor = Color.SlateGray
        필터_도구_추가.BackColor = Color.FromArgb(50, 255, 255, 255)
    End Sub

    Private Sub 필터_모드_전체_버튼_Click(sender As System.Object, e As System.EventArgs) Handles 필터_모드_전체_버튼.Click
        기본모드 = 0

        필터_모드_전체_버튼.BackColor = Color.FromArgb(100, 128, 128, 164)
        필터_모드_알파_버튼.BackColor = Color.FromArgb(50, 255, 255, 255)

        필터_미리보기_박스.Refresh()
    End Sub

    Private Sub 필터_모드_알파_버튼_Click(sender As System.Object, e As System.EventArgs) Handles 필터_모드_알파_버튼.Click
        기본모드 = 1

        필터_모드_알파_버튼.BackColor = Color.FromArgb(100, 128, 128, 164)
        필터_모드_전체_버튼.BackColor = Color.FromArgb(50, 255, 255, 255)

        필터_미리보기_박스.Refresh()
    End Sub

    ''' <summary>
    ''' 적용 sends the whole mask array, including its spare row and column, or the clicked colour.
    ''' </summary>
    Private Sub 필터_도구_적용_버튼_Click(sender As System.Object, e As System.EventArgs) Handles 필터_도구_적용_버튼.Click
        If 작업타입 = 0 Then
            Call C_스크립_이미지박스_폼.셋_이미지_필터_지정루틴(필터배열)
        End If


        If 작업타입 = 1 Then
            Call C_스크립_이미지박스_폼.셋_이미지_픽커_지정루틴(필터_이미지_색상_피커.BackColor)
        End If

    End Sub

    Private Sub 필터_붓1_버튼_Click(sender As System.Object, e As System.EventArgs) Handles 필터_붓1_버튼.Click
        기본붓 = 0

        필터_붓1_버튼.BackColor = Color.FromArgb(100, 128, 128, 164)
        필터_붓3_버튼.BackColor = Color.FromArgb(50, 255, 255, 255)
        필터_붓5_버튼.BackColor = Color.FromArgb(50, 255, 255, 255)
    End Sub

    Private Sub 필터_붓3_버튼_Click(sender As System.Object, e As System.EventArgs) Handles 필터_붓3_버튼.Click
        기본붓 = 1

        필터_붓1_버튼.BackColor = Color.FromArgb(50, 255, 255, 255)
        필터_붓3_버튼.BackColor = Color.FromArgb(100, 128, 128, 164)
        필터_붓5_버튼.BackColor = Color.FromArgb(50, 255, 255, 255)
    End Sub

    Private Sub 필터_붓5_버튼_Click(sender As System.Object, e As System.EventArgs) Handles 필터_붓5_버튼.Click
        기본붓 = 2


        필터_붓1_버튼.BackColor = Color.FromArgb(50, 255, 255, 255)
        필터_붓3_버튼.BackColor = Color.FromArgb(50, 255, 255, 255)
        필터_붓5_버튼.BackColor = Color.FromArgb(100, 128, 128, 164)
    End Sub

    Private Sub 필터_되돌리기_버튼_Click(sender As System.Object, e As System.EventArgs) Handles 필터_되돌리기_버튼.Click

        Try
            For X = 0 To 필터비트맵.Width - 1
                For Y = 0 To 필터비트맵.Height - 1
                    필터배열(X, Y) = 이전배열(X, Y)
                Next
            Next
        Catch ex As Exception

        End Try

        필터_미리보기_박스.Refresh()
    End Sub

    Private Sub 이미지필터_창닫기_버튼_Click(sender As System.Object, e As System.EventArgs)

    End Sub

    Private Sub 필터_도구_닫기_버튼_Click(sender As System.Object, e As System.EventArgs) Handles 필터_도구_닫기_버튼.Click
        ' The borderless form sits inside a parent control. Hiding that parent closes the tool.
        Me.Parent.Visible = False
    End Sub

    Private Sub 필터_모드_확대_버튼_Click(sender As Object, e As EventArgs) Handles 필터_모드_확대_버튼.Click
        If 기본스케일 + 1 < 1.0 Then Exit Sub
        If 기본스케일 + 1 > 30.0 Then Exit Sub

        Call 미리보기_크기조절(1)
    End Sub

    Private Sub 필터_모드_축소_버튼_Click(sender As Object, e As EventArgs) Handles 필터_모드_축소_버튼.Click
        If 기본스케일 - 1 < 1.0 Then Exit Sub
        If 기본스케일 - 1 > 30.0 Then Exit Sub

        Call 미리보기_크기조절(-1)
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        필터_미리보기_박스.Refresh()
    End Sub

    Private Sub 색상1_Click(sender As Object, e As EventArgs) Handles 색상1.Click
        현재포인트칼라 = Color.Black
        필터_이미지_색상_피커.BackColor = 현재포인트칼라
        필터_이미지_색상_피커.Image = Nothing
    End Sub

    Private Sub 색상2_Click(sender As Object, e As EventArgs) Handles 색상2.Click
        현재포인트칼라 = Color.White
        필터_이미지_색상_피커.BackColor = 현재포인트칼라
        필터_이미지_색상_피커.Image = Nothing
    End Sub

    ''' <summary>
    ''' 셋_뉴폼로드 recognises this alpha-254 white and restores 색상3's image for it.
    ''' </summary>
    Private Sub 색상3_Click(sender As Object, e As EventArgs) Handles 색상3.Click
        현재포인트칼라 = Color.FromArgb(254, 255, 255, 255)
        필터_이미지_색상_피커.BackColor = 현재포인트칼라
        필터_이미지_색상_피커.Image = 색상3.Image.Clone
    End Sub
End Class
