' Stand-in for the Guna.UI2.WinForms UI library: the buttons, plain WinForms Buttons whose
' FillColor is their BackColor.

Namespace Guna.UI2.WinForms
    Public Class Guna2Button
        Inherits Button

        ''' <summary>
        ''' Guna keeps FillColor apart from BackColor; here setting one sets the other.
        ''' </summary>
        Public Property FillColor As Color
            Get
                Return BackColor
            End Get
            Set(value As Color)
                BackColor = value
            End Set
        End Property
    End Class

    Public Class Guna2CircleButton
        Inherits Guna2Button

        Public ReadOnly Property DisabledState As New StateStyle
        Public ReadOnly Property ShadowDecoration As New ShadowDecoration
        Public Property ImageSize As Size
    End Class

    Public Class Guna2GradientButton
        Inherits Guna2Button

        Public ReadOnly Property DisabledState As New StateStyle
        Public Property BorderRadius As Integer
        Public Property FillColor2 As Color
    End Class
End Namespace
