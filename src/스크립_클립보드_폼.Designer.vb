<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 스크립_클립보드_폼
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(스크립_클립보드_폼))
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.클립보드_창닫기_버튼 = New System.Windows.Forms.Label()
        Me.클립보드_타이틀바 = New System.Windows.Forms.PictureBox()
        Me.클립보드_배경색_바탕 = New System.Windows.Forms.PictureBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.클립보드_삭제_버튼 = New System.Windows.Forms.Label()
        Me.클립보드_스크립트하위_라벨 = New System.Windows.Forms.Label()
        Me.클립보드_스크립트타입_라벨 = New System.Windows.Forms.Label()
        Me.클립보드_리스트뷰 = New System.Windows.Forms.ListView()
        Me.클립보드_그리드 = New System.Windows.Forms.DataGridView()
        Me.이름 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.내용 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.클립보드_스크립트이름_라벨 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.툴팁 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Label2 = New System.Windows.Forms.Label()
        CType(Me.클립보드_타이틀바, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.클립보드_배경색_바탕, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.클립보드_그리드, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        '클립보드_창닫기_버튼
        '
        Me.클립보드_창닫기_버튼.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.클립보드_창닫기_버튼.BackColor = System.Drawing.Color.LightSlateGray
        Me.클립보드_창닫기_버튼.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.클립보드_창닫기_버튼.ForeColor = System.Drawing.Color.LightSlateGray
        Me.클립보드_창닫기_버튼.Image = CType(resources.GetObject("클립보드_창닫기_버튼.Image"), System.Drawing.Image)
        Me.클립보드_창닫기_버튼.Location = New System.Drawing.Point(314, 4)
        Me.클립보드_창닫기_버튼.Name = "클립보드_창닫기_버튼"
        Me.클립보드_창닫기_버튼.Size = New System.Drawing.Size(14, 14)
        Me.클립보드_창닫기_버튼.TabIndex = 50
        Me.클립보드_창닫기_버튼.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.툴팁.SetToolTip(Me.클립보드_창닫기_버튼, "클립보드창 닫기")
        '
        '클립보드_타이틀바
        '
        Me.클립보드_타이틀바.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.클립보드_타이틀바.BackColor = System.Drawing.Color.LightSlateGray
        Me.클립보드_타이틀바.Enabled = False
        Me.클립보드_타이틀바.Location = New System.Drawing.Point(2, 2)
        Me.클립보드_타이틀바.Name = "클립보드_타이틀바"
        Me.클립보드_타이틀바.Size = New System.Drawing.Size(332, 20)
        Me.클립보드_타이틀바.TabIndex = 48
        Me.클립보드_타이틀바.TabStop = False
        '
        '클립보드_배경색_바탕
        '
        Me.클립보드_배경색_바탕.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.클립보드_배경색_바탕.BackColor = System.Drawing.Color.White
        Me.클립보드_배경색_바탕.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.클립보드_배경색_바탕.Enabled = False
        Me.클립보드_배경색_바탕.Location = New System.Drawing.Point(2, 22)
        Me.클립보드_배경색_바탕.Name = "클립보드_배경색_바탕"
        Me.클립보드_배경색_바탕.Size = New System.Drawing.Size(332, 245)
        Me.클립보드_배경색_바탕.TabIndex = 49
        Me.클립보드_배경색_바탕.TabStop = False
        '
        'Panel1
        '
        Me.Panel1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel1.BackColor = System.Drawing.Color.LightSlateGray
        Me.Panel1.Controls.Add(Me.클립보드_삭제_버튼)
        Me.Panel1.Controls.Add(Me.클립보드_스크립트하위_라벨)
        Me.Panel1.Controls.Add(Me.클립보드_스크립트타입_라벨)
        Me.Panel1.Controls.Add(Me.클립보드_리스트뷰)
        Me.Panel1.Controls.Add(Me.클립보드_그리드)
        Me.Panel1.Controls.Add(Me.클립보드_스크립트이름_라벨)
        Me.Panel1.Controls.Add(Me.PictureBox1)
        Me.Panel1.Location = New System.Drawing.Point(11, 32)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(314, 226)
        Me.Panel1.TabIndex = 52
        '
        '클립보드_삭제_버튼
        '
        Me.클립보드_삭제_버튼.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.클립보드_삭제_버튼.BackColor = System.Drawing.Color.LightSlateGray
        Me.클립보드_삭제_버튼.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.클립보드_삭제_버튼.ForeColor = System.Drawing.Color.LightSlateGray
        Me.클립보드_삭제_버튼.Image = CType(resources.GetObject("클립보드_삭제_버튼.Image"), System.Drawing.Image)
        Me.클립보드_삭제_버튼.Location = New System.Drawing.Point(297, 5)
        Me.클립보드_삭제_버튼.Name = "클립보드_삭제_버튼"
        Me.클립보드_삭제_버튼.Size = New System.Drawing.Size(14, 14)
        Me.클립보드_삭제_버튼.TabIndex = 58
        Me.클립보드_삭제_버튼.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.툴팁.SetToolTip(Me.클립보드_삭제_버튼, "클립보드창 닫기")
        '
        '클립보드_스크립트하위_라벨
        '
        Me.클립보드_스크립트하위_라벨.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.클립보드_스크립트하위_라벨.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.클립보드_스크립트하위_라벨.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.클립보드_스크립트하위_라벨.ForeColor = System.Drawing.Color.White
        Me.클립보드_스크립트하위_라벨.Location = New System.Drawing.Point(136, 20)
        Me.클립보드_스크립트하위_라벨.Name = "클립보드_스크립트하위_라벨"
        Me.클립보드_스크립트하위_라벨.Size = New System.Drawing.Size(168, 14)
        Me.클립보드_스크립트하위_라벨.TabIndex = 57
        Me.클립보드_스크립트하위_라벨.Text = "하위 스크립트 갯수"
        Me.클립보드_스크립트하위_라벨.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.툴팁.SetToolTip(Me.클립보드_스크립트하위_라벨, "하위 스크립트 갯수")
        '
        '클립보드_스크립트타입_라벨
        '
        Me.클립보드_스크립트타입_라벨.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.클립보드_스크립트타입_라벨.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.클립보드_스크립트타입_라벨.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.클립보드_스크립트타입_라벨.ForeColor = System.Drawing.Color.White
        Me.클립보드_스크립트타입_라벨.Location = New System.Drawing.Point(136, 42)
        Me.클립보드_스크립트타입_라벨.Name = "클립보드_스크립트타입_라벨"
        Me.클립보드_스크립트타입_라벨.Size = New System.Drawing.Size(168, 14)
        Me.클립보드_스크립트타입_라벨.TabIndex = 56
        Me.클립보드_스크립트타입_라벨.Text = "스크립트타입"
        Me.클립보드_스크립트타입_라벨.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.툴팁.SetToolTip(Me.클립보드_스크립트타입_라벨, "스크립트 타입")
        '
        '클립보드_리스트뷰
        '
        Me.클립보드_리스트뷰.Alignment = System.Windows.Forms.ListViewAlignment.Default
        Me.클립보드_리스트뷰.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.클립보드_리스트뷰.AutoArrange = False
        Me.클립보드_리스트뷰.BackColor = System.Drawing.Color.LightSlateGray
        Me.클립보드_리스트뷰.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.클립보드_리스트뷰.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.클립보드_리스트뷰.Font = New System.Drawing.Font("돋움", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.클립보드_리스트뷰.ForeColor = System.Drawing.Color.White
        Me.클립보드_리스트뷰.FullRowSelect = True
        Me.클립보드_리스트뷰.GridLines = True
        Me.클립보드_리스트뷰.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.None
        Me.클립보드_리스트뷰.HideSelection = False
        Me.클립보드_리스트뷰.LabelWrap = False
        Me.클립보드_리스트뷰.Location = New System.Drawing.Point(15, 16)
        Me.클립보드_리스트뷰.MultiSelect = False
        Me.클립보드_리스트뷰.Name = "클립보드_리스트뷰"
        Me.클립보드_리스트뷰.Scrollable = False
        Me.클립보드_리스트뷰.ShowGroups = False
        Me.클립보드_리스트뷰.Size = New System.Drawing.Size(108, 197)
        Me.클립보드_리스트뷰.TabIndex = 54
        Me.클립보드_리스트뷰.TabStop = False
        Me.툴팁.SetToolTip(Me.클립보드_리스트뷰, "클립보드 리스트")
        Me.클립보드_리스트뷰.UseCompatibleStateImageBehavior = False
        Me.클립보드_리스트뷰.View = System.Windows.Forms.View.List
        '
        '클립보드_그리드
        '
        Me.클립보드_그리드.AllowUserToAddRows = False
        Me.클립보드_그리드.AllowUserToDeleteRows = False
        Me.클립보드_그리드.AllowUserToOrderColumns = True
        Me.클립보드_그리드.AllowUserToResizeColumns = False
        Me.클립보드_그리드.AllowUserToResizeRows = False
        Me.클립보드_그리드.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.클립보드_그리드.BackgroundColor = System.Drawing.Color.LightSlateGray
        Me.클립보드_그리드.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.클립보드_그리드.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.Disable
        Me.클립보드_그리드.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        Me.클립보드_그리드.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.클립보드_그리드.ColumnHeadersVisible = False
        Me.클립보드_그리드.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.이름, Me.내용})
        Me.클립보드_그리드.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.클립보드_그리드.EnableHeadersVisualStyles = False
        Me.클립보드_그리드.GridColor = System.Drawing.SystemColors.ControlDarkDark
        Me.클립보드_그리드.Location = New System.Drawing.Point(139, 65)
        Me.클립보드_그리드.MultiSelect = False
        Me.클립보드_그리드.Name = "클립보드_그리드"
        Me.클립보드_그리드.RowHeadersVisible = False
        Me.클립보드_그리드.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.클립보드_그리드.RowTemplate.Height = 23
        Me.클립보드_그리드.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.클립보드_그리드.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.클립보드_그리드.Size = New System.Drawing.Size(167, 153)
        Me.클립보드_그리드.TabIndex = 8
        Me.클립보드_그리드.TabStop = False
        Me.툴팁.SetToolTip(Me.클립보드_그리드, "스크립트 세부내용")
        '
        '이름
        '
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.LightSteelBlue
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.LightSteelBlue
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.Color.White
        Me.이름.DefaultCellStyle = DataGridViewCellStyle2
        Me.이름.FillWeight = 40.0!
        Me.이름.HeaderText = "구분"
        Me.이름.Name = "이름"
        Me.이름.Width = 40
        '
        '내용
        '
        Me.내용.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.LightSteelBlue
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.Color.LightSteelBlue
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.Color.White
        Me.내용.DefaultCellStyle = DataGridViewCellStyle3
        Me.내용.HeaderText = "내용"
        Me.내용.Name = "내용"
        '
        '클립보드_스크립트이름_라벨
        '
        Me.클립보드_스크립트이름_라벨.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.클립보드_스크립트이름_라벨.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.클립보드_스크립트이름_라벨.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.클립보드_스크립트이름_라벨.ForeColor = System.Drawing.Color.Yellow
        Me.클립보드_스크립트이름_라벨.Location = New System.Drawing.Point(134, 5)
        Me.클립보드_스크립트이름_라벨.Name = "클립보드_스크립트이름_라벨"
        Me.클립보드_스크립트이름_라벨.Size = New System.Drawing.Size(132, 14)
        Me.클립보드_스크립트이름_라벨.TabIndex = 0
        Me.클립보드_스크립트이름_라벨.Text = "스크립트명"
        Me.클립보드_스크립트이름_라벨.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.툴팁.SetToolTip(Me.클립보드_스크립트이름_라벨, "스크립트 이름")
        '
        'PictureBox1
        '
        Me.PictureBox1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox1.BackColor = System.Drawing.Color.LightSlateGray
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox1.Enabled = False
        Me.PictureBox1.Location = New System.Drawing.Point(7, 7)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(120, 211)
        Me.PictureBox1.TabIndex = 55
        Me.PictureBox1.TabStop = False
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.LightSlateGray
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label1.Enabled = False
        Me.Label1.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(81, 4)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(200, 14)
        Me.Label1.TabIndex = 53
        Me.Label1.Text = "선택된 항목이 붙여넣기 됩니다."
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.LightSlateGray
        Me.Label2.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(8, 4)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(63, 13)
        Me.Label2.TabIndex = 103
        Me.Label2.Text = "클립보드"
        '
        '스크립_클립보드_폼
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(90, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(336, 269)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.클립보드_창닫기_버튼)
        Me.Controls.Add(Me.클립보드_타이틀바)
        Me.Controls.Add(Me.클립보드_배경색_바탕)
        Me.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximumSize = New System.Drawing.Size(450, 500)
        Me.MinimumSize = New System.Drawing.Size(325, 200)
        Me.Name = "스크립_클립보드_폼"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.Text = "스크립_클립보드_폼"
        CType(Me.클립보드_타이틀바, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.클립보드_배경색_바탕, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        CType(Me.클립보드_그리드, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

End Sub
    Friend WithEvents 클립보드_창닫기_버튼 As System.Windows.Forms.Label
    Friend WithEvents 클립보드_타이틀바 As System.Windows.Forms.PictureBox
    Friend WithEvents 클립보드_배경색_바탕 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents 클립보드_그리드 As System.Windows.Forms.DataGridView
    Friend WithEvents 클립보드_스크립트이름_라벨 As System.Windows.Forms.Label
    Friend WithEvents 클립보드_리스트뷰 As System.Windows.Forms.ListView
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents 클립보드_스크립트타입_라벨 As System.Windows.Forms.Label
    Friend WithEvents 이름 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 내용 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents 툴팁 As System.Windows.Forms.ToolTip
    Friend WithEvents 클립보드_스크립트하위_라벨 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents 클립보드_삭제_버튼 As System.Windows.Forms.Label
End Class
