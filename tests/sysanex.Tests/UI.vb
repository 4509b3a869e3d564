<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs test code on one UI thread with a message loop, as the program runs its forms: the
''' module-level forms and My.Forms belong to the thread that first touches them. Modal boxes that
''' the code opens are answered from a queue (대답) and their texts kept (메시지들).
''' </summary>
Public Module UI
    Private 마샬 As Control
    Private ReadOnly 답들 As New Queue(Of Object)
    Public ReadOnly 메시지들 As New List(Of String)
    Private 파일상자 As Form
    Private 열린때 As Date

    Public Sub 실행(ByVal 작업 As Action)
        If 마샬 Is Nothing Then 시작()
        Dim 오류 As Exception = Nothing
        마샬.Invoke(Sub()
                      Try
                          작업()
                      Catch ex As Exception
                          오류 = ex
                      End Try
                  End Sub)
        If 오류 IsNot Nothing Then Throw New Exception(오류.ToString(), 오류)
    End Sub

    ''' <summary>The main window, created and shown as the application framework does it.</summary>
    Public Function 메인() As 기본메인_폼
        Dim 폼 As 기본메인_폼 = Nothing
        실행(Sub()
               폼 = My.MyProject.Forms.기본메인_폼
               If Not 폼.Visible Then 폼.Show()
               Application.DoEvents()
           End Sub)
        Return 폼
    End Function

    ''' <summary>
    ''' Answers the next modal boxes in order: a DialogResult answers a message box, a String is the
    ''' path a file dialog takes. A box with no answer waiting is closed with Cancel.
    ''' </summary>
    Public Sub 대답(ParamArray 답() As Object)
        SyncLock 답들
            For Each 하나 In 답
                답들.Enqueue(하나)
            Next
        End SyncLock
    End Sub

    Private Sub 상자_답하기()
        For Each 폼 In Application.OpenForms.Cast(Of Form)().ToList()
            If Not 폼.Modal OrElse 폼.IsDisposed Then Continue For
            ' Mono's file dialog makes thumbnails on a thread that waits on this one, and closing it
            ' before they are done never returns; so a file dialog is answered after a second.
            If 폼.GetType().Name = "DialogForm" AndAlso 폼 IsNot 파일상자 Then 파일상자 = 폼 : 열린때 = Now
            If 폼 Is 파일상자 AndAlso Now < 열린때.AddSeconds(1) Then Continue For
            Dim 답 As Object = DialogResult.Cancel
            SyncLock 답들
                If 답들.Count > 0 Then 답 = 답들.Dequeue()
            End SyncLock
            If 폼.GetType().Name = "MessageBoxForm" Then
                메시지들.Add(CStr(폼.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(폼)))
            End If
            If TypeOf 답 Is String Then
                폼.Controls.OfType(Of ComboBox)().First(Function(칸) 칸.DropDownStyle = ComboBoxStyle.DropDown).Text = CStr(답)
                CType(폼.AcceptButton, Button).PerformClick()
            Else
                폼.DialogResult = CType(답, DialogResult)
            End If
        Next
    End Sub

    Private Sub 시작()
        Dim 준비 As New Threading.ManualResetEvent(False)
        Dim 스레드 As New Threading.Thread(Sub()
                                            마샬 = New Control()
                                            마샬.CreateControl()
                                            Dim 핸들 = 마샬.Handle
                                            Dim 타이머 As New Timer With {.Interval = 200}
                                            AddHandler 타이머.Tick, Sub() 상자_답하기()
                                            타이머.Start()
                                            준비.Set()
                                            Application.Run()
                                        End Sub)
        스레드.SetApartmentState(Threading.ApartmentState.STA)
        스레드.IsBackground = True
        스레드.Start()
        준비.WaitOne()
    End Sub

    ''' <summary>A mouse click as Windows Forms raises it: Click, then MouseClick.</summary>
    Public Sub 누르기(ByVal 대상 As Control)
        호출(대상, "OnClick", EventArgs.Empty)
        호출(대상, "OnMouseClick", New MouseEventArgs(MouseButtons.Left, 1, 1, 1, 0))
    End Sub

    Public Sub 호출(ByVal 대상 As Control, ByVal 이름 As String, ByVal 인자 As EventArgs)
        GetType(Control).GetMethod(이름, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(대상, {인자})
    End Sub

    ''' <summary>Pumps the UI thread until the condition holds, at most 20 s.</summary>
    Public Sub 기다리기(ByVal 조건 As Func(Of Boolean))
        Dim 끝 = Now.AddSeconds(20)
        Do Until 조건()
            Assert.True(Now < 끝, "time-out")
            Application.DoEvents()
            Threading.Thread.Sleep(50)
        Loop
    End Sub
End Module
