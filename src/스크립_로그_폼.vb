Public Class 스크립_로그_폼


    Sub 셋_로그(문자 As String)
        Try

            로그_텍스트박스2.Text = Microsoft.VisualBasic.Left(문자 + vbNewLine + 로그_텍스트박스2.Text, 4000)
            셋_로그저장(문자)

        Catch ex As Exception

        End Try
    End Sub

    Sub 셋_로그저장(문자 As String)
        Dim OpenSWise As IO.StreamWriter = Nothing
        Try
            OpenSWise = New IO.StreamWriter(C_로그파일명, True)
            OpenSWise.WriteLine(문자)
            OpenSWise.Close()
        Catch ex As Exception
            If OpenSWise IsNot Nothing Then OpenSWise.Close()
        End Try
    End Sub

    Sub 셋_초기화()
        ' The hour is padded to two digits (7 → "07", 13 → "13") and fixed when this runs, not per
        ' write.
        C_로그파일명 = C_실행경로 + "\LOG\" + C_스크립.게임이니셜 + "_" + C_선택셋팅파일명 + "_" + DateTime.Now.ToShortDateString + "_" + Microsoft.VisualBasic.Right("0" & DateTime.Now.Hour, 2) + ".TXT"
    End Sub

    Sub 셋_로그종료()
        셋_로그저장("매크로 스톱")
    End Sub

    Private Sub 저장타이머_Tick(sender As Object, e As EventArgs) Handles 저장타이머.Tick

    End Sub

    Private Sub 스크립_로그_폼_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' Cancelling keeps the instance alive so it can be shown again.
        e.Cancel = True
        Me.Hide()
    End Sub

    Private Sub 로그_삭제_버튼_Click(sender As Object, e As EventArgs) Handles 로그_삭제_버튼.Click
        로그_텍스트박스2.Text = ""
    End Sub


    Dim 폼이동좌표 As Rectangle

    Dim 눌림 As Integer

    Private Sub 스크립_로그_폼_MouseMove(sender As Object, e As MouseEventArgs) Handles MyBase.MouseMove


        If 눌림 = 0 Then
            If (Me.Width - e.X) < 8 And (Me.Height - e.Y) < 8 Then
                Me.Cursor = Cursors.SizeNWSE
            ElseIf ((Me.Width - e.X) < 8) And (e.Y > 28) Then
                Me.Cursor = Cursors.SizeWE
            ElseIf ((Me.Height - e.Y) < 8) Then
                Me.Cursor = Cursors.SizeNS
            Else
                Me.Cursor = Cursors.Arrow
            End If
        End If


        If 눌림 = 1 Then
            Me.Location = New Point((Me.Location.X + (e.X - 폼이동좌표.X)), (Me.Location.Y + (e.Y - 폼이동좌표.Y)))
        ElseIf 눌림 = 2 Then
            Me.Size = New Point(e.X + 폼이동좌표.Width, e.Y + 폼이동좌표.Height)
            Me.Refresh() : Exit Sub
        ElseIf 눌림 = 3 Then
            Me.Size = New Point(e.X + 폼이동좌표.Width, Me.Size.Height)
            Me.Refresh() : Exit Sub
        ElseIf 눌림 = 4 Then
            Me.Size = New Point(Me.Size.Width, e.Y + 폼이동좌표.Height)
            Me.Refresh() : Exit Sub
        End If

    End Sub

    Private Sub 스크립_로그_폼_MouseUp(sender As Object, e As MouseEventArgs) Handles MyBase.MouseUp
        눌림 = 0
        Me.Cursor = Cursors.Arrow
        폼이동좌표 = New Rectangle(0, 0, 0, 0)
        Me.Refresh()
    End Sub

    ''' <summary>
    ''' 눌림 codes: 1 moves, 2 resizes from the corner, 3 from the right edge, 4 from the bottom edge.
    ''' The right edge only counts below y 28, so the title strip still drags.
    ''' </summary>
    Private Sub 스크립_로그_폼_MouseDown(sender As Object, e As MouseEventArgs) Handles MyBase.MouseDown
        If (Me.Width - e.X) < 8 And (Me.Height - e.Y) < 8 Then
            눌림 = 2
            Me.Cursor = Cursors.SizeNWSE
        ElseIf ((Me.Width - e.X) < 8) And (e.Y > 28) Then
            눌림 = 3
            Me.Cursor = Cursors.SizeWE
        ElseIf ((Me.Height - e.Y) < 8) Then
            눌림 = 4
            Me.Cursor = Cursors.SizeNS
        Else
            눌림 = 1
            Me.Cursor = Cursors.Arrow
        End If

        폼이동좌표 = New Rectangle(e.X, e.Y, Me.Width - e.X, Me.Height - e.Y)
    End Sub


    Private Sub 로그_창닫기_버튼_Click(sender As Object, e As EventArgs) Handles 로그_창닫기_버튼.Click
        Me.Hide()
    End Sub

    Private Sub 로그_텍스트박스2_TextChanged(sender As Object, e As EventArgs) Handles 로그_텍스트박스2.TextChanged
        로그_텍스트박스2.SelectionLength = 0
    End Sub
End Class
