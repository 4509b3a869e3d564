<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 속성_멀티스샷_폼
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(속성_멀티스샷_폼))
        Me.S_속성_다중_패널 = New System.Windows.Forms.Panel()
        Me.멀티배열_대화창_상황_라벨 = New System.Windows.Forms.Label()
        Me.멀티배열_그룹이미지_스포이드 = New System.Windows.Forms.PictureBox()
        Me.멀티배열_대화창_그룹명_라벨 = New System.Windows.Forms.Label()
        Me.멀티배열_대화창_버튼 = New System.Windows.Forms.Label()
        Me.멀티배열_세컨_그룹명_라벨 = New System.Windows.Forms.Label()
        Me.멀티배열_메인_그룹명_라벨 = New System.Windows.Forms.Label()
        Me.멀티배열_보관이미지_스포이드 = New System.Windows.Forms.PictureBox()
        Me.멀티배열_보관이미지_버튼 = New System.Windows.Forms.Label()
        Me.멀티배열_중복이미지_스포이드 = New System.Windows.Forms.PictureBox()
        Me.멀티배열_중복닫기_스포이드 = New System.Windows.Forms.PictureBox()
        Me.멀티배열_중복닫기_버튼 = New System.Windows.Forms.Label()
        Me.멀티배열_중복이미지_버튼 = New System.Windows.Forms.Label()
        Me.멀티배열_세컨_버튼 = New System.Windows.Forms.Label()
        Me.멀티배열_메인_버튼 = New System.Windows.Forms.Label()
        Me.멀티배열_세컨_스포이드 = New System.Windows.Forms.PictureBox()
        Me.멀티배열_메인_스포이드 = New System.Windows.Forms.PictureBox()
        Me.멀티배열_멀티_버튼 = New System.Windows.Forms.Label()
        Me.멀티배열_대화창_픽처박스1 = New System.Windows.Forms.PictureBox()
        Me.멀티배열_대화창_픽처박스2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.멀티배열_기본설정_라벨 = New System.Windows.Forms.Label()
        Me.PictureBox8 = New System.Windows.Forms.PictureBox()
        Me.멀티배열_멀티_스포이드 = New System.Windows.Forms.PictureBox()
        Me.멀티배열_좌표X = New System.Windows.Forms.TextBox()
        Me.멀티배열_좌표H = New System.Windows.Forms.TextBox()
        Me.멀티배열_좌표Y = New System.Windows.Forms.TextBox()
        Me.멀티배열_좌표W = New System.Windows.Forms.TextBox()
        Me.멀티배열_대화창_도움말_라벨 = New System.Windows.Forms.Label()
        Me.멀티배열_이미지그룹_리스트 = New System.Windows.Forms.ListBox()
        Me.S_속성_다중_패널.SuspendLayout()
        CType(Me.멀티배열_그룹이미지_스포이드, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.멀티배열_보관이미지_스포이드, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.멀티배열_중복이미지_스포이드, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.멀티배열_중복닫기_스포이드, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.멀티배열_세컨_스포이드, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.멀티배열_메인_스포이드, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.멀티배열_대화창_픽처박스1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.멀티배열_대화창_픽처박스2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.멀티배열_멀티_스포이드, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'S_속성_다중_패널
        '
        Me.S_속성_다중_패널.BackColor = System.Drawing.Color.LightSlateGray
        Me.S_속성_다중_패널.Controls.Add(Me.멀티배열_대화창_상황_라벨)
        Me.S_속성_다중_패널.Controls.Add(Me.멀티배열_그룹이미지_스포이드)
        Me.S_속성_다중_패널.Controls.Add(Me.멀티배열_대화창_그룹명_라벨)
        Me.S_속성_다중_패널.Controls.Add(Me.멀티배열_대화창_버튼)
        Me.S_속성_다중_패널.Controls.Add(Me.멀티배열_세컨_그룹명_라벨)
        Me.S_속성_다중_패널.Controls.Add(Me.멀티배열_메인_그룹명_라벨)
        Me.S_속성_다중_패널.Controls.Add(Me.멀티배열_보관이미지_스포이드)
        Me.S_속성_다중_패널.Controls.Add(Me.멀티배열_보관이미지_버튼)
        Me.S_속성_다중_패널.Controls.Add(Me.멀티배열_중복이미지_스포이드)
        Me.S_속성_다중_패널.Controls.Add(Me.멀티배열_중복닫기_스포이드)
        Me.S_속성_다중_패널.Controls.Add(Me.멀티배열_중복닫기_버튼)
        Me.S_속성_다중_패널.Controls.Add(Me.멀티배열_중복이미지_버튼)
        Me.S_속성_다중_패널.Controls.Add(Me.멀티배열_세컨_버튼)
        Me.S_속성_다중_패널.Controls.Add(Me.멀티배열_메인_버튼)
        Me.S_속성_다중_패널.Controls.Add(Me.멀티배열_세컨_스포이드)
        Me.S_속성_다중_패널.Controls.Add(Me.멀티배열_메인_스포이드)
        Me.S_속성_다중_패널.Controls.Add(Me.멀티배열_멀티_버튼)
        Me.S_속성_다중_패널.Controls.Add(Me.멀티배열_대화창_픽처박스1)
        Me.S_속성_다중_패널.Controls.Add(Me.멀티배열_대화창_픽처박스2)
        Me.S_속성_다중_패널.Controls.Add(Me.PictureBox5)
        Me.S_속성_다중_패널.Controls.Add(Me.멀티배열_기본설정_라벨)
        Me.S_속성_다중_패널.Controls.Add(Me.PictureBox8)
        Me.S_속성_다중_패널.Controls.Add(Me.멀티배열_멀티_스포이드)
        Me.S_속성_다중_패널.Controls.Add(Me.멀티배열_좌표X)
        Me.S_속성_다중_패널.Controls.Add(Me.멀티배열_좌표H)
        Me.S_속성_다중_패널.Controls.Add(Me.멀티배열_좌표Y)
        Me.S_속성_다중_패널.Controls.Add(Me.멀티배열_좌표W)
        Me.S_속성_다중_패널.Controls.Add(Me.멀티배열_대화창_도움말_라벨)
        Me.S_속성_다중_패널.Controls.Add(Me.멀티배열_이미지그룹_리스트)
        Me.S_속성_다중_패널.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.S_속성_다중_패널.Dock = System.Windows.Forms.DockStyle.Fill
        Me.S_속성_다중_패널.Location = New System.Drawing.Point(0, 0)
        Me.S_속성_다중_패널.Name = "S_속성_다중_패널"
        Me.S_속성_다중_패널.Size = New System.Drawing.Size(632, 160)
        Me.S_속성_다중_패널.TabIndex = 75
        '
        '멀티배열_대화창_상황_라벨
        '
        Me.멀티배열_대화창_상황_라벨.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.멀티배열_대화창_상황_라벨.Location = New System.Drawing.Point(434, 119)
        Me.멀티배열_대화창_상황_라벨.Name = "멀티배열_대화창_상황_라벨"
        Me.멀티배열_대화창_상황_라벨.Size = New System.Drawing.Size(48, 12)
        Me.멀티배열_대화창_상황_라벨.TabIndex = 157
        Me.멀티배열_대화창_상황_라벨.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '멀티배열_그룹이미지_스포이드
        '
        Me.멀티배열_그룹이미지_스포이드.BackColor = System.Drawing.Color.LightSteelBlue
        Me.멀티배열_그룹이미지_스포이드.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.멀티배열_그룹이미지_스포이드.Image = CType(resources.GetObject("멀티배열_그룹이미지_스포이드.Image"), System.Drawing.Image)
        Me.멀티배열_그룹이미지_스포이드.Location = New System.Drawing.Point(363, 6)
        Me.멀티배열_그룹이미지_스포이드.Name = "멀티배열_그룹이미지_스포이드"
        Me.멀티배열_그룹이미지_스포이드.Size = New System.Drawing.Size(16, 16)
        Me.멀티배열_그룹이미지_스포이드.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.멀티배열_그룹이미지_스포이드.TabIndex = 155
        Me.멀티배열_그룹이미지_스포이드.TabStop = False
        Me.멀티배열_그룹이미지_스포이드.Tag = ""
        '
        '멀티배열_대화창_그룹명_라벨
        '
        Me.멀티배열_대화창_그룹명_라벨.BackColor = System.Drawing.Color.LightSteelBlue
        Me.멀티배열_대화창_그룹명_라벨.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.멀티배열_대화창_그룹명_라벨.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.멀티배열_대화창_그룹명_라벨.Enabled = False
        Me.멀티배열_대화창_그룹명_라벨.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.멀티배열_대화창_그룹명_라벨.ForeColor = System.Drawing.Color.White
        Me.멀티배열_대화창_그룹명_라벨.Location = New System.Drawing.Point(46, 70)
        Me.멀티배열_대화창_그룹명_라벨.Name = "멀티배열_대화창_그룹명_라벨"
        Me.멀티배열_대화창_그룹명_라벨.Size = New System.Drawing.Size(141, 20)
        Me.멀티배열_대화창_그룹명_라벨.TabIndex = 153
        Me.멀티배열_대화창_그룹명_라벨.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '멀티배열_대화창_버튼
        '
        Me.멀티배열_대화창_버튼.BackColor = System.Drawing.Color.LightSteelBlue
        Me.멀티배열_대화창_버튼.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.멀티배열_대화창_버튼.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.멀티배열_대화창_버튼.Font = New System.Drawing.Font("돋움", 9.75!)
        Me.멀티배열_대화창_버튼.ForeColor = System.Drawing.Color.SteelBlue
        Me.멀티배열_대화창_버튼.Location = New System.Drawing.Point(7, 70)
        Me.멀티배열_대화창_버튼.Name = "멀티배열_대화창_버튼"
        Me.멀티배열_대화창_버튼.Size = New System.Drawing.Size(37, 20)
        Me.멀티배열_대화창_버튼.TabIndex = 152
        Me.멀티배열_대화창_버튼.Tag = "180"
        Me.멀티배열_대화창_버튼.Text = "팝업"
        Me.멀티배열_대화창_버튼.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '멀티배열_세컨_그룹명_라벨
        '
        Me.멀티배열_세컨_그룹명_라벨.BackColor = System.Drawing.Color.LightSteelBlue
        Me.멀티배열_세컨_그룹명_라벨.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.멀티배열_세컨_그룹명_라벨.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.멀티배열_세컨_그룹명_라벨.Enabled = False
        Me.멀티배열_세컨_그룹명_라벨.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.멀티배열_세컨_그룹명_라벨.ForeColor = System.Drawing.Color.White
        Me.멀티배열_세컨_그룹명_라벨.Location = New System.Drawing.Point(46, 49)
        Me.멀티배열_세컨_그룹명_라벨.Name = "멀티배열_세컨_그룹명_라벨"
        Me.멀티배열_세컨_그룹명_라벨.Size = New System.Drawing.Size(141, 20)
        Me.멀티배열_세컨_그룹명_라벨.TabIndex = 148
        Me.멀티배열_세컨_그룹명_라벨.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '멀티배열_메인_그룹명_라벨
        '
        Me.멀티배열_메인_그룹명_라벨.BackColor = System.Drawing.Color.LightSteelBlue
        Me.멀티배열_메인_그룹명_라벨.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.멀티배열_메인_그룹명_라벨.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.멀티배열_메인_그룹명_라벨.Enabled = False
        Me.멀티배열_메인_그룹명_라벨.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.멀티배열_메인_그룹명_라벨.ForeColor = System.Drawing.Color.White
        Me.멀티배열_메인_그룹명_라벨.Location = New System.Drawing.Point(46, 28)
        Me.멀티배열_메인_그룹명_라벨.Name = "멀티배열_메인_그룹명_라벨"
        Me.멀티배열_메인_그룹명_라벨.Size = New System.Drawing.Size(141, 20)
        Me.멀티배열_메인_그룹명_라벨.TabIndex = 147
        Me.멀티배열_메인_그룹명_라벨.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '멀티배열_보관이미지_스포이드
        '
        Me.멀티배열_보관이미지_스포이드.BackColor = System.Drawing.Color.LightSlateGray
        Me.멀티배열_보관이미지_스포이드.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.멀티배열_보관이미지_스포이드.Image = CType(resources.GetObject("멀티배열_보관이미지_스포이드.Image"), System.Drawing.Image)
        Me.멀티배열_보관이미지_스포이드.Location = New System.Drawing.Point(193, 115)
        Me.멀티배열_보관이미지_스포이드.Name = "멀티배열_보관이미지_스포이드"
        Me.멀티배열_보관이미지_스포이드.Size = New System.Drawing.Size(16, 16)
        Me.멀티배열_보관이미지_스포이드.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.멀티배열_보관이미지_스포이드.TabIndex = 143
        Me.멀티배열_보관이미지_스포이드.TabStop = False
        Me.멀티배열_보관이미지_스포이드.Tag = ""
        '
        '멀티배열_보관이미지_버튼
        '
        Me.멀티배열_보관이미지_버튼.BackColor = System.Drawing.Color.LightSteelBlue
        Me.멀티배열_보관이미지_버튼.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.멀티배열_보관이미지_버튼.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.멀티배열_보관이미지_버튼.Font = New System.Drawing.Font("돋움", 9.75!)
        Me.멀티배열_보관이미지_버튼.ForeColor = System.Drawing.Color.SteelBlue
        Me.멀티배열_보관이미지_버튼.Location = New System.Drawing.Point(7, 113)
        Me.멀티배열_보관이미지_버튼.Name = "멀티배열_보관이미지_버튼"
        Me.멀티배열_보관이미지_버튼.Size = New System.Drawing.Size(180, 20)
        Me.멀티배열_보관이미지_버튼.TabIndex = 142
        Me.멀티배열_보관이미지_버튼.Tag = "180"
        Me.멀티배열_보관이미지_버튼.Text = "중복이미지 체크 영역"
        Me.멀티배열_보관이미지_버튼.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '멀티배열_중복이미지_스포이드
        '
        Me.멀티배열_중복이미지_스포이드.BackColor = System.Drawing.Color.LightSlateGray
        Me.멀티배열_중복이미지_스포이드.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.멀티배열_중복이미지_스포이드.Image = CType(resources.GetObject("멀티배열_중복이미지_스포이드.Image"), System.Drawing.Image)
        Me.멀티배열_중복이미지_스포이드.Location = New System.Drawing.Point(102, 94)
        Me.멀티배열_중복이미지_스포이드.Name = "멀티배열_중복이미지_스포이드"
        Me.멀티배열_중복이미지_스포이드.Size = New System.Drawing.Size(16, 16)
        Me.멀티배열_중복이미지_스포이드.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.멀티배열_중복이미지_스포이드.TabIndex = 140
        Me.멀티배열_중복이미지_스포이드.TabStop = False
        Me.멀티배열_중복이미지_스포이드.Tag = ""
        '
        '멀티배열_중복닫기_스포이드
        '
        Me.멀티배열_중복닫기_스포이드.BackColor = System.Drawing.Color.LightSlateGray
        Me.멀티배열_중복닫기_스포이드.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.멀티배열_중복닫기_스포이드.Image = CType(resources.GetObject("멀티배열_중복닫기_스포이드.Image"), System.Drawing.Image)
        Me.멀티배열_중복닫기_스포이드.Location = New System.Drawing.Point(193, 94)
        Me.멀티배열_중복닫기_스포이드.Name = "멀티배열_중복닫기_스포이드"
        Me.멀티배열_중복닫기_스포이드.Size = New System.Drawing.Size(16, 16)
        Me.멀티배열_중복닫기_스포이드.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.멀티배열_중복닫기_스포이드.TabIndex = 139
        Me.멀티배열_중복닫기_스포이드.TabStop = False
        Me.멀티배열_중복닫기_스포이드.Tag = ""
        Me.멀티배열_중복닫기_스포이드.Visible = False
        '
        '멀티배열_중복닫기_버튼
        '
        Me.멀티배열_중복닫기_버튼.BackColor = System.Drawing.Color.LightSteelBlue
        Me.멀티배열_중복닫기_버튼.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.멀티배열_중복닫기_버튼.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.멀티배열_중복닫기_버튼.Font = New System.Drawing.Font("돋움", 9.75!)
        Me.멀티배열_중복닫기_버튼.ForeColor = System.Drawing.Color.SteelBlue
        Me.멀티배열_중복닫기_버튼.Location = New System.Drawing.Point(123, 92)
        Me.멀티배열_중복닫기_버튼.Name = "멀티배열_중복닫기_버튼"
        Me.멀티배열_중복닫기_버튼.Size = New System.Drawing.Size(64, 20)
        Me.멀티배열_중복닫기_버튼.TabIndex = 138
        Me.멀티배열_중복닫기_버튼.Tag = "180"
        Me.멀티배열_중복닫기_버튼.Text = "창 닫기"
        Me.멀티배열_중복닫기_버튼.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.멀티배열_중복닫기_버튼.Visible = False
        '
        '멀티배열_중복이미지_버튼
        '
        Me.멀티배열_중복이미지_버튼.BackColor = System.Drawing.Color.LightSteelBlue
        Me.멀티배열_중복이미지_버튼.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.멀티배열_중복이미지_버튼.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.멀티배열_중복이미지_버튼.Font = New System.Drawing.Font("돋움", 9.75!)
        Me.멀티배열_중복이미지_버튼.ForeColor = System.Drawing.Color.SteelBlue
        Me.멀티배열_중복이미지_버튼.Location = New System.Drawing.Point(7, 92)
        Me.멀티배열_중복이미지_버튼.Name = "멀티배열_중복이미지_버튼"
        Me.멀티배열_중복이미지_버튼.Size = New System.Drawing.Size(94, 20)
        Me.멀티배열_중복이미지_버튼.TabIndex = 137
        Me.멀티배열_중복이미지_버튼.Tag = "180"
        Me.멀티배열_중복이미지_버튼.Text = "중복창 이미지"
        Me.멀티배열_중복이미지_버튼.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '멀티배열_세컨_버튼
        '
        Me.멀티배열_세컨_버튼.BackColor = System.Drawing.Color.LightSteelBlue
        Me.멀티배열_세컨_버튼.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.멀티배열_세컨_버튼.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.멀티배열_세컨_버튼.Font = New System.Drawing.Font("돋움", 9.75!)
        Me.멀티배열_세컨_버튼.ForeColor = System.Drawing.Color.SteelBlue
        Me.멀티배열_세컨_버튼.Location = New System.Drawing.Point(7, 49)
        Me.멀티배열_세컨_버튼.Name = "멀티배열_세컨_버튼"
        Me.멀티배열_세컨_버튼.Size = New System.Drawing.Size(37, 20)
        Me.멀티배열_세컨_버튼.TabIndex = 134
        Me.멀티배열_세컨_버튼.Tag = "180"
        Me.멀티배열_세컨_버튼.Text = "세컨"
        Me.멀티배열_세컨_버튼.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '멀티배열_메인_버튼
        '
        Me.멀티배열_메인_버튼.BackColor = System.Drawing.Color.LightSteelBlue
        Me.멀티배열_메인_버튼.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.멀티배열_메인_버튼.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.멀티배열_메인_버튼.Font = New System.Drawing.Font("돋움", 9.75!)
        Me.멀티배열_메인_버튼.ForeColor = System.Drawing.Color.SteelBlue
        Me.멀티배열_메인_버튼.Location = New System.Drawing.Point(7, 28)
        Me.멀티배열_메인_버튼.Name = "멀티배열_메인_버튼"
        Me.멀티배열_메인_버튼.Size = New System.Drawing.Size(37, 20)
        Me.멀티배열_메인_버튼.TabIndex = 133
        Me.멀티배열_메인_버튼.Tag = "180"
        Me.멀티배열_메인_버튼.Text = "메인"
        Me.멀티배열_메인_버튼.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '멀티배열_세컨_스포이드
        '
        Me.멀티배열_세컨_스포이드.BackColor = System.Drawing.Color.LightSlateGray
        Me.멀티배열_세컨_스포이드.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.멀티배열_세컨_스포이드.Image = CType(resources.GetObject("멀티배열_세컨_스포이드.Image"), System.Drawing.Image)
        Me.멀티배열_세컨_스포이드.Location = New System.Drawing.Point(193, 51)
        Me.멀티배열_세컨_스포이드.Name = "멀티배열_세컨_스포이드"
        Me.멀티배열_세컨_스포이드.Size = New System.Drawing.Size(16, 16)
        Me.멀티배열_세컨_스포이드.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.멀티배열_세컨_스포이드.TabIndex = 132
        Me.멀티배열_세컨_스포이드.TabStop = False
        Me.멀티배열_세컨_스포이드.Tag = ""
        '
        '멀티배열_메인_스포이드
        '
        Me.멀티배열_메인_스포이드.BackColor = System.Drawing.Color.LightSlateGray
        Me.멀티배열_메인_스포이드.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.멀티배열_메인_스포이드.Image = CType(resources.GetObject("멀티배열_메인_스포이드.Image"), System.Drawing.Image)
        Me.멀티배열_메인_스포이드.Location = New System.Drawing.Point(193, 30)
        Me.멀티배열_메인_스포이드.Name = "멀티배열_메인_스포이드"
        Me.멀티배열_메인_스포이드.Size = New System.Drawing.Size(16, 16)
        Me.멀티배열_메인_스포이드.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.멀티배열_메인_스포이드.TabIndex = 131
        Me.멀티배열_메인_스포이드.TabStop = False
        Me.멀티배열_메인_스포이드.Tag = ""
        '
        '멀티배열_멀티_버튼
        '
        Me.멀티배열_멀티_버튼.BackColor = System.Drawing.Color.LightSteelBlue
        Me.멀티배열_멀티_버튼.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.멀티배열_멀티_버튼.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.멀티배열_멀티_버튼.Font = New System.Drawing.Font("돋움", 9.75!)
        Me.멀티배열_멀티_버튼.ForeColor = System.Drawing.Color.SteelBlue
        Me.멀티배열_멀티_버튼.Location = New System.Drawing.Point(7, 5)
        Me.멀티배열_멀티_버튼.Name = "멀티배열_멀티_버튼"
        Me.멀티배열_멀티_버튼.Size = New System.Drawing.Size(37, 20)
        Me.멀티배열_멀티_버튼.TabIndex = 128
        Me.멀티배열_멀티_버튼.Tag = "180"
        Me.멀티배열_멀티_버튼.Text = "멀티"
        Me.멀티배열_멀티_버튼.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '멀티배열_대화창_픽처박스1
        '
        Me.멀티배열_대화창_픽처박스1.BackColor = System.Drawing.Color.LightSteelBlue
        Me.멀티배열_대화창_픽처박스1.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.멀티배열_대화창_픽처박스1.Location = New System.Drawing.Point(366, 70)
        Me.멀티배열_대화창_픽처박스1.Name = "멀티배열_대화창_픽처박스1"
        Me.멀티배열_대화창_픽처박스1.Size = New System.Drawing.Size(62, 62)
        Me.멀티배열_대화창_픽처박스1.TabIndex = 28
        Me.멀티배열_대화창_픽처박스1.TabStop = False
        '
        '멀티배열_대화창_픽처박스2
        '
        Me.멀티배열_대화창_픽처박스2.BackColor = System.Drawing.Color.LightSteelBlue
        Me.멀티배열_대화창_픽처박스2.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.멀티배열_대화창_픽처박스2.Location = New System.Drawing.Point(497, 115)
        Me.멀티배열_대화창_픽처박스2.Name = "멀티배열_대화창_픽처박스2"
        Me.멀티배열_대화창_픽처박스2.Size = New System.Drawing.Size(58, 19)
        Me.멀티배열_대화창_픽처박스2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.멀티배열_대화창_픽처박스2.TabIndex = 27
        Me.멀티배열_대화창_픽처박스2.TabStop = False
        Me.멀티배열_대화창_픽처박스2.Visible = False
        '
        'PictureBox5
        '
        Me.PictureBox5.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox5.BackColor = System.Drawing.Color.DarkGray
        Me.PictureBox5.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.PictureBox5.Location = New System.Drawing.Point(0, 137)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(630, 1)
        Me.PictureBox5.TabIndex = 116
        Me.PictureBox5.TabStop = False
        '
        '멀티배열_기본설정_라벨
        '
        Me.멀티배열_기본설정_라벨.AutoSize = True
        Me.멀티배열_기본설정_라벨.BackColor = System.Drawing.Color.Transparent
        Me.멀티배열_기본설정_라벨.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.멀티배열_기본설정_라벨.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.멀티배열_기본설정_라벨.ForeColor = System.Drawing.Color.White
        Me.멀티배열_기본설정_라벨.Location = New System.Drawing.Point(5, 142)
        Me.멀티배열_기본설정_라벨.Name = "멀티배열_기본설정_라벨"
        Me.멀티배열_기본설정_라벨.Size = New System.Drawing.Size(33, 13)
        Me.멀티배열_기본설정_라벨.TabIndex = 112
        Me.멀티배열_기본설정_라벨.Text = "행열"
        Me.멀티배열_기본설정_라벨.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PictureBox8
        '
        Me.PictureBox8.BackColor = System.Drawing.Color.DarkGray
        Me.PictureBox8.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.PictureBox8.Location = New System.Drawing.Point(218, 1)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(1, 136)
        Me.PictureBox8.TabIndex = 102
        Me.PictureBox8.TabStop = False
        '
        '멀티배열_멀티_스포이드
        '
        Me.멀티배열_멀티_스포이드.BackColor = System.Drawing.Color.LightSlateGray
        Me.멀티배열_멀티_스포이드.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.멀티배열_멀티_스포이드.Image = CType(resources.GetObject("멀티배열_멀티_스포이드.Image"), System.Drawing.Image)
        Me.멀티배열_멀티_스포이드.Location = New System.Drawing.Point(193, 6)
        Me.멀티배열_멀티_스포이드.Name = "멀티배열_멀티_스포이드"
        Me.멀티배열_멀티_스포이드.Size = New System.Drawing.Size(16, 16)
        Me.멀티배열_멀티_스포이드.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.멀티배열_멀티_스포이드.TabIndex = 76
        Me.멀티배열_멀티_스포이드.TabStop = False
        Me.멀티배열_멀티_스포이드.Tag = ""
        '
        '멀티배열_좌표X
        '
        Me.멀티배열_좌표X.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.멀티배열_좌표X.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.멀티배열_좌표X.Enabled = False
        Me.멀티배열_좌표X.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.멀티배열_좌표X.Location = New System.Drawing.Point(47, 7)
        Me.멀티배열_좌표X.Name = "멀티배열_좌표X"
        Me.멀티배열_좌표X.Size = New System.Drawing.Size(33, 15)
        Me.멀티배열_좌표X.TabIndex = 69
        Me.멀티배열_좌표X.Text = "0"
        Me.멀티배열_좌표X.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '멀티배열_좌표H
        '
        Me.멀티배열_좌표H.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.멀티배열_좌표H.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.멀티배열_좌표H.Enabled = False
        Me.멀티배열_좌표H.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.멀티배열_좌표H.Location = New System.Drawing.Point(154, 7)
        Me.멀티배열_좌표H.Name = "멀티배열_좌표H"
        Me.멀티배열_좌표H.Size = New System.Drawing.Size(33, 15)
        Me.멀티배열_좌표H.TabIndex = 72
        Me.멀티배열_좌표H.Text = "0"
        Me.멀티배열_좌표H.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '멀티배열_좌표Y
        '
        Me.멀티배열_좌표Y.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.멀티배열_좌표Y.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.멀티배열_좌표Y.Enabled = False
        Me.멀티배열_좌표Y.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.멀티배열_좌표Y.Location = New System.Drawing.Point(82, 7)
        Me.멀티배열_좌표Y.Name = "멀티배열_좌표Y"
        Me.멀티배열_좌표Y.Size = New System.Drawing.Size(33, 15)
        Me.멀티배열_좌표Y.TabIndex = 71
        Me.멀티배열_좌표Y.Text = "0"
        Me.멀티배열_좌표Y.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '멀티배열_좌표W
        '
        Me.멀티배열_좌표W.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.멀티배열_좌표W.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.멀티배열_좌표W.Enabled = False
        Me.멀티배열_좌표W.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.멀티배열_좌표W.Location = New System.Drawing.Point(119, 7)
        Me.멀티배열_좌표W.Name = "멀티배열_좌표W"
        Me.멀티배열_좌표W.Size = New System.Drawing.Size(33, 15)
        Me.멀티배열_좌표W.TabIndex = 70
        Me.멀티배열_좌표W.Text = "0"
        Me.멀티배열_좌표W.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '멀티배열_대화창_도움말_라벨
        '
        Me.멀티배열_대화창_도움말_라벨.BackColor = System.Drawing.Color.Transparent
        Me.멀티배열_대화창_도움말_라벨.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.멀티배열_대화창_도움말_라벨.Font = New System.Drawing.Font("돋움", 9.0!)
        Me.멀티배열_대화창_도움말_라벨.ForeColor = System.Drawing.Color.White
        Me.멀티배열_대화창_도움말_라벨.Location = New System.Drawing.Point(413, 6)
        Me.멀티배열_대화창_도움말_라벨.Name = "멀티배열_대화창_도움말_라벨"
        Me.멀티배열_대화창_도움말_라벨.Size = New System.Drawing.Size(221, 106)
        Me.멀티배열_대화창_도움말_라벨.TabIndex = 150
        Me.멀티배열_대화창_도움말_라벨.Text = "멀티 : 가로/세로 영역지정" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "메인 : 메인 서치영역(메인그룹 XYXY) " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "세" & _
            "컨 : 세컨 서치영역 (세컨그룹 XYXY)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "팝업 : 중복창 (팝업그룹 XYWH)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "         아이템영" & _
            "역(팝업그룹 XYXY)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "       ㄴ 대화상자1 : 팝업 하위항목0" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "       ㄴ 대화상자N : 팝업 하위항목N" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.멀티배열_대화창_도움말_라벨.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '멀티배열_이미지그룹_리스트
        '
        Me.멀티배열_이미지그룹_리스트.BackColor = System.Drawing.Color.LightSteelBlue
        Me.멀티배열_이미지그룹_리스트.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.멀티배열_이미지그룹_리스트.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.멀티배열_이미지그룹_리스트.FormattingEnabled = True
        Me.멀티배열_이미지그룹_리스트.IntegralHeight = False
        Me.멀티배열_이미지그룹_리스트.ItemHeight = 12
        Me.멀티배열_이미지그룹_리스트.Location = New System.Drawing.Point(224, 7)
        Me.멀티배열_이미지그룹_리스트.Name = "멀티배열_이미지그룹_리스트"
        Me.멀티배열_이미지그룹_리스트.Size = New System.Drawing.Size(137, 124)
        Me.멀티배열_이미지그룹_리스트.TabIndex = 156
        Me.멀티배열_이미지그룹_리스트.TabStop = False
        Me.멀티배열_이미지그룹_리스트.UseTabStops = False
        '
        '속성_멀티스샷_폼
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightSlateGray
        Me.ClientSize = New System.Drawing.Size(632, 160)
        Me.Controls.Add(Me.S_속성_다중_패널)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "속성_멀티스샷_폼"
        Me.S_속성_다중_패널.ResumeLayout(False)
        Me.S_속성_다중_패널.PerformLayout()
        CType(Me.멀티배열_그룹이미지_스포이드, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.멀티배열_보관이미지_스포이드, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.멀티배열_중복이미지_스포이드, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.멀티배열_중복닫기_스포이드, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.멀티배열_세컨_스포이드, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.멀티배열_메인_스포이드, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.멀티배열_대화창_픽처박스1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.멀티배열_대화창_픽처박스2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.멀티배열_멀티_스포이드, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents S_속성_다중_패널 As System.Windows.Forms.Panel
    Friend WithEvents 멀티배열_세컨_그룹명_라벨 As System.Windows.Forms.Label
    Friend WithEvents 멀티배열_메인_그룹명_라벨 As System.Windows.Forms.Label
    Friend WithEvents 멀티배열_보관이미지_스포이드 As System.Windows.Forms.PictureBox
    Friend WithEvents 멀티배열_보관이미지_버튼 As System.Windows.Forms.Label
    Friend WithEvents 멀티배열_중복이미지_스포이드 As System.Windows.Forms.PictureBox
    Friend WithEvents 멀티배열_중복닫기_스포이드 As System.Windows.Forms.PictureBox
    Friend WithEvents 멀티배열_중복닫기_버튼 As System.Windows.Forms.Label
    Friend WithEvents 멀티배열_중복이미지_버튼 As System.Windows.Forms.Label
    Friend WithEvents 멀티배열_세컨_버튼 As System.Windows.Forms.Label
    Friend WithEvents 멀티배열_메인_버튼 As System.Windows.Forms.Label
    Friend WithEvents 멀티배열_세컨_스포이드 As System.Windows.Forms.PictureBox
    Friend WithEvents 멀티배열_메인_스포이드 As System.Windows.Forms.PictureBox
    Friend WithEvents 멀티배열_멀티_버튼 As System.Windows.Forms.Label
    Friend WithEvents 멀티배열_대화창_픽처박스2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents 멀티배열_기본설정_라벨 As System.Windows.Forms.Label
    Friend WithEvents PictureBox8 As System.Windows.Forms.PictureBox
    Friend WithEvents 멀티배열_멀티_스포이드 As System.Windows.Forms.PictureBox
    Friend WithEvents 멀티배열_좌표X As System.Windows.Forms.TextBox
    Friend WithEvents 멀티배열_좌표H As System.Windows.Forms.TextBox
    Friend WithEvents 멀티배열_좌표Y As System.Windows.Forms.TextBox
    Friend WithEvents 멀티배열_좌표W As System.Windows.Forms.TextBox
    Friend WithEvents 멀티배열_대화창_도움말_라벨 As System.Windows.Forms.Label
    Friend WithEvents 멀티배열_대화창_그룹명_라벨 As System.Windows.Forms.Label
    Friend WithEvents 멀티배열_대화창_버튼 As System.Windows.Forms.Label
    Friend WithEvents 멀티배열_그룹이미지_스포이드 As System.Windows.Forms.PictureBox
    Friend WithEvents 멀티배열_이미지그룹_리스트 As System.Windows.Forms.ListBox
    Friend WithEvents 멀티배열_대화창_상황_라벨 As System.Windows.Forms.Label
    Friend WithEvents 멀티배열_대화창_픽처박스1 As System.Windows.Forms.PictureBox
End Class
