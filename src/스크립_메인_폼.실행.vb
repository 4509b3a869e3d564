Partial Public Class 스크립_메인_폼

    Public Sub 스크립_테스트_버튼_루틴()
    End Sub

    Public Sub 스크립_테스트1회_버튼_루틴()
    End Sub

    Public Sub 스크립_테스트_스톱_버튼_루틴()
    End Sub

End Class
