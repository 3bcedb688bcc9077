' Stand-in for the Bunifu UI library: the panel, the shapes control, the loader ring and the
' loader's Bloom colour entry.
Namespace Bunifu.UI.WinForms
    Public Class BunifuPanel
        Inherits Panel

        Public Property BorderColor As Color
        ''' <summary>
        ''' BorderRadius is never read, so the border is always a square-cornered rectangle, whereas
        ''' Bunifu's panel rounds its corners by this radius.
        ''' </summary>
        Public Property BorderRadius As Integer
        Public Property BorderThickness As Integer
        Public Property ShowBorders As Boolean

        Public Sub New()
            SetStyle(ControlStyles.ResizeRedraw, True)
        End Sub

        Public Property BackgroundColor As Color
            Get
                Return BackColor
            End Get
            Set(value As Color)
                BackColor = value
            End Set
        End Property

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            If ShowBorders AndAlso BorderThickness > 0 Then
                Using p As New Pen(BorderColor, BorderThickness)
                    e.Graphics.DrawRectangle(p, 0, 0, Width - 1, Height - 1)
                End Using
            End If
        End Sub
    End Class

    ''' <summary>A regular polygon (or star) of Sides corners, turned by Angle degrees.</summary>
    Public Class BunifuShapes
        Inherits Control

        Public Enum Shapes
            Square
            Pentagon
            Star
        End Enum

        Public Property Angle As Single
        Public Property BorderColor As Color = Color.DodgerBlue
        Public Property BorderThickness As Integer = 1
        Public Property FillColor As Color = Color.DodgerBlue
        Public Property FillShape As Boolean
        Public Property Shape As Shapes
        Public Property Sides As Integer = 5

        Public Sub New()
            SetStyle(ControlStyles.SupportsTransparentBackColor Or ControlStyles.ResizeRedraw Or
                     ControlStyles.OptimizedDoubleBuffer Or ControlStyles.UserPaint Or ControlStyles.AllPaintingInWmPaint, True)
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            Dim n = If(Shape = Shapes.Square, 4, Math.Max(3, Sides))
            Dim star = Shape = Shapes.Star
            Dim count = If(star, n * 2, n)
            Dim r = (Math.Min(Width, Height) - BorderThickness - 1) / 2.0
            Dim cx = Width / 2.0, cy = Height / 2.0
            Dim pts(count - 1) As PointF
            For i = 0 To count - 1
                Dim radius = If(star AndAlso i Mod 2 = 1, r / 2, r)
                Dim a = (Angle - 90 + i * 360.0 / count) * Math.PI / 180
                pts(i) = New PointF(CSng(cx + radius * Math.Cos(a)), CSng(cy + radius * Math.Sin(a)))
            Next
            e.Graphics.SmoothingMode = SmoothingMode.AntiAlias
            If FillShape Then
                Using b As New SolidBrush(FillColor)
                    e.Graphics.FillPolygon(b, pts)
                End Using
            End If
            Using p As New Pen(BorderColor, Math.Max(1, BorderThickness))
                e.Graphics.DrawPolygon(p, pts)
            End Using
            MyBase.OnPaint(e)
        End Sub
    End Class

    ''' <summary>One colour entry of a loader.</summary>
    Public Class Bloom
    End Class

    ''' <summary>The loading ring: a still arc in Color, Thickness wide.</summary>
    Public Class BunifuLoader
        Inherits Control

        Public Enum CapStyles
            Flat
            Round
        End Enum

        Public Enum RingStyles
            Arch
            Bounce
            Classic
            Continuous
            Dashed
            [Single]
            Solid
        End Enum

        Public Enum StylePresets
            None
            Bordered
            Dashed
            Line
            Material
            Pixel
        End Enum

        Public Property AllowStylePresets As Boolean
        Public Property CapStyle As CapStyles
        Public Property Color As Color = Color.DodgerBlue
        Public Property Colors As Bloom() = {}
        Public Property Customization As String
        Public Property DashWidth As Single
        Public Property Image As Image
        Public Property NoRounding As Boolean
        Public Property Preset As StylePresets
        Public Property RingStyle As RingStyles
        Public Property ShowText As Boolean
        Public Property Speed As Integer
        Public Property TextPadding As Padding
        Public Property Thickness As Integer = 3
        Public Property Transparent As Boolean

        Public Sub New()
            SetStyle(ControlStyles.SupportsTransparentBackColor Or ControlStyles.ResizeRedraw Or
                     ControlStyles.OptimizedDoubleBuffer Or ControlStyles.UserPaint Or ControlStyles.AllPaintingInWmPaint, True)
        End Sub

        ''' <summary>
        ''' Only Color, Thickness, CapStyle and ShowText are read, and the ring is a still
        ''' 270-degree arc. Bunifu's loader spins, and its look depends on Speed, RingStyle, Preset
        ''' and Colors, all of which are ignored in this stub.
        ''' </summary>
        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            Dim t = Math.Max(1, Thickness)
            Dim ring = New Rectangle(t, t, Width - 2 * t - 1, Height - 2 * t - 1)
            If ring.Width > 0 AndAlso ring.Height > 0 Then
                e.Graphics.SmoothingMode = SmoothingMode.AntiAlias
                Using p As New Pen(Color, t)
                    If CapStyle = CapStyles.Round Then p.StartCap = LineCap.Round : p.EndCap = LineCap.Round
                    e.Graphics.DrawArc(p, ring, -90, 270)
                End Using
            End If
            If ShowText Then TextRenderer.DrawText(e.Graphics, Text, Font, ClientRectangle, ForeColor)
            MyBase.OnPaint(e)
        End Sub
    End Class
End Namespace
