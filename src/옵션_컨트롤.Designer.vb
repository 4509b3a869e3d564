<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 옵션_컨트롤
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

    '참고: 다음 프로시저는
    'Windows Form 디자이너에 필요합니다.
    'Windows Form 디자이너를 사용하여 수정하십시오.  
    'Code Editor를 사용하여 수정하지 마십시오.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.체크_컨트롤 = New System.Windows.Forms.CheckBox
        Me.콤보_컨트롤 = New System.Windows.Forms.ComboBox
        Me.라벨_컨트롤 = New System.Windows.Forms.Label
        Me.텍스트_컨트롤 = New System.Windows.Forms.TextBox
        Me.값_컨트롤 = New System.Windows.Forms.Label
        Me.픽처_컨트롤 = New System.Windows.Forms.PictureBox
        CType(Me.픽처_컨트롤, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        '체크_컨트롤
        '
        Me.체크_컨트롤.AutoSize = True
        Me.체크_컨트롤.Enabled = False
        Me.체크_컨트롤.Location = New System.Drawing.Point(3, 4)
        Me.체크_컨트롤.Name = "체크_컨트롤"
        Me.체크_컨트롤.Size = New System.Drawing.Size(15, 14)
        Me.체크_컨트롤.TabIndex = 1
        Me.체크_컨트롤.TabStop = False
        Me.체크_컨트롤.UseVisualStyleBackColor = True
        Me.체크_컨트롤.Visible = False
        '
        '콤보_컨트롤
        '
        Me.콤보_컨트롤.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.콤보_컨트롤.Enabled = False
        Me.콤보_컨트롤.Font = New System.Drawing.Font("돋움", 8.0!)
        Me.콤보_컨트롤.FormattingEnabled = True
        Me.콤보_컨트롤.Location = New System.Drawing.Point(51, 1)
        Me.콤보_컨트롤.Name = "콤보_컨트롤"
        Me.콤보_컨트롤.Size = New System.Drawing.Size(67, 19)
        Me.콤보_컨트롤.TabIndex = 2
        Me.콤보_컨트롤.TabStop = False
        Me.콤보_컨트롤.Visible = False
        '
        '라벨_컨트롤
        '
        Me.라벨_컨트롤.AutoSize = True
        Me.라벨_컨트롤.BackColor = System.Drawing.Color.Transparent
        Me.라벨_컨트롤.ForeColor = System.Drawing.Color.White
        Me.라벨_컨트롤.Location = New System.Drawing.Point(3, 22)
        Me.라벨_컨트롤.Name = "라벨_컨트롤"
        Me.라벨_컨트롤.Size = New System.Drawing.Size(0, 12)
        Me.라벨_컨트롤.TabIndex = 3
        Me.라벨_컨트롤.Visible = False
        '
        '텍스트_컨트롤
        '
        Me.텍스트_컨트롤.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.텍스트_컨트롤.Enabled = False
        Me.텍스트_컨트롤.Font = New System.Drawing.Font("돋움", 9.0!)
        Me.텍스트_컨트롤.Location = New System.Drawing.Point(130, 4)
        Me.텍스트_컨트롤.Name = "텍스트_컨트롤"
        Me.텍스트_컨트롤.Size = New System.Drawing.Size(40, 14)
        Me.텍스트_컨트롤.TabIndex = 4
        Me.텍스트_컨트롤.TabStop = False
        Me.텍스트_컨트롤.Visible = False
        '
        '값_컨트롤
        '
        Me.값_컨트롤.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.값_컨트롤.ForeColor = System.Drawing.Color.White
        Me.값_컨트롤.Location = New System.Drawing.Point(176, 6)
        Me.값_컨트롤.Name = "값_컨트롤"
        Me.값_컨트롤.Size = New System.Drawing.Size(42, 14)
        Me.값_컨트롤.TabIndex = 5
        Me.값_컨트롤.Visible = False
        '
        '픽처_컨트롤
        '
        Me.픽처_컨트롤.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.픽처_컨트롤.Location = New System.Drawing.Point(53, 31)
        Me.픽처_컨트롤.Name = "픽처_컨트롤"
        Me.픽처_컨트롤.Size = New System.Drawing.Size(64, 27)
        Me.픽처_컨트롤.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.픽처_컨트롤.TabIndex = 6
        Me.픽처_컨트롤.TabStop = False
        Me.픽처_컨트롤.Visible = False
        '
        '옵션_컨트롤
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.Controls.Add(Me.픽처_컨트롤)
        Me.Controls.Add(Me.값_컨트롤)
        Me.Controls.Add(Me.텍스트_컨트롤)
        Me.Controls.Add(Me.라벨_컨트롤)
        Me.Controls.Add(Me.콤보_컨트롤)
        Me.Controls.Add(Me.체크_컨트롤)
        Me.DoubleBuffered = True
        Me.Enabled = False
        Me.Name = "옵션_컨트롤"
        Me.Size = New System.Drawing.Size(243, 59)
        CType(Me.픽처_컨트롤, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents 체크_컨트롤 As System.Windows.Forms.CheckBox
    Friend WithEvents 콤보_컨트롤 As System.Windows.Forms.ComboBox
    Friend WithEvents 라벨_컨트롤 As System.Windows.Forms.Label
    Friend WithEvents 텍스트_컨트롤 As System.Windows.Forms.TextBox
    Friend WithEvents 값_컨트롤 As System.Windows.Forms.Label
    Friend WithEvents 픽처_컨트롤 As System.Windows.Forms.PictureBox

End Class
