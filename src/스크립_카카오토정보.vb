''' <summary>
''' The About window that 파일 › sysanex… shows: the program's name and version.
''' </summary>
Public Class 스크립_카카오토정보

    Private Sub 스크립_카카오토정보_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        정보_라벨.Text = 버전
    End Sub

    Private Sub 확인_버튼_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 확인_버튼.Click
        Me.Close()
    End Sub
End Class
