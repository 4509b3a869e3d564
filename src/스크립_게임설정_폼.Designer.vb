<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 스크립_게임설정_폼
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(스크립_게임설정_폼))
        Me.게임설정_창닫기_버튼 = New System.Windows.Forms.Label()
        Me.게임설정창_타이틀바 = New System.Windows.Forms.PictureBox()
        Me.좌표변수박스_배경색_바탕 = New System.Windows.Forms.PictureBox()
        Me.게임설정_패널 = New System.Windows.Forms.Panel()
        Me.S스크립_제작자_라벨 = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.미리보기_패널 = New System.Windows.Forms.Panel()
        Me.미리보기_박스 = New System.Windows.Forms.PictureBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.S스크립_채팅방_라벨 = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.S스크립_이니셜_라벨 = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.S스크립_게임명_라벨 = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.S스크립_해상도_다시찍기 = New System.Windows.Forms.PictureBox()
        Me.S스크립_기준좌표_컨트롤 = New sysanex.기준좌표_컨트롤()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.S스크립_채팅창_체크 = New System.Windows.Forms.CheckBox()
        Me.S스크립_해상도_라벨 = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.S스크립_배율1_옵션 = New System.Windows.Forms.RadioButton()
        Me.S스크립_배율2_옵션 = New System.Windows.Forms.RadioButton()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.S스크립_스타일1_옵션 = New System.Windows.Forms.RadioButton()
        Me.S스크립_스타일2_옵션 = New System.Windows.Forms.RadioButton()
        Me.S스크립_시작아이콘_다시찍기 = New System.Windows.Forms.PictureBox()
        Me.S스크립_시작아이콘_라벨 = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.S_게임설정_적용_버튼 = New System.Windows.Forms.Button()
        Me.게임화면_이미지_패널 = New System.Windows.Forms.PictureBox()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.툴팁 = New System.Windows.Forms.ToolTip(Me.components)
        Me.미리보기용_백그라운드 = New System.ComponentModel.BackgroundWorker()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.S스크립_앱체크_라벨 = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        CType(Me.게임설정창_타이틀바, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.좌표변수박스_배경색_바탕, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.게임설정_패널.SuspendLayout()
        Me.미리보기_패널.SuspendLayout()
        CType(Me.미리보기_박스, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.S스크립_해상도_다시찍기, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.S스크립_시작아이콘_다시찍기, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.게임화면_이미지_패널, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        '게임설정_창닫기_버튼
        '
        Me.게임설정_창닫기_버튼.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.게임설정_창닫기_버튼.BackColor = System.Drawing.Color.LightSlateGray
        Me.게임설정_창닫기_버튼.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.게임설정_창닫기_버튼.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.게임설정_창닫기_버튼.ForeColor = System.Drawing.Color.LightSlateGray
        Me.게임설정_창닫기_버튼.Image = CType(resources.GetObject("게임설정_창닫기_버튼.Image"), System.Drawing.Image)
        Me.게임설정_창닫기_버튼.Location = New System.Drawing.Point(370, 3)
        Me.게임설정_창닫기_버튼.Name = "게임설정_창닫기_버튼"
        Me.게임설정_창닫기_버튼.Size = New System.Drawing.Size(14, 14)
        Me.게임설정_창닫기_버튼.TabIndex = 64
        Me.게임설정_창닫기_버튼.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.툴팁.SetToolTip(Me.게임설정_창닫기_버튼, "게임 설정창 닫기")
        '
        '게임설정창_타이틀바
        '
        Me.게임설정창_타이틀바.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.게임설정창_타이틀바.BackColor = System.Drawing.Color.LightSlateGray
        Me.게임설정창_타이틀바.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.게임설정창_타이틀바.Enabled = False
        Me.게임설정창_타이틀바.Location = New System.Drawing.Point(2, 2)
        Me.게임설정창_타이틀바.Name = "게임설정창_타이틀바"
        Me.게임설정창_타이틀바.Size = New System.Drawing.Size(386, 18)
        Me.게임설정창_타이틀바.TabIndex = 63
        Me.게임설정창_타이틀바.TabStop = False
        '
        '좌표변수박스_배경색_바탕
        '
        Me.좌표변수박스_배경색_바탕.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.좌표변수박스_배경색_바탕.BackColor = System.Drawing.Color.White
        Me.좌표변수박스_배경색_바탕.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.좌표변수박스_배경색_바탕.Enabled = False
        Me.좌표변수박스_배경색_바탕.Location = New System.Drawing.Point(2, 20)
        Me.좌표변수박스_배경색_바탕.Name = "좌표변수박스_배경색_바탕"
        Me.좌표변수박스_배경색_바탕.Size = New System.Drawing.Size(386, 273)
        Me.좌표변수박스_배경색_바탕.TabIndex = 65
        Me.좌표변수박스_배경색_바탕.TabStop = False
        '
        '게임설정_패널
        '
        Me.게임설정_패널.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.게임설정_패널.BackColor = System.Drawing.Color.FromArgb(CType(CType(177, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(179, Byte), Integer))
        Me.게임설정_패널.Controls.Add(Me.S스크립_제작자_라벨)
        Me.게임설정_패널.Controls.Add(Me.Label4)
        Me.게임설정_패널.Controls.Add(Me.미리보기_패널)
        Me.게임설정_패널.Controls.Add(Me.Panel1)
        Me.게임설정_패널.Controls.Add(Me.S스크립_시작아이콘_다시찍기)
        Me.게임설정_패널.Controls.Add(Me.S스크립_시작아이콘_라벨)
        Me.게임설정_패널.Controls.Add(Me.Label3)
        Me.게임설정_패널.Controls.Add(Me.S_게임설정_적용_버튼)
        Me.게임설정_패널.Controls.Add(Me.게임화면_이미지_패널)
        Me.게임설정_패널.Controls.Add(Me.Label37)
        Me.게임설정_패널.Location = New System.Drawing.Point(9, 28)
        Me.게임설정_패널.Name = "게임설정_패널"
        Me.게임설정_패널.Size = New System.Drawing.Size(372, 258)
        Me.게임설정_패널.TabIndex = 66
        '
        'S스크립_제작자_라벨
        '
        Me.S스크립_제작자_라벨.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.S스크립_제작자_라벨.Font = New System.Drawing.Font("돋움", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.S스크립_제작자_라벨.ForeColor = System.Drawing.Color.DarkBlue
        Me.S스크립_제작자_라벨.ImeMode = System.Windows.Forms.ImeMode.Hangul
        Me.S스크립_제작자_라벨.Location = New System.Drawing.Point(296, 175)
        Me.S스크립_제작자_라벨.Name = "S스크립_제작자_라벨"
        Me.S스크립_제작자_라벨.Size = New System.Drawing.Size(62, 18)
        Me.S스크립_제작자_라벨.TabIndex = 66
        Me.S스크립_제작자_라벨.TabStop = False
        Me.S스크립_제작자_라벨.Text = "sysanex"
        Me.툴팁.SetToolTip(Me.S스크립_제작자_라벨, "게임 이름")
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(251, 174)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(45, 20)
        Me.Label4.TabIndex = 67
        Me.Label4.Tag = "180"
        Me.Label4.Text = "만든이"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.툴팁.SetToolTip(Me.Label4, "만든이")
        '
        '미리보기_패널
        '
        Me.미리보기_패널.BackColor = System.Drawing.Color.Transparent
        Me.미리보기_패널.Controls.Add(Me.미리보기_박스)
        Me.미리보기_패널.Location = New System.Drawing.Point(215, 236)
        Me.미리보기_패널.Name = "미리보기_패널"
        Me.미리보기_패널.Size = New System.Drawing.Size(108, 74)
        Me.미리보기_패널.TabIndex = 65
        Me.미리보기_패널.Visible = False
        '
        '미리보기_박스
        '
        Me.미리보기_박스.BackColor = System.Drawing.Color.Transparent
        Me.미리보기_박스.Location = New System.Drawing.Point(0, 0)
        Me.미리보기_박스.Name = "미리보기_박스"
        Me.미리보기_박스.Size = New System.Drawing.Size(50, 48)
        Me.미리보기_박스.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.미리보기_박스.TabIndex = 0
        Me.미리보기_박스.TabStop = False
        Me.툴팁.SetToolTip(Me.미리보기_박스, "아이콘의 위치를 클릭하세요")
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Controls.Add(Me.S스크립_앱체크_라벨)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.S스크립_채팅방_라벨)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.S스크립_이니셜_라벨)
        Me.Panel1.Controls.Add(Me.Label17)
        Me.Panel1.Controls.Add(Me.S스크립_게임명_라벨)
        Me.Panel1.Controls.Add(Me.Label16)
        Me.Panel1.Controls.Add(Me.S스크립_해상도_다시찍기)
        Me.Panel1.Controls.Add(Me.S스크립_기준좌표_컨트롤)
        Me.Panel1.Controls.Add(Me.Label35)
        Me.Panel1.Controls.Add(Me.Label19)
        Me.Panel1.Controls.Add(Me.Label18)
        Me.Panel1.Controls.Add(Me.S스크립_채팅창_체크)
        Me.Panel1.Controls.Add(Me.S스크립_해상도_라벨)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.GroupBox2)
        Me.Panel1.Controls.Add(Me.GroupBox1)
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(230, 230)
        Me.Panel1.TabIndex = 64
        '
        'S스크립_채팅방_라벨
        '
        Me.S스크립_채팅방_라벨.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.S스크립_채팅방_라벨.Font = New System.Drawing.Font("돋움", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.S스크립_채팅방_라벨.ForeColor = System.Drawing.Color.DarkBlue
        Me.S스크립_채팅방_라벨.ImeMode = System.Windows.Forms.ImeMode.Hangul
        Me.S스크립_채팅방_라벨.Location = New System.Drawing.Point(92, 204)
        Me.S스크립_채팅방_라벨.Name = "S스크립_채팅방_라벨"
        Me.S스크립_채팅방_라벨.Size = New System.Drawing.Size(126, 18)
        Me.S스크립_채팅방_라벨.TabIndex = 70
        Me.S스크립_채팅방_라벨.TabStop = False
        Me.S스크립_채팅방_라벨.Text = "게임RA_sysanex"
        Me.툴팁.SetToolTip(Me.S스크립_채팅방_라벨, "채팅방 이름(3글자 이상)")
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(7, 56)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(83, 20)
        Me.Label2.TabIndex = 45
        Me.Label2.Tag = "180"
        Me.Label2.Text = "게임 스타일"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.툴팁.SetToolTip(Me.Label2, "가로/세로형 게임을 지정합니다.")
        '
        'S스크립_이니셜_라벨
        '
        Me.S스크립_이니셜_라벨.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.S스크립_이니셜_라벨.Font = New System.Drawing.Font("돋움", 11.5!)
        Me.S스크립_이니셜_라벨.Location = New System.Drawing.Point(92, 27)
        Me.S스크립_이니셜_라벨.MaxLength = 2
        Me.S스크립_이니셜_라벨.Name = "S스크립_이니셜_라벨"
        Me.S스크립_이니셜_라벨.Size = New System.Drawing.Size(49, 18)
        Me.S스크립_이니셜_라벨.TabIndex = 24
        Me.S스크립_이니셜_라벨.TabStop = False
        Me.S스크립_이니셜_라벨.Text = "RA"
        Me.S스크립_이니셜_라벨.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.툴팁.SetToolTip(Me.S스크립_이니셜_라벨, "게임 이니셜(영문 2글자)")
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label17.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.White
        Me.Label17.Location = New System.Drawing.Point(7, 26)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(83, 20)
        Me.Label17.TabIndex = 26
        Me.Label17.Tag = "180"
        Me.Label17.Text = "이니셜"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.툴팁.SetToolTip(Me.Label17, "게임 이니셜(영문 2글자)")
        '
        'S스크립_게임명_라벨
        '
        Me.S스크립_게임명_라벨.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.S스크립_게임명_라벨.Font = New System.Drawing.Font("돋움", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.S스크립_게임명_라벨.ForeColor = System.Drawing.Color.DarkBlue
        Me.S스크립_게임명_라벨.ImeMode = System.Windows.Forms.ImeMode.Hangul
        Me.S스크립_게임명_라벨.Location = New System.Drawing.Point(92, 5)
        Me.S스크립_게임명_라벨.Name = "S스크립_게임명_라벨"
        Me.S스크립_게임명_라벨.Size = New System.Drawing.Size(126, 18)
        Me.S스크립_게임명_라벨.TabIndex = 22
        Me.S스크립_게임명_라벨.TabStop = False
        Me.S스크립_게임명_라벨.Text = "게임"
        Me.툴팁.SetToolTip(Me.S스크립_게임명_라벨, "게임 이름")
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label16.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.White
        Me.Label16.Location = New System.Drawing.Point(7, 4)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(83, 20)
        Me.Label16.TabIndex = 27
        Me.Label16.Tag = "180"
        Me.Label16.Text = "게임 이름"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.툴팁.SetToolTip(Me.Label16, "게임 이름")
        '
        'S스크립_해상도_다시찍기
        '
        Me.S스크립_해상도_다시찍기.BackColor = System.Drawing.Color.Transparent
        Me.S스크립_해상도_다시찍기.Image = CType(resources.GetObject("S스크립_해상도_다시찍기.Image"), System.Drawing.Image)
        Me.S스크립_해상도_다시찍기.Location = New System.Drawing.Point(178, 90)
        Me.S스크립_해상도_다시찍기.Name = "S스크립_해상도_다시찍기"
        Me.S스크립_해상도_다시찍기.Size = New System.Drawing.Size(18, 18)
        Me.S스크립_해상도_다시찍기.TabIndex = 36
        Me.S스크립_해상도_다시찍기.TabStop = False
        Me.S스크립_해상도_다시찍기.Tag = ""
        Me.툴팁.SetToolTip(Me.S스크립_해상도_다시찍기, "현재 접속중인 기기의 해상도로 변경")
        '
        'S스크립_기준좌표_컨트롤
        '
        Me.S스크립_기준좌표_컨트롤.BackColor = System.Drawing.Color.Transparent
        Me.S스크립_기준좌표_컨트롤.Location = New System.Drawing.Point(107, 150)
        Me.S스크립_기준좌표_컨트롤.Name = "S스크립_기준좌표_컨트롤"
        Me.S스크립_기준좌표_컨트롤.Size = New System.Drawing.Size(28, 29)
        Me.S스크립_기준좌표_컨트롤.TabIndex = 35
        Me.S스크립_기준좌표_컨트롤.Tag = "1"
        Me.툴팁.SetToolTip(Me.S스크립_기준좌표_컨트롤, "스크립트 제작시 좌표의 기본 기준점")
        Me.S스크립_기준좌표_컨트롤.선택기준 = 1
        '
        'Label35
        '
        Me.Label35.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label35.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label35.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label35.ForeColor = System.Drawing.Color.White
        Me.Label35.Location = New System.Drawing.Point(7, 153)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(83, 20)
        Me.Label35.TabIndex = 34
        Me.Label35.Tag = "180"
        Me.Label35.Text = "좌표 기준점"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.툴팁.SetToolTip(Me.Label35, "스크립트 제작시 좌표의 기본 기준점")
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label19.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.White
        Me.Label19.Location = New System.Drawing.Point(7, 118)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(83, 20)
        Me.Label19.TabIndex = 30
        Me.Label19.Tag = "180"
        Me.Label19.Text = "화면비율 변경"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.툴팁.SetToolTip(Me.Label19, "해상도에 따른 화면비율 적용방식")
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label18.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.White
        Me.Label18.Location = New System.Drawing.Point(7, 88)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(83, 20)
        Me.Label18.TabIndex = 29
        Me.Label18.Tag = "180"
        Me.Label18.Text = "제작 해상도"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.툴팁.SetToolTip(Me.Label18, "스크립트 제작 해상도")
        '
        'S스크립_채팅창_체크
        '
        Me.S스크립_채팅창_체크.AutoSize = True
        Me.S스크립_채팅창_체크.Location = New System.Drawing.Point(73, 207)
        Me.S스크립_채팅창_체크.Name = "S스크립_채팅창_체크"
        Me.S스크립_채팅창_체크.Size = New System.Drawing.Size(15, 14)
        Me.S스크립_채팅창_체크.TabIndex = 69
        Me.S스크립_채팅창_체크.TabStop = False
        Me.S스크립_채팅창_체크.UseVisualStyleBackColor = True
        '
        'S스크립_해상도_라벨
        '
        Me.S스크립_해상도_라벨.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.S스크립_해상도_라벨.Font = New System.Drawing.Font("굴림", 11.5!)
        Me.S스크립_해상도_라벨.Location = New System.Drawing.Point(92, 89)
        Me.S스크립_해상도_라벨.Name = "S스크립_해상도_라벨"
        Me.S스크립_해상도_라벨.Size = New System.Drawing.Size(83, 18)
        Me.S스크립_해상도_라벨.TabIndex = 28
        Me.S스크립_해상도_라벨.TabStop = False
        Me.S스크립_해상도_라벨.Text = "800×480"
        Me.S스크립_해상도_라벨.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.툴팁.SetToolTip(Me.S스크립_해상도_라벨, "스크립트 제작 해상도")
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label5.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(7, 203)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(61, 20)
        Me.Label5.TabIndex = 68
        Me.Label5.Tag = "180"
        Me.Label5.Text = "채팅창"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.툴팁.SetToolTip(Me.Label5, "가로/세로형 게임을 지정합니다.")
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.S스크립_배율1_옵션)
        Me.GroupBox2.Controls.Add(Me.S스크립_배율2_옵션)
        Me.GroupBox2.Location = New System.Drawing.Point(92, 107)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(132, 36)
        Me.GroupBox2.TabIndex = 49
        Me.GroupBox2.TabStop = False
        '
        'S스크립_배율1_옵션
        '
        Me.S스크립_배율1_옵션.AutoSize = True
        Me.S스크립_배율1_옵션.Location = New System.Drawing.Point(67, 14)
        Me.S스크립_배율1_옵션.Name = "S스크립_배율1_옵션"
        Me.S스크립_배율1_옵션.Size = New System.Drawing.Size(59, 16)
        Me.S스크립_배율1_옵션.TabIndex = 32
        Me.S스크립_배율1_옵션.Text = "정비례"
        Me.툴팁.SetToolTip(Me.S스크립_배율1_옵션, "해상도에 따른 화면비율 적용방식")
        Me.S스크립_배율1_옵션.UseVisualStyleBackColor = True
        '
        'S스크립_배율2_옵션
        '
        Me.S스크립_배율2_옵션.AutoSize = True
        Me.S스크립_배율2_옵션.Checked = True
        Me.S스크립_배율2_옵션.Location = New System.Drawing.Point(9, 14)
        Me.S스크립_배율2_옵션.Name = "S스크립_배율2_옵션"
        Me.S스크립_배율2_옵션.Size = New System.Drawing.Size(59, 16)
        Me.S스크립_배율2_옵션.TabIndex = 33
        Me.S스크립_배율2_옵션.TabStop = True
        Me.S스크립_배율2_옵션.Text = "늘이기"
        Me.툴팁.SetToolTip(Me.S스크립_배율2_옵션, "해상도에 따른 화면비율 적용방식")
        Me.S스크립_배율2_옵션.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.S스크립_스타일1_옵션)
        Me.GroupBox1.Controls.Add(Me.S스크립_스타일2_옵션)
        Me.GroupBox1.Location = New System.Drawing.Point(92, 45)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(132, 36)
        Me.GroupBox1.TabIndex = 48
        Me.GroupBox1.TabStop = False
        '
        'S스크립_스타일1_옵션
        '
        Me.S스크립_스타일1_옵션.AutoSize = True
        Me.S스크립_스타일1_옵션.Checked = True
        Me.S스크립_스타일1_옵션.Location = New System.Drawing.Point(9, 14)
        Me.S스크립_스타일1_옵션.Name = "S스크립_스타일1_옵션"
        Me.S스크립_스타일1_옵션.Size = New System.Drawing.Size(59, 16)
        Me.S스크립_스타일1_옵션.TabIndex = 47
        Me.S스크립_스타일1_옵션.TabStop = True
        Me.S스크립_스타일1_옵션.Text = "가로형"
        Me.툴팁.SetToolTip(Me.S스크립_스타일1_옵션, "가로형 게임 설정")
        Me.S스크립_스타일1_옵션.UseVisualStyleBackColor = True
        '
        'S스크립_스타일2_옵션
        '
        Me.S스크립_스타일2_옵션.AutoSize = True
        Me.S스크립_스타일2_옵션.Location = New System.Drawing.Point(67, 14)
        Me.S스크립_스타일2_옵션.Name = "S스크립_스타일2_옵션"
        Me.S스크립_스타일2_옵션.Size = New System.Drawing.Size(59, 16)
        Me.S스크립_스타일2_옵션.TabIndex = 46
        Me.S스크립_스타일2_옵션.Text = "세로형"
        Me.툴팁.SetToolTip(Me.S스크립_스타일2_옵션, "세로형 게임 설정")
        Me.S스크립_스타일2_옵션.UseVisualStyleBackColor = True
        '
        'S스크립_시작아이콘_다시찍기
        '
        Me.S스크립_시작아이콘_다시찍기.BackColor = System.Drawing.Color.FromArgb(CType(CType(177, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(179, Byte), Integer))
        Me.S스크립_시작아이콘_다시찍기.Image = CType(resources.GetObject("S스크립_시작아이콘_다시찍기.Image"), System.Drawing.Image)
        Me.S스크립_시작아이콘_다시찍기.Location = New System.Drawing.Point(178, 233)
        Me.S스크립_시작아이콘_다시찍기.Name = "S스크립_시작아이콘_다시찍기"
        Me.S스크립_시작아이콘_다시찍기.Size = New System.Drawing.Size(16, 16)
        Me.S스크립_시작아이콘_다시찍기.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.S스크립_시작아이콘_다시찍기.TabIndex = 63
        Me.S스크립_시작아이콘_다시찍기.TabStop = False
        Me.S스크립_시작아이콘_다시찍기.Tag = ""
        Me.툴팁.SetToolTip(Me.S스크립_시작아이콘_다시찍기, "시작아이콘위치 지정 (클릭 : 창 온/오프)")
        '
        'S스크립_시작아이콘_라벨
        '
        Me.S스크립_시작아이콘_라벨.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.S스크립_시작아이콘_라벨.Font = New System.Drawing.Font("굴림", 11.5!)
        Me.S스크립_시작아이콘_라벨.Location = New System.Drawing.Point(92, 232)
        Me.S스크립_시작아이콘_라벨.Name = "S스크립_시작아이콘_라벨"
        Me.S스크립_시작아이콘_라벨.Size = New System.Drawing.Size(83, 18)
        Me.S스크립_시작아이콘_라벨.TabIndex = 50
        Me.S스크립_시작아이콘_라벨.TabStop = False
        Me.S스크립_시작아이콘_라벨.Text = "100×100"
        Me.S스크립_시작아이콘_라벨.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.툴팁.SetToolTip(Me.S스크립_시작아이콘_라벨, "게임 재실행시 게임아이콘위치를 지정합니다.(플레이어에서 별도셋팅 가능)")
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(7, 231)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(83, 20)
        Me.Label3.TabIndex = 49
        Me.Label3.Tag = "180"
        Me.Label3.Text = "시작아이콘"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.툴팁.SetToolTip(Me.Label3, "아이콘 위치")
        '
        'S_게임설정_적용_버튼
        '
        Me.S_게임설정_적용_버튼.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.S_게임설정_적용_버튼.FlatAppearance.BorderSize = 0
        Me.S_게임설정_적용_버튼.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.S_게임설정_적용_버튼.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.S_게임설정_적용_버튼.Image = CType(resources.GetObject("S_게임설정_적용_버튼.Image"), System.Drawing.Image)
        Me.S_게임설정_적용_버튼.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.S_게임설정_적용_버튼.Location = New System.Drawing.Point(251, 9)
        Me.S_게임설정_적용_버튼.Name = "S_게임설정_적용_버튼"
        Me.S_게임설정_적용_버튼.Size = New System.Drawing.Size(104, 30)
        Me.S_게임설정_적용_버튼.TabIndex = 44
        Me.S_게임설정_적용_버튼.TabStop = False
        Me.S_게임설정_적용_버튼.Text = "설정 적용"
        Me.S_게임설정_적용_버튼.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.툴팁.SetToolTip(Me.S_게임설정_적용_버튼, "게임설정 적용")
        Me.S_게임설정_적용_버튼.UseVisualStyleBackColor = False
        '
        '게임화면_이미지_패널
        '
        Me.게임화면_이미지_패널.BackColor = System.Drawing.Color.White
        Me.게임화면_이미지_패널.Location = New System.Drawing.Point(251, 65)
        Me.게임화면_이미지_패널.Name = "게임화면_이미지_패널"
        Me.게임화면_이미지_패널.Size = New System.Drawing.Size(108, 72)
        Me.게임화면_이미지_패널.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.게임화면_이미지_패널.TabIndex = 38
        Me.게임화면_이미지_패널.TabStop = False
        Me.툴팁.SetToolTip(Me.게임화면_이미지_패널, "sysanex 플레이어 배경화면 지정(클릭)")
        '
        'Label37
        '
        Me.Label37.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label37.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label37.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label37.ForeColor = System.Drawing.Color.White
        Me.Label37.Location = New System.Drawing.Point(251, 137)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(108, 20)
        Me.Label37.TabIndex = 37
        Me.Label37.Tag = "180"
        Me.Label37.Text = "게임배경화면"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.툴팁.SetToolTip(Me.Label37, "sysanex 플레이어 배경화면")
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.LightSlateGray
        Me.Label1.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(8, 5)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(68, 13)
        Me.Label1.TabIndex = 67
        Me.Label1.Text = "게임 설정"
        '
        '미리보기용_백그라운드
        '
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label6.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.White
        Me.Label6.Location = New System.Drawing.Point(7, 179)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(83, 20)
        Me.Label6.TabIndex = 71
        Me.Label6.Tag = "180"
        Me.Label6.Text = "앱체크 횟수"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.툴팁.SetToolTip(Me.Label6, "앱이 멈추었는지 체크횟수 지정")
        '
        'S스크립_앱체크_라벨
        '
        Me.S스크립_앱체크_라벨.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.S스크립_앱체크_라벨.Font = New System.Drawing.Font("굴림", 11.5!)
        Me.S스크립_앱체크_라벨.Location = New System.Drawing.Point(93, 180)
        Me.S스크립_앱체크_라벨.Name = "S스크립_앱체크_라벨"
        Me.S스크립_앱체크_라벨.Size = New System.Drawing.Size(42, 18)
        Me.S스크립_앱체크_라벨.TabIndex = 72
        Me.S스크립_앱체크_라벨.TabStop = False
        Me.S스크립_앱체크_라벨.Text = "10"
        Me.S스크립_앱체크_라벨.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.툴팁.SetToolTip(Me.S스크립_앱체크_라벨, "앱이 멈추었는지 체크횟수 지정")
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(140, 183)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(69, 12)
        Me.Label7.TabIndex = 73
        Me.Label7.Text = "회(분당1회)"
        '
        '스크립_게임설정_폼
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(90, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(390, 295)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.게임설정_패널)
        Me.Controls.Add(Me.좌표변수박스_배경색_바탕)
        Me.Controls.Add(Me.게임설정_창닫기_버튼)
        Me.Controls.Add(Me.게임설정창_타이틀바)
        Me.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MinimumSize = New System.Drawing.Size(390, 215)
        Me.Name = "스크립_게임설정_폼"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.Text = "스크립_게임설정_폼"
        CType(Me.게임설정창_타이틀바, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.좌표변수박스_배경색_바탕, System.ComponentModel.ISupportInitialize).EndInit()
        Me.게임설정_패널.ResumeLayout(False)
        Me.게임설정_패널.PerformLayout()
        Me.미리보기_패널.ResumeLayout(False)
        CType(Me.미리보기_박스, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.S스크립_해상도_다시찍기, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.S스크립_시작아이콘_다시찍기, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.게임화면_이미지_패널, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents 게임설정_창닫기_버튼 As System.Windows.Forms.Label
    Friend WithEvents 게임설정창_타이틀바 As System.Windows.Forms.PictureBox
    Friend WithEvents 좌표변수박스_배경색_바탕 As System.Windows.Forms.PictureBox
    Friend WithEvents 게임설정_패널 As System.Windows.Forms.Panel
    Friend WithEvents S_게임설정_적용_버튼 As System.Windows.Forms.Button
    Friend WithEvents 게임화면_이미지_패널 As System.Windows.Forms.PictureBox
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents S스크립_해상도_다시찍기 As System.Windows.Forms.PictureBox
    Friend WithEvents S스크립_기준좌표_컨트롤 As sysanex.기준좌표_컨트롤
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents S스크립_배율2_옵션 As System.Windows.Forms.RadioButton
    Friend WithEvents S스크립_배율1_옵션 As System.Windows.Forms.RadioButton
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents S스크립_해상도_라벨 As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents S스크립_게임명_라벨 As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents S스크립_이니셜_라벨 As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents 툴팁 As System.Windows.Forms.ToolTip
    Friend WithEvents S스크립_스타일1_옵션 As System.Windows.Forms.RadioButton
    Friend WithEvents S스크립_스타일2_옵션 As System.Windows.Forms.RadioButton
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents S스크립_시작아이콘_라벨 As System.Windows.Forms.TextBox
    Friend WithEvents S스크립_시작아이콘_다시찍기 As System.Windows.Forms.PictureBox
    Friend WithEvents 미리보기용_백그라운드 As System.ComponentModel.BackgroundWorker
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents 미리보기_패널 As System.Windows.Forms.Panel
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents 미리보기_박스 As System.Windows.Forms.PictureBox
    Friend WithEvents S스크립_제작자_라벨 As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents S스크립_채팅창_체크 As System.Windows.Forms.CheckBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents S스크립_채팅방_라벨 As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents S스크립_앱체크_라벨 As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
End Class
