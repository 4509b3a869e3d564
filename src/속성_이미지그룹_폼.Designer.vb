<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 속성_이미지그룹_폼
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(속성_이미지그룹_폼))
        Me.멀티배열_그룹이미지_스포이드 = New System.Windows.Forms.PictureBox()
        Me.멀티배열_이미지그룹_리스트 = New System.Windows.Forms.ListBox()
        Me.S_배열_이미지_RX_라벨 = New System.Windows.Forms.TextBox()
        Me.S_배열_이미지_RY_라벨 = New System.Windows.Forms.TextBox()
        Me.S_배열_이미지_RW_라벨 = New System.Windows.Forms.TextBox()
        Me.S_배열_이미지_RH_라벨 = New System.Windows.Forms.TextBox()
        Me.멀티배열_기본설정_라벨 = New System.Windows.Forms.Label()
        Me.S_배열_이미지_X1_라벨 = New System.Windows.Forms.TextBox()
        Me.S_배열_이미지_Y1_라벨 = New System.Windows.Forms.TextBox()
        Me.S_배열_이미지_X2_라벨 = New System.Windows.Forms.TextBox()
        Me.S_배열_이미지_Y2_라벨 = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.S_배열_이미지_인식률_라벨 = New System.Windows.Forms.NumericUpDown()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.S_배열_이미지_스포이드3_버튼 = New System.Windows.Forms.PictureBox()
        Me.S_배열_이미지_스포이드1_버튼 = New System.Windows.Forms.PictureBox()
        Me.S_배열_이미지_프리뷰이펙트_패널 = New System.Windows.Forms.PictureBox()
        Me.S_배열_이미지_다시찍기_버튼 = New System.Windows.Forms.PictureBox()
        Me.PictureBox7 = New System.Windows.Forms.PictureBox()
        Me.S_배열_이미지_프리뷰_패널 = New System.Windows.Forms.PictureBox()
        Me.S_배열_이미지_유효성검사_패널 = New System.Windows.Forms.Panel()
        Me.S_배열_이미지_유효성검사_서치_버튼 = New System.Windows.Forms.Button()
        Me.S_배열_이미지_문자검사_버튼 = New System.Windows.Forms.Button()
        Me.S_배열_이미지_유효성닫기_버튼 = New System.Windows.Forms.Label()
        Me.S_배열_이미지_유효성검사_라벨 = New System.Windows.Forms.Label()
        Me.S_배열_이미지_유효성검사_버튼 = New System.Windows.Forms.Button()
        CType(Me.멀티배열_그룹이미지_스포이드, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.S_배열_이미지_인식률_라벨, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.S_배열_이미지_스포이드3_버튼, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.S_배열_이미지_스포이드1_버튼, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.S_배열_이미지_프리뷰이펙트_패널, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.S_배열_이미지_다시찍기_버튼, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.S_배열_이미지_프리뷰_패널, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.S_배열_이미지_유효성검사_패널.SuspendLayout()
        Me.SuspendLayout()
        '
        '멀티배열_그룹이미지_스포이드
        '
        Me.멀티배열_그룹이미지_스포이드.BackColor = System.Drawing.Color.LightSteelBlue
        Me.멀티배열_그룹이미지_스포이드.Image = CType(resources.GetObject("멀티배열_그룹이미지_스포이드.Image"), System.Drawing.Image)
        Me.멀티배열_그룹이미지_스포이드.Location = New System.Drawing.Point(144, 6)
        Me.멀티배열_그룹이미지_스포이드.Name = "멀티배열_그룹이미지_스포이드"
        Me.멀티배열_그룹이미지_스포이드.Size = New System.Drawing.Size(16, 16)
        Me.멀티배열_그룹이미지_스포이드.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.멀티배열_그룹이미지_스포이드.TabIndex = 157
        Me.멀티배열_그룹이미지_스포이드.TabStop = False
        Me.멀티배열_그룹이미지_스포이드.Tag = ""
        '
        '멀티배열_이미지그룹_리스트
        '
        Me.멀티배열_이미지그룹_리스트.BackColor = System.Drawing.Color.LightSteelBlue
        Me.멀티배열_이미지그룹_리스트.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.멀티배열_이미지그룹_리스트.FormattingEnabled = True
        Me.멀티배열_이미지그룹_리스트.IntegralHeight = False
        Me.멀티배열_이미지그룹_리스트.ItemHeight = 12
        Me.멀티배열_이미지그룹_리스트.Location = New System.Drawing.Point(7, 6)
        Me.멀티배열_이미지그룹_리스트.Name = "멀티배열_이미지그룹_리스트"
        Me.멀티배열_이미지그룹_리스트.Size = New System.Drawing.Size(137, 124)
        Me.멀티배열_이미지그룹_리스트.TabIndex = 158
        Me.멀티배열_이미지그룹_리스트.TabStop = False
        Me.멀티배열_이미지그룹_리스트.UseTabStops = False
        '
        'S_배열_이미지_RX_라벨
        '
        Me.S_배열_이미지_RX_라벨.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.S_배열_이미지_RX_라벨.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.S_배열_이미지_RX_라벨.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.S_배열_이미지_RX_라벨.Location = New System.Drawing.Point(205, 6)
        Me.S_배열_이미지_RX_라벨.Margin = New System.Windows.Forms.Padding(0)
        Me.S_배열_이미지_RX_라벨.Name = "S_배열_이미지_RX_라벨"
        Me.S_배열_이미지_RX_라벨.Size = New System.Drawing.Size(31, 15)
        Me.S_배열_이미지_RX_라벨.TabIndex = 159
        Me.S_배열_이미지_RX_라벨.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'S_배열_이미지_RY_라벨
        '
        Me.S_배열_이미지_RY_라벨.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.S_배열_이미지_RY_라벨.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.S_배열_이미지_RY_라벨.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.S_배열_이미지_RY_라벨.Location = New System.Drawing.Point(279, 6)
        Me.S_배열_이미지_RY_라벨.Margin = New System.Windows.Forms.Padding(0)
        Me.S_배열_이미지_RY_라벨.Name = "S_배열_이미지_RY_라벨"
        Me.S_배열_이미지_RY_라벨.Size = New System.Drawing.Size(31, 15)
        Me.S_배열_이미지_RY_라벨.TabIndex = 160
        Me.S_배열_이미지_RY_라벨.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'S_배열_이미지_RW_라벨
        '
        Me.S_배열_이미지_RW_라벨.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.S_배열_이미지_RW_라벨.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.S_배열_이미지_RW_라벨.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.S_배열_이미지_RW_라벨.Location = New System.Drawing.Point(238, 6)
        Me.S_배열_이미지_RW_라벨.Margin = New System.Windows.Forms.Padding(0)
        Me.S_배열_이미지_RW_라벨.Name = "S_배열_이미지_RW_라벨"
        Me.S_배열_이미지_RW_라벨.Size = New System.Drawing.Size(31, 15)
        Me.S_배열_이미지_RW_라벨.TabIndex = 161
        Me.S_배열_이미지_RW_라벨.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'S_배열_이미지_RH_라벨
        '
        Me.S_배열_이미지_RH_라벨.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.S_배열_이미지_RH_라벨.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.S_배열_이미지_RH_라벨.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.S_배열_이미지_RH_라벨.Location = New System.Drawing.Point(312, 6)
        Me.S_배열_이미지_RH_라벨.Margin = New System.Windows.Forms.Padding(0)
        Me.S_배열_이미지_RH_라벨.Name = "S_배열_이미지_RH_라벨"
        Me.S_배열_이미지_RH_라벨.Size = New System.Drawing.Size(31, 15)
        Me.S_배열_이미지_RH_라벨.TabIndex = 162
        Me.S_배열_이미지_RH_라벨.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '멀티배열_기본설정_라벨
        '
        Me.멀티배열_기본설정_라벨.AutoSize = True
        Me.멀티배열_기본설정_라벨.BackColor = System.Drawing.Color.Transparent
        Me.멀티배열_기본설정_라벨.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.멀티배열_기본설정_라벨.ForeColor = System.Drawing.Color.White
        Me.멀티배열_기본설정_라벨.Location = New System.Drawing.Point(170, 6)
        Me.멀티배열_기본설정_라벨.Name = "멀티배열_기본설정_라벨"
        Me.멀티배열_기본설정_라벨.Size = New System.Drawing.Size(33, 13)
        Me.멀티배열_기본설정_라벨.TabIndex = 163
        Me.멀티배열_기본설정_라벨.Text = "영역"
        Me.멀티배열_기본설정_라벨.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'S_배열_이미지_X1_라벨
        '
        Me.S_배열_이미지_X1_라벨.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.S_배열_이미지_X1_라벨.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.S_배열_이미지_X1_라벨.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.S_배열_이미지_X1_라벨.Location = New System.Drawing.Point(205, 26)
        Me.S_배열_이미지_X1_라벨.Margin = New System.Windows.Forms.Padding(0)
        Me.S_배열_이미지_X1_라벨.Name = "S_배열_이미지_X1_라벨"
        Me.S_배열_이미지_X1_라벨.Size = New System.Drawing.Size(31, 15)
        Me.S_배열_이미지_X1_라벨.TabIndex = 164
        Me.S_배열_이미지_X1_라벨.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'S_배열_이미지_Y1_라벨
        '
        Me.S_배열_이미지_Y1_라벨.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.S_배열_이미지_Y1_라벨.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.S_배열_이미지_Y1_라벨.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.S_배열_이미지_Y1_라벨.Location = New System.Drawing.Point(238, 26)
        Me.S_배열_이미지_Y1_라벨.Margin = New System.Windows.Forms.Padding(0)
        Me.S_배열_이미지_Y1_라벨.Name = "S_배열_이미지_Y1_라벨"
        Me.S_배열_이미지_Y1_라벨.Size = New System.Drawing.Size(31, 15)
        Me.S_배열_이미지_Y1_라벨.TabIndex = 165
        Me.S_배열_이미지_Y1_라벨.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'S_배열_이미지_X2_라벨
        '
        Me.S_배열_이미지_X2_라벨.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.S_배열_이미지_X2_라벨.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.S_배열_이미지_X2_라벨.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.S_배열_이미지_X2_라벨.Location = New System.Drawing.Point(279, 26)
        Me.S_배열_이미지_X2_라벨.Margin = New System.Windows.Forms.Padding(0)
        Me.S_배열_이미지_X2_라벨.Name = "S_배열_이미지_X2_라벨"
        Me.S_배열_이미지_X2_라벨.Size = New System.Drawing.Size(31, 15)
        Me.S_배열_이미지_X2_라벨.TabIndex = 166
        Me.S_배열_이미지_X2_라벨.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'S_배열_이미지_Y2_라벨
        '
        Me.S_배열_이미지_Y2_라벨.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.S_배열_이미지_Y2_라벨.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.S_배열_이미지_Y2_라벨.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.S_배열_이미지_Y2_라벨.Location = New System.Drawing.Point(312, 26)
        Me.S_배열_이미지_Y2_라벨.Margin = New System.Windows.Forms.Padding(0)
        Me.S_배열_이미지_Y2_라벨.Name = "S_배열_이미지_Y2_라벨"
        Me.S_배열_이미지_Y2_라벨.Size = New System.Drawing.Size(31, 15)
        Me.S_배열_이미지_Y2_라벨.TabIndex = 167
        Me.S_배열_이미지_Y2_라벨.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(170, 27)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(33, 13)
        Me.Label1.TabIndex = 168
        Me.Label1.Text = "클릭"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(157, 48)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(46, 13)
        Me.Label2.TabIndex = 169
        Me.Label2.Text = "인식률"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'S_배열_이미지_인식률_라벨
        '
        Me.S_배열_이미지_인식률_라벨.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.S_배열_이미지_인식률_라벨.DecimalPlaces = 1
        Me.S_배열_이미지_인식률_라벨.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.S_배열_이미지_인식률_라벨.Location = New System.Drawing.Point(205, 46)
        Me.S_배열_이미지_인식률_라벨.Minimum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.S_배열_이미지_인식률_라벨.Name = "S_배열_이미지_인식률_라벨"
        Me.S_배열_이미지_인식률_라벨.Size = New System.Drawing.Size(54, 18)
        Me.S_배열_이미지_인식률_라벨.TabIndex = 170
        Me.S_배열_이미지_인식률_라벨.TabStop = False
        Me.S_배열_이미지_인식률_라벨.Tag = ""
        Me.S_배열_이미지_인식률_라벨.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.S_배열_이미지_인식률_라벨.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(146, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(173, Byte), Integer))
        Me.Label3.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(262, 50)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(18, 13)
        Me.Label3.TabIndex = 171
        Me.Label3.Text = "%"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'S_배열_이미지_스포이드3_버튼
        '
        Me.S_배열_이미지_스포이드3_버튼.BackColor = System.Drawing.Color.FromArgb(CType(CType(146, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(173, Byte), Integer))
        Me.S_배열_이미지_스포이드3_버튼.Image = CType(resources.GetObject("S_배열_이미지_스포이드3_버튼.Image"), System.Drawing.Image)
        Me.S_배열_이미지_스포이드3_버튼.Location = New System.Drawing.Point(346, 27)
        Me.S_배열_이미지_스포이드3_버튼.Name = "S_배열_이미지_스포이드3_버튼"
        Me.S_배열_이미지_스포이드3_버튼.Size = New System.Drawing.Size(16, 16)
        Me.S_배열_이미지_스포이드3_버튼.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.S_배열_이미지_스포이드3_버튼.TabIndex = 173
        Me.S_배열_이미지_스포이드3_버튼.TabStop = False
        Me.S_배열_이미지_스포이드3_버튼.Tag = ""
        '
        'S_배열_이미지_스포이드1_버튼
        '
        Me.S_배열_이미지_스포이드1_버튼.BackColor = System.Drawing.Color.FromArgb(CType(CType(146, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(173, Byte), Integer))
        Me.S_배열_이미지_스포이드1_버튼.Image = CType(resources.GetObject("S_배열_이미지_스포이드1_버튼.Image"), System.Drawing.Image)
        Me.S_배열_이미지_스포이드1_버튼.Location = New System.Drawing.Point(346, 6)
        Me.S_배열_이미지_스포이드1_버튼.Name = "S_배열_이미지_스포이드1_버튼"
        Me.S_배열_이미지_스포이드1_버튼.Size = New System.Drawing.Size(16, 16)
        Me.S_배열_이미지_스포이드1_버튼.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.S_배열_이미지_스포이드1_버튼.TabIndex = 172
        Me.S_배열_이미지_스포이드1_버튼.TabStop = False
        Me.S_배열_이미지_스포이드1_버튼.Tag = ""
        '
        'S_배열_이미지_프리뷰이펙트_패널
        '
        Me.S_배열_이미지_프리뷰이펙트_패널.BackColor = System.Drawing.Color.Black
        Me.S_배열_이미지_프리뷰이펙트_패널.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.S_배열_이미지_프리뷰이펙트_패널.Location = New System.Drawing.Point(319, 79)
        Me.S_배열_이미지_프리뷰이펙트_패널.Margin = New System.Windows.Forms.Padding(0)
        Me.S_배열_이미지_프리뷰이펙트_패널.Name = "S_배열_이미지_프리뷰이펙트_패널"
        Me.S_배열_이미지_프리뷰이펙트_패널.Size = New System.Drawing.Size(44, 43)
        Me.S_배열_이미지_프리뷰이펙트_패널.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.S_배열_이미지_프리뷰이펙트_패널.TabIndex = 176
        Me.S_배열_이미지_프리뷰이펙트_패널.TabStop = False
        '
        'S_배열_이미지_다시찍기_버튼
        '
        Me.S_배열_이미지_다시찍기_버튼.BackColor = System.Drawing.Color.Transparent
        Me.S_배열_이미지_다시찍기_버튼.Image = CType(resources.GetObject("S_배열_이미지_다시찍기_버튼.Image"), System.Drawing.Image)
        Me.S_배열_이미지_다시찍기_버튼.Location = New System.Drawing.Point(334, 54)
        Me.S_배열_이미지_다시찍기_버튼.Name = "S_배열_이미지_다시찍기_버튼"
        Me.S_배열_이미지_다시찍기_버튼.Size = New System.Drawing.Size(41, 18)
        Me.S_배열_이미지_다시찍기_버튼.TabIndex = 175
        Me.S_배열_이미지_다시찍기_버튼.TabStop = False
        Me.S_배열_이미지_다시찍기_버튼.Tag = ""
        '
        'PictureBox7
        '
        Me.PictureBox7.Location = New System.Drawing.Point(317, 77)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(48, 48)
        Me.PictureBox7.TabIndex = 177
        Me.PictureBox7.TabStop = False
        '
        'S_배열_이미지_프리뷰_패널
        '
        Me.S_배열_이미지_프리뷰_패널.BackColor = System.Drawing.Color.Black
        Me.S_배열_이미지_프리뷰_패널.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.S_배열_이미지_프리뷰_패널.Location = New System.Drawing.Point(296, 61)
        Me.S_배열_이미지_프리뷰_패널.Margin = New System.Windows.Forms.Padding(0)
        Me.S_배열_이미지_프리뷰_패널.Name = "S_배열_이미지_프리뷰_패널"
        Me.S_배열_이미지_프리뷰_패널.Size = New System.Drawing.Size(36, 36)
        Me.S_배열_이미지_프리뷰_패널.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.S_배열_이미지_프리뷰_패널.TabIndex = 174
        Me.S_배열_이미지_프리뷰_패널.TabStop = False
        '
        'S_배열_이미지_유효성검사_패널
        '
        Me.S_배열_이미지_유효성검사_패널.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.S_배열_이미지_유효성검사_패널.Controls.Add(Me.S_배열_이미지_유효성검사_서치_버튼)
        Me.S_배열_이미지_유효성검사_패널.Controls.Add(Me.S_배열_이미지_문자검사_버튼)
        Me.S_배열_이미지_유효성검사_패널.Controls.Add(Me.S_배열_이미지_유효성닫기_버튼)
        Me.S_배열_이미지_유효성검사_패널.Controls.Add(Me.S_배열_이미지_유효성검사_라벨)
        Me.S_배열_이미지_유효성검사_패널.Controls.Add(Me.S_배열_이미지_유효성검사_버튼)
        Me.S_배열_이미지_유효성검사_패널.Location = New System.Drawing.Point(154, 100)
        Me.S_배열_이미지_유효성검사_패널.Name = "S_배열_이미지_유효성검사_패널"
        Me.S_배열_이미지_유효성검사_패널.Size = New System.Drawing.Size(137, 29)
        Me.S_배열_이미지_유효성검사_패널.TabIndex = 178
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
        Me.S_배열_이미지_유효성검사_서치_버튼.UseVisualStyleBackColor = False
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
        Me.S_배열_이미지_문자검사_버튼.UseVisualStyleBackColor = False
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
        '
        'S_배열_이미지_유효성검사_라벨
        '
        Me.S_배열_이미지_유효성검사_라벨.AutoSize = True
        Me.S_배열_이미지_유효성검사_라벨.Location = New System.Drawing.Point(7, 34)
        Me.S_배열_이미지_유효성검사_라벨.Name = "S_배열_이미지_유효성검사_라벨"
        Me.S_배열_이미지_유효성검사_라벨.Size = New System.Drawing.Size(0, 12)
        Me.S_배열_이미지_유효성검사_라벨.TabIndex = 74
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
        Me.S_배열_이미지_유효성검사_버튼.UseVisualStyleBackColor = False
        '
        '속성_이미지그룹_폼
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightSlateGray
        Me.ClientSize = New System.Drawing.Size(384, 138)
        Me.Controls.Add(Me.S_배열_이미지_유효성검사_패널)
        Me.Controls.Add(Me.S_배열_이미지_프리뷰이펙트_패널)
        Me.Controls.Add(Me.S_배열_이미지_다시찍기_버튼)
        Me.Controls.Add(Me.PictureBox7)
        Me.Controls.Add(Me.S_배열_이미지_프리뷰_패널)
        Me.Controls.Add(Me.S_배열_이미지_스포이드3_버튼)
        Me.Controls.Add(Me.S_배열_이미지_스포이드1_버튼)
        Me.Controls.Add(Me.S_배열_이미지_인식률_라벨)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.S_배열_이미지_X1_라벨)
        Me.Controls.Add(Me.S_배열_이미지_Y1_라벨)
        Me.Controls.Add(Me.S_배열_이미지_X2_라벨)
        Me.Controls.Add(Me.S_배열_이미지_Y2_라벨)
        Me.Controls.Add(Me.멀티배열_기본설정_라벨)
        Me.Controls.Add(Me.S_배열_이미지_RX_라벨)
        Me.Controls.Add(Me.S_배열_이미지_RY_라벨)
        Me.Controls.Add(Me.S_배열_이미지_RW_라벨)
        Me.Controls.Add(Me.S_배열_이미지_RH_라벨)
        Me.Controls.Add(Me.멀티배열_그룹이미지_스포이드)
        Me.Controls.Add(Me.멀티배열_이미지그룹_리스트)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "속성_이미지그룹_폼"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.Text = "속성_이미지그룹_폼"
        CType(Me.멀티배열_그룹이미지_스포이드, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.S_배열_이미지_인식률_라벨, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.S_배열_이미지_스포이드3_버튼, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.S_배열_이미지_스포이드1_버튼, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.S_배열_이미지_프리뷰이펙트_패널, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.S_배열_이미지_다시찍기_버튼, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.S_배열_이미지_프리뷰_패널, System.ComponentModel.ISupportInitialize).EndInit()
        Me.S_배열_이미지_유효성검사_패널.ResumeLayout(False)
        Me.S_배열_이미지_유효성검사_패널.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents 멀티배열_그룹이미지_스포이드 As System.Windows.Forms.PictureBox '스포이드
    Friend WithEvents 멀티배열_이미지그룹_리스트 As System.Windows.Forms.ListBox
    Friend WithEvents S_배열_이미지_RX_라벨 As System.Windows.Forms.TextBox
    Friend WithEvents S_배열_이미지_RY_라벨 As System.Windows.Forms.TextBox
    Friend WithEvents S_배열_이미지_RW_라벨 As System.Windows.Forms.TextBox
    Friend WithEvents S_배열_이미지_RH_라벨 As System.Windows.Forms.TextBox
    Friend WithEvents 멀티배열_기본설정_라벨 As System.Windows.Forms.Label
    Friend WithEvents S_배열_이미지_X1_라벨 As System.Windows.Forms.TextBox
    Friend WithEvents S_배열_이미지_Y1_라벨 As System.Windows.Forms.TextBox
    Friend WithEvents S_배열_이미지_X2_라벨 As System.Windows.Forms.TextBox
    Friend WithEvents S_배열_이미지_Y2_라벨 As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents S_배열_이미지_인식률_라벨 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents S_배열_이미지_스포이드3_버튼 As System.Windows.Forms.PictureBox
    Friend WithEvents S_배열_이미지_스포이드1_버튼 As System.Windows.Forms.PictureBox
    Friend WithEvents S_배열_이미지_프리뷰이펙트_패널 As System.Windows.Forms.PictureBox
    Friend WithEvents S_배열_이미지_다시찍기_버튼 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents S_배열_이미지_프리뷰_패널 As System.Windows.Forms.PictureBox
    Friend WithEvents S_배열_이미지_유효성검사_패널 As System.Windows.Forms.Panel
    Friend WithEvents S_배열_이미지_유효성검사_서치_버튼 As System.Windows.Forms.Button
    Friend WithEvents S_배열_이미지_문자검사_버튼 As System.Windows.Forms.Button
    Friend WithEvents S_배열_이미지_유효성닫기_버튼 As System.Windows.Forms.Label
    Friend WithEvents S_배열_이미지_유효성검사_라벨 As System.Windows.Forms.Label
    Friend WithEvents S_배열_이미지_유효성검사_버튼 As System.Windows.Forms.Button
End Class
