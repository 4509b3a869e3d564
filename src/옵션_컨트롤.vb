Public Class 옵션_컨트롤

    Private V_타입 As Integer = 0
    Private V_라벨 As String = ""
    Private V_기본값 As String = "0"
    Private V_연동변수 As String = "0"
    Private 마우스오버 As Boolean = False
    Private V_활성 As Boolean = False
    ''' <summary>
    ''' Default box is 60 by 21; 21 is the single-row height that every type except 5 is forced back
    ''' to.
    ''' </summary>
    Private V_위치 As New Rectangle(0, 0, 60, 21)
    Private V_탭 As Integer = 0
    Private V_컨트롤크기 As Integer = 30
    Private V_테두리 As Integer = 1

    Private 눌림 As Integer

    Private 폼이동좌표 As Rectangle
    Private V_비트맵 As New Bitmap(10, 10)
    Private V_임시비트맵 As New Bitmap(1, 1)

#Region " 속성 "
    Public Property 위치크기() As Rectangle
        Get
            Return V_위치
        End Get
        Set(ByVal value As Rectangle)
            V_위치 = value
            ' A height of 22 is folded to 21. Any other height passes through here and is clamped
            ' later by 셋_오픈컨트롤_셋팅.
            If V_위치.Height = 22 Then
                V_위치.Height = 21
            End If
            ' Y snaps down to a multiple of 23 by integer division, for example 50 becomes 46 and
            ' 22 becomes 0.
            V_위치.Y = (V_위치.Y \ 23) * 23
            Me.Refresh()
        End Set
    End Property

    ''' <summary>
    ''' Unlike 위치크기, this copies only X and Y and applies no snapping.
    ''' </summary>
    Public Property 위치() As Rectangle
        Get
            Return V_위치
        End Get
        Set(ByVal value As Rectangle)
            V_위치.X = value.X
            V_위치.Y = value.Y

            Me.Refresh()
        End Set
    End Property

    Public Property 탭() As Integer
        Get
            Return V_탭
        End Get
        Set(ByVal value As Integer)
            V_탭 = value
            Me.Refresh()
        End Set
    End Property

    Public Property 테두리() As Integer
        Get
            Return V_테두리
        End Get
        Set(ByVal value As Integer)
            V_테두리 = value
            Me.Refresh()
        End Set
    End Property

    Public Property 연동변수() As String
        Get
            Return V_연동변수
        End Get
        Set(ByVal value As String)
            V_연동변수 = value
        End Set
    End Property

    Public Property 타입() As Integer
        Get
            Return V_타입
        End Get
        Set(ByVal value As Integer)
            V_타입 = value
        End Set
    End Property

    Public Property 라벨() As String
        Get
            Return V_라벨
        End Get
        Set(ByVal value As String)
            V_라벨 = value
            라벨_컨트롤.Text = V_라벨
            Application.DoEvents()
        End Set
    End Property

    Public Property 기본값() As String
        Get
            Return V_기본값
        End Get
        Set(ByVal value As String)
            V_기본값 = value
            값_컨트롤.Text = value
        End Set
    End Property

    ''' <summary>
    ''' Shares the same field as 기본값, so both properties always read and write the same value.
    ''' </summary>
    Public Property 표시() As String
        Get
            Return V_기본값
        End Get
        Set(ByVal value As String)
            V_기본값 = value
            값_컨트롤.Text = value
        End Set
    End Property

    Public Property 비트맵() As Bitmap
        Get
            Try
                Return V_비트맵
            Catch ex As Exception
                Return V_임시비트맵
            End Try
        End Get
        Set(ByVal value As Bitmap)
            Try
                ' Stores a copy of the bitmap. If the copy fails, the 1x1 bitmap is shown instead.
                V_비트맵 = New Bitmap(value)
                픽처_컨트롤.BackgroundImage = V_비트맵
            Catch ex As Exception
                V_비트맵 = New Bitmap(V_임시비트맵)
                픽처_컨트롤.BackgroundImage = V_임시비트맵
            End Try
            Me.Refresh()
        End Set
    End Property

    Public Property 컨트롤크기() As Integer
        Get
            Return V_컨트롤크기
        End Get
        Set(ByVal value As Integer)
            V_컨트롤크기 = value
            Me.Refresh()
        End Set
    End Property

    ''' <summary>
    ''' The String value is converted to Boolean when set and converted back to "True" or "False"
    ''' when read.
    ''' </summary>
    Public Property 활성화() As String
        Get
            Return V_활성
        End Get
        Set(ByVal value As String)
            V_활성 = value
            If V_활성 = False Then
                체크_컨트롤.Enabled = False
                콤보_컨트롤.Enabled = False
                라벨_컨트롤.Enabled = False
                텍스트_컨트롤.Enabled = False
                값_컨트롤.Enabled = False
            Else
                체크_컨트롤.Enabled = True
                콤보_컨트롤.Enabled = True
                라벨_컨트롤.Enabled = True
                텍스트_컨트롤.Enabled = True
                값_컨트롤.Enabled = True
                Me.Focus()
            End If
        End Set
    End Property

#End Region

#Region " 메서드 "

    ''' <summary>
    ''' 연동변수 receives the number 0 and stores it as the string "0".
    ''' </summary>
    Public Sub 셋_리셋()
        타입 = 0
        라벨 = ""
        기본값 = ""
        연동변수 = 0
        컨트롤크기 = 30
        Me.Width = 30
    End Sub

    ''' <summary>
    ''' Widens or narrows the row by 크기. A change is ignored when the width would drop below 5 for
    ''' types 3 and 4, or below 30 for types 1, 2 and 5.
    ''' </summary>
    Public Sub 셋_컨트롤크기(ByVal 크기 As Integer)
        If V_타입 = 1 Or V_타입 = 2 Or V_타입 = 3 Or V_타입 = 4 Or V_타입 = 5 Then
            Try
                If V_타입 = 3 Or V_타입 = 4 Then
                    If V_위치.Width + 크기 < 5 Then Exit Sub
                Else
                    If V_위치.Width + 크기 < 30 Then Exit Sub
                End If
                V_위치.Width += 크기
                Call 셋_오픈컨트롤_셋팅()
            Catch ex As Exception
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Only for type 1. The row's right edge snaps to the next 30-pixel step past the label plus
    ''' 크기. For example, a label at 2 with width 40 and 크기 40 gives 86, so the edge is 90 and the
    ''' combo is 90-46-4=40 wide. Results under 30 are ignored.
    ''' </summary>
    Public Sub 셋_컨트롤크기2(ByVal 크기 As Integer)
        If V_타입 = 1 Then
            Try
                Dim 시작위치 As Integer
                Dim 사이즈 As Integer
                시작위치 = ((라벨_컨트롤.Left + 라벨_컨트롤.Width + 4 + 크기) \ 30) * 30 + 30
                사이즈 = 시작위치 - 콤보_컨트롤.Left - 4
                If 사이즈 < 30 Then Exit Sub
                V_컨트롤크기 = 사이즈
                V_위치.Width = 시작위치
                Call 셋_오픈컨트롤_셋팅()
            Catch ex As Exception
            End Try
        End If
    End Sub

    Public Sub 셋_컨트롤높이(ByVal 크기 As Integer)
        If V_타입 = 5 Then
            Try
                V_위치.Height += 크기
                Call 셋_오픈컨트롤_셋팅()
            Catch ex As Exception

            End Try
        End If
    End Sub

    ''' <summary>
    ''' Hides every child and then shows only the ones for the current 타입. Call this again after
    ''' changing 타입, 라벨 or the width.
    ''' </summary>
    Public Sub 셋_오픈컨트롤_셋팅()
        If V_활성 = False Then
            체크_컨트롤.Enabled = False
            콤보_컨트롤.Enabled = False
            라벨_컨트롤.Enabled = False
            텍스트_컨트롤.Enabled = False
            값_컨트롤.Enabled = False
            픽처_컨트롤.Enabled = False
        Else
            체크_컨트롤.Enabled = True
            콤보_컨트롤.Enabled = True
            라벨_컨트롤.Enabled = True
            텍스트_컨트롤.Enabled = True
            값_컨트롤.Enabled = True
            픽처_컨트롤.Enabled = False
        End If

        체크_컨트롤.Visible = False
        콤보_컨트롤.Visible = False
        라벨_컨트롤.Visible = False
        텍스트_컨트롤.Visible = False
        값_컨트롤.Visible = False
        픽처_컨트롤.Visible = False

        ' Height stays between 21 and 230, and only type 5 keeps a height other than 21.
        If V_위치.Height < 22 Then
            V_위치.Height = 21
        End If

        If V_위치.Height > 230 Then
            V_위치.Height = 230
        End If

        If V_타입 <> 5 Then
            V_위치.Height = 21
        End If

        If V_타입 = 0 Then
            Try
                체크_컨트롤.Left = 3
                라벨_컨트롤.Left = 20
                Application.DoEvents()
                체크_컨트롤.Visible = True
                라벨_컨트롤.Visible = True
                ' The widths below depend on the auto-sized caption width.
                Dim 시작위치 As Integer = 라벨_컨트롤.Width + 라벨_컨트롤.Left + 4
                Dim 사이즈 As Integer = 시작위치 Mod 30
                ' Width is the next multiple of 30 strictly above the caption's right edge plus 4.
                ' For example, Left 20 with Width 50 gives 74, which becomes 90.
                V_위치.Width = ((라벨_컨트롤.Width + 라벨_컨트롤.Left + 4) \ 30) * 30 + 30
                Me.Width = V_위치.Width
                Me.Height = V_위치.Height
            Catch ex As Exception
            End Try
        ElseIf V_타입 = 1 Then
            Try
                라벨_컨트롤.Left = 2
                콤보_컨트롤.Left = 라벨_컨트롤.Left + 라벨_컨트롤.Width + 4
                Application.DoEvents()
                ' The input fills the remaining width, less a 4-pixel margin. If that is under 10,
                ' both the input and the row grow by 20.
                V_컨트롤크기 = V_위치.Width - 콤보_컨트롤.Left - 4
                If V_컨트롤크기 < 10 Then V_컨트롤크기 += 20 : V_위치.Width += 20
                콤보_컨트롤.Width = V_컨트롤크기
                콤보_컨트롤.Visible = True
                라벨_컨트롤.Visible = True
                Me.Width = V_위치.Width
                Me.Height = V_위치.Height
            Catch ex As Exception
            End Try
        ElseIf V_타입 = 2 Then
            Try
                라벨_컨트롤.Left = 2
                텍스트_컨트롤.Left = 라벨_컨트롤.Left + 라벨_컨트롤.Width + 4
                Application.DoEvents()
                V_컨트롤크기 = V_위치.Width - 텍스트_컨트롤.Left - 4
                ' The text box grows by 10 rather than 20 when it is too narrow.
                If V_컨트롤크기 < 10 Then V_컨트롤크기 += 10 : V_위치.Width += 10
                텍스트_컨트롤.Width = V_컨트롤크기
                텍스트_컨트롤.Visible = True
                라벨_컨트롤.Visible = True
                Me.Width = V_위치.Width
                Me.Height = V_위치.Height
            Catch ex As Exception
            End Try
        ElseIf V_타입 = 3 Then
            Try
                라벨_컨트롤.Left = 2
                값_컨트롤.Left = 라벨_컨트롤.Left + 라벨_컨트롤.Width + 4
                Application.DoEvents()
                V_컨트롤크기 = V_위치.Width - 값_컨트롤.Left - 4
                ' Only a negative width triggers the 30-pixel widening, so a width of 0 is kept.
                If V_컨트롤크기 < 0 Then
                    V_컨트롤크기 += 30
                    V_위치.Width += 30
                End If
                값_컨트롤.Width = V_컨트롤크기
                값_컨트롤.Visible = True
                값_컨트롤.Text = V_기본값
                라벨_컨트롤.Visible = True
                Me.Width = V_위치.Width
                Me.Height = V_위치.Height
            Catch ex As Exception
            End Try
        ElseIf V_타입 = 4 Then
            Try
                라벨_컨트롤.Left = 2
                Application.DoEvents()
                V_컨트롤크기 = V_위치.Width - 4
                If V_컨트롤크기 < 0 Then
                    V_컨트롤크기 += 30
                    V_위치.Width += 30
                End If

                라벨_컨트롤.Visible = True
                Me.Width = V_위치.Width
                Me.Height = V_위치.Height
            Catch ex As Exception
            End Try
        ElseIf V_타입 = 5 Then
            Try
                라벨_컨트롤.Left = 2
                Application.DoEvents()
                V_컨트롤크기 = V_위치.Width - 4
                If V_컨트롤크기 < 0 Then
                    V_컨트롤크기 += 30
                    V_위치.Width += 30
                End If

                픽처_컨트롤.Visible = True
                Me.Width = V_위치.Width
                Me.Height = V_위치.Height

            Catch ex As Exception
            End Try
            Try
                픽처_컨트롤.BackgroundImage = V_비트맵
            Catch ex As Exception
                픽처_컨트롤.BackgroundImage = V_임시비트맵
            End Try
            픽처_컨트롤.Top = 2
            픽처_컨트롤.Left = 2
            픽처_컨트롤.Width = Me.Width - 4
            픽처_컨트롤.Height = Me.Height - 4
        End If
        ' The row is always made visible at the end, even if a branch above threw.
        Me.Visible = True
        Me.Refresh()
    End Sub

#End Region

#Region " 이벤트 "

    Private Sub 옵션_컨트롤_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        체크_컨트롤.Top = 5
        콤보_컨트롤.Top = 1
        라벨_컨트롤.Top = 6
        텍스트_컨트롤.Top = 4
        값_컨트롤.Top = 6
        픽처_컨트롤.Top = 2
        픽처_컨트롤.Left = 2
        픽처_컨트롤.Width = Me.Width - 4
        픽처_컨트롤.Height = Me.Height - 4
    End Sub

    Private Sub 옵션_컨트롤_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseClick

    End Sub

    ''' <summary>
    ''' The row and its label, text box and combo all set or clear the hover flag. The checkbox and
    ''' picture do not.
    ''' </summary>
    Private Sub 옵션_컨트롤_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.MouseEnter, 라벨_컨트롤.MouseEnter, 텍스트_컨트롤.MouseEnter, 콤보_컨트롤.MouseEnter
        마우스오버 = True
        Me.Refresh()
    End Sub

    Private Sub 옵션_컨트롤_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.MouseLeave, 라벨_컨트롤.MouseLeave, 텍스트_컨트롤.MouseLeave, 콤보_컨트롤.MouseLeave
        마우스오버 = False
        Me.Refresh()
    End Sub

    Private Sub 옵션_컨트롤_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles MyBase.Paint
        Try
            If V_테두리 = 0 Then Exit Sub
            ' A border of 0 suppresses drawing. The bright border shows when hovered or when the
            ' row itself is enabled.
            If 마우스오버 = True Or Me.Enabled = True Then
                Using 테두리펜 As New Pen(Color.FromArgb(200, 255, 255, 255))
                    e.Graphics.DrawRectangle(테두리펜, 0, 0, Me.Width - 1, Me.Height - 1)
                End Using
            Else
                Using 테두리펜 As New Pen(Color.FromArgb(80, 77, 64, 79))
                    e.Graphics.DrawRectangle(테두리펜, 0, 0, Me.Width - 1, Me.Height - 1)
                End Using
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub 콤보_컨트롤_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 콤보_컨트롤.SelectedIndexChanged
        Me.Focus()
        Try
            If V_타입 = 1 Then
                ' A cleared selection (-1) leaves 기본값 unchanged. Only type 1 copies the selected
                ' item, and 값_컨트롤 is not updated.
                If 콤보_컨트롤.SelectedIndex < 0 Then Exit Sub
                V_기본값 = 콤보_컨트롤.SelectedItem
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub 픽처_컨트롤_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles 픽처_컨트롤.Click

    End Sub

    Private Sub 픽처_컨트롤_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles 픽처_컨트롤.Paint
        Try
            ' An inactive picture row gets a translucent white wash instead of a border.
            If V_타입 = 5 AndAlso 활성화 = False Then
                Using 채움브러시 As New SolidBrush(Color.FromArgb(50, 255, 255, 255))
                    e.Graphics.FillRectangle(채움브러시, 2, 2, Me.Width - 4, Me.Height - 4)
                End Using
                Exit Sub
            End If

            If V_테두리 = 0 Then Exit Sub
        Catch ex As Exception

        End Try
    End Sub

    Private Sub 픽처_컨트롤_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles 픽처_컨트롤.MouseClick

    End Sub

    Private Sub 옵션_컨트롤_PreviewKeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PreviewKeyDownEventArgs) Handles MyBase.PreviewKeyDown
        ' Ctrl key presses send focus to the parent.
        If e.Control Then
            Me.Parent.Focus()
        End If
    End Sub

#End Region

End Class
