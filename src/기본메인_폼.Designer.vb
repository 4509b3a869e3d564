<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 기본메인_폼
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(기본메인_폼))
        Me.좌표스크립_패널 = New System.Windows.Forms.Panel()
        Me.ICD_테스트_일시정지_버튼 = New System.Windows.Forms.Label()
        Me.스크립트_검색_버튼 = New System.Windows.Forms.Button()
        Me.스크립트_검색_라벨 = New System.Windows.Forms.TextBox()
        Me.ICD_테스트_1회시작_버튼 = New System.Windows.Forms.Button()
        Me.테스트딜레이 = New System.Windows.Forms.Label()
        Me.테스트_추가딜레이_콤보 = New System.Windows.Forms.ComboBox()
        Me.스크립트폭_조절타입 = New System.Windows.Forms.CheckBox()
        Me.테스트_라벨 = New System.Windows.Forms.Label()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.ICD_테스트_시작_버튼 = New System.Windows.Forms.Button()
        Me.버전정보_라벨 = New System.Windows.Forms.Label()
        Me.스크립트폭_조절바 = New System.Windows.Forms.TrackBar()
        Me.ICD_테스트_종료_버튼 = New System.Windows.Forms.Label()
        Me.연동아이콘 = New System.Windows.Forms.PictureBox()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.파일ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.IMD_새문서 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.IMD_불러오기 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.IMD_저장하기 = New System.Windows.Forms.ToolStripMenuItem()
        Me.IMD_새이름저장 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.IMD_sysanex = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.IMD_임포트 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator()
        Me.IMD_닫기 = New System.Windows.Forms.ToolStripMenuItem()
        Me.편집ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.IMD_복사하기 = New System.Windows.Forms.ToolStripMenuItem()
        Me.IMD_붙이기 = New System.Windows.Forms.ToolStripMenuItem()
        Me.IMD_전체붙이기 = New System.Windows.Forms.ToolStripMenuItem()
        Me.IMD_되돌리기 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.IMD_삭제 = New System.Windows.Forms.ToolStripMenuItem()
        Me.IMD_일괄삭제 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.IMD_항목_열추가 = New System.Windows.Forms.ToolStripMenuItem()
        Me.IMD_항목_열삽입 = New System.Windows.Forms.ToolStripMenuItem()
        Me.IMD_항목_행추가 = New System.Windows.Forms.ToolStripMenuItem()
        Me.IMD_항목_행삽입 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.IMD_주석_전체체크 = New System.Windows.Forms.ToolStripMenuItem()
        Me.IMD_주석_전체해제 = New System.Windows.Forms.ToolStripMenuItem()
        Me.로그설정ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.IMD_로그_전체체크 = New System.Windows.Forms.ToolStripMenuItem()
        Me.IMD_로그_전체해제 = New System.Windows.Forms.ToolStripMenuItem()
        Me.마우스옵션ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.IMD_마우스_전체일반 = New System.Windows.Forms.ToolStripMenuItem()
        Me.IMD_마우스_전체길게 = New System.Windows.Forms.ToolStripMenuItem()
        Me.IMD_마우스_전체짧게 = New System.Windows.Forms.ToolStripMenuItem()
        Me.IMD_딜레이설정 = New System.Windows.Forms.ToolStripMenuItem()
        Me.IMD_딜레이값 = New System.Windows.Forms.ToolStripComboBox()
        Me.IMD_딜레이적용 = New System.Windows.Forms.ToolStripMenuItem()
        Me.보기ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.IMD_게임설정창 = New System.Windows.Forms.ToolStripMenuItem()
        Me.IMD_미리보기창 = New System.Windows.Forms.ToolStripMenuItem()
        Me.IMD_서브목록창 = New System.Windows.Forms.ToolStripMenuItem()
        Me.IMD_변수목록창 = New System.Windows.Forms.ToolStripMenuItem()
        Me.IMD_이미지목록창 = New System.Windows.Forms.ToolStripMenuItem()
        Me.IMD_제어판 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator()
        Me.IMD_찾기 = New System.Windows.Forms.ToolStripMenuItem()
        Me.IMD_클립보드 = New System.Windows.Forms.ToolStripMenuItem()
        Me.IMD_책갈피 = New System.Windows.Forms.ToolStripMenuItem()
        Me.IMD_로그정보 = New System.Windows.Forms.ToolStripMenuItem()
        Me.연동_메뉴 = New System.Windows.Forms.ToolStripMenuItem()
        Me.IMD_기기연동 = New System.Windows.Forms.ToolStripMenuItem()
        Me.테스트ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.IMD_테스트_시작 = New System.Windows.Forms.ToolStripMenuItem()
        Me.IMD_테스트_종료 = New System.Windows.Forms.ToolStripMenuItem()
        Me.IMD_테스트_1회시작 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.오토일시정지_아이콘 = New System.Windows.Forms.PictureBox()
        Me.브라우저2 = New System.Windows.Forms.WebBrowser()
        Me.브라우저1 = New System.Windows.Forms.WebBrowser()
        Me.메인_패널 = New System.Windows.Forms.Panel()
        Me.속성_패널 = New System.Windows.Forms.Panel()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.좌표스크립_패널.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.스크립트폭_조절바, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.연동아이콘, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.오토일시정지_아이콘, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.메인_패널.SuspendLayout()
        Me.속성_패널.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        '좌표스크립_패널
        '
        Me.좌표스크립_패널.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.좌표스크립_패널.BackColor = System.Drawing.Color.LightSteelBlue
        Me.좌표스크립_패널.Controls.Add(Me.ICD_테스트_일시정지_버튼)
        Me.좌표스크립_패널.Controls.Add(Me.스크립트_검색_버튼)
        Me.좌표스크립_패널.Controls.Add(Me.스크립트_검색_라벨)
        Me.좌표스크립_패널.Controls.Add(Me.ICD_테스트_1회시작_버튼)
        Me.좌표스크립_패널.Controls.Add(Me.테스트딜레이)
        Me.좌표스크립_패널.Controls.Add(Me.테스트_추가딜레이_콤보)
        Me.좌표스크립_패널.Controls.Add(Me.스크립트폭_조절타입)
        Me.좌표스크립_패널.Controls.Add(Me.테스트_라벨)
        Me.좌표스크립_패널.Controls.Add(Me.PictureBox2)
        Me.좌표스크립_패널.Controls.Add(Me.PictureBox4)
        Me.좌표스크립_패널.Controls.Add(Me.ICD_테스트_시작_버튼)
        Me.좌표스크립_패널.Controls.Add(Me.버전정보_라벨)
        Me.좌표스크립_패널.Controls.Add(Me.스크립트폭_조절바)
        Me.좌표스크립_패널.Controls.Add(Me.ICD_테스트_종료_버튼)
        Me.좌표스크립_패널.Location = New System.Drawing.Point(263, -1)
        Me.좌표스크립_패널.Name = "좌표스크립_패널"
        Me.좌표스크립_패널.Size = New System.Drawing.Size(909, 24)
        Me.좌표스크립_패널.TabIndex = 29
        '
        'ICD_테스트_일시정지_버튼
        '
        Me.ICD_테스트_일시정지_버튼.Enabled = False
        Me.ICD_테스트_일시정지_버튼.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.ICD_테스트_일시정지_버튼.ForeColor = System.Drawing.Color.White
        Me.ICD_테스트_일시정지_버튼.Image = CType(resources.GetObject("ICD_테스트_일시정지_버튼.Image"), System.Drawing.Image)
        Me.ICD_테스트_일시정지_버튼.Location = New System.Drawing.Point(34, 8)
        Me.ICD_테스트_일시정지_버튼.Name = "ICD_테스트_일시정지_버튼"
        Me.ICD_테스트_일시정지_버튼.Size = New System.Drawing.Size(14, 14)
        Me.ICD_테스트_일시정지_버튼.TabIndex = 110
        Me.ICD_테스트_일시정지_버튼.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '스크립트_검색_버튼
        '
        Me.스크립트_검색_버튼.BackColor = System.Drawing.Color.Transparent
        Me.스크립트_검색_버튼.FlatAppearance.BorderSize = 0
        Me.스크립트_검색_버튼.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.스크립트_검색_버튼.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.스크립트_검색_버튼.Image = CType(resources.GetObject("스크립트_검색_버튼.Image"), System.Drawing.Image)
        Me.스크립트_검색_버튼.Location = New System.Drawing.Point(466, 0)
        Me.스크립트_검색_버튼.Name = "스크립트_검색_버튼"
        Me.스크립트_검색_버튼.Size = New System.Drawing.Size(23, 26)
        Me.스크립트_검색_버튼.TabIndex = 109
        Me.스크립트_검색_버튼.TabStop = False
        Me.스크립트_검색_버튼.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.스크립트_검색_버튼.UseVisualStyleBackColor = False
        '
        '스크립트_검색_라벨
        '
        Me.스크립트_검색_라벨.ImeMode = System.Windows.Forms.ImeMode.Hangul
        Me.스크립트_검색_라벨.Location = New System.Drawing.Point(322, 3)
        Me.스크립트_검색_라벨.Name = "스크립트_검색_라벨"
        Me.스크립트_검색_라벨.Size = New System.Drawing.Size(142, 21)
        Me.스크립트_검색_라벨.TabIndex = 0
        '
        'ICD_테스트_1회시작_버튼
        '
        Me.ICD_테스트_1회시작_버튼.BackColor = System.Drawing.Color.Transparent
        Me.ICD_테스트_1회시작_버튼.FlatAppearance.BorderSize = 0
        Me.ICD_테스트_1회시작_버튼.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ICD_테스트_1회시작_버튼.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.ICD_테스트_1회시작_버튼.ForeColor = System.Drawing.Color.Red
        Me.ICD_테스트_1회시작_버튼.Image = CType(resources.GetObject("ICD_테스트_1회시작_버튼.Image"), System.Drawing.Image)
        Me.ICD_테스트_1회시작_버튼.Location = New System.Drawing.Point(79, 2)
        Me.ICD_테스트_1회시작_버튼.Name = "ICD_테스트_1회시작_버튼"
        Me.ICD_테스트_1회시작_버튼.Size = New System.Drawing.Size(23, 21)
        Me.ICD_테스트_1회시작_버튼.TabIndex = 108
        Me.ICD_테스트_1회시작_버튼.TabStop = False
        Me.ICD_테스트_1회시작_버튼.UseVisualStyleBackColor = False
        '
        '테스트딜레이
        '
        Me.테스트딜레이.AutoSize = True
        Me.테스트딜레이.Location = New System.Drawing.Point(111, 1)
        Me.테스트딜레이.Name = "테스트딜레이"
        Me.테스트딜레이.Size = New System.Drawing.Size(41, 24)
        Me.테스트딜레이.TabIndex = 107
        Me.테스트딜레이.Text = "테스트" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "딜레이"
        '
        '테스트_추가딜레이_콤보
        '
        Me.테스트_추가딜레이_콤보.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.테스트_추가딜레이_콤보.FormattingEnabled = True
        Me.테스트_추가딜레이_콤보.Items.AddRange(New Object() {"0.0", "0.1", "0.2", "0.3", "0.5", "0.8", "1.0", "1.5", "2.0", "3.0", "4.0", "5.0"})
        Me.테스트_추가딜레이_콤보.Location = New System.Drawing.Point(150, 2)
        Me.테스트_추가딜레이_콤보.Name = "테스트_추가딜레이_콤보"
        Me.테스트_추가딜레이_콤보.Size = New System.Drawing.Size(54, 20)
        Me.테스트_추가딜레이_콤보.TabIndex = 106
        '
        '스크립트폭_조절타입
        '
        Me.스크립트폭_조절타입.AutoSize = True
        Me.스크립트폭_조절타입.Location = New System.Drawing.Point(289, 6)
        Me.스크립트폭_조절타입.Name = "스크립트폭_조절타입"
        Me.스크립트폭_조절타입.Size = New System.Drawing.Size(15, 14)
        Me.스크립트폭_조절타입.TabIndex = 105
        Me.스크립트폭_조절타입.UseVisualStyleBackColor = True
        '
        '테스트_라벨
        '
        Me.테스트_라벨.Location = New System.Drawing.Point(58, 7)
        Me.테스트_라벨.Name = "테스트_라벨"
        Me.테스트_라벨.Size = New System.Drawing.Size(14, 12)
        Me.테스트_라벨.TabIndex = 94
        Me.테스트_라벨.Text = "■"
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.LightSlateGray
        Me.PictureBox2.Location = New System.Drawing.Point(3, -4)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(1, 33)
        Me.PictureBox2.TabIndex = 93
        Me.PictureBox2.TabStop = False
        '
        'PictureBox4
        '
        Me.PictureBox4.BackColor = System.Drawing.Color.LightSlateGray
        Me.PictureBox4.Location = New System.Drawing.Point(208, -4)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(1, 33)
        Me.PictureBox4.TabIndex = 92
        Me.PictureBox4.TabStop = False
        '
        'ICD_테스트_시작_버튼
        '
        Me.ICD_테스트_시작_버튼.BackColor = System.Drawing.Color.Transparent
        Me.ICD_테스트_시작_버튼.FlatAppearance.BorderSize = 0
        Me.ICD_테스트_시작_버튼.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ICD_테스트_시작_버튼.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.ICD_테스트_시작_버튼.Image = CType(resources.GetObject("ICD_테스트_시작_버튼.Image"), System.Drawing.Image)
        Me.ICD_테스트_시작_버튼.Location = New System.Drawing.Point(8, -2)
        Me.ICD_테스트_시작_버튼.Name = "ICD_테스트_시작_버튼"
        Me.ICD_테스트_시작_버튼.Size = New System.Drawing.Size(23, 26)
        Me.ICD_테스트_시작_버튼.TabIndex = 62
        Me.ICD_테스트_시작_버튼.TabStop = False
        Me.ICD_테스트_시작_버튼.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ICD_테스트_시작_버튼.UseVisualStyleBackColor = False
        '
        '버전정보_라벨
        '
        Me.버전정보_라벨.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.버전정보_라벨.BackColor = System.Drawing.Color.LightSteelBlue
        Me.버전정보_라벨.Font = New System.Drawing.Font("돋움", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.버전정보_라벨.ForeColor = System.Drawing.Color.White
        Me.버전정보_라벨.Location = New System.Drawing.Point(496, 1)
        Me.버전정보_라벨.Name = "버전정보_라벨"
        Me.버전정보_라벨.Size = New System.Drawing.Size(415, 26)
        Me.버전정보_라벨.TabIndex = 103
        Me.버전정보_라벨.Text = "sysanex 매니저"
        Me.버전정보_라벨.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '스크립트폭_조절바
        '
        Me.스크립트폭_조절바.AutoSize = False
        Me.스크립트폭_조절바.Location = New System.Drawing.Point(211, 2)
        Me.스크립트폭_조절바.Maximum = 120
        Me.스크립트폭_조절바.Minimum = 40
        Me.스크립트폭_조절바.Name = "스크립트폭_조절바"
        Me.스크립트폭_조절바.Size = New System.Drawing.Size(77, 26)
        Me.스크립트폭_조절바.TabIndex = 104
        Me.스크립트폭_조절바.Value = 90
        '
        'ICD_테스트_종료_버튼
        '
        Me.ICD_테스트_종료_버튼.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.ICD_테스트_종료_버튼.ForeColor = System.Drawing.Color.White
        Me.ICD_테스트_종료_버튼.Image = CType(resources.GetObject("ICD_테스트_종료_버튼.Image"), System.Drawing.Image)
        Me.ICD_테스트_종료_버튼.Location = New System.Drawing.Point(53, 1)
        Me.ICD_테스트_종료_버튼.Name = "ICD_테스트_종료_버튼"
        Me.ICD_테스트_종료_버튼.Size = New System.Drawing.Size(24, 24)
        Me.ICD_테스트_종료_버튼.TabIndex = 111
        Me.ICD_테스트_종료_버튼.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ICD_테스트_종료_버튼.Visible = False
        '
        '연동아이콘
        '
        Me.연동아이콘.BackgroundImage = CType(resources.GetObject("연동아이콘.BackgroundImage"), System.Drawing.Image)
        Me.연동아이콘.ErrorImage = CType(resources.GetObject("연동아이콘.ErrorImage"), System.Drawing.Image)
        Me.연동아이콘.Image = CType(resources.GetObject("연동아이콘.Image"), System.Drawing.Image)
        Me.연동아이콘.Location = New System.Drawing.Point(8, 6)
        Me.연동아이콘.Name = "연동아이콘"
        Me.연동아이콘.Size = New System.Drawing.Size(22, 19)
        Me.연동아이콘.TabIndex = 38
        Me.연동아이콘.TabStop = False
        Me.연동아이콘.Visible = False
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackColor = System.Drawing.Color.LightSteelBlue
        Me.MenuStrip1.Font = New System.Drawing.Font("맑은 고딕", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.파일ToolStripMenuItem, Me.편집ToolStripMenuItem, Me.보기ToolStripMenuItem, Me.연동_메뉴, Me.테스트ToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1179, 24)
        Me.MenuStrip1.TabIndex = 36
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        '파일ToolStripMenuItem
        '
        Me.파일ToolStripMenuItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.파일ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.IMD_새문서, Me.ToolStripSeparator1, Me.IMD_불러오기, Me.ToolStripSeparator2, Me.IMD_저장하기, Me.IMD_새이름저장, Me.ToolStripSeparator3, Me.IMD_sysanex, Me.ToolStripSeparator6, Me.IMD_임포트, Me.ToolStripSeparator7, Me.IMD_닫기})
        Me.파일ToolStripMenuItem.ForeColor = System.Drawing.Color.Black
        Me.파일ToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.파일ToolStripMenuItem.Name = "파일ToolStripMenuItem"
        Me.파일ToolStripMenuItem.Size = New System.Drawing.Size(43, 20)
        Me.파일ToolStripMenuItem.Text = "파일"
        Me.파일ToolStripMenuItem.TextImageRelation = System.Windows.Forms.TextImageRelation.Overlay
        '
        'IMD_새문서
        '
        Me.IMD_새문서.BackColor = System.Drawing.Color.Transparent
        Me.IMD_새문서.Image = CType(resources.GetObject("IMD_새문서.Image"), System.Drawing.Image)
        Me.IMD_새문서.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.IMD_새문서.Name = "IMD_새문서"
        Me.IMD_새문서.Size = New System.Drawing.Size(174, 22)
        Me.IMD_새문서.Text = "새 스크립트"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(171, 6)
        '
        'IMD_불러오기
        '
        Me.IMD_불러오기.BackColor = System.Drawing.Color.Transparent
        Me.IMD_불러오기.Image = CType(resources.GetObject("IMD_불러오기.Image"), System.Drawing.Image)
        Me.IMD_불러오기.Name = "IMD_불러오기"
        Me.IMD_불러오기.Size = New System.Drawing.Size(174, 22)
        Me.IMD_불러오기.Text = "불러오기"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(171, 6)
        '
        'IMD_저장하기
        '
        Me.IMD_저장하기.BackColor = System.Drawing.Color.Transparent
        Me.IMD_저장하기.Image = CType(resources.GetObject("IMD_저장하기.Image"), System.Drawing.Image)
        Me.IMD_저장하기.Name = "IMD_저장하기"
        Me.IMD_저장하기.Size = New System.Drawing.Size(174, 22)
        Me.IMD_저장하기.Text = "저장하기"
        '
        'IMD_새이름저장
        '
        Me.IMD_새이름저장.BackColor = System.Drawing.Color.Transparent
        Me.IMD_새이름저장.Image = CType(resources.GetObject("IMD_새이름저장.Image"), System.Drawing.Image)
        Me.IMD_새이름저장.Name = "IMD_새이름저장"
        Me.IMD_새이름저장.Size = New System.Drawing.Size(174, 22)
        Me.IMD_새이름저장.Text = "새이름 저장"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(171, 6)
        '
        'IMD_sysanex
        '
        Me.IMD_sysanex.Image = CType(resources.GetObject("IMD_sysanex.Image"), System.Drawing.Image)
        Me.IMD_sysanex.Name = "IMD_sysanex"
        Me.IMD_sysanex.Size = New System.Drawing.Size(174, 22)
        Me.IMD_sysanex.Text = "sysanex..."
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(171, 6)
        '
        'IMD_임포트
        '
        Me.IMD_임포트.Image = CType(resources.GetObject("IMD_임포트.Image"), System.Drawing.Image)
        Me.IMD_임포트.Name = "IMD_임포트"
        Me.IMD_임포트.Size = New System.Drawing.Size(174, 22)
        Me.IMD_임포트.Text = "외부스크립트 열기"
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(171, 6)
        '
        'IMD_닫기
        '
        Me.IMD_닫기.BackColor = System.Drawing.Color.Transparent
        Me.IMD_닫기.Image = CType(resources.GetObject("IMD_닫기.Image"), System.Drawing.Image)
        Me.IMD_닫기.Name = "IMD_닫기"
        Me.IMD_닫기.Size = New System.Drawing.Size(174, 22)
        Me.IMD_닫기.Text = "닫기"
        '
        '편집ToolStripMenuItem
        '
        Me.편집ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.IMD_복사하기, Me.IMD_붙이기, Me.IMD_전체붙이기, Me.IMD_되돌리기, Me.ToolStripSeparator4, Me.IMD_삭제, Me.IMD_일괄삭제, Me.ToolStripSeparator5, Me.IMD_항목_열추가, Me.IMD_항목_열삽입, Me.IMD_항목_행추가, Me.IMD_항목_행삽입, Me.ToolStripSeparator8, Me.ToolStripMenuItem1, Me.로그설정ToolStripMenuItem, Me.마우스옵션ToolStripMenuItem, Me.IMD_딜레이설정})
        Me.편집ToolStripMenuItem.Name = "편집ToolStripMenuItem"
        Me.편집ToolStripMenuItem.Size = New System.Drawing.Size(43, 20)
        Me.편집ToolStripMenuItem.Text = "편집"
        '
        'IMD_복사하기
        '
        Me.IMD_복사하기.BackColor = System.Drawing.Color.WhiteSmoke
        Me.IMD_복사하기.Image = CType(resources.GetObject("IMD_복사하기.Image"), System.Drawing.Image)
        Me.IMD_복사하기.Name = "IMD_복사하기"
        Me.IMD_복사하기.Size = New System.Drawing.Size(242, 22)
        Me.IMD_복사하기.Text = "복사하기                   (Ctrl+C)"
        '
        'IMD_붙이기
        '
        Me.IMD_붙이기.BackColor = System.Drawing.Color.WhiteSmoke
        Me.IMD_붙이기.Image = CType(resources.GetObject("IMD_붙이기.Image"), System.Drawing.Image)
        Me.IMD_붙이기.Name = "IMD_붙이기"
        Me.IMD_붙이기.Size = New System.Drawing.Size(242, 22)
        Me.IMD_붙이기.Text = "붙여넣기                   (Ctrl+V)"
        '
        'IMD_전체붙이기
        '
        Me.IMD_전체붙이기.Image = CType(resources.GetObject("IMD_전체붙이기.Image"), System.Drawing.Image)
        Me.IMD_전체붙이기.Name = "IMD_전체붙이기"
        Me.IMD_전체붙이기.Size = New System.Drawing.Size(242, 22)
        Me.IMD_전체붙이기.Text = "모두 붙여넣기    (Ctrl+Shift+V)"
        '
        'IMD_되돌리기
        '
        Me.IMD_되돌리기.Image = CType(resources.GetObject("IMD_되돌리기.Image"), System.Drawing.Image)
        Me.IMD_되돌리기.Name = "IMD_되돌리기"
        Me.IMD_되돌리기.Size = New System.Drawing.Size(242, 22)
        Me.IMD_되돌리기.Text = "되돌리기                   (Ctrl+Z)"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(239, 6)
        '
        'IMD_삭제
        '
        Me.IMD_삭제.Image = CType(resources.GetObject("IMD_삭제.Image"), System.Drawing.Image)
        Me.IMD_삭제.Name = "IMD_삭제"
        Me.IMD_삭제.Size = New System.Drawing.Size(242, 22)
        Me.IMD_삭제.Text = "스크립트 삭제     (Ctrl+Delete)"
        '
        'IMD_일괄삭제
        '
        Me.IMD_일괄삭제.Image = CType(resources.GetObject("IMD_일괄삭제.Image"), System.Drawing.Image)
        Me.IMD_일괄삭제.Name = "IMD_일괄삭제"
        Me.IMD_일괄삭제.Size = New System.Drawing.Size(242, 22)
        Me.IMD_일괄삭제.Text = "일괄 삭제  (Ctrl+Shift+Delete)"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(239, 6)
        '
        'IMD_항목_열추가
        '
        Me.IMD_항목_열추가.Image = CType(resources.GetObject("IMD_항목_열추가.Image"), System.Drawing.Image)
        Me.IMD_항목_열추가.Name = "IMD_항목_열추가"
        Me.IMD_항목_열추가.Size = New System.Drawing.Size(242, 22)
        Me.IMD_항목_열추가.Text = "스크립트 열 추가  (Ctrl+Insert)"
        '
        'IMD_항목_열삽입
        '
        Me.IMD_항목_열삽입.Image = CType(resources.GetObject("IMD_항목_열삽입.Image"), System.Drawing.Image)
        Me.IMD_항목_열삽입.Name = "IMD_항목_열삽입"
        Me.IMD_항목_열삽입.Size = New System.Drawing.Size(242, 22)
        Me.IMD_항목_열삽입.Text = "스크립트 열 삽입"
        '
        'IMD_항목_행추가
        '
        Me.IMD_항목_행추가.Image = CType(resources.GetObject("IMD_항목_행추가.Image"), System.Drawing.Image)
        Me.IMD_항목_행추가.Name = "IMD_항목_행추가"
        Me.IMD_항목_행추가.Size = New System.Drawing.Size(242, 22)
        Me.IMD_항목_행추가.Text = "스크립트 행 추가 (Shift+Insert)"
        '
        'IMD_항목_행삽입
        '
        Me.IMD_항목_행삽입.Image = CType(resources.GetObject("IMD_항목_행삽입.Image"), System.Drawing.Image)
        Me.IMD_항목_행삽입.Name = "IMD_항목_행삽입"
        Me.IMD_항목_행삽입.Size = New System.Drawing.Size(242, 22)
        Me.IMD_항목_행삽입.Text = "스크립트 행 삽입"
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(239, 6)
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.IMD_주석_전체체크, Me.IMD_주석_전체해제})
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(242, 22)
        Me.ToolStripMenuItem1.Text = "주석처리 설정"
        '
        'IMD_주석_전체체크
        '
        Me.IMD_주석_전체체크.Name = "IMD_주석_전체체크"
        Me.IMD_주석_전체체크.Size = New System.Drawing.Size(126, 22)
        Me.IMD_주석_전체체크.Text = "전체 체크"
        '
        'IMD_주석_전체해제
        '
        Me.IMD_주석_전체해제.Name = "IMD_주석_전체해제"
        Me.IMD_주석_전체해제.Size = New System.Drawing.Size(126, 22)
        Me.IMD_주석_전체해제.Text = "전체 해제"
        '
        '로그설정ToolStripMenuItem
        '
        Me.로그설정ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.IMD_로그_전체체크, Me.IMD_로그_전체해제})
        Me.로그설정ToolStripMenuItem.Name = "로그설정ToolStripMenuItem"
        Me.로그설정ToolStripMenuItem.Size = New System.Drawing.Size(242, 22)
        Me.로그설정ToolStripMenuItem.Text = "로그설정"
        '
        'IMD_로그_전체체크
        '
        Me.IMD_로그_전체체크.Name = "IMD_로그_전체체크"
        Me.IMD_로그_전체체크.Size = New System.Drawing.Size(126, 22)
        Me.IMD_로그_전체체크.Text = "전체 체크"
        '
        'IMD_로그_전체해제
        '
        Me.IMD_로그_전체해제.Name = "IMD_로그_전체해제"
        Me.IMD_로그_전체해제.Size = New System.Drawing.Size(126, 22)
        Me.IMD_로그_전체해제.Text = "전체 해제"
        '
        '마우스옵션ToolStripMenuItem
        '
        Me.마우스옵션ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.IMD_마우스_전체일반, Me.IMD_마우스_전체길게, Me.IMD_마우스_전체짧게})
        Me.마우스옵션ToolStripMenuItem.Name = "마우스옵션ToolStripMenuItem"
        Me.마우스옵션ToolStripMenuItem.Size = New System.Drawing.Size(242, 22)
        Me.마우스옵션ToolStripMenuItem.Text = "마우스 옵션 설정"
        '
        'IMD_마우스_전체일반
        '
        Me.IMD_마우스_전체일반.Name = "IMD_마우스_전체일반"
        Me.IMD_마우스_전체일반.Size = New System.Drawing.Size(182, 22)
        Me.IMD_마우스_전체일반.Text = "전체 일반 옵션 지정"
        '
        'IMD_마우스_전체길게
        '
        Me.IMD_마우스_전체길게.Name = "IMD_마우스_전체길게"
        Me.IMD_마우스_전체길게.Size = New System.Drawing.Size(182, 22)
        Me.IMD_마우스_전체길게.Text = "전체 길게 옵션 지정"
        '
        'IMD_마우스_전체짧게
        '
        Me.IMD_마우스_전체짧게.Name = "IMD_마우스_전체짧게"
        Me.IMD_마우스_전체짧게.Size = New System.Drawing.Size(182, 22)
        Me.IMD_마우스_전체짧게.Text = "전체 짧게 옵션 지정"
        '
        'IMD_딜레이설정
        '
        Me.IMD_딜레이설정.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.IMD_딜레이값, Me.IMD_딜레이적용})
        Me.IMD_딜레이설정.Name = "IMD_딜레이설정"
        Me.IMD_딜레이설정.Size = New System.Drawing.Size(242, 22)
        Me.IMD_딜레이설정.Text = "딜레이 설정"
        Me.IMD_딜레이설정.ToolTipText = "딜레이 설정"
        '
        'IMD_딜레이값
        '
        Me.IMD_딜레이값.AutoSize = False
        Me.IMD_딜레이값.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.IMD_딜레이값.DropDownWidth = 80
        Me.IMD_딜레이값.Items.AddRange(New Object() {"0.0", "0.1", "0.2", "0.3", "0.4", "0.5", "0.6", "0.7", "0.8", "1.0", "1.2", "1.5", "1.8", "2.0", "2.5", "3.0", "4.0", "5.0"})
        Me.IMD_딜레이값.MergeIndex = 0
        Me.IMD_딜레이값.Name = "IMD_딜레이값"
        Me.IMD_딜레이값.Size = New System.Drawing.Size(80, 23)
        '
        'IMD_딜레이적용
        '
        Me.IMD_딜레이적용.AutoSize = False
        Me.IMD_딜레이적용.Name = "IMD_딜레이적용"
        Me.IMD_딜레이적용.Size = New System.Drawing.Size(122, 22)
        Me.IMD_딜레이적용.Text = "딜레이 적용"
        '
        '보기ToolStripMenuItem
        '
        Me.보기ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.IMD_게임설정창, Me.IMD_미리보기창, Me.IMD_서브목록창, Me.IMD_변수목록창, Me.IMD_이미지목록창, Me.IMD_제어판, Me.ToolStripSeparator9, Me.IMD_찾기, Me.IMD_클립보드, Me.IMD_책갈피, Me.IMD_로그정보})
        Me.보기ToolStripMenuItem.Name = "보기ToolStripMenuItem"
        Me.보기ToolStripMenuItem.Size = New System.Drawing.Size(43, 20)
        Me.보기ToolStripMenuItem.Text = "보기"
        '
        'IMD_게임설정창
        '
        Me.IMD_게임설정창.Name = "IMD_게임설정창"
        Me.IMD_게임설정창.Size = New System.Drawing.Size(203, 22)
        Me.IMD_게임설정창.Text = "게임설정"
        '
        'IMD_미리보기창
        '
        Me.IMD_미리보기창.Name = "IMD_미리보기창"
        Me.IMD_미리보기창.Size = New System.Drawing.Size(203, 22)
        Me.IMD_미리보기창.Text = "미리보기"
        '
        'IMD_서브목록창
        '
        Me.IMD_서브목록창.Name = "IMD_서브목록창"
        Me.IMD_서브목록창.Size = New System.Drawing.Size(203, 22)
        Me.IMD_서브목록창.Text = "서브프로시저 목록"
        '
        'IMD_변수목록창
        '
        Me.IMD_변수목록창.Name = "IMD_변수목록창"
        Me.IMD_변수목록창.Size = New System.Drawing.Size(203, 22)
        Me.IMD_변수목록창.Text = "일반그룹 목록"
        '
        'IMD_이미지목록창
        '
        Me.IMD_이미지목록창.Name = "IMD_이미지목록창"
        Me.IMD_이미지목록창.Size = New System.Drawing.Size(203, 22)
        Me.IMD_이미지목록창.Text = "이미지그룹 목록"
        '
        'IMD_제어판
        '
        Me.IMD_제어판.Name = "IMD_제어판"
        Me.IMD_제어판.Size = New System.Drawing.Size(203, 22)
        Me.IMD_제어판.Text = "제어판"
        '
        'ToolStripSeparator9
        '
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        Me.ToolStripSeparator9.Size = New System.Drawing.Size(200, 6)
        '
        'IMD_찾기
        '
        Me.IMD_찾기.Image = CType(resources.GetObject("IMD_찾기.Image"), System.Drawing.Image)
        Me.IMD_찾기.Name = "IMD_찾기"
        Me.IMD_찾기.Size = New System.Drawing.Size(203, 22)
        Me.IMD_찾기.Text = "스크립트 찾기   (Ctrl+F)"
        '
        'IMD_클립보드
        '
        Me.IMD_클립보드.Name = "IMD_클립보드"
        Me.IMD_클립보드.Size = New System.Drawing.Size(203, 22)
        Me.IMD_클립보드.Text = "클립보드"
        '
        'IMD_책갈피
        '
        Me.IMD_책갈피.Name = "IMD_책갈피"
        Me.IMD_책갈피.Size = New System.Drawing.Size(203, 22)
        Me.IMD_책갈피.Text = "책갈피"
        '
        'IMD_로그정보
        '
        Me.IMD_로그정보.Name = "IMD_로그정보"
        Me.IMD_로그정보.Size = New System.Drawing.Size(203, 22)
        Me.IMD_로그정보.Text = "로그정보"
        '
        '연동_메뉴
        '
        Me.연동_메뉴.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.IMD_기기연동})
        Me.연동_메뉴.Image = CType(resources.GetObject("연동_메뉴.Image"), System.Drawing.Image)
        Me.연동_메뉴.Name = "연동_메뉴"
        Me.연동_메뉴.Size = New System.Drawing.Size(59, 20)
        Me.연동_메뉴.Text = "연동"
        '
        'IMD_기기연동
        '
        Me.IMD_기기연동.Image = CType(resources.GetObject("IMD_기기연동.Image"), System.Drawing.Image)
        Me.IMD_기기연동.Name = "IMD_기기연동"
        Me.IMD_기기연동.Size = New System.Drawing.Size(122, 22)
        Me.IMD_기기연동.Text = "기기연동"
        '
        '테스트ToolStripMenuItem
        '
        Me.테스트ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.IMD_테스트_시작, Me.IMD_테스트_종료, Me.IMD_테스트_1회시작})
        Me.테스트ToolStripMenuItem.Name = "테스트ToolStripMenuItem"
        Me.테스트ToolStripMenuItem.Size = New System.Drawing.Size(55, 20)
        Me.테스트ToolStripMenuItem.Text = "테스트"
        '
        'IMD_테스트_시작
        '
        Me.IMD_테스트_시작.Image = CType(resources.GetObject("IMD_테스트_시작.Image"), System.Drawing.Image)
        Me.IMD_테스트_시작.Name = "IMD_테스트_시작"
        Me.IMD_테스트_시작.Size = New System.Drawing.Size(143, 22)
        Me.IMD_테스트_시작.Text = "시작      (F3)"
        '
        'IMD_테스트_종료
        '
        Me.IMD_테스트_종료.Image = CType(resources.GetObject("IMD_테스트_종료.Image"), System.Drawing.Image)
        Me.IMD_테스트_종료.Name = "IMD_테스트_종료"
        Me.IMD_테스트_종료.Size = New System.Drawing.Size(143, 22)
        Me.IMD_테스트_종료.Text = "멈춤      (F4)"
        '
        'IMD_테스트_1회시작
        '
        Me.IMD_테스트_1회시작.Image = CType(resources.GetObject("IMD_테스트_1회시작.Image"), System.Drawing.Image)
        Me.IMD_테스트_1회시작.Name = "IMD_테스트_1회시작"
        Me.IMD_테스트_1회시작.Size = New System.Drawing.Size(143, 22)
        Me.IMD_테스트_1회시작.Text = "한단계   (F5)"
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(146, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(173, Byte), Integer))
        Me.Panel2.Controls.Add(Me.오토일시정지_아이콘)
        Me.Panel2.Controls.Add(Me.브라우저2)
        Me.Panel2.Controls.Add(Me.연동아이콘)
        Me.Panel2.Controls.Add(Me.브라우저1)
        Me.Panel2.Location = New System.Drawing.Point(1009, 6)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(144, 58)
        Me.Panel2.TabIndex = 34
        Me.Panel2.Visible = False
        '
        '오토일시정지_아이콘
        '
        Me.오토일시정지_아이콘.BackgroundImage = CType(resources.GetObject("오토일시정지_아이콘.BackgroundImage"), System.Drawing.Image)
        Me.오토일시정지_아이콘.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.오토일시정지_아이콘.Image = CType(resources.GetObject("오토일시정지_아이콘.Image"), System.Drawing.Image)
        Me.오토일시정지_아이콘.Location = New System.Drawing.Point(7, 28)
        Me.오토일시정지_아이콘.Name = "오토일시정지_아이콘"
        Me.오토일시정지_아이콘.Size = New System.Drawing.Size(21, 23)
        Me.오토일시정지_아이콘.TabIndex = 40
        Me.오토일시정지_아이콘.TabStop = False
        Me.오토일시정지_아이콘.Visible = False
        '
        '브라우저2
        '
        Me.브라우저2.Location = New System.Drawing.Point(86, 10)
        Me.브라우저2.MinimumSize = New System.Drawing.Size(20, 20)
        Me.브라우저2.Name = "브라우저2"
        Me.브라우저2.ScriptErrorsSuppressed = True
        Me.브라우저2.ScrollBarsEnabled = False
        Me.브라우저2.Size = New System.Drawing.Size(41, 38)
        Me.브라우저2.TabIndex = 39
        Me.브라우저2.TabStop = False
        Me.브라우저2.Visible = False
        '
        '브라우저1
        '
        Me.브라우저1.Location = New System.Drawing.Point(40, 10)
        Me.브라우저1.MinimumSize = New System.Drawing.Size(20, 20)
        Me.브라우저1.Name = "브라우저1"
        Me.브라우저1.ScriptErrorsSuppressed = True
        Me.브라우저1.ScrollBarsEnabled = False
        Me.브라우저1.Size = New System.Drawing.Size(40, 38)
        Me.브라우저1.TabIndex = 0
        Me.브라우저1.TabStop = False
        Me.브라우저1.Visible = False
        '
        '메인_패널
        '
        Me.메인_패널.BackColor = System.Drawing.Color.SlateGray
        Me.메인_패널.Controls.Add(Me.Panel2)
        Me.메인_패널.Dock = System.Windows.Forms.DockStyle.Fill
        Me.메인_패널.Location = New System.Drawing.Point(0, 96)
        Me.메인_패널.Name = "메인_패널"
        Me.메인_패널.Size = New System.Drawing.Size(1179, 797)
        Me.메인_패널.TabIndex = 37
        '
        '속성_패널
        '
        Me.속성_패널.BackColor = System.Drawing.Color.LightSteelBlue
        Me.속성_패널.Controls.Add(Me.PictureBox1)
        Me.속성_패널.Dock = System.Windows.Forms.DockStyle.Top
        Me.속성_패널.Location = New System.Drawing.Point(0, 24)
        Me.속성_패널.Name = "속성_패널"
        Me.속성_패널.Size = New System.Drawing.Size(1179, 72)
        Me.속성_패널.TabIndex = 35
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.PictureBox1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PictureBox1.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(1179, 1)
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        '기본메인_폼
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Black
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.ClientSize = New System.Drawing.Size(1179, 893)
        Me.Controls.Add(Me.메인_패널)
        Me.Controls.Add(Me.속성_패널)
        Me.Controls.Add(Me.좌표스크립_패널)
        Me.Controls.Add(Me.MenuStrip1)
        Me.DoubleBuffered = True
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MinimumSize = New System.Drawing.Size(400, 300)
        Me.Name = "기본메인_폼"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "sysanex 매니저"
        Me.좌표스크립_패널.ResumeLayout(False)
        Me.좌표스크립_패널.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.스크립트폭_조절바, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.연동아이콘, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        CType(Me.오토일시정지_아이콘, System.ComponentModel.ISupportInitialize).EndInit()
        Me.메인_패널.ResumeLayout(False)
        Me.속성_패널.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents 좌표스크립_패널 As System.Windows.Forms.Panel
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents 파일ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents IMD_새문서 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents IMD_불러오기 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents IMD_저장하기 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents IMD_새이름저장 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents IMD_닫기 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 편집ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents IMD_복사하기 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents IMD_붙이기 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents IMD_삭제 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents IMD_일괄삭제 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents IMD_항목_열추가 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents IMD_항목_열삽입 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents IMD_항목_행추가 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents IMD_항목_행삽입 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents 보기ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents IMD_미리보기창 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents IMD_변수목록창 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents IMD_게임설정창 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents IMD_제어판 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 연동_메뉴 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 테스트ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents IMD_클립보드 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents IMD_테스트_시작 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents IMD_테스트_종료 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ICD_테스트_시작_버튼 As System.Windows.Forms.Button
    Friend WithEvents IMD_기기연동 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 메인_패널 As System.Windows.Forms.Panel
    Friend WithEvents 속성_패널 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents IMD_이미지목록창 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 연동아이콘 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents IMD_전체붙이기 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 테스트_라벨 As System.Windows.Forms.Label
    Friend WithEvents 버전정보_라벨 As System.Windows.Forms.Label
    Friend WithEvents IMD_서브목록창 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 스크립트폭_조절바 As System.Windows.Forms.TrackBar
    Friend WithEvents IMD_sysanex As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents IMD_임포트 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents IMD_로그정보 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator8 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 로그설정ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents IMD_로그_전체체크 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents IMD_로그_전체해제 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents IMD_되돌리기 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents IMD_책갈피 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 마우스옵션ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents IMD_마우스_전체일반 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents IMD_마우스_전체길게 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 스크립트폭_조절타입 As System.Windows.Forms.CheckBox
    Friend WithEvents ToolStripSeparator9 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents IMD_찾기 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 테스트딜레이 As System.Windows.Forms.Label
    Friend WithEvents 테스트_추가딜레이_콤보 As System.Windows.Forms.ComboBox
    Friend WithEvents ICD_테스트_1회시작_버튼 As System.Windows.Forms.Button
    Friend WithEvents IMD_테스트_1회시작 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 스크립트_검색_버튼 As System.Windows.Forms.Button
    Friend WithEvents 스크립트_검색_라벨 As System.Windows.Forms.TextBox
    Friend WithEvents 브라우저1 As System.Windows.Forms.WebBrowser
    Friend WithEvents 브라우저2 As System.Windows.Forms.WebBrowser
    Friend WithEvents IMD_마우스_전체짧게 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents IMD_딜레이설정 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents IMD_딜레이값 As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents IMD_딜레이적용 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents IMD_주석_전체체크 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents IMD_주석_전체해제 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ICD_테스트_일시정지_버튼 As System.Windows.Forms.Label
    Friend WithEvents 오토일시정지_아이콘 As System.Windows.Forms.PictureBox
    Friend WithEvents ICD_테스트_종료_버튼 As System.Windows.Forms.Label

End Class
