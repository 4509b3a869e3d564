<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 기준좌표_컨트롤
    Inherits System.Windows.Forms.UserControl

    'UserControl은 Dispose를 재정의하여 구성 요소 목록을 정리합니다.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows Form 디자이너에 필요합니다.
    Private components As System.ComponentModel.IContainer

    '참고: 다음 프로시저는 Windows Form 디자이너에 필요합니다.
    '수정하려면 Windows Form 디자이너를 사용하십시오.  
    '코드 편집기를 사용하여 수정하지 마십시오.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.기준좌표_박스1 = New System.Windows.Forms.PictureBox()
        Me.기준좌표_박스2 = New System.Windows.Forms.PictureBox()
        Me.기준좌표_박스3 = New System.Windows.Forms.PictureBox()
        Me.기준좌표_박스6 = New System.Windows.Forms.PictureBox()
        Me.기준좌표_박스5 = New System.Windows.Forms.PictureBox()
        Me.기준좌표_박스4 = New System.Windows.Forms.PictureBox()
        Me.기준좌표_박스9 = New System.Windows.Forms.PictureBox()
        Me.기준좌표_박스8 = New System.Windows.Forms.PictureBox()
        Me.기준좌표_박스7 = New System.Windows.Forms.PictureBox()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.기준좌표_박스1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.기준좌표_박스2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.기준좌표_박스3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.기준좌표_박스6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.기준좌표_박스5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.기준좌표_박스4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.기준좌표_박스9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.기준좌표_박스8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.기준좌표_박스7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PictureBox1
        '
        Me.PictureBox1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox1.Location = New System.Drawing.Point(3, 3)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(114, 113)
        Me.PictureBox1.TabIndex = 9
        Me.PictureBox1.TabStop = False
        '
        '기준좌표_박스1
        '
        Me.기준좌표_박스1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.기준좌표_박스1.Location = New System.Drawing.Point(0, 0)
        Me.기준좌표_박스1.Name = "기준좌표_박스1"
        Me.기준좌표_박스1.Size = New System.Drawing.Size(8, 8)
        Me.기준좌표_박스1.TabIndex = 10
        Me.기준좌표_박스1.TabStop = False
        '
        '기준좌표_박스2
        '
        Me.기준좌표_박스2.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.기준좌표_박스2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.기준좌표_박스2.Location = New System.Drawing.Point(56, 0)
        Me.기준좌표_박스2.Name = "기준좌표_박스2"
        Me.기준좌표_박스2.Size = New System.Drawing.Size(8, 8)
        Me.기준좌표_박스2.TabIndex = 11
        Me.기준좌표_박스2.TabStop = False
        '
        '기준좌표_박스3
        '
        Me.기준좌표_박스3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.기준좌표_박스3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.기준좌표_박스3.Location = New System.Drawing.Point(112, 0)
        Me.기준좌표_박스3.Name = "기준좌표_박스3"
        Me.기준좌표_박스3.Size = New System.Drawing.Size(8, 8)
        Me.기준좌표_박스3.TabIndex = 12
        Me.기준좌표_박스3.TabStop = False
        '
        '기준좌표_박스6
        '
        Me.기준좌표_박스6.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.기준좌표_박스6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.기준좌표_박스6.Location = New System.Drawing.Point(112, 56)
        Me.기준좌표_박스6.Name = "기준좌표_박스6"
        Me.기준좌표_박스6.Size = New System.Drawing.Size(8, 8)
        Me.기준좌표_박스6.TabIndex = 15
        Me.기준좌표_박스6.TabStop = False
        '
        '기준좌표_박스5
        '
        Me.기준좌표_박스5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.기준좌표_박스5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.기준좌표_박스5.Location = New System.Drawing.Point(56, 56)
        Me.기준좌표_박스5.Name = "기준좌표_박스5"
        Me.기준좌표_박스5.Size = New System.Drawing.Size(8, 8)
        Me.기준좌표_박스5.TabIndex = 14
        Me.기준좌표_박스5.TabStop = False
        '
        '기준좌표_박스4
        '
        Me.기준좌표_박스4.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.기준좌표_박스4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.기준좌표_박스4.Location = New System.Drawing.Point(0, 56)
        Me.기준좌표_박스4.Name = "기준좌표_박스4"
        Me.기준좌표_박스4.Size = New System.Drawing.Size(8, 8)
        Me.기준좌표_박스4.TabIndex = 13
        Me.기준좌표_박스4.TabStop = False
        '
        '기준좌표_박스9
        '
        Me.기준좌표_박스9.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.기준좌표_박스9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.기준좌표_박스9.Location = New System.Drawing.Point(112, 111)
        Me.기준좌표_박스9.Name = "기준좌표_박스9"
        Me.기준좌표_박스9.Size = New System.Drawing.Size(8, 8)
        Me.기준좌표_박스9.TabIndex = 18
        Me.기준좌표_박스9.TabStop = False
        '
        '기준좌표_박스8
        '
        Me.기준좌표_박스8.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.기준좌표_박스8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.기준좌표_박스8.Location = New System.Drawing.Point(56, 111)
        Me.기준좌표_박스8.Name = "기준좌표_박스8"
        Me.기준좌표_박스8.Size = New System.Drawing.Size(8, 8)
        Me.기준좌표_박스8.TabIndex = 17
        Me.기준좌표_박스8.TabStop = False
        '
        '기준좌표_박스7
        '
        Me.기준좌표_박스7.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.기준좌표_박스7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.기준좌표_박스7.Location = New System.Drawing.Point(0, 111)
        Me.기준좌표_박스7.Name = "기준좌표_박스7"
        Me.기준좌표_박스7.Size = New System.Drawing.Size(8, 8)
        Me.기준좌표_박스7.TabIndex = 16
        Me.기준좌표_박스7.TabStop = False
        '
        '기준좌표_컨트롤
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Controls.Add(Me.기준좌표_박스9)
        Me.Controls.Add(Me.기준좌표_박스8)
        Me.Controls.Add(Me.기준좌표_박스7)
        Me.Controls.Add(Me.기준좌표_박스6)
        Me.Controls.Add(Me.기준좌표_박스5)
        Me.Controls.Add(Me.기준좌표_박스4)
        Me.Controls.Add(Me.기준좌표_박스3)
        Me.Controls.Add(Me.기준좌표_박스2)
        Me.Controls.Add(Me.기준좌표_박스1)
        Me.Controls.Add(Me.PictureBox1)
        Me.Name = "기준좌표_컨트롤"
        Me.Size = New System.Drawing.Size(120, 120)
        Me.Tag = "5"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.기준좌표_박스1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.기준좌표_박스2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.기준좌표_박스3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.기준좌표_박스6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.기준좌표_박스5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.기준좌표_박스4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.기준좌표_박스9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.기준좌표_박스8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.기준좌표_박스7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents 기준좌표_박스1 As PictureBox
    Friend WithEvents 기준좌표_박스2 As PictureBox
    Friend WithEvents 기준좌표_박스3 As PictureBox
    Friend WithEvents 기준좌표_박스6 As PictureBox
    Friend WithEvents 기준좌표_박스5 As PictureBox
    Friend WithEvents 기준좌표_박스4 As PictureBox
    Friend WithEvents 기준좌표_박스9 As PictureBox
    Friend WithEvents 기준좌표_박스8 As PictureBox
    Friend WithEvents 기준좌표_박스7 As PictureBox
End Class
