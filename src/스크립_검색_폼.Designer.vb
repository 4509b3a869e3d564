<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 스크립_검색_폼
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(스크립_검색_폼))
        Me.검색_배경색_바탕 = New System.Windows.Forms.PictureBox()
        Me.찾기 = New System.Windows.Forms.Label()
        Me.검색_창닫기_버튼 = New System.Windows.Forms.Label()
        Me.검색_타이틀바 = New System.Windows.Forms.PictureBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.스크롤바_수직_컨트롤 = New System.Windows.Forms.VScrollBar()
        Me.픽쳐박스 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.찾기_버튼 = New System.Windows.Forms.Button()
        Me.찾기_라벨 = New System.Windows.Forms.TextBox()
        CType(Me.검색_배경색_바탕, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.검색_타이틀바, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.픽쳐박스, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        '검색_배경색_바탕
        '
        Me.검색_배경색_바탕.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.검색_배경색_바탕.BackColor = System.Drawing.Color.White
        Me.검색_배경색_바탕.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.검색_배경색_바탕.Enabled = False
        Me.검색_배경색_바탕.Location = New System.Drawing.Point(2, 16)
        Me.검색_배경색_바탕.Name = "검색_배경색_바탕"
        Me.검색_배경색_바탕.Size = New System.Drawing.Size(188, 376)
        Me.검색_배경색_바탕.TabIndex = 76
        Me.검색_배경색_바탕.TabStop = False
        '
        '찾기
        '
        Me.찾기.AutoSize = True
        Me.찾기.BackColor = System.Drawing.Color.LightSlateGray
        Me.찾기.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.찾기.ForeColor = System.Drawing.Color.White
        Me.찾기.Location = New System.Drawing.Point(6, 4)
        Me.찾기.Name = "찾기"
        Me.찾기.Size = New System.Drawing.Size(35, 13)
        Me.찾기.TabIndex = 75
        Me.찾기.Text = "찾기"
        '
        '검색_창닫기_버튼
        '
        Me.검색_창닫기_버튼.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.검색_창닫기_버튼.BackColor = System.Drawing.Color.LightSlateGray
        Me.검색_창닫기_버튼.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.검색_창닫기_버튼.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.검색_창닫기_버튼.ForeColor = System.Drawing.Color.LightSlateGray
        Me.검색_창닫기_버튼.Image = CType(resources.GetObject("검색_창닫기_버튼.Image"), System.Drawing.Image)
        Me.검색_창닫기_버튼.Location = New System.Drawing.Point(172, 3)
        Me.검색_창닫기_버튼.Name = "검색_창닫기_버튼"
        Me.검색_창닫기_버튼.Size = New System.Drawing.Size(14, 14)
        Me.검색_창닫기_버튼.TabIndex = 74
        Me.검색_창닫기_버튼.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '검색_타이틀바
        '
        Me.검색_타이틀바.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.검색_타이틀바.BackColor = System.Drawing.Color.LightSlateGray
        Me.검색_타이틀바.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.검색_타이틀바.Enabled = False
        Me.검색_타이틀바.Location = New System.Drawing.Point(2, 2)
        Me.검색_타이틀바.Name = "검색_타이틀바"
        Me.검색_타이틀바.Size = New System.Drawing.Size(188, 18)
        Me.검색_타이틀바.TabIndex = 73
        Me.검색_타이틀바.TabStop = False
        '
        'Panel1
        '
        Me.Panel1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel1.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Panel1.Controls.Add(Me.스크롤바_수직_컨트롤)
        Me.Panel1.Controls.Add(Me.픽쳐박스)
        Me.Panel1.Controls.Add(Me.PictureBox1)
        Me.Panel1.Controls.Add(Me.찾기_버튼)
        Me.Panel1.Controls.Add(Me.찾기_라벨)
        Me.Panel1.Location = New System.Drawing.Point(10, 28)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(172, 356)
        Me.Panel1.TabIndex = 78
        '
        '스크롤바_수직_컨트롤
        '
        Me.스크롤바_수직_컨트롤.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.스크롤바_수직_컨트롤.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.스크롤바_수직_컨트롤.LargeChange = 100
        Me.스크롤바_수직_컨트롤.Location = New System.Drawing.Point(0, 51)
        Me.스크롤바_수직_컨트롤.Maximum = 1800
        Me.스크롤바_수직_컨트롤.Name = "스크롤바_수직_컨트롤"
        Me.스크롤바_수직_컨트롤.Size = New System.Drawing.Size(14, 304)
        Me.스크롤바_수직_컨트롤.TabIndex = 109
        '
        '픽쳐박스
        '
        Me.픽쳐박스.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.픽쳐박스.BackColor = System.Drawing.Color.LightSteelBlue
        Me.픽쳐박스.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.픽쳐박스.InitialImage = CType(resources.GetObject("픽쳐박스.InitialImage"), System.Drawing.Image)
        Me.픽쳐박스.Location = New System.Drawing.Point(16, 51)
        Me.픽쳐박스.Name = "픽쳐박스"
        Me.픽쳐박스.Size = New System.Drawing.Size(153, 303)
        Me.픽쳐박스.TabIndex = 108
        Me.픽쳐박스.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox1.BackColor = System.Drawing.Color.White
        Me.PictureBox1.Location = New System.Drawing.Point(-1, 45)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(176, 5)
        Me.PictureBox1.TabIndex = 74
        Me.PictureBox1.TabStop = False
        '
        '찾기_버튼
        '
        Me.찾기_버튼.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.찾기_버튼.BackColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.찾기_버튼.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.찾기_버튼.FlatAppearance.BorderColor = System.Drawing.Color.SlateGray
        Me.찾기_버튼.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.찾기_버튼.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.찾기_버튼.Image = CType(resources.GetObject("찾기_버튼.Image"), System.Drawing.Image)
        Me.찾기_버튼.Location = New System.Drawing.Point(139, 12)
        Me.찾기_버튼.Name = "찾기_버튼"
        Me.찾기_버튼.Size = New System.Drawing.Size(28, 21)
        Me.찾기_버튼.TabIndex = 73
        Me.찾기_버튼.TabStop = False
        Me.찾기_버튼.UseVisualStyleBackColor = False
        '
        '찾기_라벨
        '
        Me.찾기_라벨.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.찾기_라벨.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.찾기_라벨.Font = New System.Drawing.Font("돋움", 11.0!)
        Me.찾기_라벨.ImeMode = System.Windows.Forms.ImeMode.Hangul
        Me.찾기_라벨.Location = New System.Drawing.Point(10, 14)
        Me.찾기_라벨.Name = "찾기_라벨"
        Me.찾기_라벨.Size = New System.Drawing.Size(124, 17)
        Me.찾기_라벨.TabIndex = 71
        '
        '스크립_검색_폼
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(90, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(192, 394)
        Me.Controls.Add(Me.찾기)
        Me.Controls.Add(Me.검색_창닫기_버튼)
        Me.Controls.Add(Me.검색_타이틀바)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.검색_배경색_바탕)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximumSize = New System.Drawing.Size(350, 600)
        Me.MinimumSize = New System.Drawing.Size(157, 100)
        Me.Name = "스크립_검색_폼"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.Text = "스크립_검색_폼"
        CType(Me.검색_배경색_바탕, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.검색_타이틀바, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.픽쳐박스, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents 검색_배경색_바탕 As System.Windows.Forms.PictureBox
    Friend WithEvents 찾기 As System.Windows.Forms.Label
    Friend WithEvents 검색_창닫기_버튼 As System.Windows.Forms.Label
    Friend WithEvents 검색_타이틀바 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents 찾기_라벨 As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents 찾기_버튼 As System.Windows.Forms.Button
    Friend WithEvents 스크롤바_수직_컨트롤 As System.Windows.Forms.VScrollBar
    Friend WithEvents 픽쳐박스 As System.Windows.Forms.PictureBox
End Class
