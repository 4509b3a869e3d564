<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 스크립_프리뷰_폼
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(스크립_프리뷰_폼))
        Me.미리보기_비율맞추기_버튼 = New System.Windows.Forms.Label()
        Me.이미지삼대사보기_버튼 = New System.Windows.Forms.Label()
        Me.이미지스샷_버튼 = New System.Windows.Forms.Label()
        Me.이미지일대일보기_버튼 = New System.Windows.Forms.Label()
        Me.이미지회전_버튼 = New System.Windows.Forms.Label()
        Me.미리보기_창 = New System.Windows.Forms.PictureBox()
        Me.미리보기용_백그라운드 = New System.ComponentModel.BackgroundWorker()
        Me.툴팁 = New System.Windows.Forms.ToolTip(Me.components)
        Me.미리보기_창닫기_버튼 = New System.Windows.Forms.Label()
        Me.미리보기_도움말_버튼 = New System.Windows.Forms.PictureBox()
        Me.이미지_외부이미지가져오기_버튼 = New System.Windows.Forms.Label()
        Me.이미지_외부이미지닫기_버튼 = New System.Windows.Forms.Label()
        Me.미리보기_마우스클릭_버튼 = New System.Windows.Forms.PictureBox()
        Me.이미지고정스샷_버튼 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.PictureBox13 = New System.Windows.Forms.PictureBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.PictureBox14 = New System.Windows.Forms.PictureBox()
        Me.PictureBox15 = New System.Windows.Forms.PictureBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.PictureBox16 = New System.Windows.Forms.PictureBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.PictureBox17 = New System.Windows.Forms.PictureBox()
        Me.PictureBox18 = New System.Windows.Forms.PictureBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.ComboBox3 = New System.Windows.Forms.ComboBox()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.ComboBox4 = New System.Windows.Forms.ComboBox()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.PictureBox25 = New System.Windows.Forms.PictureBox()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.ComboBox5 = New System.Windows.Forms.ComboBox()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.미리보기_기준_옵션 = New sysanex.기준좌표_컨트롤()
        Me.포커스 = New System.Windows.Forms.Button()
        Me.미리보기_타이틀바 = New System.Windows.Forms.PictureBox()
        Me.미리보기_배경색_바탕 = New System.Windows.Forms.PictureBox()
        Me.미리보기_패널 = New System.Windows.Forms.Panel()
        Me.프리뷰_속성_패널 = New System.Windows.Forms.Panel()
        Me.미리보기_배경패널 = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.PictureBox19 = New System.Windows.Forms.PictureBox()
        Me.PictureBox20 = New System.Windows.Forms.PictureBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.PictureBox21 = New System.Windows.Forms.PictureBox()
        Me.PictureBox22 = New System.Windows.Forms.PictureBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.PictureBox23 = New System.Windows.Forms.PictureBox()
        Me.PictureBox24 = New System.Windows.Forms.PictureBox()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        CType(Me.미리보기_창, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.미리보기_도움말_버튼, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.미리보기_마우스클릭_버튼, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.미리보기_타이틀바, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.미리보기_배경색_바탕, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.미리보기_패널.SuspendLayout()
        Me.미리보기_배경패널.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        CType(Me.PictureBox19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        '미리보기_비율맞추기_버튼
        '
        Me.미리보기_비율맞추기_버튼.BackColor = System.Drawing.Color.LightSlateGray
        Me.미리보기_비율맞추기_버튼.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.미리보기_비율맞추기_버튼.ForeColor = System.Drawing.Color.LightSlateGray
        Me.미리보기_비율맞추기_버튼.Image = CType(resources.GetObject("미리보기_비율맞추기_버튼.Image"), System.Drawing.Image)
        Me.미리보기_비율맞추기_버튼.Location = New System.Drawing.Point(168, 3)
        Me.미리보기_비율맞추기_버튼.Name = "미리보기_비율맞추기_버튼"
        Me.미리보기_비율맞추기_버튼.Size = New System.Drawing.Size(14, 14)
        Me.미리보기_비율맞추기_버튼.TabIndex = 21
        Me.미리보기_비율맞추기_버튼.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.툴팁.SetToolTip(Me.미리보기_비율맞추기_버튼, "미리보기 화면비율에 맞추기")
        '
        '이미지삼대사보기_버튼
        '
        Me.이미지삼대사보기_버튼.BackColor = System.Drawing.Color.LightSteelBlue
        Me.이미지삼대사보기_버튼.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.이미지삼대사보기_버튼.ForeColor = System.Drawing.Color.White
        Me.이미지삼대사보기_버튼.Image = CType(resources.GetObject("이미지삼대사보기_버튼.Image"), System.Drawing.Image)
        Me.이미지삼대사보기_버튼.Location = New System.Drawing.Point(143, 6)
        Me.이미지삼대사보기_버튼.Name = "이미지삼대사보기_버튼"
        Me.이미지삼대사보기_버튼.Size = New System.Drawing.Size(22, 22)
        Me.이미지삼대사보기_버튼.TabIndex = 24
        Me.이미지삼대사보기_버튼.Tag = "180"
        Me.이미지삼대사보기_버튼.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.툴팁.SetToolTip(Me.이미지삼대사보기_버튼, "축소 크기")
        '
        '이미지스샷_버튼
        '
        Me.이미지스샷_버튼.BackColor = System.Drawing.Color.LightSteelBlue
        Me.이미지스샷_버튼.Font = New System.Drawing.Font("돋움", 9.75!)
        Me.이미지스샷_버튼.ForeColor = System.Drawing.Color.SteelBlue
        Me.이미지스샷_버튼.Location = New System.Drawing.Point(10, 6)
        Me.이미지스샷_버튼.Name = "이미지스샷_버튼"
        Me.이미지스샷_버튼.Size = New System.Drawing.Size(41, 22)
        Me.이미지스샷_버튼.TabIndex = 23
        Me.이미지스샷_버튼.Tag = "180"
        Me.이미지스샷_버튼.Text = "스샷"
        Me.이미지스샷_버튼.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.툴팁.SetToolTip(Me.이미지스샷_버튼, "미리보기(실시간)")
        '
        '이미지일대일보기_버튼
        '
        Me.이미지일대일보기_버튼.BackColor = System.Drawing.Color.LightSteelBlue
        Me.이미지일대일보기_버튼.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.이미지일대일보기_버튼.ForeColor = System.Drawing.Color.White
        Me.이미지일대일보기_버튼.Image = CType(resources.GetObject("이미지일대일보기_버튼.Image"), System.Drawing.Image)
        Me.이미지일대일보기_버튼.Location = New System.Drawing.Point(118, 6)
        Me.이미지일대일보기_버튼.Name = "이미지일대일보기_버튼"
        Me.이미지일대일보기_버튼.Size = New System.Drawing.Size(22, 22)
        Me.이미지일대일보기_버튼.TabIndex = 22
        Me.이미지일대일보기_버튼.Tag = "180"
        Me.이미지일대일보기_버튼.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.툴팁.SetToolTip(Me.이미지일대일보기_버튼, "1:1 크기")
        '
        '이미지회전_버튼
        '
        Me.이미지회전_버튼.BackColor = System.Drawing.Color.LightSteelBlue
        Me.이미지회전_버튼.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.이미지회전_버튼.ForeColor = System.Drawing.Color.White
        Me.이미지회전_버튼.Image = CType(resources.GetObject("이미지회전_버튼.Image"), System.Drawing.Image)
        Me.이미지회전_버튼.Location = New System.Drawing.Point(82, 11)
        Me.이미지회전_버튼.Name = "이미지회전_버튼"
        Me.이미지회전_버튼.Size = New System.Drawing.Size(17, 17)
        Me.이미지회전_버튼.TabIndex = 14
        Me.이미지회전_버튼.Tag = "180"
        Me.이미지회전_버튼.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.툴팁.SetToolTip(Me.이미지회전_버튼, "회전")
        '
        '미리보기_창
        '
        Me.미리보기_창.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.미리보기_창.BackColor = System.Drawing.Color.Black
        Me.미리보기_창.BackgroundImage = CType(resources.GetObject("미리보기_창.BackgroundImage"), System.Drawing.Image)
        Me.미리보기_창.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.미리보기_창.Cursor = System.Windows.Forms.Cursors.Default
        Me.미리보기_창.Location = New System.Drawing.Point(28, 26)
        Me.미리보기_창.Margin = New System.Windows.Forms.Padding(0)
        Me.미리보기_창.Name = "미리보기_창"
        Me.미리보기_창.Size = New System.Drawing.Size(498, 251)
        Me.미리보기_창.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.미리보기_창.TabIndex = 13
        Me.미리보기_창.TabStop = False
        '
        '미리보기용_백그라운드
        '
        '
        '미리보기_창닫기_버튼
        '
        Me.미리보기_창닫기_버튼.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.미리보기_창닫기_버튼.BackColor = System.Drawing.Color.LightSlateGray
        Me.미리보기_창닫기_버튼.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.미리보기_창닫기_버튼.ForeColor = System.Drawing.Color.LightSlateGray
        Me.미리보기_창닫기_버튼.Image = CType(resources.GetObject("미리보기_창닫기_버튼.Image"), System.Drawing.Image)
        Me.미리보기_창닫기_버튼.Location = New System.Drawing.Point(595, 2)
        Me.미리보기_창닫기_버튼.Name = "미리보기_창닫기_버튼"
        Me.미리보기_창닫기_버튼.Size = New System.Drawing.Size(22, 28)
        Me.미리보기_창닫기_버튼.TabIndex = 46
        Me.미리보기_창닫기_버튼.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.툴팁.SetToolTip(Me.미리보기_창닫기_버튼, "미리보기 창 종료")
        '
        '미리보기_도움말_버튼
        '
        Me.미리보기_도움말_버튼.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.미리보기_도움말_버튼.BackColor = System.Drawing.Color.LightSlateGray
        Me.미리보기_도움말_버튼.Image = CType(resources.GetObject("미리보기_도움말_버튼.Image"), System.Drawing.Image)
        Me.미리보기_도움말_버튼.Location = New System.Drawing.Point(580, 2)
        Me.미리보기_도움말_버튼.Name = "미리보기_도움말_버튼"
        Me.미리보기_도움말_버튼.Size = New System.Drawing.Size(15, 28)
        Me.미리보기_도움말_버튼.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.미리보기_도움말_버튼.TabIndex = 97
        Me.미리보기_도움말_버튼.TabStop = False
        Me.미리보기_도움말_버튼.Tag = ""
        Me.툴팁.SetToolTip(Me.미리보기_도움말_버튼, "도움말")
        '
        '이미지_외부이미지가져오기_버튼
        '
        Me.이미지_외부이미지가져오기_버튼.BackColor = System.Drawing.Color.LightSteelBlue
        Me.이미지_외부이미지가져오기_버튼.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.이미지_외부이미지가져오기_버튼.ForeColor = System.Drawing.Color.White
        Me.이미지_외부이미지가져오기_버튼.Image = CType(resources.GetObject("이미지_외부이미지가져오기_버튼.Image"), System.Drawing.Image)
        Me.이미지_외부이미지가져오기_버튼.Location = New System.Drawing.Point(199, 6)
        Me.이미지_외부이미지가져오기_버튼.Name = "이미지_외부이미지가져오기_버튼"
        Me.이미지_외부이미지가져오기_버튼.Size = New System.Drawing.Size(22, 22)
        Me.이미지_외부이미지가져오기_버튼.TabIndex = 98
        Me.이미지_외부이미지가져오기_버튼.Tag = "0"
        Me.이미지_외부이미지가져오기_버튼.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.툴팁.SetToolTip(Me.이미지_외부이미지가져오기_버튼, "외부이미지 가져오기")
        '
        '이미지_외부이미지닫기_버튼
        '
        Me.이미지_외부이미지닫기_버튼.BackColor = System.Drawing.Color.LightSlateGray
        Me.이미지_외부이미지닫기_버튼.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.이미지_외부이미지닫기_버튼.ForeColor = System.Drawing.Color.LightSlateGray
        Me.이미지_외부이미지닫기_버튼.Image = CType(resources.GetObject("이미지_외부이미지닫기_버튼.Image"), System.Drawing.Image)
        Me.이미지_외부이미지닫기_버튼.Location = New System.Drawing.Point(222, 2)
        Me.이미지_외부이미지닫기_버튼.Name = "이미지_외부이미지닫기_버튼"
        Me.이미지_외부이미지닫기_버튼.Size = New System.Drawing.Size(14, 14)
        Me.이미지_외부이미지닫기_버튼.TabIndex = 99
        Me.이미지_외부이미지닫기_버튼.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.툴팁.SetToolTip(Me.이미지_외부이미지닫기_버튼, "외부이미지 닫기")
        Me.이미지_외부이미지닫기_버튼.Visible = False
        '
        '미리보기_마우스클릭_버튼
        '
        Me.미리보기_마우스클릭_버튼.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.미리보기_마우스클릭_버튼.BackColor = System.Drawing.Color.LightSlateGray
        Me.미리보기_마우스클릭_버튼.Image = CType(resources.GetObject("미리보기_마우스클릭_버튼.Image"), System.Drawing.Image)
        Me.미리보기_마우스클릭_버튼.Location = New System.Drawing.Point(558, 2)
        Me.미리보기_마우스클릭_버튼.Name = "미리보기_마우스클릭_버튼"
        Me.미리보기_마우스클릭_버튼.Size = New System.Drawing.Size(23, 28)
        Me.미리보기_마우스클릭_버튼.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.미리보기_마우스클릭_버튼.TabIndex = 100
        Me.미리보기_마우스클릭_버튼.TabStop = False
        Me.미리보기_마우스클릭_버튼.Tag = ""
        Me.툴팁.SetToolTip(Me.미리보기_마우스클릭_버튼, "연결된 기기 클릭(더블클릭)")
        '
        '이미지고정스샷_버튼
        '
        Me.이미지고정스샷_버튼.BackColor = System.Drawing.Color.LightSteelBlue
        Me.이미지고정스샷_버튼.Font = New System.Drawing.Font("돋움", 9.75!)
        Me.이미지고정스샷_버튼.ForeColor = System.Drawing.Color.SteelBlue
        Me.이미지고정스샷_버튼.Location = New System.Drawing.Point(53, 6)
        Me.이미지고정스샷_버튼.Name = "이미지고정스샷_버튼"
        Me.이미지고정스샷_버튼.Size = New System.Drawing.Size(25, 22)
        Me.이미지고정스샷_버튼.TabIndex = 101
        Me.이미지고정스샷_버튼.Tag = "180"
        Me.이미지고정스샷_버튼.Text = "★"
        Me.이미지고정스샷_버튼.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.툴팁.SetToolTip(Me.이미지고정스샷_버튼, "미리보기(고정샷)")
        '
        'Label1
        '
        Me.Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.BackColor = System.Drawing.Color.LightSlateGray
        Me.Label1.Font = New System.Drawing.Font("돋움", 9.75!)
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(541, 2)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(17, 28)
        Me.Label1.TabIndex = 24
        Me.Label1.Tag = "180"
        Me.Label1.Text = "↓"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.툴팁.SetToolTip(Me.Label1, "속성보기")
        Me.Label1.Visible = False
        '
        'PictureBox13
        '
        Me.PictureBox13.BackColor = System.Drawing.Color.LightSlateGray
        Me.PictureBox13.Image = CType(resources.GetObject("PictureBox13.Image"), System.Drawing.Image)
        Me.PictureBox13.Location = New System.Drawing.Point(340, 62)
        Me.PictureBox13.Name = "PictureBox13"
        Me.PictureBox13.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox13.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox13.TabIndex = 143
        Me.PictureBox13.TabStop = False
        Me.PictureBox13.Tag = ""
        Me.툴팁.SetToolTip(Me.PictureBox13, "미리보기창에서 좌표 가져오기")
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label15.Font = New System.Drawing.Font("돋움", 9.75!)
        Me.Label15.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label15.Location = New System.Drawing.Point(229, 59)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(106, 20)
        Me.Label15.TabIndex = 142
        Me.Label15.Tag = "180"
        Me.Label15.Text = "체크이미지 영역"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.툴팁.SetToolTip(Me.Label15, "미리보기(실시간)")
        '
        'PictureBox14
        '
        Me.PictureBox14.BackColor = System.Drawing.Color.LightSlateGray
        Me.PictureBox14.Image = CType(resources.GetObject("PictureBox14.Image"), System.Drawing.Image)
        Me.PictureBox14.Location = New System.Drawing.Point(340, 11)
        Me.PictureBox14.Name = "PictureBox14"
        Me.PictureBox14.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox14.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox14.TabIndex = 140
        Me.PictureBox14.TabStop = False
        Me.PictureBox14.Tag = ""
        Me.툴팁.SetToolTip(Me.PictureBox14, "미리보기창에서 좌표 가져오기")
        '
        'PictureBox15
        '
        Me.PictureBox15.BackColor = System.Drawing.Color.LightSlateGray
        Me.PictureBox15.Image = CType(resources.GetObject("PictureBox15.Image"), System.Drawing.Image)
        Me.PictureBox15.Location = New System.Drawing.Point(340, 37)
        Me.PictureBox15.Name = "PictureBox15"
        Me.PictureBox15.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox15.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox15.TabIndex = 139
        Me.PictureBox15.TabStop = False
        Me.PictureBox15.Tag = ""
        Me.툴팁.SetToolTip(Me.PictureBox15, "미리보기창에서 좌표 가져오기")
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label18.Font = New System.Drawing.Font("돋움", 9.75!)
        Me.Label18.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label18.Location = New System.Drawing.Point(229, 34)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(106, 20)
        Me.Label18.TabIndex = 138
        Me.Label18.Tag = "180"
        Me.Label18.Text = "중복창 닫기"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.툴팁.SetToolTip(Me.Label18, "미리보기(실시간)")
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label19.Font = New System.Drawing.Font("돋움", 9.75!)
        Me.Label19.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label19.Location = New System.Drawing.Point(229, 9)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(106, 20)
        Me.Label19.TabIndex = 137
        Me.Label19.Tag = "180"
        Me.Label19.Text = "중복창 이미지"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.툴팁.SetToolTip(Me.Label19, "미리보기(실시간)")
        '
        'PictureBox16
        '
        Me.PictureBox16.BackColor = System.Drawing.Color.LightSlateGray
        Me.PictureBox16.Image = CType(resources.GetObject("PictureBox16.Image"), System.Drawing.Image)
        Me.PictureBox16.Location = New System.Drawing.Point(554, 12)
        Me.PictureBox16.Name = "PictureBox16"
        Me.PictureBox16.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox16.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox16.TabIndex = 136
        Me.PictureBox16.TabStop = False
        Me.PictureBox16.Tag = ""
        Me.툴팁.SetToolTip(Me.PictureBox16, "미리보기창에서 좌표 가져오기")
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label20.Font = New System.Drawing.Font("돋움", 9.75!)
        Me.Label20.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label20.Location = New System.Drawing.Point(377, 10)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(48, 20)
        Me.Label20.TabIndex = 135
        Me.Label20.Tag = "180"
        Me.Label20.Text = "대화창"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.툴팁.SetToolTip(Me.Label20, "미리보기(실시간)")
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label21.Font = New System.Drawing.Font("돋움", 9.75!)
        Me.Label21.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label21.Location = New System.Drawing.Point(7, 58)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(35, 20)
        Me.Label21.TabIndex = 134
        Me.Label21.Tag = "180"
        Me.Label21.Text = "세컨"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.툴팁.SetToolTip(Me.Label21, "미리보기(실시간)")
        '
        'Label22
        '
        Me.Label22.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label22.Font = New System.Drawing.Font("돋움", 9.75!)
        Me.Label22.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label22.Location = New System.Drawing.Point(7, 34)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(35, 20)
        Me.Label22.TabIndex = 133
        Me.Label22.Tag = "180"
        Me.Label22.Text = "메인"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.툴팁.SetToolTip(Me.Label22, "미리보기(실시간)")
        '
        'PictureBox17
        '
        Me.PictureBox17.BackColor = System.Drawing.Color.LightSlateGray
        Me.PictureBox17.Image = CType(resources.GetObject("PictureBox17.Image"), System.Drawing.Image)
        Me.PictureBox17.Location = New System.Drawing.Point(193, 60)
        Me.PictureBox17.Name = "PictureBox17"
        Me.PictureBox17.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox17.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox17.TabIndex = 132
        Me.PictureBox17.TabStop = False
        Me.PictureBox17.Tag = ""
        Me.툴팁.SetToolTip(Me.PictureBox17, "미리보기창에서 좌표 가져오기")
        '
        'PictureBox18
        '
        Me.PictureBox18.BackColor = System.Drawing.Color.LightSlateGray
        Me.PictureBox18.Image = CType(resources.GetObject("PictureBox18.Image"), System.Drawing.Image)
        Me.PictureBox18.Location = New System.Drawing.Point(193, 35)
        Me.PictureBox18.Name = "PictureBox18"
        Me.PictureBox18.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox18.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox18.TabIndex = 131
        Me.PictureBox18.TabStop = False
        Me.PictureBox18.Tag = ""
        Me.툴팁.SetToolTip(Me.PictureBox18, "미리보기창에서 좌표 가져오기")
        '
        'Label23
        '
        Me.Label23.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label23.Font = New System.Drawing.Font("돋움", 9.75!)
        Me.Label23.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label23.Location = New System.Drawing.Point(7, 10)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(35, 20)
        Me.Label23.TabIndex = 128
        Me.Label23.Tag = "180"
        Me.Label23.Text = "멀티"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.툴팁.SetToolTip(Me.Label23, "미리보기(실시간)")
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.BackColor = System.Drawing.Color.Transparent
        Me.Label25.Enabled = False
        Me.Label25.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.White
        Me.Label25.Location = New System.Drawing.Point(281, 96)
        Me.Label25.Margin = New System.Windows.Forms.Padding(0)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(18, 13)
        Me.Label25.TabIndex = 117
        Me.Label25.Text = "%"
        Me.툴팁.SetToolTip(Me.Label25, "드래그 거리 조정(%).")
        '
        'TextBox1
        '
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox1.Enabled = False
        Me.TextBox1.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(252, 95)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(26, 15)
        Me.TextBox1.TabIndex = 110
        Me.TextBox1.Text = "100"
        Me.TextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.툴팁.SetToolTip(Me.TextBox1, "드래그 거리 조정(%).")
        '
        'TextBox2
        '
        Me.TextBox2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox2.Enabled = False
        Me.TextBox2.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.TextBox2.Location = New System.Drawing.Point(205, 95)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(26, 15)
        Me.TextBox2.TabIndex = 102
        Me.TextBox2.Text = "0"
        Me.TextBox2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.툴팁.SetToolTip(Me.TextBox2, "드래그횟수")
        '
        'ComboBox1
        '
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.Enabled = False
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20"})
        Me.ComboBox1.Location = New System.Drawing.Point(346, 92)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(48, 20)
        Me.ComboBox1.TabIndex = 101
        Me.툴팁.SetToolTip(Me.ComboBox1, "연속으로 선택할 수량")
        '
        'ComboBox2
        '
        Me.ComboBox2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox2.Enabled = False
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Items.AddRange(New Object() {"안함", "우측", "아래", "좌측", "위로"})
        Me.ComboBox2.Location = New System.Drawing.Point(152, 92)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(49, 20)
        Me.ComboBox2.TabIndex = 100
        Me.툴팁.SetToolTip(Me.ComboBox2, "드래그방향")
        '
        'ComboBox3
        '
        Me.ComboBox3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox3.Enabled = False
        Me.ComboBox3.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.ComboBox3.FormattingEnabled = True
        Me.ComboBox3.Items.AddRange(New Object() {"일반서브", "스킬서브"})
        Me.ComboBox3.Location = New System.Drawing.Point(431, 9)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Size = New System.Drawing.Size(120, 21)
        Me.ComboBox3.TabIndex = 109
        Me.ComboBox3.TabStop = False
        Me.툴팁.SetToolTip(Me.ComboBox3, "중복이미지 및 대화창 이미지 그룹")
        '
        'CheckBox1
        '
        Me.CheckBox1.Enabled = False
        Me.CheckBox1.ForeColor = System.Drawing.Color.White
        Me.CheckBox1.Location = New System.Drawing.Point(438, 96)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(18, 15)
        Me.CheckBox1.TabIndex = 110
        Me.CheckBox1.TabStop = False
        Me.툴팁.SetToolTip(Me.CheckBox1, "중복 이미지 선택여부(체크: 중복 선택 안함)")
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.BackColor = System.Drawing.Color.Transparent
        Me.Label27.Enabled = False
        Me.Label27.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label27.ForeColor = System.Drawing.Color.White
        Me.Label27.Location = New System.Drawing.Point(3, 96)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(33, 13)
        Me.Label27.TabIndex = 112
        Me.Label27.Text = "행열"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.툴팁.SetToolTip(Me.Label27, "행열")
        '
        'ComboBox4
        '
        Me.ComboBox4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox4.Enabled = False
        Me.ComboBox4.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.ComboBox4.FormattingEnabled = True
        Me.ComboBox4.Items.AddRange(New Object() {"일반서브", "스킬서브"})
        Me.ComboBox4.Location = New System.Drawing.Point(46, 57)
        Me.ComboBox4.Name = "ComboBox4"
        Me.ComboBox4.Size = New System.Drawing.Size(142, 21)
        Me.ComboBox4.TabIndex = 76
        Me.ComboBox4.TabStop = False
        Me.툴팁.SetToolTip(Me.ComboBox4, "세컨 이미지그룹")
        '
        'TextBox3
        '
        Me.TextBox3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox3.Enabled = False
        Me.TextBox3.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.TextBox3.Location = New System.Drawing.Point(66, 95)
        Me.TextBox3.MaxLength = 2
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(27, 15)
        Me.TextBox3.TabIndex = 78
        Me.TextBox3.Text = "1"
        Me.TextBox3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.툴팁.SetToolTip(Me.TextBox3, "세로갯수")
        '
        'TextBox4
        '
        Me.TextBox4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox4.Enabled = False
        Me.TextBox4.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.TextBox4.Location = New System.Drawing.Point(36, 95)
        Me.TextBox4.MaxLength = 2
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(27, 15)
        Me.TextBox4.TabIndex = 77
        Me.TextBox4.Text = "1"
        Me.TextBox4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.툴팁.SetToolTip(Me.TextBox4, "가로갯수")
        '
        'PictureBox25
        '
        Me.PictureBox25.BackColor = System.Drawing.Color.LightSlateGray
        Me.PictureBox25.Image = CType(resources.GetObject("PictureBox25.Image"), System.Drawing.Image)
        Me.PictureBox25.Location = New System.Drawing.Point(193, 11)
        Me.PictureBox25.Name = "PictureBox25"
        Me.PictureBox25.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox25.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox25.TabIndex = 76
        Me.PictureBox25.TabStop = False
        Me.PictureBox25.Tag = ""
        Me.툴팁.SetToolTip(Me.PictureBox25, "미리보기창에서 좌표 가져오기")
        '
        'TextBox5
        '
        Me.TextBox5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox5.Enabled = False
        Me.TextBox5.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.TextBox5.Location = New System.Drawing.Point(47, 12)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(33, 15)
        Me.TextBox5.TabIndex = 69
        Me.TextBox5.Text = "0"
        Me.TextBox5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.툴팁.SetToolTip(Me.TextBox5, "서치 영역(1칸)")
        '
        'TextBox6
        '
        Me.TextBox6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox6.Enabled = False
        Me.TextBox6.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.TextBox6.Location = New System.Drawing.Point(155, 12)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(33, 15)
        Me.TextBox6.TabIndex = 72
        Me.TextBox6.Text = "0"
        Me.TextBox6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.툴팁.SetToolTip(Me.TextBox6, "서치 영역(1칸)")
        '
        'ComboBox5
        '
        Me.ComboBox5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox5.Enabled = False
        Me.ComboBox5.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.ComboBox5.FormattingEnabled = True
        Me.ComboBox5.Items.AddRange(New Object() {"일반서브", "스킬서브"})
        Me.ComboBox5.Location = New System.Drawing.Point(46, 33)
        Me.ComboBox5.Name = "ComboBox5"
        Me.ComboBox5.Size = New System.Drawing.Size(142, 21)
        Me.ComboBox5.TabIndex = 74
        Me.ComboBox5.TabStop = False
        Me.툴팁.SetToolTip(Me.ComboBox5, "메인 이미지그룹")
        '
        'TextBox7
        '
        Me.TextBox7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox7.Enabled = False
        Me.TextBox7.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.TextBox7.Location = New System.Drawing.Point(82, 12)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(33, 15)
        Me.TextBox7.TabIndex = 71
        Me.TextBox7.Text = "0"
        Me.TextBox7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.툴팁.SetToolTip(Me.TextBox7, "서치 영역(1칸)")
        '
        'TextBox8
        '
        Me.TextBox8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox8.Enabled = False
        Me.TextBox8.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.TextBox8.Location = New System.Drawing.Point(120, 12)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(33, 15)
        Me.TextBox8.TabIndex = 70
        Me.TextBox8.Text = "0"
        Me.TextBox8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.툴팁.SetToolTip(Me.TextBox8, "서치 영역(1칸)")
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.BackColor = System.Drawing.Color.Transparent
        Me.Label28.Enabled = False
        Me.Label28.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label28.ForeColor = System.Drawing.Color.White
        Me.Label28.Location = New System.Drawing.Point(311, 96)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(33, 13)
        Me.Label28.TabIndex = 118
        Me.Label28.Text = "선택"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.툴팁.SetToolTip(Me.Label28, "클릭갯수")
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.BackColor = System.Drawing.Color.Transparent
        Me.Label29.Enabled = False
        Me.Label29.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label29.ForeColor = System.Drawing.Color.White
        Me.Label29.Location = New System.Drawing.Point(104, 96)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(46, 13)
        Me.Label29.TabIndex = 115
        Me.Label29.Text = "드래그"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.툴팁.SetToolTip(Me.Label29, "드래그")
        '
        '미리보기_기준_옵션
        '
        Me.미리보기_기준_옵션.BackColor = System.Drawing.Color.LightSlateGray
        Me.미리보기_기준_옵션.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.미리보기_기준_옵션.Location = New System.Drawing.Point(247, 5)
        Me.미리보기_기준_옵션.Name = "미리보기_기준_옵션"
        Me.미리보기_기준_옵션.Size = New System.Drawing.Size(22, 23)
        Me.미리보기_기준_옵션.TabIndex = 37
        Me.미리보기_기준_옵션.Tag = "1"
        Me.툴팁.SetToolTip(Me.미리보기_기준_옵션, "좌표 기준설정")
        Me.미리보기_기준_옵션.선택기준 = 1
        '
        '포커스
        '
        Me.포커스.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.포커스.Location = New System.Drawing.Point(624, 468)
        Me.포커스.Name = "포커스"
        Me.포커스.Size = New System.Drawing.Size(68, 24)
        Me.포커스.TabIndex = 15
        Me.포커스.Text = "Button1"
        Me.포커스.UseVisualStyleBackColor = True
        '
        '미리보기_타이틀바
        '
        Me.미리보기_타이틀바.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.미리보기_타이틀바.BackColor = System.Drawing.Color.LightSlateGray
        Me.미리보기_타이틀바.Enabled = False
        Me.미리보기_타이틀바.Location = New System.Drawing.Point(2, 2)
        Me.미리보기_타이틀바.Name = "미리보기_타이틀바"
        Me.미리보기_타이틀바.Size = New System.Drawing.Size(615, 29)
        Me.미리보기_타이틀바.TabIndex = 39
        Me.미리보기_타이틀바.TabStop = False
        '
        '미리보기_배경색_바탕
        '
        Me.미리보기_배경색_바탕.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.미리보기_배경색_바탕.BackColor = System.Drawing.Color.White
        Me.미리보기_배경색_바탕.Enabled = False
        Me.미리보기_배경색_바탕.Location = New System.Drawing.Point(2, 30)
        Me.미리보기_배경색_바탕.Name = "미리보기_배경색_바탕"
        Me.미리보기_배경색_바탕.Size = New System.Drawing.Size(615, 463)
        Me.미리보기_배경색_바탕.TabIndex = 40
        Me.미리보기_배경색_바탕.TabStop = False
        '
        '미리보기_패널
        '
        Me.미리보기_패널.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.미리보기_패널.Controls.Add(Me.프리뷰_속성_패널)
        Me.미리보기_패널.Controls.Add(Me.미리보기_배경패널)
        Me.미리보기_패널.Location = New System.Drawing.Point(9, 38)
        Me.미리보기_패널.Name = "미리보기_패널"
        Me.미리보기_패널.Size = New System.Drawing.Size(601, 448)
        Me.미리보기_패널.TabIndex = 45
        '
        '프리뷰_속성_패널
        '
        Me.프리뷰_속성_패널.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.프리뷰_속성_패널.Location = New System.Drawing.Point(0, 328)
        Me.프리뷰_속성_패널.Name = "프리뷰_속성_패널"
        Me.프리뷰_속성_패널.Size = New System.Drawing.Size(601, 120)
        Me.프리뷰_속성_패널.TabIndex = 14
        Me.프리뷰_속성_패널.Visible = False
        '
        '미리보기_배경패널
        '
        Me.미리보기_배경패널.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.미리보기_배경패널.Controls.Add(Me.Panel2)
        Me.미리보기_배경패널.Controls.Add(Me.미리보기_창)
        Me.미리보기_배경패널.Location = New System.Drawing.Point(0, 0)
        Me.미리보기_배경패널.Name = "미리보기_배경패널"
        Me.미리보기_배경패널.Size = New System.Drawing.Size(601, 322)
        Me.미리보기_배경패널.TabIndex = 46
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.Panel3)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel2.Location = New System.Drawing.Point(0, 322)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(601, 0)
        Me.Panel2.TabIndex = 14
        Me.Panel2.Visible = False
        '
        'Panel3
        '
        Me.Panel3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel3.BackColor = System.Drawing.Color.LightSlateGray
        Me.Panel3.Controls.Add(Me.PictureBox13)
        Me.Panel3.Controls.Add(Me.Label15)
        Me.Panel3.Controls.Add(Me.Label16)
        Me.Panel3.Controls.Add(Me.PictureBox14)
        Me.Panel3.Controls.Add(Me.PictureBox15)
        Me.Panel3.Controls.Add(Me.Label18)
        Me.Panel3.Controls.Add(Me.Label19)
        Me.Panel3.Controls.Add(Me.PictureBox16)
        Me.Panel3.Controls.Add(Me.Label20)
        Me.Panel3.Controls.Add(Me.Label21)
        Me.Panel3.Controls.Add(Me.Label22)
        Me.Panel3.Controls.Add(Me.PictureBox17)
        Me.Panel3.Controls.Add(Me.PictureBox18)
        Me.Panel3.Controls.Add(Me.Label23)
        Me.Panel3.Controls.Add(Me.PictureBox19)
        Me.Panel3.Controls.Add(Me.PictureBox20)
        Me.Panel3.Controls.Add(Me.Label24)
        Me.Panel3.Controls.Add(Me.Label25)
        Me.Panel3.Controls.Add(Me.PictureBox21)
        Me.Panel3.Controls.Add(Me.TextBox1)
        Me.Panel3.Controls.Add(Me.TextBox2)
        Me.Panel3.Controls.Add(Me.ComboBox1)
        Me.Panel3.Controls.Add(Me.PictureBox22)
        Me.Panel3.Controls.Add(Me.Label26)
        Me.Panel3.Controls.Add(Me.ComboBox2)
        Me.Panel3.Controls.Add(Me.PictureBox23)
        Me.Panel3.Controls.Add(Me.ComboBox3)
        Me.Panel3.Controls.Add(Me.CheckBox1)
        Me.Panel3.Controls.Add(Me.Label27)
        Me.Panel3.Controls.Add(Me.ComboBox4)
        Me.Panel3.Controls.Add(Me.PictureBox24)
        Me.Panel3.Controls.Add(Me.TextBox3)
        Me.Panel3.Controls.Add(Me.TextBox4)
        Me.Panel3.Controls.Add(Me.PictureBox25)
        Me.Panel3.Controls.Add(Me.TextBox5)
        Me.Panel3.Controls.Add(Me.TextBox6)
        Me.Panel3.Controls.Add(Me.ComboBox5)
        Me.Panel3.Controls.Add(Me.TextBox7)
        Me.Panel3.Controls.Add(Me.TextBox8)
        Me.Panel3.Controls.Add(Me.Label28)
        Me.Panel3.Controls.Add(Me.Label29)
        Me.Panel3.Location = New System.Drawing.Point(2, 3)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(597, 115)
        Me.Panel3.TabIndex = 74
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Enabled = False
        Me.Label16.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.White
        Me.Label16.Location = New System.Drawing.Point(454, 96)
        Me.Label16.Margin = New System.Windows.Forms.Padding(0)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(59, 13)
        Me.Label16.TabIndex = 141
        Me.Label16.Text = "중복제외"
        '
        'PictureBox19
        '
        Me.PictureBox19.Location = New System.Drawing.Point(558, 52)
        Me.PictureBox19.Name = "PictureBox19"
        Me.PictureBox19.Size = New System.Drawing.Size(36, 27)
        Me.PictureBox19.TabIndex = 28
        Me.PictureBox19.TabStop = False
        '
        'PictureBox20
        '
        Me.PictureBox20.Location = New System.Drawing.Point(567, 20)
        Me.PictureBox20.Name = "PictureBox20"
        Me.PictureBox20.Size = New System.Drawing.Size(27, 26)
        Me.PictureBox20.TabIndex = 27
        Me.PictureBox20.TabStop = False
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.BackColor = System.Drawing.Color.Transparent
        Me.Label24.Enabled = False
        Me.Label24.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.White
        Me.Label24.Location = New System.Drawing.Point(397, 96)
        Me.Label24.Margin = New System.Windows.Forms.Padding(0)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(20, 13)
        Me.Label24.TabIndex = 120
        Me.Label24.Text = "개"
        '
        'PictureBox21
        '
        Me.PictureBox21.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox21.BackColor = System.Drawing.Color.DarkGray
        Me.PictureBox21.Location = New System.Drawing.Point(0, 88)
        Me.PictureBox21.Name = "PictureBox21"
        Me.PictureBox21.Size = New System.Drawing.Size(595, 1)
        Me.PictureBox21.TabIndex = 116
        Me.PictureBox21.TabStop = False
        '
        'PictureBox22
        '
        Me.PictureBox22.BackColor = System.Drawing.Color.DarkGray
        Me.PictureBox22.Location = New System.Drawing.Point(364, 0)
        Me.PictureBox22.Name = "PictureBox22"
        Me.PictureBox22.Size = New System.Drawing.Size(1, 88)
        Me.PictureBox22.TabIndex = 114
        Me.PictureBox22.TabStop = False
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.BackColor = System.Drawing.Color.Transparent
        Me.Label26.Enabled = False
        Me.Label26.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.White
        Me.Label26.Location = New System.Drawing.Point(231, 96)
        Me.Label26.Margin = New System.Windows.Forms.Padding(0)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(20, 13)
        Me.Label26.TabIndex = 107
        Me.Label26.Text = "회"
        '
        'PictureBox23
        '
        Me.PictureBox23.Enabled = False
        Me.PictureBox23.Image = CType(resources.GetObject("PictureBox23.Image"), System.Drawing.Image)
        Me.PictureBox23.InitialImage = CType(resources.GetObject("PictureBox23.InitialImage"), System.Drawing.Image)
        Me.PictureBox23.Location = New System.Drawing.Point(533, 95)
        Me.PictureBox23.Name = "PictureBox23"
        Me.PictureBox23.Size = New System.Drawing.Size(18, 14)
        Me.PictureBox23.TabIndex = 112
        Me.PictureBox23.TabStop = False
        Me.PictureBox23.Visible = False
        '
        'PictureBox24
        '
        Me.PictureBox24.BackColor = System.Drawing.Color.DarkGray
        Me.PictureBox24.Location = New System.Drawing.Point(218, 1)
        Me.PictureBox24.Name = "PictureBox24"
        Me.PictureBox24.Size = New System.Drawing.Size(1, 87)
        Me.PictureBox24.TabIndex = 102
        Me.PictureBox24.TabStop = False
        '
        'PictureBox4
        '
        Me.PictureBox4.BackColor = System.Drawing.Color.DimGray
        Me.PictureBox4.Location = New System.Drawing.Point(240, 5)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(1, 22)
        Me.PictureBox4.TabIndex = 92
        Me.PictureBox4.TabStop = False
        '
        '스크립_프리뷰_폼
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(90, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(619, 495)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.이미지고정스샷_버튼)
        Me.Controls.Add(Me.미리보기_마우스클릭_버튼)
        Me.Controls.Add(Me.이미지_외부이미지가져오기_버튼)
        Me.Controls.Add(Me.미리보기_도움말_버튼)
        Me.Controls.Add(Me.PictureBox4)
        Me.Controls.Add(Me.미리보기_창닫기_버튼)
        Me.Controls.Add(Me.미리보기_패널)
        Me.Controls.Add(Me.미리보기_기준_옵션)
        Me.Controls.Add(Me.포커스)
        Me.Controls.Add(Me.미리보기_비율맞추기_버튼)
        Me.Controls.Add(Me.이미지스샷_버튼)
        Me.Controls.Add(Me.이미지회전_버튼)
        Me.Controls.Add(Me.이미지삼대사보기_버튼)
        Me.Controls.Add(Me.이미지일대일보기_버튼)
        Me.Controls.Add(Me.이미지_외부이미지닫기_버튼)
        Me.Controls.Add(Me.미리보기_타이틀바)
        Me.Controls.Add(Me.미리보기_배경색_바탕)
        Me.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MinimumSize = New System.Drawing.Size(400, 350)
        Me.Name = "스크립_프리뷰_폼"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.Text = "미리보기"
        CType(Me.미리보기_창, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.미리보기_도움말_버튼, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.미리보기_마우스클릭_버튼, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.미리보기_타이틀바, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.미리보기_배경색_바탕, System.ComponentModel.ISupportInitialize).EndInit()
        Me.미리보기_패널.ResumeLayout(False)
        Me.미리보기_배경패널.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        CType(Me.PictureBox19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents 이미지삼대사보기_버튼 As System.Windows.Forms.Label
    Friend WithEvents 이미지스샷_버튼 As System.Windows.Forms.Label
    Friend WithEvents 이미지일대일보기_버튼 As System.Windows.Forms.Label
    Friend WithEvents 미리보기_비율맞추기_버튼 As System.Windows.Forms.Label
    Friend WithEvents 이미지회전_버튼 As System.Windows.Forms.Label
    Friend WithEvents 미리보기_창 As System.Windows.Forms.PictureBox
    Friend WithEvents 미리보기용_백그라운드 As System.ComponentModel.BackgroundWorker
    Friend WithEvents 툴팁 As System.Windows.Forms.ToolTip
    Friend WithEvents 포커스 As System.Windows.Forms.Button
    Friend WithEvents 미리보기_기준_옵션 As sysanex.기준좌표_컨트롤
    Friend WithEvents 미리보기_타이틀바 As System.Windows.Forms.PictureBox
    Friend WithEvents 미리보기_배경색_바탕 As System.Windows.Forms.PictureBox
    Friend WithEvents 미리보기_패널 As System.Windows.Forms.Panel
    Friend WithEvents 미리보기_창닫기_버튼 As System.Windows.Forms.Label
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents 미리보기_도움말_버튼 As System.Windows.Forms.PictureBox
    Friend WithEvents 이미지_외부이미지가져오기_버튼 As System.Windows.Forms.Label
    Friend WithEvents 이미지_외부이미지닫기_버튼 As System.Windows.Forms.Label
    Friend WithEvents 미리보기_마우스클릭_버튼 As System.Windows.Forms.PictureBox
    Friend WithEvents 이미지고정스샷_버튼 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents 프리뷰_속성_패널 As System.Windows.Forms.Panel
    Friend WithEvents 미리보기_배경패널 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox13 As System.Windows.Forms.PictureBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents PictureBox14 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox15 As System.Windows.Forms.PictureBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents PictureBox16 As System.Windows.Forms.PictureBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents PictureBox17 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox18 As System.Windows.Forms.PictureBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents PictureBox19 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox20 As System.Windows.Forms.PictureBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents PictureBox21 As System.Windows.Forms.PictureBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents PictureBox22 As System.Windows.Forms.PictureBox
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents PictureBox23 As System.Windows.Forms.PictureBox
    Friend WithEvents ComboBox3 As System.Windows.Forms.ComboBox
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents ComboBox4 As System.Windows.Forms.ComboBox
    Friend WithEvents PictureBox24 As System.Windows.Forms.PictureBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox25 As System.Windows.Forms.PictureBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox5 As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
End Class
