<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class 스크립_좌표변수박스_폼
    Inherits System.Windows.Forms.Form

    'Form은 Dispose를 재정의하여 구성 요소 목록을 정리합니다.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(스크립_좌표변수박스_폼))
        Me.리스트_패널 = New System.Windows.Forms.Panel()
        Me.그룹_검색_버튼 = New System.Windows.Forms.Button()
        Me.그룹_검색_라벨 = New System.Windows.Forms.TextBox()
        Me.트리드래그_패널 = New System.Windows.Forms.Panel()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.S_배열_좌표_아래_버튼 = New System.Windows.Forms.Button()
        Me.S_배열_좌표_위로_버튼 = New System.Windows.Forms.Button()
        Me.S_배열_좌표_삭제_버튼 = New System.Windows.Forms.Button()
        Me.S_배열_좌표_자식추가_버튼 = New System.Windows.Forms.Button()
        Me.S_배열_좌표_삽입_버튼 = New System.Windows.Forms.Button()
        Me.S_배열_좌표_추가_버튼 = New System.Windows.Forms.Button()
        Me.변수리스트_트리 = New System.Windows.Forms.TreeView()
        Me.좌표서브_패널 = New System.Windows.Forms.Panel()
        Me.S_배열_좌표_스포이드3_버튼 = New System.Windows.Forms.PictureBox()
        Me.S_배열_좌표_스포이드2_버튼 = New System.Windows.Forms.PictureBox()
        Me.S_배열_좌표_Y2_라벨 = New System.Windows.Forms.TextBox()
        Me.S_배열_좌표_X2_라벨 = New System.Windows.Forms.TextBox()
        Me.S_배열_좌표_Y1_라벨 = New System.Windows.Forms.TextBox()
        Me.S_배열_좌표_값_라벨 = New System.Windows.Forms.TextBox()
        Me.S_배열_좌표_X1_라벨 = New System.Windows.Forms.TextBox()
        Me.S_배열_좌표_기준좌표_옵션 = New Global.sysanex.기준좌표_컨트롤()
        Me.S_배열_좌표_스포이드1_버튼 = New System.Windows.Forms.PictureBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.S_배열_좌표_적용_버튼 = New System.Windows.Forms.Button()
        Me.S_배열_좌표_중복체크_버튼 = New System.Windows.Forms.PictureBox()
        Me.S_배열_좌표_이름_라벨 = New System.Windows.Forms.TextBox()
        Me.툴팁 = New System.Windows.Forms.ToolTip(Me.components)
        Me.좌표변수박스_창닫기_버튼 = New System.Windows.Forms.Label()
        Me.좌표변수박스_도움말_버튼 = New System.Windows.Forms.PictureBox()
        Me.좌표변수박스_타이틀바 = New System.Windows.Forms.PictureBox()
        Me.좌표변수박스_배경색_바탕 = New System.Windows.Forms.PictureBox()
        Me.포커스 = New System.Windows.Forms.Button()
        Me.S_배열_좌표_값_텍스트 = New System.Windows.Forms.Label()
        Me.리스트_패널.SuspendLayout()
        Me.트리드래그_패널.SuspendLayout()
        Me.좌표서브_패널.SuspendLayout()
        CType(Me.S_배열_좌표_스포이드3_버튼, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.S_배열_좌표_스포이드2_버튼, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.S_배열_좌표_스포이드1_버튼, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.S_배열_좌표_중복체크_버튼, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.좌표변수박스_도움말_버튼, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.좌표변수박스_타이틀바, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.좌표변수박스_배경색_바탕, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        '리스트_패널
        '
        Me.리스트_패널.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.리스트_패널.BackColor = System.Drawing.Color.LightSteelBlue
        Me.리스트_패널.Controls.Add(Me.그룹_검색_버튼)
        Me.리스트_패널.Controls.Add(Me.그룹_검색_라벨)
        Me.리스트_패널.Controls.Add(Me.트리드래그_패널)
        Me.리스트_패널.Controls.Add(Me.Label6)
        Me.리스트_패널.Controls.Add(Me.S_배열_좌표_아래_버튼)
        Me.리스트_패널.Controls.Add(Me.S_배열_좌표_위로_버튼)
        Me.리스트_패널.Controls.Add(Me.S_배열_좌표_삭제_버튼)
        Me.리스트_패널.Controls.Add(Me.S_배열_좌표_자식추가_버튼)
        Me.리스트_패널.Controls.Add(Me.S_배열_좌표_삽입_버튼)
        Me.리스트_패널.Controls.Add(Me.S_배열_좌표_추가_버튼)
        Me.리스트_패널.Controls.Add(Me.변수리스트_트리)
        Me.리스트_패널.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.리스트_패널.Location = New System.Drawing.Point(9, 86)
        Me.리스트_패널.Name = "리스트_패널"
        Me.리스트_패널.Size = New System.Drawing.Size(362, 305)
        Me.리스트_패널.TabIndex = 45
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
        Me.그룹_검색_버튼.TabIndex = 119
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
        Me.그룹_검색_라벨.TabIndex = 118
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
        Me.트리드래그_패널.Size = New System.Drawing.Size(20, 268)
        Me.트리드래그_패널.TabIndex = 116
        '
        'Label7
        '
        Me.Label7.Enabled = False
        Me.Label7.Location = New System.Drawing.Point(2, 24)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(15, 229)
        Me.Label7.TabIndex = 0
        Me.Label7.Text = "메" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "인" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "그" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "룹"
        '
        'Label6
        '
        Me.Label6.ForeColor = System.Drawing.Color.White
        Me.Label6.Location = New System.Drawing.Point(5, 246)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(76, 52)
        Me.Label6.TabIndex = 107
        Me.Label6.Text = "드래그&&드롭 : 항목 이동  복사/붙이기  : Crrl+C, V"
        '
        'S_배열_좌표_아래_버튼
        '
        Me.S_배열_좌표_아래_버튼.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.S_배열_좌표_아래_버튼.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.S_배열_좌표_아래_버튼.FlatAppearance.BorderSize = 0
        Me.S_배열_좌표_아래_버튼.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.S_배열_좌표_아래_버튼.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.S_배열_좌표_아래_버튼.Image = CType(resources.GetObject("S_배열_좌표_아래_버튼.Image"), System.Drawing.Image)
        Me.S_배열_좌표_아래_버튼.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.S_배열_좌표_아래_버튼.Location = New System.Drawing.Point(9, 207)
        Me.S_배열_좌표_아래_버튼.Name = "S_배열_좌표_아래_버튼"
        Me.S_배열_좌표_아래_버튼.Size = New System.Drawing.Size(72, 25)
        Me.S_배열_좌표_아래_버튼.TabIndex = 51
        Me.S_배열_좌표_아래_버튼.TabStop = False
        Me.S_배열_좌표_아래_버튼.Text = "아 래"
        Me.S_배열_좌표_아래_버튼.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.툴팁.SetToolTip(Me.S_배열_좌표_아래_버튼, "선택 그룹/항목 아래로 옮기기")
        Me.S_배열_좌표_아래_버튼.UseVisualStyleBackColor = False
        '
        'S_배열_좌표_위로_버튼
        '
        Me.S_배열_좌표_위로_버튼.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.S_배열_좌표_위로_버튼.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.S_배열_좌표_위로_버튼.FlatAppearance.BorderSize = 0
        Me.S_배열_좌표_위로_버튼.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.S_배열_좌표_위로_버튼.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.S_배열_좌표_위로_버튼.Image = CType(resources.GetObject("S_배열_좌표_위로_버튼.Image"), System.Drawing.Image)
        Me.S_배열_좌표_위로_버튼.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.S_배열_좌표_위로_버튼.Location = New System.Drawing.Point(9, 172)
        Me.S_배열_좌표_위로_버튼.Name = "S_배열_좌표_위로_버튼"
        Me.S_배열_좌표_위로_버튼.Size = New System.Drawing.Size(72, 25)
        Me.S_배열_좌표_위로_버튼.TabIndex = 50
        Me.S_배열_좌표_위로_버튼.TabStop = False
        Me.S_배열_좌표_위로_버튼.Text = "위 로"
        Me.S_배열_좌표_위로_버튼.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.툴팁.SetToolTip(Me.S_배열_좌표_위로_버튼, "선택 그룹/항목 위로 옮기기")
        Me.S_배열_좌표_위로_버튼.UseVisualStyleBackColor = False
        '
        'S_배열_좌표_삭제_버튼
        '
        Me.S_배열_좌표_삭제_버튼.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.S_배열_좌표_삭제_버튼.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.S_배열_좌표_삭제_버튼.FlatAppearance.BorderSize = 0
        Me.S_배열_좌표_삭제_버튼.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.S_배열_좌표_삭제_버튼.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.S_배열_좌표_삭제_버튼.Image = CType(resources.GetObject("S_배열_좌표_삭제_버튼.Image"), System.Drawing.Image)
        Me.S_배열_좌표_삭제_버튼.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.S_배열_좌표_삭제_버튼.Location = New System.Drawing.Point(9, 128)
        Me.S_배열_좌표_삭제_버튼.Name = "S_배열_좌표_삭제_버튼"
        Me.S_배열_좌표_삭제_버튼.Size = New System.Drawing.Size(72, 25)
        Me.S_배열_좌표_삭제_버튼.TabIndex = 46
        Me.S_배열_좌표_삭제_버튼.TabStop = False
        Me.S_배열_좌표_삭제_버튼.Text = "삭 제"
        Me.S_배열_좌표_삭제_버튼.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.툴팁.SetToolTip(Me.S_배열_좌표_삭제_버튼, "선택 그룹/항목 삭제")
        Me.S_배열_좌표_삭제_버튼.UseVisualStyleBackColor = False
        '
        'S_배열_좌표_자식추가_버튼
        '
        Me.S_배열_좌표_자식추가_버튼.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.S_배열_좌표_자식추가_버튼.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.S_배열_좌표_자식추가_버튼.FlatAppearance.BorderSize = 0
        Me.S_배열_좌표_자식추가_버튼.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.S_배열_좌표_자식추가_버튼.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.S_배열_좌표_자식추가_버튼.Image = CType(resources.GetObject("S_배열_좌표_자식추가_버튼.Image"), System.Drawing.Image)
        Me.S_배열_좌표_자식추가_버튼.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.S_배열_좌표_자식추가_버튼.Location = New System.Drawing.Point(9, 71)
        Me.S_배열_좌표_자식추가_버튼.Name = "S_배열_좌표_자식추가_버튼"
        Me.S_배열_좌표_자식추가_버튼.Size = New System.Drawing.Size(72, 40)
        Me.S_배열_좌표_자식추가_버튼.TabIndex = 45
        Me.S_배열_좌표_자식추가_버튼.TabStop = False
        Me.S_배열_좌표_자식추가_버튼.Text = "항 목" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "추 가"
        Me.S_배열_좌표_자식추가_버튼.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.툴팁.SetToolTip(Me.S_배열_좌표_자식추가_버튼, "새 항목 추가")
        Me.S_배열_좌표_자식추가_버튼.UseVisualStyleBackColor = False
        '
        'S_배열_좌표_삽입_버튼
        '
        Me.S_배열_좌표_삽입_버튼.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.S_배열_좌표_삽입_버튼.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.S_배열_좌표_삽입_버튼.FlatAppearance.BorderSize = 0
        Me.S_배열_좌표_삽입_버튼.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.S_배열_좌표_삽입_버튼.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.S_배열_좌표_삽입_버튼.Image = CType(resources.GetObject("S_배열_좌표_삽입_버튼.Image"), System.Drawing.Image)
        Me.S_배열_좌표_삽입_버튼.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.S_배열_좌표_삽입_버튼.Location = New System.Drawing.Point(9, 40)
        Me.S_배열_좌표_삽입_버튼.Name = "S_배열_좌표_삽입_버튼"
        Me.S_배열_좌표_삽입_버튼.Size = New System.Drawing.Size(72, 25)
        Me.S_배열_좌표_삽입_버튼.TabIndex = 44
        Me.S_배열_좌표_삽입_버튼.TabStop = False
        Me.S_배열_좌표_삽입_버튼.Text = "삽 입"
        Me.S_배열_좌표_삽입_버튼.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.툴팁.SetToolTip(Me.S_배열_좌표_삽입_버튼, "새 그룹/항목 삽입")
        Me.S_배열_좌표_삽입_버튼.UseVisualStyleBackColor = False
        '
        'S_배열_좌표_추가_버튼
        '
        Me.S_배열_좌표_추가_버튼.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.S_배열_좌표_추가_버튼.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.S_배열_좌표_추가_버튼.FlatAppearance.BorderSize = 0
        Me.S_배열_좌표_추가_버튼.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.S_배열_좌표_추가_버튼.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.S_배열_좌표_추가_버튼.Image = CType(resources.GetObject("S_배열_좌표_추가_버튼.Image"), System.Drawing.Image)
        Me.S_배열_좌표_추가_버튼.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.S_배열_좌표_추가_버튼.Location = New System.Drawing.Point(9, 9)
        Me.S_배열_좌표_추가_버튼.Name = "S_배열_좌표_추가_버튼"
        Me.S_배열_좌표_추가_버튼.Size = New System.Drawing.Size(72, 25)
        Me.S_배열_좌표_추가_버튼.TabIndex = 43
        Me.S_배열_좌표_추가_버튼.TabStop = False
        Me.S_배열_좌표_추가_버튼.Text = "추 가"
        Me.S_배열_좌표_추가_버튼.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.툴팁.SetToolTip(Me.S_배열_좌표_추가_버튼, "새 그룹/항목 추가")
        Me.S_배열_좌표_추가_버튼.UseVisualStyleBackColor = False
        '
        '변수리스트_트리
        '
        Me.변수리스트_트리.AllowDrop = True
        Me.변수리스트_트리.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.변수리스트_트리.BackColor = System.Drawing.Color.LightSteelBlue
        Me.변수리스트_트리.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.변수리스트_트리.Font = New System.Drawing.Font("굴림", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.변수리스트_트리.FullRowSelect = True
        Me.변수리스트_트리.HideSelection = False
        Me.변수리스트_트리.Location = New System.Drawing.Point(91, 27)
        Me.변수리스트_트리.Name = "변수리스트_트리"
        Me.변수리스트_트리.Size = New System.Drawing.Size(262, 270)
        Me.변수리스트_트리.TabIndex = 7
        Me.변수리스트_트리.TabStop = False
        '
        '좌표서브_패널
        '
        Me.좌표서브_패널.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.좌표서브_패널.BackColor = System.Drawing.Color.FromArgb(CType(CType(146, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(173, Byte), Integer))
        Me.좌표서브_패널.Controls.Add(Me.S_배열_좌표_스포이드3_버튼)
        Me.좌표서브_패널.Controls.Add(Me.S_배열_좌표_스포이드2_버튼)
        Me.좌표서브_패널.Controls.Add(Me.S_배열_좌표_Y2_라벨)
        Me.좌표서브_패널.Controls.Add(Me.S_배열_좌표_X2_라벨)
        Me.좌표서브_패널.Controls.Add(Me.S_배열_좌표_Y1_라벨)
        Me.좌표서브_패널.Controls.Add(Me.S_배열_좌표_값_라벨)
        Me.좌표서브_패널.Controls.Add(Me.S_배열_좌표_X1_라벨)
        Me.좌표서브_패널.Controls.Add(Me.S_배열_좌표_기준좌표_옵션)
        Me.좌표서브_패널.Controls.Add(Me.S_배열_좌표_스포이드1_버튼)
        Me.좌표서브_패널.Controls.Add(Me.Label1)
        Me.좌표서브_패널.Controls.Add(Me.Label2)
        Me.좌표서브_패널.Controls.Add(Me.Label4)
        Me.좌표서브_패널.Controls.Add(Me.Label3)
        Me.좌표서브_패널.Controls.Add(Me.S_배열_좌표_적용_버튼)
        Me.좌표서브_패널.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.좌표서브_패널.Location = New System.Drawing.Point(2, 27)
        Me.좌표서브_패널.Name = "좌표서브_패널"
        Me.좌표서브_패널.Size = New System.Drawing.Size(376, 52)
        Me.좌표서브_패널.TabIndex = 44
        '
        'S_배열_좌표_스포이드3_버튼
        '
        Me.S_배열_좌표_스포이드3_버튼.BackColor = System.Drawing.Color.FromArgb(CType(CType(146, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(173, Byte), Integer))
        Me.S_배열_좌표_스포이드3_버튼.Image = CType(resources.GetObject("S_배열_좌표_스포이드3_버튼.Image"), System.Drawing.Image)
        Me.S_배열_좌표_스포이드3_버튼.Location = New System.Drawing.Point(273, 8)
        Me.S_배열_좌표_스포이드3_버튼.Name = "S_배열_좌표_스포이드3_버튼"
        Me.S_배열_좌표_스포이드3_버튼.Size = New System.Drawing.Size(18, 18)
        Me.S_배열_좌표_스포이드3_버튼.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.S_배열_좌표_스포이드3_버튼.TabIndex = 109
        Me.S_배열_좌표_스포이드3_버튼.TabStop = False
        Me.S_배열_좌표_스포이드3_버튼.Tag = ""
        Me.툴팁.SetToolTip(Me.S_배열_좌표_스포이드3_버튼, "미니뷰에서 좌표 가져오기")
        '
        'S_배열_좌표_스포이드2_버튼
        '
        Me.S_배열_좌표_스포이드2_버튼.BackColor = System.Drawing.Color.FromArgb(CType(CType(146, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(173, Byte), Integer))
        Me.S_배열_좌표_스포이드2_버튼.Image = CType(resources.GetObject("S_배열_좌표_스포이드2_버튼.Image"), System.Drawing.Image)
        Me.S_배열_좌표_스포이드2_버튼.Location = New System.Drawing.Point(255, 9)
        Me.S_배열_좌표_스포이드2_버튼.Name = "S_배열_좌표_스포이드2_버튼"
        Me.S_배열_좌표_스포이드2_버튼.Size = New System.Drawing.Size(16, 16)
        Me.S_배열_좌표_스포이드2_버튼.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.S_배열_좌표_스포이드2_버튼.TabIndex = 65
        Me.S_배열_좌표_스포이드2_버튼.TabStop = False
        Me.S_배열_좌표_스포이드2_버튼.Tag = ""
        Me.툴팁.SetToolTip(Me.S_배열_좌표_스포이드2_버튼, "미리보기창에서 좌표 가져오기")
        '
        'S_배열_좌표_Y2_라벨
        '
        Me.S_배열_좌표_Y2_라벨.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.S_배열_좌표_Y2_라벨.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.S_배열_좌표_Y2_라벨.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.S_배열_좌표_Y2_라벨.Location = New System.Drawing.Point(219, 9)
        Me.S_배열_좌표_Y2_라벨.Margin = New System.Windows.Forms.Padding(0)
        Me.S_배열_좌표_Y2_라벨.Name = "S_배열_좌표_Y2_라벨"
        Me.S_배열_좌표_Y2_라벨.Size = New System.Drawing.Size(35, 15)
        Me.S_배열_좌표_Y2_라벨.TabIndex = 4
        Me.S_배열_좌표_Y2_라벨.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.툴팁.SetToolTip(Me.S_배열_좌표_Y2_라벨, "드래그좌표")
        '
        'S_배열_좌표_X2_라벨
        '
        Me.S_배열_좌표_X2_라벨.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.S_배열_좌표_X2_라벨.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.S_배열_좌표_X2_라벨.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.S_배열_좌표_X2_라벨.Location = New System.Drawing.Point(162, 9)
        Me.S_배열_좌표_X2_라벨.Margin = New System.Windows.Forms.Padding(0)
        Me.S_배열_좌표_X2_라벨.Name = "S_배열_좌표_X2_라벨"
        Me.S_배열_좌표_X2_라벨.Size = New System.Drawing.Size(35, 15)
        Me.S_배열_좌표_X2_라벨.TabIndex = 3
        Me.S_배열_좌표_X2_라벨.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.툴팁.SetToolTip(Me.S_배열_좌표_X2_라벨, "드래그좌표")
        '
        'S_배열_좌표_Y1_라벨
        '
        Me.S_배열_좌표_Y1_라벨.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.S_배열_좌표_Y1_라벨.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.S_배열_좌표_Y1_라벨.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.S_배열_좌표_Y1_라벨.Location = New System.Drawing.Point(105, 9)
        Me.S_배열_좌표_Y1_라벨.Margin = New System.Windows.Forms.Padding(0)
        Me.S_배열_좌표_Y1_라벨.Name = "S_배열_좌표_Y1_라벨"
        Me.S_배열_좌표_Y1_라벨.Size = New System.Drawing.Size(35, 15)
        Me.S_배열_좌표_Y1_라벨.TabIndex = 2
        Me.S_배열_좌표_Y1_라벨.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.툴팁.SetToolTip(Me.S_배열_좌표_Y1_라벨, "클릭좌표")
        '
        'S_배열_좌표_값_라벨
        '
        Me.S_배열_좌표_값_라벨.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.S_배열_좌표_값_라벨.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.S_배열_좌표_값_라벨.Font = New System.Drawing.Font("돋움", 11.0!)
        Me.S_배열_좌표_값_라벨.ImeMode = System.Windows.Forms.ImeMode.Hangul
        Me.S_배열_좌표_값_라벨.Location = New System.Drawing.Point(6, 30)
        Me.S_배열_좌표_값_라벨.Name = "S_배열_좌표_값_라벨"
        Me.S_배열_좌표_값_라벨.Size = New System.Drawing.Size(359, 17)
        Me.S_배열_좌표_값_라벨.TabIndex = 5
        Me.S_배열_좌표_값_라벨.Text = "123"
        Me.툴팁.SetToolTip(Me.S_배열_좌표_값_라벨, "값")
        '
        'S_배열_좌표_X1_라벨
        '
        Me.S_배열_좌표_X1_라벨.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.S_배열_좌표_X1_라벨.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.S_배열_좌표_X1_라벨.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.S_배열_좌표_X1_라벨.Location = New System.Drawing.Point(52, 9)
        Me.S_배열_좌표_X1_라벨.Margin = New System.Windows.Forms.Padding(0)
        Me.S_배열_좌표_X1_라벨.Name = "S_배열_좌표_X1_라벨"
        Me.S_배열_좌표_X1_라벨.Size = New System.Drawing.Size(35, 15)
        Me.S_배열_좌표_X1_라벨.TabIndex = 1
        Me.S_배열_좌표_X1_라벨.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.툴팁.SetToolTip(Me.S_배열_좌표_X1_라벨, "클릭좌표")
        '
        'S_배열_좌표_기준좌표_옵션
        '
        Me.S_배열_좌표_기준좌표_옵션.BackColor = System.Drawing.Color.FromArgb(CType(CType(146, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(173, Byte), Integer))
        Me.S_배열_좌표_기준좌표_옵션.Location = New System.Drawing.Point(7, 5)
        Me.S_배열_좌표_기준좌표_옵션.Name = "S_배열_좌표_기준좌표_옵션"
        Me.S_배열_좌표_기준좌표_옵션.Size = New System.Drawing.Size(22, 23)
        Me.S_배열_좌표_기준좌표_옵션.TabIndex = 49
        Me.S_배열_좌표_기준좌표_옵션.TabStop = False
        Me.S_배열_좌표_기준좌표_옵션.Tag = "1"
        Me.툴팁.SetToolTip(Me.S_배열_좌표_기준좌표_옵션, "좌표 기준점")
        Me.S_배열_좌표_기준좌표_옵션.선택기준 = 1
        '
        'S_배열_좌표_스포이드1_버튼
        '
        Me.S_배열_좌표_스포이드1_버튼.BackColor = System.Drawing.Color.FromArgb(CType(CType(146, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(173, Byte), Integer))
        Me.S_배열_좌표_스포이드1_버튼.Image = CType(resources.GetObject("S_배열_좌표_스포이드1_버튼.Image"), System.Drawing.Image)
        Me.S_배열_좌표_스포이드1_버튼.Location = New System.Drawing.Point(176, -5)
        Me.S_배열_좌표_스포이드1_버튼.Name = "S_배열_좌표_스포이드1_버튼"
        Me.S_배열_좌표_스포이드1_버튼.Size = New System.Drawing.Size(16, 16)
        Me.S_배열_좌표_스포이드1_버튼.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.S_배열_좌표_스포이드1_버튼.TabIndex = 62
        Me.S_배열_좌표_스포이드1_버튼.TabStop = False
        Me.S_배열_좌표_스포이드1_버튼.Tag = ""
        Me.툴팁.SetToolTip(Me.S_배열_좌표_스포이드1_버튼, "미리보기창에서 좌표 가져오기")
        Me.S_배열_좌표_스포이드1_버튼.Visible = False
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(146, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(173, Byte), Integer))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(88, 10)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(20, 14)
        Me.Label1.TabIndex = 56
        Me.Label1.Text = "Y"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.툴팁.SetToolTip(Me.Label1, "클릭좌표")
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(146, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(173, Byte), Integer))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(36, 10)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(15, 14)
        Me.Label2.TabIndex = 57
        Me.Label2.Text = "X" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.툴팁.SetToolTip(Me.Label2, "클릭좌표")
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.FromArgb(CType(CType(146, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(173, Byte), Integer))
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(200, 10)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(20, 14)
        Me.Label4.TabIndex = 63
        Me.Label4.Text = "Y2"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.툴팁.SetToolTip(Me.Label4, "드래그좌표")
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(146, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(173, Byte), Integer))
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(143, 10)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(20, 14)
        Me.Label3.TabIndex = 64
        Me.Label3.Text = "X2"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.툴팁.SetToolTip(Me.Label3, "드래그좌표")
        '
        'S_배열_좌표_적용_버튼
        '
        Me.S_배열_좌표_적용_버튼.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.S_배열_좌표_적용_버튼.BackColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.S_배열_좌표_적용_버튼.FlatAppearance.BorderColor = System.Drawing.Color.SlateGray
        Me.S_배열_좌표_적용_버튼.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.S_배열_좌표_적용_버튼.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.S_배열_좌표_적용_버튼.Image = CType(resources.GetObject("S_배열_좌표_적용_버튼.Image"), System.Drawing.Image)
        Me.S_배열_좌표_적용_버튼.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.S_배열_좌표_적용_버튼.Location = New System.Drawing.Point(298, 5)
        Me.S_배열_좌표_적용_버튼.Name = "S_배열_좌표_적용_버튼"
        Me.S_배열_좌표_적용_버튼.Size = New System.Drawing.Size(68, 22)
        Me.S_배열_좌표_적용_버튼.TabIndex = 42
        Me.S_배열_좌표_적용_버튼.TabStop = False
        Me.S_배열_좌표_적용_버튼.Text = "적 용"
        Me.S_배열_좌표_적용_버튼.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.툴팁.SetToolTip(Me.S_배열_좌표_적용_버튼, "설정값 적용")
        Me.S_배열_좌표_적용_버튼.UseVisualStyleBackColor = False
        '
        'S_배열_좌표_중복체크_버튼
        '
        Me.S_배열_좌표_중복체크_버튼.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.S_배열_좌표_중복체크_버튼.BackColor = System.Drawing.Color.LightSlateGray
        Me.S_배열_좌표_중복체크_버튼.Image = CType(resources.GetObject("S_배열_좌표_중복체크_버튼.Image"), System.Drawing.Image)
        Me.S_배열_좌표_중복체크_버튼.Location = New System.Drawing.Point(155, 4)
        Me.S_배열_좌표_중복체크_버튼.Name = "S_배열_좌표_중복체크_버튼"
        Me.S_배열_좌표_중복체크_버튼.Size = New System.Drawing.Size(16, 16)
        Me.S_배열_좌표_중복체크_버튼.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.S_배열_좌표_중복체크_버튼.TabIndex = 40
        Me.S_배열_좌표_중복체크_버튼.TabStop = False
        Me.툴팁.SetToolTip(Me.S_배열_좌표_중복체크_버튼, "중복체크")
        '
        'S_배열_좌표_이름_라벨
        '
        Me.S_배열_좌표_이름_라벨.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.S_배열_좌표_이름_라벨.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.S_배열_좌표_이름_라벨.Font = New System.Drawing.Font("돋움", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.S_배열_좌표_이름_라벨.ForeColor = System.Drawing.Color.DarkBlue
        Me.S_배열_좌표_이름_라벨.ImeMode = System.Windows.Forms.ImeMode.Hangul
        Me.S_배열_좌표_이름_라벨.Location = New System.Drawing.Point(8, 5)
        Me.S_배열_좌표_이름_라벨.Name = "S_배열_좌표_이름_라벨"
        Me.S_배열_좌표_이름_라벨.Size = New System.Drawing.Size(143, 18)
        Me.S_배열_좌표_이름_라벨.TabIndex = 0
        Me.S_배열_좌표_이름_라벨.Text = "123"
        Me.툴팁.SetToolTip(Me.S_배열_좌표_이름_라벨, "그룹/항목 이름(Ctrl+T)")
        '
        '좌표변수박스_창닫기_버튼
        '
        Me.좌표변수박스_창닫기_버튼.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.좌표변수박스_창닫기_버튼.BackColor = System.Drawing.Color.LightSlateGray
        Me.좌표변수박스_창닫기_버튼.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.좌표변수박스_창닫기_버튼.ForeColor = System.Drawing.Color.LightSlateGray
        Me.좌표변수박스_창닫기_버튼.Image = CType(resources.GetObject("좌표변수박스_창닫기_버튼.Image"), System.Drawing.Image)
        Me.좌표변수박스_창닫기_버튼.Location = New System.Drawing.Point(356, 5)
        Me.좌표변수박스_창닫기_버튼.Name = "좌표변수박스_창닫기_버튼"
        Me.좌표변수박스_창닫기_버튼.Size = New System.Drawing.Size(16, 16)
        Me.좌표변수박스_창닫기_버튼.TabIndex = 47
        Me.좌표변수박스_창닫기_버튼.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.툴팁.SetToolTip(Me.좌표변수박스_창닫기_버튼, "변수목록 창 종료")
        '
        '좌표변수박스_도움말_버튼
        '
        Me.좌표변수박스_도움말_버튼.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.좌표변수박스_도움말_버튼.BackColor = System.Drawing.Color.LightSlateGray
        Me.좌표변수박스_도움말_버튼.Image = CType(resources.GetObject("좌표변수박스_도움말_버튼.Image"), System.Drawing.Image)
        Me.좌표변수박스_도움말_버튼.Location = New System.Drawing.Point(337, 5)
        Me.좌표변수박스_도움말_버튼.Name = "좌표변수박스_도움말_버튼"
        Me.좌표변수박스_도움말_버튼.Size = New System.Drawing.Size(16, 16)
        Me.좌표변수박스_도움말_버튼.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.좌표변수박스_도움말_버튼.TabIndex = 96
        Me.좌표변수박스_도움말_버튼.TabStop = False
        Me.좌표변수박스_도움말_버튼.Tag = ""
        Me.툴팁.SetToolTip(Me.좌표변수박스_도움말_버튼, "도움말")
        '
        '좌표변수박스_타이틀바
        '
        Me.좌표변수박스_타이틀바.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.좌표변수박스_타이틀바.BackColor = System.Drawing.Color.LightSlateGray
        Me.좌표변수박스_타이틀바.Enabled = False
        Me.좌표변수박스_타이틀바.Location = New System.Drawing.Point(2, 2)
        Me.좌표변수박스_타이틀바.Name = "좌표변수박스_타이틀바"
        Me.좌표변수박스_타이틀바.Size = New System.Drawing.Size(376, 24)
        Me.좌표변수박스_타이틀바.TabIndex = 47
        Me.좌표변수박스_타이틀바.TabStop = False
        '
        '좌표변수박스_배경색_바탕
        '
        Me.좌표변수박스_배경색_바탕.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.좌표변수박스_배경색_바탕.BackColor = System.Drawing.Color.White
        Me.좌표변수박스_배경색_바탕.Enabled = False
        Me.좌표변수박스_배경색_바탕.Location = New System.Drawing.Point(2, 21)
        Me.좌표변수박스_배경색_바탕.Name = "좌표변수박스_배경색_바탕"
        Me.좌표변수박스_배경색_바탕.Size = New System.Drawing.Size(376, 377)
        Me.좌표변수박스_배경색_바탕.TabIndex = 60
        Me.좌표변수박스_배경색_바탕.TabStop = False
        '
        '포커스
        '
        Me.포커스.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.포커스.Location = New System.Drawing.Point(303, 408)
        Me.포커스.Name = "포커스"
        Me.포커스.Size = New System.Drawing.Size(68, 20)
        Me.포커스.TabIndex = 46
        Me.포커스.TabStop = False
        Me.포커스.Text = "Button1"
        Me.포커스.UseVisualStyleBackColor = True
        '
        'S_배열_좌표_값_텍스트
        '
        Me.S_배열_좌표_값_텍스트.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.S_배열_좌표_값_텍스트.BackColor = System.Drawing.Color.LightSlateGray
        Me.S_배열_좌표_값_텍스트.Enabled = False
        Me.S_배열_좌표_값_텍스트.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.S_배열_좌표_값_텍스트.ForeColor = System.Drawing.Color.White
        Me.S_배열_좌표_값_텍스트.Location = New System.Drawing.Point(178, 4)
        Me.S_배열_좌표_값_텍스트.Name = "S_배열_좌표_값_텍스트"
        Me.S_배열_좌표_값_텍스트.Size = New System.Drawing.Size(142, 17)
        Me.S_배열_좌표_값_텍스트.TabIndex = 86
        Me.S_배열_좌표_값_텍스트.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '스크립_좌표변수박스_폼
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(90, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(380, 400)
        Me.Controls.Add(Me.좌표변수박스_도움말_버튼)
        Me.Controls.Add(Me.좌표변수박스_창닫기_버튼)
        Me.Controls.Add(Me.S_배열_좌표_값_텍스트)
        Me.Controls.Add(Me.좌표서브_패널)
        Me.Controls.Add(Me.포커스)
        Me.Controls.Add(Me.리스트_패널)
        Me.Controls.Add(Me.S_배열_좌표_이름_라벨)
        Me.Controls.Add(Me.S_배열_좌표_중복체크_버튼)
        Me.Controls.Add(Me.좌표변수박스_타이틀바)
        Me.Controls.Add(Me.좌표변수박스_배경색_바탕)
        Me.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MinimumSize = New System.Drawing.Size(380, 300)
        Me.Name = "스크립_좌표변수박스_폼"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.Text = "좌표변수박스_폼"
        Me.리스트_패널.ResumeLayout(False)
        Me.리스트_패널.PerformLayout()
        Me.트리드래그_패널.ResumeLayout(False)
        Me.좌표서브_패널.ResumeLayout(False)
        Me.좌표서브_패널.PerformLayout()
        CType(Me.S_배열_좌표_스포이드3_버튼, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.S_배열_좌표_스포이드2_버튼, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.S_배열_좌표_스포이드1_버튼, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.S_배열_좌표_중복체크_버튼, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.좌표변수박스_도움말_버튼, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.좌표변수박스_타이틀바, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.좌표변수박스_배경색_바탕, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents 리스트_패널 As System.Windows.Forms.Panel
    Friend WithEvents S_배열_좌표_중복체크_버튼 As System.Windows.Forms.PictureBox
    Friend WithEvents S_배열_좌표_값_라벨 As System.Windows.Forms.TextBox
    Friend WithEvents 변수리스트_트리 As System.Windows.Forms.TreeView
    Friend WithEvents S_배열_좌표_이름_라벨 As System.Windows.Forms.TextBox
    Friend WithEvents 좌표서브_패널 As System.Windows.Forms.Panel
    Friend WithEvents 툴팁 As System.Windows.Forms.ToolTip
    Friend WithEvents S_배열_좌표_적용_버튼 As System.Windows.Forms.Button
    Friend WithEvents S_배열_좌표_추가_버튼 As System.Windows.Forms.Button
    Friend WithEvents S_배열_좌표_삽입_버튼 As System.Windows.Forms.Button
    Friend WithEvents S_배열_좌표_자식추가_버튼 As System.Windows.Forms.Button
    Friend WithEvents S_배열_좌표_삭제_버튼 As System.Windows.Forms.Button
    Friend WithEvents S_배열_좌표_아래_버튼 As System.Windows.Forms.Button
    Friend WithEvents S_배열_좌표_위로_버튼 As System.Windows.Forms.Button
    Friend WithEvents 좌표변수박스_창닫기_버튼 As System.Windows.Forms.Label
    Friend WithEvents 좌표변수박스_타이틀바 As System.Windows.Forms.PictureBox
    Friend WithEvents 좌표변수박스_배경색_바탕 As System.Windows.Forms.PictureBox
    Friend WithEvents S_배열_좌표_기준좌표_옵션 As Global.sysanex.기준좌표_컨트롤
    Friend WithEvents S_배열_좌표_Y2_라벨 As System.Windows.Forms.TextBox
    Friend WithEvents S_배열_좌표_Y1_라벨 As System.Windows.Forms.TextBox
    Friend WithEvents S_배열_좌표_X2_라벨 As System.Windows.Forms.TextBox
    Friend WithEvents S_배열_좌표_X1_라벨 As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents S_배열_좌표_스포이드1_버튼 As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents 포커스 As System.Windows.Forms.Button
    Friend WithEvents S_배열_좌표_스포이드2_버튼 As System.Windows.Forms.PictureBox
    Friend WithEvents S_배열_좌표_값_텍스트 As System.Windows.Forms.Label
    Friend WithEvents 좌표변수박스_도움말_버튼 As System.Windows.Forms.PictureBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents 트리드래그_패널 As System.Windows.Forms.Panel
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents S_배열_좌표_스포이드3_버튼 As System.Windows.Forms.PictureBox
    Friend WithEvents 그룹_검색_버튼 As System.Windows.Forms.Button
    Friend WithEvents 그룹_검색_라벨 As System.Windows.Forms.TextBox
End Class
