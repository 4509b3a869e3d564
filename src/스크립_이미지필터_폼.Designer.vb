<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 스크립_이미지필터_폼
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(스크립_이미지필터_폼))
        Me.필터_모드_전체_버튼 = New System.Windows.Forms.Button()
        Me.필터_모드_알파_버튼 = New System.Windows.Forms.Button()
        Me.필터_도구_추가 = New System.Windows.Forms.Button()
        Me.필터_도구_제거 = New System.Windows.Forms.Button()
        Me.필터_붓1_버튼 = New System.Windows.Forms.Button()
        Me.필터_붓3_버튼 = New System.Windows.Forms.Button()
        Me.필터_붓5_버튼 = New System.Windows.Forms.Button()
        Me.필터_도구_적용_버튼 = New System.Windows.Forms.Button()
        Me.필터_되돌리기_버튼 = New System.Windows.Forms.Button()
        Me.필터_미리보기_패널 = New System.Windows.Forms.Panel()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.필터_미리보기_박스 = New System.Windows.Forms.PictureBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.필터_도구_닫기_버튼 = New System.Windows.Forms.Button()
        Me.필터_모드_축소_버튼 = New System.Windows.Forms.PictureBox()
        Me.필터_모드_확대_버튼 = New System.Windows.Forms.PictureBox()
        Me.필터도구상자_패널 = New System.Windows.Forms.Panel()
        Me.필터도구상자_패널2 = New System.Windows.Forms.Panel()
        Me.필터_이미지_색상_피커 = New System.Windows.Forms.PictureBox()
        Me.필터_이미지_색상_피커2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.색상1 = New System.Windows.Forms.PictureBox()
        Me.색상2 = New System.Windows.Forms.PictureBox()
        Me.색상3 = New System.Windows.Forms.PictureBox()
        Me.필터_미리보기_패널.SuspendLayout()
        CType(Me.필터_미리보기_박스, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.필터_모드_축소_버튼, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.필터_모드_확대_버튼, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.필터도구상자_패널.SuspendLayout()
        Me.필터도구상자_패널2.SuspendLayout()
        CType(Me.필터_이미지_색상_피커, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.필터_이미지_색상_피커2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.색상1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.색상2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.색상3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        '필터_모드_전체_버튼
        '
        Me.필터_모드_전체_버튼.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.필터_모드_전체_버튼.FlatAppearance.BorderSize = 0
        Me.필터_모드_전체_버튼.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.필터_모드_전체_버튼.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.필터_모드_전체_버튼.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.필터_모드_전체_버튼.Location = New System.Drawing.Point(2, 161)
        Me.필터_모드_전체_버튼.Margin = New System.Windows.Forms.Padding(0)
        Me.필터_모드_전체_버튼.Name = "필터_모드_전체_버튼"
        Me.필터_모드_전체_버튼.Size = New System.Drawing.Size(45, 23)
        Me.필터_모드_전체_버튼.TabIndex = 44
        Me.필터_모드_전체_버튼.TabStop = False
        Me.필터_모드_전체_버튼.Text = "전체"
        Me.필터_모드_전체_버튼.UseVisualStyleBackColor = False
        '
        '필터_모드_알파_버튼
        '
        Me.필터_모드_알파_버튼.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.필터_모드_알파_버튼.FlatAppearance.BorderSize = 0
        Me.필터_모드_알파_버튼.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.필터_모드_알파_버튼.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.필터_모드_알파_버튼.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.필터_모드_알파_버튼.Location = New System.Drawing.Point(30, 178)
        Me.필터_모드_알파_버튼.Margin = New System.Windows.Forms.Padding(0)
        Me.필터_모드_알파_버튼.Name = "필터_모드_알파_버튼"
        Me.필터_모드_알파_버튼.Size = New System.Drawing.Size(45, 23)
        Me.필터_모드_알파_버튼.TabIndex = 45
        Me.필터_모드_알파_버튼.TabStop = False
        Me.필터_모드_알파_버튼.Text = "알파"
        Me.필터_모드_알파_버튼.UseVisualStyleBackColor = False
        '
        '필터_도구_추가
        '
        Me.필터_도구_추가.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.필터_도구_추가.FlatAppearance.BorderSize = 0
        Me.필터_도구_추가.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.필터_도구_추가.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.필터_도구_추가.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.필터_도구_추가.Location = New System.Drawing.Point(2, 3)
        Me.필터_도구_추가.Name = "필터_도구_추가"
        Me.필터_도구_추가.Size = New System.Drawing.Size(73, 37)
        Me.필터_도구_추가.TabIndex = 46
        Me.필터_도구_추가.TabStop = False
        Me.필터_도구_추가.Tag = "1"
        Me.필터_도구_추가.Text = "그리기"
        Me.필터_도구_추가.UseVisualStyleBackColor = False
        '
        '필터_도구_제거
        '
        Me.필터_도구_제거.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.필터_도구_제거.FlatAppearance.BorderSize = 0
        Me.필터_도구_제거.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.필터_도구_제거.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.필터_도구_제거.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.필터_도구_제거.Location = New System.Drawing.Point(2, 45)
        Me.필터_도구_제거.Name = "필터_도구_제거"
        Me.필터_도구_제거.Size = New System.Drawing.Size(73, 27)
        Me.필터_도구_제거.TabIndex = 47
        Me.필터_도구_제거.TabStop = False
        Me.필터_도구_제거.Tag = "0"
        Me.필터_도구_제거.Text = "지우기"
        Me.필터_도구_제거.UseVisualStyleBackColor = False
        '
        '필터_붓1_버튼
        '
        Me.필터_붓1_버튼.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.필터_붓1_버튼.FlatAppearance.BorderSize = 0
        Me.필터_붓1_버튼.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.필터_붓1_버튼.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.필터_붓1_버튼.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.필터_붓1_버튼.Location = New System.Drawing.Point(1, 86)
        Me.필터_붓1_버튼.Name = "필터_붓1_버튼"
        Me.필터_붓1_버튼.Size = New System.Drawing.Size(22, 23)
        Me.필터_붓1_버튼.TabIndex = 48
        Me.필터_붓1_버튼.TabStop = False
        Me.필터_붓1_버튼.Text = "-"
        Me.필터_붓1_버튼.UseVisualStyleBackColor = False
        '
        '필터_붓3_버튼
        '
        Me.필터_붓3_버튼.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.필터_붓3_버튼.FlatAppearance.BorderSize = 0
        Me.필터_붓3_버튼.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.필터_붓3_버튼.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.필터_붓3_버튼.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.필터_붓3_버튼.Location = New System.Drawing.Point(27, 86)
        Me.필터_붓3_버튼.Name = "필터_붓3_버튼"
        Me.필터_붓3_버튼.Size = New System.Drawing.Size(22, 23)
        Me.필터_붓3_버튼.TabIndex = 49
        Me.필터_붓3_버튼.TabStop = False
        Me.필터_붓3_버튼.Text = "="
        Me.필터_붓3_버튼.UseVisualStyleBackColor = False
        '
        '필터_붓5_버튼
        '
        Me.필터_붓5_버튼.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.필터_붓5_버튼.FlatAppearance.BorderSize = 0
        Me.필터_붓5_버튼.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.필터_붓5_버튼.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.필터_붓5_버튼.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.필터_붓5_버튼.Location = New System.Drawing.Point(53, 86)
        Me.필터_붓5_버튼.Name = "필터_붓5_버튼"
        Me.필터_붓5_버튼.Size = New System.Drawing.Size(22, 23)
        Me.필터_붓5_버튼.TabIndex = 50
        Me.필터_붓5_버튼.TabStop = False
        Me.필터_붓5_버튼.Text = "≡"
        Me.필터_붓5_버튼.UseVisualStyleBackColor = False
        '
        '필터_도구_적용_버튼
        '
        Me.필터_도구_적용_버튼.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.필터_도구_적용_버튼.FlatAppearance.BorderSize = 0
        Me.필터_도구_적용_버튼.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.필터_도구_적용_버튼.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.필터_도구_적용_버튼.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.필터_도구_적용_버튼.Location = New System.Drawing.Point(6, 261)
        Me.필터_도구_적용_버튼.Name = "필터_도구_적용_버튼"
        Me.필터_도구_적용_버튼.Size = New System.Drawing.Size(72, 37)
        Me.필터_도구_적용_버튼.TabIndex = 51
        Me.필터_도구_적용_버튼.TabStop = False
        Me.필터_도구_적용_버튼.Text = "적용"
        Me.필터_도구_적용_버튼.UseVisualStyleBackColor = False
        '
        '필터_되돌리기_버튼
        '
        Me.필터_되돌리기_버튼.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.필터_되돌리기_버튼.FlatAppearance.BorderSize = 0
        Me.필터_되돌리기_버튼.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.필터_되돌리기_버튼.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.필터_되돌리기_버튼.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.필터_되돌리기_버튼.Location = New System.Drawing.Point(2, 121)
        Me.필터_되돌리기_버튼.Name = "필터_되돌리기_버튼"
        Me.필터_되돌리기_버튼.Size = New System.Drawing.Size(73, 25)
        Me.필터_되돌리기_버튼.TabIndex = 52
        Me.필터_되돌리기_버튼.TabStop = False
        Me.필터_되돌리기_버튼.Text = "되돌리기"
        Me.필터_되돌리기_버튼.UseVisualStyleBackColor = False
        '
        '필터_미리보기_패널
        '
        Me.필터_미리보기_패널.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.필터_미리보기_패널.BackColor = System.Drawing.Color.SlateGray
        Me.필터_미리보기_패널.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.필터_미리보기_패널.Controls.Add(Me.Button1)
        Me.필터_미리보기_패널.Controls.Add(Me.TextBox1)
        Me.필터_미리보기_패널.Controls.Add(Me.필터_미리보기_박스)
        Me.필터_미리보기_패널.Location = New System.Drawing.Point(88, 4)
        Me.필터_미리보기_패널.Name = "필터_미리보기_패널"
        Me.필터_미리보기_패널.Size = New System.Drawing.Size(383, 412)
        Me.필터_미리보기_패널.TabIndex = 53
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(79, 5)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(42, 24)
        Me.Button1.TabIndex = 3
        Me.Button1.Text = "Button1"
        Me.Button1.UseVisualStyleBackColor = True
        Me.Button1.Visible = False
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(16, 7)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(57, 21)
        Me.TextBox1.TabIndex = 2
        Me.TextBox1.Text = "5"
        Me.TextBox1.Visible = False
        '
        '필터_미리보기_박스
        '
        Me.필터_미리보기_박스.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.필터_미리보기_박스.BackColor = System.Drawing.Color.White
        Me.필터_미리보기_박스.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.필터_미리보기_박스.Location = New System.Drawing.Point(4, 80)
        Me.필터_미리보기_박스.Name = "필터_미리보기_박스"
        Me.필터_미리보기_박스.Size = New System.Drawing.Size(371, 252)
        Me.필터_미리보기_박스.TabIndex = 1
        Me.필터_미리보기_박스.TabStop = False
        '
        'Label6
        '
        Me.Label6.ForeColor = System.Drawing.Color.White
        Me.Label6.Location = New System.Drawing.Point(3, 349)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(76, 52)
        Me.Label6.TabIndex = 107
        Me.Label6.Text = "확대/축소 : " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ctrl+휠" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "이동 : " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Crrl+드래그"
        '
        '필터_도구_닫기_버튼
        '
        Me.필터_도구_닫기_버튼.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.필터_도구_닫기_버튼.FlatAppearance.BorderSize = 0
        Me.필터_도구_닫기_버튼.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.필터_도구_닫기_버튼.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.필터_도구_닫기_버튼.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.필터_도구_닫기_버튼.Location = New System.Drawing.Point(5, 310)
        Me.필터_도구_닫기_버튼.Name = "필터_도구_닫기_버튼"
        Me.필터_도구_닫기_버튼.Size = New System.Drawing.Size(72, 24)
        Me.필터_도구_닫기_버튼.TabIndex = 108
        Me.필터_도구_닫기_버튼.TabStop = False
        Me.필터_도구_닫기_버튼.Text = "닫기"
        Me.필터_도구_닫기_버튼.UseVisualStyleBackColor = False
        '
        '필터_모드_축소_버튼
        '
        Me.필터_모드_축소_버튼.BackColor = System.Drawing.Color.LightSteelBlue
        Me.필터_모드_축소_버튼.Image = CType(resources.GetObject("필터_모드_축소_버튼.Image"), System.Drawing.Image)
        Me.필터_모드_축소_버튼.Location = New System.Drawing.Point(48, 216)
        Me.필터_모드_축소_버튼.Name = "필터_모드_축소_버튼"
        Me.필터_모드_축소_버튼.Size = New System.Drawing.Size(26, 26)
        Me.필터_모드_축소_버튼.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.필터_모드_축소_버튼.TabIndex = 109
        Me.필터_모드_축소_버튼.TabStop = False
        Me.필터_모드_축소_버튼.Tag = ""
        '
        '필터_모드_확대_버튼
        '
        Me.필터_모드_확대_버튼.BackColor = System.Drawing.Color.LightSteelBlue
        Me.필터_모드_확대_버튼.Image = CType(resources.GetObject("필터_모드_확대_버튼.Image"), System.Drawing.Image)
        Me.필터_모드_확대_버튼.Location = New System.Drawing.Point(12, 216)
        Me.필터_모드_확대_버튼.Name = "필터_모드_확대_버튼"
        Me.필터_모드_확대_버튼.Size = New System.Drawing.Size(26, 26)
        Me.필터_모드_확대_버튼.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.필터_모드_확대_버튼.TabIndex = 110
        Me.필터_모드_확대_버튼.TabStop = False
        Me.필터_모드_확대_버튼.Tag = ""
        '
        '필터도구상자_패널
        '
        Me.필터도구상자_패널.Controls.Add(Me.필터_되돌리기_버튼)
        Me.필터도구상자_패널.Controls.Add(Me.필터_붓5_버튼)
        Me.필터도구상자_패널.Controls.Add(Me.필터_붓3_버튼)
        Me.필터도구상자_패널.Controls.Add(Me.필터_붓1_버튼)
        Me.필터도구상자_패널.Controls.Add(Me.필터_도구_제거)
        Me.필터도구상자_패널.Controls.Add(Me.필터_도구_추가)
        Me.필터도구상자_패널.Controls.Add(Me.필터_모드_알파_버튼)
        Me.필터도구상자_패널.Controls.Add(Me.필터_모드_전체_버튼)
        Me.필터도구상자_패널.Location = New System.Drawing.Point(4, 5)
        Me.필터도구상자_패널.Name = "필터도구상자_패널"
        Me.필터도구상자_패널.Size = New System.Drawing.Size(81, 205)
        Me.필터도구상자_패널.TabIndex = 111
        '
        '필터도구상자_패널2
        '
        Me.필터도구상자_패널2.Controls.Add(Me.색상3)
        Me.필터도구상자_패널2.Controls.Add(Me.색상2)
        Me.필터도구상자_패널2.Controls.Add(Me.색상1)
        Me.필터도구상자_패널2.Controls.Add(Me.필터_이미지_색상_피커2)
        Me.필터도구상자_패널2.Controls.Add(Me.PictureBox1)
        Me.필터도구상자_패널2.Controls.Add(Me.필터_이미지_색상_피커)
        Me.필터도구상자_패널2.Location = New System.Drawing.Point(4, 5)
        Me.필터도구상자_패널2.Name = "필터도구상자_패널2"
        Me.필터도구상자_패널2.Size = New System.Drawing.Size(81, 205)
        Me.필터도구상자_패널2.TabIndex = 112
        '
        '필터_이미지_색상_피커
        '
        Me.필터_이미지_색상_피커.BackColor = System.Drawing.Color.Black
        Me.필터_이미지_색상_피커.Location = New System.Drawing.Point(6, 10)
        Me.필터_이미지_색상_피커.Name = "필터_이미지_색상_피커"
        Me.필터_이미지_색상_피커.Size = New System.Drawing.Size(35, 35)
        Me.필터_이미지_색상_피커.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.필터_이미지_색상_피커.TabIndex = 105
        Me.필터_이미지_색상_피커.TabStop = False
        Me.필터_이미지_색상_피커.Tag = ""
        '
        '필터_이미지_색상_피커2
        '
        Me.필터_이미지_색상_피커2.BackColor = System.Drawing.Color.Black
        Me.필터_이미지_색상_피커2.Location = New System.Drawing.Point(26, 31)
        Me.필터_이미지_색상_피커2.Name = "필터_이미지_색상_피커2"
        Me.필터_이미지_색상_피커2.Size = New System.Drawing.Size(44, 44)
        Me.필터_이미지_색상_피커2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.필터_이미지_색상_피커2.TabIndex = 106
        Me.필터_이미지_색상_피커2.TabStop = False
        Me.필터_이미지_색상_피커2.Tag = ""
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.LightSteelBlue
        Me.PictureBox1.Location = New System.Drawing.Point(23, 28)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(52, 51)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox1.TabIndex = 107
        Me.PictureBox1.TabStop = False
        Me.PictureBox1.Tag = ""
        '
        '색상1
        '
        Me.색상1.BackColor = System.Drawing.Color.Black
        Me.색상1.Location = New System.Drawing.Point(7, 101)
        Me.색상1.Name = "색상1"
        Me.색상1.Size = New System.Drawing.Size(20, 20)
        Me.색상1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.색상1.TabIndex = 108
        Me.색상1.TabStop = False
        Me.색상1.Tag = ""
        '
        '색상2
        '
        Me.색상2.BackColor = System.Drawing.Color.White
        Me.색상2.Location = New System.Drawing.Point(31, 101)
        Me.색상2.Name = "색상2"
        Me.색상2.Size = New System.Drawing.Size(20, 20)
        Me.색상2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.색상2.TabIndex = 109
        Me.색상2.TabStop = False
        Me.색상2.Tag = ""
        '
        '색상3
        '
        Me.색상3.BackColor = System.Drawing.Color.White
        Me.색상3.Image = CType(resources.GetObject("색상3.Image"), System.Drawing.Image)
        Me.색상3.Location = New System.Drawing.Point(55, 101)
        Me.색상3.Name = "색상3"
        Me.색상3.Size = New System.Drawing.Size(20, 20)
        Me.색상3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.색상3.TabIndex = 110
        Me.색상3.TabStop = False
        Me.색상3.Tag = ""
        '
        '스크립_이미지필터_폼
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ClientSize = New System.Drawing.Size(475, 422)
        Me.Controls.Add(Me.필터도구상자_패널2)
        Me.Controls.Add(Me.필터도구상자_패널)
        Me.Controls.Add(Me.필터_모드_확대_버튼)
        Me.Controls.Add(Me.필터_모드_축소_버튼)
        Me.Controls.Add(Me.필터_도구_닫기_버튼)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.필터_미리보기_패널)
        Me.Controls.Add(Me.필터_도구_적용_버튼)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "스크립_이미지필터_폼"
        Me.Text = "스크립_이미지필터_폼"
        Me.필터_미리보기_패널.ResumeLayout(False)
        Me.필터_미리보기_패널.PerformLayout()
        CType(Me.필터_미리보기_박스, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.필터_모드_축소_버튼, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.필터_모드_확대_버튼, System.ComponentModel.ISupportInitialize).EndInit()
        Me.필터도구상자_패널.ResumeLayout(False)
        Me.필터도구상자_패널2.ResumeLayout(False)
        CType(Me.필터_이미지_색상_피커, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.필터_이미지_색상_피커2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.색상1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.색상2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.색상3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents 필터_모드_전체_버튼 As System.Windows.Forms.Button
    Friend WithEvents 필터_모드_알파_버튼 As System.Windows.Forms.Button
    Friend WithEvents 필터_도구_추가 As System.Windows.Forms.Button
    Friend WithEvents 필터_도구_제거 As System.Windows.Forms.Button
    Friend WithEvents 필터_붓1_버튼 As System.Windows.Forms.Button
    Friend WithEvents 필터_붓3_버튼 As System.Windows.Forms.Button
    Friend WithEvents 필터_붓5_버튼 As System.Windows.Forms.Button
    Friend WithEvents 필터_도구_적용_버튼 As System.Windows.Forms.Button
    Friend WithEvents 필터_되돌리기_버튼 As System.Windows.Forms.Button
    Friend WithEvents 필터_미리보기_패널 As System.Windows.Forms.Panel
    Friend WithEvents 필터_미리보기_박스 As System.Windows.Forms.PictureBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents 필터_도구_닫기_버튼 As System.Windows.Forms.Button
    Friend WithEvents 필터_모드_축소_버튼 As System.Windows.Forms.PictureBox
    Friend WithEvents 필터_모드_확대_버튼 As System.Windows.Forms.PictureBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents 필터도구상자_패널 As System.Windows.Forms.Panel
    Friend WithEvents 필터도구상자_패널2 As System.Windows.Forms.Panel
    Friend WithEvents 필터_이미지_색상_피커2 As System.Windows.Forms.PictureBox
    Friend WithEvents 필터_이미지_색상_피커 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents 색상3 As System.Windows.Forms.PictureBox
    Friend WithEvents 색상2 As System.Windows.Forms.PictureBox
    Friend WithEvents 색상1 As System.Windows.Forms.PictureBox
End Class
