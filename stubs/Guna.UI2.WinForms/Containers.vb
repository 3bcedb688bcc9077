' Stand-in for the Guna.UI2.WinForms UI library: panels, group box and tab control, each a
' WinForms Panel or TabControl; FillColor is the BackColor.

Namespace Guna.UI2.WinForms
    Public Class Guna2Panel
        Inherits Panel

        ''' <summary>
        ''' Stored but never drawn: unlike Guna's panel, no border or rounded corners appear.
        ''' </summary>
        Public Property BorderColor As Color
        Public Property BorderRadius As Integer
        Public Property CustomBorderThickness As Padding

        Public Sub New()
            SetStyle(ControlStyles.SupportsTransparentBackColor, True)
        End Sub

        Public Property FillColor As Color
            Get
                Return BackColor
            End Get
            Set(value As Color)
                BackColor = value
            End Set
        End Property
    End Class

    Public Class Guna2GradientPanel
        Inherits Guna2Panel

        ''' <summary>
        ''' Not painted; the panel shows only FillColor, not Guna's gradient.
        ''' </summary>
        Public Property FillColor2 As Color
    End Class

    Public Class Guna2CustomGradientPanel
        Inherits Guna2Panel
    End Class

    ''' <summary>A panel that shows its Text as a title along its top edge.</summary>
    Public Class Guna2GroupBox
        Inherits Guna2Panel

        Public Property CustomBorderColor As Color

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim fore = If(ForeColor.A = 255, ForeColor, SystemColors.ControlText)
            Dim flags = TextFormatFlags.Top Or If(RightToLeft = RightToLeft.Yes, TextFormatFlags.Right, TextFormatFlags.Left)
            TextRenderer.DrawText(e.Graphics, Text, Font, New Rectangle(8, 8, Width - 16, Font.Height + 4), fore, flags)
        End Sub
    End Class

    Public Class Guna2TabControl
        Inherits TabControl

        Public ReadOnly Property TabButtonHoverState As New StateStyle
        Public ReadOnly Property TabButtonIdleState As New StateStyle
        Public ReadOnly Property TabButtonSelectedState As New StateStyle
        Public Property TabButtonSize As Size
        Public Property TabMenuBackColor As Color
        Public Property TabMenuOrientation As TabMenuOrientation
    End Class
End Namespace
