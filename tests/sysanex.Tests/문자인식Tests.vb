''' <summary>
''' The OCR test (문자검사, 이미지문자인식_루틴 → Aforge_OCR) on a line that the test draws.
''' </summary>
Public Class 문자인식Tests
    Public Sub New()
        UI.메인()
    End Sub

    Private Shared Function 글줄(ByVal 글 As String) As Bitmap
        Dim 그림 As New Bitmap(160, 30)
        Using 펜 = Graphics.FromImage(그림), 글꼴 As New Font(FontFamily.GenericSansSerif, 14, FontStyle.Bold, GraphicsUnit.Pixel)
            펜.Clear(Color.FromArgb(223, 231, 239))
            펜.DrawString(글, 글꼴, Brushes.Black, 4, 5)
        End Using
        Return 그림
    End Function

    <Fact>
    Public Sub 문자검사는_그려진_글과_숫자를_읽고_빈_곳에서는_아무것도_읽지_않는다()
        UI.실행(Sub()
                  Assert.Equal("SCORE1234", 이미지문자인식_루틴(New L_TREENode, 글줄("SCORE 1234"), "90", False))
                  ' "~" is what the OCR test shows as 인식된 문자 없음.
                  Assert.Equal("~", 이미지문자인식_루틴(New L_TREENode, 글줄(""), "90", False))
              End Sub)
    End Sub

    <Fact>
    Public Sub 숫자검사는_숫자와_점만_읽는다()
        UI.실행(Sub()
                  ' The word is dropped, and the comma comes back as a dot, which the caller removes.
                  Dim 숫자 = 이미지문자인식_루틴(New L_TREENode, 글줄("Gold 2,480"), "90", True)
                  Assert.Equal("2480", 숫자.Replace(".", ""))
              End Sub)
    End Sub
End Class
