''' <summary>
''' The Windows calls that put the emulator's window into the editor (셋_도킹 of the run form). They
''' are only called while a docking handle is held.
''' </summary>
Module API_모듈
    Public Declare Function SetParent Lib "user32" (ByVal hWndChild As IntPtr, ByVal hWndNewParent As IntPtr) As IntPtr
    Public Declare Function MoveWindow Lib "user32" (ByVal hWnd As IntPtr, ByVal X As Integer, ByVal Y As Integer, ByVal nWidth As Integer, ByVal nHeight As Integer, ByVal bRepaint As Boolean) As Boolean
End Module
