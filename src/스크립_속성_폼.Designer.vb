Partial Class 스크립_속성_폼
    Inherits System.Windows.Forms.Form

    '참고: 다음 프로시저는 Windows Form 디자이너에 필요합니다.
    '수정하려면 Windows Form 디자이너를 사용하십시오.  
    '코드 편집기를 사용하여 수정하지 마십시오.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(스크립_속성_폼))
        Me.S_속성_구분1_콤보 = New System.Windows.Forms.ComboBox()
        Me.S_스크립트이름_중복확인_버튼 = New System.Windows.Forms.PictureBox()
        Me.S_속성_타입_콤보 = New System.Windows.Forms.ComboBox()
        Me.S_속성_이름_라벨 = New System.Windows.Forms.TextBox()
        Me.S_속성_스크립트_스포이드_버튼 = New System.Windows.Forms.PictureBox()
        Me.S스크립트_적용_버튼 = New System.Windows.Forms.Button()
        Me.툴팁 = New System.Windows.Forms.ToolTip(Me.components)
        Me.S_속성_스킬목록_콤보 = New System.Windows.Forms.ComboBox()
        Me.S_속성_딜레이_라벨 = New System.Windows.Forms.NumericUpDown()
        Me.S_속성_기타_검색반복횟수_라벨 = New System.Windows.Forms.NumericUpDown()
        Me.S_속성_도움말_버튼 = New System.Windows.Forms.PictureBox()
        Me.S_속성_좌표_스포이드1_버튼 = New System.Windows.Forms.PictureBox()
        Me.S_속성_좌표_스포이드2_버튼 = New System.Windows.Forms.PictureBox()
        Me.S_속성_기타_상수_체크 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.S_속성_X1_라벨 = New System.Windows.Forms.TextBox()
        Me.S_속성_Y2_라벨 = New System.Windows.Forms.TextBox()
        Me.S_속성_X2_라벨 = New System.Windows.Forms.TextBox()
        Me.S_속성_Y1_라벨 = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.S_속성_기타_수행후복귀_체크 = New System.Windows.Forms.Label()
        Me.S_속성_마우스_아이콘 = New System.Windows.Forms.Label()
        Me.S_속성_좌표_스포이드4_버튼 = New System.Windows.Forms.PictureBox()
        Me.S_속성_좌표_스포이드3_버튼 = New System.Windows.Forms.PictureBox()
        Me.S_속성_X1_라벨2 = New System.Windows.Forms.TextBox()
        Me.S_속성_Y2_라벨2 = New System.Windows.Forms.TextBox()
        Me.S_속성_X2_라벨2 = New System.Windows.Forms.TextBox()
        Me.S_속성_Y1_라벨2 = New System.Windows.Forms.TextBox()
        Me.S_속성_좌표1_옵션 = New System.Windows.Forms.RadioButton()
        Me.S_속성_좌표3_옵션 = New System.Windows.Forms.RadioButton()
        Me.S_속성_좌표2_옵션 = New System.Windows.Forms.RadioButton()
        Me.S스크립트_참고_라벨 = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.S_속성_검색옵션_콤보 = New System.Windows.Forms.ComboBox()
        Me.S_속성_로그_라벨 = New System.Windows.Forms.CheckBox()
        Me.S_속성_좌표_드래그_체크 = New System.Windows.Forms.CheckBox()
        Me.S_속성_검색타입_콤보 = New System.Windows.Forms.ComboBox()
        Me.S_속성_클릭방식_콤보 = New System.Windows.Forms.ComboBox()
        Me.S_속성_다중_스포이드 = New System.Windows.Forms.PictureBox()
        Me.S_속성_다중_좌표X = New System.Windows.Forms.TextBox()
        Me.S_속성_다중_좌표H = New System.Windows.Forms.TextBox()
        Me.S_속성_다중_좌표W = New System.Windows.Forms.TextBox()
        Me.S_속성_다중_좌표Y = New System.Windows.Forms.TextBox()
        Me.S_속성_다중_내용1 = New System.Windows.Forms.ComboBox()
        Me.S_속성_다중_내용2 = New System.Windows.Forms.ComboBox()
        Me.S_속성_다중_드래그방향 = New System.Windows.Forms.ComboBox()
        Me.S_속성_다중_세로갯수 = New System.Windows.Forms.TextBox()
        Me.S_속성_다중_가로갯수 = New System.Windows.Forms.TextBox()
        Me.S_속성_다중_드래그횟수 = New System.Windows.Forms.TextBox()
        Me.S_속성_다중_검색명령 = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.S_속성_다중_검색방향 = New System.Windows.Forms.PictureBox()
        Me.S_속성_다중_항목범위2 = New System.Windows.Forms.PictureBox()
        Me.S_속성_다중_항목범위1 = New System.Windows.Forms.PictureBox()
        Me.S_속성_다중_드래그거리 = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.S_속성_다중_비교값_콤보 = New System.Windows.Forms.ComboBox()
        Me.S_속성_다중_연산자_콤보 = New System.Windows.Forms.ComboBox()
        Me.S_속성_좌표_스포이드5_버튼 = New System.Windows.Forms.PictureBox()
        Me.S_속성_좌표4_옵션 = New System.Windows.Forms.RadioButton()
        Me.S_속성_좌표5_옵션 = New System.Windows.Forms.RadioButton()
        Me.S_속성_다중_이벤트_콤보 = New System.Windows.Forms.ComboBox()
        Me.S_속성_다중_중복_체크 = New System.Windows.Forms.CheckBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.S_속성_주석체크 = New System.Windows.Forms.CheckBox()
        Me.S_속성_다중_기준점 = New sysanex.기준좌표_컨트롤()
        Me.S_속성_기준_옵션2 = New sysanex.기준좌표_컨트롤()
        Me.S_속성_기준_옵션 = New sysanex.기준좌표_컨트롤()
        Me.S_속성_딜레이_아이콘 = New System.Windows.Forms.Label()
        Me.S_속성_기타_검색반복횟수_아이콘 = New System.Windows.Forms.Label()
        Me.S_속성_좌표목록_콤보 = New System.Windows.Forms.ComboBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.S_속성_기타_상수_아이콘 = New System.Windows.Forms.PictureBox()
        Me.S_속성_기타_수행후반복_아이콘 = New System.Windows.Forms.PictureBox()
        Me.S_속성_이미지목록_콤보 = New System.Windows.Forms.ComboBox()
        Me.S_속성_내용1_패널 = New System.Windows.Forms.Panel()
        Me.S_속성_내용1_콤보 = New System.Windows.Forms.ComboBox()
        Me.S_속성_좌표_패널 = New System.Windows.Forms.Panel()
        Me.S_속성_좌표_옵션패널 = New System.Windows.Forms.Panel()
        Me.S_속성_적용_패널 = New System.Windows.Forms.Panel()
        Me.S_속성_딜레이_패널 = New System.Windows.Forms.Panel()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.S_속성_구분1_패널 = New System.Windows.Forms.Panel()
        Me.S_속성_뽑기_패널 = New System.Windows.Forms.Panel()
        Me.S_속성_내용2_패널 = New System.Windows.Forms.Panel()
        Me.S_속성_내용2옵션_패널 = New System.Windows.Forms.Panel()
        Me.PictureBox11 = New System.Windows.Forms.PictureBox()
        Me.S_속성_내용2_콤보 = New System.Windows.Forms.ComboBox()
        Me.S_속성_기타옵션_패널 = New System.Windows.Forms.Panel()
        Me.PictureBox7 = New System.Windows.Forms.PictureBox()
        Me.S_속성_검색옵션_패널 = New System.Windows.Forms.Panel()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.S_속성_다중_패널 = New System.Windows.Forms.Panel()
        Me.S_속성_다중_패널_우 = New System.Windows.Forms.Panel()
        Me.S_속성_다중_항목범위3 = New System.Windows.Forms.PictureBox()
        Me.PictureBox10 = New System.Windows.Forms.PictureBox()
        Me.PictureBox9 = New System.Windows.Forms.PictureBox()
        Me.S_속성_다중_패널_중 = New System.Windows.Forms.Panel()
        Me.S_속성_다중_패널_좌 = New System.Windows.Forms.Panel()
        Me.PictureBox8 = New System.Windows.Forms.PictureBox()
        Me.S_속성_클릭방식_패널 = New System.Windows.Forms.Panel()
        Me.S_속성_구분2_패널 = New System.Windows.Forms.Panel()
        Me.S_속성_구분2_콤보 = New System.Windows.Forms.ComboBox()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.그룹_검색_버튼1 = New System.Windows.Forms.PictureBox()
        Me.그룹_검색_버튼2 = New System.Windows.Forms.PictureBox()
        CType(Me.S_스크립트이름_중복확인_버튼, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.S_속성_스크립트_스포이드_버튼, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.S_속성_딜레이_라벨, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.S_속성_기타_검색반복횟수_라벨, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.S_속성_도움말_버튼, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.S_속성_좌표_스포이드1_버튼, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.S_속성_좌표_스포이드2_버튼, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.S_속성_좌표_스포이드4_버튼, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.S_속성_좌표_스포이드3_버튼, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.S_속성_다중_스포이드, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.S_속성_다중_검색방향, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.S_속성_다중_항목범위2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.S_속성_다중_항목범위1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.S_속성_좌표_스포이드5_버튼, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.S_속성_기타_상수_아이콘, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.S_속성_기타_수행후반복_아이콘, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.S_속성_내용1_패널.SuspendLayout()
        Me.S_속성_좌표_패널.SuspendLayout()
        Me.S_속성_좌표_옵션패널.SuspendLayout()
        Me.S_속성_적용_패널.SuspendLayout()
        Me.S_속성_딜레이_패널.SuspendLayout()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.S_속성_구분1_패널.SuspendLayout()
        Me.S_속성_뽑기_패널.SuspendLayout()
        Me.S_속성_내용2_패널.SuspendLayout()
        Me.S_속성_내용2옵션_패널.SuspendLayout()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.S_속성_기타옵션_패널.SuspendLayout()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.S_속성_검색옵션_패널.SuspendLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.S_속성_다중_패널.SuspendLayout()
        Me.S_속성_다중_패널_우.SuspendLayout()
        CType(Me.S_속성_다중_항목범위3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.S_속성_다중_패널_중.SuspendLayout()
        Me.S_속성_다중_패널_좌.SuspendLayout()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.S_속성_클릭방식_패널.SuspendLayout()
        Me.S_속성_구분2_패널.SuspendLayout()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.그룹_검색_버튼1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.그룹_검색_버튼2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'S_속성_구분1_콤보
        '
        Me.S_속성_구분1_콤보.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.S_속성_구분1_콤보.BackColor = System.Drawing.Color.WhiteSmoke
        Me.S_속성_구분1_콤보.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.S_속성_구분1_콤보.Font = New System.Drawing.Font("돋움", 9.0!)
        Me.S_속성_구분1_콤보.FormattingEnabled = True
        Me.S_속성_구분1_콤보.Items.AddRange(New Object() {"판단처리"})
        Me.S_속성_구분1_콤보.Location = New System.Drawing.Point(6, 19)
        Me.S_속성_구분1_콤보.Name = "S_속성_구분1_콤보"
        Me.S_속성_구분1_콤보.Size = New System.Drawing.Size(51, 20)
        Me.S_속성_구분1_콤보.TabIndex = 53
        Me.S_속성_구분1_콤보.TabStop = False
        '
        'S_스크립트이름_중복확인_버튼
        '
        Me.S_스크립트이름_중복확인_버튼.BackColor = System.Drawing.Color.Transparent
        Me.S_스크립트이름_중복확인_버튼.Image = CType(resources.GetObject("S_스크립트이름_중복확인_버튼.Image"), System.Drawing.Image)
        Me.S_스크립트이름_중복확인_버튼.Location = New System.Drawing.Point(152, 1)
        Me.S_스크립트이름_중복확인_버튼.Name = "S_스크립트이름_중복확인_버튼"
        Me.S_스크립트이름_중복확인_버튼.Size = New System.Drawing.Size(17, 17)
        Me.S_스크립트이름_중복확인_버튼.TabIndex = 24
        Me.S_스크립트이름_중복확인_버튼.TabStop = False
        Me.S_스크립트이름_중복확인_버튼.Tag = ""
        Me.툴팁.SetToolTip(Me.S_스크립트이름_중복확인_버튼, "중복확인")
        '
        'S_속성_타입_콤보
        '
        Me.S_속성_타입_콤보.BackColor = System.Drawing.SystemColors.Window
        Me.S_속성_타입_콤보.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.S_속성_타입_콤보.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.S_속성_타입_콤보.ForeColor = System.Drawing.Color.Black
        Me.S_속성_타입_콤보.FormattingEnabled = True
        Me.S_속성_타입_콤보.Items.AddRange(New Object() {"서브", "클릭", "드래그", "줌", "스샷", "스샷판단", "판단", "이미지검색", "연산", "호출", "이동", "전투", "스샷클릭", "스킬"})
        Me.S_속성_타입_콤보.Location = New System.Drawing.Point(180, 20)
        Me.S_속성_타입_콤보.Name = "S_속성_타입_콤보"
        Me.S_속성_타입_콤보.Size = New System.Drawing.Size(95, 21)
        Me.S_속성_타입_콤보.TabIndex = 21
        Me.S_속성_타입_콤보.TabStop = False
        Me.툴팁.SetToolTip(Me.S_속성_타입_콤보, "스크립트 타입")
        '
        'S_속성_이름_라벨
        '
        Me.S_속성_이름_라벨.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.S_속성_이름_라벨.ImeMode = System.Windows.Forms.ImeMode.Hangul
        Me.S_속성_이름_라벨.Location = New System.Drawing.Point(9, 19)
        Me.S_속성_이름_라벨.Name = "S_속성_이름_라벨"
        Me.S_속성_이름_라벨.Size = New System.Drawing.Size(152, 22)
        Me.S_속성_이름_라벨.TabIndex = 20
        Me.S_속성_이름_라벨.TabStop = False
        Me.툴팁.SetToolTip(Me.S_속성_이름_라벨, "현재 스크립트 이름(Ctrl+T)")
        '
        'S_속성_스크립트_스포이드_버튼
        '
        Me.S_속성_스크립트_스포이드_버튼.BackColor = System.Drawing.Color.LightSlateGray
        Me.S_속성_스크립트_스포이드_버튼.ErrorImage = Nothing
        Me.S_속성_스크립트_스포이드_버튼.Image = CType(resources.GetObject("S_속성_스크립트_스포이드_버튼.Image"), System.Drawing.Image)
        Me.S_속성_스크립트_스포이드_버튼.Location = New System.Drawing.Point(1, 17)
        Me.S_속성_스크립트_스포이드_버튼.Name = "S_속성_스크립트_스포이드_버튼"
        Me.S_속성_스크립트_스포이드_버튼.Size = New System.Drawing.Size(24, 24)
        Me.S_속성_스크립트_스포이드_버튼.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.S_속성_스크립트_스포이드_버튼.TabIndex = 20
        Me.S_속성_스크립트_스포이드_버튼.TabStop = False
        Me.S_속성_스크립트_스포이드_버튼.Tag = ""
        Me.툴팁.SetToolTip(Me.S_속성_스크립트_스포이드_버튼, "이동(호출)할 위치를 지정 또는 취소")
        '
        'S스크립트_적용_버튼
        '
        Me.S스크립트_적용_버튼.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.S스크립트_적용_버튼.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.S스크립트_적용_버튼.FlatAppearance.BorderColor = System.Drawing.Color.SlateGray
        Me.S스크립트_적용_버튼.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FloralWhite
        Me.S스크립트_적용_버튼.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.S스크립트_적용_버튼.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.S스크립트_적용_버튼.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.S스크립트_적용_버튼.ForeColor = System.Drawing.Color.Black
        Me.S스크립트_적용_버튼.Image = CType(resources.GetObject("S스크립트_적용_버튼.Image"), System.Drawing.Image)
        Me.S스크립트_적용_버튼.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.S스크립트_적용_버튼.Location = New System.Drawing.Point(11, 9)
        Me.S스크립트_적용_버튼.Name = "S스크립트_적용_버튼"
        Me.S스크립트_적용_버튼.Size = New System.Drawing.Size(74, 32)
        Me.S스크립트_적용_버튼.TabIndex = 43
        Me.S스크립트_적용_버튼.TabStop = False
        Me.S스크립트_적용_버튼.Text = "적 용"
        Me.S스크립트_적용_버튼.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.툴팁.SetToolTip(Me.S스크립트_적용_버튼, "속성값 적용")
        Me.S스크립트_적용_버튼.UseVisualStyleBackColor = False
        '
        'S_속성_스킬목록_콤보
        '
        Me.S_속성_스킬목록_콤보.BackColor = System.Drawing.Color.WhiteSmoke
        Me.S_속성_스킬목록_콤보.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.S_속성_스킬목록_콤보.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.S_속성_스킬목록_콤보.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.S_속성_스킬목록_콤보.FormattingEnabled = True
        Me.S_속성_스킬목록_콤보.Location = New System.Drawing.Point(26, 163)
        Me.S_속성_스킬목록_콤보.Name = "S_속성_스킬목록_콤보"
        Me.S_속성_스킬목록_콤보.Size = New System.Drawing.Size(129, 21)
        Me.S_속성_스킬목록_콤보.TabIndex = 42
        Me.S_속성_스킬목록_콤보.TabStop = False
        Me.툴팁.SetToolTip(Me.S_속성_스킬목록_콤보, "스샷이미지를 비교할 이미지배열을 지정(배열번호를 반환)")
        '
        'S_속성_딜레이_라벨
        '
        Me.S_속성_딜레이_라벨.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.S_속성_딜레이_라벨.DecimalPlaces = 1
        Me.S_속성_딜레이_라벨.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.S_속성_딜레이_라벨.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.S_속성_딜레이_라벨.Location = New System.Drawing.Point(5, 17)
        Me.S_속성_딜레이_라벨.Maximum = New Decimal(New Integer() {60000, 0, 0, 131072})
        Me.S_속성_딜레이_라벨.Name = "S_속성_딜레이_라벨"
        Me.S_속성_딜레이_라벨.Size = New System.Drawing.Size(52, 22)
        Me.S_속성_딜레이_라벨.TabIndex = 12
        Me.S_속성_딜레이_라벨.TabStop = False
        Me.S_속성_딜레이_라벨.Tag = ""
        Me.툴팁.SetToolTip(Me.S_속성_딜레이_라벨, "스크립트 실행후 딜레이 타임(단위:초)")
        Me.S_속성_딜레이_라벨.Value = New Decimal(New Integer() {10, 0, 0, 65536})
        '
        'S_속성_기타_검색반복횟수_라벨
        '
        Me.S_속성_기타_검색반복횟수_라벨.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.S_속성_기타_검색반복횟수_라벨.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.S_속성_기타_검색반복횟수_라벨.Location = New System.Drawing.Point(6, 17)
        Me.S_속성_기타_검색반복횟수_라벨.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.S_속성_기타_검색반복횟수_라벨.Name = "S_속성_기타_검색반복횟수_라벨"
        Me.S_속성_기타_검색반복횟수_라벨.Size = New System.Drawing.Size(39, 22)
        Me.S_속성_기타_검색반복횟수_라벨.TabIndex = 48
        Me.S_속성_기타_검색반복횟수_라벨.TabStop = False
        Me.S_속성_기타_검색반복횟수_라벨.Tag = ""
        Me.툴팁.SetToolTip(Me.S_속성_기타_검색반복횟수_라벨, "이미지 검색 실패시 재검색 횟수")
        Me.S_속성_기타_검색반복횟수_라벨.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'S_속성_도움말_버튼
        '
        Me.S_속성_도움말_버튼.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.S_속성_도움말_버튼.BackColor = System.Drawing.Color.Transparent
        Me.S_속성_도움말_버튼.Image = CType(resources.GetObject("S_속성_도움말_버튼.Image"), System.Drawing.Image)
        Me.S_속성_도움말_버튼.Location = New System.Drawing.Point(266, 2)
        Me.S_속성_도움말_버튼.Name = "S_속성_도움말_버튼"
        Me.S_속성_도움말_버튼.Size = New System.Drawing.Size(17, 17)
        Me.S_속성_도움말_버튼.TabIndex = 94
        Me.S_속성_도움말_버튼.TabStop = False
        Me.S_속성_도움말_버튼.Tag = ""
        Me.툴팁.SetToolTip(Me.S_속성_도움말_버튼, "도움말")
        '
        'S_속성_좌표_스포이드1_버튼
        '
        Me.S_속성_좌표_스포이드1_버튼.BackColor = System.Drawing.Color.LightSlateGray
        Me.S_속성_좌표_스포이드1_버튼.Image = CType(resources.GetObject("S_속성_좌표_스포이드1_버튼.Image"), System.Drawing.Image)
        Me.S_속성_좌표_스포이드1_버튼.Location = New System.Drawing.Point(156, 26)
        Me.S_속성_좌표_스포이드1_버튼.Name = "S_속성_좌표_스포이드1_버튼"
        Me.S_속성_좌표_스포이드1_버튼.Size = New System.Drawing.Size(18, 18)
        Me.S_속성_좌표_스포이드1_버튼.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.S_속성_좌표_스포이드1_버튼.TabIndex = 67
        Me.S_속성_좌표_스포이드1_버튼.TabStop = False
        Me.S_속성_좌표_스포이드1_버튼.Tag = ""
        Me.툴팁.SetToolTip(Me.S_속성_좌표_스포이드1_버튼, "미니뷰에서 좌표 가져오기")
        '
        'S_속성_좌표_스포이드2_버튼
        '
        Me.S_속성_좌표_스포이드2_버튼.BackColor = System.Drawing.Color.LightSlateGray
        Me.S_속성_좌표_스포이드2_버튼.Image = CType(resources.GetObject("S_속성_좌표_스포이드2_버튼.Image"), System.Drawing.Image)
        Me.S_속성_좌표_스포이드2_버튼.Location = New System.Drawing.Point(157, 8)
        Me.S_속성_좌표_스포이드2_버튼.Name = "S_속성_좌표_스포이드2_버튼"
        Me.S_속성_좌표_스포이드2_버튼.Size = New System.Drawing.Size(16, 16)
        Me.S_속성_좌표_스포이드2_버튼.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.S_속성_좌표_스포이드2_버튼.TabIndex = 68
        Me.S_속성_좌표_스포이드2_버튼.TabStop = False
        Me.S_속성_좌표_스포이드2_버튼.Tag = ""
        Me.툴팁.SetToolTip(Me.S_속성_좌표_스포이드2_버튼, "미리보기창에서 좌표 가져오기")
        '
        'S_속성_기타_상수_체크
        '
        Me.S_속성_기타_상수_체크.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.S_속성_기타_상수_체크.BackColor = System.Drawing.Color.LightSlateGray
        Me.S_속성_기타_상수_체크.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.S_속성_기타_상수_체크.ForeColor = System.Drawing.Color.White
        Me.S_속성_기타_상수_체크.Image = CType(resources.GetObject("S_속성_기타_상수_체크.Image"), System.Drawing.Image)
        Me.S_속성_기타_상수_체크.Location = New System.Drawing.Point(101, 19)
        Me.S_속성_기타_상수_체크.Name = "S_속성_기타_상수_체크"
        Me.S_속성_기타_상수_체크.Size = New System.Drawing.Size(22, 23)
        Me.S_속성_기타_상수_체크.TabIndex = 70
        Me.S_속성_기타_상수_체크.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.툴팁.SetToolTip(Me.S_속성_기타_상수_체크, "값 입력 또는 그룹명 선택")
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.White
        Me.Label10.Location = New System.Drawing.Point(34, 11)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(15, 28)
        Me.Label10.TabIndex = 65
        Me.Label10.Text = "X" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Y"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.툴팁.SetToolTip(Me.Label10, "좌표 설정")
        '
        'S_속성_X1_라벨
        '
        Me.S_속성_X1_라벨.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.S_속성_X1_라벨.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.S_속성_X1_라벨.Location = New System.Drawing.Point(53, 9)
        Me.S_속성_X1_라벨.Name = "S_속성_X1_라벨"
        Me.S_속성_X1_라벨.Size = New System.Drawing.Size(38, 15)
        Me.S_속성_X1_라벨.TabIndex = 4
        Me.S_속성_X1_라벨.Text = "123"
        Me.S_속성_X1_라벨.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.툴팁.SetToolTip(Me.S_속성_X1_라벨, "좌표 설정")
        '
        'S_속성_Y2_라벨
        '
        Me.S_속성_Y2_라벨.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.S_속성_Y2_라벨.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.S_속성_Y2_라벨.Location = New System.Drawing.Point(116, 25)
        Me.S_속성_Y2_라벨.Name = "S_속성_Y2_라벨"
        Me.S_속성_Y2_라벨.Size = New System.Drawing.Size(38, 15)
        Me.S_속성_Y2_라벨.TabIndex = 7
        Me.S_속성_Y2_라벨.Text = "123"
        Me.S_속성_Y2_라벨.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.툴팁.SetToolTip(Me.S_속성_Y2_라벨, "좌표 설정")
        '
        'S_속성_X2_라벨
        '
        Me.S_속성_X2_라벨.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.S_속성_X2_라벨.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.S_속성_X2_라벨.Location = New System.Drawing.Point(116, 9)
        Me.S_속성_X2_라벨.Name = "S_속성_X2_라벨"
        Me.S_속성_X2_라벨.Size = New System.Drawing.Size(38, 15)
        Me.S_속성_X2_라벨.TabIndex = 6
        Me.S_속성_X2_라벨.Text = "123"
        Me.S_속성_X2_라벨.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.툴팁.SetToolTip(Me.S_속성_X2_라벨, "좌표 설정")
        '
        'S_속성_Y1_라벨
        '
        Me.S_속성_Y1_라벨.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.S_속성_Y1_라벨.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.S_속성_Y1_라벨.Location = New System.Drawing.Point(53, 25)
        Me.S_속성_Y1_라벨.Name = "S_속성_Y1_라벨"
        Me.S_속성_Y1_라벨.Size = New System.Drawing.Size(38, 15)
        Me.S_속성_Y1_라벨.TabIndex = 5
        Me.S_속성_Y1_라벨.Text = "123"
        Me.S_속성_Y1_라벨.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.툴팁.SetToolTip(Me.S_속성_Y1_라벨, "좌표 설정")
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.White
        Me.Label6.Location = New System.Drawing.Point(95, 11)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(21, 28)
        Me.Label6.TabIndex = 66
        Me.Label6.Text = "X2" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Y2"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.툴팁.SetToolTip(Me.Label6, "좌표 설정")
        '
        'S_속성_기타_수행후복귀_체크
        '
        Me.S_속성_기타_수행후복귀_체크.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.S_속성_기타_수행후복귀_체크.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.S_속성_기타_수행후복귀_체크.ForeColor = System.Drawing.Color.White
        Me.S_속성_기타_수행후복귀_체크.Image = CType(resources.GetObject("S_속성_기타_수행후복귀_체크.Image"), System.Drawing.Image)
        Me.S_속성_기타_수행후복귀_체크.Location = New System.Drawing.Point(44, 20)
        Me.S_속성_기타_수행후복귀_체크.Name = "S_속성_기타_수행후복귀_체크"
        Me.S_속성_기타_수행후복귀_체크.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.S_속성_기타_수행후복귀_체크.Size = New System.Drawing.Size(25, 17)
        Me.S_속성_기타_수행후복귀_체크.TabIndex = 49
        Me.툴팁.SetToolTip(Me.S_속성_기타_수행후복귀_체크, "클릭(드래그) 수행후 현재스크립트를 다시 수행 여부")
        '
        'S_속성_마우스_아이콘
        '
        Me.S_속성_마우스_아이콘.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.S_속성_마우스_아이콘.ForeColor = System.Drawing.Color.White
        Me.S_속성_마우스_아이콘.Image = CType(resources.GetObject("S_속성_마우스_아이콘.Image"), System.Drawing.Image)
        Me.S_속성_마우스_아이콘.Location = New System.Drawing.Point(3, 4)
        Me.S_속성_마우스_아이콘.Name = "S_속성_마우스_아이콘"
        Me.S_속성_마우스_아이콘.Size = New System.Drawing.Size(21, 18)
        Me.S_속성_마우스_아이콘.TabIndex = 72
        Me.툴팁.SetToolTip(Me.S_속성_마우스_아이콘, "조건")
        '
        'S_속성_좌표_스포이드4_버튼
        '
        Me.S_속성_좌표_스포이드4_버튼.BackColor = System.Drawing.Color.LightSlateGray
        Me.S_속성_좌표_스포이드4_버튼.Image = CType(resources.GetObject("S_속성_좌표_스포이드4_버튼.Image"), System.Drawing.Image)
        Me.S_속성_좌표_스포이드4_버튼.Location = New System.Drawing.Point(126, 9)
        Me.S_속성_좌표_스포이드4_버튼.Name = "S_속성_좌표_스포이드4_버튼"
        Me.S_속성_좌표_스포이드4_버튼.Size = New System.Drawing.Size(16, 16)
        Me.S_속성_좌표_스포이드4_버튼.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.S_속성_좌표_스포이드4_버튼.TabIndex = 77
        Me.S_속성_좌표_스포이드4_버튼.TabStop = False
        Me.S_속성_좌표_스포이드4_버튼.Tag = ""
        Me.툴팁.SetToolTip(Me.S_속성_좌표_스포이드4_버튼, "미리보기창에서 좌표 가져오기")
        '
        'S_속성_좌표_스포이드3_버튼
        '
        Me.S_속성_좌표_스포이드3_버튼.BackColor = System.Drawing.Color.LightSlateGray
        Me.S_속성_좌표_스포이드3_버튼.Image = CType(resources.GetObject("S_속성_좌표_스포이드3_버튼.Image"), System.Drawing.Image)
        Me.S_속성_좌표_스포이드3_버튼.Location = New System.Drawing.Point(69, 9)
        Me.S_속성_좌표_스포이드3_버튼.Name = "S_속성_좌표_스포이드3_버튼"
        Me.S_속성_좌표_스포이드3_버튼.Size = New System.Drawing.Size(16, 16)
        Me.S_속성_좌표_스포이드3_버튼.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.S_속성_좌표_스포이드3_버튼.TabIndex = 76
        Me.S_속성_좌표_스포이드3_버튼.TabStop = False
        Me.S_속성_좌표_스포이드3_버튼.Tag = ""
        Me.툴팁.SetToolTip(Me.S_속성_좌표_스포이드3_버튼, "미리보기창에서 좌표 가져오기")
        '
        'S_속성_X1_라벨2
        '
        Me.S_속성_X1_라벨2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.S_속성_X1_라벨2.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.S_속성_X1_라벨2.Location = New System.Drawing.Point(33, 10)
        Me.S_속성_X1_라벨2.Name = "S_속성_X1_라벨2"
        Me.S_속성_X1_라벨2.Size = New System.Drawing.Size(35, 15)
        Me.S_속성_X1_라벨2.TabIndex = 69
        Me.S_속성_X1_라벨2.Text = "123"
        Me.S_속성_X1_라벨2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.툴팁.SetToolTip(Me.S_속성_X1_라벨2, "좌표 설정")
        '
        'S_속성_Y2_라벨2
        '
        Me.S_속성_Y2_라벨2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.S_속성_Y2_라벨2.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.S_속성_Y2_라벨2.Location = New System.Drawing.Point(89, 26)
        Me.S_속성_Y2_라벨2.Name = "S_속성_Y2_라벨2"
        Me.S_속성_Y2_라벨2.Size = New System.Drawing.Size(35, 15)
        Me.S_속성_Y2_라벨2.TabIndex = 72
        Me.S_속성_Y2_라벨2.Text = "123"
        Me.S_속성_Y2_라벨2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.툴팁.SetToolTip(Me.S_속성_Y2_라벨2, "좌표 설정")
        '
        'S_속성_X2_라벨2
        '
        Me.S_속성_X2_라벨2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.S_속성_X2_라벨2.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.S_속성_X2_라벨2.Location = New System.Drawing.Point(89, 10)
        Me.S_속성_X2_라벨2.Name = "S_속성_X2_라벨2"
        Me.S_속성_X2_라벨2.Size = New System.Drawing.Size(35, 15)
        Me.S_속성_X2_라벨2.TabIndex = 71
        Me.S_속성_X2_라벨2.Text = "123"
        Me.S_속성_X2_라벨2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.툴팁.SetToolTip(Me.S_속성_X2_라벨2, "좌표 설정")
        '
        'S_속성_Y1_라벨2
        '
        Me.S_속성_Y1_라벨2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.S_속성_Y1_라벨2.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.S_속성_Y1_라벨2.Location = New System.Drawing.Point(33, 26)
        Me.S_속성_Y1_라벨2.Name = "S_속성_Y1_라벨2"
        Me.S_속성_Y1_라벨2.Size = New System.Drawing.Size(35, 15)
        Me.S_속성_Y1_라벨2.TabIndex = 70
        Me.S_속성_Y1_라벨2.Text = "123"
        Me.S_속성_Y1_라벨2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.툴팁.SetToolTip(Me.S_속성_Y1_라벨2, "좌표 설정")
        '
        'S_속성_좌표1_옵션
        '
        Me.S_속성_좌표1_옵션.AutoSize = True
        Me.S_속성_좌표1_옵션.Checked = True
        Me.S_속성_좌표1_옵션.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.S_속성_좌표1_옵션.ForeColor = System.Drawing.Color.White
        Me.S_속성_좌표1_옵션.Location = New System.Drawing.Point(30, 6)
        Me.S_속성_좌표1_옵션.Name = "S_속성_좌표1_옵션"
        Me.S_속성_좌표1_옵션.Size = New System.Drawing.Size(51, 17)
        Me.S_속성_좌표1_옵션.TabIndex = 69
        Me.S_속성_좌표1_옵션.TabStop = True
        Me.S_속성_좌표1_옵션.Text = "항상"
        Me.툴팁.SetToolTip(Me.S_속성_좌표1_옵션, "좌표 클릭/드래그")
        Me.S_속성_좌표1_옵션.UseVisualStyleBackColor = True
        '
        'S_속성_좌표3_옵션
        '
        Me.S_속성_좌표3_옵션.AutoSize = True
        Me.S_속성_좌표3_옵션.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.S_속성_좌표3_옵션.ForeColor = System.Drawing.Color.White
        Me.S_속성_좌표3_옵션.Location = New System.Drawing.Point(6, 25)
        Me.S_속성_좌표3_옵션.Name = "S_속성_좌표3_옵션"
        Me.S_속성_좌표3_옵션.Size = New System.Drawing.Size(77, 17)
        Me.S_속성_좌표3_옵션.TabIndex = 71
        Me.S_속성_좌표3_옵션.Text = "항목번호"
        Me.툴팁.SetToolTip(Me.S_속성_좌표3_옵션, "그룹명[항목번호] 위치를 클릭/드래그")
        Me.S_속성_좌표3_옵션.UseVisualStyleBackColor = True
        '
        'S_속성_좌표2_옵션
        '
        Me.S_속성_좌표2_옵션.AutoSize = True
        Me.S_속성_좌표2_옵션.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.S_속성_좌표2_옵션.ForeColor = System.Drawing.Color.White
        Me.S_속성_좌표2_옵션.Location = New System.Drawing.Point(85, 6)
        Me.S_속성_좌표2_옵션.Name = "S_속성_좌표2_옵션"
        Me.S_속성_좌표2_옵션.Size = New System.Drawing.Size(38, 17)
        Me.S_속성_좌표2_옵션.TabIndex = 70
        Me.S_속성_좌표2_옵션.Text = "참"
        Me.툴팁.SetToolTip(Me.S_속성_좌표2_옵션, "그룹명의 값이 1이상인 경우 클릭/드래그")
        Me.S_속성_좌표2_옵션.UseVisualStyleBackColor = True
        '
        'S스크립트_참고_라벨
        '
        Me.S스크립트_참고_라벨.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.S스크립트_참고_라벨.BackColor = System.Drawing.Color.FromArgb(CType(CType(160, Byte), Integer), CType(CType(170, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.S스크립트_참고_라벨.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.S스크립트_참고_라벨.Font = New System.Drawing.Font("돋움", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.S스크립트_참고_라벨.ForeColor = System.Drawing.Color.Navy
        Me.S스크립트_참고_라벨.ImeMode = System.Windows.Forms.ImeMode.Hangul
        Me.S스크립트_참고_라벨.Location = New System.Drawing.Point(48, 54)
        Me.S스크립트_참고_라벨.Name = "S스크립트_참고_라벨"
        Me.S스크립트_참고_라벨.Size = New System.Drawing.Size(1937, 13)
        Me.S스크립트_참고_라벨.TabIndex = 99
        Me.툴팁.SetToolTip(Me.S스크립트_참고_라벨, "현재 스크립트 참고사항 메모란")
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(6, 53)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(44, 15)
        Me.Label1.TabIndex = 101
        Me.Label1.Text = "참고:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.툴팁.SetToolTip(Me.Label1, "현재 스크립트 참고사항 메모란")
        '
        'S_속성_검색옵션_콤보
        '
        Me.S_속성_검색옵션_콤보.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.S_속성_검색옵션_콤보.Font = New System.Drawing.Font("돋움", 9.0!)
        Me.S_속성_검색옵션_콤보.FormattingEnabled = True
        Me.S_속성_검색옵션_콤보.Items.AddRange(New Object() {"그룹명", "단일항목", "전체항목"})
        Me.S_속성_검색옵션_콤보.Location = New System.Drawing.Point(6, 3)
        Me.S_속성_검색옵션_콤보.Name = "S_속성_검색옵션_콤보"
        Me.S_속성_검색옵션_콤보.Size = New System.Drawing.Size(74, 20)
        Me.S_속성_검색옵션_콤보.TabIndex = 97
        Me.툴팁.SetToolTip(Me.S_속성_검색옵션_콤보, "검색할 그룹 범위를 설정합니다")
        '
        'S_속성_로그_라벨
        '
        Me.S_속성_로그_라벨.ForeColor = System.Drawing.Color.White
        Me.S_속성_로그_라벨.Location = New System.Drawing.Point(62, 21)
        Me.S_속성_로그_라벨.Name = "S_속성_로그_라벨"
        Me.S_속성_로그_라벨.Size = New System.Drawing.Size(48, 15)
        Me.S_속성_로그_라벨.TabIndex = 97
        Me.S_속성_로그_라벨.TabStop = False
        Me.S_속성_로그_라벨.Text = "로그"
        Me.툴팁.SetToolTip(Me.S_속성_로그_라벨, "이 스크립트 수행시 로그에 기록합니다.")
        Me.S_속성_로그_라벨.UseVisualStyleBackColor = True
        '
        'S_속성_좌표_드래그_체크
        '
        Me.S_속성_좌표_드래그_체크.CheckAlign = System.Drawing.ContentAlignment.TopCenter
        Me.S_속성_좌표_드래그_체크.ForeColor = System.Drawing.Color.White
        Me.S_속성_좌표_드래그_체크.Location = New System.Drawing.Point(149, 14)
        Me.S_속성_좌표_드래그_체크.Name = "S_속성_좌표_드래그_체크"
        Me.S_속성_좌표_드래그_체크.Size = New System.Drawing.Size(46, 30)
        Me.S_속성_좌표_드래그_체크.TabIndex = 78
        Me.S_속성_좌표_드래그_체크.Text = "드래그"
        Me.툴팁.SetToolTip(Me.S_속성_좌표_드래그_체크, "클릭/드래그 선택")
        Me.S_속성_좌표_드래그_체크.UseVisualStyleBackColor = True
        '
        'S_속성_검색타입_콤보
        '
        Me.S_속성_검색타입_콤보.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.S_속성_검색타입_콤보.Font = New System.Drawing.Font("돋움", 9.0!)
        Me.S_속성_검색타입_콤보.FormattingEnabled = True
        Me.S_속성_검색타입_콤보.Items.AddRange(New Object() {"주변", "서치", "고정"})
        Me.S_속성_검색타입_콤보.Location = New System.Drawing.Point(6, 25)
        Me.S_속성_검색타입_콤보.Name = "S_속성_검색타입_콤보"
        Me.S_속성_검색타입_콤보.Size = New System.Drawing.Size(74, 20)
        Me.S_속성_검색타입_콤보.TabIndex = 98
        Me.툴팁.SetToolTip(Me.S_속성_검색타입_콤보, "이미지를 검색할 방법을 선택합니다.")
        '
        'S_속성_클릭방식_콤보
        '
        Me.S_속성_클릭방식_콤보.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.S_속성_클릭방식_콤보.Font = New System.Drawing.Font("돋움", 9.0!)
        Me.S_속성_클릭방식_콤보.FormattingEnabled = True
        Me.S_속성_클릭방식_콤보.Items.AddRange(New Object() {"일반", "길게", "0.1", "0.2", "0.3", "0.4", "0.5", "0.6", "0.7", "0.8", "0.9", "1.0", "1.2", "1.5", "2.0", "2.5", "3.0", "4.0", "5.0", "짧게", "0.015", "0.020", "0.025", "0.030", "0.035", "0.040", "0.050", "0.060", "0.070", "0.080", "0.090"})
        Me.S_속성_클릭방식_콤보.Location = New System.Drawing.Point(1, 19)
        Me.S_속성_클릭방식_콤보.Name = "S_속성_클릭방식_콤보"
        Me.S_속성_클릭방식_콤보.Size = New System.Drawing.Size(48, 20)
        Me.S_속성_클릭방식_콤보.TabIndex = 99
        Me.툴팁.SetToolTip(Me.S_속성_클릭방식_콤보, "마우스 눌림")
        '
        'S_속성_다중_스포이드
        '
        Me.S_속성_다중_스포이드.BackColor = System.Drawing.Color.LightSlateGray
        Me.S_속성_다중_스포이드.Image = CType(resources.GetObject("S_속성_다중_스포이드.Image"), System.Drawing.Image)
        Me.S_속성_다중_스포이드.Location = New System.Drawing.Point(106, 17)
        Me.S_속성_다중_스포이드.Name = "S_속성_다중_스포이드"
        Me.S_속성_다중_스포이드.Size = New System.Drawing.Size(16, 16)
        Me.S_속성_다중_스포이드.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.S_속성_다중_스포이드.TabIndex = 76
        Me.S_속성_다중_스포이드.TabStop = False
        Me.S_속성_다중_스포이드.Tag = ""
        Me.툴팁.SetToolTip(Me.S_속성_다중_스포이드, "미리보기창에서 좌표 가져오기")
        '
        'S_속성_다중_좌표X
        '
        Me.S_속성_다중_좌표X.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.S_속성_다중_좌표X.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.S_속성_다중_좌표X.Location = New System.Drawing.Point(36, 9)
        Me.S_속성_다중_좌표X.Name = "S_속성_다중_좌표X"
        Me.S_속성_다중_좌표X.Size = New System.Drawing.Size(33, 15)
        Me.S_속성_다중_좌표X.TabIndex = 69
        Me.S_속성_다중_좌표X.Text = "0"
        Me.S_속성_다중_좌표X.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.툴팁.SetToolTip(Me.S_속성_다중_좌표X, "멀티 영역 설정(1칸)")
        '
        'S_속성_다중_좌표H
        '
        Me.S_속성_다중_좌표H.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.S_속성_다중_좌표H.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.S_속성_다중_좌표H.Location = New System.Drawing.Point(71, 25)
        Me.S_속성_다중_좌표H.Name = "S_속성_다중_좌표H"
        Me.S_속성_다중_좌표H.Size = New System.Drawing.Size(33, 15)
        Me.S_속성_다중_좌표H.TabIndex = 72
        Me.S_속성_다중_좌표H.Text = "0"
        Me.S_속성_다중_좌표H.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.툴팁.SetToolTip(Me.S_속성_다중_좌표H, "멀티 영역 설정(1칸)")
        '
        'S_속성_다중_좌표W
        '
        Me.S_속성_다중_좌표W.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.S_속성_다중_좌표W.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.S_속성_다중_좌표W.Location = New System.Drawing.Point(71, 9)
        Me.S_속성_다중_좌표W.Name = "S_속성_다중_좌표W"
        Me.S_속성_다중_좌표W.Size = New System.Drawing.Size(33, 15)
        Me.S_속성_다중_좌표W.TabIndex = 71
        Me.S_속성_다중_좌표W.Text = "0"
        Me.S_속성_다중_좌표W.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.툴팁.SetToolTip(Me.S_속성_다중_좌표W, "멀티 영역 설정(1칸)")
        '
        'S_속성_다중_좌표Y
        '
        Me.S_속성_다중_좌표Y.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.S_속성_다중_좌표Y.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.S_속성_다중_좌표Y.Location = New System.Drawing.Point(36, 25)
        Me.S_속성_다중_좌표Y.Name = "S_속성_다중_좌표Y"
        Me.S_속성_다중_좌표Y.Size = New System.Drawing.Size(33, 15)
        Me.S_속성_다중_좌표Y.TabIndex = 70
        Me.S_속성_다중_좌표Y.Text = "0"
        Me.S_속성_다중_좌표Y.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.툴팁.SetToolTip(Me.S_속성_다중_좌표Y, "멀티 영역 설정(1칸)")
        '
        'S_속성_다중_내용1
        '
        Me.S_속성_다중_내용1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.S_속성_다중_내용1.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.S_속성_다중_내용1.FormattingEnabled = True
        Me.S_속성_다중_내용1.Items.AddRange(New Object() {"일반서브", "스킬서브"})
        Me.S_속성_다중_내용1.Location = New System.Drawing.Point(209, 2)
        Me.S_속성_다중_내용1.Name = "S_속성_다중_내용1"
        Me.S_속성_다중_내용1.Size = New System.Drawing.Size(128, 21)
        Me.S_속성_다중_내용1.TabIndex = 74
        Me.S_속성_다중_내용1.TabStop = False
        Me.툴팁.SetToolTip(Me.S_속성_다중_내용1, "메인 스샷 이미지그룹")
        '
        'S_속성_다중_내용2
        '
        Me.S_속성_다중_내용2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.S_속성_다중_내용2.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.S_속성_다중_내용2.FormattingEnabled = True
        Me.S_속성_다중_내용2.Items.AddRange(New Object() {"일반서브", "스킬서브"})
        Me.S_속성_다중_내용2.Location = New System.Drawing.Point(60, 2)
        Me.S_속성_다중_내용2.Name = "S_속성_다중_내용2"
        Me.S_속성_다중_내용2.Size = New System.Drawing.Size(117, 21)
        Me.S_속성_다중_내용2.TabIndex = 76
        Me.S_속성_다중_내용2.TabStop = False
        Me.툴팁.SetToolTip(Me.S_속성_다중_내용2, "세컨 스샷 이미지그룹")
        '
        'S_속성_다중_드래그방향
        '
        Me.S_속성_다중_드래그방향.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.S_속성_다중_드래그방향.FormattingEnabled = True
        Me.S_속성_다중_드래그방향.Items.AddRange(New Object() {"안함", "좌측", "위로"})
        Me.S_속성_다중_드래그방향.Location = New System.Drawing.Point(6, 19)
        Me.S_속성_다중_드래그방향.Name = "S_속성_다중_드래그방향"
        Me.S_속성_다중_드래그방향.Size = New System.Drawing.Size(49, 20)
        Me.S_속성_다중_드래그방향.TabIndex = 100
        Me.툴팁.SetToolTip(Me.S_속성_다중_드래그방향, "드래그방향")
        '
        'S_속성_다중_세로갯수
        '
        Me.S_속성_다중_세로갯수.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.S_속성_다중_세로갯수.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.S_속성_다중_세로갯수.Location = New System.Drawing.Point(128, 25)
        Me.S_속성_다중_세로갯수.MaxLength = 2
        Me.S_속성_다중_세로갯수.Name = "S_속성_다중_세로갯수"
        Me.S_속성_다중_세로갯수.Size = New System.Drawing.Size(23, 15)
        Me.S_속성_다중_세로갯수.TabIndex = 78
        Me.S_속성_다중_세로갯수.Text = "1"
        Me.S_속성_다중_세로갯수.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.툴팁.SetToolTip(Me.S_속성_다중_세로갯수, "세로갯수")
        '
        'S_속성_다중_가로갯수
        '
        Me.S_속성_다중_가로갯수.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.S_속성_다중_가로갯수.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.S_속성_다중_가로갯수.Location = New System.Drawing.Point(128, 9)
        Me.S_속성_다중_가로갯수.MaxLength = 2
        Me.S_속성_다중_가로갯수.Name = "S_속성_다중_가로갯수"
        Me.S_속성_다중_가로갯수.Size = New System.Drawing.Size(23, 15)
        Me.S_속성_다중_가로갯수.TabIndex = 77
        Me.S_속성_다중_가로갯수.Text = "1"
        Me.S_속성_다중_가로갯수.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.툴팁.SetToolTip(Me.S_속성_다중_가로갯수, "가로갯수")
        '
        'S_속성_다중_드래그횟수
        '
        Me.S_속성_다중_드래그횟수.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.S_속성_다중_드래그횟수.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.S_속성_다중_드래그횟수.Location = New System.Drawing.Point(94, 9)
        Me.S_속성_다중_드래그횟수.Name = "S_속성_다중_드래그횟수"
        Me.S_속성_다중_드래그횟수.Size = New System.Drawing.Size(26, 15)
        Me.S_속성_다중_드래그횟수.TabIndex = 102
        Me.S_속성_다중_드래그횟수.Text = "0"
        Me.S_속성_다중_드래그횟수.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.툴팁.SetToolTip(Me.S_속성_다중_드래그횟수, "드래그횟수")
        '
        'S_속성_다중_검색명령
        '
        Me.S_속성_다중_검색명령.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.S_속성_다중_검색명령.FormattingEnabled = True
        Me.S_속성_다중_검색명령.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20"})
        Me.S_속성_다중_검색명령.Location = New System.Drawing.Point(129, 19)
        Me.S_속성_다중_검색명령.Name = "S_속성_다중_검색명령"
        Me.S_속성_다중_검색명령.Size = New System.Drawing.Size(48, 20)
        Me.S_속성_다중_검색명령.TabIndex = 101
        Me.툴팁.SetToolTip(Me.S_속성_다중_검색명령, "연속으로 선택할 수량")
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(63, 9)
        Me.Label2.Margin = New System.Windows.Forms.Padding(0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(33, 12)
        Me.Label2.TabIndex = 107
        Me.Label2.Text = "횟수"
        Me.툴팁.SetToolTip(Me.Label2, "드래그 방향 설정")
        '
        'S_속성_다중_검색방향
        '
        Me.S_속성_다중_검색방향.ErrorImage = CType(resources.GetObject("S_속성_다중_검색방향.ErrorImage"), System.Drawing.Image)
        Me.S_속성_다중_검색방향.Image = CType(resources.GetObject("S_속성_다중_검색방향.Image"), System.Drawing.Image)
        Me.S_속성_다중_검색방향.InitialImage = CType(resources.GetObject("S_속성_다중_검색방향.InitialImage"), System.Drawing.Image)
        Me.S_속성_다중_검색방향.Location = New System.Drawing.Point(155, 14)
        Me.S_속성_다중_검색방향.Name = "S_속성_다중_검색방향"
        Me.S_속성_다중_검색방향.Size = New System.Drawing.Size(21, 21)
        Me.S_속성_다중_검색방향.TabIndex = 104
        Me.S_속성_다중_검색방향.TabStop = False
        Me.S_속성_다중_검색방향.Tag = "0"
        Me.툴팁.SetToolTip(Me.S_속성_다중_검색방향, "검색진행방향")
        '
        'S_속성_다중_항목범위2
        '
        Me.S_속성_다중_항목범위2.BackgroundImage = CType(resources.GetObject("S_속성_다중_항목범위2.BackgroundImage"), System.Drawing.Image)
        Me.S_속성_다중_항목범위2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.S_속성_다중_항목범위2.ErrorImage = CType(resources.GetObject("S_속성_다중_항목범위2.ErrorImage"), System.Drawing.Image)
        Me.S_속성_다중_항목범위2.Image = CType(resources.GetObject("S_속성_다중_항목범위2.Image"), System.Drawing.Image)
        Me.S_속성_다중_항목범위2.InitialImage = CType(resources.GetObject("S_속성_다중_항목범위2.InitialImage"), System.Drawing.Image)
        Me.S_속성_다중_항목범위2.Location = New System.Drawing.Point(40, 4)
        Me.S_속성_다중_항목범위2.Name = "S_속성_다중_항목범위2"
        Me.S_속성_다중_항목범위2.Size = New System.Drawing.Size(16, 16)
        Me.S_속성_다중_항목범위2.TabIndex = 106
        Me.S_속성_다중_항목범위2.TabStop = False
        Me.S_속성_다중_항목범위2.Tag = "0"
        Me.툴팁.SetToolTip(Me.S_속성_다중_항목범위2, "검색할 항목범위 및 문자인식")
        '
        'S_속성_다중_항목범위1
        '
        Me.S_속성_다중_항목범위1.BackgroundImage = CType(resources.GetObject("S_속성_다중_항목범위1.BackgroundImage"), System.Drawing.Image)
        Me.S_속성_다중_항목범위1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.S_속성_다중_항목범위1.ErrorImage = CType(resources.GetObject("S_속성_다중_항목범위1.ErrorImage"), System.Drawing.Image)
        Me.S_속성_다중_항목범위1.Image = CType(resources.GetObject("S_속성_다중_항목범위1.Image"), System.Drawing.Image)
        Me.S_속성_다중_항목범위1.InitialImage = CType(resources.GetObject("S_속성_다중_항목범위1.InitialImage"), System.Drawing.Image)
        Me.S_속성_다중_항목범위1.Location = New System.Drawing.Point(185, 5)
        Me.S_속성_다중_항목범위1.Name = "S_속성_다중_항목범위1"
        Me.S_속성_다중_항목범위1.Size = New System.Drawing.Size(16, 16)
        Me.S_속성_다중_항목범위1.TabIndex = 105
        Me.S_속성_다중_항목범위1.TabStop = False
        Me.S_속성_다중_항목범위1.Tag = "0"
        Me.툴팁.SetToolTip(Me.S_속성_다중_항목범위1, "검색할 항목범위")
        '
        'S_속성_다중_드래그거리
        '
        Me.S_속성_다중_드래그거리.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.S_속성_다중_드래그거리.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.S_속성_다중_드래그거리.Location = New System.Drawing.Point(94, 25)
        Me.S_속성_다중_드래그거리.Name = "S_속성_다중_드래그거리"
        Me.S_속성_다중_드래그거리.Size = New System.Drawing.Size(26, 15)
        Me.S_속성_다중_드래그거리.TabIndex = 110
        Me.S_속성_다중_드래그거리.Text = "100"
        Me.S_속성_다중_드래그거리.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.툴팁.SetToolTip(Me.S_속성_다중_드래그거리, "드래그 거리 조정(%).")
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(63, 25)
        Me.Label3.Margin = New System.Windows.Forms.Padding(0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(33, 12)
        Me.Label3.TabIndex = 111
        Me.Label3.Text = "거리"
        Me.툴팁.SetToolTip(Me.Label3, "드래그 거리 조정(%).")
        '
        'S_속성_다중_비교값_콤보
        '
        Me.S_속성_다중_비교값_콤보.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.S_속성_다중_비교값_콤보.FormattingEnabled = True
        Me.S_속성_다중_비교값_콤보.Location = New System.Drawing.Point(59, 24)
        Me.S_속성_다중_비교값_콤보.Name = "S_속성_다중_비교값_콤보"
        Me.S_속성_다중_비교값_콤보.Size = New System.Drawing.Size(119, 21)
        Me.S_속성_다중_비교값_콤보.TabIndex = 107
        Me.S_속성_다중_비교값_콤보.TabStop = False
        Me.툴팁.SetToolTip(Me.S_속성_다중_비교값_콤보, "비교값 또는 그룹명")
        '
        'S_속성_다중_연산자_콤보
        '
        Me.S_속성_다중_연산자_콤보.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.S_속성_다중_연산자_콤보.FormattingEnabled = True
        Me.S_속성_다중_연산자_콤보.Items.AddRange(New Object() {"=", ">", "<", ">=", "<=", "≠"})
        Me.S_속성_다중_연산자_콤보.Location = New System.Drawing.Point(8, 25)
        Me.S_속성_다중_연산자_콤보.Name = "S_속성_다중_연산자_콤보"
        Me.S_속성_다중_연산자_콤보.Size = New System.Drawing.Size(47, 20)
        Me.S_속성_다중_연산자_콤보.TabIndex = 108
        Me.툴팁.SetToolTip(Me.S_속성_다중_연산자_콤보, "비교연산자")
        '
        'S_속성_좌표_스포이드5_버튼
        '
        Me.S_속성_좌표_스포이드5_버튼.BackColor = System.Drawing.Color.LightSlateGray
        Me.S_속성_좌표_스포이드5_버튼.Image = CType(resources.GetObject("S_속성_좌표_스포이드5_버튼.Image"), System.Drawing.Image)
        Me.S_속성_좌표_스포이드5_버튼.Location = New System.Drawing.Point(125, 26)
        Me.S_속성_좌표_스포이드5_버튼.Name = "S_속성_좌표_스포이드5_버튼"
        Me.S_속성_좌표_스포이드5_버튼.Size = New System.Drawing.Size(18, 18)
        Me.S_속성_좌표_스포이드5_버튼.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.S_속성_좌표_스포이드5_버튼.TabIndex = 79
        Me.S_속성_좌표_스포이드5_버튼.TabStop = False
        Me.S_속성_좌표_스포이드5_버튼.Tag = ""
        Me.툴팁.SetToolTip(Me.S_속성_좌표_스포이드5_버튼, "미니뷰에서 좌표 가져오기")
        '
        'S_속성_좌표4_옵션
        '
        Me.S_속성_좌표4_옵션.AutoSize = True
        Me.S_속성_좌표4_옵션.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.S_속성_좌표4_옵션.ForeColor = System.Drawing.Color.White
        Me.S_속성_좌표4_옵션.Location = New System.Drawing.Point(85, 25)
        Me.S_속성_좌표4_옵션.Name = "S_속성_좌표4_옵션"
        Me.S_속성_좌표4_옵션.Size = New System.Drawing.Size(38, 17)
        Me.S_속성_좌표4_옵션.TabIndex = 73
        Me.S_속성_좌표4_옵션.Text = "위"
        Me.툴팁.SetToolTip(Me.S_속성_좌표4_옵션, "첫번째 항목~선택항목까지 연속 클릭/드래그")
        Me.S_속성_좌표4_옵션.UseVisualStyleBackColor = True
        '
        'S_속성_좌표5_옵션
        '
        Me.S_속성_좌표5_옵션.AutoSize = True
        Me.S_속성_좌표5_옵션.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.S_속성_좌표5_옵션.ForeColor = System.Drawing.Color.White
        Me.S_속성_좌표5_옵션.Location = New System.Drawing.Point(128, 25)
        Me.S_속성_좌표5_옵션.Name = "S_속성_좌표5_옵션"
        Me.S_속성_좌표5_옵션.Size = New System.Drawing.Size(51, 17)
        Me.S_속성_좌표5_옵션.TabIndex = 74
        Me.S_속성_좌표5_옵션.Text = "아래"
        Me.툴팁.SetToolTip(Me.S_속성_좌표5_옵션, "선택항목~ 마지막 항목까지 연속 클릭/드래그")
        Me.S_속성_좌표5_옵션.UseVisualStyleBackColor = True
        '
        'S_속성_다중_이벤트_콤보
        '
        Me.S_속성_다중_이벤트_콤보.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.S_속성_다중_이벤트_콤보.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.S_속성_다중_이벤트_콤보.FormattingEnabled = True
        Me.S_속성_다중_이벤트_콤보.Items.AddRange(New Object() {"일반서브", "스킬서브"})
        Me.S_속성_다중_이벤트_콤보.Location = New System.Drawing.Point(230, 25)
        Me.S_속성_다중_이벤트_콤보.Name = "S_속성_다중_이벤트_콤보"
        Me.S_속성_다중_이벤트_콤보.Size = New System.Drawing.Size(107, 21)
        Me.S_속성_다중_이벤트_콤보.TabIndex = 109
        Me.S_속성_다중_이벤트_콤보.TabStop = False
        Me.툴팁.SetToolTip(Me.S_속성_다중_이벤트_콤보, "팝업창 이미지 그룹(중복확인 및 대화창)")
        '
        'S_속성_다중_중복_체크
        '
        Me.S_속성_다중_중복_체크.ForeColor = System.Drawing.Color.White
        Me.S_속성_다중_중복_체크.Location = New System.Drawing.Point(185, 29)
        Me.S_속성_다중_중복_체크.Name = "S_속성_다중_중복_체크"
        Me.S_속성_다중_중복_체크.Size = New System.Drawing.Size(48, 15)
        Me.S_속성_다중_중복_체크.TabIndex = 110
        Me.S_속성_다중_중복_체크.TabStop = False
        Me.S_속성_다중_중복_체크.Text = "중복"
        Me.툴팁.SetToolTip(Me.S_속성_다중_중복_체크, "중복 이미지 선택여부(체크: 중복 선택 안함)")
        Me.S_속성_다중_중복_체크.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(7, 6)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(33, 13)
        Me.Label4.TabIndex = 109
        Me.Label4.Text = "세컨"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.툴팁.SetToolTip(Me.Label4, "세컨")
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(127, 6)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(46, 13)
        Me.Label5.TabIndex = 113
        Me.Label5.Text = "선택수"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.툴팁.SetToolTip(Me.Label5, "선택갯수 설정")
        '
        'S_속성_주석체크
        '
        Me.S_속성_주석체크.ForeColor = System.Drawing.Color.White
        Me.S_속성_주석체크.Location = New System.Drawing.Point(9, 4)
        Me.S_속성_주석체크.Name = "S_속성_주석체크"
        Me.S_속성_주석체크.Size = New System.Drawing.Size(80, 15)
        Me.S_속성_주석체크.TabIndex = 98
        Me.S_속성_주석체크.TabStop = False
        Me.S_속성_주석체크.Text = "주석처리"
        Me.툴팁.SetToolTip(Me.S_속성_주석체크, "이 스크립트를 주석처리합니다.")
        Me.S_속성_주석체크.UseVisualStyleBackColor = True
        '
        'S_속성_다중_기준점
        '
        Me.S_속성_다중_기준점.BackColor = System.Drawing.Color.LightSlateGray
        Me.S_속성_다중_기준점.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.S_속성_다중_기준점.Location = New System.Drawing.Point(6, 13)
        Me.S_속성_다중_기준점.Name = "S_속성_다중_기준점"
        Me.S_속성_다중_기준점.Size = New System.Drawing.Size(22, 23)
        Me.S_속성_다중_기준점.TabIndex = 73
        Me.S_속성_다중_기준점.Tag = "1"
        Me.툴팁.SetToolTip(Me.S_속성_다중_기준점, "좌표 기준점")
        Me.S_속성_다중_기준점.선택기준 = 1
        '
        'S_속성_기준_옵션2
        '
        Me.S_속성_기준_옵션2.BackColor = System.Drawing.Color.LightSlateGray
        Me.S_속성_기준_옵션2.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.S_속성_기준_옵션2.Location = New System.Drawing.Point(5, 15)
        Me.S_속성_기준_옵션2.Name = "S_속성_기준_옵션2"
        Me.S_속성_기준_옵션2.Size = New System.Drawing.Size(22, 23)
        Me.S_속성_기준_옵션2.TabIndex = 73
        Me.S_속성_기준_옵션2.Tag = "1"
        Me.툴팁.SetToolTip(Me.S_속성_기준_옵션2, "좌표 기준점")
        Me.S_속성_기준_옵션2.선택기준 = 1
        '
        'S_속성_기준_옵션
        '
        Me.S_속성_기준_옵션.BackColor = System.Drawing.Color.LightSlateGray
        Me.S_속성_기준_옵션.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.S_속성_기준_옵션.Location = New System.Drawing.Point(8, 12)
        Me.S_속성_기준_옵션.Name = "S_속성_기준_옵션"
        Me.S_속성_기준_옵션.Size = New System.Drawing.Size(22, 23)
        Me.S_속성_기준_옵션.TabIndex = 36
        Me.S_속성_기준_옵션.Tag = "1"
        Me.툴팁.SetToolTip(Me.S_속성_기준_옵션, "좌표 기준점")
        Me.S_속성_기준_옵션.선택기준 = 1
        '
        'S_속성_딜레이_아이콘
        '
        Me.S_속성_딜레이_아이콘.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.S_속성_딜레이_아이콘.ForeColor = System.Drawing.Color.White
        Me.S_속성_딜레이_아이콘.Image = CType(resources.GetObject("S_속성_딜레이_아이콘.Image"), System.Drawing.Image)
        Me.S_속성_딜레이_아이콘.Location = New System.Drawing.Point(1, 0)
        Me.S_속성_딜레이_아이콘.Name = "S_속성_딜레이_아이콘"
        Me.S_속성_딜레이_아이콘.Size = New System.Drawing.Size(21, 18)
        Me.S_속성_딜레이_아이콘.TabIndex = 11
        '
        'S_속성_기타_검색반복횟수_아이콘
        '
        Me.S_속성_기타_검색반복횟수_아이콘.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.S_속성_기타_검색반복횟수_아이콘.ForeColor = System.Drawing.Color.White
        Me.S_속성_기타_검색반복횟수_아이콘.Image = CType(resources.GetObject("S_속성_기타_검색반복횟수_아이콘.Image"), System.Drawing.Image)
        Me.S_속성_기타_검색반복횟수_아이콘.Location = New System.Drawing.Point(0, -1)
        Me.S_속성_기타_검색반복횟수_아이콘.Name = "S_속성_기타_검색반복횟수_아이콘"
        Me.S_속성_기타_검색반복횟수_아이콘.Size = New System.Drawing.Size(22, 18)
        Me.S_속성_기타_검색반복횟수_아이콘.TabIndex = 43
        '
        'S_속성_좌표목록_콤보
        '
        Me.S_속성_좌표목록_콤보.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.S_속성_좌표목록_콤보.FormattingEnabled = True
        Me.S_속성_좌표목록_콤보.Location = New System.Drawing.Point(26, 111)
        Me.S_속성_좌표목록_콤보.Name = "S_속성_좌표목록_콤보"
        Me.S_속성_좌표목록_콤보.Size = New System.Drawing.Size(129, 20)
        Me.S_속성_좌표목록_콤보.TabIndex = 50
        Me.S_속성_좌표목록_콤보.TabStop = False
        Me.S_속성_좌표목록_콤보.Visible = False
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.S_속성_타입_콤보)
        Me.Panel1.Controls.Add(Me.S_속성_도움말_버튼)
        Me.Panel1.Controls.Add(Me.PictureBox1)
        Me.Panel1.Controls.Add(Me.PictureBox4)
        Me.Panel1.Controls.Add(Me.S_속성_이름_라벨)
        Me.Panel1.Controls.Add(Me.S_스크립트이름_중복확인_버튼)
        Me.Panel1.Controls.Add(Me.S_속성_주석체크)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(285, 48)
        Me.Panel1.TabIndex = 56
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.DarkGray
        Me.PictureBox1.Location = New System.Drawing.Point(173, 3)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(1, 44)
        Me.PictureBox1.TabIndex = 93
        Me.PictureBox1.TabStop = False
        '
        'PictureBox4
        '
        Me.PictureBox4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox4.BackColor = System.Drawing.Color.DarkGray
        Me.PictureBox4.Location = New System.Drawing.Point(283, 3)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(1, 44)
        Me.PictureBox4.TabIndex = 92
        Me.PictureBox4.TabStop = False
        '
        'S_속성_기타_상수_아이콘
        '
        Me.S_속성_기타_상수_아이콘.BackgroundImage = CType(resources.GetObject("S_속성_기타_상수_아이콘.BackgroundImage"), System.Drawing.Image)
        Me.S_속성_기타_상수_아이콘.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.S_속성_기타_상수_아이콘.Image = CType(resources.GetObject("S_속성_기타_상수_아이콘.Image"), System.Drawing.Image)
        Me.S_속성_기타_상수_아이콘.Location = New System.Drawing.Point(26, 190)
        Me.S_속성_기타_상수_아이콘.Name = "S_속성_기타_상수_아이콘"
        Me.S_속성_기타_상수_아이콘.Size = New System.Drawing.Size(27, 29)
        Me.S_속성_기타_상수_아이콘.TabIndex = 98
        Me.S_속성_기타_상수_아이콘.TabStop = False
        '
        'S_속성_기타_수행후반복_아이콘
        '
        Me.S_속성_기타_수행후반복_아이콘.BackgroundImage = CType(resources.GetObject("S_속성_기타_수행후반복_아이콘.BackgroundImage"), System.Drawing.Image)
        Me.S_속성_기타_수행후반복_아이콘.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.S_속성_기타_수행후반복_아이콘.Image = CType(resources.GetObject("S_속성_기타_수행후반복_아이콘.Image"), System.Drawing.Image)
        Me.S_속성_기타_수행후반복_아이콘.Location = New System.Drawing.Point(26, 225)
        Me.S_속성_기타_수행후반복_아이콘.Name = "S_속성_기타_수행후반복_아이콘"
        Me.S_속성_기타_수행후반복_아이콘.Size = New System.Drawing.Size(27, 29)
        Me.S_속성_기타_수행후반복_아이콘.TabIndex = 96
        Me.S_속성_기타_수행후반복_아이콘.TabStop = False
        '
        'S_속성_이미지목록_콤보
        '
        Me.S_속성_이미지목록_콤보.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.S_속성_이미지목록_콤보.FormattingEnabled = True
        Me.S_속성_이미지목록_콤보.Location = New System.Drawing.Point(26, 137)
        Me.S_속성_이미지목록_콤보.Name = "S_속성_이미지목록_콤보"
        Me.S_속성_이미지목록_콤보.Size = New System.Drawing.Size(129, 20)
        Me.S_속성_이미지목록_콤보.TabIndex = 95
        Me.S_속성_이미지목록_콤보.TabStop = False
        Me.S_속성_이미지목록_콤보.Visible = False
        '
        'S_속성_내용1_패널
        '
        Me.S_속성_내용1_패널.BackColor = System.Drawing.Color.LightSlateGray
        Me.S_속성_내용1_패널.Controls.Add(Me.그룹_검색_버튼1)
        Me.S_속성_내용1_패널.Controls.Add(Me.S_속성_내용1_콤보)
        Me.S_속성_내용1_패널.Dock = System.Windows.Forms.DockStyle.Left
        Me.S_속성_내용1_패널.Location = New System.Drawing.Point(285, 0)
        Me.S_속성_내용1_패널.Name = "S_속성_내용1_패널"
        Me.S_속성_내용1_패널.Size = New System.Drawing.Size(78, 48)
        Me.S_속성_내용1_패널.TabIndex = 57
        '
        'S_속성_내용1_콤보
        '
        Me.S_속성_내용1_콤보.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.S_속성_내용1_콤보.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.S_속성_내용1_콤보.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.S_속성_내용1_콤보.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.S_속성_내용1_콤보.FormattingEnabled = True
        Me.S_속성_내용1_콤보.Items.AddRange(New Object() {"일반서브", "스킬서브"})
        Me.S_속성_내용1_콤보.Location = New System.Drawing.Point(5, 19)
        Me.S_속성_내용1_콤보.Name = "S_속성_내용1_콤보"
        Me.S_속성_내용1_콤보.Size = New System.Drawing.Size(66, 21)
        Me.S_속성_내용1_콤보.TabIndex = 14
        Me.S_속성_내용1_콤보.TabStop = False
        '
        'S_속성_좌표_패널
        '
        Me.S_속성_좌표_패널.BackColor = System.Drawing.Color.LightSlateGray
        Me.S_속성_좌표_패널.Controls.Add(Me.S_속성_좌표_옵션패널)
        Me.S_속성_좌표_패널.Controls.Add(Me.S_속성_좌표_스포이드2_버튼)
        Me.S_속성_좌표_패널.Controls.Add(Me.S_속성_좌표_스포이드1_버튼)
        Me.S_속성_좌표_패널.Controls.Add(Me.Label10)
        Me.S_속성_좌표_패널.Controls.Add(Me.S_속성_기준_옵션)
        Me.S_속성_좌표_패널.Controls.Add(Me.S_속성_X1_라벨)
        Me.S_속성_좌표_패널.Controls.Add(Me.S_속성_Y2_라벨)
        Me.S_속성_좌표_패널.Controls.Add(Me.S_속성_X2_라벨)
        Me.S_속성_좌표_패널.Controls.Add(Me.S_속성_Y1_라벨)
        Me.S_속성_좌표_패널.Controls.Add(Me.Label6)
        Me.S_속성_좌표_패널.Dock = System.Windows.Forms.DockStyle.Left
        Me.S_속성_좌표_패널.Location = New System.Drawing.Point(562, 0)
        Me.S_속성_좌표_패널.Name = "S_속성_좌표_패널"
        Me.S_속성_좌표_패널.Size = New System.Drawing.Size(180, 48)
        Me.S_속성_좌표_패널.TabIndex = 58
        '
        'S_속성_좌표_옵션패널
        '
        Me.S_속성_좌표_옵션패널.Controls.Add(Me.S_속성_마우스_아이콘)
        Me.S_속성_좌표_옵션패널.Controls.Add(Me.S_속성_좌표1_옵션)
        Me.S_속성_좌표_옵션패널.Controls.Add(Me.S_속성_좌표2_옵션)
        Me.S_속성_좌표_옵션패널.Controls.Add(Me.S_속성_좌표5_옵션)
        Me.S_속성_좌표_옵션패널.Controls.Add(Me.S_속성_좌표4_옵션)
        Me.S_속성_좌표_옵션패널.Controls.Add(Me.S_속성_좌표3_옵션)
        Me.S_속성_좌표_옵션패널.Location = New System.Drawing.Point(0, 47)
        Me.S_속성_좌표_옵션패널.Name = "S_속성_좌표_옵션패널"
        Me.S_속성_좌표_옵션패널.Size = New System.Drawing.Size(178, 47)
        Me.S_속성_좌표_옵션패널.TabIndex = 72
        Me.S_속성_좌표_옵션패널.Visible = False
        '
        'S_속성_적용_패널
        '
        Me.S_속성_적용_패널.BackColor = System.Drawing.Color.LightSlateGray
        Me.S_속성_적용_패널.Controls.Add(Me.S스크립트_적용_버튼)
        Me.S_속성_적용_패널.Dock = System.Windows.Forms.DockStyle.Left
        Me.S_속성_적용_패널.Location = New System.Drawing.Point(1848, 0)
        Me.S_속성_적용_패널.Name = "S_속성_적용_패널"
        Me.S_속성_적용_패널.Size = New System.Drawing.Size(92, 48)
        Me.S_속성_적용_패널.TabIndex = 64
        '
        'S_속성_딜레이_패널
        '
        Me.S_속성_딜레이_패널.BackColor = System.Drawing.Color.LightSlateGray
        Me.S_속성_딜레이_패널.Controls.Add(Me.PictureBox5)
        Me.S_속성_딜레이_패널.Controls.Add(Me.PictureBox2)
        Me.S_속성_딜레이_패널.Controls.Add(Me.S_속성_딜레이_라벨)
        Me.S_속성_딜레이_패널.Controls.Add(Me.S_속성_딜레이_아이콘)
        Me.S_속성_딜레이_패널.Controls.Add(Me.S_속성_로그_라벨)
        Me.S_속성_딜레이_패널.Dock = System.Windows.Forms.DockStyle.Left
        Me.S_속성_딜레이_패널.Location = New System.Drawing.Point(1738, 0)
        Me.S_속성_딜레이_패널.Name = "S_속성_딜레이_패널"
        Me.S_속성_딜레이_패널.Size = New System.Drawing.Size(110, 48)
        Me.S_속성_딜레이_패널.TabIndex = 63
        '
        'PictureBox5
        '
        Me.PictureBox5.BackColor = System.Drawing.Color.DarkGray
        Me.PictureBox5.Location = New System.Drawing.Point(1, 3)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(1, 44)
        Me.PictureBox5.TabIndex = 95
        Me.PictureBox5.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox2.BackColor = System.Drawing.Color.DarkGray
        Me.PictureBox2.Location = New System.Drawing.Point(107, 3)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(1, 44)
        Me.PictureBox2.TabIndex = 94
        Me.PictureBox2.TabStop = False
        '
        'S_속성_구분1_패널
        '
        Me.S_속성_구분1_패널.BackColor = System.Drawing.Color.LightSlateGray
        Me.S_속성_구분1_패널.Controls.Add(Me.S_속성_구분1_콤보)
        Me.S_속성_구분1_패널.Dock = System.Windows.Forms.DockStyle.Left
        Me.S_속성_구분1_패널.Location = New System.Drawing.Point(390, 0)
        Me.S_속성_구분1_패널.Name = "S_속성_구분1_패널"
        Me.S_속성_구분1_패널.Size = New System.Drawing.Size(63, 48)
        Me.S_속성_구분1_패널.TabIndex = 60
        '
        'S_속성_뽑기_패널
        '
        Me.S_속성_뽑기_패널.BackColor = System.Drawing.Color.LightSlateGray
        Me.S_속성_뽑기_패널.Controls.Add(Me.S_속성_스크립트_스포이드_버튼)
        Me.S_속성_뽑기_패널.Dock = System.Windows.Forms.DockStyle.Left
        Me.S_속성_뽑기_패널.Location = New System.Drawing.Point(363, 0)
        Me.S_속성_뽑기_패널.Name = "S_속성_뽑기_패널"
        Me.S_속성_뽑기_패널.Size = New System.Drawing.Size(27, 48)
        Me.S_속성_뽑기_패널.TabIndex = 59
        '
        'S_속성_내용2_패널
        '
        Me.S_속성_내용2_패널.BackColor = System.Drawing.Color.LightSlateGray
        Me.S_속성_내용2_패널.Controls.Add(Me.그룹_검색_버튼2)
        Me.S_속성_내용2_패널.Controls.Add(Me.S_속성_내용2옵션_패널)
        Me.S_속성_내용2_패널.Controls.Add(Me.S_속성_기타_상수_체크)
        Me.S_속성_내용2_패널.Controls.Add(Me.S_속성_내용2_콤보)
        Me.S_속성_내용2_패널.Dock = System.Windows.Forms.DockStyle.Left
        Me.S_속성_내용2_패널.Location = New System.Drawing.Point(827, 0)
        Me.S_속성_내용2_패널.Name = "S_속성_내용2_패널"
        Me.S_속성_내용2_패널.Size = New System.Drawing.Size(127, 48)
        Me.S_속성_내용2_패널.TabIndex = 61
        '
        'S_속성_내용2옵션_패널
        '
        Me.S_속성_내용2옵션_패널.Controls.Add(Me.PictureBox11)
        Me.S_속성_내용2옵션_패널.Controls.Add(Me.S_속성_좌표_스포이드5_버튼)
        Me.S_속성_내용2옵션_패널.Controls.Add(Me.S_속성_좌표_드래그_체크)
        Me.S_속성_내용2옵션_패널.Controls.Add(Me.S_속성_좌표_스포이드4_버튼)
        Me.S_속성_내용2옵션_패널.Controls.Add(Me.S_속성_좌표_스포이드3_버튼)
        Me.S_속성_내용2옵션_패널.Controls.Add(Me.S_속성_기준_옵션2)
        Me.S_속성_내용2옵션_패널.Controls.Add(Me.S_속성_X1_라벨2)
        Me.S_속성_내용2옵션_패널.Controls.Add(Me.S_속성_Y2_라벨2)
        Me.S_속성_내용2옵션_패널.Controls.Add(Me.S_속성_X2_라벨2)
        Me.S_속성_내용2옵션_패널.Controls.Add(Me.S_속성_Y1_라벨2)
        Me.S_속성_내용2옵션_패널.Location = New System.Drawing.Point(0, 46)
        Me.S_속성_내용2옵션_패널.Name = "S_속성_내용2옵션_패널"
        Me.S_속성_내용2옵션_패널.Size = New System.Drawing.Size(193, 51)
        Me.S_속성_내용2옵션_패널.TabIndex = 73
        Me.S_속성_내용2옵션_패널.Visible = False
        '
        'PictureBox11
        '
        Me.PictureBox11.BackColor = System.Drawing.Color.DarkGray
        Me.PictureBox11.Location = New System.Drawing.Point(1, 2)
        Me.PictureBox11.Name = "PictureBox11"
        Me.PictureBox11.Size = New System.Drawing.Size(1, 40)
        Me.PictureBox11.TabIndex = 103
        Me.PictureBox11.TabStop = False
        '
        'S_속성_내용2_콤보
        '
        Me.S_속성_내용2_콤보.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.S_속성_내용2_콤보.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.S_속성_내용2_콤보.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.S_속성_내용2_콤보.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.S_속성_내용2_콤보.FormattingEnabled = True
        Me.S_속성_내용2_콤보.Items.AddRange(New Object() {"일반서브", "스킬서브"})
        Me.S_속성_내용2_콤보.Location = New System.Drawing.Point(5, 19)
        Me.S_속성_내용2_콤보.Name = "S_속성_내용2_콤보"
        Me.S_속성_내용2_콤보.Size = New System.Drawing.Size(92, 21)
        Me.S_속성_내용2_콤보.TabIndex = 67
        Me.S_속성_내용2_콤보.TabStop = False
        '
        'S_속성_기타옵션_패널
        '
        Me.S_속성_기타옵션_패널.BackColor = System.Drawing.Color.LightSlateGray
        Me.S_속성_기타옵션_패널.Controls.Add(Me.PictureBox7)
        Me.S_속성_기타옵션_패널.Controls.Add(Me.S_속성_기타_검색반복횟수_라벨)
        Me.S_속성_기타옵션_패널.Controls.Add(Me.S_속성_기타_검색반복횟수_아이콘)
        Me.S_속성_기타옵션_패널.Controls.Add(Me.S_속성_기타_수행후복귀_체크)
        Me.S_속성_기타옵션_패널.Dock = System.Windows.Forms.DockStyle.Left
        Me.S_속성_기타옵션_패널.Location = New System.Drawing.Point(1664, 0)
        Me.S_속성_기타옵션_패널.Name = "S_속성_기타옵션_패널"
        Me.S_속성_기타옵션_패널.Size = New System.Drawing.Size(74, 48)
        Me.S_속성_기타옵션_패널.TabIndex = 62
        '
        'PictureBox7
        '
        Me.PictureBox7.BackColor = System.Drawing.Color.DarkGray
        Me.PictureBox7.Location = New System.Drawing.Point(1, 3)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(1, 44)
        Me.PictureBox7.TabIndex = 96
        Me.PictureBox7.TabStop = False
        '
        'S_속성_검색옵션_패널
        '
        Me.S_속성_검색옵션_패널.BackColor = System.Drawing.Color.LightSlateGray
        Me.S_속성_검색옵션_패널.Controls.Add(Me.S_속성_검색타입_콤보)
        Me.S_속성_검색옵션_패널.Controls.Add(Me.S_속성_검색옵션_콤보)
        Me.S_속성_검색옵션_패널.Controls.Add(Me.PictureBox3)
        Me.S_속성_검색옵션_패널.Dock = System.Windows.Forms.DockStyle.Left
        Me.S_속성_검색옵션_패널.Location = New System.Drawing.Point(742, 0)
        Me.S_속성_검색옵션_패널.Name = "S_속성_검색옵션_패널"
        Me.S_속성_검색옵션_패널.Size = New System.Drawing.Size(85, 48)
        Me.S_속성_검색옵션_패널.TabIndex = 61
        '
        'PictureBox3
        '
        Me.PictureBox3.BackColor = System.Drawing.Color.DarkGray
        Me.PictureBox3.Location = New System.Drawing.Point(1, 3)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(1, 44)
        Me.PictureBox3.TabIndex = 95
        Me.PictureBox3.TabStop = False
        '
        'Panel2
        '
        Me.Panel2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel2.Controls.Add(Me.S_속성_적용_패널)
        Me.Panel2.Controls.Add(Me.S_속성_딜레이_패널)
        Me.Panel2.Controls.Add(Me.S_속성_기타옵션_패널)
        Me.Panel2.Controls.Add(Me.S_속성_다중_패널)
        Me.Panel2.Controls.Add(Me.S_속성_내용2_패널)
        Me.Panel2.Controls.Add(Me.S_속성_검색옵션_패널)
        Me.Panel2.Controls.Add(Me.S_속성_좌표_패널)
        Me.Panel2.Controls.Add(Me.S_속성_클릭방식_패널)
        Me.Panel2.Controls.Add(Me.S_속성_구분2_패널)
        Me.Panel2.Controls.Add(Me.S_속성_구분1_패널)
        Me.Panel2.Controls.Add(Me.S_속성_뽑기_패널)
        Me.Panel2.Controls.Add(Me.S_속성_내용1_패널)
        Me.Panel2.Controls.Add(Me.Panel1)
        Me.Panel2.Location = New System.Drawing.Point(0, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(1993, 48)
        Me.Panel2.TabIndex = 66
        '
        'S_속성_다중_패널
        '
        Me.S_속성_다중_패널.BackColor = System.Drawing.Color.SlateGray
        Me.S_속성_다중_패널.Controls.Add(Me.S_속성_다중_패널_우)
        Me.S_속성_다중_패널.Controls.Add(Me.S_속성_다중_패널_중)
        Me.S_속성_다중_패널.Controls.Add(Me.S_속성_다중_패널_좌)
        Me.S_속성_다중_패널.Dock = System.Windows.Forms.DockStyle.Left
        Me.S_속성_다중_패널.Location = New System.Drawing.Point(954, 0)
        Me.S_속성_다중_패널.Name = "S_속성_다중_패널"
        Me.S_속성_다중_패널.Size = New System.Drawing.Size(710, 48)
        Me.S_속성_다중_패널.TabIndex = 67
        '
        'S_속성_다중_패널_우
        '
        Me.S_속성_다중_패널_우.BackColor = System.Drawing.Color.SlateGray
        Me.S_속성_다중_패널_우.Controls.Add(Me.S_속성_다중_드래그거리)
        Me.S_속성_다중_패널_우.Controls.Add(Me.S_속성_다중_드래그횟수)
        Me.S_속성_다중_패널_우.Controls.Add(Me.S_속성_다중_검색명령)
        Me.S_속성_다중_패널_우.Controls.Add(Me.S_속성_다중_항목범위3)
        Me.S_속성_다중_패널_우.Controls.Add(Me.S_속성_다중_드래그방향)
        Me.S_속성_다중_패널_우.Controls.Add(Me.PictureBox10)
        Me.S_속성_다중_패널_우.Controls.Add(Me.PictureBox9)
        Me.S_속성_다중_패널_우.Controls.Add(Me.Label2)
        Me.S_속성_다중_패널_우.Controls.Add(Me.Label3)
        Me.S_속성_다중_패널_우.Controls.Add(Me.Label5)
        Me.S_속성_다중_패널_우.Dock = System.Windows.Forms.DockStyle.Left
        Me.S_속성_다중_패널_우.Location = New System.Drawing.Point(527, 0)
        Me.S_속성_다중_패널_우.Name = "S_속성_다중_패널_우"
        Me.S_속성_다중_패널_우.Size = New System.Drawing.Size(182, 48)
        Me.S_속성_다중_패널_우.TabIndex = 74
        '
        'S_속성_다중_항목범위3
        '
        Me.S_속성_다중_항목범위3.ErrorImage = CType(resources.GetObject("S_속성_다중_항목범위3.ErrorImage"), System.Drawing.Image)
        Me.S_속성_다중_항목범위3.Image = CType(resources.GetObject("S_속성_다중_항목범위3.Image"), System.Drawing.Image)
        Me.S_속성_다중_항목범위3.InitialImage = CType(resources.GetObject("S_속성_다중_항목범위3.InitialImage"), System.Drawing.Image)
        Me.S_속성_다중_항목범위3.Location = New System.Drawing.Point(44, 3)
        Me.S_속성_다중_항목범위3.Name = "S_속성_다중_항목범위3"
        Me.S_속성_다중_항목범위3.Size = New System.Drawing.Size(18, 14)
        Me.S_속성_다중_항목범위3.TabIndex = 112
        Me.S_속성_다중_항목범위3.TabStop = False
        Me.S_속성_다중_항목범위3.Visible = False
        '
        'PictureBox10
        '
        Me.PictureBox10.Image = CType(resources.GetObject("PictureBox10.Image"), System.Drawing.Image)
        Me.PictureBox10.Location = New System.Drawing.Point(5, 2)
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.Size = New System.Drawing.Size(21, 19)
        Me.PictureBox10.TabIndex = 109
        Me.PictureBox10.TabStop = False
        '
        'PictureBox9
        '
        Me.PictureBox9.BackColor = System.Drawing.Color.DarkGray
        Me.PictureBox9.Location = New System.Drawing.Point(1, 3)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(1, 44)
        Me.PictureBox9.TabIndex = 108
        Me.PictureBox9.TabStop = False
        '
        'S_속성_다중_패널_중
        '
        Me.S_속성_다중_패널_중.Controls.Add(Me.S_속성_다중_항목범위2)
        Me.S_속성_다중_패널_중.Controls.Add(Me.S_속성_다중_연산자_콤보)
        Me.S_속성_다중_패널_중.Controls.Add(Me.S_속성_다중_비교값_콤보)
        Me.S_속성_다중_패널_중.Controls.Add(Me.S_속성_다중_내용2)
        Me.S_속성_다중_패널_중.Controls.Add(Me.Label4)
        Me.S_속성_다중_패널_중.Dock = System.Windows.Forms.DockStyle.Left
        Me.S_속성_다중_패널_중.Location = New System.Drawing.Point(343, 0)
        Me.S_속성_다중_패널_중.Name = "S_속성_다중_패널_중"
        Me.S_속성_다중_패널_중.Size = New System.Drawing.Size(184, 48)
        Me.S_속성_다중_패널_중.TabIndex = 108
        '
        'S_속성_다중_패널_좌
        '
        Me.S_속성_다중_패널_좌.Controls.Add(Me.S_속성_다중_항목범위1)
        Me.S_속성_다중_패널_좌.Controls.Add(Me.S_속성_다중_검색방향)
        Me.S_속성_다중_패널_좌.Controls.Add(Me.S_속성_다중_이벤트_콤보)
        Me.S_속성_다중_패널_좌.Controls.Add(Me.PictureBox8)
        Me.S_속성_다중_패널_좌.Controls.Add(Me.S_속성_다중_세로갯수)
        Me.S_속성_다중_패널_좌.Controls.Add(Me.S_속성_다중_가로갯수)
        Me.S_속성_다중_패널_좌.Controls.Add(Me.S_속성_다중_스포이드)
        Me.S_속성_다중_패널_좌.Controls.Add(Me.S_속성_다중_기준점)
        Me.S_속성_다중_패널_좌.Controls.Add(Me.S_속성_다중_좌표X)
        Me.S_속성_다중_패널_좌.Controls.Add(Me.S_속성_다중_좌표H)
        Me.S_속성_다중_패널_좌.Controls.Add(Me.S_속성_다중_내용1)
        Me.S_속성_다중_패널_좌.Controls.Add(Me.S_속성_다중_좌표W)
        Me.S_속성_다중_패널_좌.Controls.Add(Me.S_속성_다중_좌표Y)
        Me.S_속성_다중_패널_좌.Controls.Add(Me.S_속성_다중_중복_체크)
        Me.S_속성_다중_패널_좌.Dock = System.Windows.Forms.DockStyle.Left
        Me.S_속성_다중_패널_좌.Location = New System.Drawing.Point(0, 0)
        Me.S_속성_다중_패널_좌.Name = "S_속성_다중_패널_좌"
        Me.S_속성_다중_패널_좌.Size = New System.Drawing.Size(343, 48)
        Me.S_속성_다중_패널_좌.TabIndex = 73
        '
        'PictureBox8
        '
        Me.PictureBox8.BackColor = System.Drawing.Color.DarkGray
        Me.PictureBox8.Location = New System.Drawing.Point(179, 2)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(1, 44)
        Me.PictureBox8.TabIndex = 102
        Me.PictureBox8.TabStop = False
        '
        'S_속성_클릭방식_패널
        '
        Me.S_속성_클릭방식_패널.BackColor = System.Drawing.Color.LightSlateGray
        Me.S_속성_클릭방식_패널.Controls.Add(Me.S_속성_클릭방식_콤보)
        Me.S_속성_클릭방식_패널.Dock = System.Windows.Forms.DockStyle.Left
        Me.S_속성_클릭방식_패널.Location = New System.Drawing.Point(511, 0)
        Me.S_속성_클릭방식_패널.Name = "S_속성_클릭방식_패널"
        Me.S_속성_클릭방식_패널.Size = New System.Drawing.Size(51, 48)
        Me.S_속성_클릭방식_패널.TabIndex = 66
        Me.S_속성_클릭방식_패널.Visible = False
        '
        'S_속성_구분2_패널
        '
        Me.S_속성_구분2_패널.BackColor = System.Drawing.Color.LightSlateGray
        Me.S_속성_구분2_패널.Controls.Add(Me.S_속성_구분2_콤보)
        Me.S_속성_구분2_패널.Dock = System.Windows.Forms.DockStyle.Left
        Me.S_속성_구분2_패널.Location = New System.Drawing.Point(453, 0)
        Me.S_속성_구분2_패널.Name = "S_속성_구분2_패널"
        Me.S_속성_구분2_패널.Size = New System.Drawing.Size(58, 48)
        Me.S_속성_구분2_패널.TabIndex = 65
        '
        'S_속성_구분2_콤보
        '
        Me.S_속성_구분2_콤보.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.S_속성_구분2_콤보.BackColor = System.Drawing.Color.WhiteSmoke
        Me.S_속성_구분2_콤보.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.S_속성_구분2_콤보.Font = New System.Drawing.Font("돋움", 9.0!)
        Me.S_속성_구분2_콤보.FormattingEnabled = True
        Me.S_속성_구분2_콤보.Items.AddRange(New Object() {"판단처리"})
        Me.S_속성_구분2_콤보.Location = New System.Drawing.Point(6, 19)
        Me.S_속성_구분2_콤보.Name = "S_속성_구분2_콤보"
        Me.S_속성_구분2_콤보.Size = New System.Drawing.Size(46, 20)
        Me.S_속성_구분2_콤보.TabIndex = 53
        Me.S_속성_구분2_콤보.TabStop = False
        '
        'PictureBox6
        '
        Me.PictureBox6.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox6.BackColor = System.Drawing.Color.DarkGray
        Me.PictureBox6.Location = New System.Drawing.Point(0, 49)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(2011, 1)
        Me.PictureBox6.TabIndex = 100
        Me.PictureBox6.TabStop = False
        '
        '그룹_검색_버튼1
        '
        Me.그룹_검색_버튼1.Image = CType(resources.GetObject("그룹_검색_버튼1.Image"), System.Drawing.Image)
        Me.그룹_검색_버튼1.Location = New System.Drawing.Point(2, 2)
        Me.그룹_검색_버튼1.Name = "그룹_검색_버튼1"
        Me.그룹_검색_버튼1.Size = New System.Drawing.Size(17, 18)
        Me.그룹_검색_버튼1.TabIndex = 15
        Me.그룹_검색_버튼1.TabStop = False
        '
        '그룹_검색_버튼2
        '
        Me.그룹_검색_버튼2.Image = CType(resources.GetObject("그룹_검색_버튼2.Image"), System.Drawing.Image)
        Me.그룹_검색_버튼2.Location = New System.Drawing.Point(2, 2)
        Me.그룹_검색_버튼2.Name = "그룹_검색_버튼2"
        Me.그룹_검색_버튼2.Size = New System.Drawing.Size(17, 18)
        Me.그룹_검색_버튼2.TabIndex = 74
        Me.그룹_검색_버튼2.TabStop = False
        '
        '스크립_속성_폼
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.LightSlateGray
        Me.ClientSize = New System.Drawing.Size(1995, 72)
        Me.Controls.Add(Me.PictureBox6)
        Me.Controls.Add(Me.S스크립트_참고_라벨)
        Me.Controls.Add(Me.S_속성_기타_상수_아이콘)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.S_속성_기타_수행후반복_아이콘)
        Me.Controls.Add(Me.S_속성_이미지목록_콤보)
        Me.Controls.Add(Me.S_속성_스킬목록_콤보)
        Me.Controls.Add(Me.S_속성_좌표목록_콤보)
        Me.Controls.Add(Me.Label1)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "스크립_속성_폼"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.Text = "속성"
        CType(Me.S_스크립트이름_중복확인_버튼, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.S_속성_스크립트_스포이드_버튼, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.S_속성_딜레이_라벨, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.S_속성_기타_검색반복횟수_라벨, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.S_속성_도움말_버튼, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.S_속성_좌표_스포이드1_버튼, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.S_속성_좌표_스포이드2_버튼, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.S_속성_좌표_스포이드4_버튼, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.S_속성_좌표_스포이드3_버튼, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.S_속성_다중_스포이드, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.S_속성_다중_검색방향, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.S_속성_다중_항목범위2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.S_속성_다중_항목범위1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.S_속성_좌표_스포이드5_버튼, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.S_속성_기타_상수_아이콘, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.S_속성_기타_수행후반복_아이콘, System.ComponentModel.ISupportInitialize).EndInit()
        Me.S_속성_내용1_패널.ResumeLayout(False)
        Me.S_속성_좌표_패널.ResumeLayout(False)
        Me.S_속성_좌표_패널.PerformLayout()
        Me.S_속성_좌표_옵션패널.ResumeLayout(False)
        Me.S_속성_좌표_옵션패널.PerformLayout()
        Me.S_속성_적용_패널.ResumeLayout(False)
        Me.S_속성_딜레이_패널.ResumeLayout(False)
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.S_속성_구분1_패널.ResumeLayout(False)
        Me.S_속성_뽑기_패널.ResumeLayout(False)
        Me.S_속성_내용2_패널.ResumeLayout(False)
        Me.S_속성_내용2옵션_패널.ResumeLayout(False)
        Me.S_속성_내용2옵션_패널.PerformLayout()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.S_속성_기타옵션_패널.ResumeLayout(False)
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.S_속성_검색옵션_패널.ResumeLayout(False)
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.S_속성_다중_패널.ResumeLayout(False)
        Me.S_속성_다중_패널_우.ResumeLayout(False)
        Me.S_속성_다중_패널_우.PerformLayout()
        CType(Me.S_속성_다중_항목범위3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.S_속성_다중_패널_중.ResumeLayout(False)
        Me.S_속성_다중_패널_중.PerformLayout()
        Me.S_속성_다중_패널_좌.ResumeLayout(False)
        Me.S_속성_다중_패널_좌.PerformLayout()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.S_속성_클릭방식_패널.ResumeLayout(False)
        Me.S_속성_구분2_패널.ResumeLayout(False)
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.그룹_검색_버튼1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.그룹_검색_버튼2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
