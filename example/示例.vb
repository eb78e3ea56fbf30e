''' <summary>
''' PcAPI 的示例：每个词调用一项功能
''' </summary>
Module 示例
    Sub Main(ByVal args As String())
        Select Case If(args.Length > 0, args(0), "")
            Case "image"
                Console.WriteLine(图形图像.文件是否为图片(args(1)))
            Case "rotate"
                Using pb As New PictureBox With {.Image = Image.FromFile(args(1))}
                    图形图像.图像旋转或翻转(pb, CByte(args(2)))
                    pb.Image.Save(args(3), Imaging.ImageFormat.Png)
                End Using
            Case "count"
                Console.WriteLine(各种禁止.禁止项目数(args(1)))
            Case "block"
                Select Case args(1)
                    Case "web" : 各种禁止.禁止打开网页()
                    Case "chat" : 各种禁止.禁止聊天()
                    Case "video" : 各种禁止.禁止网络视频()
                    Case "download" : 各种禁止.禁止下载()
                    Case "archive" : 各种禁止.禁止压缩文件()
                    Case "regedit" : 各种禁止.禁止运行注册表()
                End Select
            Case "password"
                Dim 框 As New 密码框 With {.Dock = DockStyle.Fill}
                Dim 窗体 As New Form With {.Text = "密码框"}
                窗体.Controls.Add(框)
                Application.Run(窗体)
                Console.WriteLine(框.TB.Text)
            Case "design"
                Using 设计面 As New DesignSurface(GetType(Form))
                    Dim 宿主 = CType(设计面.GetService(GetType(IDesignerHost)), IDesignerHost)
                    Dim 框 = CType(宿主.CreateComponent(GetType(密码框)), 密码框)
                    Console.WriteLine(宿主.GetDesigner(框).GetType().Name)
                    Console.WriteLine(框.TB.Site.Name)
                    Console.WriteLine(TypeDescriptor.GetProperties(框)("BackColor") IsNot Nothing)
                End Using
            Case Else
                Console.WriteLine("用法: image FILE | rotate FILE CODE OUT.png | count FLAGS | block web|chat|video|download|archive|regedit | password | design")
        End Select
    End Sub
End Module
