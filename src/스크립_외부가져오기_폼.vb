Public Class 스크립_외부가져오기_폼

    ''' <summary>
    ''' Hiding instead of closing keeps this instance and its panels for the next Show.
    ''' </summary>
    Private Sub 스크립_외부가져오기_폼_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        '창을 닫으면 파괴되는 것을 방지하기 위해
        e.Cancel = True

        Me.Hide()

    End Sub

    ''' <summary>
    ''' Overrides the designer layout: the script panel moves from x 641 to fill the whole
    ''' background width.
    ''' </summary>
    Private Sub 스크립_외부가져오기_폼_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        이미지_패널.Width = 배경_패널.Width
        변수_패널.Width = 배경_패널.Width

        스크립_패널.Left = 0
        스크립_패널.Width = 배경_패널.Width

        C_스크립_외부_폼.픽쳐박스.BackColor = Color.FromArgb(179, 194, 221)
        C_스크립_외부_폼.Panel1.BackColor = Color.FromArgb(179, 194, 221)

    End Sub

    Private Sub 탭_SelectedIndexChanged(sender As Object, e As EventArgs) Handles 탭.SelectedIndexChanged

        If 탭.SelectedIndex = 0 Then

            이미지_패널.Visible = False
            변수_패널.Visible = False
            스크립_패널.Visible = True

        Else

            이미지_패널.Visible = True
            변수_패널.Visible = True
            스크립_패널.Visible = False

        End If

    End Sub

    Private Sub 탭_TabIndexChanged(sender As Object, e As EventArgs) Handles 탭.TabIndexChanged

    End Sub

    Private Sub 스크립_패널바탕_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub 스크립트폭_조절바_Scroll(sender As Object, e As EventArgs)

    End Sub

    Private Sub 스크립트폭_조절바_Scroll_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 스크립트폭_조절바.Scroll

        ' Value stays within 40 to 120, starting at 90.
        C_스크립_외부_폼.셋_노드크기(스크립트폭_조절바.Value)
        C_스크립_외부_폼.Focus()

    End Sub

    ''' <summary>
    ''' Checked already holds the toggled state when MouseClick runs.
    ''' </summary>
    Private Sub 스크립트폭_조절타입_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles 스크립트폭_조절타입.MouseClick

        C_스크립_외부_폼.셋_노드타입(스크립트폭_조절타입.Checked)
        C_스크립_외부_폼.Focus()

    End Sub

    ''' <summary>
    ''' The space key toggles Checked before KeyUp is raised, and MouseClick is not raised then.
    ''' </summary>
    Private Sub 스크립트폭_조절타입_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles 스크립트폭_조절타입.KeyUp

        If e.KeyCode = Keys.Space Then
            C_스크립_외부_폼.셋_노드타입(스크립트폭_조절타입.Checked)
            C_스크립_외부_폼.Focus()
        End If

    End Sub

End Class
