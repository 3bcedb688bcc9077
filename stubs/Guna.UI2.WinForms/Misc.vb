' Stand-in for the Guna.UI2.WinForms UI library: control box, chip, shapes, picture box,
' progress bar and progress indicator.

Namespace Guna.UI2.WinForms
    ''' <summary>Closes, minimises or maximises (and restores) its form, as ControlBoxType says.</summary>
    Public Class Guna2ControlBox
        Inherits Control

        Public Property ControlBoxType As Enums.ControlBoxType = Enums.ControlBoxType.CloseBox
        Public Property CustomIconSize As Single
        Public Property IconColor As Color = Color.White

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

        Protected Overrides Sub OnClick(e As EventArgs)
            MyBase.OnClick(e)
            Dim frm = FindForm()
            If frm Is Nothing Then Return
            Select Case ControlBoxType
                Case Enums.ControlBoxType.CloseBox : frm.Close()
                Case Enums.ControlBoxType.MinimizeBox : frm.WindowState = FormWindowState.Minimized
                Case Enums.ControlBoxType.MaximizeBox
                    frm.WindowState = If(frm.WindowState = FormWindowState.Maximized, FormWindowState.Normal, FormWindowState.Maximized)
            End Select
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            ' Draws letters instead of Guna's icons, and CustomIconSize is ignored.
            Dim glyph = If(ControlBoxType = Enums.ControlBoxType.CloseBox, "X", If(ControlBoxType = Enums.ControlBoxType.MinimizeBox, "_", "[]"))
            TextRenderer.DrawText(e.Graphics, glyph, Font, ClientRectangle, IconColor, TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter)
        End Sub
    End Class

    Public Class Guna2Chip
        Inherits Label

        Public Property AutoRoundedCorners As Boolean
        Public Property BorderColor As Color
        Public Property BorderRadius As Integer
        Public Property BorderThickness As Integer
        Public Property IsClosable As Boolean

        Public Property FillColor As Color
            Get
                Return BackColor
            End Get
            Set(value As Color)
                BackColor = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Paints nothing because no property here is drawn, while Guna's control draws the chosen
    ''' shape.
    ''' </summary>
    Public Class Guna2Shapes
        Inherits Control

        Public Property BorderColor As Color
        Public Property BorderThickness As Integer
        Public Property FillColor As Color
        Public Property LineOrientation As Orientation
        Public Property LineThickness As Integer
        Public Property PolygonSkip As Integer
        Public Property Rotate As Single
        Public Property RoundedRadius As Integer
        Public Property Shape As Enums.ShapeType
        Public Property Zoom As Integer
    End Class

    Public Class Guna2PictureBox
        Inherits PictureBox

        Public Property FillColor As Color
        ''' <summary>
        ''' Kept, but the image is never rotated, unlike in Guna.
        ''' </summary>
        Public Property ImageRotate As Integer
    End Class

    Public Class Guna2ProgressBar
        Inherits ProgressBar

        ' The designers give it a transparent BackColor (StatisticCard).
        Public Sub New()
            SetStyle(ControlStyles.SupportsTransparentBackColor, True)
        End Sub

        Public Property BorderRadius As Integer
        ''' <summary>
        ''' Not used: the bar keeps the plain WinForms look instead of Guna's coloured bar.
        ''' </summary>
        Public Property ProgressColor As Color
        Public Property ProgressColor2 As Color
        Public Property TextRenderingHint As TextRenderingHint
    End Class

    Public Class Guna2ProgressIndicator
        Inherits Control
    End Class
End Namespace
