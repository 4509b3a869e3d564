' Stand-in for AForge.Imaging (not served by any registry here): a small working replacement with
' only the members that 스크립_클래스_모듈 (__________.5.vb) calls. Pixels are read through
' LockBits(..., Format24bppRgb), which converts whatever format arrives (under Mono, Bitmap.Clone
' keeps the source format, so 32bpp bitmaps come in where 8bpp or 24bpp ones were asked for).
Namespace AForge.Imaging
    Friend Module Pixels
        ''' <summary>Locks the whole bitmap as 24bpp (B, G, R) and copies its rows out.</summary>
        Friend Function Read(ByVal image As Bitmap, ByRef stride As Integer) As Byte()
            Dim data As BitmapData = image.LockBits(New Rectangle(0, 0, image.Width, image.Height), ImageLockMode.ReadOnly, PixelFormat.Format24bppRgb)
            stride = data.Stride
            Dim bytes(stride * image.Height - 1) As Byte
            Runtime.InteropServices.Marshal.Copy(data.Scan0, bytes, 0, bytes.Length)
            image.UnlockBits(data)
            Return bytes
        End Function

        ''' <summary>Writes rows read by Read (same size and stride) into image.</summary>
        Friend Sub Write(ByVal image As Bitmap, ByVal bytes As Byte())
            Dim data As BitmapData = image.LockBits(New Rectangle(0, 0, image.Width, image.Height), ImageLockMode.WriteOnly, PixelFormat.Format24bppRgb)
            Runtime.InteropServices.Marshal.Copy(bytes, 0, data.Scan0, bytes.Length)
            image.UnlockBits(data)
        End Sub

        Friend Function NewImage(ByVal width As Integer, ByVal height As Integer, ByVal bytes As Byte()) As Bitmap
            Dim image As New Bitmap(width, height, PixelFormat.Format24bppRgb)
            Write(image, bytes)
            Return image
        End Function
    End Module

    Public Class TemplateMatch
        Public Sub New(ByVal rectangle As Rectangle, ByVal similarity As Single)
            Me.Rectangle = rectangle
            Me.Similarity = similarity
        End Sub
        Public ReadOnly Property Rectangle As Rectangle
        Public ReadOnly Property Similarity As Single
    End Class

    ''' <summary>
    ''' Slides the template over every place in the image. Similarity = 1 − Σ|image byte − template
    ''' byte| / (width · height · 3 · 255). Places at or above the threshold are kept when no better
    ''' one overlaps them, best first.
    ''' </summary>
    Public Class ExhaustiveTemplateMatching
        Private ReadOnly threshold As Single

        Public Sub New(ByVal similarityThreshold As Single)
            threshold = similarityThreshold
        End Sub

        Public Function ProcessImage(ByVal image As Bitmap, ByVal template As Bitmap) As TemplateMatch()
            Return ProcessImage(image, template, New Rectangle(0, 0, image.Width, image.Height))
        End Function

        Public Function ProcessImage(ByVal image As Bitmap, ByVal template As Bitmap, ByVal searchZone As Rectangle) As TemplateMatch()
            If image.PixelFormat <> template.PixelFormat Then Throw New ArgumentException("Source and template images must have the same pixel format.")
            Dim zone As Rectangle = Rectangle.Intersect(searchZone, New Rectangle(0, 0, image.Width, image.Height))
            Dim tw As Integer = template.Width, th As Integer = template.Height
            If tw > zone.Width Or th > zone.Height Then Throw New ArgumentException("Template is bigger than the search zone.")

            Dim ss, ts As Integer
            Dim src As Byte() = Pixels.Read(image, ss)
            Dim tpl As Byte() = Pixels.Read(template, ts)
            Dim total As Long = CLng(tw) * th * 3 * 255
            ' A place is dropped as soon as its difference passes this bound.
            Dim allowed As Long = CLng(Math.Floor((1 - CDbl(threshold)) * total))
            Dim found As New List(Of KeyValuePair(Of Long, Point))

            For y As Integer = zone.Y To zone.Bottom - th
                For x As Integer = zone.X To zone.Right - tw
                    Dim diff As Long = 0
                    For ty As Integer = 0 To th - 1
                        Dim si As Integer = (y + ty) * ss + x * 3, ti As Integer = ty * ts
                        Dim row As Integer = 0
                        For k As Integer = 0 To tw * 3 - 1
                            Dim d As Integer = CInt(src(si + k)) - tpl(ti + k)
                            row += If(d < 0, -d, d)
                        Next
                        diff += row
                        If diff > allowed Then Exit For
                    Next
                    If diff <= allowed Then found.Add(New KeyValuePair(Of Long, Point)(diff, New Point(x, y)))
                Next
            Next

            Dim result As New List(Of TemplateMatch)
            For Each place In found.OrderBy(Function(p) p.Key)
                Dim r As New Rectangle(place.Value, template.Size)
                If Not result.Any(Function(m) m.Rectangle.IntersectsWith(r)) Then
                    result.Add(New TemplateMatch(r, CSng(1 - place.Key / total)))
                End If
            Next
            Return result.ToArray()
        End Function
    End Class

    Public Structure RGB
        Public Red, Green, Blue As Byte
        Public Sub New(ByVal red As Byte, ByVal green As Byte, ByVal blue As Byte)
            Me.Red = red
            Me.Green = green
            Me.Blue = blue
        End Sub
    End Structure

    Public Class Drawing
        ''' <summary>Draws the outline of rectangle into locked 24bpp or 32bpp image data.</summary>
        Public Shared Sub Rectangle(ByVal imageData As BitmapData, ByVal rectangle As Rectangle, ByVal color As Color)
            Dim size As Integer = System.Drawing.Image.GetPixelFormatSize(imageData.PixelFormat) \ 8
            If size < 3 Then Throw New ArgumentException("Only 24bpp and 32bpp images are supported.")
            For y As Integer = Math.Max(rectangle.Top, 0) To Math.Min(rectangle.Bottom - 1, imageData.Height - 1)
                For x As Integer = Math.Max(rectangle.Left, 0) To Math.Min(rectangle.Right - 1, imageData.Width - 1)
                    If y = rectangle.Top Or y = rectangle.Bottom - 1 Or x = rectangle.Left Or x = rectangle.Right - 1 Then
                        Dim i As Integer = y * imageData.Stride + x * size
                        Runtime.InteropServices.Marshal.WriteByte(imageData.Scan0, i, color.B)
                        Runtime.InteropServices.Marshal.WriteByte(imageData.Scan0, i + 1, color.G)
                        Runtime.InteropServices.Marshal.WriteByte(imageData.Scan0, i + 2, color.R)
                    End If
                Next
            Next
        End Sub
    End Class
End Namespace

Namespace AForge.Imaging.Filters
    ''' <summary>Grey = cr · R + cg · G + cb · B, written to all three channels.</summary>
    Public Class Grayscale
        Private ReadOnly cr, cg, cb As Double

        Public Sub New(ByVal cr As Double, ByVal cg As Double, ByVal cb As Double)
            Me.cr = cr
            Me.cg = cg
            Me.cb = cb
        End Sub

        Public Function Apply(ByVal image As Bitmap) As Bitmap
            Dim stride As Integer
            Dim bytes As Byte() = Pixels.Read(image, stride)
            For y As Integer = 0 To image.Height - 1
                For i As Integer = y * stride To y * stride + image.Width * 3 - 1 Step 3
                    Dim grey As Byte = CByte(Math.Min(255, cb * bytes(i) + cg * bytes(i + 1) + cr * bytes(i + 2)))
                    bytes(i) = grey
                    bytes(i + 1) = grey
                    bytes(i + 2) = grey
                Next
            Next
            Return Pixels.NewImage(image.Width, image.Height, bytes)
        End Function
    End Class

    ''' <summary>Adds the overlay to the image byte by byte, capped at 255; both have the same size.</summary>
    Public Class Add
        Private ReadOnly overlay As Bitmap

        Public Sub New(ByVal overlayImage As Bitmap)
            overlay = overlayImage
        End Sub

        Public Function Apply(ByVal image As Bitmap) As Bitmap
            If image.Size <> overlay.Size Then Throw New ArgumentException("Overlay image size must be equal to source image size.")
            Dim stride As Integer
            Dim bytes As Byte() = Pixels.Read(image, stride)
            Dim over As Byte() = Pixels.Read(overlay, stride)
            For i As Integer = 0 To bytes.Length - 1
                bytes(i) = CByte(Math.Min(255, CInt(bytes(i)) + over(i)))
            Next
            Return Pixels.NewImage(image.Width, image.Height, bytes)
        End Function
    End Class

    ''' <summary>Pixels farther than Radius from CenterColor (RGB distance) become black.</summary>
    Public Class EuclideanColorFiltering
        Public Property CenterColor As AForge.Imaging.RGB
        Public Property Radius As Short

        Public Sub ApplyInPlace(ByVal image As Bitmap)
            Dim stride As Integer
            Dim bytes As Byte() = Pixels.Read(image, stride)
            Dim limit As Integer = CInt(Radius) * Radius
            For y As Integer = 0 To image.Height - 1
                For i As Integer = y * stride To y * stride + image.Width * 3 - 1 Step 3
                    Dim db As Integer = CInt(bytes(i)) - CenterColor.Blue
                    Dim dg As Integer = CInt(bytes(i + 1)) - CenterColor.Green
                    Dim dr As Integer = CInt(bytes(i + 2)) - CenterColor.Red
                    If db * db + dg * dg + dr * dr > limit Then
                        bytes(i) = 0
                        bytes(i + 1) = 0
                        bytes(i + 2) = 0
                    End If
                Next
            Next
            Pixels.Write(image, bytes)
        End Sub
    End Class
End Namespace
