' Stand-in for tessnet2 (OCR; not served by any registry here): a small replacement with only the
' members that 스크립_클래스_모듈.Aforge_OCR (__________.5.vb) calls. It hands the image on to
' Debian's `tesseract` program (packages tesseract-ocr, tesseract-ocr-eng), reading one line
' (--psm 7), and splits what it prints into words. When nothing is read, the one word is "~",
' which the program's callers take for "nothing recognized".
Namespace tessnet2
    Public Class Word
        Public Property Text As String
    End Class

    Public Class Tesseract
        Private ReadOnly variables As New Dictionary(Of String, String)
        Private dataPath As String = ""
        Private language As String = "eng"

        ''' <summary>Passed to tesseract as -c name=value (e.g. tessedit_char_whitelist).</summary>
        Public Sub SetVariable(ByVal name As String, ByVal value As String)
            variables(name) = value
        End Sub

        Public Function Init(ByVal dataPath As String, ByVal language As String, ByVal numericMode As Boolean) As Integer
            Me.dataPath = dataPath
            Me.language = language
            Return 0
        End Function

        ''' <summary>Reads the rect part of image (all of it when rect is empty).</summary>
        Public Function DoOCR(ByVal image As Bitmap, ByVal rect As Rectangle) As List(Of Word)
            If rect.IsEmpty Then rect = New Rectangle(0, 0, image.Width, image.Height)
            ' Only the colours are read, as 24bpp; the alpha that a bitmap may carry is left out.
            Dim data As BitmapData
            Dim bytes As Byte()
            Using part As Bitmap = image.Clone(rect, image.PixelFormat)
                data = part.LockBits(New Rectangle(Point.Empty, rect.Size), ImageLockMode.ReadOnly, PixelFormat.Format24bppRgb)
                ReDim bytes(data.Stride * rect.Height - 1)
                Runtime.InteropServices.Marshal.Copy(data.Scan0, bytes, 0, bytes.Length)
                part.UnlockBits(data)
            End Using

            ' tesseract makes up a word or two on a line of one colour, which holds no text: a line
            ' whose colours all stay within 24 of its first pixel's is not read.
            Dim text As String = ""
            Dim blank As Boolean = True
            For y As Integer = 0 To rect.Height - 1
                For i As Integer = 0 To rect.Width * 3 - 1
                    If Math.Abs(CInt(bytes(y * data.Stride + i)) - bytes(i Mod 3)) > 24 Then blank = False
                Next
            Next
            If Not blank Then text = Read(bytes, rect.Size)

            Dim words As New List(Of Word)
            For Each part As String In text.Split(New Char() {" "c, ControlChars.Tab, ControlChars.Cr, ControlChars.Lf, ControlChars.FormFeed}, StringSplitOptions.RemoveEmptyEntries)
                words.Add(New Word With {.Text = part})
            Next
            If words.Count = 0 Then words.Add(New Word With {.Text = "~"})
            Return words
        End Function

        ''' <summary>Saves the 24bpp rows as a PNG file and returns what tesseract prints for it.</summary>
        Private Function Read(ByVal bytes As Byte(), ByVal size As Size) As String
            Dim file As String = Path.Combine(Path.GetTempPath(), "tessnet2-" & Guid.NewGuid().ToString("N") & ".png")
            Using colours As New Bitmap(size.Width, size.Height, PixelFormat.Format24bppRgb)
                Dim data As BitmapData = colours.LockBits(New Rectangle(Point.Empty, size), ImageLockMode.WriteOnly, PixelFormat.Format24bppRgb)
                Runtime.InteropServices.Marshal.Copy(bytes, 0, data.Scan0, bytes.Length)
                colours.UnlockBits(data)
                colours.Save(file, ImageFormat.Png)
            End Using

            Dim arguments As String = """" & file & """ stdout --psm 7 -l " & language
            If dataPath <> "" Then arguments &= " --tessdata-dir """ & dataPath & """"
            For Each variable In variables
                arguments &= " -c " & variable.Key & "=" & variable.Value
            Next
            Try
                Dim info As New ProcessStartInfo("tesseract", arguments) With {.UseShellExecute = False, .RedirectStandardOutput = True}
                Using program As Process = Process.Start(info)
                    Dim text As String = program.StandardOutput.ReadToEnd()
                    program.WaitForExit()
                    Return text
                End Using
            Finally
                IO.File.Delete(file)
            End Try
        End Function
    End Class
End Namespace
