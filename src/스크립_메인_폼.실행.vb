Partial Public Class 스크립_메인_폼

    ''' <summary>
    ''' 테스트 › 시작: runs the script from 시작서브 until it ends or 멈춤 stops it.
    ''' </summary>
    Public Sub 스크립_테스트_버튼_루틴()
        C_스크립_실행_폼.셋_시작()
    End Sub

    ''' <summary>
    ''' 테스트 › 한단계: runs the selected step only and selects the step that follows it.
    ''' </summary>
    Public Sub 스크립_테스트1회_버튼_루틴()
        C_스크립_실행_폼.셋_한단계(V_선택노드)
    End Sub

    ''' <summary>
    ''' 테스트 › 멈춤: stops the run at once, also inside a wait.
    ''' </summary>
    Public Sub 스크립_테스트_스톱_버튼_루틴()
        C_스크립_실행_폼.셋_정지()
    End Sub

End Class
