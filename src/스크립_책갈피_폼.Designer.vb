<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 스크립_책갈피_폼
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(스크립_책갈피_폼))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.스크롤바_수직_컨트롤 = New System.Windows.Forms.VScrollBar()
        Me.픽쳐박스 = New System.Windows.Forms.PictureBox()
        Me.책갈피_창닫기_버튼 = New System.Windows.Forms.Label()
        Me.책갈피_타이틀바 = New System.Windows.Forms.PictureBox()
        Me.책갈피_배경색_바탕 = New System.Windows.Forms.PictureBox()
        Me.책갈피_도움말_버튼 = New System.Windows.Forms.PictureBox()
        CType(Me.픽쳐박스, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.책갈피_타이틀바, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.책갈피_배경색_바탕, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.책갈피_도움말_버튼, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.LightSlateGray
        Me.Label1.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(7, 4)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(49, 13)
        Me.Label1.TabIndex = 109
        Me.Label1.Text = "책갈피"
        '
        '스크롤바_수직_컨트롤
        '
        Me.스크롤바_수직_컨트롤.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.스크롤바_수직_컨트롤.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.스크롤바_수직_컨트롤.LargeChange = 100
        Me.스크롤바_수직_컨트롤.Location = New System.Drawing.Point(9, 28)
        Me.스크롤바_수직_컨트롤.Maximum = 1800
        Me.스크롤바_수직_컨트롤.Name = "스크롤바_수직_컨트롤"
        Me.스크롤바_수직_컨트롤.Size = New System.Drawing.Size(14, 355)
        Me.스크롤바_수직_컨트롤.TabIndex = 107
        '
        '픽쳐박스
        '
        Me.픽쳐박스.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.픽쳐박스.BackColor = System.Drawing.Color.LightSteelBlue
        Me.픽쳐박스.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.픽쳐박스.InitialImage = CType(resources.GetObject("픽쳐박스.InitialImage"), System.Drawing.Image)
        Me.픽쳐박스.Location = New System.Drawing.Point(23, 28)
        Me.픽쳐박스.Name = "픽쳐박스"
        Me.픽쳐박스.Size = New System.Drawing.Size(124, 356)
        Me.픽쳐박스.TabIndex = 105
        Me.픽쳐박스.TabStop = False
        '
        '책갈피_창닫기_버튼
        '
        Me.책갈피_창닫기_버튼.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.책갈피_창닫기_버튼.BackColor = System.Drawing.Color.LightSlateGray
        Me.책갈피_창닫기_버튼.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.책갈피_창닫기_버튼.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.책갈피_창닫기_버튼.ForeColor = System.Drawing.Color.LightSlateGray
        Me.책갈피_창닫기_버튼.Image = CType(resources.GetObject("책갈피_창닫기_버튼.Image"), System.Drawing.Image)
        Me.책갈피_창닫기_버튼.Location = New System.Drawing.Point(137, 3)
        Me.책갈피_창닫기_버튼.Name = "책갈피_창닫기_버튼"
        Me.책갈피_창닫기_버튼.Size = New System.Drawing.Size(16, 16)
        Me.책갈피_창닫기_버튼.TabIndex = 104
        Me.책갈피_창닫기_버튼.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '책갈피_타이틀바
        '
        Me.책갈피_타이틀바.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.책갈피_타이틀바.BackColor = System.Drawing.Color.LightSlateGray
        Me.책갈피_타이틀바.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.책갈피_타이틀바.Enabled = False
        Me.책갈피_타이틀바.Location = New System.Drawing.Point(2, 2)
        Me.책갈피_타이틀바.Name = "책갈피_타이틀바"
        Me.책갈피_타이틀바.Size = New System.Drawing.Size(153, 18)
        Me.책갈피_타이틀바.TabIndex = 103
        Me.책갈피_타이틀바.TabStop = False
        '
        '책갈피_배경색_바탕
        '
        Me.책갈피_배경색_바탕.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.책갈피_배경색_바탕.BackColor = System.Drawing.Color.White
        Me.책갈피_배경색_바탕.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.책갈피_배경색_바탕.Enabled = False
        Me.책갈피_배경색_바탕.Location = New System.Drawing.Point(2, 2)
        Me.책갈피_배경색_바탕.Name = "책갈피_배경색_바탕"
        Me.책갈피_배경색_바탕.Size = New System.Drawing.Size(153, 390)
        Me.책갈피_배경색_바탕.TabIndex = 106
        Me.책갈피_배경색_바탕.TabStop = False
        '
        '책갈피_도움말_버튼
        '
        Me.책갈피_도움말_버튼.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.책갈피_도움말_버튼.BackColor = System.Drawing.Color.LightSlateGray
        Me.책갈피_도움말_버튼.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.책갈피_도움말_버튼.Image = CType(resources.GetObject("책갈피_도움말_버튼.Image"), System.Drawing.Image)
        Me.책갈피_도움말_버튼.Location = New System.Drawing.Point(118, 3)
        Me.책갈피_도움말_버튼.Name = "책갈피_도움말_버튼"
        Me.책갈피_도움말_버튼.Size = New System.Drawing.Size(16, 16)
        Me.책갈피_도움말_버튼.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.책갈피_도움말_버튼.TabIndex = 110
        Me.책갈피_도움말_버튼.TabStop = False
        Me.책갈피_도움말_버튼.Tag = ""
        Me.책갈피_도움말_버튼.Visible = False
        '
        '스크립_책갈피_폼
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(90, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(157, 394)
        Me.Controls.Add(Me.책갈피_도움말_버튼)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.스크롤바_수직_컨트롤)
        Me.Controls.Add(Me.픽쳐박스)
        Me.Controls.Add(Me.책갈피_창닫기_버튼)
        Me.Controls.Add(Me.책갈피_타이틀바)
        Me.Controls.Add(Me.책갈피_배경색_바탕)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximumSize = New System.Drawing.Size(350, 600)
        Me.MinimumSize = New System.Drawing.Size(157, 100)
        Me.Name = "스크립_책갈피_폼"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.Text = "스크립_책갈피_폼"
        CType(Me.픽쳐박스, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.책갈피_타이틀바, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.책갈피_배경색_바탕, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.책갈피_도움말_버튼, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents 스크롤바_수직_컨트롤 As System.Windows.Forms.VScrollBar
    Friend WithEvents 픽쳐박스 As System.Windows.Forms.PictureBox
    Friend WithEvents 책갈피_창닫기_버튼 As System.Windows.Forms.Label
    Friend WithEvents 책갈피_타이틀바 As System.Windows.Forms.PictureBox
    Friend WithEvents 책갈피_배경색_바탕 As System.Windows.Forms.PictureBox
    Friend WithEvents 책갈피_도움말_버튼 As System.Windows.Forms.PictureBox
End Class
