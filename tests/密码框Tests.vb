Public Class 密码框Tests
    <Fact>
    Public Sub 设计器_嵌套TB并隐藏属性()
        Using 设计面 As New DesignSurface(GetType(Form))
            Dim 宿主 = CType(设计面.GetService(GetType(IDesignerHost)), IDesignerHost)
            Dim 框 = CType(宿主.CreateComponent(GetType(密码框)), 密码框)
            Assert.IsType(Of DSTextBoxDesigner)(宿主.GetDesigner(框))
            Dim 嵌套 = CType(框.Site.GetService(GetType(INestedContainer)), INestedContainer)
            Assert.Same(框.TB, 嵌套.Components("TextBox1"))
            Dim 属性 = TypeDescriptor.GetProperties(框)
            Assert.Null(属性("BackColor"))
            Assert.Null(属性("TabIndex"))
            Assert.NotNull(属性("Text"))
        End Using
    End Sub

    <Fact>
    Public Sub 密码框_掩盖输入()
        Using 框 As New 密码框
            框.TB.Text = "秘密123"
            Assert.Equal("秘密123", 框.TB.Text)
            Assert.NotEqual(ChrW(0), 框.TB.PasswordChar)
        End Using
    End Sub
End Class
