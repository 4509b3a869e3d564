' Stand-in for Cmd.exe, the Windows command shell, which Mono does not have: runs the one command
' line given after /c (a program and its arguments, as ADB_CLASS's Shell("Cmd.exe /c …") calls
' pass it), waits for it and returns its exit code. It lies beside sysanex.exe, where Shell finds it.
Module 명령창_대역
    Function Main(ByVal 인자() As String) As Integer
        Dim 위치 As Integer = Array.FindIndex(인자, Function(a) a.ToLower() = "/c")
        If 위치 < 0 OrElse 위치 + 1 >= 인자.Length Then Return 0
        Dim 나머지 = 인자.Skip(위치 + 2).Select(Function(a) If(a = "" OrElse a.Contains(" "), """" & a & """", a))
        Dim 실행 = Process.Start(New ProcessStartInfo(인자(위치 + 1), String.Join(" ", 나머지)) With {.UseShellExecute = False})
        실행.WaitForExit()
        Return 실행.ExitCode
    End Function
End Module
