''' <summary>
''' 密码框：输入的内容以密码字符显示
''' </summary>
<System.ComponentModel.Designer(GetType(DSTextBoxDesigner))>
Public Class 密码框
    Inherits UserControl

    ''' <summary>
    ''' 填满控件的文本框，设计时以 TextBox1 的名称单独编辑
    ''' </summary>
    Public TB As New TextBox

    Public Sub New()
        TB.Dock = DockStyle.Fill
        TB.PasswordChar = "*"c
        Controls.Add(TB)
    End Sub
End Class
