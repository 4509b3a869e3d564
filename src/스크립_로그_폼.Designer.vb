<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 스크립_로그_폼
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(스크립_로그_폼))
        Me.로그_창닫기_버튼 = New System.Windows.Forms.Label()
        Me.로그_타이틀바 = New System.Windows.Forms.PictureBox()
        Me.로그_배경색_바탕 = New System.Windows.Forms.PictureBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.로그_텍스트박스2 = New System.Windows.Forms.TextBox()
        Me.저장타이머 = New System.Windows.Forms.Timer(Me.components)
        Me.로그_삭제_버튼 = New System.Windows.Forms.PictureBox()
        CType(Me.로그_타이틀바, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.로그_배경색_바탕, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.로그_삭제_버튼, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        '로그_창닫기_버튼
        '
        Me.로그_창닫기_버튼.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.로그_창닫기_버튼.BackColor = System.Drawing.Color.LightSlateGray
        Me.로그_창닫기_버튼.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.로그_창닫기_버튼.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.로그_창닫기_버튼.ForeColor = System.Drawing.Color.LightSlateGray
        Me.로그_창닫기_버튼.Image = CType(resources.GetObject("로그_창닫기_버튼.Image"), System.Drawing.Image)
        Me.로그_창닫기_버튼.Location = New System.Drawing.Point(376, 3)
        Me.로그_창닫기_버튼.Name = "로그_창닫기_버튼"
        Me.로그_창닫기_버튼.Size = New System.Drawing.Size(16, 16)
        Me.로그_창닫기_버튼.TabIndex = 101
        Me.로그_창닫기_버튼.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '로그_타이틀바
        '
        Me.로그_타이틀바.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.로그_타이틀바.BackColor = System.Drawing.Color.LightSlateGray
        Me.로그_타이틀바.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.로그_타이틀바.Enabled = False
        Me.로그_타이틀바.Location = New System.Drawing.Point(2, 2)
        Me.로그_타이틀바.Name = "로그_타이틀바"
        Me.로그_타이틀바.Size = New System.Drawing.Size(394, 18)
        Me.로그_타이틀바.TabIndex = 100
        Me.로그_타이틀바.TabStop = False
        '
        '로그_배경색_바탕
        '
        Me.로그_배경색_바탕.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.로그_배경색_바탕.BackColor = System.Drawing.Color.White
        Me.로그_배경색_바탕.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.로그_배경색_바탕.Enabled = False
        Me.로그_배경색_바탕.Location = New System.Drawing.Point(2, 2)
        Me.로그_배경색_바탕.Name = "로그_배경색_바탕"
        Me.로그_배경색_바탕.Size = New System.Drawing.Size(394, 259)
        Me.로그_배경색_바탕.TabIndex = 102
        Me.로그_배경색_바탕.TabStop = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.LightSlateGray
        Me.Label1.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(5, 4)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(35, 13)
        Me.Label1.TabIndex = 103
        Me.Label1.Text = "로그"
        '
        '로그_텍스트박스2
        '
        Me.로그_텍스트박스2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.로그_텍스트박스2.BackColor = System.Drawing.Color.LightSteelBlue
        Me.로그_텍스트박스2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.로그_텍스트박스2.HideSelection = False
        Me.로그_텍스트박스2.Location = New System.Drawing.Point(10, 29)
        Me.로그_텍스트박스2.MaxLength = 300
        Me.로그_텍스트박스2.Multiline = True
        Me.로그_텍스트박스2.Name = "로그_텍스트박스2"
        Me.로그_텍스트박스2.ReadOnly = True
        Me.로그_텍스트박스2.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.로그_텍스트박스2.ShortcutsEnabled = False
        Me.로그_텍스트박스2.Size = New System.Drawing.Size(377, 224)
        Me.로그_텍스트박스2.TabIndex = 105
        Me.로그_텍스트박스2.TabStop = False
        '
        '저장타이머
        '
        Me.저장타이머.Interval = 5000
        '
        '로그_삭제_버튼
        '
        Me.로그_삭제_버튼.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.로그_삭제_버튼.BackColor = System.Drawing.Color.LightSlateGray
        Me.로그_삭제_버튼.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.로그_삭제_버튼.Image = CType(resources.GetObject("로그_삭제_버튼.Image"), System.Drawing.Image)
        Me.로그_삭제_버튼.Location = New System.Drawing.Point(357, 3)
        Me.로그_삭제_버튼.Name = "로그_삭제_버튼"
        Me.로그_삭제_버튼.Size = New System.Drawing.Size(16, 16)
        Me.로그_삭제_버튼.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.로그_삭제_버튼.TabIndex = 106
        Me.로그_삭제_버튼.TabStop = False
        Me.로그_삭제_버튼.Tag = ""
        '
        '스크립_로그_폼
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(90, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(397, 262)
        Me.Controls.Add(Me.로그_삭제_버튼)
        Me.Controls.Add(Me.로그_텍스트박스2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.로그_창닫기_버튼)
        Me.Controls.Add(Me.로그_타이틀바)
        Me.Controls.Add(Me.로그_배경색_바탕)
        Me.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximumSize = New System.Drawing.Size(500, 800)
        Me.MinimumSize = New System.Drawing.Size(200, 200)
        Me.Name = "스크립_로그_폼"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.Text = "스크립_로그_폼"
        CType(Me.로그_타이틀바, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.로그_배경색_바탕, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.로그_삭제_버튼, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents 로그_창닫기_버튼 As System.Windows.Forms.Label
    Friend WithEvents 로그_타이틀바 As System.Windows.Forms.PictureBox
    Friend WithEvents 로그_배경색_바탕 As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents 로그_텍스트박스2 As System.Windows.Forms.TextBox
    Friend WithEvents 저장타이머 As System.Windows.Forms.Timer
    Friend WithEvents 로그_삭제_버튼 As System.Windows.Forms.PictureBox
End Class
