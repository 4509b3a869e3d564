Partial Class 스크립_이미지박스_폼
    Inherits System.Windows.Forms.Form

    'NOTE: the Windows Form Designer requires the following procedure
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(스크립_이미지박스_폼))
        Me.툴팁 = New System.Windows.Forms.ToolTip(Me.components)
        Me.S_배열_이미지_RH_라벨 = New System.Windows.Forms.TextBox()
        Me.S_배열_이미지_RW_라벨 = New System.Windows.Forms.TextBox()
        Me.S_배열_이미지_RY_라벨 = New System.Windows.Forms.TextBox()
        Me.S_배열_이미지_RX_라벨 = New System.Windows.Forms.TextBox()
        Me.S_배열_이미지_적용_버튼 = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.S_배열_이미지_값_라벨 = New System.Windows.Forms.TextBox()
        Me.S_배열_이미지_이름_라벨 = New System.Windows.Forms.TextBox()
        Me.S_배열_이미지_중복체크_버튼 = New System.Windows.Forms.PictureBox()
        Me.S_배열_이미지_스포이드1_버튼 = New System.Windows.Forms.PictureBox()
        Me.이미지박스_창닫기_버튼 = New System.Windows.Forms.Label()
        Me.S_배열_이미지_아래_버튼 = New System.Windows.Forms.Button()
        Me.S_배열_이미지_위로_버튼 = New System.Windows.Forms.Button()
        Me.S_배열_이미지_다시찍기_버튼 = New System.Windows.Forms.PictureBox()
        Me.S_배열_이미지_삭제_버튼 = New System.Windows.Forms.Button()
        Me.S_배열_이미지_자식추가_버튼 = New System.Windows.Forms.Button()
        Me.S_배열_이미지_삽입_버튼 = New System.Windows.Forms.Button()
        Me.S_배열_이미지_추가_버튼 = New System.Windows.Forms.Button()
        Me.S_배열_이미지_프리뷰_패널 = New System.Windows.Forms.PictureBox()
        Me.S_배열_이미지_Y1_라벨 = New System.Windows.Forms.TextBox()
        Me.S_배열_이미지_X1_라벨 = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.S_배열_이미지_스포이드2_버튼 = New System.Windows.Forms.PictureBox()
        Me.S_배열_이미지_인식률_라벨 = New System.Windows.Forms.NumericUpDown()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.S_배열_이미지_X2_라벨 = New System.Windows.Forms.TextBox()
        Me.S_배열_이미지_Y2_라벨 = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.S_배열_이미지_스포이드3_버튼 = New System.Windows.Forms.PictureBox()
        Me.이미지박스_도움말_버튼 = New System.Windows.Forms.PictureBox()
        Me.S_배열_이미지_프리뷰이펙트_패널 = New System.Windows.Forms.PictureBox()
        Me.색상조절_패널 = New System.Windows.Forms.Panel()
        Me.색상조절_바3 = New System.Windows.Forms.PictureBox()
        Me.색상조절_바2 = New System.Windows.Forms.PictureBox()
        Me.색상조절_바1 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.색상조절_라벨3 = New System.Windows.Forms.TextBox()
        Me.색상조절_라벨2 = New System.Windows.Forms.TextBox()
        Me.색상조절_라벨1 = New System.Windows.Forms.TextBox()
        Me.색상교체_패널 = New System.Windows.Forms.Panel()
        Me.S_배열_이미지_색상교체3_라벨 = New System.Windows.Forms.PictureBox()
        Me.S_배열_이미지_색상교체2_라벨 = New System.Windows.Forms.PictureBox()
        Me.S_배열_이미지_색상교체1_라벨 = New System.Windows.Forms.PictureBox()
        Me.S_배열_이미지_색상교체0_라벨 = New System.Windows.Forms.PictureBox()
        Me.S_배열_이미지_색상모드4_라벨 = New System.Windows.Forms.PictureBox()
        Me.S_배열_이미지_색상모드2_라벨 = New System.Windows.Forms.PictureBox()
        Me.S_배열_이미지_색상모드3_라벨 = New System.Windows.Forms.PictureBox()
        Me.S_배열_이미지_색상모드1_라벨 = New System.Windows.Forms.PictureBox()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.S_배열_이미지_색상모드0_라벨 = New System.Windows.Forms.PictureBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.PictureBox8 = New System.Windows.Forms.PictureBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.S_배열_이미지_색상필터1_라벨 = New System.Windows.Forms.PictureBox()
        Me.S_배열_이미지_색상필터0_라벨 = New System.Windows.Forms.PictureBox()
        Me.S_배열_이미지_유효성검사_버튼 = New System.Windows.Forms.Button()
        Me.S_배열_이미지_유효성닫기_버튼 = New System.Windows.Forms.Label()
        Me.PictureBox13 = New System.Windows.Forms.PictureBox()
        Me.색상필터_패널 = New System.Windows.Forms.Panel()
        Me.S_배열_이미지_필터1_라벨 = New System.Windows.Forms.PictureBox()
        Me.S_배열_이미지_필터0_라벨 = New System.Windows.Forms.PictureBox()
        Me.S_배열_이미지_색상필터창_온오프_버튼 = New System.Windows.Forms.PictureBox()
        Me.S_배열_이미지_색상모드5_라벨 = New System.Windows.Forms.PictureBox()
        Me.S_배열_이미지_색상모드6_라벨 = New System.Windows.Forms.PictureBox()
        Me.S_배열_이미지_색상_피커 = New System.Windows.Forms.PictureBox()
        Me.S_배열_이미지_색상_피커_배경 = New System.Windows.Forms.PictureBox()
        Me.S_배열_이미지_스포이드4_버튼 = New System.Windows.Forms.PictureBox()
        Me.S_배열_이미지_스포이드5_버튼 = New System.Windows.Forms.PictureBox()
        Me.PictureBox15 = New System.Windows.Forms.PictureBox()
        Me.S_배열_이미지_문자검사_버튼 = New System.Windows.Forms.Button()
        Me.S_배열_이미지_유효성검사_서치_버튼 = New System.Windows.Forms.Button()
        Me.S_배열_이미지_기준좌표_옵션 = New sysanex.기준좌표_컨트롤()
        Me.S_배열_이미지_기준좌표2_옵션 = New sysanex.기준좌표_컨트롤()
        Me.이미지박스_타이틀바 = New System.Windows.Forms.PictureBox()
        Me.이미지박스_배경색_바탕 = New System.Windows.Forms.PictureBox()
        Me.리스트_패널 = New System.Windows.Forms.Panel()
        Me.이미지필터_패널 = New System.Windows.Forms.Panel()
        Me.트리드래그_패널 = New System.Windows.Forms.Panel()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.S_배열_이미지_유효성검사_패널 = New System.Windows.Forms.Panel()
        Me.S_배열_이미지_유효성검사_라벨 = New System.Windows.Forms.Label()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.PictureBox9 = New System.Windows.Forms.PictureBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.PictureBox14 = New System.Windows.Forms.PictureBox()
        Me.PictureBox12 = New System.Windows.Forms.PictureBox()
        Me.PictureBox11 = New System.Windows.Forms.PictureBox()
        Me.PictureBox10 = New System.Windows.Forms.PictureBox()
        Me.색상모드_패널 = New System.Windows.Forms.Panel()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.이미지리스트_트리 = New System.Windows.Forms.TreeView()
        Me.PictureBox7 = New System.Windows.Forms.PictureBox()
        Me.그룹_검색_버튼 = New System.Windows.Forms.Button()
        Me.그룹_검색_라벨 = New System.Windows.Forms.TextBox()
        Me.좌표서브_패널 = New System.Windows.Forms.Panel()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.S_배열_이미지_색상_라벨 = New System.Windows.Forms.Label()
        Me.포커스 = New System.Windows.Forms.Button()
        Me.S_배열_이미지_값_텍스트 = New System.Windows.Forms.Label()
        CType(Me.S_배열_이미지_중복체크_버튼, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.S_배열_이미지_스포이드1_버튼, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.S_배열_이미지_다시찍기_버튼, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.S_배열_이미지_프리뷰_패널, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.S_배열_이미지_스포이드2_버튼, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.S_배열_이미지_인식률_라벨, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.S_배열_이미지_스포이드3_버튼, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.이미지박스_도움말_버튼, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.S_배열_이미지_프리뷰이펙트_패널, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.색상조절_패널.SuspendLayout()
        CType(Me.색상조절_바3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.색상조절_바2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.색상조절_바1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.색상교체_패널.SuspendLayout()
        CType(Me.S_배열_이미지_색상교체3_라벨, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.S_배열_이미지_색상교체2_라벨, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.S_배열_이미지_색상교체1_라벨, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.S_배열_이미지_색상교체0_라벨, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.S_배열_이미지_색상모드4_라벨, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.S_배열_이미지_색상모드2_라벨, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.S_배열_이미지_색상모드3_라벨, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.S_배열_이미지_색상모드1_라벨, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.S_배열_이미지_색상모드0_라벨, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.S_배열_이미지_색상필터1_라벨, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.S_배열_이미지_색상필터0_라벨, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.색상필터_패널.SuspendLayout()
        CType(Me.S_배열_이미지_필터1_라벨, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.S_배열_이미지_필터0_라벨, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.S_배열_이미지_색상필터창_온오프_버튼, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.S_배열_이미지_색상모드5_라벨, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.S_배열_이미지_색상모드6_라벨, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.S_배열_이미지_색상_피커, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.S_배열_이미지_색상_피커_배경, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.S_배열_이미지_스포이드4_버튼, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.S_배열_이미지_스포이드5_버튼, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.이미지박스_타이틀바, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.이미지박스_배경색_바탕, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.리스트_패널.SuspendLayout()
        Me.트리드래그_패널.SuspendLayout()
        Me.S_배열_이미지_유효성검사_패널.SuspendLayout()
        Me.Panel3.SuspendLayout()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.색상모드_패널.SuspendLayout()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.좌표서브_패널.SuspendLayout()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'S_배열_이미지_RH_라벨
        '
        Me.S_배열_이미지_RH_라벨.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.S_배열_이미지_RH_라벨.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.S_배열_이미지_RH_라벨.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.S_배열_이미지_RH_라벨.Location = New System.Drawing.Point(89, 27)
        Me.S_배열_이미지_RH_라벨.Margin = New System.Windows.Forms.Padding(0)
        Me.S_배열_이미지_RH_라벨.Name = "S_배열_이미지_RH_라벨"
        Me.S_배열_이미지_RH_라벨.Size = New System.Drawing.Size(31, 15)
        Me.S_배열_이미지_RH_라벨.TabIndex = 69
        Me.S_배열_이미지_RH_라벨.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.툴팁.SetToolTip(Me.S_배열_이미지_RH_라벨, "이미지영역 좌표")
        '
        'S_배열_이미지_RW_라벨
        '
        Me.S_배열_이미지_RW_라벨.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.S_배열_이미지_RW_라벨.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.S_배열_이미지_RW_라벨.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.S_배열_이미지_RW_라벨.Location = New System.Drawing.Point(89, 11)
        Me.S_배열_이미지_RW_라벨.Margin = New System.Windows.Forms.Padding(0)
        Me.S_배열_이미지_RW_라벨.Name = "S_배열_이미지_RW_라벨"
        Me.S_배열_이미지_RW_라벨.Size = New System.Drawing.Size(31, 15)
        Me.S_배열_이미지_RW_라벨.TabIndex = 68
        Me.S_배열_이미지_RW_라벨.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.툴팁.SetToolTip(Me.S_배열_이미지_RW_라벨, "이미지영역 좌표")
        '
        'S_배열_이미지_RY_라벨
        '
        Me.S_배열_이미지_RY_라벨.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.S_배열_이미지_RY_라벨.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.S_배열_이미지_RY_라벨.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.S_배열_이미지_RY_라벨.Location = New System.Drawing.Point(56, 27)
        Me.S_배열_이미지_RY_라벨.Margin = New System.Windows.Forms.Padding(0)
        Me.S_배열_이미지_RY_라벨.Name = "S_배열_이미지_RY_라벨"
        Me.S_배열_이미지_RY_라벨.Size = New System.Drawing.Size(31, 15)
        Me.S_배열_이미지_RY_라벨.TabIndex = 67
        Me.S_배열_이미지_RY_라벨.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.툴팁.SetToolTip(Me.S_배열_이미지_RY_라벨, "이미지영역 좌표")
        '
        'S_배열_이미지_RX_라벨
        '
        Me.S_배열_이미지_RX_라벨.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.S_배열_이미지_RX_라벨.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.S_배열_이미지_RX_라벨.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.S_배열_이미지_RX_라벨.Location = New System.Drawing.Point(56, 11)
        Me.S_배열_이미지_RX_라벨.Margin = New System.Windows.Forms.Padding(0)
        Me.S_배열_이미지_RX_라벨.Name = "S_배열_이미지_RX_라벨"
        Me.S_배열_이미지_RX_라벨.Size = New System.Drawing.Size(31, 15)
        Me.S_배열_이미지_RX_라벨.TabIndex = 66
        Me.S_배열_이미지_RX_라벨.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.툴팁.SetToolTip(Me.S_배열_이미지_RX_라벨, "이미지영역 좌표")
        '
        'S_배열_이미지_적용_버튼
        '
        Me.S_배열_이미지_적용_버튼.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.S_배열_이미지_적용_버튼.BackColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.S_배열_이미지_적용_버튼.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.S_배열_이미지_적용_버튼.FlatAppearance.BorderColor = System.Drawing.Color.SlateGray
        Me.S_배열_이미지_적용_버튼.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.S_배열_이미지_적용_버튼.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.S_배열_이미지_적용_버튼.Image = CType(resources.GetObject("S_배열_이미지_적용_버튼.Image"), System.Drawing.Image)
        Me.S_배열_이미지_적용_버튼.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.S_배열_이미지_적용_버튼.Location = New System.Drawing.Point(436, 12)
        Me.S_배열_이미지_적용_버튼.Name = "S_배열_이미지_적용_버튼"
        Me.S_배열_이미지_적용_버튼.Size = New System.Drawing.Size(70, 27)
        Me.S_배열_이미지_적용_버튼.TabIndex = 72
        Me.S_배열_이미지_적용_버튼.TabStop = False
        Me.S_배열_이미지_적용_버튼.Text = "적 용"
        Me.S_배열_이미지_적용_버튼.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.툴팁.SetToolTip(Me.S_배열_이미지_적용_버튼, "설정값 적용")
        Me.S_배열_이미지_적용_버튼.UseVisualStyleBackColor = False
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(146, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(173, Byte), Integer))
        Me.Label2.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(32, 13)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(25, 25)
        Me.Label2.TabIndex = 77
        Me.Label2.Text = "XW" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "YH"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.툴팁.SetToolTip(Me.Label2, "이미지영역 좌표")
        '
        'S_배열_이미지_값_라벨
        '
        Me.S_배열_이미지_값_라벨.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.S_배열_이미지_값_라벨.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.S_배열_이미지_값_라벨.Font = New System.Drawing.Font("돋움", 11.0!)
        Me.S_배열_이미지_값_라벨.ImeMode = System.Windows.Forms.ImeMode.Hangul
        Me.S_배열_이미지_값_라벨.Location = New System.Drawing.Point(189, 5)
        Me.S_배열_이미지_값_라벨.Name = "S_배열_이미지_값_라벨"
        Me.S_배열_이미지_값_라벨.Size = New System.Drawing.Size(134, 17)
        Me.S_배열_이미지_값_라벨.TabIndex = 70
        Me.S_배열_이미지_값_라벨.Text = "123"
        Me.툴팁.SetToolTip(Me.S_배열_이미지_값_라벨, "값")
        '
        'S_배열_이미지_이름_라벨
        '
        Me.S_배열_이미지_이름_라벨.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.S_배열_이미지_이름_라벨.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.S_배열_이미지_이름_라벨.Font = New System.Drawing.Font("돋움", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.S_배열_이미지_이름_라벨.ForeColor = System.Drawing.Color.DarkBlue
        Me.S_배열_이미지_이름_라벨.ImeMode = System.Windows.Forms.ImeMode.Hangul
        Me.S_배열_이미지_이름_라벨.Location = New System.Drawing.Point(8, 5)
        Me.S_배열_이미지_이름_라벨.Name = "S_배열_이미지_이름_라벨"
        Me.S_배열_이미지_이름_라벨.Size = New System.Drawing.Size(151, 18)
        Me.S_배열_이미지_이름_라벨.TabIndex = 65
        Me.S_배열_이미지_이름_라벨.Text = "123"
        Me.툴팁.SetToolTip(Me.S_배열_이미지_이름_라벨, "이미지 그룹/항목 이름(Ctrl+T)")
        '
        'S_배열_이미지_중복체크_버튼
        '
        Me.S_배열_이미지_중복체크_버튼.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.S_배열_이미지_중복체크_버튼.BackColor = System.Drawing.Color.LightSlateGray
        Me.S_배열_이미지_중복체크_버튼.Image = CType(resources.GetObject("S_배열_이미지_중복체크_버튼.Image"), System.Drawing.Image)
        Me.S_배열_이미지_중복체크_버튼.Location = New System.Drawing.Point(161, 3)
        Me.S_배열_이미지_중복체크_버튼.Name = "S_배열_이미지_중복체크_버튼"
        Me.S_배열_이미지_중복체크_버튼.Size = New System.Drawing.Size(16, 16)
        Me.S_배열_이미지_중복체크_버튼.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.S_배열_이미지_중복체크_버튼.TabIndex = 71
        Me.S_배열_이미지_중복체크_버튼.TabStop = False
        Me.툴팁.SetToolTip(Me.S_배열_이미지_중복체크_버튼, "중복체크")
        '
        'S_배열_이미지_스포이드1_버튼
        '
        Me.S_배열_이미지_스포이드1_버튼.BackColor = System.Drawing.Color.FromArgb(CType(CType(146, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(173, Byte), Integer))
        Me.S_배열_이미지_스포이드1_버튼.Image = CType(resources.GetObject("S_배열_이미지_스포이드1_버튼.Image"), System.Drawing.Image)
        Me.S_배열_이미지_스포이드1_버튼.Location = New System.Drawing.Point(122, 11)
        Me.S_배열_이미지_스포이드1_버튼.Name = "S_배열_이미지_스포이드1_버튼"
        Me.S_배열_이미지_스포이드1_버튼.Size = New System.Drawing.Size(16, 16)
        Me.S_배열_이미지_스포이드1_버튼.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.S_배열_이미지_스포이드1_버튼.TabIndex = 80
        Me.S_배열_이미지_스포이드1_버튼.TabStop = False
        Me.S_배열_이미지_스포이드1_버튼.Tag = ""
        Me.툴팁.SetToolTip(Me.S_배열_이미지_스포이드1_버튼, "미리보기창에서 좌표 가져오기")
        '
        '이미지박스_창닫기_버튼
        '
        Me.이미지박스_창닫기_버튼.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.이미지박스_창닫기_버튼.BackColor = System.Drawing.Color.LightSlateGray
        Me.이미지박스_창닫기_버튼.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.이미지박스_창닫기_버튼.ForeColor = System.Drawing.Color.LightSlateGray
        Me.이미지박스_창닫기_버튼.Image = CType(resources.GetObject("이미지박스_창닫기_버튼.Image"), System.Drawing.Image)
        Me.이미지박스_창닫기_버튼.Location = New System.Drawing.Point(497, 6)
        Me.이미지박스_창닫기_버튼.Name = "이미지박스_창닫기_버튼"
        Me.이미지박스_창닫기_버튼.Size = New System.Drawing.Size(16, 16)
        Me.이미지박스_창닫기_버튼.TabIndex = 74
        Me.이미지박스_창닫기_버튼.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.툴팁.SetToolTip(Me.이미지박스_창닫기_버튼, "이미지목록 창 종료")
        '
        'S_배열_이미지_아래_버튼
        '
        Me.S_배열_이미지_아래_버튼.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.S_배열_이미지_아래_버튼.FlatAppearance.BorderSize = 0
        Me.S_배열_이미지_아래_버튼.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.S_배열_이미지_아래_버튼.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.S_배열_이미지_아래_버튼.Image = CType(resources.GetObject("S_배열_이미지_아래_버튼.Image"), System.Drawing.Image)
        Me.S_배열_이미지_아래_버튼.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.S_배열_이미지_아래_버튼.Location = New System.Drawing.Point(9, 207)
        Me.S_배열_이미지_아래_버튼.Name = "S_배열_이미지_아래_버튼"
        Me.S_배열_이미지_아래_버튼.Size = New System.Drawing.Size(72, 25)
        Me.S_배열_이미지_아래_버튼.TabIndex = 51
        Me.S_배열_이미지_아래_버튼.TabStop = False
        Me.S_배열_이미지_아래_버튼.Text = "아 래"
        Me.S_배열_이미지_아래_버튼.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.툴팁.SetToolTip(Me.S_배열_이미지_아래_버튼, "선택 그룹/항목 아래로 옮기기")
        Me.S_배열_이미지_아래_버튼.UseVisualStyleBackColor = False
        '
        'S_배열_이미지_위로_버튼
        '
        Me.S_배열_이미지_위로_버튼.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.S_배열_이미지_위로_버튼.FlatAppearance.BorderSize = 0
        Me.S_배열_이미지_위로_버튼.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.S_배열_이미지_위로_버튼.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.S_배열_이미지_위로_버튼.Image = CType(resources.GetObject("S_배열_이미지_위로_버튼.Image"), System.Drawing.Image)
        Me.S_배열_이미지_위로_버튼.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.S_배열_이미지_위로_버튼.Location = New System.Drawing.Point(9, 172)
        Me.S_배열_이미지_위로_버튼.Name = "S_배열_이미지_위로_버튼"
        Me.S_배열_이미지_위로_버튼.Size = New System.Drawing.Size(72, 25)
        Me.S_배열_이미지_위로_버튼.TabIndex = 50
        Me.S_배열_이미지_위로_버튼.TabStop = False
        Me.S_배열_이미지_위로_버튼.Text = "위 로"
        Me.S_배열_이미지_위로_버튼.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.툴팁.SetToolTip(Me.S_배열_이미지_위로_버튼, "선택 그룹/항목 위로 옮기기")
        Me.S_배열_이미지_위로_버튼.UseVisualStyleBackColor = False
        '
        'S_배열_이미지_다시찍기_버튼
        '
        Me.S_배열_이미지_다시찍기_버튼.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.S_배열_이미지_다시찍기_버튼.BackColor = System.Drawing.Color.Transparent
        Me.S_배열_이미지_다시찍기_버튼.Image = CType(resources.GetObject("S_배열_이미지_다시찍기_버튼.Image"), System.Drawing.Image)
        Me.S_배열_이미지_다시찍기_버튼.Location = New System.Drawing.Point(425, -1)
        Me.S_배열_이미지_다시찍기_버튼.Name = "S_배열_이미지_다시찍기_버튼"
        Me.S_배열_이미지_다시찍기_버튼.Size = New System.Drawing.Size(41, 20)
        Me.S_배열_이미지_다시찍기_버튼.TabIndex = 48
        Me.S_배열_이미지_다시찍기_버튼.TabStop = False
        Me.S_배열_이미지_다시찍기_버튼.Tag = ""
        Me.툴팁.SetToolTip(Me.S_배열_이미지_다시찍기_버튼, "현재 화면이미지 업데이트")
        '
        'S_배열_이미지_삭제_버튼
        '
        Me.S_배열_이미지_삭제_버튼.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.S_배열_이미지_삭제_버튼.FlatAppearance.BorderSize = 0
        Me.S_배열_이미지_삭제_버튼.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.S_배열_이미지_삭제_버튼.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.S_배열_이미지_삭제_버튼.Image = CType(resources.GetObject("S_배열_이미지_삭제_버튼.Image"), System.Drawing.Image)
        Me.S_배열_이미지_삭제_버튼.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.S_배열_이미지_삭제_버튼.Location = New System.Drawing.Point(9, 128)
        Me.S_배열_이미지_삭제_버튼.Name = "S_배열_이미지_삭제_버튼"
        Me.S_배열_이미지_삭제_버튼.Size = New System.Drawing.Size(72, 25)
        Me.S_배열_이미지_삭제_버튼.TabIndex = 46
        Me.S_배열_이미지_삭제_버튼.TabStop = False
        Me.S_배열_이미지_삭제_버튼.Text = "삭 제"
        Me.S_배열_이미지_삭제_버튼.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.툴팁.SetToolTip(Me.S_배열_이미지_삭제_버튼, "선택 그룹/항목 삭제")
        Me.S_배열_이미지_삭제_버튼.UseVisualStyleBackColor = False
        '
        'S_배열_이미지_자식추가_버튼
        '
        Me.S_배열_이미지_자식추가_버튼.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.S_배열_이미지_자식추가_버튼.FlatAppearance.BorderSize = 0
        Me.S_배열_이미지_자식추가_버튼.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.S_배열_이미지_자식추가_버튼.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.S_배열_이미지_자식추가_버튼.Image = CType(resources.GetObject("S_배열_이미지_자식추가_버튼.Image"), System.Drawing.Image)
        Me.S_배열_이미지_자식추가_버튼.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.S_배열_이미지_자식추가_버튼.Location = New System.Drawing.Point(9, 71)
        Me.S_배열_이미지_자식추가_버튼.Name = "S_배열_이미지_자식추가_버튼"
        Me.S_배열_이미지_자식추가_버튼.Size = New System.Drawing.Size(72, 40)
        Me.S_배열_이미지_자식추가_버튼.TabIndex = 45
        Me.S_배열_이미지_자식추가_버튼.TabStop = False
        Me.S_배열_이미지_자식추가_버튼.Text = "항 목" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "추 가"
        Me.S_배열_이미지_자식추가_버튼.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.툴팁.SetToolTip(Me.S_배열_이미지_자식추가_버튼, "새 이미지항목 추가")
        Me.S_배열_이미지_자식추가_버튼.UseVisualStyleBackColor = False
        '
        'S_배열_이미지_삽입_버튼
        '
        Me.S_배열_이미지_삽입_버튼.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.S_배열_이미지_삽입_버튼.FlatAppearance.BorderSize = 0
        Me.S_배열_이미지_삽입_버튼.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.S_배열_이미지_삽입_버튼.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.S_배열_이미지_삽입_버튼.Image = CType(resources.GetObject("S_배열_이미지_삽입_버튼.Image"), System.Drawing.Image)
        Me.S_배열_이미지_삽입_버튼.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.S_배열_이미지_삽입_버튼.Location = New System.Drawing.Point(9, 40)
        Me.S_배열_이미지_삽입_버튼.Name = "S_배열_이미지_삽입_버튼"
        Me.S_배열_이미지_삽입_버튼.Size = New System.Drawing.Size(72, 25)
        Me.S_배열_이미지_삽입_버튼.TabIndex = 44
        Me.S_배열_이미지_삽입_버튼.TabStop = False
        Me.S_배열_이미지_삽입_버튼.Text = "삽 입"
        Me.S_배열_이미지_삽입_버튼.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.툴팁.SetToolTip(Me.S_배열_이미지_삽입_버튼, "새  이미지그룹/항목 삽입")
        Me.S_배열_이미지_삽입_버튼.UseVisualStyleBackColor = False
        '
        'S_배열_이미지_추가_버튼
        '
        Me.S_배열_이미지_추가_버튼.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.S_배열_이미지_추가_버튼.FlatAppearance.BorderSize = 0
        Me.S_배열_이미지_추가_버튼.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.S_배열_이미지_추가_버튼.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.S_배열_이미지_추가_버튼.Image = CType(resources.GetObject("S_배열_이미지_추가_버튼.Image"), System.Drawing.Image)
        Me.S_배열_이미지_추가_버튼.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.S_배열_이미지_추가_버튼.Location = New System.Drawing.Point(9, 9)
        Me.S_배열_이미지_추가_버튼.Name = "S_배열_이미지_추가_버튼"
        Me.S_배열_이미지_추가_버튼.Size = New System.Drawing.Size(72, 25)
        Me.S_배열_이미지_추가_버튼.TabIndex = 43
        Me.S_배열_이미지_추가_버튼.TabStop = False
        Me.S_배열_이미지_추가_버튼.Text = "추 가"
        Me.S_배열_이미지_추가_버튼.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.툴팁.SetToolTip(Me.S_배열_이미지_추가_버튼, "새 이미지그룹/항목 추가")
        Me.S_배열_이미지_추가_버튼.UseVisualStyleBackColor = False
        '
        'S_배열_이미지_프리뷰_패널
        '
        Me.S_배열_이미지_프리뷰_패널.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.S_배열_이미지_프리뷰_패널.BackColor = System.Drawing.Color.Black
        Me.S_배열_이미지_프리뷰_패널.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.S_배열_이미지_프리뷰_패널.Location = New System.Drawing.Point(362, 10)
        Me.S_배열_이미지_프리뷰_패널.Margin = New System.Windows.Forms.Padding(0)
        Me.S_배열_이미지_프리뷰_패널.Name = "S_배열_이미지_프리뷰_패널"
        Me.S_배열_이미지_프리뷰_패널.Size = New System.Drawing.Size(62, 62)
        Me.S_배열_이미지_프리뷰_패널.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.S_배열_이미지_프리뷰_패널.TabIndex = 38
        Me.S_배열_이미지_프리뷰_패널.TabStop = False
        Me.툴팁.SetToolTip(Me.S_배열_이미지_프리뷰_패널, "이미지")
        '
        'S_배열_이미지_Y1_라벨
        '
        Me.S_배열_이미지_Y1_라벨.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.S_배열_이미지_Y1_라벨.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.S_배열_이미지_Y1_라벨.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.S_배열_이미지_Y1_라벨.Location = New System.Drawing.Point(194, 27)
        Me.S_배열_이미지_Y1_라벨.Margin = New System.Windows.Forms.Padding(0)
        Me.S_배열_이미지_Y1_라벨.Name = "S_배열_이미지_Y1_라벨"
        Me.S_배열_이미지_Y1_라벨.Size = New System.Drawing.Size(31, 15)
        Me.S_배열_이미지_Y1_라벨.TabIndex = 86
        Me.S_배열_이미지_Y1_라벨.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.툴팁.SetToolTip(Me.S_배열_이미지_Y1_라벨, "클릭 좌표(또는 그룹서치영역)")
        '
        'S_배열_이미지_X1_라벨
        '
        Me.S_배열_이미지_X1_라벨.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.S_배열_이미지_X1_라벨.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.S_배열_이미지_X1_라벨.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.S_배열_이미지_X1_라벨.Location = New System.Drawing.Point(194, 11)
        Me.S_배열_이미지_X1_라벨.Margin = New System.Windows.Forms.Padding(0)
        Me.S_배열_이미지_X1_라벨.Name = "S_배열_이미지_X1_라벨"
        Me.S_배열_이미지_X1_라벨.Size = New System.Drawing.Size(31, 15)
        Me.S_배열_이미지_X1_라벨.TabIndex = 85
        Me.S_배열_이미지_X1_라벨.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.툴팁.SetToolTip(Me.S_배열_이미지_X1_라벨, "클릭 좌표(또는 그룹서치영역)")
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.FromArgb(CType(CType(146, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(173, Byte), Integer))
        Me.Label5.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(178, 13)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(15, 27)
        Me.Label5.TabIndex = 89
        Me.Label5.Text = "X" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Y"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.툴팁.SetToolTip(Me.Label5, "클릭 좌표(또는 그룹서치영역)")
        '
        'S_배열_이미지_스포이드2_버튼
        '
        Me.S_배열_이미지_스포이드2_버튼.BackColor = System.Drawing.Color.FromArgb(CType(CType(146, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(173, Byte), Integer))
        Me.S_배열_이미지_스포이드2_버튼.Image = CType(resources.GetObject("S_배열_이미지_스포이드2_버튼.Image"), System.Drawing.Image)
        Me.S_배열_이미지_스포이드2_버튼.Location = New System.Drawing.Point(226, -5)
        Me.S_배열_이미지_스포이드2_버튼.Name = "S_배열_이미지_스포이드2_버튼"
        Me.S_배열_이미지_스포이드2_버튼.Size = New System.Drawing.Size(16, 16)
        Me.S_배열_이미지_스포이드2_버튼.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.S_배열_이미지_스포이드2_버튼.TabIndex = 90
        Me.S_배열_이미지_스포이드2_버튼.TabStop = False
        Me.S_배열_이미지_스포이드2_버튼.Tag = ""
        Me.툴팁.SetToolTip(Me.S_배열_이미지_스포이드2_버튼, "미리보기창에서 좌표 가져오기")
        Me.S_배열_이미지_스포이드2_버튼.Visible = False
        '
        'S_배열_이미지_인식률_라벨
        '
        Me.S_배열_이미지_인식률_라벨.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.S_배열_이미지_인식률_라벨.DecimalPlaces = 1
        Me.S_배열_이미지_인식률_라벨.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.S_배열_이미지_인식률_라벨.Location = New System.Drawing.Point(330, 6)
        Me.S_배열_이미지_인식률_라벨.Minimum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.S_배열_이미지_인식률_라벨.Name = "S_배열_이미지_인식률_라벨"
        Me.S_배열_이미지_인식률_라벨.Size = New System.Drawing.Size(54, 18)
        Me.S_배열_이미지_인식률_라벨.TabIndex = 95
        Me.S_배열_이미지_인식률_라벨.TabStop = False
        Me.S_배열_이미지_인식률_라벨.Tag = ""
        Me.S_배열_이미지_인식률_라벨.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.툴팁.SetToolTip(Me.S_배열_이미지_인식률_라벨, "이미지 인식률")
        Me.S_배열_이미지_인식률_라벨.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(146, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(173, Byte), Integer))
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(309, 7)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox1.TabIndex = 97
        Me.PictureBox1.TabStop = False
        Me.PictureBox1.Tag = ""
        Me.툴팁.SetToolTip(Me.PictureBox1, "이미지 인식률")
        '
        'S_배열_이미지_X2_라벨
        '
        Me.S_배열_이미지_X2_라벨.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.S_배열_이미지_X2_라벨.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.S_배열_이미지_X2_라벨.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.S_배열_이미지_X2_라벨.Location = New System.Drawing.Point(246, 11)
        Me.S_배열_이미지_X2_라벨.Margin = New System.Windows.Forms.Padding(0)
        Me.S_배열_이미지_X2_라벨.Name = "S_배열_이미지_X2_라벨"
        Me.S_배열_이미지_X2_라벨.Size = New System.Drawing.Size(31, 15)
        Me.S_배열_이미지_X2_라벨.TabIndex = 98
        Me.S_배열_이미지_X2_라벨.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.툴팁.SetToolTip(Me.S_배열_이미지_X2_라벨, "드래그좌표(또는 그룹서치영역)")
        '
        'S_배열_이미지_Y2_라벨
        '
        Me.S_배열_이미지_Y2_라벨.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.S_배열_이미지_Y2_라벨.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.S_배열_이미지_Y2_라벨.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.S_배열_이미지_Y2_라벨.Location = New System.Drawing.Point(246, 27)
        Me.S_배열_이미지_Y2_라벨.Margin = New System.Windows.Forms.Padding(0)
        Me.S_배열_이미지_Y2_라벨.Name = "S_배열_이미지_Y2_라벨"
        Me.S_배열_이미지_Y2_라벨.Size = New System.Drawing.Size(31, 15)
        Me.S_배열_이미지_Y2_라벨.TabIndex = 99
        Me.S_배열_이미지_Y2_라벨.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.툴팁.SetToolTip(Me.S_배열_이미지_Y2_라벨, "드래그좌표(또는 그룹서치영역)")
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.FromArgb(CType(CType(146, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(173, Byte), Integer))
        Me.Label4.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(225, 13)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(21, 25)
        Me.Label4.TabIndex = 100
        Me.Label4.Text = "X2" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Y2"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.툴팁.SetToolTip(Me.Label4, "드래그좌표(또는 그룹서치영역)")
        '
        'S_배열_이미지_스포이드3_버튼
        '
        Me.S_배열_이미지_스포이드3_버튼.BackColor = System.Drawing.Color.FromArgb(CType(CType(146, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(173, Byte), Integer))
        Me.S_배열_이미지_스포이드3_버튼.Image = CType(resources.GetObject("S_배열_이미지_스포이드3_버튼.Image"), System.Drawing.Image)
        Me.S_배열_이미지_스포이드3_버튼.Location = New System.Drawing.Point(279, 11)
        Me.S_배열_이미지_스포이드3_버튼.Name = "S_배열_이미지_스포이드3_버튼"
        Me.S_배열_이미지_스포이드3_버튼.Size = New System.Drawing.Size(16, 16)
        Me.S_배열_이미지_스포이드3_버튼.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.S_배열_이미지_스포이드3_버튼.TabIndex = 101
        Me.S_배열_이미지_스포이드3_버튼.TabStop = False
        Me.S_배열_이미지_스포이드3_버튼.Tag = ""
        Me.툴팁.SetToolTip(Me.S_배열_이미지_스포이드3_버튼, "미리보기창에서 좌표 가져오기")
        '
        '이미지박스_도움말_버튼
        '
        Me.이미지박스_도움말_버튼.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.이미지박스_도움말_버튼.BackColor = System.Drawing.Color.LightSlateGray
        Me.이미지박스_도움말_버튼.Image = CType(resources.GetObject("이미지박스_도움말_버튼.Image"), System.Drawing.Image)
        Me.이미지박스_도움말_버튼.Location = New System.Drawing.Point(478, 6)
        Me.이미지박스_도움말_버튼.Name = "이미지박스_도움말_버튼"
        Me.이미지박스_도움말_버튼.Size = New System.Drawing.Size(16, 16)
        Me.이미지박스_도움말_버튼.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.이미지박스_도움말_버튼.TabIndex = 95
        Me.이미지박스_도움말_버튼.TabStop = False
        Me.이미지박스_도움말_버튼.Tag = ""
        Me.툴팁.SetToolTip(Me.이미지박스_도움말_버튼, "도움말")
        '
        'S_배열_이미지_프리뷰이펙트_패널
        '
        Me.S_배열_이미지_프리뷰이펙트_패널.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.S_배열_이미지_프리뷰이펙트_패널.BackColor = System.Drawing.Color.Black
        Me.S_배열_이미지_프리뷰이펙트_패널.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.S_배열_이미지_프리뷰이펙트_패널.Location = New System.Drawing.Point(401, 37)
        Me.S_배열_이미지_프리뷰이펙트_패널.Margin = New System.Windows.Forms.Padding(0)
        Me.S_배열_이미지_프리뷰이펙트_패널.Name = "S_배열_이미지_프리뷰이펙트_패널"
        Me.S_배열_이미지_프리뷰이펙트_패널.Size = New System.Drawing.Size(92, 92)
        Me.S_배열_이미지_프리뷰이펙트_패널.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.S_배열_이미지_프리뷰이펙트_패널.TabIndex = 53
        Me.S_배열_이미지_프리뷰이펙트_패널.TabStop = False
        Me.툴팁.SetToolTip(Me.S_배열_이미지_프리뷰이펙트_패널, "필터 적용후 이미지(클릭:문자색상 지정)")
        '
        '색상조절_패널
        '
        Me.색상조절_패널.Controls.Add(Me.색상조절_바3)
        Me.색상조절_패널.Controls.Add(Me.색상조절_바2)
        Me.색상조절_패널.Controls.Add(Me.색상조절_바1)
        Me.색상조절_패널.Controls.Add(Me.PictureBox2)
        Me.색상조절_패널.Controls.Add(Me.색상조절_라벨3)
        Me.색상조절_패널.Controls.Add(Me.색상조절_라벨2)
        Me.색상조절_패널.Controls.Add(Me.색상조절_라벨1)
        Me.색상조절_패널.Location = New System.Drawing.Point(26, 6)
        Me.색상조절_패널.Name = "색상조절_패널"
        Me.색상조절_패널.Size = New System.Drawing.Size(104, 30)
        Me.색상조절_패널.TabIndex = 52
        Me.툴팁.SetToolTip(Me.색상조절_패널, "이미지레벨 조절(Ctrl : 기본값)")
        '
        '색상조절_바3
        '
        Me.색상조절_바3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.색상조절_바3.BackColor = System.Drawing.Color.DodgerBlue
        Me.색상조절_바3.Enabled = False
        Me.색상조절_바3.Location = New System.Drawing.Point(100, 13)
        Me.색상조절_바3.Name = "색상조절_바3"
        Me.색상조절_바3.Size = New System.Drawing.Size(2, 14)
        Me.색상조절_바3.TabIndex = 3
        Me.색상조절_바3.TabStop = False
        '
        '색상조절_바2
        '
        Me.색상조절_바2.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.색상조절_바2.BackColor = System.Drawing.Color.Red
        Me.색상조절_바2.Enabled = False
        Me.색상조절_바2.Location = New System.Drawing.Point(51, 13)
        Me.색상조절_바2.Name = "색상조절_바2"
        Me.색상조절_바2.Size = New System.Drawing.Size(2, 14)
        Me.색상조절_바2.TabIndex = 2
        Me.색상조절_바2.TabStop = False
        '
        '색상조절_바1
        '
        Me.색상조절_바1.BackColor = System.Drawing.Color.Black
        Me.색상조절_바1.Enabled = False
        Me.색상조절_바1.Location = New System.Drawing.Point(0, 13)
        Me.색상조절_바1.Name = "색상조절_바1"
        Me.색상조절_바1.Size = New System.Drawing.Size(2, 14)
        Me.색상조절_바1.TabIndex = 1
        Me.색상조절_바1.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox2.BackColor = System.Drawing.Color.SlateGray
        Me.PictureBox2.Enabled = False
        Me.PictureBox2.Location = New System.Drawing.Point(0, 18)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(105, 3)
        Me.PictureBox2.TabIndex = 0
        Me.PictureBox2.TabStop = False
        Me.툴팁.SetToolTip(Me.PictureBox2, "이미지색상 조절")
        '
        '색상조절_라벨3
        '
        Me.색상조절_라벨3.BackColor = System.Drawing.Color.LightSteelBlue
        Me.색상조절_라벨3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.색상조절_라벨3.Font = New System.Drawing.Font("돋움", 9.0!)
        Me.색상조절_라벨3.ForeColor = System.Drawing.Color.MediumBlue
        Me.색상조절_라벨3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.색상조절_라벨3.Location = New System.Drawing.Point(64, 1)
        Me.색상조절_라벨3.Margin = New System.Windows.Forms.Padding(0)
        Me.색상조절_라벨3.MaxLength = 10
        Me.색상조절_라벨3.Multiline = True
        Me.색상조절_라벨3.Name = "색상조절_라벨3"
        Me.색상조절_라벨3.ShortcutsEnabled = False
        Me.색상조절_라벨3.Size = New System.Drawing.Size(21, 11)
        Me.색상조절_라벨3.TabIndex = 105
        Me.색상조절_라벨3.TabStop = False
        Me.색상조절_라벨3.Text = "255"
        Me.색상조절_라벨3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.툴팁.SetToolTip(Me.색상조절_라벨3, "이미지레벨 조절(Ctrl : 기본값)")
        '
        '색상조절_라벨2
        '
        Me.색상조절_라벨2.BackColor = System.Drawing.Color.LightSteelBlue
        Me.색상조절_라벨2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.색상조절_라벨2.Font = New System.Drawing.Font("돋움", 9.0!)
        Me.색상조절_라벨2.ForeColor = System.Drawing.Color.Red
        Me.색상조절_라벨2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.색상조절_라벨2.Location = New System.Drawing.Point(30, 1)
        Me.색상조절_라벨2.Margin = New System.Windows.Forms.Padding(0)
        Me.색상조절_라벨2.MaxLength = 10
        Me.색상조절_라벨2.Multiline = True
        Me.색상조절_라벨2.Name = "색상조절_라벨2"
        Me.색상조절_라벨2.ShortcutsEnabled = False
        Me.색상조절_라벨2.Size = New System.Drawing.Size(21, 11)
        Me.색상조절_라벨2.TabIndex = 104
        Me.색상조절_라벨2.TabStop = False
        Me.색상조절_라벨2.Text = "128"
        Me.색상조절_라벨2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.툴팁.SetToolTip(Me.색상조절_라벨2, "이미지레벨 조절(Ctrl : 기본값)")
        '
        '색상조절_라벨1
        '
        Me.색상조절_라벨1.BackColor = System.Drawing.Color.LightSteelBlue
        Me.색상조절_라벨1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.색상조절_라벨1.Font = New System.Drawing.Font("돋움", 9.0!)
        Me.색상조절_라벨1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.색상조절_라벨1.Location = New System.Drawing.Point(-1, 1)
        Me.색상조절_라벨1.Margin = New System.Windows.Forms.Padding(0)
        Me.색상조절_라벨1.MaxLength = 10
        Me.색상조절_라벨1.Multiline = True
        Me.색상조절_라벨1.Name = "색상조절_라벨1"
        Me.색상조절_라벨1.ShortcutsEnabled = False
        Me.색상조절_라벨1.Size = New System.Drawing.Size(21, 11)
        Me.색상조절_라벨1.TabIndex = 103
        Me.색상조절_라벨1.TabStop = False
        Me.색상조절_라벨1.Text = "0"
        Me.툴팁.SetToolTip(Me.색상조절_라벨1, "이미지레벨 조절(Ctrl : 기본값)")
        '
        '색상교체_패널
        '
        Me.색상교체_패널.Controls.Add(Me.S_배열_이미지_색상교체3_라벨)
        Me.색상교체_패널.Controls.Add(Me.S_배열_이미지_색상교체2_라벨)
        Me.색상교체_패널.Controls.Add(Me.S_배열_이미지_색상교체1_라벨)
        Me.색상교체_패널.Controls.Add(Me.S_배열_이미지_색상교체0_라벨)
        Me.색상교체_패널.Location = New System.Drawing.Point(27, 45)
        Me.색상교체_패널.Name = "색상교체_패널"
        Me.색상교체_패널.Size = New System.Drawing.Size(105, 20)
        Me.색상교체_패널.TabIndex = 103
        Me.툴팁.SetToolTip(Me.색상교체_패널, "이미지 색상교체")
        '
        'S_배열_이미지_색상교체3_라벨
        '
        Me.S_배열_이미지_색상교체3_라벨.BackColor = System.Drawing.Color.White
        Me.S_배열_이미지_색상교체3_라벨.Image = CType(resources.GetObject("S_배열_이미지_색상교체3_라벨.Image"), System.Drawing.Image)
        Me.S_배열_이미지_색상교체3_라벨.Location = New System.Drawing.Point(65, 1)
        Me.S_배열_이미지_색상교체3_라벨.Name = "S_배열_이미지_색상교체3_라벨"
        Me.S_배열_이미지_색상교체3_라벨.Size = New System.Drawing.Size(18, 18)
        Me.S_배열_이미지_색상교체3_라벨.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.S_배열_이미지_색상교체3_라벨.TabIndex = 3
        Me.S_배열_이미지_색상교체3_라벨.TabStop = False
        Me.S_배열_이미지_색상교체3_라벨.Tag = "3"
        Me.툴팁.SetToolTip(Me.S_배열_이미지_색상교체3_라벨, "색상반전")
        '
        'S_배열_이미지_색상교체2_라벨
        '
        Me.S_배열_이미지_색상교체2_라벨.BackColor = System.Drawing.Color.White
        Me.S_배열_이미지_색상교체2_라벨.Image = CType(resources.GetObject("S_배열_이미지_색상교체2_라벨.Image"), System.Drawing.Image)
        Me.S_배열_이미지_색상교체2_라벨.Location = New System.Drawing.Point(45, 1)
        Me.S_배열_이미지_색상교체2_라벨.Name = "S_배열_이미지_색상교체2_라벨"
        Me.S_배열_이미지_색상교체2_라벨.Size = New System.Drawing.Size(18, 18)
        Me.S_배열_이미지_색상교체2_라벨.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.S_배열_이미지_색상교체2_라벨.TabIndex = 2
        Me.S_배열_이미지_색상교체2_라벨.TabStop = False
        Me.S_배열_이미지_색상교체2_라벨.Tag = "2"
        Me.툴팁.SetToolTip(Me.S_배열_이미지_색상교체2_라벨, "흰색을 검정색으로 교체")
        '
        'S_배열_이미지_색상교체1_라벨
        '
        Me.S_배열_이미지_색상교체1_라벨.BackColor = System.Drawing.Color.White
        Me.S_배열_이미지_색상교체1_라벨.Image = CType(resources.GetObject("S_배열_이미지_색상교체1_라벨.Image"), System.Drawing.Image)
        Me.S_배열_이미지_색상교체1_라벨.Location = New System.Drawing.Point(25, 1)
        Me.S_배열_이미지_색상교체1_라벨.Name = "S_배열_이미지_색상교체1_라벨"
        Me.S_배열_이미지_색상교체1_라벨.Size = New System.Drawing.Size(18, 18)
        Me.S_배열_이미지_색상교체1_라벨.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.S_배열_이미지_색상교체1_라벨.TabIndex = 1
        Me.S_배열_이미지_색상교체1_라벨.TabStop = False
        Me.S_배열_이미지_색상교체1_라벨.Tag = "1"
        Me.툴팁.SetToolTip(Me.S_배열_이미지_색상교체1_라벨, "검정색을 흰색으로 교체")
        '
        'S_배열_이미지_색상교체0_라벨
        '
        Me.S_배열_이미지_색상교체0_라벨.BackColor = System.Drawing.Color.AliceBlue
        Me.S_배열_이미지_색상교체0_라벨.Image = CType(resources.GetObject("S_배열_이미지_색상교체0_라벨.Image"), System.Drawing.Image)
        Me.S_배열_이미지_색상교체0_라벨.Location = New System.Drawing.Point(1, 1)
        Me.S_배열_이미지_색상교체0_라벨.Name = "S_배열_이미지_색상교체0_라벨"
        Me.S_배열_이미지_색상교체0_라벨.Size = New System.Drawing.Size(18, 18)
        Me.S_배열_이미지_색상교체0_라벨.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.S_배열_이미지_색상교체0_라벨.TabIndex = 0
        Me.S_배열_이미지_색상교체0_라벨.TabStop = False
        Me.S_배열_이미지_색상교체0_라벨.Tag = "0"
        Me.툴팁.SetToolTip(Me.S_배열_이미지_색상교체0_라벨, "사용안함")
        '
        'S_배열_이미지_색상모드4_라벨
        '
        Me.S_배열_이미지_색상모드4_라벨.BackColor = System.Drawing.Color.White
        Me.S_배열_이미지_색상모드4_라벨.Image = CType(resources.GetObject("S_배열_이미지_색상모드4_라벨.Image"), System.Drawing.Image)
        Me.S_배열_이미지_색상모드4_라벨.Location = New System.Drawing.Point(45, 21)
        Me.S_배열_이미지_색상모드4_라벨.Name = "S_배열_이미지_색상모드4_라벨"
        Me.S_배열_이미지_색상모드4_라벨.Size = New System.Drawing.Size(18, 18)
        Me.S_배열_이미지_색상모드4_라벨.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.S_배열_이미지_색상모드4_라벨.TabIndex = 6
        Me.S_배열_이미지_색상모드4_라벨.TabStop = False
        Me.S_배열_이미지_색상모드4_라벨.Tag = "4"
        Me.툴팁.SetToolTip(Me.S_배열_이미지_색상모드4_라벨, "8색상 이미지")
        '
        'S_배열_이미지_색상모드2_라벨
        '
        Me.S_배열_이미지_색상모드2_라벨.BackColor = System.Drawing.Color.White
        Me.S_배열_이미지_색상모드2_라벨.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.S_배열_이미지_색상모드2_라벨.Image = CType(resources.GetObject("S_배열_이미지_색상모드2_라벨.Image"), System.Drawing.Image)
        Me.S_배열_이미지_색상모드2_라벨.Location = New System.Drawing.Point(45, 1)
        Me.S_배열_이미지_색상모드2_라벨.Name = "S_배열_이미지_색상모드2_라벨"
        Me.S_배열_이미지_색상모드2_라벨.Size = New System.Drawing.Size(18, 18)
        Me.S_배열_이미지_색상모드2_라벨.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.S_배열_이미지_색상모드2_라벨.TabIndex = 5
        Me.S_배열_이미지_색상모드2_라벨.TabStop = False
        Me.S_배열_이미지_색상모드2_라벨.Tag = "2"
        Me.툴팁.SetToolTip(Me.S_배열_이미지_색상모드2_라벨, "검정/흰색(흰색만) 2색상 이미지")
        '
        'S_배열_이미지_색상모드3_라벨
        '
        Me.S_배열_이미지_색상모드3_라벨.BackColor = System.Drawing.Color.White
        Me.S_배열_이미지_색상모드3_라벨.Image = CType(resources.GetObject("S_배열_이미지_색상모드3_라벨.Image"), System.Drawing.Image)
        Me.S_배열_이미지_색상모드3_라벨.Location = New System.Drawing.Point(25, 21)
        Me.S_배열_이미지_색상모드3_라벨.Name = "S_배열_이미지_색상모드3_라벨"
        Me.S_배열_이미지_색상모드3_라벨.Size = New System.Drawing.Size(18, 18)
        Me.S_배열_이미지_색상모드3_라벨.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.S_배열_이미지_색상모드3_라벨.TabIndex = 4
        Me.S_배열_이미지_색상모드3_라벨.TabStop = False
        Me.S_배열_이미지_색상모드3_라벨.Tag = "3"
        Me.툴팁.SetToolTip(Me.S_배열_이미지_색상모드3_라벨, "검정/흰색/컬러 3색상 이미지")
        '
        'S_배열_이미지_색상모드1_라벨
        '
        Me.S_배열_이미지_색상모드1_라벨.BackColor = System.Drawing.Color.White
        Me.S_배열_이미지_색상모드1_라벨.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.S_배열_이미지_색상모드1_라벨.Image = CType(resources.GetObject("S_배열_이미지_색상모드1_라벨.Image"), System.Drawing.Image)
        Me.S_배열_이미지_색상모드1_라벨.Location = New System.Drawing.Point(25, 1)
        Me.S_배열_이미지_색상모드1_라벨.Name = "S_배열_이미지_색상모드1_라벨"
        Me.S_배열_이미지_색상모드1_라벨.Size = New System.Drawing.Size(18, 18)
        Me.S_배열_이미지_색상모드1_라벨.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.S_배열_이미지_색상모드1_라벨.TabIndex = 3
        Me.S_배열_이미지_색상모드1_라벨.TabStop = False
        Me.S_배열_이미지_색상모드1_라벨.Tag = "1"
        Me.툴팁.SetToolTip(Me.S_배열_이미지_색상모드1_라벨, "검정(검정만)/흰색 2색상 이미지")
        '
        'PictureBox6
        '
        Me.PictureBox6.BackColor = System.Drawing.Color.LightSteelBlue
        Me.PictureBox6.Image = CType(resources.GetObject("PictureBox6.Image"), System.Drawing.Image)
        Me.PictureBox6.Location = New System.Drawing.Point(3, 47)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox6.TabIndex = 104
        Me.PictureBox6.TabStop = False
        Me.PictureBox6.Tag = ""
        Me.툴팁.SetToolTip(Me.PictureBox6, "이미지 색상교체")
        '
        'S_배열_이미지_색상모드0_라벨
        '
        Me.S_배열_이미지_색상모드0_라벨.BackColor = System.Drawing.Color.White
        Me.S_배열_이미지_색상모드0_라벨.Image = CType(resources.GetObject("S_배열_이미지_색상모드0_라벨.Image"), System.Drawing.Image)
        Me.S_배열_이미지_색상모드0_라벨.Location = New System.Drawing.Point(1, 1)
        Me.S_배열_이미지_색상모드0_라벨.Name = "S_배열_이미지_색상모드0_라벨"
        Me.S_배열_이미지_색상모드0_라벨.Size = New System.Drawing.Size(18, 18)
        Me.S_배열_이미지_색상모드0_라벨.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.S_배열_이미지_색상모드0_라벨.TabIndex = 7
        Me.S_배열_이미지_색상모드0_라벨.TabStop = False
        Me.S_배열_이미지_색상모드0_라벨.Tag = "0"
        Me.툴팁.SetToolTip(Me.S_배열_이미지_색상모드0_라벨, "사용안함")
        '
        'PictureBox3
        '
        Me.PictureBox3.BackColor = System.Drawing.Color.LightSteelBlue
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(3, 17)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox3.TabIndex = 102
        Me.PictureBox3.TabStop = False
        Me.PictureBox3.Tag = ""
        Me.툴팁.SetToolTip(Me.PictureBox3, "이미지레벨 조절(Ctrl : 기본값)")
        '
        'PictureBox8
        '
        Me.PictureBox8.BackColor = System.Drawing.Color.LightSteelBlue
        Me.PictureBox8.Image = CType(resources.GetObject("PictureBox8.Image"), System.Drawing.Image)
        Me.PictureBox8.Location = New System.Drawing.Point(3, 76)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox8.TabIndex = 109
        Me.PictureBox8.TabStop = False
        Me.PictureBox8.Tag = ""
        Me.툴팁.SetToolTip(Me.PictureBox8, "이미지 색상모드")
        '
        'Panel1
        '
        Me.Panel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel1.Controls.Add(Me.S_배열_이미지_색상필터1_라벨)
        Me.Panel1.Controls.Add(Me.S_배열_이미지_색상필터0_라벨)
        Me.Panel1.Location = New System.Drawing.Point(39, 9)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(70, 18)
        Me.Panel1.TabIndex = 111
        Me.툴팁.SetToolTip(Me.Panel1, "이미지 색상교체")
        Me.Panel1.Visible = False
        '
        'S_배열_이미지_색상필터1_라벨
        '
        Me.S_배열_이미지_색상필터1_라벨.BackColor = System.Drawing.Color.SlateGray
        Me.S_배열_이미지_색상필터1_라벨.Image = CType(resources.GetObject("S_배열_이미지_색상필터1_라벨.Image"), System.Drawing.Image)
        Me.S_배열_이미지_색상필터1_라벨.Location = New System.Drawing.Point(17, 1)
        Me.S_배열_이미지_색상필터1_라벨.Name = "S_배열_이미지_색상필터1_라벨"
        Me.S_배열_이미지_색상필터1_라벨.Size = New System.Drawing.Size(14, 14)
        Me.S_배열_이미지_색상필터1_라벨.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.S_배열_이미지_색상필터1_라벨.TabIndex = 1
        Me.S_배열_이미지_색상필터1_라벨.TabStop = False
        Me.S_배열_이미지_색상필터1_라벨.Tag = "1"
        Me.툴팁.SetToolTip(Me.S_배열_이미지_색상필터1_라벨, "색상필터 사용")
        '
        'S_배열_이미지_색상필터0_라벨
        '
        Me.S_배열_이미지_색상필터0_라벨.BackColor = System.Drawing.Color.AliceBlue
        Me.S_배열_이미지_색상필터0_라벨.Image = CType(resources.GetObject("S_배열_이미지_색상필터0_라벨.Image"), System.Drawing.Image)
        Me.S_배열_이미지_색상필터0_라벨.Location = New System.Drawing.Point(1, 1)
        Me.S_배열_이미지_색상필터0_라벨.Name = "S_배열_이미지_색상필터0_라벨"
        Me.S_배열_이미지_색상필터0_라벨.Size = New System.Drawing.Size(14, 14)
        Me.S_배열_이미지_색상필터0_라벨.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.S_배열_이미지_색상필터0_라벨.TabIndex = 0
        Me.S_배열_이미지_색상필터0_라벨.TabStop = False
        Me.S_배열_이미지_색상필터0_라벨.Tag = "0"
        Me.툴팁.SetToolTip(Me.S_배열_이미지_색상필터0_라벨, "사용안함")
        '
        'S_배열_이미지_유효성검사_버튼
        '
        Me.S_배열_이미지_유효성검사_버튼.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.S_배열_이미지_유효성검사_버튼.BackColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.S_배열_이미지_유효성검사_버튼.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.S_배열_이미지_유효성검사_버튼.FlatAppearance.BorderSize = 0
        Me.S_배열_이미지_유효성검사_버튼.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.S_배열_이미지_유효성검사_버튼.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.S_배열_이미지_유효성검사_버튼.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.S_배열_이미지_유효성검사_버튼.Location = New System.Drawing.Point(5, 3)
        Me.S_배열_이미지_유효성검사_버튼.Name = "S_배열_이미지_유효성검사_버튼"
        Me.S_배열_이미지_유효성검사_버튼.Size = New System.Drawing.Size(65, 21)
        Me.S_배열_이미지_유효성검사_버튼.TabIndex = 73
        Me.S_배열_이미지_유효성검사_버튼.TabStop = False
        Me.S_배열_이미지_유효성검사_버튼.Text = "유효성"
        Me.S_배열_이미지_유효성검사_버튼.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.툴팁.SetToolTip(Me.S_배열_이미지_유효성검사_버튼, "1초간격으로 10회 스샷후 색상변화값을 알림(적용후 사용하세요)")
        Me.S_배열_이미지_유효성검사_버튼.UseVisualStyleBackColor = False
        '
        'S_배열_이미지_유효성닫기_버튼
        '
        Me.S_배열_이미지_유효성닫기_버튼.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.S_배열_이미지_유효성닫기_버튼.BackColor = System.Drawing.Color.LightSteelBlue
        Me.S_배열_이미지_유효성닫기_버튼.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.S_배열_이미지_유효성닫기_버튼.ForeColor = System.Drawing.Color.LightSlateGray
        Me.S_배열_이미지_유효성닫기_버튼.Image = CType(resources.GetObject("S_배열_이미지_유효성닫기_버튼.Image"), System.Drawing.Image)
        Me.S_배열_이미지_유효성닫기_버튼.Location = New System.Drawing.Point(118, 5)
        Me.S_배열_이미지_유효성닫기_버튼.Name = "S_배열_이미지_유효성닫기_버튼"
        Me.S_배열_이미지_유효성닫기_버튼.Size = New System.Drawing.Size(16, 16)
        Me.S_배열_이미지_유효성닫기_버튼.TabIndex = 75
        Me.S_배열_이미지_유효성닫기_버튼.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.툴팁.SetToolTip(Me.S_배열_이미지_유효성닫기_버튼, "닫기")
        '
        'PictureBox13
        '
        Me.PictureBox13.BackColor = System.Drawing.Color.LightSteelBlue
        Me.PictureBox13.Image = CType(resources.GetObject("PictureBox13.Image"), System.Drawing.Image)
        Me.PictureBox13.Location = New System.Drawing.Point(3, 128)
        Me.PictureBox13.Name = "PictureBox13"
        Me.PictureBox13.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox13.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox13.TabIndex = 118
        Me.PictureBox13.TabStop = False
        Me.PictureBox13.Tag = ""
        Me.툴팁.SetToolTip(Me.PictureBox13, "이미지 필터(알파채널)")
        '
        '색상필터_패널
        '
        Me.색상필터_패널.Controls.Add(Me.S_배열_이미지_필터1_라벨)
        Me.색상필터_패널.Controls.Add(Me.S_배열_이미지_필터0_라벨)
        Me.색상필터_패널.Location = New System.Drawing.Point(27, 126)
        Me.색상필터_패널.Name = "색상필터_패널"
        Me.색상필터_패널.Size = New System.Drawing.Size(105, 20)
        Me.색상필터_패널.TabIndex = 120
        Me.툴팁.SetToolTip(Me.색상필터_패널, "이미지 필터")
        '
        'S_배열_이미지_필터1_라벨
        '
        Me.S_배열_이미지_필터1_라벨.BackColor = System.Drawing.Color.White
        Me.S_배열_이미지_필터1_라벨.Image = CType(resources.GetObject("S_배열_이미지_필터1_라벨.Image"), System.Drawing.Image)
        Me.S_배열_이미지_필터1_라벨.Location = New System.Drawing.Point(27, 1)
        Me.S_배열_이미지_필터1_라벨.Name = "S_배열_이미지_필터1_라벨"
        Me.S_배열_이미지_필터1_라벨.Size = New System.Drawing.Size(72, 18)
        Me.S_배열_이미지_필터1_라벨.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.S_배열_이미지_필터1_라벨.TabIndex = 1
        Me.S_배열_이미지_필터1_라벨.TabStop = False
        Me.S_배열_이미지_필터1_라벨.Tag = "1"
        Me.툴팁.SetToolTip(Me.S_배열_이미지_필터1_라벨, "이미지 필터(알파채널) 사용 및 편집창 온/오프")
        '
        'S_배열_이미지_필터0_라벨
        '
        Me.S_배열_이미지_필터0_라벨.BackColor = System.Drawing.Color.AliceBlue
        Me.S_배열_이미지_필터0_라벨.Image = CType(resources.GetObject("S_배열_이미지_필터0_라벨.Image"), System.Drawing.Image)
        Me.S_배열_이미지_필터0_라벨.Location = New System.Drawing.Point(1, 1)
        Me.S_배열_이미지_필터0_라벨.Name = "S_배열_이미지_필터0_라벨"
        Me.S_배열_이미지_필터0_라벨.Size = New System.Drawing.Size(18, 18)
        Me.S_배열_이미지_필터0_라벨.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.S_배열_이미지_필터0_라벨.TabIndex = 0
        Me.S_배열_이미지_필터0_라벨.TabStop = False
        Me.S_배열_이미지_필터0_라벨.Tag = "0"
        Me.툴팁.SetToolTip(Me.S_배열_이미지_필터0_라벨, "사용안함")
        '
        'S_배열_이미지_색상필터창_온오프_버튼
        '
        Me.S_배열_이미지_색상필터창_온오프_버튼.BackColor = System.Drawing.Color.SlateGray
        Me.S_배열_이미지_색상필터창_온오프_버튼.Location = New System.Drawing.Point(105, 127)
        Me.S_배열_이미지_색상필터창_온오프_버튼.Name = "S_배열_이미지_색상필터창_온오프_버튼"
        Me.S_배열_이미지_색상필터창_온오프_버튼.Size = New System.Drawing.Size(35, 29)
        Me.S_배열_이미지_색상필터창_온오프_버튼.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.S_배열_이미지_색상필터창_온오프_버튼.TabIndex = 2
        Me.S_배열_이미지_색상필터창_온오프_버튼.TabStop = False
        Me.S_배열_이미지_색상필터창_온오프_버튼.Tag = "1"
        Me.툴팁.SetToolTip(Me.S_배열_이미지_색상필터창_온오프_버튼, "색상필터 사용")
        Me.S_배열_이미지_색상필터창_온오프_버튼.Visible = False
        '
        'S_배열_이미지_색상모드5_라벨
        '
        Me.S_배열_이미지_색상모드5_라벨.BackColor = System.Drawing.Color.White
        Me.S_배열_이미지_색상모드5_라벨.Image = CType(resources.GetObject("S_배열_이미지_색상모드5_라벨.Image"), System.Drawing.Image)
        Me.S_배열_이미지_색상모드5_라벨.Location = New System.Drawing.Point(65, 1)
        Me.S_배열_이미지_색상모드5_라벨.Name = "S_배열_이미지_색상모드5_라벨"
        Me.S_배열_이미지_색상모드5_라벨.Size = New System.Drawing.Size(18, 18)
        Me.S_배열_이미지_색상모드5_라벨.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.S_배열_이미지_색상모드5_라벨.TabIndex = 8
        Me.S_배열_이미지_색상모드5_라벨.TabStop = False
        Me.S_배열_이미지_색상모드5_라벨.Tag = "5"
        Me.툴팁.SetToolTip(Me.S_배열_이미지_색상모드5_라벨, "회색 이미지")
        '
        'S_배열_이미지_색상모드6_라벨
        '
        Me.S_배열_이미지_색상모드6_라벨.BackColor = System.Drawing.Color.White
        Me.S_배열_이미지_색상모드6_라벨.Image = CType(resources.GetObject("S_배열_이미지_색상모드6_라벨.Image"), System.Drawing.Image)
        Me.S_배열_이미지_색상모드6_라벨.Location = New System.Drawing.Point(85, 1)
        Me.S_배열_이미지_색상모드6_라벨.Name = "S_배열_이미지_색상모드6_라벨"
        Me.S_배열_이미지_색상모드6_라벨.Size = New System.Drawing.Size(18, 18)
        Me.S_배열_이미지_색상모드6_라벨.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.S_배열_이미지_색상모드6_라벨.TabIndex = 9
        Me.S_배열_이미지_색상모드6_라벨.TabStop = False
        Me.S_배열_이미지_색상모드6_라벨.Tag = "6"
        Me.툴팁.SetToolTip(Me.S_배열_이미지_색상모드6_라벨, "회색 이미지(동일색상)")
        '
        'S_배열_이미지_색상_피커
        '
        Me.S_배열_이미지_색상_피커.BackColor = System.Drawing.Color.Black
        Me.S_배열_이미지_색상_피커.Location = New System.Drawing.Point(331, 29)
        Me.S_배열_이미지_색상_피커.Name = "S_배열_이미지_색상_피커"
        Me.S_배열_이미지_색상_피커.Size = New System.Drawing.Size(17, 17)
        Me.S_배열_이미지_색상_피커.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.S_배열_이미지_색상_피커.TabIndex = 104
        Me.S_배열_이미지_색상_피커.TabStop = False
        Me.S_배열_이미지_색상_피커.Tag = ""
        Me.툴팁.SetToolTip(Me.S_배열_이미지_색상_피커, "색상 가져오기(클릭) 문자인식시 문자색상")
        '
        'S_배열_이미지_색상_피커_배경
        '
        Me.S_배열_이미지_색상_피커_배경.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.S_배열_이미지_색상_피커_배경.ErrorImage = CType(resources.GetObject("S_배열_이미지_색상_피커_배경.ErrorImage"), System.Drawing.Image)
        Me.S_배열_이미지_색상_피커_배경.Location = New System.Drawing.Point(329, 27)
        Me.S_배열_이미지_색상_피커_배경.Name = "S_배열_이미지_색상_피커_배경"
        Me.S_배열_이미지_색상_피커_배경.Size = New System.Drawing.Size(21, 21)
        Me.S_배열_이미지_색상_피커_배경.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.S_배열_이미지_색상_피커_배경.TabIndex = 106
        Me.S_배열_이미지_색상_피커_배경.TabStop = False
        Me.S_배열_이미지_색상_피커_배경.Tag = ""
        Me.툴팁.SetToolTip(Me.S_배열_이미지_색상_피커_배경, "색상 가져오기(클릭)")
        '
        'S_배열_이미지_스포이드4_버튼
        '
        Me.S_배열_이미지_스포이드4_버튼.BackColor = System.Drawing.Color.FromArgb(CType(CType(146, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(173, Byte), Integer))
        Me.S_배열_이미지_스포이드4_버튼.Image = CType(resources.GetObject("S_배열_이미지_스포이드4_버튼.Image"), System.Drawing.Image)
        Me.S_배열_이미지_스포이드4_버튼.Location = New System.Drawing.Point(121, 28)
        Me.S_배열_이미지_스포이드4_버튼.Name = "S_배열_이미지_스포이드4_버튼"
        Me.S_배열_이미지_스포이드4_버튼.Size = New System.Drawing.Size(18, 18)
        Me.S_배열_이미지_스포이드4_버튼.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.S_배열_이미지_스포이드4_버튼.TabIndex = 108
        Me.S_배열_이미지_스포이드4_버튼.TabStop = False
        Me.S_배열_이미지_스포이드4_버튼.Tag = ""
        Me.툴팁.SetToolTip(Me.S_배열_이미지_스포이드4_버튼, "미니뷰에서 이미지 가져오기")
        '
        'S_배열_이미지_스포이드5_버튼
        '
        Me.S_배열_이미지_스포이드5_버튼.BackColor = System.Drawing.Color.FromArgb(CType(CType(146, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(173, Byte), Integer))
        Me.S_배열_이미지_스포이드5_버튼.Image = CType(resources.GetObject("S_배열_이미지_스포이드5_버튼.Image"), System.Drawing.Image)
        Me.S_배열_이미지_스포이드5_버튼.Location = New System.Drawing.Point(278, 28)
        Me.S_배열_이미지_스포이드5_버튼.Name = "S_배열_이미지_스포이드5_버튼"
        Me.S_배열_이미지_스포이드5_버튼.Size = New System.Drawing.Size(18, 18)
        Me.S_배열_이미지_스포이드5_버튼.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.S_배열_이미지_스포이드5_버튼.TabIndex = 109
        Me.S_배열_이미지_스포이드5_버튼.TabStop = False
        Me.S_배열_이미지_스포이드5_버튼.Tag = ""
        Me.툴팁.SetToolTip(Me.S_배열_이미지_스포이드5_버튼, "미니뷰에서 좌표 가져오기")
        '
        'PictureBox15
        '
        Me.PictureBox15.BackColor = System.Drawing.Color.FromArgb(CType(CType(146, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(173, Byte), Integer))
        Me.PictureBox15.Image = CType(resources.GetObject("PictureBox15.Image"), System.Drawing.Image)
        Me.PictureBox15.Location = New System.Drawing.Point(309, 30)
        Me.PictureBox15.Name = "PictureBox15"
        Me.PictureBox15.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox15.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox15.TabIndex = 110
        Me.PictureBox15.TabStop = False
        Me.PictureBox15.Tag = ""
        Me.툴팁.SetToolTip(Me.PictureBox15, "문자색상 지정")
        '
        'S_배열_이미지_문자검사_버튼
        '
        Me.S_배열_이미지_문자검사_버튼.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.S_배열_이미지_문자검사_버튼.BackColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.S_배열_이미지_문자검사_버튼.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.S_배열_이미지_문자검사_버튼.FlatAppearance.BorderSize = 0
        Me.S_배열_이미지_문자검사_버튼.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.S_배열_이미지_문자검사_버튼.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.S_배열_이미지_문자검사_버튼.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.S_배열_이미지_문자검사_버튼.Location = New System.Drawing.Point(73, 3)
        Me.S_배열_이미지_문자검사_버튼.Name = "S_배열_이미지_문자검사_버튼"
        Me.S_배열_이미지_문자검사_버튼.Size = New System.Drawing.Size(44, 21)
        Me.S_배열_이미지_문자검사_버튼.TabIndex = 76
        Me.S_배열_이미지_문자검사_버튼.TabStop = False
        Me.S_배열_이미지_문자검사_버튼.Text = "OCR"
        Me.툴팁.SetToolTip(Me.S_배열_이미지_문자검사_버튼, "문자인식 테스트(적용후 사용하세요)")
        Me.S_배열_이미지_문자검사_버튼.UseVisualStyleBackColor = False
        '
        'S_배열_이미지_유효성검사_서치_버튼
        '
        Me.S_배열_이미지_유효성검사_서치_버튼.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.S_배열_이미지_유효성검사_서치_버튼.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.S_배열_이미지_유효성검사_서치_버튼.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.S_배열_이미지_유효성검사_서치_버튼.FlatAppearance.BorderSize = 0
        Me.S_배열_이미지_유효성검사_서치_버튼.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.S_배열_이미지_유효성검사_서치_버튼.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.S_배열_이미지_유효성검사_서치_버튼.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.S_배열_이미지_유효성검사_서치_버튼.Location = New System.Drawing.Point(55, 6)
        Me.S_배열_이미지_유효성검사_서치_버튼.Name = "S_배열_이미지_유효성검사_서치_버튼"
        Me.S_배열_이미지_유효성검사_서치_버튼.Size = New System.Drawing.Size(13, 14)
        Me.S_배열_이미지_유효성검사_서치_버튼.TabIndex = 77
        Me.S_배열_이미지_유효성검사_서치_버튼.TabStop = False
        Me.툴팁.SetToolTip(Me.S_배열_이미지_유효성검사_서치_버튼, "서치옵션으로  유효성 검사")
        Me.S_배열_이미지_유효성검사_서치_버튼.UseVisualStyleBackColor = False
        '
        'S_배열_이미지_기준좌표_옵션
        '
        Me.S_배열_이미지_기준좌표_옵션.BackColor = System.Drawing.Color.FromArgb(CType(CType(146, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(173, Byte), Integer))
        Me.S_배열_이미지_기준좌표_옵션.Location = New System.Drawing.Point(154, 14)
        Me.S_배열_이미지_기준좌표_옵션.Name = "S_배열_이미지_기준좌표_옵션"
        Me.S_배열_이미지_기준좌표_옵션.Size = New System.Drawing.Size(22, 23)
        Me.S_배열_이미지_기준좌표_옵션.TabIndex = 75
        Me.S_배열_이미지_기준좌표_옵션.TabStop = False
        Me.S_배열_이미지_기준좌표_옵션.Tag = "1"
        Me.툴팁.SetToolTip(Me.S_배열_이미지_기준좌표_옵션, "클릭 좌표 기준점")
        Me.S_배열_이미지_기준좌표_옵션.선택기준 = 1
        '
        'S_배열_이미지_기준좌표2_옵션
        '
        Me.S_배열_이미지_기준좌표2_옵션.BackColor = System.Drawing.Color.FromArgb(CType(CType(146, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(173, Byte), Integer))
        Me.S_배열_이미지_기준좌표2_옵션.Location = New System.Drawing.Point(9, 14)
        Me.S_배열_이미지_기준좌표2_옵션.Name = "S_배열_이미지_기준좌표2_옵션"
        Me.S_배열_이미지_기준좌표2_옵션.Size = New System.Drawing.Size(22, 23)
        Me.S_배열_이미지_기준좌표2_옵션.TabIndex = 87
        Me.S_배열_이미지_기준좌표2_옵션.TabStop = False
        Me.S_배열_이미지_기준좌표2_옵션.Tag = "1"
        Me.툴팁.SetToolTip(Me.S_배열_이미지_기준좌표2_옵션, "이미지 영역 기준점")
        Me.S_배열_이미지_기준좌표2_옵션.선택기준 = 1
        '
        '이미지박스_타이틀바
        '
        Me.이미지박스_타이틀바.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.이미지박스_타이틀바.BackColor = System.Drawing.Color.LightSlateGray
        Me.이미지박스_타이틀바.Enabled = False
        Me.이미지박스_타이틀바.Location = New System.Drawing.Point(2, 2)
        Me.이미지박스_타이틀바.Name = "이미지박스_타이틀바"
        Me.이미지박스_타이틀바.Size = New System.Drawing.Size(516, 24)
        Me.이미지박스_타이틀바.TabIndex = 73
        Me.이미지박스_타이틀바.TabStop = False
        '
        '이미지박스_배경색_바탕
        '
        Me.이미지박스_배경색_바탕.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.이미지박스_배경색_바탕.BackColor = System.Drawing.Color.White
        Me.이미지박스_배경색_바탕.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.이미지박스_배경색_바탕.Enabled = False
        Me.이미지박스_배경색_바탕.Location = New System.Drawing.Point(2, 22)
        Me.이미지박스_배경색_바탕.Name = "이미지박스_배경색_바탕"
        Me.이미지박스_배경색_바탕.Size = New System.Drawing.Size(516, 489)
        Me.이미지박스_배경색_바탕.TabIndex = 78
        Me.이미지박스_배경색_바탕.TabStop = False
        '
        '리스트_패널
        '
        Me.리스트_패널.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.리스트_패널.BackColor = System.Drawing.Color.LightSteelBlue
        Me.리스트_패널.Controls.Add(Me.이미지필터_패널)
        Me.리스트_패널.Controls.Add(Me.트리드래그_패널)
        Me.리스트_패널.Controls.Add(Me.S_배열_이미지_유효성검사_패널)
        Me.리스트_패널.Controls.Add(Me.Panel3)
        Me.리스트_패널.Controls.Add(Me.Panel2)
        Me.리스트_패널.Controls.Add(Me.Label6)
        Me.리스트_패널.Controls.Add(Me.S_배열_이미지_프리뷰이펙트_패널)
        Me.리스트_패널.Controls.Add(Me.S_배열_이미지_아래_버튼)
        Me.리스트_패널.Controls.Add(Me.S_배열_이미지_위로_버튼)
        Me.리스트_패널.Controls.Add(Me.S_배열_이미지_삭제_버튼)
        Me.리스트_패널.Controls.Add(Me.S_배열_이미지_자식추가_버튼)
        Me.리스트_패널.Controls.Add(Me.S_배열_이미지_삽입_버튼)
        Me.리스트_패널.Controls.Add(Me.S_배열_이미지_추가_버튼)
        Me.리스트_패널.Controls.Add(Me.이미지리스트_트리)
        Me.리스트_패널.Controls.Add(Me.S_배열_이미지_다시찍기_버튼)
        Me.리스트_패널.Controls.Add(Me.PictureBox7)
        Me.리스트_패널.Controls.Add(Me.S_배열_이미지_프리뷰_패널)
        Me.리스트_패널.Controls.Add(Me.그룹_검색_버튼)
        Me.리스트_패널.Controls.Add(Me.그룹_검색_라벨)
        Me.리스트_패널.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.리스트_패널.Location = New System.Drawing.Point(9, 86)
        Me.리스트_패널.Name = "리스트_패널"
        Me.리스트_패널.Size = New System.Drawing.Size(502, 418)
        Me.리스트_패널.TabIndex = 83
        '
        '이미지필터_패널
        '
        Me.이미지필터_패널.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.이미지필터_패널.Location = New System.Drawing.Point(3, 320)
        Me.이미지필터_패널.Name = "이미지필터_패널"
        Me.이미지필터_패널.Size = New System.Drawing.Size(355, 93)
        Me.이미지필터_패널.TabIndex = 108
        Me.이미지필터_패널.Visible = False
        '
        '트리드래그_패널
        '
        Me.트리드래그_패널.AllowDrop = True
        Me.트리드래그_패널.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.트리드래그_패널.BackColor = System.Drawing.Color.FromArgb(CType(CType(146, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(173, Byte), Integer))
        Me.트리드래그_패널.Controls.Add(Me.Label7)
        Me.트리드래그_패널.Location = New System.Drawing.Point(92, 28)
        Me.트리드래그_패널.Name = "트리드래그_패널"
        Me.트리드래그_패널.Size = New System.Drawing.Size(20, 379)
        Me.트리드래그_패널.TabIndex = 115
        '
        'Label7
        '
        Me.Label7.Enabled = False
        Me.Label7.Location = New System.Drawing.Point(2, 24)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(15, 258)
        Me.Label7.TabIndex = 0
        Me.Label7.Text = "메" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "인" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "그" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "룹"
        '
        'S_배열_이미지_유효성검사_패널
        '
        Me.S_배열_이미지_유효성검사_패널.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.S_배열_이미지_유효성검사_패널.Controls.Add(Me.S_배열_이미지_유효성검사_서치_버튼)
        Me.S_배열_이미지_유효성검사_패널.Controls.Add(Me.S_배열_이미지_문자검사_버튼)
        Me.S_배열_이미지_유효성검사_패널.Controls.Add(Me.S_배열_이미지_유효성닫기_버튼)
        Me.S_배열_이미지_유효성검사_패널.Controls.Add(Me.S_배열_이미지_유효성검사_라벨)
        Me.S_배열_이미지_유효성검사_패널.Controls.Add(Me.S_배열_이미지_유효성검사_버튼)
        Me.S_배열_이미지_유효성검사_패널.Location = New System.Drawing.Point(361, 139)
        Me.S_배열_이미지_유효성검사_패널.Name = "S_배열_이미지_유효성검사_패널"
        Me.S_배열_이미지_유효성검사_패널.Size = New System.Drawing.Size(137, 29)
        Me.S_배열_이미지_유효성검사_패널.TabIndex = 114
        '
        'S_배열_이미지_유효성검사_라벨
        '
        Me.S_배열_이미지_유효성검사_라벨.AutoSize = True
        Me.S_배열_이미지_유효성검사_라벨.Location = New System.Drawing.Point(7, 34)
        Me.S_배열_이미지_유효성검사_라벨.Name = "S_배열_이미지_유효성검사_라벨"
        Me.S_배열_이미지_유효성검사_라벨.Size = New System.Drawing.Size(0, 12)
        Me.S_배열_이미지_유효성검사_라벨.TabIndex = 74
        '
        'Panel3
        '
        Me.Panel3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel3.Controls.Add(Me.Panel1)
        Me.Panel3.Controls.Add(Me.PictureBox9)
        Me.Panel3.Location = New System.Drawing.Point(377, 372)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(121, 33)
        Me.Panel3.TabIndex = 113
        '
        'PictureBox9
        '
        Me.PictureBox9.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox9.Location = New System.Drawing.Point(9, 6)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(110, 22)
        Me.PictureBox9.TabIndex = 110
        Me.PictureBox9.TabStop = False
        Me.PictureBox9.Visible = False
        '
        'Panel2
        '
        Me.Panel2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel2.Controls.Add(Me.색상필터_패널)
        Me.Panel2.Controls.Add(Me.PictureBox14)
        Me.Panel2.Controls.Add(Me.PictureBox13)
        Me.Panel2.Controls.Add(Me.S_배열_이미지_색상필터창_온오프_버튼)
        Me.Panel2.Controls.Add(Me.PictureBox12)
        Me.Panel2.Controls.Add(Me.PictureBox3)
        Me.Panel2.Controls.Add(Me.PictureBox8)
        Me.Panel2.Controls.Add(Me.색상조절_패널)
        Me.Panel2.Controls.Add(Me.PictureBox11)
        Me.Panel2.Controls.Add(Me.색상교체_패널)
        Me.Panel2.Controls.Add(Me.PictureBox10)
        Me.Panel2.Controls.Add(Me.PictureBox6)
        Me.Panel2.Controls.Add(Me.색상모드_패널)
        Me.Panel2.Location = New System.Drawing.Point(362, 175)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(142, 175)
        Me.Panel2.TabIndex = 112
        '
        'PictureBox14
        '
        Me.PictureBox14.BackColor = System.Drawing.Color.LightSlateGray
        Me.PictureBox14.Location = New System.Drawing.Point(1, 121)
        Me.PictureBox14.Name = "PictureBox14"
        Me.PictureBox14.Size = New System.Drawing.Size(130, 1)
        Me.PictureBox14.TabIndex = 119
        Me.PictureBox14.TabStop = False
        '
        'PictureBox12
        '
        Me.PictureBox12.BackColor = System.Drawing.Color.LightSlateGray
        Me.PictureBox12.Location = New System.Drawing.Point(1, 3)
        Me.PictureBox12.Name = "PictureBox12"
        Me.PictureBox12.Size = New System.Drawing.Size(130, 1)
        Me.PictureBox12.TabIndex = 117
        Me.PictureBox12.TabStop = False
        '
        'PictureBox11
        '
        Me.PictureBox11.BackColor = System.Drawing.Color.LightSlateGray
        Me.PictureBox11.Location = New System.Drawing.Point(1, 69)
        Me.PictureBox11.Name = "PictureBox11"
        Me.PictureBox11.Size = New System.Drawing.Size(130, 1)
        Me.PictureBox11.TabIndex = 116
        Me.PictureBox11.TabStop = False
        '
        'PictureBox10
        '
        Me.PictureBox10.BackColor = System.Drawing.Color.LightSlateGray
        Me.PictureBox10.Location = New System.Drawing.Point(1, 41)
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.Size = New System.Drawing.Size(130, 1)
        Me.PictureBox10.TabIndex = 115
        Me.PictureBox10.TabStop = False
        '
        '색상모드_패널
        '
        Me.색상모드_패널.Controls.Add(Me.S_배열_이미지_색상모드6_라벨)
        Me.색상모드_패널.Controls.Add(Me.S_배열_이미지_색상모드5_라벨)
        Me.색상모드_패널.Controls.Add(Me.S_배열_이미지_색상모드0_라벨)
        Me.색상모드_패널.Controls.Add(Me.S_배열_이미지_색상모드4_라벨)
        Me.색상모드_패널.Controls.Add(Me.S_배열_이미지_색상모드3_라벨)
        Me.색상모드_패널.Controls.Add(Me.S_배열_이미지_색상모드2_라벨)
        Me.색상모드_패널.Controls.Add(Me.S_배열_이미지_색상모드1_라벨)
        Me.색상모드_패널.Location = New System.Drawing.Point(27, 74)
        Me.색상모드_패널.Name = "색상모드_패널"
        Me.색상모드_패널.Size = New System.Drawing.Size(106, 42)
        Me.색상모드_패널.TabIndex = 105
        '
        'Label6
        '
        Me.Label6.ForeColor = System.Drawing.Color.White
        Me.Label6.Location = New System.Drawing.Point(5, 248)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(76, 52)
        Me.Label6.TabIndex = 106
        Me.Label6.Text = "드래그&&드롭 : 항목 이동  복사/붙이기  : Crrl+C, V"
        '
        '이미지리스트_트리
        '
        Me.이미지리스트_트리.AllowDrop = True
        Me.이미지리스트_트리.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.이미지리스트_트리.BackColor = System.Drawing.Color.LightSteelBlue
        Me.이미지리스트_트리.Font = New System.Drawing.Font("굴림", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.이미지리스트_트리.FullRowSelect = True
        Me.이미지리스트_트리.HideSelection = False
        Me.이미지리스트_트리.Location = New System.Drawing.Point(91, 27)
        Me.이미지리스트_트리.Name = "이미지리스트_트리"
        Me.이미지리스트_트리.Size = New System.Drawing.Size(263, 381)
        Me.이미지리스트_트리.TabIndex = 1
        Me.이미지리스트_트리.TabStop = False
        '
        'PictureBox7
        '
        Me.PictureBox7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox7.Location = New System.Drawing.Point(399, 35)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(96, 97)
        Me.PictureBox7.TabIndex = 107
        Me.PictureBox7.TabStop = False
        '
        '그룹_검색_버튼
        '
        Me.그룹_검색_버튼.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.그룹_검색_버튼.BackColor = System.Drawing.Color.Transparent
        Me.그룹_검색_버튼.FlatAppearance.BorderSize = 0
        Me.그룹_검색_버튼.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.그룹_검색_버튼.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.그룹_검색_버튼.Image = CType(resources.GetObject("그룹_검색_버튼.Image"), System.Drawing.Image)
        Me.그룹_검색_버튼.Location = New System.Drawing.Point(328, 1)
        Me.그룹_검색_버튼.Name = "그룹_검색_버튼"
        Me.그룹_검색_버튼.Size = New System.Drawing.Size(23, 26)
        Me.그룹_검색_버튼.TabIndex = 117
        Me.그룹_검색_버튼.TabStop = False
        Me.그룹_검색_버튼.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.그룹_검색_버튼.UseVisualStyleBackColor = False
        '
        '그룹_검색_라벨
        '
        Me.그룹_검색_라벨.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.그룹_검색_라벨.ImeMode = System.Windows.Forms.ImeMode.Hangul
        Me.그룹_검색_라벨.Location = New System.Drawing.Point(91, 4)
        Me.그룹_검색_라벨.Name = "그룹_검색_라벨"
        Me.그룹_검색_라벨.Size = New System.Drawing.Size(232, 21)
        Me.그룹_검색_라벨.TabIndex = 116
        '
        '좌표서브_패널
        '
        Me.좌표서브_패널.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.좌표서브_패널.BackColor = System.Drawing.Color.FromArgb(CType(CType(146, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(173, Byte), Integer))
        Me.좌표서브_패널.Controls.Add(Me.PictureBox15)
        Me.좌표서브_패널.Controls.Add(Me.S_배열_이미지_스포이드5_버튼)
        Me.좌표서브_패널.Controls.Add(Me.S_배열_이미지_스포이드4_버튼)
        Me.좌표서브_패널.Controls.Add(Me.S_배열_이미지_스포이드3_버튼)
        Me.좌표서브_패널.Controls.Add(Me.S_배열_이미지_적용_버튼)
        Me.좌표서브_패널.Controls.Add(Me.PictureBox1)
        Me.좌표서브_패널.Controls.Add(Me.S_배열_이미지_X1_라벨)
        Me.좌표서브_패널.Controls.Add(Me.S_배열_이미지_Y1_라벨)
        Me.좌표서브_패널.Controls.Add(Me.S_배열_이미지_RX_라벨)
        Me.좌표서브_패널.Controls.Add(Me.S_배열_이미지_RY_라벨)
        Me.좌표서브_패널.Controls.Add(Me.S_배열_이미지_RW_라벨)
        Me.좌표서브_패널.Controls.Add(Me.S_배열_이미지_인식률_라벨)
        Me.좌표서브_패널.Controls.Add(Me.S_배열_이미지_RH_라벨)
        Me.좌표서브_패널.Controls.Add(Me.PictureBox5)
        Me.좌표서브_패널.Controls.Add(Me.S_배열_이미지_스포이드1_버튼)
        Me.좌표서브_패널.Controls.Add(Me.PictureBox4)
        Me.좌표서브_패널.Controls.Add(Me.S_배열_이미지_기준좌표_옵션)
        Me.좌표서브_패널.Controls.Add(Me.S_배열_이미지_스포이드2_버튼)
        Me.좌표서브_패널.Controls.Add(Me.Label2)
        Me.좌표서브_패널.Controls.Add(Me.Label5)
        Me.좌표서브_패널.Controls.Add(Me.S_배열_이미지_기준좌표2_옵션)
        Me.좌표서브_패널.Controls.Add(Me.S_배열_이미지_X2_라벨)
        Me.좌표서브_패널.Controls.Add(Me.S_배열_이미지_Y2_라벨)
        Me.좌표서브_패널.Controls.Add(Me.Label4)
        Me.좌표서브_패널.Controls.Add(Me.Label1)
        Me.좌표서브_패널.Controls.Add(Me.S_배열_이미지_색상_피커)
        Me.좌표서브_패널.Controls.Add(Me.S_배열_이미지_색상_피커_배경)
        Me.좌표서브_패널.Controls.Add(Me.S_배열_이미지_색상_라벨)
        Me.좌표서브_패널.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.좌표서브_패널.Location = New System.Drawing.Point(2, 27)
        Me.좌표서브_패널.Name = "좌표서브_패널"
        Me.좌표서브_패널.Size = New System.Drawing.Size(516, 52)
        Me.좌표서브_패널.TabIndex = 44
        '
        'PictureBox5
        '
        Me.PictureBox5.BackColor = System.Drawing.Color.LightSlateGray
        Me.PictureBox5.Location = New System.Drawing.Point(301, 8)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(1, 36)
        Me.PictureBox5.TabIndex = 92
        Me.PictureBox5.TabStop = False
        '
        'PictureBox4
        '
        Me.PictureBox4.BackColor = System.Drawing.Color.LightSlateGray
        Me.PictureBox4.Location = New System.Drawing.Point(146, 9)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(1, 36)
        Me.PictureBox4.TabIndex = 91
        Me.PictureBox4.TabStop = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(146, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(173, Byte), Integer))
        Me.Label1.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(387, 10)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(18, 13)
        Me.Label1.TabIndex = 103
        Me.Label1.Text = "%"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'S_배열_이미지_색상_라벨
        '
        Me.S_배열_이미지_색상_라벨.BackColor = System.Drawing.Color.FromArgb(CType(CType(146, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(173, Byte), Integer))
        Me.S_배열_이미지_색상_라벨.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.S_배열_이미지_색상_라벨.ForeColor = System.Drawing.Color.White
        Me.S_배열_이미지_색상_라벨.Location = New System.Drawing.Point(354, 31)
        Me.S_배열_이미지_색상_라벨.Name = "S_배열_이미지_색상_라벨"
        Me.S_배열_이미지_색상_라벨.Size = New System.Drawing.Size(75, 13)
        Me.S_배열_이미지_색상_라벨.TabIndex = 105
        Me.S_배열_이미지_색상_라벨.Text = "0,0,0"
        Me.S_배열_이미지_색상_라벨.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '포커스
        '
        Me.포커스.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.포커스.Location = New System.Drawing.Point(502, 523)
        Me.포커스.Name = "포커스"
        Me.포커스.Size = New System.Drawing.Size(68, 20)
        Me.포커스.TabIndex = 84
        Me.포커스.TabStop = False
        Me.포커스.Text = "Button1"
        Me.포커스.UseVisualStyleBackColor = True
        '
        'S_배열_이미지_값_텍스트
        '
        Me.S_배열_이미지_값_텍스트.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.S_배열_이미지_값_텍스트.BackColor = System.Drawing.Color.LightSlateGray
        Me.S_배열_이미지_값_텍스트.Enabled = False
        Me.S_배열_이미지_값_텍스트.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.S_배열_이미지_값_텍스트.ForeColor = System.Drawing.Color.White
        Me.S_배열_이미지_값_텍스트.Location = New System.Drawing.Point(333, 6)
        Me.S_배열_이미지_값_텍스트.Name = "S_배열_이미지_값_텍스트"
        Me.S_배열_이미지_값_텍스트.Size = New System.Drawing.Size(133, 17)
        Me.S_배열_이미지_값_텍스트.TabIndex = 85
        Me.S_배열_이미지_값_텍스트.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '스크립_이미지박스_폼
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(90, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(520, 513)
        Me.Controls.Add(Me.이미지박스_도움말_버튼)
        Me.Controls.Add(Me.이미지박스_창닫기_버튼)
        Me.Controls.Add(Me.S_배열_이미지_값_텍스트)
        Me.Controls.Add(Me.좌표서브_패널)
        Me.Controls.Add(Me.포커스)
        Me.Controls.Add(Me.리스트_패널)
        Me.Controls.Add(Me.S_배열_이미지_값_라벨)
        Me.Controls.Add(Me.S_배열_이미지_이름_라벨)
        Me.Controls.Add(Me.S_배열_이미지_중복체크_버튼)
        Me.Controls.Add(Me.이미지박스_타이틀바)
        Me.Controls.Add(Me.이미지박스_배경색_바탕)
        Me.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.DoubleBuffered = True
        Me.ForeColor = System.Drawing.SystemColors.ControlText
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MinimumSize = New System.Drawing.Size(520, 400)
        Me.Name = "스크립_이미지박스_폼"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.Text = "이미지박스_폼"
        CType(Me.S_배열_이미지_중복체크_버튼, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.S_배열_이미지_스포이드1_버튼, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.S_배열_이미지_다시찍기_버튼, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.S_배열_이미지_프리뷰_패널, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.S_배열_이미지_스포이드2_버튼, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.S_배열_이미지_인식률_라벨, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.S_배열_이미지_스포이드3_버튼, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.이미지박스_도움말_버튼, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.S_배열_이미지_프리뷰이펙트_패널, System.ComponentModel.ISupportInitialize).EndInit()
        Me.색상조절_패널.ResumeLayout(False)
        Me.색상조절_패널.PerformLayout()
        CType(Me.색상조절_바3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.색상조절_바2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.색상조절_바1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.색상교체_패널.ResumeLayout(False)
        CType(Me.S_배열_이미지_색상교체3_라벨, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.S_배열_이미지_색상교체2_라벨, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.S_배열_이미지_색상교체1_라벨, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.S_배열_이미지_색상교체0_라벨, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.S_배열_이미지_색상모드4_라벨, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.S_배열_이미지_색상모드2_라벨, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.S_배열_이미지_색상모드3_라벨, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.S_배열_이미지_색상모드1_라벨, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.S_배열_이미지_색상모드0_라벨, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        CType(Me.S_배열_이미지_색상필터1_라벨, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.S_배열_이미지_색상필터0_라벨, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).EndInit()
        Me.색상필터_패널.ResumeLayout(False)
        CType(Me.S_배열_이미지_필터1_라벨, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.S_배열_이미지_필터0_라벨, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.S_배열_이미지_색상필터창_온오프_버튼, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.S_배열_이미지_색상모드5_라벨, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.S_배열_이미지_색상모드6_라벨, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.S_배열_이미지_색상_피커, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.S_배열_이미지_색상_피커_배경, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.S_배열_이미지_스포이드4_버튼, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.S_배열_이미지_스포이드5_버튼, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.이미지박스_타이틀바, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.이미지박스_배경색_바탕, System.ComponentModel.ISupportInitialize).EndInit()
        Me.리스트_패널.ResumeLayout(False)
        Me.리스트_패널.PerformLayout()
        Me.트리드래그_패널.ResumeLayout(False)
        Me.S_배열_이미지_유효성검사_패널.ResumeLayout(False)
        Me.S_배열_이미지_유효성검사_패널.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.색상모드_패널.ResumeLayout(False)
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.좌표서브_패널.ResumeLayout(False)
        Me.좌표서브_패널.PerformLayout()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
