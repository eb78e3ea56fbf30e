Public Class 程序
    ''' <summary>
    ''' 结束进程
    ''' </summary>
    ''' <param name="进程名">进程名（不带.exe），结束所有同名的进程</param>
    Public Shared Sub 结束进程(ByVal 进程名 As String)
        For Each 进程 As Process In Process.GetProcessesByName(进程名)
            进程.Kill()
        Next
    End Sub
End Class
