<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 스크립_카카오토정보
    Inherits System.Windows.Forms.Form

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

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.정보_라벨 = New System.Windows.Forms.Label()
        Me.확인_버튼 = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        '정보_라벨
        '
        Me.정보_라벨.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.정보_라벨.Location = New System.Drawing.Point(12, 12)
        Me.정보_라벨.Name = "정보_라벨"
        Me.정보_라벨.Size = New System.Drawing.Size(256, 40)
        Me.정보_라벨.TabIndex = 0
        Me.정보_라벨.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '확인_버튼
        '
        Me.확인_버튼.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.확인_버튼.Location = New System.Drawing.Point(100, 60)
        Me.확인_버튼.Name = "확인_버튼"
        Me.확인_버튼.Size = New System.Drawing.Size(80, 24)
        Me.확인_버튼.TabIndex = 1
        Me.확인_버튼.Text = "확인"
        '
        '스크립_카카오토정보
        '
        Me.AcceptButton = Me.확인_버튼
        Me.ClientSize = New System.Drawing.Size(280, 96)
        Me.Controls.Add(Me.정보_라벨)
        Me.Controls.Add(Me.확인_버튼)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "스크립_카카오토정보"
        Me.ShowInTaskbar = False
        Me.Text = "sysanex"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents 정보_라벨 As System.Windows.Forms.Label
    Friend WithEvents 확인_버튼 As System.Windows.Forms.Button
End Class
