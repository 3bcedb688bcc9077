' Stand-in for the Guna.UI2.WinForms UI library: text box, check boxes, radio button, date picker
' and numeric box, each the WinForms control of the same kind.

Namespace Guna.UI2.WinForms
    Public Class Guna2TextBox
        Inherits TextBox

        Public Property Animated As Boolean
        Public Property BorderRadius As Integer
        Public ReadOnly Property DisabledState As New StateStyle
        Public ReadOnly Property FocusedState As New StateStyle
        Public ReadOnly Property HoverState As New StateStyle
        Public Property IconLeftSize As Size
        Public Property IconRight As Image
        Public Property IconRightSize As Size
        Public Property PlaceholderForeColor As Color
        Public Property PlaceholderText As String = ""

        Public Property DefaultText As String
            Get
                Return Text
            End Get
            Set(value As String)
                Text = value
            End Set
        End Property

        Public Property FillColor As Color
            Get
                Return BackColor
            End Get
            Set(value As Color)
                BackColor = value
            End Set
        End Property

        ' A text box can't show through: see-through colours are left out.
        Public Overrides Property BackColor As Color
            Get
                Return MyBase.BackColor
            End Get
            Set(value As Color)
                If value.A = 255 Then MyBase.BackColor = value
            End Set
        End Property

        ' WinForms raises TextChanged only when the text really changes; Mono's box raises it also when
        ' nothing changed (the designers' SelectedText = "", an empty AppendText), so frmChange's phone
        ' box emptied frmTransaction's note. The text last raised tells.
        Private lastText As String = ""

        Protected Overrides Sub OnTextChanged(e As EventArgs)
            If Text = lastText Then Return
            lastText = Text
            MyBase.OnTextChanged(e)
        End Sub
    End Class

    Public Class Guna2CheckBox
        Inherits CheckBox

        Public ReadOnly Property CheckedState As New StateStyle
        Public ReadOnly Property UncheckedState As New StateStyle
        Public Property TextRenderingHint As TextRenderingHint
    End Class

    Public Class Guna2CustomCheckBox
        Inherits CheckBox

        Public ReadOnly Property CheckedState As New StateStyle
        Public ReadOnly Property UncheckedState As New StateStyle
    End Class

    Public Class Guna2RadioButton
        Inherits RadioButton

        Public ReadOnly Property CheckedState As New StateStyle
        Public ReadOnly Property UncheckedState As New StateStyle
    End Class

    Public Class Guna2DateTimePicker
        Inherits DateTimePicker

        Public Property BorderRadius As Integer
        Public Property TextAlign As HorizontalAlignment

        Public Property FillColor As Color
            Get
                Return BackColor
            End Get
            Set(value As Color)
                BackColor = value
            End Set
        End Property

        ' The picker can't show through: see-through colours are left out.
        Public Overrides Property BackColor As Color
            Get
                Return MyBase.BackColor
            End Get
            Set(value As Color)
                If value.A = 255 Then MyBase.BackColor = value
            End Set
        End Property
    End Class

    Public Class Guna2NumericUpDown
        Inherits NumericUpDown

        Public Property BorderRadius As Integer

        ' Like the picker: see-through colours are left out (UC_SaleAndReturnInvoice's designer).
        Public Overrides Property BackColor As Color
            Get
                Return MyBase.BackColor
            End Get
            Set(value As Color)
                If value.A = 255 Then MyBase.BackColor = value
            End Set
        End Property
    End Class
End Namespace
