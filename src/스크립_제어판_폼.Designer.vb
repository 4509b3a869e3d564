<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 스크립_제어판_폼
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(스크립_제어판_폼))
        Me.컨트롤_패널 = New System.Windows.Forms.Panel()
        Me.컨트롤_추가_버튼 = New System.Windows.Forms.PictureBox()
        Me.메인_픽쳐박스 = New System.Windows.Forms.PictureBox()
        Me.S_컨트롤_타입_콤보 = New System.Windows.Forms.ComboBox()
        Me.S_컨트롤_연동_콤보 = New System.Windows.Forms.ComboBox()
        Me.S_컨트롤_문자_라벨 = New System.Windows.Forms.TextBox()
        Me.제어판_타이틀바 = New System.Windows.Forms.PictureBox()
        Me.제어판_배경색_바탕 = New System.Windows.Forms.PictureBox()
        Me.제어판_옵션바 = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.S_컨트롤_적용_버튼 = New System.Windows.Forms.Button()
        Me.S_컨트롤_기본값_라벨 = New System.Windows.Forms.Label()
        Me.컨트롤_좁게_버튼 = New System.Windows.Forms.PictureBox()
        Me.컨트롤_넓게_버튼 = New System.Windows.Forms.PictureBox()
        Me.컨트롤_높게_버튼 = New System.Windows.Forms.PictureBox()
        Me.컨트롤_낮게_버튼 = New System.Windows.Forms.PictureBox()
        Me.컨트롤_삭제_버튼 = New System.Windows.Forms.PictureBox()
        Me.제어판_창닫기_버튼 = New System.Windows.Forms.Label()
        Me.배경_패널 = New System.Windows.Forms.PictureBox()
        Me.툴팁 = New System.Windows.Forms.ToolTip(Me.components)
        Me.제어판_도움말_버튼 = New System.Windows.Forms.PictureBox()
        Me.탭_버튼0 = New System.Windows.Forms.PictureBox()
        Me.팝업메뉴 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.현재탭이동ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.탭_버튼1 = New System.Windows.Forms.PictureBox()
        Me.탭_버튼2 = New System.Windows.Forms.PictureBox()
        Me.탭_버튼3 = New System.Windows.Forms.PictureBox()
        Me.탭_버튼4 = New System.Windows.Forms.PictureBox()
        Me.탭_버튼5 = New System.Windows.Forms.PictureBox()
        Me.탭_버튼7 = New System.Windows.Forms.PictureBox()
        Me.탭_버튼6 = New System.Windows.Forms.PictureBox()
        Me.탭_버튼8 = New System.Windows.Forms.PictureBox()
        Me.탭_버튼11 = New System.Windows.Forms.PictureBox()
        Me.탭_버튼10 = New System.Windows.Forms.PictureBox()
        Me.탭_버튼9 = New System.Windows.Forms.PictureBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.탭이동_패널 = New System.Windows.Forms.Panel()
        Me.탭이동위치_아이콘 = New System.Windows.Forms.PictureBox()
        Me.탭이동_취소_라벨 = New System.Windows.Forms.Label()
        Me.클립보드내용_라벨 = New System.Windows.Forms.Label()
        Me.밑줄_패널 = New System.Windows.Forms.Panel()
        CType(Me.컨트롤_추가_버튼, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.메인_픽쳐박스, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.제어판_타이틀바, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.제어판_배경색_바탕, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.제어판_옵션바.SuspendLayout()
        CType(Me.컨트롤_좁게_버튼, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.컨트롤_넓게_버튼, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.컨트롤_높게_버튼, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.컨트롤_낮게_버튼, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.컨트롤_삭제_버튼, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.배경_패널, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.제어판_도움말_버튼, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.탭_버튼0, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.팝업메뉴.SuspendLayout()
        CType(Me.탭_버튼1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.탭_버튼2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.탭_버튼3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.탭_버튼4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.탭_버튼5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.탭_버튼7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.탭_버튼6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.탭_버튼8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.탭_버튼11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.탭_버튼10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.탭_버튼9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.탭이동_패널.SuspendLayout()
        CType(Me.탭이동위치_아이콘, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        '컨트롤_패널
        '
        Me.컨트롤_패널.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.컨트롤_패널.BackColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.컨트롤_패널.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.컨트롤_패널.Location = New System.Drawing.Point(33, 130)
        Me.컨트롤_패널.Name = "컨트롤_패널"
        Me.컨트롤_패널.Size = New System.Drawing.Size(391, 231)
        Me.컨트롤_패널.TabIndex = 0
        '
        '컨트롤_추가_버튼
        '
        Me.컨트롤_추가_버튼.BackColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.컨트롤_추가_버튼.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.컨트롤_추가_버튼.Image = CType(resources.GetObject("컨트롤_추가_버튼.Image"), System.Drawing.Image)
        Me.컨트롤_추가_버튼.Location = New System.Drawing.Point(-5, 204)
        Me.컨트롤_추가_버튼.Name = "컨트롤_추가_버튼"
        Me.컨트롤_추가_버튼.Size = New System.Drawing.Size(30, 22)
        Me.컨트롤_추가_버튼.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.컨트롤_추가_버튼.TabIndex = 97
        Me.컨트롤_추가_버튼.TabStop = False
        Me.컨트롤_추가_버튼.Visible = False
        '
        '메인_픽쳐박스
        '
        Me.메인_픽쳐박스.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.메인_픽쳐박스.Image = CType(resources.GetObject("메인_픽쳐박스.Image"), System.Drawing.Image)
        Me.메인_픽쳐박스.Location = New System.Drawing.Point(388, 118)
        Me.메인_픽쳐박스.Name = "메인_픽쳐박스"
        Me.메인_픽쳐박스.Size = New System.Drawing.Size(47, 28)
        Me.메인_픽쳐박스.TabIndex = 19
        Me.메인_픽쳐박스.TabStop = False
        Me.메인_픽쳐박스.Visible = False
        '
        'S_컨트롤_타입_콤보
        '
        Me.S_컨트롤_타입_콤보.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.S_컨트롤_타입_콤보.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.S_컨트롤_타입_콤보.FormattingEnabled = True
        Me.S_컨트롤_타입_콤보.Items.AddRange(New Object() {"체크", "콤보", "텍스트", "값표시", "라벨", "이미지"})
        Me.S_컨트롤_타입_콤보.Location = New System.Drawing.Point(229, 7)
        Me.S_컨트롤_타입_콤보.Name = "S_컨트롤_타입_콤보"
        Me.S_컨트롤_타입_콤보.Size = New System.Drawing.Size(70, 21)
        Me.S_컨트롤_타입_콤보.TabIndex = 52
        Me.툴팁.SetToolTip(Me.S_컨트롤_타입_콤보, "컨트롤 타입")
        '
        'S_컨트롤_연동_콤보
        '
        Me.S_컨트롤_연동_콤보.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.S_컨트롤_연동_콤보.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.S_컨트롤_연동_콤보.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.S_컨트롤_연동_콤보.FormattingEnabled = True
        Me.S_컨트롤_연동_콤보.Items.AddRange(New Object() {"각변수명 리스트1", "각변수명 리스트2", "각변수명 리스트3", "각변수명 리스트45", "각변수명 리스트6", "각변수명 리스트5", "각변수명 리스트7"})
        Me.S_컨트롤_연동_콤보.Location = New System.Drawing.Point(5, 7)
        Me.S_컨트롤_연동_콤보.Name = "S_컨트롤_연동_콤보"
        Me.S_컨트롤_연동_콤보.Size = New System.Drawing.Size(212, 21)
        Me.S_컨트롤_연동_콤보.TabIndex = 57
        Me.툴팁.SetToolTip(Me.S_컨트롤_연동_콤보, "사용할 그룹명 선택")
        '
        'S_컨트롤_문자_라벨
        '
        Me.S_컨트롤_문자_라벨.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.S_컨트롤_문자_라벨.ImeMode = System.Windows.Forms.ImeMode.Hangul
        Me.S_컨트롤_문자_라벨.Location = New System.Drawing.Point(5, 32)
        Me.S_컨트롤_문자_라벨.Name = "S_컨트롤_문자_라벨"
        Me.S_컨트롤_문자_라벨.Size = New System.Drawing.Size(212, 22)
        Me.S_컨트롤_문자_라벨.TabIndex = 59
        Me.S_컨트롤_문자_라벨.TabStop = False
        Me.툴팁.SetToolTip(Me.S_컨트롤_문자_라벨, "문자라벨")
        '
        '제어판_타이틀바
        '
        Me.제어판_타이틀바.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.제어판_타이틀바.BackColor = System.Drawing.Color.LightSlateGray
        Me.제어판_타이틀바.Enabled = False
        Me.제어판_타이틀바.Location = New System.Drawing.Point(2, 2)
        Me.제어판_타이틀바.Name = "제어판_타이틀바"
        Me.제어판_타이틀바.Size = New System.Drawing.Size(455, 18)
        Me.제어판_타이틀바.TabIndex = 64
        Me.제어판_타이틀바.TabStop = False
        '
        '제어판_배경색_바탕
        '
        Me.제어판_배경색_바탕.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.제어판_배경색_바탕.BackColor = System.Drawing.Color.White
        Me.제어판_배경색_바탕.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.제어판_배경색_바탕.Enabled = False
        Me.제어판_배경색_바탕.Location = New System.Drawing.Point(2, 19)
        Me.제어판_배경색_바탕.Name = "제어판_배경색_바탕"
        Me.제어판_배경색_바탕.Size = New System.Drawing.Size(455, 368)
        Me.제어판_배경색_바탕.TabIndex = 79
        Me.제어판_배경색_바탕.TabStop = False
        '
        '제어판_옵션바
        '
        Me.제어판_옵션바.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.제어판_옵션바.BackColor = System.Drawing.Color.FromArgb(CType(CType(146, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(173, Byte), Integer))
        Me.제어판_옵션바.Controls.Add(Me.Label1)
        Me.제어판_옵션바.Controls.Add(Me.S_컨트롤_적용_버튼)
        Me.제어판_옵션바.Controls.Add(Me.S_컨트롤_연동_콤보)
        Me.제어판_옵션바.Controls.Add(Me.S_컨트롤_문자_라벨)
        Me.제어판_옵션바.Controls.Add(Me.S_컨트롤_타입_콤보)
        Me.제어판_옵션바.Controls.Add(Me.S_컨트롤_기본값_라벨)
        Me.제어판_옵션바.Location = New System.Drawing.Point(2, 21)
        Me.제어판_옵션바.Name = "제어판_옵션바"
        Me.제어판_옵션바.Size = New System.Drawing.Size(455, 59)
        Me.제어판_옵션바.TabIndex = 80
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(146, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(173, Byte), Integer))
        Me.Label1.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.LightSlateGray
        Me.Label1.Image = CType(resources.GetObject("Label1.Image"), System.Drawing.Image)
        Me.Label1.Location = New System.Drawing.Point(224, 37)
        Me.Label1.Name = "Label1"
        Me.Label1.Padding = New System.Windows.Forms.Padding(3, 0, 1, 0)
        Me.Label1.Size = New System.Drawing.Size(14, 14)
        Me.Label1.TabIndex = 82
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.툴팁.SetToolTip(Me.Label1, "문자라벨")
        '
        'S_컨트롤_적용_버튼
        '
        Me.S_컨트롤_적용_버튼.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.S_컨트롤_적용_버튼.BackColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.S_컨트롤_적용_버튼.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.S_컨트롤_적용_버튼.FlatAppearance.BorderSize = 0
        Me.S_컨트롤_적용_버튼.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.S_컨트롤_적용_버튼.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.S_컨트롤_적용_버튼.Image = CType(resources.GetObject("S_컨트롤_적용_버튼.Image"), System.Drawing.Image)
        Me.S_컨트롤_적용_버튼.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.S_컨트롤_적용_버튼.Location = New System.Drawing.Point(361, 12)
        Me.S_컨트롤_적용_버튼.Name = "S_컨트롤_적용_버튼"
        Me.S_컨트롤_적용_버튼.Size = New System.Drawing.Size(78, 36)
        Me.S_컨트롤_적용_버튼.TabIndex = 73
        Me.S_컨트롤_적용_버튼.TabStop = False
        Me.S_컨트롤_적용_버튼.Text = "적 용"
        Me.S_컨트롤_적용_버튼.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.툴팁.SetToolTip(Me.S_컨트롤_적용_버튼, "설정값 적용")
        Me.S_컨트롤_적용_버튼.UseVisualStyleBackColor = False
        '
        'S_컨트롤_기본값_라벨
        '
        Me.S_컨트롤_기본값_라벨.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.S_컨트롤_기본값_라벨.BackColor = System.Drawing.Color.FromArgb(CType(CType(146, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(173, Byte), Integer))
        Me.S_컨트롤_기본값_라벨.ForeColor = System.Drawing.Color.Black
        Me.S_컨트롤_기본값_라벨.Location = New System.Drawing.Point(243, 39)
        Me.S_컨트롤_기본값_라벨.Name = "S_컨트롤_기본값_라벨"
        Me.S_컨트롤_기본값_라벨.Size = New System.Drawing.Size(107, 13)
        Me.S_컨트롤_기본값_라벨.TabIndex = 84
        '
        '컨트롤_좁게_버튼
        '
        Me.컨트롤_좁게_버튼.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.컨트롤_좁게_버튼.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(18, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.컨트롤_좁게_버튼.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.컨트롤_좁게_버튼.Image = CType(resources.GetObject("컨트롤_좁게_버튼.Image"), System.Drawing.Image)
        Me.컨트롤_좁게_버튼.Location = New System.Drawing.Point(369, 100)
        Me.컨트롤_좁게_버튼.Name = "컨트롤_좁게_버튼"
        Me.컨트롤_좁게_버튼.Size = New System.Drawing.Size(16, 16)
        Me.컨트롤_좁게_버튼.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.컨트롤_좁게_버튼.TabIndex = 99
        Me.컨트롤_좁게_버튼.TabStop = False
        Me.컨트롤_좁게_버튼.Tag = ""
        Me.툴팁.SetToolTip(Me.컨트롤_좁게_버튼, "크기조정")
        Me.컨트롤_좁게_버튼.Visible = False
        '
        '컨트롤_넓게_버튼
        '
        Me.컨트롤_넓게_버튼.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.컨트롤_넓게_버튼.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(18, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.컨트롤_넓게_버튼.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.컨트롤_넓게_버튼.Image = CType(resources.GetObject("컨트롤_넓게_버튼.Image"), System.Drawing.Image)
        Me.컨트롤_넓게_버튼.Location = New System.Drawing.Point(395, 100)
        Me.컨트롤_넓게_버튼.Name = "컨트롤_넓게_버튼"
        Me.컨트롤_넓게_버튼.Size = New System.Drawing.Size(16, 16)
        Me.컨트롤_넓게_버튼.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.컨트롤_넓게_버튼.TabIndex = 98
        Me.컨트롤_넓게_버튼.TabStop = False
        Me.컨트롤_넓게_버튼.Tag = ""
        Me.툴팁.SetToolTip(Me.컨트롤_넓게_버튼, "크기조정")
        Me.컨트롤_넓게_버튼.Visible = False
        '
        '컨트롤_높게_버튼
        '
        Me.컨트롤_높게_버튼.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.컨트롤_높게_버튼.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(18, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.컨트롤_높게_버튼.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.컨트롤_높게_버튼.Image = CType(resources.GetObject("컨트롤_높게_버튼.Image"), System.Drawing.Image)
        Me.컨트롤_높게_버튼.Location = New System.Drawing.Point(382, 111)
        Me.컨트롤_높게_버튼.Name = "컨트롤_높게_버튼"
        Me.컨트롤_높게_버튼.Size = New System.Drawing.Size(16, 15)
        Me.컨트롤_높게_버튼.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.컨트롤_높게_버튼.TabIndex = 101
        Me.컨트롤_높게_버튼.TabStop = False
        Me.컨트롤_높게_버튼.Tag = ""
        Me.툴팁.SetToolTip(Me.컨트롤_높게_버튼, "크기조정")
        Me.컨트롤_높게_버튼.Visible = False
        '
        '컨트롤_낮게_버튼
        '
        Me.컨트롤_낮게_버튼.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.컨트롤_낮게_버튼.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(18, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.컨트롤_낮게_버튼.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.컨트롤_낮게_버튼.Image = CType(resources.GetObject("컨트롤_낮게_버튼.Image"), System.Drawing.Image)
        Me.컨트롤_낮게_버튼.Location = New System.Drawing.Point(382, 89)
        Me.컨트롤_낮게_버튼.Name = "컨트롤_낮게_버튼"
        Me.컨트롤_낮게_버튼.Size = New System.Drawing.Size(16, 16)
        Me.컨트롤_낮게_버튼.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.컨트롤_낮게_버튼.TabIndex = 100
        Me.컨트롤_낮게_버튼.TabStop = False
        Me.컨트롤_낮게_버튼.Tag = ""
        Me.툴팁.SetToolTip(Me.컨트롤_낮게_버튼, "크기조정")
        Me.컨트롤_낮게_버튼.Visible = False
        '
        '컨트롤_삭제_버튼
        '
        Me.컨트롤_삭제_버튼.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.컨트롤_삭제_버튼.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(18, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.컨트롤_삭제_버튼.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.컨트롤_삭제_버튼.Image = CType(resources.GetObject("컨트롤_삭제_버튼.Image"), System.Drawing.Image)
        Me.컨트롤_삭제_버튼.Location = New System.Drawing.Point(421, 100)
        Me.컨트롤_삭제_버튼.Name = "컨트롤_삭제_버튼"
        Me.컨트롤_삭제_버튼.Size = New System.Drawing.Size(16, 16)
        Me.컨트롤_삭제_버튼.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.컨트롤_삭제_버튼.TabIndex = 97
        Me.컨트롤_삭제_버튼.TabStop = False
        Me.컨트롤_삭제_버튼.Tag = ""
        Me.툴팁.SetToolTip(Me.컨트롤_삭제_버튼, "삭제")
        Me.컨트롤_삭제_버튼.Visible = False
        '
        '제어판_창닫기_버튼
        '
        Me.제어판_창닫기_버튼.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.제어판_창닫기_버튼.BackColor = System.Drawing.Color.LightSlateGray
        Me.제어판_창닫기_버튼.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.제어판_창닫기_버튼.ForeColor = System.Drawing.Color.LightSlateGray
        Me.제어판_창닫기_버튼.Image = CType(resources.GetObject("제어판_창닫기_버튼.Image"), System.Drawing.Image)
        Me.제어판_창닫기_버튼.Location = New System.Drawing.Point(438, 3)
        Me.제어판_창닫기_버튼.Name = "제어판_창닫기_버튼"
        Me.제어판_창닫기_버튼.Size = New System.Drawing.Size(14, 14)
        Me.제어판_창닫기_버튼.TabIndex = 81
        Me.제어판_창닫기_버튼.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.툴팁.SetToolTip(Me.제어판_창닫기_버튼, "제어판 닫기")
        '
        '배경_패널
        '
        Me.배경_패널.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.배경_패널.BackColor = System.Drawing.Color.White
        Me.배경_패널.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.배경_패널.Location = New System.Drawing.Point(6, 86)
        Me.배경_패널.Name = "배경_패널"
        Me.배경_패널.Size = New System.Drawing.Size(446, 295)
        Me.배경_패널.TabIndex = 82
        Me.배경_패널.TabStop = False
        '
        '제어판_도움말_버튼
        '
        Me.제어판_도움말_버튼.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.제어판_도움말_버튼.BackColor = System.Drawing.Color.LightSlateGray
        Me.제어판_도움말_버튼.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.제어판_도움말_버튼.Image = CType(resources.GetObject("제어판_도움말_버튼.Image"), System.Drawing.Image)
        Me.제어판_도움말_버튼.Location = New System.Drawing.Point(418, 3)
        Me.제어판_도움말_버튼.Name = "제어판_도움말_버튼"
        Me.제어판_도움말_버튼.Size = New System.Drawing.Size(14, 14)
        Me.제어판_도움말_버튼.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.제어판_도움말_버튼.TabIndex = 96
        Me.제어판_도움말_버튼.TabStop = False
        Me.제어판_도움말_버튼.Tag = ""
        Me.툴팁.SetToolTip(Me.제어판_도움말_버튼, "도움말")
        '
        '탭_버튼0
        '
        Me.탭_버튼0.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(18, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.탭_버튼0.BackgroundImage = CType(resources.GetObject("탭_버튼0.BackgroundImage"), System.Drawing.Image)
        Me.탭_버튼0.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.탭_버튼0.ContextMenuStrip = Me.팝업메뉴
        Me.탭_버튼0.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.탭_버튼0.ErrorImage = CType(resources.GetObject("탭_버튼0.ErrorImage"), System.Drawing.Image)
        Me.탭_버튼0.Location = New System.Drawing.Point(5, 3)
        Me.탭_버튼0.Name = "탭_버튼0"
        Me.탭_버튼0.Size = New System.Drawing.Size(16, 15)
        Me.탭_버튼0.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.탭_버튼0.TabIndex = 98
        Me.탭_버튼0.TabStop = False
        Me.탭_버튼0.Tag = "0"
        Me.툴팁.SetToolTip(Me.탭_버튼0, "제어판 탭 선택(이동:우측버튼)")
        '
        '팝업메뉴
        '
        Me.팝업메뉴.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.현재탭이동ToolStripMenuItem})
        Me.팝업메뉴.Name = "팝업메뉴"
        Me.팝업메뉴.Size = New System.Drawing.Size(139, 26)
        '
        '현재탭이동ToolStripMenuItem
        '
        Me.현재탭이동ToolStripMenuItem.Name = "현재탭이동ToolStripMenuItem"
        Me.현재탭이동ToolStripMenuItem.Size = New System.Drawing.Size(138, 22)
        Me.현재탭이동ToolStripMenuItem.Text = "현재탭 이동"
        '
        '탭_버튼1
        '
        Me.탭_버튼1.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(18, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.탭_버튼1.BackgroundImage = CType(resources.GetObject("탭_버튼1.BackgroundImage"), System.Drawing.Image)
        Me.탭_버튼1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.탭_버튼1.ContextMenuStrip = Me.팝업메뉴
        Me.탭_버튼1.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.탭_버튼1.ErrorImage = CType(resources.GetObject("탭_버튼1.ErrorImage"), System.Drawing.Image)
        Me.탭_버튼1.Location = New System.Drawing.Point(25, 3)
        Me.탭_버튼1.Name = "탭_버튼1"
        Me.탭_버튼1.Size = New System.Drawing.Size(16, 15)
        Me.탭_버튼1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.탭_버튼1.TabIndex = 99
        Me.탭_버튼1.TabStop = False
        Me.탭_버튼1.Tag = "1"
        Me.툴팁.SetToolTip(Me.탭_버튼1, "제어판 탭 선택(이동:우측버튼)")
        '
        '탭_버튼2
        '
        Me.탭_버튼2.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(18, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.탭_버튼2.BackgroundImage = CType(resources.GetObject("탭_버튼2.BackgroundImage"), System.Drawing.Image)
        Me.탭_버튼2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.탭_버튼2.ContextMenuStrip = Me.팝업메뉴
        Me.탭_버튼2.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.탭_버튼2.ErrorImage = CType(resources.GetObject("탭_버튼2.ErrorImage"), System.Drawing.Image)
        Me.탭_버튼2.Location = New System.Drawing.Point(45, 3)
        Me.탭_버튼2.Name = "탭_버튼2"
        Me.탭_버튼2.Size = New System.Drawing.Size(16, 15)
        Me.탭_버튼2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.탭_버튼2.TabIndex = 100
        Me.탭_버튼2.TabStop = False
        Me.탭_버튼2.Tag = "2"
        Me.툴팁.SetToolTip(Me.탭_버튼2, "제어판 탭 선택(이동:우측버튼)")
        '
        '탭_버튼3
        '
        Me.탭_버튼3.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(18, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.탭_버튼3.BackgroundImage = CType(resources.GetObject("탭_버튼3.BackgroundImage"), System.Drawing.Image)
        Me.탭_버튼3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.탭_버튼3.ContextMenuStrip = Me.팝업메뉴
        Me.탭_버튼3.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.탭_버튼3.ErrorImage = CType(resources.GetObject("탭_버튼3.ErrorImage"), System.Drawing.Image)
        Me.탭_버튼3.Location = New System.Drawing.Point(65, 3)
        Me.탭_버튼3.Name = "탭_버튼3"
        Me.탭_버튼3.Size = New System.Drawing.Size(16, 15)
        Me.탭_버튼3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.탭_버튼3.TabIndex = 101
        Me.탭_버튼3.TabStop = False
        Me.탭_버튼3.Tag = "3"
        Me.툴팁.SetToolTip(Me.탭_버튼3, "제어판 탭 선택(이동:우측버튼)")
        '
        '탭_버튼4
        '
        Me.탭_버튼4.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(18, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.탭_버튼4.BackgroundImage = CType(resources.GetObject("탭_버튼4.BackgroundImage"), System.Drawing.Image)
        Me.탭_버튼4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.탭_버튼4.ContextMenuStrip = Me.팝업메뉴
        Me.탭_버튼4.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.탭_버튼4.ErrorImage = CType(resources.GetObject("탭_버튼4.ErrorImage"), System.Drawing.Image)
        Me.탭_버튼4.Location = New System.Drawing.Point(85, 3)
        Me.탭_버튼4.Name = "탭_버튼4"
        Me.탭_버튼4.Size = New System.Drawing.Size(16, 15)
        Me.탭_버튼4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.탭_버튼4.TabIndex = 104
        Me.탭_버튼4.TabStop = False
        Me.탭_버튼4.Tag = "4"
        Me.툴팁.SetToolTip(Me.탭_버튼4, "제어판 탭 선택(이동:우측버튼)")
        '
        '탭_버튼5
        '
        Me.탭_버튼5.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(18, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.탭_버튼5.BackgroundImage = CType(resources.GetObject("탭_버튼5.BackgroundImage"), System.Drawing.Image)
        Me.탭_버튼5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.탭_버튼5.ContextMenuStrip = Me.팝업메뉴
        Me.탭_버튼5.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.탭_버튼5.ErrorImage = CType(resources.GetObject("탭_버튼5.ErrorImage"), System.Drawing.Image)
        Me.탭_버튼5.Location = New System.Drawing.Point(105, 3)
        Me.탭_버튼5.Name = "탭_버튼5"
        Me.탭_버튼5.Size = New System.Drawing.Size(16, 15)
        Me.탭_버튼5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.탭_버튼5.TabIndex = 105
        Me.탭_버튼5.TabStop = False
        Me.탭_버튼5.Tag = "5"
        Me.툴팁.SetToolTip(Me.탭_버튼5, "제어판 탭 선택(이동:우측버튼)")
        '
        '탭_버튼7
        '
        Me.탭_버튼7.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(18, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.탭_버튼7.BackgroundImage = CType(resources.GetObject("탭_버튼7.BackgroundImage"), System.Drawing.Image)
        Me.탭_버튼7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.탭_버튼7.ContextMenuStrip = Me.팝업메뉴
        Me.탭_버튼7.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.탭_버튼7.ErrorImage = CType(resources.GetObject("탭_버튼7.ErrorImage"), System.Drawing.Image)
        Me.탭_버튼7.Location = New System.Drawing.Point(145, 3)
        Me.탭_버튼7.Name = "탭_버튼7"
        Me.탭_버튼7.Size = New System.Drawing.Size(16, 15)
        Me.탭_버튼7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.탭_버튼7.TabIndex = 107
        Me.탭_버튼7.TabStop = False
        Me.탭_버튼7.Tag = "7"
        Me.툴팁.SetToolTip(Me.탭_버튼7, "제어판 탭 선택(이동:우측버튼)")
        '
        '탭_버튼6
        '
        Me.탭_버튼6.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(18, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.탭_버튼6.BackgroundImage = CType(resources.GetObject("탭_버튼6.BackgroundImage"), System.Drawing.Image)
        Me.탭_버튼6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.탭_버튼6.ContextMenuStrip = Me.팝업메뉴
        Me.탭_버튼6.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.탭_버튼6.ErrorImage = CType(resources.GetObject("탭_버튼6.ErrorImage"), System.Drawing.Image)
        Me.탭_버튼6.Location = New System.Drawing.Point(125, 3)
        Me.탭_버튼6.Name = "탭_버튼6"
        Me.탭_버튼6.Size = New System.Drawing.Size(16, 15)
        Me.탭_버튼6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.탭_버튼6.TabIndex = 106
        Me.탭_버튼6.TabStop = False
        Me.탭_버튼6.Tag = "6"
        Me.툴팁.SetToolTip(Me.탭_버튼6, "제어판 탭 선택(이동:우측버튼)")
        '
        '탭_버튼8
        '
        Me.탭_버튼8.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(18, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.탭_버튼8.BackgroundImage = CType(resources.GetObject("탭_버튼8.BackgroundImage"), System.Drawing.Image)
        Me.탭_버튼8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.탭_버튼8.ContextMenuStrip = Me.팝업메뉴
        Me.탭_버튼8.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.탭_버튼8.ErrorImage = CType(resources.GetObject("탭_버튼8.ErrorImage"), System.Drawing.Image)
        Me.탭_버튼8.Location = New System.Drawing.Point(165, 3)
        Me.탭_버튼8.Name = "탭_버튼8"
        Me.탭_버튼8.Size = New System.Drawing.Size(16, 15)
        Me.탭_버튼8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.탭_버튼8.TabIndex = 111
        Me.탭_버튼8.TabStop = False
        Me.탭_버튼8.Tag = "8"
        Me.툴팁.SetToolTip(Me.탭_버튼8, "제어판 탭 선택(이동:우측버튼)")
        '
        '탭_버튼11
        '
        Me.탭_버튼11.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(18, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.탭_버튼11.BackgroundImage = CType(resources.GetObject("탭_버튼11.BackgroundImage"), System.Drawing.Image)
        Me.탭_버튼11.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.탭_버튼11.ContextMenuStrip = Me.팝업메뉴
        Me.탭_버튼11.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.탭_버튼11.ErrorImage = CType(resources.GetObject("탭_버튼11.ErrorImage"), System.Drawing.Image)
        Me.탭_버튼11.Location = New System.Drawing.Point(225, 3)
        Me.탭_버튼11.Name = "탭_버튼11"
        Me.탭_버튼11.Size = New System.Drawing.Size(16, 15)
        Me.탭_버튼11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.탭_버튼11.TabIndex = 110
        Me.탭_버튼11.TabStop = False
        Me.탭_버튼11.Tag = "11"
        Me.툴팁.SetToolTip(Me.탭_버튼11, "제어판 탭 선택(이동:우측버튼)")
        '
        '탭_버튼10
        '
        Me.탭_버튼10.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(18, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.탭_버튼10.BackgroundImage = CType(resources.GetObject("탭_버튼10.BackgroundImage"), System.Drawing.Image)
        Me.탭_버튼10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.탭_버튼10.ContextMenuStrip = Me.팝업메뉴
        Me.탭_버튼10.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.탭_버튼10.ErrorImage = CType(resources.GetObject("탭_버튼10.ErrorImage"), System.Drawing.Image)
        Me.탭_버튼10.Location = New System.Drawing.Point(205, 3)
        Me.탭_버튼10.Name = "탭_버튼10"
        Me.탭_버튼10.Size = New System.Drawing.Size(16, 15)
        Me.탭_버튼10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.탭_버튼10.TabIndex = 109
        Me.탭_버튼10.TabStop = False
        Me.탭_버튼10.Tag = "10"
        Me.툴팁.SetToolTip(Me.탭_버튼10, "제어판 탭 선택(이동:우측버튼)")
        '
        '탭_버튼9
        '
        Me.탭_버튼9.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(18, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.탭_버튼9.BackgroundImage = CType(resources.GetObject("탭_버튼9.BackgroundImage"), System.Drawing.Image)
        Me.탭_버튼9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.탭_버튼9.ContextMenuStrip = Me.팝업메뉴
        Me.탭_버튼9.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.탭_버튼9.ErrorImage = CType(resources.GetObject("탭_버튼9.ErrorImage"), System.Drawing.Image)
        Me.탭_버튼9.Location = New System.Drawing.Point(185, 3)
        Me.탭_버튼9.Name = "탭_버튼9"
        Me.탭_버튼9.Size = New System.Drawing.Size(16, 15)
        Me.탭_버튼9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.탭_버튼9.TabIndex = 108
        Me.탭_버튼9.TabStop = False
        Me.탭_버튼9.Tag = "9"
        Me.툴팁.SetToolTip(Me.탭_버튼9, "제어판 탭 선택(이동:우측버튼)")
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.LightSlateGray
        Me.Label2.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(8, 4)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(49, 13)
        Me.Label2.TabIndex = 103
        Me.Label2.Text = "제어판"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(18, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.Panel1.Controls.Add(Me.탭_버튼8)
        Me.Panel1.Controls.Add(Me.탭_버튼11)
        Me.Panel1.Controls.Add(Me.탭_버튼10)
        Me.Panel1.Controls.Add(Me.탭_버튼9)
        Me.Panel1.Controls.Add(Me.탭_버튼3)
        Me.Panel1.Controls.Add(Me.탭_버튼7)
        Me.Panel1.Controls.Add(Me.탭_버튼0)
        Me.Panel1.Controls.Add(Me.탭_버튼6)
        Me.Panel1.Controls.Add(Me.탭_버튼1)
        Me.Panel1.Controls.Add(Me.탭_버튼2)
        Me.Panel1.Controls.Add(Me.탭_버튼5)
        Me.Panel1.Controls.Add(Me.탭_버튼4)
        Me.Panel1.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Panel1.Location = New System.Drawing.Point(26, 105)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(248, 18)
        Me.Panel1.TabIndex = 108
        '
        '탭이동_패널
        '
        Me.탭이동_패널.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(18, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.탭이동_패널.Controls.Add(Me.탭이동위치_아이콘)
        Me.탭이동_패널.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.탭이동_패널.Location = New System.Drawing.Point(26, 94)
        Me.탭이동_패널.Name = "탭이동_패널"
        Me.탭이동_패널.Size = New System.Drawing.Size(252, 12)
        Me.탭이동_패널.TabIndex = 109
        Me.탭이동_패널.Visible = False
        '
        '탭이동위치_아이콘
        '
        Me.탭이동위치_아이콘.Enabled = False
        Me.탭이동위치_아이콘.Image = CType(resources.GetObject("탭이동위치_아이콘.Image"), System.Drawing.Image)
        Me.탭이동위치_아이콘.Location = New System.Drawing.Point(5, -5)
        Me.탭이동위치_아이콘.Name = "탭이동위치_아이콘"
        Me.탭이동위치_아이콘.Size = New System.Drawing.Size(15, 16)
        Me.탭이동위치_아이콘.TabIndex = 0
        Me.탭이동위치_아이콘.TabStop = False
        '
        '탭이동_취소_라벨
        '
        Me.탭이동_취소_라벨.AutoSize = True
        Me.탭이동_취소_라벨.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(18, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.탭이동_취소_라벨.ForeColor = System.Drawing.Color.White
        Me.탭이동_취소_라벨.Location = New System.Drawing.Point(275, 109)
        Me.탭이동_취소_라벨.Name = "탭이동_취소_라벨"
        Me.탭이동_취소_라벨.Size = New System.Drawing.Size(29, 12)
        Me.탭이동_취소_라벨.TabIndex = 1
        Me.탭이동_취소_라벨.Text = "취소"
        Me.탭이동_취소_라벨.Visible = False
        '
        '클립보드내용_라벨
        '
        Me.클립보드내용_라벨.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.클립보드내용_라벨.BackColor = System.Drawing.Color.LightSlateGray
        Me.클립보드내용_라벨.Enabled = False
        Me.클립보드내용_라벨.ForeColor = System.Drawing.Color.White
        Me.클립보드내용_라벨.Location = New System.Drawing.Point(97, 5)
        Me.클립보드내용_라벨.Name = "클립보드내용_라벨"
        Me.클립보드내용_라벨.Size = New System.Drawing.Size(314, 11)
        Me.클립보드내용_라벨.TabIndex = 110
        Me.클립보드내용_라벨.Text = "클립:없음"
        Me.클립보드내용_라벨.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '밑줄_패널
        '
        Me.밑줄_패널.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(18, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.밑줄_패널.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.밑줄_패널.Location = New System.Drawing.Point(16, 131)
        Me.밑줄_패널.Name = "밑줄_패널"
        Me.밑줄_패널.Size = New System.Drawing.Size(14, 240)
        Me.밑줄_패널.TabIndex = 1
        '
        '스크립_제어판_폼
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(90, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(459, 389)
        Me.Controls.Add(Me.밑줄_패널)
        Me.Controls.Add(Me.클립보드내용_라벨)
        Me.Controls.Add(Me.탭이동_취소_라벨)
        Me.Controls.Add(Me.탭이동_패널)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.컨트롤_좁게_버튼)
        Me.Controls.Add(Me.컨트롤_넓게_버튼)
        Me.Controls.Add(Me.컨트롤_높게_버튼)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.컨트롤_낮게_버튼)
        Me.Controls.Add(Me.컨트롤_삭제_버튼)
        Me.Controls.Add(Me.컨트롤_추가_버튼)
        Me.Controls.Add(Me.제어판_도움말_버튼)
        Me.Controls.Add(Me.제어판_창닫기_버튼)
        Me.Controls.Add(Me.컨트롤_패널)
        Me.Controls.Add(Me.제어판_타이틀바)
        Me.Controls.Add(Me.제어판_옵션바)
        Me.Controls.Add(Me.메인_픽쳐박스)
        Me.Controls.Add(Me.배경_패널)
        Me.Controls.Add(Me.제어판_배경색_바탕)
        Me.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximumSize = New System.Drawing.Size(800, 389)
        Me.MinimumSize = New System.Drawing.Size(459, 389)
        Me.Name = "스크립_제어판_폼"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.Text = "제어판"
        CType(Me.컨트롤_추가_버튼, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.메인_픽쳐박스, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.제어판_타이틀바, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.제어판_배경색_바탕, System.ComponentModel.ISupportInitialize).EndInit()
        Me.제어판_옵션바.ResumeLayout(False)
        Me.제어판_옵션바.PerformLayout()
        CType(Me.컨트롤_좁게_버튼, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.컨트롤_넓게_버튼, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.컨트롤_높게_버튼, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.컨트롤_낮게_버튼, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.컨트롤_삭제_버튼, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.배경_패널, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.제어판_도움말_버튼, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.탭_버튼0, System.ComponentModel.ISupportInitialize).EndInit()
        Me.팝업메뉴.ResumeLayout(False)
        CType(Me.탭_버튼1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.탭_버튼2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.탭_버튼3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.탭_버튼4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.탭_버튼5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.탭_버튼7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.탭_버튼6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.탭_버튼8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.탭_버튼11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.탭_버튼10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.탭_버튼9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.탭이동_패널.ResumeLayout(False)
        CType(Me.탭이동위치_아이콘, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents 컨트롤_패널 As System.Windows.Forms.Panel
    Friend WithEvents S_컨트롤_타입_콤보 As System.Windows.Forms.ComboBox
    Friend WithEvents S_컨트롤_연동_콤보 As System.Windows.Forms.ComboBox
    Friend WithEvents S_컨트롤_문자_라벨 As System.Windows.Forms.TextBox
    Friend WithEvents 제어판_타이틀바 As System.Windows.Forms.PictureBox
    Friend WithEvents 제어판_배경색_바탕 As System.Windows.Forms.PictureBox
    Friend WithEvents 제어판_옵션바 As System.Windows.Forms.Panel
    Friend WithEvents S_컨트롤_적용_버튼 As System.Windows.Forms.Button
    Friend WithEvents 제어판_창닫기_버튼 As System.Windows.Forms.Label
    Friend WithEvents 메인_픽쳐박스 As System.Windows.Forms.PictureBox
    Friend WithEvents 배경_패널 As System.Windows.Forms.PictureBox
    Friend WithEvents S_컨트롤_기본값_라벨 As System.Windows.Forms.Label
    Friend WithEvents 툴팁 As System.Windows.Forms.ToolTip
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents 제어판_도움말_버튼 As System.Windows.Forms.PictureBox
    Friend WithEvents 컨트롤_추가_버튼 As System.Windows.Forms.PictureBox
    Friend WithEvents 탭_버튼0 As System.Windows.Forms.PictureBox
    Friend WithEvents 탭_버튼1 As System.Windows.Forms.PictureBox
    Friend WithEvents 탭_버튼2 As System.Windows.Forms.PictureBox
    Friend WithEvents 탭_버튼3 As System.Windows.Forms.PictureBox
    Friend WithEvents 컨트롤_삭제_버튼 As System.Windows.Forms.PictureBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents 컨트롤_좁게_버튼 As System.Windows.Forms.PictureBox
    Friend WithEvents 컨트롤_넓게_버튼 As System.Windows.Forms.PictureBox
    Friend WithEvents 컨트롤_높게_버튼 As System.Windows.Forms.PictureBox
    Friend WithEvents 컨트롤_낮게_버튼 As System.Windows.Forms.PictureBox
    Friend WithEvents 탭_버튼4 As System.Windows.Forms.PictureBox
    Friend WithEvents 탭_버튼5 As System.Windows.Forms.PictureBox
    Friend WithEvents 탭_버튼7 As System.Windows.Forms.PictureBox
    Friend WithEvents 탭_버튼6 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents 팝업메뉴 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents 현재탭이동ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 탭이동_패널 As System.Windows.Forms.Panel
    Friend WithEvents 탭이동_취소_라벨 As System.Windows.Forms.Label
    Friend WithEvents 탭이동위치_아이콘 As System.Windows.Forms.PictureBox
    Friend WithEvents 클립보드내용_라벨 As System.Windows.Forms.Label
    Friend WithEvents 밑줄_패널 As System.Windows.Forms.Panel
    Friend WithEvents 탭_버튼8 As System.Windows.Forms.PictureBox
    Friend WithEvents 탭_버튼11 As System.Windows.Forms.PictureBox
    Friend WithEvents 탭_버튼10 As System.Windows.Forms.PictureBox
    Friend WithEvents 탭_버튼9 As System.Windows.Forms.PictureBox
End Class
