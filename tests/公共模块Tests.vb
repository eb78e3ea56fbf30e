Imports System.Threading

Public Class 公共模块Tests
    <Fact>
    Public Sub 延时_超过214748毫秒仍在等待()
        Dim 线程 As New Thread(Sub()
                                 Try
                                     公共模块.延时(300000)
                                 Catch ex As OverflowException
                                 End Try
                             End Sub) With {.IsBackground = True}
        线程.Start()
        Assert.False(线程.Join(500))
        线程.Abort()
    End Sub
End Class
