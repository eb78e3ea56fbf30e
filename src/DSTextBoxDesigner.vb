' Design-time designer for 密码框. It lets the inner TextBox be edited directly on the design surface
' and hides a fixed list of properties from the Properties window.
Imports System.ComponentModel

Public Class DSTextBoxDesigner
    Inherits System.Windows.Forms.Design.ControlDesigner
    Private MyControl As 密码框
    Private FilterAttributes As String() = {"AutoValidate", "AutoScaleDimensions", "BindingContext", _
        "CurrentAutoScaleDimensions", "AutoScroll", "AutoScrollMargin", "AutoScrollPosition", _
        "AutoScrollMinSize", "DockPadding", "AllowDrop", "AutoScrollOffset", "BackColor", _
        "CausesValidation", "Margin", "MaximumSize", "MinimumSize", "TabIndex", "TabStop", _
        "UseWaitCursor", "PreferredSize", "Padding", "AutoSize", "AutoSizeMode", "BorderStyle", "Modifiers", "RightToLeft", _
        "AccessibleDescription", "AccessibleName", "AccessibleRole"}



    Public Overrides Sub Initialize(ByVal component As System.ComponentModel.IComponent)
        MyBase.Initialize(component)
        ' DirectCast throws if the component is not a 密码框, so this designer only works on that
        ' control.
        MyControl = DirectCast(component, 密码框)

        ' Exposes the child TB as "TextBox1" so it can be selected and edited; this relies on
        ' MyControl being set on the line above.
        EnableDesignMode(MyControl.TB, "TextBox1")


    End Sub

    ''' <summary>
    ''' 从设计器的属性窗口中隐藏 FilterAttributes 列出的属性
    ''' </summary>
    Protected Overrides Sub PreFilterProperties(ByVal properties As System.Collections.IDictionary)
        MyBase.PreFilterProperties(properties)
        For Each 属性名 As String In FilterAttributes
            ' Removing a name the dictionary lacks leaves it unchanged without an exception.
            properties.Remove(属性名)
        Next
    End Sub

End Class
