' WinForms 在 Mono 下不是线程安全的，测试逐个运行
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class 图形图像Tests
    Private ReadOnly 标记色 As Color = Color.FromArgb(255, 255, 0, 0)

    ''' <summary>
    ''' 3×2 的图片，左上角一个标记像素
    ''' </summary>
    Private Function 标记图片() As Bitmap
        Dim bmp As New Bitmap(3, 2)
        bmp.SetPixel(0, 0, 标记色)
        Return bmp
    End Function

    <Fact>
    Public Sub 文件是否为图片_只认图片()
        Dim 目录 = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Directory.CreateDirectory(目录)
        Try
            Dim 图片 = Path.Combine(目录, "a.png")
            标记图片().Save(图片, Imaging.ImageFormat.Png)
            Dim 文本 = Path.Combine(目录, "a.txt")
            File.WriteAllText(文本, "不是图片")
            Assert.True(图形图像.文件是否为图片(图片))
            Assert.False(图形图像.文件是否为图片(文本))
            Assert.False(图形图像.文件是否为图片(Path.Combine(目录, "没有.png")))
        Finally
            Directory.Delete(目录, True)
        End Try
    End Sub

    <Fact>
    Public Sub 图像旋转或翻转_7旋转90度()
        Using pb As New PictureBox With {.Image = 标记图片()}
            图形图像.图像旋转或翻转(pb, 7)
            Dim bmp = CType(pb.Image, Bitmap)
            Assert.Equal(New Size(2, 3), bmp.Size)
            ' 顺时针转90度：左上角到了右上角
            Assert.Equal(标记色.ToArgb(), bmp.GetPixel(1, 0).ToArgb())
            Assert.NotEqual(标记色.ToArgb(), bmp.GetPixel(0, 0).ToArgb())
        End Using
    End Sub

    <Fact>
    Public Sub 图像旋转或翻转_无效参数或无图片时不变()
        Using pb As New PictureBox With {.Image = 标记图片()}
            图形图像.图像旋转或翻转(pb, 17)
            Dim bmp = CType(pb.Image, Bitmap)
            Assert.Equal(New Size(3, 2), bmp.Size)
            Assert.Equal(标记色.ToArgb(), bmp.GetPixel(0, 0).ToArgb())
        End Using
        Using 空 As New PictureBox
            图形图像.图像旋转或翻转(空, 7)
            Assert.Null(空.Image)
        End Using
    End Sub
End Class
