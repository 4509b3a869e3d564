''' <summary>
''' The image match test (유효성, 이미지정밀판단_루틴 → Aforge_매칭) and the rules it rests on, on a
''' noise screen that the test makes, with a 20×16 picture cut out of it at (57, 33).
''' </summary>
Public Class 이미지매칭Tests
    Private Shared ReadOnly 자리 As New Rectangle(57, 33, 20, 16)

    Public Sub New()
        UI.메인()
    End Sub

    ''' <summary>An opaque 200×120 screen; each byte is a fixed pseudo-random value from 0 to 200.</summary>
    Private Shared Function 화면() As Bitmap
        Dim 그림 As New Bitmap(200, 120)
        Dim 난수 As New Random(7)
        For x = 0 To 그림.Width - 1
            For y = 0 To 그림.Height - 1
                그림.SetPixel(x, y, Color.FromArgb(난수.Next(201), 난수.Next(201), 난수.Next(201)))
            Next
        Next
        Return 그림
    End Function

    ''' <summary>The 자리 part of 그림, each byte raised by 더할값.</summary>
    Private Shared Function 잘라내기(ByVal 그림 As Bitmap, ByVal 더할값 As Integer) As Bitmap
        Dim 조각 As New Bitmap(자리.Width, 자리.Height)
        For x = 0 To 조각.Width - 1
            For y = 0 To 조각.Height - 1
                Dim c = 그림.GetPixel(자리.X + x, 자리.Y + y)
                조각.SetPixel(x, y, Color.FromArgb(c.R + 더할값, c.G + 더할값, c.B + 더할값))
            Next
        Next
        Return 조각
    End Function

    Private Shared Function 노드(ByVal 그림 As Bitmap) As L_TREENode
        Dim 새노드 As New L_TREENode With {.IMG = 그림, .IMG2 = New Bitmap(그림.Width, 그림.Height), .IMG_RATE = "90"}
        원본이미지2변수_루틴(새노드)
        Return 새노드
    End Function

    <Fact>
    Public Sub 유효성검사는_화면에_있는_그림을_찾고_지운_뒤에는_못_찾는다()
        UI.실행(Sub()
                  Dim 스크린 = 화면()
                  Dim 그림노드 = 노드(잘라내기(스크린, 0))
                  Assert.True(이미지정밀판단_루틴(그림노드, 스크린, "90") > 0.99)
                  Dim 좌표 As Point
                  Assert.True(Aforge_매칭(100, 스크린, 그림노드.IMG, Nothing, "90", 좌표) > 0.99)
                  Assert.Equal(자리.Location, 좌표)

                  Graphics.FromImage(스크린).FillRectangle(Brushes.White, 자리)
                  Assert.Equal(0, 이미지정밀판단_루틴(그림노드, 스크린, "90"))
              End Sub)
    End Sub

    <Fact>
    Public Sub 인식률_바로_아래에서는_찾고_바로_위에서는_못_찾는다()
        UI.실행(Sub()
                  ' Every byte differs by 51 at the place, so its similarity is 1 − 51/255 = 0.8.
                  Dim 스크린 = 화면()
                  Dim 그림 = 잘라내기(스크린, 51)
                  Dim 좌표 As Point
                  Assert.Equal(0.8, Aforge_매칭(90, 스크린, 그림, Nothing, "79", 좌표), 3)
                  Assert.Equal(자리.Location, 좌표)
                  Assert.Equal(0, Aforge_매칭(90, 스크린, 그림, Nothing, "81", 좌표))
                  Assert.Equal(New Point(-1, -1), 좌표)
              End Sub)
    End Sub

    <Fact>
    Public Sub 영역검사는_노드_영역_안에서만_찾는다()
        UI.실행(Sub()
                  Dim 스크린 = 화면()
                  Dim 그림노드 = 노드(잘라내기(스크린, 0))
                  ' 판단타입 10 searches the node's XYWH, one pixel wider on each side.
                  그림노드.XYWH = 자리
                  Assert.Equal(New Point(1, 1), 이미지판단_루틴(그림노드, 스크린, 0, 0, 0, "90", 10, Point.Empty).Location)
                  그림노드.XYWH = New Rectangle(120, 80, 20, 16)
                  Assert.Equal(New Point(-2, -2), 이미지판단_루틴(그림노드, 스크린, 0, 0, 0, "90", 10, Point.Empty).Location)
                  Assert.Equal(자리.Location, 이미지판단_루틴(그림노드, 스크린, 0, 0, 0, "90", 0, Point.Empty).Location)
              End Sub)
    End Sub

    <Fact>
    Public Sub 마스크로_가린_부분은_재검사에서_빼고_비교한다()
        UI.실행(Sub()
                  ' The screen's copy of the picture has its left 6 columns changed; the mask
                  ' covers them.
                  Dim 스크린 = 화면()
                  Dim 그림 = 잘라내기(스크린, 0)
                  Dim 마스크 As New Bitmap(그림.Width, 그림.Height)
                  Graphics.FromImage(마스크).Clear(Color.Black)
                  Graphics.FromImage(마스크).FillRectangle(Brushes.White, 0, 0, 6, 그림.Height)
                  Graphics.FromImage(스크린).FillRectangle(Brushes.White, 자리.X, 자리.Y, 6, 그림.Height)
                  Dim 좌표 As Point
                  Assert.Equal(0, Aforge_매칭(90, 스크린, 그림, Nothing, "90", 좌표))
                  Assert.True(Aforge_매칭(91, 스크린, 그림, 마스크, "90", 좌표) > 0.99)
                  Assert.Equal(자리.Location, 좌표)
                  Assert.Equal(0, Aforge_매칭(91, 스크린, 그림, New Bitmap(그림.Width, 그림.Height), "90", 좌표))
              End Sub)
    End Sub

    <Fact>
    Public Sub 다중판단_매칭은_두_번_있는_그림을_모두_돌려준다()
        UI.실행(Sub()
                  Dim 스크린 = 화면()
                  Dim 그림 = 잘라내기(스크린, 0)
                  Graphics.FromImage(스크린).DrawImageUnscaled(그림, 150, 90)
                  Dim 매칭 As New List(Of Rectangle)
                  Assert.True(Aforge_다중판단_매칭(스크린, 그림, 0.9, 매칭, 1) > 0.99)
                  Assert.Equal({자리.Location, New Point(150, 90)}, 매칭.Select(Function(r) r.Location).OrderBy(Function(p) p.X))
              End Sub)
    End Sub
End Class
