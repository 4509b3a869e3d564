<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 스크립_미니뷰_폼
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(스크립_미니뷰_폼))
        Me.미리보기_배경색_바탕 = New System.Windows.Forms.PictureBox()
        Me.미리보기_창 = New System.Windows.Forms.PictureBox()
        Me.미리보기용_백그라운드 = New System.ComponentModel.BackgroundWorker()
        Me.포커스 = New System.Windows.Forms.Button()
        Me.미니뷰_미리보기_배경패널 = New System.Windows.Forms.Panel()
        CType(Me.미리보기_배경색_바탕, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.미리보기_창, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.미니뷰_미리보기_배경패널.SuspendLayout()
        Me.SuspendLayout()
        '
        '미리보기_배경색_바탕
        '
        Me.미리보기_배경색_바탕.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.미리보기_배경색_바탕.BackColor = System.Drawing.Color.White
        Me.미리보기_배경색_바탕.Enabled = False
        Me.미리보기_배경색_바탕.Location = New System.Drawing.Point(3, 3)
        Me.미리보기_배경색_바탕.Name = "미리보기_배경색_바탕"
        Me.미리보기_배경색_바탕.Size = New System.Drawing.Size(326, 216)
        Me.미리보기_배경색_바탕.TabIndex = 41
        Me.미리보기_배경색_바탕.TabStop = False
        '
        '미리보기_창
        '
        Me.미리보기_창.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.미리보기_창.BackColor = System.Drawing.Color.Black
        Me.미리보기_창.BackgroundImage = CType(resources.GetObject("미리보기_창.BackgroundImage"), System.Drawing.Image)
        Me.미리보기_창.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.미리보기_창.Cursor = System.Windows.Forms.Cursors.Default
        Me.미리보기_창.Location = New System.Drawing.Point(0, 0)
        Me.미리보기_창.Margin = New System.Windows.Forms.Padding(0)
        Me.미리보기_창.Name = "미리보기_창"
        Me.미리보기_창.Size = New System.Drawing.Size(322, 212)
        Me.미리보기_창.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.미리보기_창.TabIndex = 42
        Me.미리보기_창.TabStop = False
        '
        '미리보기용_백그라운드
        '
        '
        '포커스
        '
        Me.포커스.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.포커스.Location = New System.Drawing.Point(347, 192)
        Me.포커스.Name = "포커스"
        Me.포커스.Size = New System.Drawing.Size(68, 24)
        Me.포커스.TabIndex = 43
        Me.포커스.Text = "Button1"
        Me.포커스.UseVisualStyleBackColor = True
        '
        '미니뷰_미리보기_배경패널
        '
        Me.미니뷰_미리보기_배경패널.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.미니뷰_미리보기_배경패널.BackColor = System.Drawing.Color.LightSlateGray
        Me.미니뷰_미리보기_배경패널.Controls.Add(Me.미리보기_창)
        Me.미니뷰_미리보기_배경패널.Location = New System.Drawing.Point(5, 5)
        Me.미니뷰_미리보기_배경패널.Name = "미니뷰_미리보기_배경패널"
        Me.미니뷰_미리보기_배경패널.Size = New System.Drawing.Size(322, 212)
        Me.미니뷰_미리보기_배경패널.TabIndex = 44
        '
        '스크립_미니뷰_폼
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.SlateGray
        Me.ClientSize = New System.Drawing.Size(332, 222)
        Me.Controls.Add(Me.미니뷰_미리보기_배경패널)
        Me.Controls.Add(Me.포커스)
        Me.Controls.Add(Me.미리보기_배경색_바탕)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MinimumSize = New System.Drawing.Size(100, 50)
        Me.Name = "스크립_미니뷰_폼"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.Text = "스크립_미니뷰폼"
        CType(Me.미리보기_배경색_바탕, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.미리보기_창, System.ComponentModel.ISupportInitialize).EndInit()
        Me.미니뷰_미리보기_배경패널.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents 미리보기_배경색_바탕 As System.Windows.Forms.PictureBox
    Friend WithEvents 미리보기_창 As System.Windows.Forms.PictureBox
    Friend WithEvents 미리보기용_백그라운드 As System.ComponentModel.BackgroundWorker
    Friend WithEvents 포커스 As System.Windows.Forms.Button
    Friend WithEvents 미니뷰_미리보기_배경패널 As System.Windows.Forms.Panel
End Class
