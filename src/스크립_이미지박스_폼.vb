Partial Public Class 스크립_이미지박스_폼
    Inherits System.Windows.Forms.Form

    Public Sub 셋_뉴폼로드()
        이미지리스트_트리.Nodes.Clear()
        If 내부외부상황 = 0 Then
            Me.이미지리스트_트리.Nodes.Add(C_스크립.이미지변수)
        Else
            Me.이미지리스트_트리.Nodes.Add(C_외부스크립.이미지변수)
        End If
        ' Selecting the root first makes V_선택노드 non-empty before the output routine reads it.
        Me.이미지리스트_트리.SelectedNode = Me.이미지리스트_트리.Nodes(0)
        Me.이미지리스트_트리.ExpandAll()
        V_루트노드 = 이미지리스트_트리.Nodes(0)
        V_선택노드 = 이미지리스트_트리.SelectedNode
        트리_인덱스_계산루틴()

        목록리스트_값_출력_루틴()

        아이템목록_보내기(1)
        바영역(0) = New Rectangle(0, 0, 2, 32)
        바영역(1) = New Rectangle(52, 0, 2, 32)
        바영역(2) = New Rectangle(102, 0, 2, 32)

        이미지필터_패널.Visible = False
    End Sub
    ''' <summary>
    ''' 구분 20 fills the search-area labels and 21 fills the reference-point labels. Any other value
    ''' changes nothing.
    ''' </summary>
    Public Sub 셋_좌표영역_지정_루틴(ByVal 구분 As Integer, ByVal 영역 As Rectangle)
        If 구분 = 20 Then
            Me.S_배열_이미지_RX_라벨.Text = 영역.X
            Me.S_배열_이미지_RW_라벨.Text = 영역.Width
            Me.S_배열_이미지_RY_라벨.Text = 영역.Y
            Me.S_배열_이미지_RH_라벨.Text = 영역.Height
        ElseIf 구분 = 21 Then
            Me.S_배열_이미지_X1_라벨.Text = 영역.X
            Me.S_배열_이미지_X2_라벨.Text = 영역.Width
            Me.S_배열_이미지_Y1_라벨.Text = 영역.Y
            Me.S_배열_이미지_Y2_라벨.Text = 영역.Height
        End If

    End Sub
    Public Sub 셋_미니뷰_이미지_루틴()

        Try
            셋_이미지_지정루틴(C_스크립_미니뷰_폼.클릭비트맵.Clone)
        Catch ex As Exception

        End Try

        S_배열_이미지_적용_버튼.Focus()

    End Sub
    Public Sub 셋_이미지_필터_지정루틴(ByVal 비트맵배열(,) As Byte)

        Try
            Dim h As Integer = 0
            Dim w As Integer = 0
            For w = 0 To V_선택노드.IMG.Width - 1
                For h = 0 To V_선택노드.IMG.Height - 1
                    ' Only channel 0 is written. A mask value of 1 becomes 255 and 0 stays 0.
                    V_선택노드.IMG_FILTER(w, h, 0) = 비트맵배열(w, h) * 255
                Next
            Next

            V_선택노드.IMG2 = 변수2이미지_루틴(V_선택노드.IMG_FILTER, V_선택노드.IMG.Width, V_선택노드.IMG.Height)
            Me.S_배열_이미지_색상필터창_온오프_버튼.Image = V_선택노드.IMG2.Clone
        Catch : End Try

    End Sub
    Public Sub 셋_이미지_필터_취소루틴()

        Try
            Dim h As Integer = 0
            Dim w As Integer = 0
            For w = 0 To V_선택노드.IMG.Width - 1
                For h = 0 To V_선택노드.IMG.Height - 1
                    V_선택노드.IMG_FILTER(w, h, 0) = 0
                    V_선택노드.IMG_FILTER(w, h, 1) = 0
                    V_선택노드.IMG_FILTER(w, h, 2) = 0
                Next
            Next
            V_선택노드.IMG2 = 변수2이미지_루틴(V_선택노드.IMG_FILTER, V_선택노드.IMG.Width, V_선택노드.IMG.Height)
            Me.S_배열_이미지_색상필터창_온오프_버튼.Image = V_선택노드.IMG2.Clone
        Catch : End Try
    End Sub
    Public Sub 셋_이미지_픽커_지정루틴(ByVal 컬러 As Color)

        Try
            색상픽커컬러 = 컬러
            S_배열_이미지_색상_피커.BackColor = 컬러
            ' This ARGB value, with alpha 254, marks "no colour", so opaque white 255:255:255 can
            ' still be picked as a real colour. The same value is set in the fallback when the
            ' stored colour can't be read.
            If 컬러 = Color.FromArgb(254, 255, 255, 255) Then
                S_배열_이미지_색상_피커.Image = S_배열_이미지_색상_피커_배경.ErrorImage.Clone()
                V_선택노드.EFF_7 = ""
                S_배열_이미지_색상_라벨.Text = "없음"
            Else
                S_배열_이미지_색상_피커.Image = Nothing
                ' EFF_7 holds the picked colour as "R:G:B", the form that is split apart again
                ' when a node is shown.
                V_선택노드.EFF_7 = 컬러.R & ":" & 컬러.G & ":" & 컬러.B
                S_배열_이미지_색상_라벨.Text = 컬러.R & ":" & 컬러.G & ":" & 컬러.B
            End If
        Catch
        End Try

        S_배열_이미지_적용_버튼.Focus()

    End Sub
    Public Sub 셋_이미지_지정루틴(ByVal 비트맵 As Bitmap)
        Me.S_배열_이미지_프리뷰_패널.Image = 비트맵
    End Sub
    Public Sub 셋_이펙트이미지_지정루틴(ByVal 비트맵 As Bitmap)

        Dim 임시비트맵 As Bitmap
        ' The preview is scaled to the panel width and keeps its aspect ratio. For example,
        ' 200x100 with a 100-wide panel gives 100x50.
        If 비트맵.Width >= 비트맵.Height Then
            임시비트맵 = New Bitmap(S_배열_이미지_프리뷰이펙트_패널.Width, CInt(비트맵.Height / 비트맵.Width * S_배열_이미지_프리뷰이펙트_패널.Width))
        Else
            임시비트맵 = New Bitmap(CInt(비트맵.Width / 비트맵.Height * S_배열_이미지_프리뷰이펙트_패널.Width), S_배열_이미지_프리뷰이펙트_패널.Height)
        End If
        Dim 변환그래프 As Graphics = Graphics.FromImage(임시비트맵)
        With 변환그래프
            .SmoothingMode = System.Drawing.Drawing2D.SmoothingMode.HighQuality '고품질보간
            ' Nearest-neighbour scaling keeps single pixels as sharp blocks when the image is
            ' enlarged.
            .InterpolationMode = System.Drawing.Drawing2D.InterpolationMode.NearestNeighbor
            .PixelOffsetMode = Drawing2D.PixelOffsetMode.HighQuality
            .DrawImage(비트맵.Clone, New Rectangle(0, 0, 임시비트맵.Width + 0.5, 임시비트맵.Height + 0.5), New Rectangle(0, 0, 비트맵.Width, 비트맵.Height), GraphicsUnit.Pixel)
        End With
        Me.S_배열_이미지_프리뷰이펙트_패널.Image = 임시비트맵
        ' The filter form is embedded only in internal mode, so it is updated only then.
        If 내부외부상황 = 0 Then
            C_스크립_이미지필터_폼.셋_리딤(비트맵)
        End If

    End Sub
    Private Sub 스크립_이미지박스_폼_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' Closing is cancelled and the window is hidden, so the form, its tree and its Load-time
        ' handlers stay alive and the window can be shown again.
        e.Cancel = True
        Me.Hide()
    End Sub
    Private Sub 스크립_이미지박스_폼_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        C_스크립_프리뷰_폼.최근_활성창 = 2
    End Sub
    Private Sub 스크립_이미지박스_폼_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        AddHandler 이미지리스트_트리.ItemDrag, AddressOf 이미지리스트_트리_ItemDrag
        AddHandler 이미지리스트_트리.DragEnter, AddressOf 이미지리스트_트리_DragEnter
        AddHandler 이미지리스트_트리.DragOver, AddressOf 이미지리스트_트리_DragOver
        AddHandler 이미지리스트_트리.DragDrop, AddressOf 이미지리스트_트리_DragDrop
        이미지필터_패널.Top = 3
        이미지필터_패널.Height = 이미지리스트_트리.Height + 30

        If 내부외부상황 = 0 Then
            ' A Form must stop being top-level before it can be added to a panel's Controls.
            C_스크립_이미지필터_폼.TopLevel = False
            이미지필터_패널.Controls.Add(C_스크립_이미지필터_폼)
            C_스크립_이미지필터_폼.Dock = DockStyle.Fill
            C_스크립_이미지필터_폼.Show()
        End If
    End Sub
    Private Sub 이미지박스_폼_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove
        ' In external mode the window can't be moved or resized by mouse.
        If 내부외부상황 = 1 Then Exit Sub
        If 눌림 = 0 Then
            ' The corner is tested first, so a point near both edges resizes both ways. The top 28
            ' px never start a width-only resize.
            If (Me.Width - e.X) < 8 And (Me.Height - e.Y) < 8 Then
                Me.Cursor = Cursors.SizeNWSE
            ElseIf (Me.Width - e.X) < 8 And e.Y > 28 Then
                Me.Cursor = Cursors.SizeWE
            ElseIf (Me.Height - e.Y) < 8 Then
                Me.Cursor = Cursors.SizeNS
            Else
                Me.Cursor = Cursors.Arrow
            End If
        End If
        If 눌림 = 1 Then
            Me.Location = New Drawing.Point((Me.Location.X + (e.X - 폼이동좌표.X)), (Me.Location.Y + (e.Y - 폼이동좌표.Y)))
        ElseIf 눌림 = 2 Then
            ' 폼이동좌표's Width and Height hold the gap from the grab point to the right and bottom
            ' edges. Grabbing at x=395 on a 400-wide form gives 5, so the pointer at 450 makes the
            ' width 455.
            Me.Size = (New Drawing.Point((e.X + 폼이동좌표.Width), (e.Y + 폼이동좌표.Height)))
            Me.Refresh()
        ElseIf 눌림 = 3 Then
            Me.Size = New Drawing.Point((e.X + 폼이동좌표.Width), Me.Size.Height)
            Me.Refresh()
        ElseIf 눌림 = 4 Then
            Me.Size = New Drawing.Point(Me.Size.Width, (e.Y + 폼이동좌표.Height))
            Me.Refresh()
        End If
    End Sub
    Private Sub 이미지박스_폼_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseUp
        If 내부외부상황 = 1 Then Exit Sub
        눌림 = 0
        Me.Cursor = Cursors.Arrow
        폼이동좌표 = New Drawing.Rectangle(0, 0, 0, 0)
        Me.Refresh()
    End Sub
    Private Sub 이미지박스_폼_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseDown
        If 내부외부상황 = 1 Then Exit Sub
        If (Me.Width - e.X) < 8 And (Me.Height - e.Y) < 8 Then
            눌림 = 2
            Me.Cursor = Cursors.SizeNWSE
        ElseIf (Me.Width - e.X) < 8 And e.Y > 28 Then
            눌림 = 3
            Me.Cursor = Cursors.SizeWE
        ElseIf (Me.Height - e.Y) < 8 Then
            눌림 = 4
            Me.Cursor = Cursors.SizeNS
        Else
            눌림 = 1
            Me.Cursor = Cursors.Arrow
        End If
        폼이동좌표 = New Drawing.Rectangle(e.X, e.Y, (Me.Width - e.X), (Me.Height - e.Y))
    End Sub
    Public Sub 목록리스트_값_출력_루틴()

        S_배열_이미지_이름_라벨.Text = V_선택노드.Name
        S_배열_이미지_이름_라벨.ForeColor = Color.DarkBlue
        S_배열_이미지_값_라벨.Text = V_선택노드.VALUE
        ' When the value matches VAL1, the edit box is left empty.
        If V_선택노드.VALUE = V_선택노드.VAL1 Then
            S_배열_이미지_값_텍스트.Text = ""
        Else
            S_배열_이미지_값_텍스트.Text = V_선택노드.VAL1
        End If

        S_배열_이미지_기준좌표_옵션.선택기준 = V_선택노드.XYDEF
        S_배열_이미지_X1_라벨.Text = V_선택노드.XYXY.X
        S_배열_이미지_Y1_라벨.Text = V_선택노드.XYXY.Y
        S_배열_이미지_X2_라벨.Text = V_선택노드.XYXY.Width
        S_배열_이미지_Y2_라벨.Text = V_선택노드.XYXY.Height

        S_배열_이미지_기준좌표2_옵션.선택기준 = V_선택노드.XYDEF2
        S_배열_이미지_RX_라벨.Text = V_선택노드.XYWH.X
        S_배열_이미지_RY_라벨.Text = V_선택노드.XYWH.Y
        S_배열_이미지_RW_라벨.Text = V_선택노드.XYWH.Width
        S_배열_이미지_RH_라벨.Text = V_선택노드.XYWH.Height

        ' Val gives 0 when IMG_RATE is not numeric.
        S_배열_이미지_인식률_라벨.Value = Val(V_선택노드.IMG_RATE)

        Try
            S_배열_이미지_색상필터창_온오프_버튼.Image = V_선택노드.IMG2.Clone
            If 내부외부상황 = 0 Then
                C_스크립_이미지필터_폼.셋_뉴폼로드(V_선택노드.IMG, V_선택노드.IMG_FILTER)
            End If
        Catch : End Try
        Try
            셋_색조절_바(V_선택노드.EFF_1, V_선택노드.EFF_2, V_선택노드.EFF_3)
        Catch : End Try
        색상교체위치 = V_선택노드.EFF_4
        색상교체_패널.Refresh()
        색상모드위치 = V_선택노드.EFF_5
        색상모드_패널.Refresh()
        색상필터위치 = V_선택노드.EFF_6
        색상필터_패널.Refresh()

        ' When EFF_7 has fewer than three parts, the index throws and the Catch falls back to the
        ' "no colour" value.
        Try
            색상픽커컬러 = Color.FromArgb(Val(V_선택노드.EFF_7.Split(":"c)(0)), Val(V_선택노드.EFF_7.Split(":"c)(1)), Val(V_선택노드.EFF_7.Split(":"c)(2)))
            S_배열_이미지_색상_피커.Image = Nothing
            S_배열_이미지_색상_라벨.Text = 색상픽커컬러.R & ":" & 색상픽커컬러.G & ":" & 색상픽커컬러.B
        Catch
            색상픽커컬러 = Color.FromArgb(254, 255, 255, 255)
            S_배열_이미지_색상_피커.Image = S_배열_이미지_색상_피커_배경.ErrorImage.Clone()
            S_배열_이미지_색상_라벨.Text = "없음"
        End Try
        S_배열_이미지_색상_피커.BackColor = 색상픽커컬러

        색상조절_루틴()

        ' A copy is shown, so the panel and the node don't hold the same Bitmap.
        Try
            셋_이미지_지정루틴(V_선택노드.IMG.Clone)
        Catch
        End Try

        ' The preview form draws the selected node's point and area from these fields.
        C_스크립_프리뷰_폼.표시좌표기준 = V_선택노드.XYDEF
        C_스크립_프리뷰_폼.표시좌표1 = V_선택노드.XYXY

        C_스크립_프리뷰_폼.표시렉트기준 = V_선택노드.XYDEF2
        C_스크립_프리뷰_폼.표시렉트1 = V_선택노드.XYWH

        C_스크립_프리뷰_폼.미리보기_창.Refresh()
    End Sub
    Private Sub 변수리스트_트리_AfterSelect(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles 이미지리스트_트리.AfterSelect

        ' V_선택노드 must be updated before the output routine reads it.
        V_선택노드 = sender.SelectedNode
        Dim 트리깊이 As Integer = V_선택노드.Level
        C_스크립_프리뷰_폼.최근_활성창 = 2
        목록리스트_값_출력_루틴()

    End Sub
End Class
