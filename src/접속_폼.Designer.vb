<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 접속_폼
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(접속_폼))
        Me.메세지_패널 = New System.Windows.Forms.Panel()
        Me.메세지_캔슬_버튼 = New System.Windows.Forms.Label()
        Me.메세지_오케이_버튼 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.메세지_타이틀_라벨 = New System.Windows.Forms.Label()
        Me.접속_패널 = New System.Windows.Forms.Panel()
        Me.와이파이주소_라벨 = New System.Windows.Forms.TextBox()
        Me.기본폰리셋_버튼 = New System.Windows.Forms.Button()
        Me.콘솔창_명령문_텍스트박스 = New System.Windows.Forms.TextBox()
        Me.기본폰연결_버튼 = New System.Windows.Forms.Button()
        Me.콘솔창_텍스트박스 = New System.Windows.Forms.TextBox()
        Me.USB연결_버튼 = New System.Windows.Forms.Button()
        Me.WIFI연결_버튼 = New System.Windows.Forms.Button()
        Me.기본폰포트_버튼 = New System.Windows.Forms.Button()
        Me.디바이스_리스트_뷰 = New System.Windows.Forms.DataGridView()
        Me.COL_IP_PORT = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.COL_NAME = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.상황_라벨 = New System.Windows.Forms.Label()
        Me.접속용_백그라운드 = New System.ComponentModel.BackgroundWorker()
        Me.접속창_타이틀바 = New System.Windows.Forms.PictureBox()
        Me.좌표변수박스_배경색_바탕 = New System.Windows.Forms.PictureBox()
        Me.접속창_창닫기_버튼 = New System.Windows.Forms.Label()
        Me.콘솔_확대축소_버튼 = New System.Windows.Forms.PictureBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.메세지_패널.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.접속_패널.SuspendLayout()
        CType(Me.디바이스_리스트_뷰, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.접속창_타이틀바, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.좌표변수박스_배경색_바탕, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.콘솔_확대축소_버튼, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        '메세지_패널
        '
        Me.메세지_패널.BackColor = System.Drawing.Color.WhiteSmoke
        Me.메세지_패널.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.메세지_패널.Controls.Add(Me.메세지_캔슬_버튼)
        Me.메세지_패널.Controls.Add(Me.메세지_오케이_버튼)
        Me.메세지_패널.Controls.Add(Me.Panel1)
        Me.메세지_패널.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.메세지_패널.Location = New System.Drawing.Point(117, 123)
        Me.메세지_패널.Name = "메세지_패널"
        Me.메세지_패널.Size = New System.Drawing.Size(332, 120)
        Me.메세지_패널.TabIndex = 17
        Me.메세지_패널.Visible = False
        '
        '메세지_캔슬_버튼
        '
        Me.메세지_캔슬_버튼.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.메세지_캔슬_버튼.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.메세지_캔슬_버튼.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.메세지_캔슬_버튼.ForeColor = System.Drawing.Color.White
        Me.메세지_캔슬_버튼.Location = New System.Drawing.Point(207, 55)
        Me.메세지_캔슬_버튼.Name = "메세지_캔슬_버튼"
        Me.메세지_캔슬_버튼.Size = New System.Drawing.Size(91, 33)
        Me.메세지_캔슬_버튼.TabIndex = 12
        Me.메세지_캔슬_버튼.Text = "취소"
        Me.메세지_캔슬_버튼.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '메세지_오케이_버튼
        '
        Me.메세지_오케이_버튼.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.메세지_오케이_버튼.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.메세지_오케이_버튼.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.메세지_오케이_버튼.ForeColor = System.Drawing.Color.White
        Me.메세지_오케이_버튼.Location = New System.Drawing.Point(34, 55)
        Me.메세지_오케이_버튼.Name = "메세지_오케이_버튼"
        Me.메세지_오케이_버튼.Size = New System.Drawing.Size(131, 33)
        Me.메세지_오케이_버튼.TabIndex = 11
        Me.메세지_오케이_버튼.Text = "확인"
        Me.메세지_오케이_버튼.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel1
        '
        Me.Panel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel1.BackColor = System.Drawing.Color.Lavender
        Me.Panel1.Controls.Add(Me.메세지_타이틀_라벨)
        Me.Panel1.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Panel1.Location = New System.Drawing.Point(-5, -3)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(344, 32)
        Me.Panel1.TabIndex = 1
        '
        '메세지_타이틀_라벨
        '
        Me.메세지_타이틀_라벨.AutoSize = True
        Me.메세지_타이틀_라벨.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.메세지_타이틀_라벨.Location = New System.Drawing.Point(28, 11)
        Me.메세지_타이틀_라벨.Name = "메세지_타이틀_라벨"
        Me.메세지_타이틀_라벨.Size = New System.Drawing.Size(168, 13)
        Me.메세지_타이틀_라벨.TabIndex = 0
        Me.메세지_타이틀_라벨.Text = "USB케이블을 연결하세요"
        '
        '접속_패널
        '
        Me.접속_패널.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.접속_패널.BackColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(10, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.접속_패널.Controls.Add(Me.메세지_패널)
        Me.접속_패널.Controls.Add(Me.와이파이주소_라벨)
        Me.접속_패널.Controls.Add(Me.기본폰리셋_버튼)
        Me.접속_패널.Controls.Add(Me.기본폰연결_버튼)
        Me.접속_패널.Controls.Add(Me.USB연결_버튼)
        Me.접속_패널.Controls.Add(Me.WIFI연결_버튼)
        Me.접속_패널.Controls.Add(Me.기본폰포트_버튼)
        Me.접속_패널.Controls.Add(Me.디바이스_리스트_뷰)
        Me.접속_패널.Controls.Add(Me.콘솔창_명령문_텍스트박스)
        Me.접속_패널.Controls.Add(Me.콘솔창_텍스트박스)
        Me.접속_패널.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.접속_패널.Location = New System.Drawing.Point(8, 33)
        Me.접속_패널.Name = "접속_패널"
        Me.접속_패널.Size = New System.Drawing.Size(336, 266)
        Me.접속_패널.TabIndex = 16
        '
        '와이파이주소_라벨
        '
        Me.와이파이주소_라벨.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.와이파이주소_라벨.Location = New System.Drawing.Point(71, 8)
        Me.와이파이주소_라벨.Name = "와이파이주소_라벨"
        Me.와이파이주소_라벨.Size = New System.Drawing.Size(193, 21)
        Me.와이파이주소_라벨.TabIndex = 6
        Me.와이파이주소_라벨.TabStop = False
        Me.와이파이주소_라벨.Text = "192.168.0."
        '
        '기본폰리셋_버튼
        '
        Me.기본폰리셋_버튼.BackColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.기본폰리셋_버튼.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.기본폰리셋_버튼.FlatAppearance.BorderSize = 0
        Me.기본폰리셋_버튼.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.기본폰리셋_버튼.Font = New System.Drawing.Font("돋움", 9.75!)
        Me.기본폰리셋_버튼.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.기본폰리셋_버튼.Location = New System.Drawing.Point(10, 88)
        Me.기본폰리셋_버튼.Name = "기본폰리셋_버튼"
        Me.기본폰리셋_버튼.Size = New System.Drawing.Size(52, 24)
        Me.기본폰리셋_버튼.TabIndex = 64
        Me.기본폰리셋_버튼.TabStop = False
        Me.기본폰리셋_버튼.Text = "리셋"
        Me.기본폰리셋_버튼.UseVisualStyleBackColor = False
        '
        '콘솔창_명령문_텍스트박스
        '
        Me.콘솔창_명령문_텍스트박스.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.콘솔창_명령문_텍스트박스.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.콘솔창_명령문_텍스트박스.Location = New System.Drawing.Point(9, 235)
        Me.콘솔창_명령문_텍스트박스.Name = "콘솔창_명령문_텍스트박스"
        Me.콘솔창_명령문_텍스트박스.Size = New System.Drawing.Size(317, 21)
        Me.콘솔창_명령문_텍스트박스.TabIndex = 68
        Me.콘솔창_명령문_텍스트박스.Visible = False
        '
        '기본폰연결_버튼
        '
        Me.기본폰연결_버튼.BackColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.기본폰연결_버튼.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.기본폰연결_버튼.FlatAppearance.BorderSize = 0
        Me.기본폰연결_버튼.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.기본폰연결_버튼.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.기본폰연결_버튼.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.기본폰연결_버튼.Location = New System.Drawing.Point(10, 8)
        Me.기본폰연결_버튼.Name = "기본폰연결_버튼"
        Me.기본폰연결_버튼.Size = New System.Drawing.Size(52, 39)
        Me.기본폰연결_버튼.TabIndex = 63
        Me.기본폰연결_버튼.TabStop = False
        Me.기본폰연결_버튼.Text = "검 색"
        Me.기본폰연결_버튼.UseVisualStyleBackColor = False
        '
        '콘솔창_텍스트박스
        '
        Me.콘솔창_텍스트박스.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.콘솔창_텍스트박스.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.콘솔창_텍스트박스.Location = New System.Drawing.Point(9, 118)
        Me.콘솔창_텍스트박스.Multiline = True
        Me.콘솔창_텍스트박스.Name = "콘솔창_텍스트박스"
        Me.콘솔창_텍스트박스.ReadOnly = True
        Me.콘솔창_텍스트박스.Size = New System.Drawing.Size(317, 113)
        Me.콘솔창_텍스트박스.TabIndex = 67
        Me.콘솔창_텍스트박스.Visible = False
        '
        'USB연결_버튼
        '
        Me.USB연결_버튼.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.USB연결_버튼.BackColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.USB연결_버튼.FlatAppearance.BorderSize = 0
        Me.USB연결_버튼.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.USB연결_버튼.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.USB연결_버튼.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.USB연결_버튼.Location = New System.Drawing.Point(274, 74)
        Me.USB연결_버튼.Name = "USB연결_버튼"
        Me.USB연결_버튼.Size = New System.Drawing.Size(52, 38)
        Me.USB연결_버튼.TabIndex = 66
        Me.USB연결_버튼.TabStop = False
        Me.USB연결_버튼.Text = "USB " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "연결"
        Me.USB연결_버튼.UseVisualStyleBackColor = False
        '
        'WIFI연결_버튼
        '
        Me.WIFI연결_버튼.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.WIFI연결_버튼.BackColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.WIFI연결_버튼.FlatAppearance.BorderSize = 0
        Me.WIFI연결_버튼.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.WIFI연결_버튼.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.WIFI연결_버튼.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.WIFI연결_버튼.Location = New System.Drawing.Point(274, 8)
        Me.WIFI연결_버튼.Name = "WIFI연결_버튼"
        Me.WIFI연결_버튼.Size = New System.Drawing.Size(52, 53)
        Me.WIFI연결_버튼.TabIndex = 65
        Me.WIFI연결_버튼.TabStop = False
        Me.WIFI연결_버튼.Text = "WIFI" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "연결"
        Me.WIFI연결_버튼.UseVisualStyleBackColor = False
        '
        '기본폰포트_버튼
        '
        Me.기본폰포트_버튼.BackColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.기본폰포트_버튼.FlatAppearance.BorderSize = 0
        Me.기본폰포트_버튼.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.기본폰포트_버튼.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.기본폰포트_버튼.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.기본폰포트_버튼.Location = New System.Drawing.Point(10, 56)
        Me.기본폰포트_버튼.Name = "기본폰포트_버튼"
        Me.기본폰포트_버튼.Size = New System.Drawing.Size(52, 22)
        Me.기본폰포트_버튼.TabIndex = 69
        Me.기본폰포트_버튼.TabStop = False
        Me.기본폰포트_버튼.Text = "포트"
        Me.기본폰포트_버튼.UseVisualStyleBackColor = False
        '
        '디바이스_리스트_뷰
        '
        Me.디바이스_리스트_뷰.AllowUserToAddRows = False
        Me.디바이스_리스트_뷰.AllowUserToDeleteRows = False
        Me.디바이스_리스트_뷰.AllowUserToResizeColumns = False
        Me.디바이스_리스트_뷰.AllowUserToResizeRows = False
        Me.디바이스_리스트_뷰.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.디바이스_리스트_뷰.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(10, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.디바이스_리스트_뷰.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.디바이스_리스트_뷰.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.Disable
        Me.디바이스_리스트_뷰.ColumnHeadersHeight = 18
        Me.디바이스_리스트_뷰.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.디바이스_리스트_뷰.ColumnHeadersVisible = False
        Me.디바이스_리스트_뷰.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.COL_IP_PORT, Me.COL_NAME})
        Me.디바이스_리스트_뷰.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.디바이스_리스트_뷰.EnableHeadersVisualStyles = False
        Me.디바이스_리스트_뷰.Location = New System.Drawing.Point(71, 34)
        Me.디바이스_리스트_뷰.MultiSelect = False
        Me.디바이스_리스트_뷰.Name = "디바이스_리스트_뷰"
        Me.디바이스_리스트_뷰.ReadOnly = True
        Me.디바이스_리스트_뷰.RowHeadersVisible = False
        Me.디바이스_리스트_뷰.RowTemplate.Height = 20
        Me.디바이스_리스트_뷰.RowTemplate.ReadOnly = True
        Me.디바이스_리스트_뷰.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.디바이스_리스트_뷰.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.디바이스_리스트_뷰.ShowCellErrors = False
        Me.디바이스_리스트_뷰.ShowEditingIcon = False
        Me.디바이스_리스트_뷰.ShowRowErrors = False
        Me.디바이스_리스트_뷰.Size = New System.Drawing.Size(193, 78)
        Me.디바이스_리스트_뷰.TabIndex = 71
        Me.디바이스_리스트_뷰.TabStop = False
        '
        'COL_IP_PORT
        '
        Me.COL_IP_PORT.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.COL_IP_PORT.HeaderText = "IP"
        Me.COL_IP_PORT.Name = "COL_IP_PORT"
        Me.COL_IP_PORT.ReadOnly = True
        '
        'COL_NAME
        '
        Me.COL_NAME.HeaderText = "NAME"
        Me.COL_NAME.Name = "COL_NAME"
        Me.COL_NAME.ReadOnly = True
        Me.COL_NAME.Width = 80
        '
        '상황_라벨
        '
        Me.상황_라벨.AutoSize = True
        Me.상황_라벨.BackColor = System.Drawing.Color.LightSlateGray
        Me.상황_라벨.Enabled = False
        Me.상황_라벨.ForeColor = System.Drawing.Color.White
        Me.상황_라벨.Location = New System.Drawing.Point(114, 9)
        Me.상황_라벨.Name = "상황_라벨"
        Me.상황_라벨.Size = New System.Drawing.Size(0, 12)
        Me.상황_라벨.TabIndex = 17
        '
        '접속창_타이틀바
        '
        Me.접속창_타이틀바.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.접속창_타이틀바.BackColor = System.Drawing.Color.LightSlateGray
        Me.접속창_타이틀바.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.접속창_타이틀바.Enabled = False
        Me.접속창_타이틀바.Location = New System.Drawing.Point(2, 2)
        Me.접속창_타이틀바.Name = "접속창_타이틀바"
        Me.접속창_타이틀바.Size = New System.Drawing.Size(349, 24)
        Me.접속창_타이틀바.TabIndex = 48
        Me.접속창_타이틀바.TabStop = False
        '
        '좌표변수박스_배경색_바탕
        '
        Me.좌표변수박스_배경색_바탕.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.좌표변수박스_배경색_바탕.BackColor = System.Drawing.Color.White
        Me.좌표변수박스_배경색_바탕.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.좌표변수박스_배경색_바탕.Enabled = False
        Me.좌표변수박스_배경색_바탕.Location = New System.Drawing.Point(2, 24)
        Me.좌표변수박스_배경색_바탕.Name = "좌표변수박스_배경색_바탕"
        Me.좌표변수박스_배경색_바탕.Size = New System.Drawing.Size(349, 281)
        Me.좌표변수박스_배경색_바탕.TabIndex = 61
        Me.좌표변수박스_배경색_바탕.TabStop = False
        '
        '접속창_창닫기_버튼
        '
        Me.접속창_창닫기_버튼.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.접속창_창닫기_버튼.BackColor = System.Drawing.Color.LightSlateGray
        Me.접속창_창닫기_버튼.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.접속창_창닫기_버튼.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.접속창_창닫기_버튼.ForeColor = System.Drawing.Color.LightSlateGray
        Me.접속창_창닫기_버튼.Image = CType(resources.GetObject("접속창_창닫기_버튼.Image"), System.Drawing.Image)
        Me.접속창_창닫기_버튼.Location = New System.Drawing.Point(328, 5)
        Me.접속창_창닫기_버튼.Name = "접속창_창닫기_버튼"
        Me.접속창_창닫기_버튼.Size = New System.Drawing.Size(18, 18)
        Me.접속창_창닫기_버튼.TabIndex = 62
        Me.접속창_창닫기_버튼.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '콘솔_확대축소_버튼
        '
        Me.콘솔_확대축소_버튼.BackColor = System.Drawing.Color.LightSlateGray
        Me.콘솔_확대축소_버튼.Image = CType(resources.GetObject("콘솔_확대축소_버튼.Image"), System.Drawing.Image)
        Me.콘솔_확대축소_버튼.Location = New System.Drawing.Point(81, 2)
        Me.콘솔_확대축소_버튼.Name = "콘솔_확대축소_버튼"
        Me.콘솔_확대축소_버튼.Size = New System.Drawing.Size(24, 22)
        Me.콘솔_확대축소_버튼.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.콘솔_확대축소_버튼.TabIndex = 65
        Me.콘솔_확대축소_버튼.TabStop = False
        Me.콘솔_확대축소_버튼.Tag = ""
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.LightSlateGray
        Me.Label1.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(7, 7)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(68, 13)
        Me.Label1.TabIndex = 103
        Me.Label1.Text = "기기 연동"
        '
        '접속_폼
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(90, Byte), Integer))
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.ClientSize = New System.Drawing.Size(353, 307)
        Me.Controls.Add(Me.상황_라벨)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.콘솔_확대축소_버튼)
        Me.Controls.Add(Me.접속창_창닫기_버튼)
        Me.Controls.Add(Me.접속창_타이틀바)
        Me.Controls.Add(Me.접속_패널)
        Me.Controls.Add(Me.좌표변수박스_배경색_바탕)
        Me.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximumSize = New System.Drawing.Size(653, 515)
        Me.MinimumSize = New System.Drawing.Size(353, 165)
        Me.Name = "접속_폼"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "접속_폼"
        Me.메세지_패널.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.접속_패널.ResumeLayout(False)
        Me.접속_패널.PerformLayout()
        CType(Me.디바이스_리스트_뷰, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.접속창_타이틀바, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.좌표변수박스_배경색_바탕, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.콘솔_확대축소_버튼, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents 메세지_패널 As System.Windows.Forms.Panel
    Friend WithEvents 메세지_캔슬_버튼 As System.Windows.Forms.Label
    Friend WithEvents 메세지_오케이_버튼 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents 메세지_타이틀_라벨 As System.Windows.Forms.Label
    Friend WithEvents 접속_패널 As System.Windows.Forms.Panel
    Friend WithEvents 와이파이주소_라벨 As System.Windows.Forms.TextBox
    Friend WithEvents 접속용_백그라운드 As System.ComponentModel.BackgroundWorker
    Friend WithEvents 상황_라벨 As System.Windows.Forms.Label
    Friend WithEvents 접속창_타이틀바 As System.Windows.Forms.PictureBox
    Friend WithEvents 좌표변수박스_배경색_바탕 As System.Windows.Forms.PictureBox
    Friend WithEvents 접속창_창닫기_버튼 As System.Windows.Forms.Label
    Friend WithEvents 기본폰연결_버튼 As System.Windows.Forms.Button
    Friend WithEvents 기본폰리셋_버튼 As System.Windows.Forms.Button
    Friend WithEvents USB연결_버튼 As System.Windows.Forms.Button
    Friend WithEvents WIFI연결_버튼 As System.Windows.Forms.Button
    Friend WithEvents 콘솔_확대축소_버튼 As System.Windows.Forms.PictureBox
    Friend WithEvents 콘솔창_명령문_텍스트박스 As System.Windows.Forms.TextBox
    Friend WithEvents 콘솔창_텍스트박스 As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents 기본폰포트_버튼 As System.Windows.Forms.Button
    Friend WithEvents 디바이스_리스트_뷰 As System.Windows.Forms.DataGridView
    Friend WithEvents COL_IP_PORT As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents COL_NAME As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
