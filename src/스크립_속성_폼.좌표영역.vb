' A partial piece of the script property form that declares event-bound controls for search
' options, click method, logging and a multi-item grid area. It also provides one routine that
' copies a rectangle into one of three groups of coordinate text boxes. An integer selector picks
' the group, so callers can reuse the same routine for the first area, the second area or the
' multi-item area.
Partial Public Class 스크립_속성_폼
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Declaring controls WithEvents lets Handles clauses in the class bind to them, and assigning
    ''' a new control to the field moves those handlers to it.
    ''' </summary>
    Friend WithEvents S_속성_X2_라벨2 As System.Windows.Forms.TextBox
    Friend WithEvents S_속성_Y1_라벨2 As System.Windows.Forms.TextBox
    Friend WithEvents S_속성_검색옵션_패널 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents S스크립트_참고_라벨 As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents S_속성_검색옵션_콤보 As System.Windows.Forms.ComboBox
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents S_속성_구분2_패널 As System.Windows.Forms.Panel
    Friend WithEvents S_속성_구분2_콤보 As System.Windows.Forms.ComboBox
    Friend WithEvents S_속성_로그_라벨 As System.Windows.Forms.CheckBox
    Friend WithEvents S_속성_클릭방식_패널 As System.Windows.Forms.Panel
    Friend WithEvents S_속성_좌표_드래그_체크 As System.Windows.Forms.CheckBox
    Friend WithEvents S_속성_검색타입_콤보 As System.Windows.Forms.ComboBox
    Friend WithEvents S_속성_클릭방식_콤보 As System.Windows.Forms.ComboBox
    Friend WithEvents S_속성_다중_패널 As System.Windows.Forms.Panel
    Friend WithEvents S_속성_다중_내용1 As System.Windows.Forms.ComboBox
    Friend WithEvents S_속성_다중_내용2 As System.Windows.Forms.ComboBox
    Friend WithEvents S_속성_다중_패널_좌 As System.Windows.Forms.Panel
    Friend WithEvents S_속성_다중_스포이드 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' Reference-point control for the multi-item area, declared with the project's own control
    ''' type rather than a Windows Forms type.
    ''' </summary>
    Friend WithEvents S_속성_다중_기준점 As sysanex.기준좌표_컨트롤
    ''' <summary>
    ''' The four multi-item coordinate boxes (X, H, W, Y) are filled by 셋_좌표영역_지정_루틴 when its
    ''' selector is 2.
    ''' </summary>
    Friend WithEvents S_속성_다중_좌표X As System.Windows.Forms.TextBox
    Friend WithEvents S_속성_다중_좌표H As System.Windows.Forms.TextBox
    Friend WithEvents S_속성_다중_좌표W As System.Windows.Forms.TextBox
    Friend WithEvents S_속성_다중_좌표Y As System.Windows.Forms.TextBox
    Friend WithEvents S_속성_다중_드래그방향 As System.Windows.Forms.ComboBox
    Friend WithEvents S_속성_다중_세로갯수 As System.Windows.Forms.TextBox
    Friend WithEvents S_속성_다중_가로갯수 As System.Windows.Forms.TextBox
    Friend WithEvents S_속성_다중_드래그횟수 As System.Windows.Forms.TextBox
    Friend WithEvents S_속성_다중_검색명령 As System.Windows.Forms.ComboBox
    Friend WithEvents PictureBox8 As System.Windows.Forms.PictureBox
    Friend WithEvents S_속성_다중_검색방향 As System.Windows.Forms.PictureBox
    Friend WithEvents S_속성_다중_항목범위2 As System.Windows.Forms.PictureBox
    Friend WithEvents S_속성_다중_항목범위1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox9 As System.Windows.Forms.PictureBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents PictureBox10 As System.Windows.Forms.PictureBox
    Friend WithEvents S_속성_다중_드래그거리 As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents S_속성_다중_항목범위3 As System.Windows.Forms.PictureBox
    Friend WithEvents S_속성_다중_패널_우 As System.Windows.Forms.Panel
    Friend WithEvents S_속성_다중_패널_중 As System.Windows.Forms.Panel
    Friend WithEvents S_속성_다중_연산자_콤보 As System.Windows.Forms.ComboBox
    Friend WithEvents S_속성_다중_비교값_콤보 As System.Windows.Forms.ComboBox
    Friend WithEvents S_속성_좌표_스포이드5_버튼 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox11 As System.Windows.Forms.PictureBox
    Friend WithEvents S_속성_좌표5_옵션 As System.Windows.Forms.RadioButton
    Friend WithEvents S_속성_좌표4_옵션 As System.Windows.Forms.RadioButton
    Friend WithEvents S_속성_다중_이벤트_콤보 As System.Windows.Forms.ComboBox
    Friend WithEvents S_속성_다중_중복_체크 As System.Windows.Forms.CheckBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents S_속성_주석체크 As System.Windows.Forms.CheckBox
    Friend WithEvents 그룹_검색_버튼1 As System.Windows.Forms.PictureBox
    Friend WithEvents 그룹_검색_버튼2 As System.Windows.Forms.PictureBox

    ''' <summary>
    ''' 구분 0 fills the X1/X2/Y1/Y2 boxes, 1 fills the boxes ending in 2, and 2 fills the multi-item
    ''' X/W/Y/H boxes; any other value changes nothing. For example, 구분 = 1 with Rectangle(10, 20,
    ''' 300, 40) writes "10" to X1_라벨2, "300" to X2_라벨2, "20" to Y1_라벨2 and "40" to Y2_라벨2.
    ''' </summary>
    Public Sub 셋_좌표영역_지정_루틴(ByVal 구분 As Integer, ByVal 영역 As Rectangle)
        If 구분 = 0 Then

            ' The X2 and Y2 boxes receive Width and Height, not the right and bottom edges, so
            ' code that reads them back must treat them as sizes. Assigning an Integer to Text
            ' relies on implicit conversion, which compiles only with Option Strict off.
            Me.S_속성_X1_라벨.Text = 영역.X
            Me.S_속성_X2_라벨.Text = 영역.Width
            Me.S_속성_Y1_라벨.Text = 영역.Y
            Me.S_속성_Y2_라벨.Text = 영역.Height

        ElseIf 구분 = 1 Then

            Me.S_속성_X1_라벨2.Text = 영역.X
            Me.S_속성_X2_라벨2.Text = 영역.Width
            Me.S_속성_Y1_라벨2.Text = 영역.Y
            Me.S_속성_Y2_라벨2.Text = 영역.Height

        ElseIf 구분 = 2 Then

            ' This branch follows the same field order as the others (X, Width, Y, Height), so one
            ' rectangle produces the same four numbers in every group.
            Me.S_속성_다중_좌표X.Text = 영역.X
            Me.S_속성_다중_좌표W.Text = 영역.Width
            Me.S_속성_다중_좌표Y.Text = 영역.Y
            Me.S_속성_다중_좌표H.Text = 영역.Height

        End If
    End Sub

End Class
