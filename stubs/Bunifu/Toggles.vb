' Stand-in for the Bunifu UI library: the check box and the two toggle switches. Each keeps its
' Checked state, flips it on a click and raises CheckedChanged when it changes.
Namespace Bunifu.UI.WinForms
    Public Class BunifuCheckBox
        Inherits Control

        Public Enum BindingControlPositions
            Left
            Right
        End Enum

        Public Enum CheckBoxStyles
            Bunifu
            Dotnet20
        End Enum

        Public Enum CheckStates
            Checked
            Unchecked
            Indeterminate
        End Enum

        ''' <summary>Colours and widths of the box in one of its states.</summary>
        Public Class CheckBoxState
            Public Property BorderColor As Color
            Public Property BorderRadius As Integer
            Public Property BorderThickness As Integer = 1
            Public Property CheckBoxColor As Color
            Public Property CheckmarkColor As Color = Color.White
            Public Property CheckmarkThickness As Integer = 2
        End Class

        Public Class CheckedChangedEventArgs
            Inherits EventArgs

            Public ReadOnly Property Checked As Boolean
            Public ReadOnly Property CheckState As CheckStates

            Public Sub New(checked As Boolean, state As CheckStates)
                Me.Checked = checked
                CheckState = state
            End Sub
        End Class

        Public Event CheckedChanged As EventHandler(Of CheckedChangedEventArgs)

        Private _checked As Boolean

        Public Property AllowBindingControlAnimation As Boolean
        Public Property AllowBindingControlColorChanges As Boolean
        Public Property AllowBindingControlLocation As Boolean
        Public Property AllowCheckBoxAnimation As Boolean
        Public Property AllowCheckmarkAnimation As Boolean
        Public Property AllowOnHoverStates As Boolean
        Public Property AutoCheck As Boolean = True
        Public Property BindingControlPosition As BindingControlPositions
        Public Property BorderRadius As Integer
        Public Property CustomCheckmarkImage As Image
        ''' <summary>
        ''' AllowOnHoverStates, OnHoverChecked and OnHoverUnchecked are never read, and the
        ''' animation switches are ignored as well. The box looks the same whether or not the
        ''' pointer is over it and changes at once, unlike in Bunifu's check box.
        ''' </summary>
        Public ReadOnly Property OnCheck As New CheckBoxState With {.BorderColor = Color.DodgerBlue, .CheckBoxColor = Color.DodgerBlue}
        Public ReadOnly Property OnDisable As New CheckBoxState With {.BorderColor = Color.LightGray, .CheckBoxColor = Color.LightGray}
        Public ReadOnly Property OnHoverChecked As New CheckBoxState
        Public ReadOnly Property OnHoverUnchecked As New CheckBoxState
        Public ReadOnly Property OnUncheck As New CheckBoxState With {.BorderColor = Color.DarkGray, .CheckBoxColor = Color.White}
        Public Property Style As CheckBoxStyles
        Public Property ThreeState As Boolean
        Public Property ToolTipText As String

        Public Sub New()
            SetStyle(ControlStyles.SupportsTransparentBackColor Or ControlStyles.ResizeRedraw Or
                     ControlStyles.OptimizedDoubleBuffer Or ControlStyles.UserPaint Or ControlStyles.AllPaintingInWmPaint, True)
        End Sub

        Public Property Checked As Boolean
            Get
                Return _checked
            End Get
            Set(value As Boolean)
                If _checked = value Then Return
                _checked = value
                Invalidate()
                RaiseEvent CheckedChanged(Me, New CheckedChangedEventArgs(value, CheckState))
            End Set
        End Property

        Public Property CheckState As CheckStates
            Get
                Return If(_checked, CheckStates.Checked, CheckStates.Unchecked)
            End Get
            Set(value As CheckStates)
                ' ThreeState is never read and Indeterminate becomes unchecked, so CheckState can
                ' only read back Checked or Unchecked, unlike Bunifu's check box, which keeps an
                ' Indeterminate state.
                Checked = value = CheckStates.Checked
            End Set
        End Property

        Protected Overrides Sub OnClick(e As EventArgs)
            If AutoCheck Then Checked = Not Checked
            MyBase.OnClick(e)
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            Dim state = If(Not Enabled, OnDisable, If(_checked, OnCheck, OnUncheck))
            Dim side = Math.Min(Width, Height) - 1
            Dim box = New Rectangle(0, 0, side, side)
            Using b As New SolidBrush(state.CheckBoxColor), p As New Pen(state.BorderColor, Math.Max(1, state.BorderThickness))
                e.Graphics.FillRectangle(b, box)
                e.Graphics.DrawRectangle(p, box)
            End Using
            If _checked Then
                Using p As New Pen(OnCheck.CheckmarkColor, Math.Max(1, OnCheck.CheckmarkThickness))
                    e.Graphics.DrawLines(p, {New Point(side \ 5, side \ 2), New Point(side * 2 \ 5, side * 3 \ 4), New Point(side * 4 \ 5, side \ 4)})
                End Using
            End If
            MyBase.OnPaint(e)
        End Sub
    End Class

    Public Class BunifuToggleSwitch
        Inherits Control

        ''' <summary>Colours and shape of the switch in one of its states.</summary>
        Public Class ToggleState
            Public Property BackColor As Color
            Public Property BackColorInner As Color
            Public Property BorderColor As Color
            Public Property BorderColorInner As Color
            Public Property BorderRadius As Integer
            Public Property BorderRadiusInner As Integer
            Public Property BorderThickness As Integer
            Public Property BorderThicknessInner As Integer
        End Class

        Public Event CheckedChanged As EventHandler

        Private _checked As Boolean

        ''' <summary>
        ''' Animation and AnimationSpeed are only stored, so the thumb jumps straight to its new
        ''' side when Checked changes, whereas Bunifu's toggle switch slides it.
        ''' </summary>
        Public Property Animation As Integer
        Public Property AnimationSpeed As Integer
        Public Property InnerCirclePadding As Integer
        Public Property ThumbMargin As Integer
        Public Property ToggleStateDisabled As New ToggleState With {.BackColor = Color.DarkGray, .BackColorInner = Color.White}
        Public Property ToggleStateOff As New ToggleState With {.BackColor = Color.Gray, .BackColorInner = Color.White}
        Public Property ToggleStateOn As New ToggleState With {.BackColor = Color.DodgerBlue, .BackColorInner = Color.White}

        Public Sub New()
            SetStyle(ControlStyles.SupportsTransparentBackColor Or ControlStyles.ResizeRedraw Or
                     ControlStyles.OptimizedDoubleBuffer Or ControlStyles.UserPaint Or ControlStyles.AllPaintingInWmPaint, True)
        End Sub

        Public Property Checked As Boolean
            Get
                Return _checked
            End Get
            Set(value As Boolean)
                If _checked = value Then Return
                _checked = value
                Invalidate()
                RaiseEvent CheckedChanged(Me, EventArgs.Empty)
            End Set
        End Property

        Public Property Value As Boolean
            Get
                Return Checked
            End Get
            Set(value As Boolean)
                Checked = value
            End Set
        End Property

        Protected Overrides Sub OnClick(e As EventArgs)
            Checked = Not Checked
            MyBase.OnClick(e)
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            Dim state = If(Not Enabled, ToggleStateDisabled, If(_checked, ToggleStateOn, ToggleStateOff))
            PaintSwitch(e.Graphics, ClientRectangle, _checked, state.BackColor, state.BackColorInner)
            MyBase.OnPaint(e)
        End Sub

        ''' <summary>Draws a track in back with a round thumb in thumb, right when on.</summary>
        Friend Shared Sub PaintSwitch(g As Graphics, area As Rectangle, isOn As Boolean, back As Color, thumb As Color)
            g.SmoothingMode = SmoothingMode.AntiAlias
            Dim h = area.Height - 1
            If h <= 0 OrElse area.Width <= h Then Return
            Using b As New SolidBrush(back), path As New GraphicsPath()
                path.AddArc(0, 0, h, h, 90, 180)
                path.AddArc(area.Width - 1 - h, 0, h, h, 270, 180)
                path.CloseFigure()
                g.FillPath(b, path)
            End Using
            Dim d = h - 6
            Using b As New SolidBrush(thumb)
                g.FillEllipse(b, If(isOn, area.Width - 4 - d, 3), 3, d, d)
            End Using
        End Sub
    End Class

    Public Class BunifuToggleSwitch2
        Inherits Control

        Public Enum SwitchStyles
            Circle
            CircleRipple
            Circular
            [Default]
            DotStyle
            Ellipse
            Gradient
            Ios
            Line
            Rect
            Rounded
            Solid
            Style1
        End Enum

        Public Event CheckedChanged As EventHandler

        Private _checked As Boolean

        Public Property CheckedBackColor As Color = Color.DodgerBlue
        Public Property CheckedSwitchColor As Color = Color.White
        ''' <summary>
        ''' Both switch styles are stored but not read, so every style paints the same rounded track
        ''' and round thumb, unlike Bunifu's switch, whose styles change how it looks.
        ''' </summary>
        Public Property CheckedSwitchStyle As SwitchStyles
        Public Property OutlineThickness As Integer
        Public Property UncheckedBackColor As Color = Color.Gray
        Public Property UncheckedSwitchColor As Color = Color.White
        Public Property UncheckedSwitchStyle As SwitchStyles

        Public Sub New()
            SetStyle(ControlStyles.SupportsTransparentBackColor Or ControlStyles.ResizeRedraw Or
                     ControlStyles.OptimizedDoubleBuffer Or ControlStyles.UserPaint Or ControlStyles.AllPaintingInWmPaint, True)
        End Sub

        Public Property Checked As Boolean
            Get
                Return _checked
            End Get
            Set(value As Boolean)
                If _checked = value Then Return
                _checked = value
                Invalidate()
                RaiseEvent CheckedChanged(Me, EventArgs.Empty)
            End Set
        End Property

        Protected Overrides Sub OnClick(e As EventArgs)
            Checked = Not Checked
            MyBase.OnClick(e)
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            Dim back = If(Not Enabled, Color.DarkGray, If(_checked, CheckedBackColor, UncheckedBackColor))
            BunifuToggleSwitch.PaintSwitch(e.Graphics, ClientRectangle, _checked, back, If(_checked, CheckedSwitchColor, UncheckedSwitchColor))
            MyBase.OnPaint(e)
        End Sub
    End Class
End Namespace
