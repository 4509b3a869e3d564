Partial Class 스크립_메인_폼
    Inherits System.Windows.Forms.Form

    '참고: 다음 프로시저는 Windows Form 디자이너에 필요합니다.
    '수정하려면 Windows Form 디자이너를 사용하십시오.  
    '코드 편집기를 사용하여 수정하지 마십시오.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(스크립_메인_폼))
        Me.픽쳐박스 = New System.Windows.Forms.PictureBox()
        Me.스크롤바_수직_컨트롤 = New System.Windows.Forms.VScrollBar()
        Me.TreeView4 = New System.Windows.Forms.TreeView()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.키코드_리스트 = New System.Windows.Forms.ListBox()
        Me.좌표스크립_패널 = New System.Windows.Forms.Panel()
        Me.ICD_찾기_버튼 = New System.Windows.Forms.Button()
        Me.ICD_책갈피_버튼 = New System.Windows.Forms.Button()
        Me.ICD_오른쪽_버튼 = New System.Windows.Forms.Button()
        Me.ICD_왼쪽_버튼 = New System.Windows.Forms.Button()
        Me.ICD_아래로_버튼 = New System.Windows.Forms.Button()
        Me.ICD_위로_버튼 = New System.Windows.Forms.Button()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.ICD_행삽입_버튼 = New System.Windows.Forms.Button()
        Me.ICD_일괄삭제_버튼 = New System.Windows.Forms.Button()
        Me.ICD_삭제_버튼 = New System.Windows.Forms.Button()
        Me.ICD_행추가_버튼 = New System.Windows.Forms.Button()
        Me.ICD_열삽입_버튼 = New System.Windows.Forms.Button()
        Me.ICD_열추가_버튼 = New System.Windows.Forms.Button()
        Me.스크롤바_수평_컨트롤 = New System.Windows.Forms.HScrollBar()
        Me.포커스 = New System.Windows.Forms.Button()
        Me.파일열기_대화상자 = New System.Windows.Forms.OpenFileDialog()
        Me.파일저장_대화상자 = New System.Windows.Forms.SaveFileDialog()
        Me.툴팁 = New System.Windows.Forms.ToolTip(Me.components)
        CType(Me.픽쳐박스, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.좌표스크립_패널.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        '픽쳐박스
        '
        Me.픽쳐박스.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.픽쳐박스.BackColor = System.Drawing.Color.LightSteelBlue
        Me.픽쳐박스.InitialImage = CType(resources.GetObject("픽쳐박스.InitialImage"), System.Drawing.Image)
        Me.픽쳐박스.Location = New System.Drawing.Point(36, 3)
        Me.픽쳐박스.Name = "픽쳐박스"
        Me.픽쳐박스.Size = New System.Drawing.Size(738, 611)
        Me.픽쳐박스.TabIndex = 25
        Me.픽쳐박스.TabStop = False
        '
        '스크롤바_수직_컨트롤
        '
        Me.스크롤바_수직_컨트롤.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.스크롤바_수직_컨트롤.LargeChange = 400
        Me.스크롤바_수직_컨트롤.Location = New System.Drawing.Point(778, 3)
        Me.스크롤바_수직_컨트롤.Maximum = 1800
        Me.스크롤바_수직_컨트롤.Name = "스크롤바_수직_컨트롤"
        Me.스크롤바_수직_컨트롤.Size = New System.Drawing.Size(18, 613)
        Me.스크롤바_수직_컨트롤.TabIndex = 24
        '
        'TreeView4
        '
        Me.TreeView4.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.TreeView4.BackColor = System.Drawing.Color.Black
        Me.TreeView4.Font = New System.Drawing.Font("굴림", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.TreeView4.ForeColor = System.Drawing.Color.White
        Me.TreeView4.FullRowSelect = True
        Me.TreeView4.HideSelection = False
        Me.TreeView4.HotTracking = True
        Me.TreeView4.Indent = 50
        Me.TreeView4.ItemHeight = 24
        Me.TreeView4.LineColor = System.Drawing.Color.White
        Me.TreeView4.Location = New System.Drawing.Point(43, 669)
        Me.TreeView4.Name = "TreeView4"
        Me.TreeView4.Size = New System.Drawing.Size(237, 142)
        Me.TreeView4.TabIndex = 22
        Me.TreeView4.TabStop = False
        '
        'Panel1
        '
        Me.Panel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Panel1.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Panel1.Controls.Add(Me.Panel2)
        Me.Panel1.Controls.Add(Me.Button2)
        Me.Panel1.Controls.Add(Me.Button1)
        Me.Panel1.Controls.Add(Me.키코드_리스트)
        Me.Panel1.Controls.Add(Me.좌표스크립_패널)
        Me.Panel1.Controls.Add(Me.TreeView4)
        Me.Panel1.Controls.Add(Me.스크롤바_수평_컨트롤)
        Me.Panel1.Controls.Add(Me.픽쳐박스)
        Me.Panel1.Controls.Add(Me.스크롤바_수직_컨트롤)
        Me.Panel1.Location = New System.Drawing.Point(1, 1)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(798, 638)
        Me.Panel1.TabIndex = 29
        '
        'Panel2
        '
        Me.Panel2.Location = New System.Drawing.Point(48, 498)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(84, 64)
        Me.Panel2.TabIndex = 34
        Me.Panel2.Visible = False
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(130, 568)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(65, 33)
        Me.Button2.TabIndex = 33
        Me.Button2.Text = "Button2"
        Me.Button2.UseVisualStyleBackColor = True
        Me.Button2.Visible = False
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(48, 568)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(76, 31)
        Me.Button1.TabIndex = 32
        Me.Button1.Text = "Button1"
        Me.Button1.UseVisualStyleBackColor = True
        Me.Button1.Visible = False
        '
        '키코드_리스트
        '
        Me.키코드_리스트.FormattingEnabled = True
        Me.키코드_리스트.ItemHeight = 12
        Me.키코드_리스트.Items.AddRange(New Object() {"SOFT_LEFT", "SOFT_RIGHT", "HOME", "BACK", "CALL", "ENDCALL", "0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "STAR", "POUND", "DPAD_UP", "DPAD_DOWN", "DPAD_LEFT", "DPAD_RIGHT", "DPAD_CENTER", "VOLUME_UP", "VOLUME_DOWN", "POWER", "CAMERA", "CLEAR", "A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z", "COMMA", "PERIOD", "ALT_LEFT", "ALT_RIGHT", "SHIFT_LEFT", "SHIFT_RIGHT", "TAB", "SPACE", "SYM", "EXPLORER", "ENVELOPE", "ENTER", "DEL", "GRAVE", "MINUS", "EQUALS", "LEFT_BRACKET", "RIGHT_BRACKET", "BACKSLASH", "SEMICOLON", "APOSTROPHE", "SLASH", "AT", "NUM", "HEADSETHOOK", "FOCUS", "PLUS", "MENU", "NOTIFICATION", "SEARCH", "MEDIA_PLAY_PAUSE", "MEDIA_STOP", "MEDIA_NEXT", "MEDIA_PREVIOUS", "MEDIA_REWIND", "MEDIA_FAST_FORWARD", "MUTE", "PAGE_UP", "PAGE_DOWN", "PICTSYMBOLS", "MOVE_HOME", "MOVE_END"})
        Me.키코드_리스트.Location = New System.Drawing.Point(662, 11)
        Me.키코드_리스트.Name = "키코드_리스트"
        Me.키코드_리스트.Size = New System.Drawing.Size(112, 124)
        Me.키코드_리스트.TabIndex = 31
        Me.키코드_리스트.Visible = False
        '
        '좌표스크립_패널
        '
        Me.좌표스크립_패널.BackColor = System.Drawing.Color.LightSlateGray
        Me.좌표스크립_패널.Controls.Add(Me.ICD_찾기_버튼)
        Me.좌표스크립_패널.Controls.Add(Me.ICD_책갈피_버튼)
        Me.좌표스크립_패널.Controls.Add(Me.ICD_오른쪽_버튼)
        Me.좌표스크립_패널.Controls.Add(Me.ICD_왼쪽_버튼)
        Me.좌표스크립_패널.Controls.Add(Me.ICD_아래로_버튼)
        Me.좌표스크립_패널.Controls.Add(Me.ICD_위로_버튼)
        Me.좌표스크립_패널.Controls.Add(Me.PictureBox1)
        Me.좌표스크립_패널.Controls.Add(Me.ICD_행삽입_버튼)
        Me.좌표스크립_패널.Controls.Add(Me.ICD_일괄삭제_버튼)
        Me.좌표스크립_패널.Controls.Add(Me.ICD_삭제_버튼)
        Me.좌표스크립_패널.Controls.Add(Me.ICD_행추가_버튼)
        Me.좌표스크립_패널.Controls.Add(Me.ICD_열삽입_버튼)
        Me.좌표스크립_패널.Controls.Add(Me.ICD_열추가_버튼)
        Me.좌표스크립_패널.Dock = System.Windows.Forms.DockStyle.Left
        Me.좌표스크립_패널.Location = New System.Drawing.Point(0, 0)
        Me.좌표스크립_패널.Name = "좌표스크립_패널"
        Me.좌표스크립_패널.Size = New System.Drawing.Size(37, 638)
        Me.좌표스크립_패널.TabIndex = 30
        '
        'ICD_찾기_버튼
        '
        Me.ICD_찾기_버튼.BackColor = System.Drawing.Color.Transparent
        Me.ICD_찾기_버튼.FlatAppearance.BorderSize = 0
        Me.ICD_찾기_버튼.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ICD_찾기_버튼.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.ICD_찾기_버튼.Image = CType(resources.GetObject("ICD_찾기_버튼.Image"), System.Drawing.Image)
        Me.ICD_찾기_버튼.Location = New System.Drawing.Point(3, 449)
        Me.ICD_찾기_버튼.Name = "ICD_찾기_버튼"
        Me.ICD_찾기_버튼.Size = New System.Drawing.Size(30, 30)
        Me.ICD_찾기_버튼.TabIndex = 68
        Me.툴팁.SetToolTip(Me.ICD_찾기_버튼, "스크립트 검색(Ctrl+F)")
        Me.ICD_찾기_버튼.UseVisualStyleBackColor = False
        '
        'ICD_책갈피_버튼
        '
        Me.ICD_책갈피_버튼.BackColor = System.Drawing.Color.Transparent
        Me.ICD_책갈피_버튼.FlatAppearance.BorderSize = 0
        Me.ICD_책갈피_버튼.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ICD_책갈피_버튼.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.ICD_책갈피_버튼.Image = CType(resources.GetObject("ICD_책갈피_버튼.Image"), System.Drawing.Image)
        Me.ICD_책갈피_버튼.Location = New System.Drawing.Point(3, 413)
        Me.ICD_책갈피_버튼.Name = "ICD_책갈피_버튼"
        Me.ICD_책갈피_버튼.Size = New System.Drawing.Size(30, 30)
        Me.ICD_책갈피_버튼.TabIndex = 67
        Me.툴팁.SetToolTip(Me.ICD_책갈피_버튼, "선택한 스크립트에 책갈피를 지정/해제. Ctrl + *")
        Me.ICD_책갈피_버튼.UseVisualStyleBackColor = False
        '
        'ICD_오른쪽_버튼
        '
        Me.ICD_오른쪽_버튼.BackColor = System.Drawing.Color.Transparent
        Me.ICD_오른쪽_버튼.FlatAppearance.BorderSize = 0
        Me.ICD_오른쪽_버튼.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ICD_오른쪽_버튼.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.ICD_오른쪽_버튼.Image = CType(resources.GetObject("ICD_오른쪽_버튼.Image"), System.Drawing.Image)
        Me.ICD_오른쪽_버튼.Location = New System.Drawing.Point(3, 366)
        Me.ICD_오른쪽_버튼.Name = "ICD_오른쪽_버튼"
        Me.ICD_오른쪽_버튼.Size = New System.Drawing.Size(30, 30)
        Me.ICD_오른쪽_버튼.TabIndex = 66
        Me.툴팁.SetToolTip(Me.ICD_오른쪽_버튼, "선택한 스크립트를 오른쪽으로 이동 Ctrl + Right")
        Me.ICD_오른쪽_버튼.UseVisualStyleBackColor = False
        '
        'ICD_왼쪽_버튼
        '
        Me.ICD_왼쪽_버튼.BackColor = System.Drawing.Color.Transparent
        Me.ICD_왼쪽_버튼.FlatAppearance.BorderSize = 0
        Me.ICD_왼쪽_버튼.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ICD_왼쪽_버튼.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.ICD_왼쪽_버튼.Image = CType(resources.GetObject("ICD_왼쪽_버튼.Image"), System.Drawing.Image)
        Me.ICD_왼쪽_버튼.Location = New System.Drawing.Point(3, 331)
        Me.ICD_왼쪽_버튼.Name = "ICD_왼쪽_버튼"
        Me.ICD_왼쪽_버튼.Size = New System.Drawing.Size(30, 30)
        Me.ICD_왼쪽_버튼.TabIndex = 65
        Me.툴팁.SetToolTip(Me.ICD_왼쪽_버튼, "선택한 스크립트를 왼쪽으로 이동 Ctrl + Left")
        Me.ICD_왼쪽_버튼.UseVisualStyleBackColor = False
        '
        'ICD_아래로_버튼
        '
        Me.ICD_아래로_버튼.BackColor = System.Drawing.Color.Transparent
        Me.ICD_아래로_버튼.FlatAppearance.BorderSize = 0
        Me.ICD_아래로_버튼.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ICD_아래로_버튼.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.ICD_아래로_버튼.Image = CType(resources.GetObject("ICD_아래로_버튼.Image"), System.Drawing.Image)
        Me.ICD_아래로_버튼.Location = New System.Drawing.Point(3, 295)
        Me.ICD_아래로_버튼.Name = "ICD_아래로_버튼"
        Me.ICD_아래로_버튼.Size = New System.Drawing.Size(30, 30)
        Me.ICD_아래로_버튼.TabIndex = 64
        Me.툴팁.SetToolTip(Me.ICD_아래로_버튼, "선택한 스크립트를 아래로 이동 Ctrl + Down")
        Me.ICD_아래로_버튼.UseVisualStyleBackColor = False
        '
        'ICD_위로_버튼
        '
        Me.ICD_위로_버튼.BackColor = System.Drawing.Color.Transparent
        Me.ICD_위로_버튼.FlatAppearance.BorderSize = 0
        Me.ICD_위로_버튼.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ICD_위로_버튼.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.ICD_위로_버튼.Image = CType(resources.GetObject("ICD_위로_버튼.Image"), System.Drawing.Image)
        Me.ICD_위로_버튼.Location = New System.Drawing.Point(3, 260)
        Me.ICD_위로_버튼.Name = "ICD_위로_버튼"
        Me.ICD_위로_버튼.Size = New System.Drawing.Size(30, 30)
        Me.ICD_위로_버튼.TabIndex = 63
        Me.툴팁.SetToolTip(Me.ICD_위로_버튼, "선택한 스크립트를 위로 이동 Ctrl + UP")
        Me.ICD_위로_버튼.UseVisualStyleBackColor = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PictureBox1.Dock = System.Windows.Forms.DockStyle.Right
        Me.PictureBox1.Location = New System.Drawing.Point(36, 0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(1, 638)
        Me.PictureBox1.TabIndex = 62
        Me.PictureBox1.TabStop = False
        '
        'ICD_행삽입_버튼
        '
        Me.ICD_행삽입_버튼.BackColor = System.Drawing.Color.Transparent
        Me.ICD_행삽입_버튼.FlatAppearance.BorderSize = 0
        Me.ICD_행삽입_버튼.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ICD_행삽입_버튼.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.ICD_행삽입_버튼.Image = CType(resources.GetObject("ICD_행삽입_버튼.Image"), System.Drawing.Image)
        Me.ICD_행삽입_버튼.ImageAlign = System.Drawing.ContentAlignment.BottomRight
        Me.ICD_행삽입_버튼.Location = New System.Drawing.Point(3, 124)
        Me.ICD_행삽입_버튼.Name = "ICD_행삽입_버튼"
        Me.ICD_행삽입_버튼.Size = New System.Drawing.Size(30, 30)
        Me.ICD_행삽입_버튼.TabIndex = 61
        Me.툴팁.SetToolTip(Me.ICD_행삽입_버튼, "선택스크립트에 새 분기스크립트를 삽입합니다.(행삽입)")
        Me.ICD_행삽입_버튼.UseVisualStyleBackColor = False
        '
        'ICD_일괄삭제_버튼
        '
        Me.ICD_일괄삭제_버튼.BackColor = System.Drawing.Color.Transparent
        Me.ICD_일괄삭제_버튼.FlatAppearance.BorderSize = 0
        Me.ICD_일괄삭제_버튼.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ICD_일괄삭제_버튼.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.ICD_일괄삭제_버튼.Image = CType(resources.GetObject("ICD_일괄삭제_버튼.Image"), System.Drawing.Image)
        Me.ICD_일괄삭제_버튼.ImageAlign = System.Drawing.ContentAlignment.BottomRight
        Me.ICD_일괄삭제_버튼.Location = New System.Drawing.Point(3, 210)
        Me.ICD_일괄삭제_버튼.Name = "ICD_일괄삭제_버튼"
        Me.ICD_일괄삭제_버튼.Size = New System.Drawing.Size(30, 30)
        Me.ICD_일괄삭제_버튼.TabIndex = 60
        Me.툴팁.SetToolTip(Me.ICD_일괄삭제_버튼, "선택한 스크립트와 하위 모든 스크립트를 삭제합니다. Ctrl+Shift+Delete")
        Me.ICD_일괄삭제_버튼.UseVisualStyleBackColor = False
        '
        'ICD_삭제_버튼
        '
        Me.ICD_삭제_버튼.BackColor = System.Drawing.Color.Transparent
        Me.ICD_삭제_버튼.FlatAppearance.BorderSize = 0
        Me.ICD_삭제_버튼.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ICD_삭제_버튼.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.ICD_삭제_버튼.Image = CType(resources.GetObject("ICD_삭제_버튼.Image"), System.Drawing.Image)
        Me.ICD_삭제_버튼.ImageAlign = System.Drawing.ContentAlignment.BottomRight
        Me.ICD_삭제_버튼.Location = New System.Drawing.Point(3, 174)
        Me.ICD_삭제_버튼.Name = "ICD_삭제_버튼"
        Me.ICD_삭제_버튼.Size = New System.Drawing.Size(30, 30)
        Me.ICD_삭제_버튼.TabIndex = 59
        Me.툴팁.SetToolTip(Me.ICD_삭제_버튼, "선택한 스크립트를 삭제합니다. Ctrl+Delete")
        Me.ICD_삭제_버튼.UseVisualStyleBackColor = False
        '
        'ICD_행추가_버튼
        '
        Me.ICD_행추가_버튼.BackColor = System.Drawing.Color.Transparent
        Me.ICD_행추가_버튼.FlatAppearance.BorderSize = 0
        Me.ICD_행추가_버튼.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ICD_행추가_버튼.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.ICD_행추가_버튼.Image = CType(resources.GetObject("ICD_행추가_버튼.Image"), System.Drawing.Image)
        Me.ICD_행추가_버튼.ImageAlign = System.Drawing.ContentAlignment.BottomRight
        Me.ICD_행추가_버튼.Location = New System.Drawing.Point(3, 90)
        Me.ICD_행추가_버튼.Name = "ICD_행추가_버튼"
        Me.ICD_행추가_버튼.Size = New System.Drawing.Size(30, 30)
        Me.ICD_행추가_버튼.TabIndex = 58
        Me.툴팁.SetToolTip(Me.ICD_행추가_버튼, "새 분기스크립트를 맨끝에 추가합니다.(행추가) Shift+Insert")
        Me.ICD_행추가_버튼.UseVisualStyleBackColor = False
        '
        'ICD_열삽입_버튼
        '
        Me.ICD_열삽입_버튼.BackColor = System.Drawing.Color.Transparent
        Me.ICD_열삽입_버튼.FlatAppearance.BorderSize = 0
        Me.ICD_열삽입_버튼.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ICD_열삽입_버튼.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.ICD_열삽입_버튼.Image = CType(resources.GetObject("ICD_열삽입_버튼.Image"), System.Drawing.Image)
        Me.ICD_열삽입_버튼.ImageAlign = System.Drawing.ContentAlignment.BottomRight
        Me.ICD_열삽입_버튼.Location = New System.Drawing.Point(3, 39)
        Me.ICD_열삽입_버튼.Name = "ICD_열삽입_버튼"
        Me.ICD_열삽입_버튼.Size = New System.Drawing.Size(30, 30)
        Me.ICD_열삽입_버튼.TabIndex = 57
        Me.툴팁.SetToolTip(Me.ICD_열삽입_버튼, "선택스크립트에 새 스크립트를 삽입합니다.(열삽입)")
        Me.ICD_열삽입_버튼.UseVisualStyleBackColor = False
        '
        'ICD_열추가_버튼
        '
        Me.ICD_열추가_버튼.BackColor = System.Drawing.Color.Transparent
        Me.ICD_열추가_버튼.FlatAppearance.BorderSize = 0
        Me.ICD_열추가_버튼.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ICD_열추가_버튼.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.ICD_열추가_버튼.Image = CType(resources.GetObject("ICD_열추가_버튼.Image"), System.Drawing.Image)
        Me.ICD_열추가_버튼.ImageAlign = System.Drawing.ContentAlignment.BottomRight
        Me.ICD_열추가_버튼.Location = New System.Drawing.Point(3, 3)
        Me.ICD_열추가_버튼.Name = "ICD_열추가_버튼"
        Me.ICD_열추가_버튼.Size = New System.Drawing.Size(30, 30)
        Me.ICD_열추가_버튼.TabIndex = 56
        Me.툴팁.SetToolTip(Me.ICD_열추가_버튼, "새 스크립트를 맨끝에 추가합니다.(열추가) Ctrl+Insert")
        Me.ICD_열추가_버튼.UseVisualStyleBackColor = False
        '
        '스크롤바_수평_컨트롤
        '
        Me.스크롤바_수평_컨트롤.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.스크롤바_수평_컨트롤.LargeChange = 200
        Me.스크롤바_수평_컨트롤.Location = New System.Drawing.Point(36, 618)
        Me.스크롤바_수평_컨트롤.Maximum = 600
        Me.스크롤바_수평_컨트롤.Name = "스크롤바_수평_컨트롤"
        Me.스크롤바_수평_컨트롤.Size = New System.Drawing.Size(738, 18)
        Me.스크롤바_수평_컨트롤.TabIndex = 26
        '
        '포커스
        '
        Me.포커스.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.포커스.Location = New System.Drawing.Point(693, 648)
        Me.포커스.Name = "포커스"
        Me.포커스.Size = New System.Drawing.Size(95, 47)
        Me.포커스.TabIndex = 30
        Me.포커스.Text = "포커스"
        Me.포커스.UseVisualStyleBackColor = True
        '
        '파일저장_대화상자
        '
        Me.파일저장_대화상자.Filter = "스크립트파일|*.ST1"
        '
        '스크립_메인_폼
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(800, 640)
        Me.Controls.Add(Me.포커스)
        Me.Controls.Add(Me.Panel1)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "스크립_메인_폼"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.Text = "스크립메인_폼"
        CType(Me.픽쳐박스, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.좌표스크립_패널.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents 픽쳐박스 As System.Windows.Forms.PictureBox
    Friend WithEvents 스크롤바_수직_컨트롤 As System.Windows.Forms.VScrollBar
    Friend WithEvents TreeView4 As System.Windows.Forms.TreeView
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents 포커스 As System.Windows.Forms.Button

End Class
