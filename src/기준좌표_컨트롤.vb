''' <summary>
''' Marks one of nine reference boxes as chosen, by click or through 선택기준, whitening it after
''' clearing all of them to transparent.
''' </summary>
Public Class 기준좌표_컨트롤

    Private V_선택기준 As Integer = 1
    Public Property 선택기준() As Integer
        Get
            Return V_선택기준
        End Get
        Set(ByVal value As Integer)
            V_선택기준 = value
            Try
                Dim 컨 As New PictureBox
                ' Trim drops the leading space Str gives positive numbers, so 5 yields "기준좌표_박스5".
                Dim 이름 = "기준좌표_박스" & Trim(Str(V_선택기준))
                컨 = Me.Controls.Find(이름, True)(0)
                Call 셋_디포트()
                Call 셋_체크(컨)
            Catch ex As Exception
            End Try
        End Set
    End Property

    Private Sub 기준좌표1_박스_Click(sender As Object, e As EventArgs) Handles 기준좌표_박스6.Click, 기준좌표_박스5.Click, 기준좌표_박스4.Click, 기준좌표_박스3.Click, 기준좌표_박스2.Click, 기준좌표_박스1.Click, 기준좌표_박스8.Click, 기준좌표_박스7.Click, 기준좌표_박스9.Click
        Call 셋_디포트()
        Call 셋_체크(sender)
    End Sub

    Private Sub 셋_체크(ByVal 컨트롤 As PictureBox)
        컨트롤.BackColor = Color.White
        ' Reads only the name's last character, so box 9 gives 9.
        V_선택기준 = Val(Microsoft.VisualBasic.Right(컨트롤.Name, 1))
    End Sub

    Private Sub 셋_디포트()
        기준좌표_박스1.BackColor = Color.Transparent
        기준좌표_박스2.BackColor = Color.Transparent
        기준좌표_박스3.BackColor = Color.Transparent
        기준좌표_박스4.BackColor = Color.Transparent
        기준좌표_박스5.BackColor = Color.Transparent
        기준좌표_박스6.BackColor = Color.Transparent
        기준좌표_박스7.BackColor = Color.Transparent
        기준좌표_박스8.BackColor = Color.Transparent
        기준좌표_박스9.BackColor = Color.Transparent
    End Sub
End Class
