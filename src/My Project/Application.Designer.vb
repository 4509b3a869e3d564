Namespace My
    Partial Friend Class MyApplication
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.sysanex.My.Forms.기본메인_폼
        End Sub
    End Class
End Namespace
