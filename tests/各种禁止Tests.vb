Public Class 各种禁止Tests
    <Fact>
    Public Sub 禁止项目数_数选中的项()
        Assert.Equal(4, 各种禁止.禁止项目数("1|0|1|1|0|0|0|0|0|0|1"))
    End Sub

    ''' <summary>
    ''' 把 /bin/sleep 复制成指定名字的程序并启动
    ''' </summary>
    Private Function 启动(ByVal 目录 As String, ByVal 名字 As String) As Process
        Dim 路径 = Path.Combine(目录, 名字)
        File.Copy("/bin/sleep", 路径)
        Return Process.Start(New ProcessStartInfo(路径, "60") With {.UseShellExecute = False})
    End Function

    <Fact>
    Public Sub 禁止聊天_只结束聊天工具()
        Dim 目录 = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Directory.CreateDirectory(目录)
        Dim 聊天 = 启动(目录, "QQ")
        Dim 其他 = 启动(目录, "PcAPITestKeep")
        Try
            Threading.Thread.Sleep(300)
            各种禁止.禁止聊天()
            Assert.True(聊天.WaitForExit(5000))
            Assert.False(其他.HasExited)
        Finally
            If Not 聊天.HasExited Then 聊天.Kill()
            其他.Kill()
            其他.WaitForExit()
            Directory.Delete(目录, True)
        End Try
    End Sub
End Class
