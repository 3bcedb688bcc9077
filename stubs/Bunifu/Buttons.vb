' Stand-in for the Bunifu UI library: the buttons. BunifuIconButton and BunifuFlatButton are plain
' controls that paint a filled face with their image/text and raise Click; BunifuImageButton is a
' PictureBox.
Namespace Bunifu.UI.WinForms.BunifuButton
    Public Class BunifuIconButton
        Inherits Control

        Public Enum BorderStyles
            Solid
            Dash
            Dot
            Round
        End Enum

        Public Enum ButtonStyles
            Solid
            Round
            Rounded
            RoundedEdges
            Circular
            Border
            Bunifu
            Dense
            Docked
            Fade
            Fill
            Flat
            Glassy
            Iconified
            Material
            Plain
            PredefinedColors
            Regular
            Alternative_Checkable
        End Enum

        ''' <summary>Which corners are rounded.</summary>
        Public Class BorderEdges
            Public Property TopLeft As Boolean = True
            Public Property TopRight As Boolean = True
            Public Property BottomLeft As Boolean = True
            Public Property BottomRight As Boolean = True
        End Class

        Private _image As Image

        Public Property AllowAnimations As Boolean
        Public Property AllowBorderColorChanges As Boolean
        Public Property AllowMouseEffects As Boolean
        Public Property AnimationSpeed As Integer
        Public Property BorderRadius As Integer
        Public Property BorderStyle As BorderStyles
        Public Property BorderThickness As Integer
        Public Property ColorContrastOnClick As Integer
        ''' <summary>
        ''' AllowMouseEffects and the hover and click contrast values are stored but never read, so
        ''' this stub's face colour never changes with the mouse, unlike the Bunifu icon button,
        ''' which shifts its colour on hover and click by these amounts.
        ''' </summary>
        Public Property ColorContrastOnHover As Integer
        Public Property CustomizableEdges As New BorderEdges
        Public Property DialogResult As DialogResult
        Public Property ImageMargin As Padding
        Public Property RoundBorders As Boolean
        Public Property ShowBorders As Boolean
        Public Property Style As ButtonStyles

        Public Sub New()
            SetStyle(ControlStyles.SupportsTransparentBackColor Or ControlStyles.ResizeRedraw Or
                     ControlStyles.OptimizedDoubleBuffer Or ControlStyles.UserPaint Or ControlStyles.AllPaintingInWmPaint, True)
            Cursor = Cursors.Hand
        End Sub

        Private _backgroundColor As Color = Color.DodgerBlue
        Private _borderColor As Color

        Public Property BackgroundColor As Color
            Get
                Return _backgroundColor
            End Get
            Set(value As Color)
                _backgroundColor = value
                Invalidate()
            End Set
        End Property

        Public Property BorderColor As Color
            Get
                Return _borderColor
            End Get
            Set(value As Color)
                _borderColor = value
                Invalidate()
            End Set
        End Property

        Public Property Image As Image
            Get
                Return _image
            End Get
            Set(value As Image)
                _image = value
                Invalidate()
            End Set
        End Property

        Public Sub PerformClick()
            If Enabled Then OnClick(EventArgs.Empty)
        End Sub

        Protected Overrides Sub OnClick(e As EventArgs)
            If DialogResult <> DialogResult.None Then
                Dim form = FindForm()
                If form IsNot Nothing Then form.DialogResult = DialogResult
            End If
            MyBase.OnClick(e)
        End Sub

        Protected Overrides Sub OnEnabledChanged(e As EventArgs)
            Invalidate()
            MyBase.OnEnabledChanged(e)
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            Dim face = ClientRectangle
            face.Width -= 1
            face.Height -= 1
            Dim fill = If(Enabled, BackgroundColor, Color.DarkGray)
            e.Graphics.SmoothingMode = SmoothingMode.AntiAlias
            Using b As New SolidBrush(fill)
                e.Graphics.FillEllipse(b, face)
            End Using
            If ShowBorders AndAlso BorderThickness > 0 Then
                Using p As New Pen(BorderColor, BorderThickness)
                    e.Graphics.DrawEllipse(p, face)
                End Using
            End If
            If _image IsNot Nothing Then
                Dim area = Rectangle.Inflate(ClientRectangle, -Math.Max(4, ImageMargin.Left), -Math.Max(4, ImageMargin.Top))
                Dim side = Math.Min(area.Width, area.Height)
                If side > 0 Then
                    e.Graphics.DrawImage(_image, area.Left + (area.Width - side) \ 2, area.Top + (area.Height - side) \ 2, side, side)
                End If
            End If
            MyBase.OnPaint(e)
        End Sub
    End Class
End Namespace

Namespace Bunifu.Framework.UI
    ''' <summary>A flat coloured button with an icon and a text; as a tab it stays selected.</summary>
    Public Class BunifuFlatButton
        Inherits Control

        Private _selected As Boolean
        Private hovering As Boolean

        Public Property Activecolor As Color = Color.FromArgb(0, 122, 204)
        Public Property BorderRadius As Integer
        Public Property DisabledColor As Color = Color.Gray
        Public Property IconMarginLeft As Integer
        Public Property IconMarginRight As Integer
        Public Property IconRightVisible As Boolean
        Public Property IconRightZoom As Double
        Public Property IconVisible As Boolean = True
        Public Property IconZoom As Double
        Public Property Iconcolor As Color
        Public Property Iconimage As Image
        Public Property Iconimage_Selected As Image
        Public Property Iconimage_right As Image
        Public Property Iconimage_right_Selected As Image
        Public Property IsTab As Boolean
        Public Property Normalcolor As Color = Color.FromArgb(74, 159, 213)
        Public Property OnHoverTextColor As Color = Color.White
        Public Property OnHovercolor As Color = Color.FromArgb(0, 122, 204)
        Public Property TextAlign As ContentAlignment = ContentAlignment.MiddleLeft
        Public Property TextFont As Font
        Public Property Textcolor As Color = Color.White

        Public Sub New()
            SetStyle(ControlStyles.SupportsTransparentBackColor Or ControlStyles.ResizeRedraw Or
                     ControlStyles.OptimizedDoubleBuffer Or ControlStyles.UserPaint Or ControlStyles.AllPaintingInWmPaint, True)
        End Sub

        Public Property ButtonText As String
            Get
                Return Text
            End Get
            Set(value As String)
                Text = value
                Invalidate()
            End Set
        End Property

        Public Property selected As Boolean
            Get
                Return _selected
            End Get
            Set(value As Boolean)
                _selected = value
                Invalidate()
            End Set
        End Property

        Protected Overrides Sub OnClick(e As EventArgs)
            If IsTab AndAlso Parent IsNot Nothing Then
                For Each other In Parent.Controls.OfType(Of BunifuFlatButton)()
                    If other.IsTab Then other.selected = other Is Me
                Next
            End If
            MyBase.OnClick(e)
        End Sub

        Protected Overrides Sub OnMouseEnter(e As EventArgs)
            hovering = True
            Invalidate()
            MyBase.OnMouseEnter(e)
        End Sub

        Protected Overrides Sub OnMouseLeave(e As EventArgs)
            hovering = False
            Invalidate()
            MyBase.OnMouseLeave(e)
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            Dim back = If(Not Enabled, DisabledColor, If(_selected, Activecolor, If(hovering, OnHovercolor, Normalcolor)))
            Using b As New SolidBrush(back)
                e.Graphics.FillRectangle(b, ClientRectangle)
            End Using
            Dim textLeft = 8
            Dim icon = If(_selected AndAlso Iconimage_Selected IsNot Nothing, Iconimage_Selected, Iconimage)
            If IconVisible AndAlso icon IsNot Nothing Then
                ' The icon side is fixed at the height less 8 and IconZoom is ignored, unlike the
                ' Bunifu flat button, which sizes its icon by IconZoom.
                Dim side = Height - 8
                e.Graphics.DrawImage(icon, IconMarginLeft + 4, 4, side, side)
                textLeft = IconMarginLeft + side + 12
            End If
            Dim iconRight = If(_selected AndAlso Iconimage_right_Selected IsNot Nothing, Iconimage_right_Selected, Iconimage_right)
            Dim textRight = Width - 8
            If IconRightVisible AndAlso iconRight IsNot Nothing Then
                Dim side = Height - 8
                textRight = Width - IconMarginRight - side - 4
                e.Graphics.DrawImage(iconRight, textRight, 4, side, side)
            End If
            Dim flags = TextFormatFlags.VerticalCenter Or TextFormatFlags.SingleLine Or TextFormatFlags.EndEllipsis
            Select Case TextAlign
                Case ContentAlignment.MiddleCenter, ContentAlignment.TopCenter, ContentAlignment.BottomCenter
                    flags = flags Or TextFormatFlags.HorizontalCenter
                Case ContentAlignment.MiddleRight, ContentAlignment.TopRight, ContentAlignment.BottomRight
                    flags = flags Or TextFormatFlags.Right
            End Select
            Dim area = New Rectangle(textLeft, 0, Math.Max(0, textRight - textLeft), Height)
            TextRenderer.DrawText(e.Graphics, Text, If(TextFont, Font), area, If(hovering, OnHoverTextColor, Textcolor), flags)
            MyBase.OnPaint(e)
        End Sub
    End Class

    ''' <summary>A PictureBox used as a button.</summary>
    Public Class BunifuImageButton
        Inherits PictureBox

        ''' <summary>
        ''' ImageActive and Zoom are only stored here, so this stub keeps the same Image under the
        ''' pointer and never scales it, unlike the Bunifu image button, which swaps to ImageActive
        ''' and zooms by Zoom on hover.
        ''' </summary>
        Public Property ImageActive As Image
        Public Property Zoom As Integer

        Public Sub New()
            Cursor = Cursors.Hand
        End Sub
    End Class
End Namespace
