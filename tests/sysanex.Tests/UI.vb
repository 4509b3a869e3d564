<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs test code on one UI thread with a message loop, as the program runs its forms: the
''' module-level forms and My.Forms belong to the thread that first touches them.
''' </summary>
Public Module UI
    Private 마샬 As Control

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

    Private Sub 시작()
        Dim 준비 As New Threading.ManualResetEvent(False)
        Dim 스레드 As New Threading.Thread(Sub()
                                            마샬 = New Control()
                                            마샬.CreateControl()
                                            Dim 핸들 = 마샬.Handle
                                            준비.Set()
                                            Application.Run()
                                        End Sub)
        스레드.SetApartmentState(Threading.ApartmentState.STA)
        스레드.IsBackground = True
        스레드.Start()
        준비.WaitOne()
    End Sub
End Module
