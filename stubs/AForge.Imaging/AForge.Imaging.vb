' Stand-in for AForge.Imaging (not served by any registry here): only the members that
' 스크립_클래스_모듈 (__________.5.vb) calls. Declared for the build; the work is filled in later.
Namespace AForge.Imaging
    Public Class TemplateMatch
        Public ReadOnly Property Rectangle As Rectangle
        Public ReadOnly Property Similarity As Single
    End Class

    Public Class ExhaustiveTemplateMatching
        Public Sub New(ByVal similarityThreshold As Single)
        End Sub
        Public Function ProcessImage(ByVal image As Bitmap, ByVal template As Bitmap) As TemplateMatch()
            Throw New NotImplementedException()
        End Function
        Public Function ProcessImage(ByVal image As Bitmap, ByVal template As Bitmap, ByVal searchZone As Rectangle) As TemplateMatch()
            Throw New NotImplementedException()
        End Function
    End Class

    Public Structure RGB
        Public Sub New(ByVal red As Byte, ByVal green As Byte, ByVal blue As Byte)
        End Sub
    End Structure

    Public Class Drawing
        Public Shared Sub Rectangle(ByVal imageData As BitmapData, ByVal rectangle As Rectangle, ByVal color As Color)
            Throw New NotImplementedException()
        End Sub
    End Class
End Namespace

Namespace AForge.Imaging.Filters
    Public Class Grayscale
        Public Sub New(ByVal cr As Double, ByVal cg As Double, ByVal cb As Double)
        End Sub
        Public Function Apply(ByVal image As Bitmap) As Bitmap
            Throw New NotImplementedException()
        End Function
    End Class

    Public Class Add
        Public Sub New(ByVal overlayImage As Bitmap)
        End Sub
        Public Function Apply(ByVal image As Bitmap) As Bitmap
            Throw New NotImplementedException()
        End Function
    End Class

    Public Class EuclideanColorFiltering
        Public Property CenterColor As AForge.Imaging.RGB
        Public Property Radius As Short
        Public Sub ApplyInPlace(ByVal image As Bitmap)
            Throw New NotImplementedException()
        End Sub
    End Class
End Namespace
