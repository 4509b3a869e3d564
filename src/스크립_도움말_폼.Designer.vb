<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 스크립_도움말_폼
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(스크립_도움말_폼))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.도움말_창닫기_버튼 = New System.Windows.Forms.Label()
        Me.도움말_타이틀바 = New System.Windows.Forms.PictureBox()
        Me.도움말_배경색_바탕 = New System.Windows.Forms.PictureBox()
        Me.게임설정_패널 = New System.Windows.Forms.Panel()
        Me.도움말_이미지24 = New System.Windows.Forms.PictureBox()
        Me.도움말_이미지23 = New System.Windows.Forms.PictureBox()
        Me.도움말_이미지22 = New System.Windows.Forms.PictureBox()
        Me.도움말_이미지21 = New System.Windows.Forms.PictureBox()
        Me.도움말_이미지20 = New System.Windows.Forms.PictureBox()
        Me.도움말_이미지19 = New System.Windows.Forms.PictureBox()
        Me.도움말_이미지18 = New System.Windows.Forms.PictureBox()
        Me.도움말_이미지17 = New System.Windows.Forms.PictureBox()
        Me.도움말_이미지16 = New System.Windows.Forms.PictureBox()
        Me.도움말_이미지15 = New System.Windows.Forms.PictureBox()
        Me.도움말_이미지14 = New System.Windows.Forms.PictureBox()
        Me.도움말_이미지13 = New System.Windows.Forms.PictureBox()
        Me.도움말_이미지12 = New System.Windows.Forms.PictureBox()
        Me.도움말_이미지11 = New System.Windows.Forms.PictureBox()
        Me.도움말_이미지35 = New System.Windows.Forms.PictureBox()
        Me.도움말_이미지34 = New System.Windows.Forms.PictureBox()
        Me.도움말_이미지33 = New System.Windows.Forms.PictureBox()
        Me.도움말_이미지10 = New System.Windows.Forms.PictureBox()
        Me.도움말_이미지32 = New System.Windows.Forms.PictureBox()
        Me.도움말_이미지31 = New System.Windows.Forms.PictureBox()
        Me.도움말_이미지09 = New System.Windows.Forms.PictureBox()
        Me.도움말_이미지08 = New System.Windows.Forms.PictureBox()
        Me.도움말_이미지07 = New System.Windows.Forms.PictureBox()
        Me.도움말_이미지06 = New System.Windows.Forms.PictureBox()
        Me.도움말_이미지05 = New System.Windows.Forms.PictureBox()
        Me.도움말_이미지04 = New System.Windows.Forms.PictureBox()
        Me.도움말_이미지03 = New System.Windows.Forms.PictureBox()
        Me.도움말_이미지02 = New System.Windows.Forms.PictureBox()
        Me.도움말_이미지01 = New System.Windows.Forms.PictureBox()
        Me.도움말_이미지00 = New System.Windows.Forms.PictureBox()
        Me.도움말_픽처박스 = New System.Windows.Forms.PictureBox()
        Me.도움말_이미지 = New System.Windows.Forms.ImageList(Me.components)
        Me.도움말_비율맞추기_버튼 = New System.Windows.Forms.Label()
        Me.도움말_이미지25 = New System.Windows.Forms.PictureBox()
        CType(Me.도움말_타이틀바, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.도움말_배경색_바탕, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.게임설정_패널.SuspendLayout()
        CType(Me.도움말_이미지24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.도움말_이미지23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.도움말_이미지22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.도움말_이미지21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.도움말_이미지20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.도움말_이미지19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.도움말_이미지18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.도움말_이미지17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.도움말_이미지16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.도움말_이미지15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.도움말_이미지14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.도움말_이미지13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.도움말_이미지12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.도움말_이미지11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.도움말_이미지35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.도움말_이미지34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.도움말_이미지33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.도움말_이미지10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.도움말_이미지32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.도움말_이미지31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.도움말_이미지09, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.도움말_이미지08, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.도움말_이미지07, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.도움말_이미지06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.도움말_이미지05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.도움말_이미지04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.도움말_이미지03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.도움말_이미지02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.도움말_이미지01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.도움말_이미지00, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.도움말_픽처박스, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.도움말_이미지25, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.LightSlateGray
        Me.Label1.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(8, 4)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(49, 13)
        Me.Label1.TabIndex = 70
        Me.Label1.Text = "도움말"
        '
        '도움말_창닫기_버튼
        '
        Me.도움말_창닫기_버튼.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.도움말_창닫기_버튼.BackColor = System.Drawing.Color.LightSlateGray
        Me.도움말_창닫기_버튼.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.도움말_창닫기_버튼.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.도움말_창닫기_버튼.ForeColor = System.Drawing.Color.LightSlateGray
        Me.도움말_창닫기_버튼.Image = CType(resources.GetObject("도움말_창닫기_버튼.Image"), System.Drawing.Image)
        Me.도움말_창닫기_버튼.Location = New System.Drawing.Point(481, 3)
        Me.도움말_창닫기_버튼.Name = "도움말_창닫기_버튼"
        Me.도움말_창닫기_버튼.Size = New System.Drawing.Size(14, 14)
        Me.도움말_창닫기_버튼.TabIndex = 69
        Me.도움말_창닫기_버튼.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '도움말_타이틀바
        '
        Me.도움말_타이틀바.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.도움말_타이틀바.BackColor = System.Drawing.Color.LightSlateGray
        Me.도움말_타이틀바.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.도움말_타이틀바.Enabled = False
        Me.도움말_타이틀바.Location = New System.Drawing.Point(2, 2)
        Me.도움말_타이틀바.Name = "도움말_타이틀바"
        Me.도움말_타이틀바.Size = New System.Drawing.Size(496, 18)
        Me.도움말_타이틀바.TabIndex = 68
        Me.도움말_타이틀바.TabStop = False
        '
        '도움말_배경색_바탕
        '
        Me.도움말_배경색_바탕.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.도움말_배경색_바탕.BackColor = System.Drawing.Color.White
        Me.도움말_배경색_바탕.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.도움말_배경색_바탕.Enabled = False
        Me.도움말_배경색_바탕.Location = New System.Drawing.Point(2, 19)
        Me.도움말_배경색_바탕.Name = "도움말_배경색_바탕"
        Me.도움말_배경색_바탕.Size = New System.Drawing.Size(496, 261)
        Me.도움말_배경색_바탕.TabIndex = 71
        Me.도움말_배경색_바탕.TabStop = False
        '
        '게임설정_패널
        '
        Me.게임설정_패널.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.게임설정_패널.BackColor = System.Drawing.Color.LightSteelBlue
        Me.게임설정_패널.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.게임설정_패널.Controls.Add(Me.도움말_이미지25)
        Me.게임설정_패널.Controls.Add(Me.도움말_이미지24)
        Me.게임설정_패널.Controls.Add(Me.도움말_이미지23)
        Me.게임설정_패널.Controls.Add(Me.도움말_이미지22)
        Me.게임설정_패널.Controls.Add(Me.도움말_이미지21)
        Me.게임설정_패널.Controls.Add(Me.도움말_이미지20)
        Me.게임설정_패널.Controls.Add(Me.도움말_이미지19)
        Me.게임설정_패널.Controls.Add(Me.도움말_이미지18)
        Me.게임설정_패널.Controls.Add(Me.도움말_이미지17)
        Me.게임설정_패널.Controls.Add(Me.도움말_이미지16)
        Me.게임설정_패널.Controls.Add(Me.도움말_이미지15)
        Me.게임설정_패널.Controls.Add(Me.도움말_이미지14)
        Me.게임설정_패널.Controls.Add(Me.도움말_이미지13)
        Me.게임설정_패널.Controls.Add(Me.도움말_이미지12)
        Me.게임설정_패널.Controls.Add(Me.도움말_이미지11)
        Me.게임설정_패널.Controls.Add(Me.도움말_이미지35)
        Me.게임설정_패널.Controls.Add(Me.도움말_이미지34)
        Me.게임설정_패널.Controls.Add(Me.도움말_이미지33)
        Me.게임설정_패널.Controls.Add(Me.도움말_이미지10)
        Me.게임설정_패널.Controls.Add(Me.도움말_이미지32)
        Me.게임설정_패널.Controls.Add(Me.도움말_이미지31)
        Me.게임설정_패널.Controls.Add(Me.도움말_이미지09)
        Me.게임설정_패널.Controls.Add(Me.도움말_이미지08)
        Me.게임설정_패널.Controls.Add(Me.도움말_이미지07)
        Me.게임설정_패널.Controls.Add(Me.도움말_이미지06)
        Me.게임설정_패널.Controls.Add(Me.도움말_이미지05)
        Me.게임설정_패널.Controls.Add(Me.도움말_이미지04)
        Me.게임설정_패널.Controls.Add(Me.도움말_이미지03)
        Me.게임설정_패널.Controls.Add(Me.도움말_이미지02)
        Me.게임설정_패널.Controls.Add(Me.도움말_이미지01)
        Me.게임설정_패널.Controls.Add(Me.도움말_이미지00)
        Me.게임설정_패널.Controls.Add(Me.도움말_픽처박스)
        Me.게임설정_패널.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.게임설정_패널.Location = New System.Drawing.Point(10, 28)
        Me.게임설정_패널.Name = "게임설정_패널"
        Me.게임설정_패널.Size = New System.Drawing.Size(480, 244)
        Me.게임설정_패널.TabIndex = 72
        '
        '도움말_이미지24
        '
        Me.도움말_이미지24.Image = CType(resources.GetObject("도움말_이미지24.Image"), System.Drawing.Image)
        Me.도움말_이미지24.Location = New System.Drawing.Point(213, 182)
        Me.도움말_이미지24.Name = "도움말_이미지24"
        Me.도움말_이미지24.Size = New System.Drawing.Size(56, 39)
        Me.도움말_이미지24.TabIndex = 30
        Me.도움말_이미지24.TabStop = False
        Me.도움말_이미지24.Visible = False
        '
        '도움말_이미지23
        '
        Me.도움말_이미지23.Image = CType(resources.GetObject("도움말_이미지23.Image"), System.Drawing.Image)
        Me.도움말_이미지23.Location = New System.Drawing.Point(150, 182)
        Me.도움말_이미지23.Name = "도움말_이미지23"
        Me.도움말_이미지23.Size = New System.Drawing.Size(56, 39)
        Me.도움말_이미지23.TabIndex = 29
        Me.도움말_이미지23.TabStop = False
        Me.도움말_이미지23.Visible = False
        '
        '도움말_이미지22
        '
        Me.도움말_이미지22.Image = CType(resources.GetObject("도움말_이미지22.Image"), System.Drawing.Image)
        Me.도움말_이미지22.Location = New System.Drawing.Point(81, 182)
        Me.도움말_이미지22.Name = "도움말_이미지22"
        Me.도움말_이미지22.Size = New System.Drawing.Size(56, 39)
        Me.도움말_이미지22.TabIndex = 28
        Me.도움말_이미지22.TabStop = False
        Me.도움말_이미지22.Visible = False
        '
        '도움말_이미지21
        '
        Me.도움말_이미지21.Image = CType(resources.GetObject("도움말_이미지21.Image"), System.Drawing.Image)
        Me.도움말_이미지21.Location = New System.Drawing.Point(15, 182)
        Me.도움말_이미지21.Name = "도움말_이미지21"
        Me.도움말_이미지21.Size = New System.Drawing.Size(56, 39)
        Me.도움말_이미지21.TabIndex = 27
        Me.도움말_이미지21.TabStop = False
        Me.도움말_이미지21.Visible = False
        '
        '도움말_이미지20
        '
        Me.도움말_이미지20.Image = CType(resources.GetObject("도움말_이미지20.Image"), System.Drawing.Image)
        Me.도움말_이미지20.Location = New System.Drawing.Point(414, 137)
        Me.도움말_이미지20.Name = "도움말_이미지20"
        Me.도움말_이미지20.Size = New System.Drawing.Size(56, 39)
        Me.도움말_이미지20.TabIndex = 26
        Me.도움말_이미지20.TabStop = False
        Me.도움말_이미지20.Visible = False
        '
        '도움말_이미지19
        '
        Me.도움말_이미지19.Image = CType(resources.GetObject("도움말_이미지19.Image"), System.Drawing.Image)
        Me.도움말_이미지19.Location = New System.Drawing.Point(345, 137)
        Me.도움말_이미지19.Name = "도움말_이미지19"
        Me.도움말_이미지19.Size = New System.Drawing.Size(56, 39)
        Me.도움말_이미지19.TabIndex = 25
        Me.도움말_이미지19.TabStop = False
        Me.도움말_이미지19.Visible = False
        '
        '도움말_이미지18
        '
        Me.도움말_이미지18.Image = CType(resources.GetObject("도움말_이미지18.Image"), System.Drawing.Image)
        Me.도움말_이미지18.Location = New System.Drawing.Point(279, 137)
        Me.도움말_이미지18.Name = "도움말_이미지18"
        Me.도움말_이미지18.Size = New System.Drawing.Size(56, 39)
        Me.도움말_이미지18.TabIndex = 24
        Me.도움말_이미지18.TabStop = False
        Me.도움말_이미지18.Visible = False
        '
        '도움말_이미지17
        '
        Me.도움말_이미지17.Image = CType(resources.GetObject("도움말_이미지17.Image"), System.Drawing.Image)
        Me.도움말_이미지17.Location = New System.Drawing.Point(213, 137)
        Me.도움말_이미지17.Name = "도움말_이미지17"
        Me.도움말_이미지17.Size = New System.Drawing.Size(56, 39)
        Me.도움말_이미지17.TabIndex = 23
        Me.도움말_이미지17.TabStop = False
        Me.도움말_이미지17.Visible = False
        '
        '도움말_이미지16
        '
        Me.도움말_이미지16.Image = CType(resources.GetObject("도움말_이미지16.Image"), System.Drawing.Image)
        Me.도움말_이미지16.Location = New System.Drawing.Point(150, 137)
        Me.도움말_이미지16.Name = "도움말_이미지16"
        Me.도움말_이미지16.Size = New System.Drawing.Size(56, 39)
        Me.도움말_이미지16.TabIndex = 22
        Me.도움말_이미지16.TabStop = False
        Me.도움말_이미지16.Visible = False
        '
        '도움말_이미지15
        '
        Me.도움말_이미지15.Image = CType(resources.GetObject("도움말_이미지15.Image"), System.Drawing.Image)
        Me.도움말_이미지15.Location = New System.Drawing.Point(81, 137)
        Me.도움말_이미지15.Name = "도움말_이미지15"
        Me.도움말_이미지15.Size = New System.Drawing.Size(56, 39)
        Me.도움말_이미지15.TabIndex = 21
        Me.도움말_이미지15.TabStop = False
        Me.도움말_이미지15.Visible = False
        '
        '도움말_이미지14
        '
        Me.도움말_이미지14.Image = CType(resources.GetObject("도움말_이미지14.Image"), System.Drawing.Image)
        Me.도움말_이미지14.Location = New System.Drawing.Point(15, 137)
        Me.도움말_이미지14.Name = "도움말_이미지14"
        Me.도움말_이미지14.Size = New System.Drawing.Size(56, 39)
        Me.도움말_이미지14.TabIndex = 20
        Me.도움말_이미지14.TabStop = False
        Me.도움말_이미지14.Visible = False
        '
        '도움말_이미지13
        '
        Me.도움말_이미지13.Image = CType(resources.GetObject("도움말_이미지13.Image"), System.Drawing.Image)
        Me.도움말_이미지13.Location = New System.Drawing.Point(414, 78)
        Me.도움말_이미지13.Name = "도움말_이미지13"
        Me.도움말_이미지13.Size = New System.Drawing.Size(56, 39)
        Me.도움말_이미지13.TabIndex = 19
        Me.도움말_이미지13.TabStop = False
        Me.도움말_이미지13.Visible = False
        '
        '도움말_이미지12
        '
        Me.도움말_이미지12.Image = CType(resources.GetObject("도움말_이미지12.Image"), System.Drawing.Image)
        Me.도움말_이미지12.Location = New System.Drawing.Point(345, 78)
        Me.도움말_이미지12.Name = "도움말_이미지12"
        Me.도움말_이미지12.Size = New System.Drawing.Size(56, 39)
        Me.도움말_이미지12.TabIndex = 18
        Me.도움말_이미지12.TabStop = False
        Me.도움말_이미지12.Visible = False
        '
        '도움말_이미지11
        '
        Me.도움말_이미지11.Image = CType(resources.GetObject("도움말_이미지11.Image"), System.Drawing.Image)
        Me.도움말_이미지11.Location = New System.Drawing.Point(279, 78)
        Me.도움말_이미지11.Name = "도움말_이미지11"
        Me.도움말_이미지11.Size = New System.Drawing.Size(56, 39)
        Me.도움말_이미지11.TabIndex = 17
        Me.도움말_이미지11.TabStop = False
        Me.도움말_이미지11.Visible = False
        '
        '도움말_이미지35
        '
        Me.도움말_이미지35.Image = CType(resources.GetObject("도움말_이미지35.Image"), System.Drawing.Image)
        Me.도움말_이미지35.Location = New System.Drawing.Point(410, 203)
        Me.도움말_이미지35.Name = "도움말_이미지35"
        Me.도움말_이미지35.Size = New System.Drawing.Size(49, 35)
        Me.도움말_이미지35.TabIndex = 16
        Me.도움말_이미지35.TabStop = False
        Me.도움말_이미지35.Visible = False
        '
        '도움말_이미지34
        '
        Me.도움말_이미지34.Image = CType(resources.GetObject("도움말_이미지34.Image"), System.Drawing.Image)
        Me.도움말_이미지34.Location = New System.Drawing.Point(356, 203)
        Me.도움말_이미지34.Name = "도움말_이미지34"
        Me.도움말_이미지34.Size = New System.Drawing.Size(49, 35)
        Me.도움말_이미지34.TabIndex = 15
        Me.도움말_이미지34.TabStop = False
        Me.도움말_이미지34.Visible = False
        '
        '도움말_이미지33
        '
        Me.도움말_이미지33.Image = CType(resources.GetObject("도움말_이미지33.Image"), System.Drawing.Image)
        Me.도움말_이미지33.Location = New System.Drawing.Point(302, 203)
        Me.도움말_이미지33.Name = "도움말_이미지33"
        Me.도움말_이미지33.Size = New System.Drawing.Size(49, 35)
        Me.도움말_이미지33.TabIndex = 14
        Me.도움말_이미지33.TabStop = False
        Me.도움말_이미지33.Visible = False
        '
        '도움말_이미지10
        '
        Me.도움말_이미지10.Image = CType(resources.GetObject("도움말_이미지10.Image"), System.Drawing.Image)
        Me.도움말_이미지10.Location = New System.Drawing.Point(213, 78)
        Me.도움말_이미지10.Name = "도움말_이미지10"
        Me.도움말_이미지10.Size = New System.Drawing.Size(56, 39)
        Me.도움말_이미지10.TabIndex = 13
        Me.도움말_이미지10.TabStop = False
        Me.도움말_이미지10.Visible = False
        '
        '도움말_이미지32
        '
        Me.도움말_이미지32.Image = CType(resources.GetObject("도움말_이미지32.Image"), System.Drawing.Image)
        Me.도움말_이미지32.Location = New System.Drawing.Point(251, 203)
        Me.도움말_이미지32.Name = "도움말_이미지32"
        Me.도움말_이미지32.Size = New System.Drawing.Size(49, 35)
        Me.도움말_이미지32.TabIndex = 12
        Me.도움말_이미지32.TabStop = False
        Me.도움말_이미지32.Visible = False
        '
        '도움말_이미지31
        '
        Me.도움말_이미지31.Image = CType(resources.GetObject("도움말_이미지31.Image"), System.Drawing.Image)
        Me.도움말_이미지31.Location = New System.Drawing.Point(199, 203)
        Me.도움말_이미지31.Name = "도움말_이미지31"
        Me.도움말_이미지31.Size = New System.Drawing.Size(49, 35)
        Me.도움말_이미지31.TabIndex = 11
        Me.도움말_이미지31.TabStop = False
        Me.도움말_이미지31.Visible = False
        '
        '도움말_이미지09
        '
        Me.도움말_이미지09.Image = CType(resources.GetObject("도움말_이미지09.Image"), System.Drawing.Image)
        Me.도움말_이미지09.Location = New System.Drawing.Point(147, 78)
        Me.도움말_이미지09.Name = "도움말_이미지09"
        Me.도움말_이미지09.Size = New System.Drawing.Size(56, 39)
        Me.도움말_이미지09.TabIndex = 10
        Me.도움말_이미지09.TabStop = False
        Me.도움말_이미지09.Visible = False
        '
        '도움말_이미지08
        '
        Me.도움말_이미지08.Image = CType(resources.GetObject("도움말_이미지08.Image"), System.Drawing.Image)
        Me.도움말_이미지08.Location = New System.Drawing.Point(81, 78)
        Me.도움말_이미지08.Name = "도움말_이미지08"
        Me.도움말_이미지08.Size = New System.Drawing.Size(56, 39)
        Me.도움말_이미지08.TabIndex = 9
        Me.도움말_이미지08.TabStop = False
        Me.도움말_이미지08.Visible = False
        '
        '도움말_이미지07
        '
        Me.도움말_이미지07.Image = CType(resources.GetObject("도움말_이미지07.Image"), System.Drawing.Image)
        Me.도움말_이미지07.Location = New System.Drawing.Point(15, 78)
        Me.도움말_이미지07.Name = "도움말_이미지07"
        Me.도움말_이미지07.Size = New System.Drawing.Size(56, 39)
        Me.도움말_이미지07.TabIndex = 8
        Me.도움말_이미지07.TabStop = False
        Me.도움말_이미지07.Visible = False
        '
        '도움말_이미지06
        '
        Me.도움말_이미지06.Image = CType(resources.GetObject("도움말_이미지06.Image"), System.Drawing.Image)
        Me.도움말_이미지06.Location = New System.Drawing.Point(414, 19)
        Me.도움말_이미지06.Name = "도움말_이미지06"
        Me.도움말_이미지06.Size = New System.Drawing.Size(56, 39)
        Me.도움말_이미지06.TabIndex = 7
        Me.도움말_이미지06.TabStop = False
        Me.도움말_이미지06.Visible = False
        '
        '도움말_이미지05
        '
        Me.도움말_이미지05.Image = CType(resources.GetObject("도움말_이미지05.Image"), System.Drawing.Image)
        Me.도움말_이미지05.Location = New System.Drawing.Point(345, 19)
        Me.도움말_이미지05.Name = "도움말_이미지05"
        Me.도움말_이미지05.Size = New System.Drawing.Size(56, 39)
        Me.도움말_이미지05.TabIndex = 6
        Me.도움말_이미지05.TabStop = False
        Me.도움말_이미지05.Visible = False
        '
        '도움말_이미지04
        '
        Me.도움말_이미지04.Image = CType(resources.GetObject("도움말_이미지04.Image"), System.Drawing.Image)
        Me.도움말_이미지04.Location = New System.Drawing.Point(279, 19)
        Me.도움말_이미지04.Name = "도움말_이미지04"
        Me.도움말_이미지04.Size = New System.Drawing.Size(56, 39)
        Me.도움말_이미지04.TabIndex = 5
        Me.도움말_이미지04.TabStop = False
        Me.도움말_이미지04.Visible = False
        '
        '도움말_이미지03
        '
        Me.도움말_이미지03.Image = CType(resources.GetObject("도움말_이미지03.Image"), System.Drawing.Image)
        Me.도움말_이미지03.Location = New System.Drawing.Point(213, 19)
        Me.도움말_이미지03.Name = "도움말_이미지03"
        Me.도움말_이미지03.Size = New System.Drawing.Size(56, 39)
        Me.도움말_이미지03.TabIndex = 4
        Me.도움말_이미지03.TabStop = False
        Me.도움말_이미지03.Visible = False
        '
        '도움말_이미지02
        '
        Me.도움말_이미지02.Image = CType(resources.GetObject("도움말_이미지02.Image"), System.Drawing.Image)
        Me.도움말_이미지02.Location = New System.Drawing.Point(147, 19)
        Me.도움말_이미지02.Name = "도움말_이미지02"
        Me.도움말_이미지02.Size = New System.Drawing.Size(56, 39)
        Me.도움말_이미지02.TabIndex = 3
        Me.도움말_이미지02.TabStop = False
        Me.도움말_이미지02.Visible = False
        '
        '도움말_이미지01
        '
        Me.도움말_이미지01.Image = CType(resources.GetObject("도움말_이미지01.Image"), System.Drawing.Image)
        Me.도움말_이미지01.Location = New System.Drawing.Point(81, 19)
        Me.도움말_이미지01.Name = "도움말_이미지01"
        Me.도움말_이미지01.Size = New System.Drawing.Size(56, 39)
        Me.도움말_이미지01.TabIndex = 2
        Me.도움말_이미지01.TabStop = False
        Me.도움말_이미지01.Visible = False
        '
        '도움말_이미지00
        '
        Me.도움말_이미지00.Image = CType(resources.GetObject("도움말_이미지00.Image"), System.Drawing.Image)
        Me.도움말_이미지00.Location = New System.Drawing.Point(15, 19)
        Me.도움말_이미지00.Name = "도움말_이미지00"
        Me.도움말_이미지00.Size = New System.Drawing.Size(56, 39)
        Me.도움말_이미지00.TabIndex = 1
        Me.도움말_이미지00.TabStop = False
        Me.도움말_이미지00.Visible = False
        '
        '도움말_픽처박스
        '
        Me.도움말_픽처박스.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.도움말_픽처박스.BackColor = System.Drawing.Color.White
        Me.도움말_픽처박스.Enabled = False
        Me.도움말_픽처박스.Location = New System.Drawing.Point(6, 6)
        Me.도움말_픽처박스.Name = "도움말_픽처박스"
        Me.도움말_픽처박스.Size = New System.Drawing.Size(468, 232)
        Me.도움말_픽처박스.TabIndex = 0
        Me.도움말_픽처박스.TabStop = False
        '
        '도움말_이미지
        '
        Me.도움말_이미지.ColorDepth = System.Windows.Forms.ColorDepth.Depth8Bit
        Me.도움말_이미지.ImageSize = New System.Drawing.Size(16, 16)
        Me.도움말_이미지.TransparentColor = System.Drawing.Color.Transparent
        '
        '도움말_비율맞추기_버튼
        '
        Me.도움말_비율맞추기_버튼.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.도움말_비율맞추기_버튼.BackColor = System.Drawing.Color.LightSlateGray
        Me.도움말_비율맞추기_버튼.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.도움말_비율맞추기_버튼.ForeColor = System.Drawing.Color.LightSlateGray
        Me.도움말_비율맞추기_버튼.Image = CType(resources.GetObject("도움말_비율맞추기_버튼.Image"), System.Drawing.Image)
        Me.도움말_비율맞추기_버튼.Location = New System.Drawing.Point(460, 3)
        Me.도움말_비율맞추기_버튼.Name = "도움말_비율맞추기_버튼"
        Me.도움말_비율맞추기_버튼.Size = New System.Drawing.Size(14, 14)
        Me.도움말_비율맞추기_버튼.TabIndex = 73
        Me.도움말_비율맞추기_버튼.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '도움말_이미지25
        '
        Me.도움말_이미지25.Image = CType(resources.GetObject("도움말_이미지25.Image"), System.Drawing.Image)
        Me.도움말_이미지25.Location = New System.Drawing.Point(275, 182)
        Me.도움말_이미지25.Name = "도움말_이미지25"
        Me.도움말_이미지25.Size = New System.Drawing.Size(56, 39)
        Me.도움말_이미지25.TabIndex = 31
        Me.도움말_이미지25.TabStop = False
        Me.도움말_이미지25.Visible = False
        '
        '스크립_도움말_폼
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(90, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(500, 282)
        Me.Controls.Add(Me.도움말_비율맞추기_버튼)
        Me.Controls.Add(Me.게임설정_패널)
        Me.Controls.Add(Me.도움말_배경색_바탕)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.도움말_창닫기_버튼)
        Me.Controls.Add(Me.도움말_타이틀바)
        Me.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.ForeColor = System.Drawing.SystemColors.ControlText
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MinimumSize = New System.Drawing.Size(200, 100)
        Me.Name = "스크립_도움말_폼"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.Text = "스크립_도움말_폼"
        CType(Me.도움말_타이틀바, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.도움말_배경색_바탕, System.ComponentModel.ISupportInitialize).EndInit()
        Me.게임설정_패널.ResumeLayout(False)
        CType(Me.도움말_이미지24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.도움말_이미지23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.도움말_이미지22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.도움말_이미지21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.도움말_이미지20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.도움말_이미지19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.도움말_이미지18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.도움말_이미지17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.도움말_이미지16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.도움말_이미지15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.도움말_이미지14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.도움말_이미지13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.도움말_이미지12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.도움말_이미지11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.도움말_이미지35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.도움말_이미지34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.도움말_이미지33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.도움말_이미지10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.도움말_이미지32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.도움말_이미지31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.도움말_이미지09, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.도움말_이미지08, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.도움말_이미지07, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.도움말_이미지06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.도움말_이미지05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.도움말_이미지04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.도움말_이미지03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.도움말_이미지02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.도움말_이미지01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.도움말_이미지00, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.도움말_픽처박스, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.도움말_이미지25, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents 도움말_창닫기_버튼 As System.Windows.Forms.Label
    Friend WithEvents 도움말_타이틀바 As System.Windows.Forms.PictureBox
    Friend WithEvents 도움말_배경색_바탕 As System.Windows.Forms.PictureBox
    Friend WithEvents 게임설정_패널 As System.Windows.Forms.Panel
    Friend WithEvents 도움말_픽처박스 As System.Windows.Forms.PictureBox
    Friend WithEvents 도움말_이미지 As System.Windows.Forms.ImageList
    Friend WithEvents 도움말_이미지00 As System.Windows.Forms.PictureBox
    Friend WithEvents 도움말_이미지09 As System.Windows.Forms.PictureBox
    Friend WithEvents 도움말_이미지08 As System.Windows.Forms.PictureBox
    Friend WithEvents 도움말_이미지07 As System.Windows.Forms.PictureBox
    Friend WithEvents 도움말_이미지06 As System.Windows.Forms.PictureBox
    Friend WithEvents 도움말_이미지05 As System.Windows.Forms.PictureBox
    Friend WithEvents 도움말_이미지04 As System.Windows.Forms.PictureBox
    Friend WithEvents 도움말_이미지03 As System.Windows.Forms.PictureBox
    Friend WithEvents 도움말_이미지02 As System.Windows.Forms.PictureBox
    Friend WithEvents 도움말_이미지01 As System.Windows.Forms.PictureBox
    Friend WithEvents 도움말_비율맞추기_버튼 As System.Windows.Forms.Label
    Friend WithEvents 도움말_이미지32 As System.Windows.Forms.PictureBox
    Friend WithEvents 도움말_이미지31 As System.Windows.Forms.PictureBox
    Friend WithEvents 도움말_이미지10 As System.Windows.Forms.PictureBox
    Friend WithEvents 도움말_이미지33 As System.Windows.Forms.PictureBox
    Friend WithEvents 도움말_이미지34 As System.Windows.Forms.PictureBox
    Friend WithEvents 도움말_이미지35 As System.Windows.Forms.PictureBox
    Friend WithEvents 도움말_이미지11 As System.Windows.Forms.PictureBox
    Friend WithEvents 도움말_이미지13 As System.Windows.Forms.PictureBox
    Friend WithEvents 도움말_이미지12 As System.Windows.Forms.PictureBox
    Friend WithEvents 도움말_이미지16 As System.Windows.Forms.PictureBox
    Friend WithEvents 도움말_이미지15 As System.Windows.Forms.PictureBox
    Friend WithEvents 도움말_이미지14 As System.Windows.Forms.PictureBox
    Friend WithEvents 도움말_이미지17 As System.Windows.Forms.PictureBox
    Friend WithEvents 도움말_이미지18 As System.Windows.Forms.PictureBox
    Friend WithEvents 도움말_이미지19 As System.Windows.Forms.PictureBox
    Friend WithEvents 도움말_이미지21 As System.Windows.Forms.PictureBox
    Friend WithEvents 도움말_이미지20 As System.Windows.Forms.PictureBox
    Friend WithEvents 도움말_이미지22 As System.Windows.Forms.PictureBox
    Friend WithEvents 도움말_이미지23 As System.Windows.Forms.PictureBox
    Friend WithEvents 도움말_이미지24 As System.Windows.Forms.PictureBox
    Friend WithEvents 도움말_이미지25 As PictureBox
End Class
