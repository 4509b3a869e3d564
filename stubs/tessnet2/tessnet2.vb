' Stand-in for tessnet2 (OCR; not served by any registry here): only the members that
' 스크립_클래스_모듈.Aforge_OCR (__________.5.vb) calls. Declared for the build; the work is filled in later.
Namespace tessnet2
    Public Class Word
        Public Property Text As String
    End Class

    Public Class Tesseract
        Public Sub SetVariable(ByVal name As String, ByVal value As String)
        End Sub
        Public Function Init(ByVal dataPath As String, ByVal language As String, ByVal numericMode As Boolean) As Integer
            Return 0
        End Function
        Public Function DoOCR(ByVal image As Bitmap, ByVal rect As Rectangle) As List(Of Word)
            Throw New NotImplementedException()
        End Function
    End Class
End Namespace
