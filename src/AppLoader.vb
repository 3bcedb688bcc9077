' Shows a small red dashed spinner inside a transparent box that starts hidden. The box is placed
' over the centre of any control when shown, and the spinner stays centred whenever the box is
' resized.
Imports System.Drawing.Drawing2D
Imports Bunifu.UI.WinForms


Public Class AppLoader
    Inherits UserControl

    Private ReadOnly spinner As New BunifuLoader()

    Public Sub New()
        Me.DoubleBuffered = True
        ' The 30x30 box with a 28x28 spinner gives (30-28)\2 = 1 pixel of inset on each side.
        Me.Size = New Size(30, 30)
        Me.BackColor = Color.Transparent

        With spinner
            .AllowStylePresets = True
            .CapStyle = BunifuLoader.CapStyles.Round
            .Color = Color.Red
            .DashWidth = 0.5F
            .RingStyle = BunifuLoader.RingStyles.Dashed
            .Transparent = True
            .Size = New Size(28, 28)
        End With

        Me.Controls.Add(spinner)

        CenterSpinner()

        ' This keeps the spinner centred after any later change to the control's size.
        AddHandler Me.Resize, Sub(___, __) CenterSpinner()

        Me.Visible = False
    End Sub

    Private Sub CenterSpinner()
        spinner.Location = New Point(
        (Me.Width - spinner.Width) \ 2,
        (Me.Height - spinner.Height) \ 2
    )
    End Sub

    Public Property LoaderColor As Color
        Get
            Return spinner.Color
        End Get
        Set(value As Color)
            spinner.Color = value
        End Set
    End Property

    Public Property LoaderBoxSize As Size
        Get
            Return Me.Size
        End Get
        Set(value As Size)
            Me.Size = value
            CenterSpinner()
        End Set
    End Property

    Public Sub ShowAt(target As Control)
        Me.Anchor = target.Anchor

        ' Location is in parent coordinates, so the loader must share the target's parent. For
        ' example, a target at (100,50) sized 200x100 puts a 30x30 loader at (185,85).
        Me.Location = New Point(
            target.Left + (target.Width - Me.Width) \ 2,
            target.Top + (target.Height - Me.Height) \ 2)
        Me.BringToFront()
        Me.Visible = True
    End Sub

    Public Sub HideLoader()
        Me.Visible = False
    End Sub

End Class
