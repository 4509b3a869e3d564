<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 스크립_외부가져오기_폼
    Inherits System.Windows.Forms.Form

    'Form은 Dispose를 재정의하여 구성 요소 목록을 정리합니다.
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
        Me.변수_패널 = New System.Windows.Forms.Panel()
        Me.이미지_패널 = New System.Windows.Forms.Panel()
        Me.스크립_패널 = New System.Windows.Forms.Panel()
        Me.탭 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.배경_패널 = New System.Windows.Forms.Panel()
        Me.스크립트폭_조절타입 = New System.Windows.Forms.CheckBox()
        Me.스크립트폭_조절바 = New System.Windows.Forms.TrackBar()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.탭.SuspendLayout()
        Me.배경_패널.SuspendLayout()
        CType(Me.스크립트폭_조절바, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        '변수_패널
        '
        Me.변수_패널.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.변수_패널.Location = New System.Drawing.Point(0, 0)
        Me.변수_패널.Name = "변수_패널"
        Me.변수_패널.Size = New System.Drawing.Size(828, 308)
        Me.변수_패널.TabIndex = 0
        Me.변수_패널.Visible = False
        '
        '이미지_패널
        '
        Me.이미지_패널.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.이미지_패널.Location = New System.Drawing.Point(0, 314)
        Me.이미지_패널.Name = "이미지_패널"
        Me.이미지_패널.Size = New System.Drawing.Size(828, 393)
        Me.이미지_패널.TabIndex = 1
        Me.이미지_패널.Visible = False
        '
        '스크립_패널
        '
        Me.스크립_패널.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.스크립_패널.Location = New System.Drawing.Point(641, 0)
        Me.스크립_패널.Name = "스크립_패널"
        Me.스크립_패널.Size = New System.Drawing.Size(187, 707)
        Me.스크립_패널.TabIndex = 2
        '
        '탭
        '
        Me.탭.Controls.Add(Me.TabPage1)
        Me.탭.Controls.Add(Me.TabPage2)
        Me.탭.Location = New System.Drawing.Point(11, 5)
        Me.탭.Name = "탭"
        Me.탭.SelectedIndex = 0
        Me.탭.Size = New System.Drawing.Size(388, 20)
        Me.탭.TabIndex = 4
        '
        'TabPage1
        '
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(380, 0)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "스크립트"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'TabPage2
        '
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(380, 0)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "변수/이미지 목록"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        '배경_패널
        '
        Me.배경_패널.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.배경_패널.BackColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(90, Byte), Integer))
        Me.배경_패널.Controls.Add(Me.스크립_패널)
        Me.배경_패널.Controls.Add(Me.이미지_패널)
        Me.배경_패널.Controls.Add(Me.변수_패널)
        Me.배경_패널.Location = New System.Drawing.Point(0, 27)
        Me.배경_패널.Name = "배경_패널"
        Me.배경_패널.Size = New System.Drawing.Size(828, 707)
        Me.배경_패널.TabIndex = 5
        '
        '스크립트폭_조절타입
        '
        Me.스크립트폭_조절타입.AutoSize = True
        Me.스크립트폭_조절타입.Location = New System.Drawing.Point(82, 6)
        Me.스크립트폭_조절타입.Name = "스크립트폭_조절타입"
        Me.스크립트폭_조절타입.Size = New System.Drawing.Size(15, 14)
        Me.스크립트폭_조절타입.TabIndex = 107
        Me.스크립트폭_조절타입.UseVisualStyleBackColor = True
        '
        '스크립트폭_조절바
        '
        Me.스크립트폭_조절바.AutoSize = False
        Me.스크립트폭_조절바.Location = New System.Drawing.Point(4, 2)
        Me.스크립트폭_조절바.Maximum = 120
        Me.스크립트폭_조절바.Minimum = 40
        Me.스크립트폭_조절바.Name = "스크립트폭_조절바"
        Me.스크립트폭_조절바.Size = New System.Drawing.Size(77, 26)
        Me.스크립트폭_조절바.TabIndex = 106
        Me.스크립트폭_조절바.Value = 90
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.스크립트폭_조절바)
        Me.Panel1.Controls.Add(Me.스크립트폭_조절타입)
        Me.Panel1.Location = New System.Drawing.Point(203, 3)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(117, 23)
        Me.Panel1.TabIndex = 0
        '
        '스크립_외부가져오기_폼
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.LightSlateGray
        Me.ClientSize = New System.Drawing.Size(829, 732)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.배경_패널)
        Me.Controls.Add(Me.탭)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.SizableToolWindow
        Me.Name = "스크립_외부가져오기_폼"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.Text = "외부 스크립트 창"
        Me.탭.ResumeLayout(False)
        Me.배경_패널.ResumeLayout(False)
        CType(Me.스크립트폭_조절바, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents 변수_패널 As System.Windows.Forms.Panel
    Friend WithEvents 이미지_패널 As System.Windows.Forms.Panel
    Friend WithEvents 스크립_패널 As System.Windows.Forms.Panel
    Friend WithEvents 탭 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents 배경_패널 As System.Windows.Forms.Panel
    Friend WithEvents 스크립트폭_조절타입 As System.Windows.Forms.CheckBox
    Friend WithEvents 스크립트폭_조절바 As System.Windows.Forms.TrackBar
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
End Class
