' Stand-in for the Guna.UI2.WinForms UI library: the non-visual components (drag control,
' message dialog, notification paint).
Namespace Guna.UI2.WinForms
    ''' <summary>Dragging TargetControl with the left button moves the form it is on.</summary>
    Public Class Guna2DragControl
        Inherits Component

        Private _target As Control
        Private lastPos As Point

        ''' <summary>
        ''' Kept but ignored: unlike Guna's control, the dragged form never turns see-through.
        ''' </summary>
        Public Property DockIndicatorTransparencyValue As Double
        Public Property UseTransparentDrag As Boolean

        Public Sub New()
        End Sub

        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub

        Public Property TargetControl As Control
            Get
                Return _target
            End Get
            Set(value As Control)
                If _target IsNot Nothing Then
                    RemoveHandler _target.MouseDown, AddressOf Target_MouseDown
                    RemoveHandler _target.MouseMove, AddressOf Target_MouseMove
                End If
                _target = value
                If _target IsNot Nothing Then
                    AddHandler _target.MouseDown, AddressOf Target_MouseDown
                    AddHandler _target.MouseMove, AddressOf Target_MouseMove
                End If
            End Set
        End Property

        Private Sub Target_MouseDown(sender As Object, e As MouseEventArgs)
            If e.Button = MouseButtons.Left Then lastPos = Control.MousePosition
        End Sub

        Private Sub Target_MouseMove(sender As Object, e As MouseEventArgs)
            Dim frm = _target.FindForm()
            If e.Button <> MouseButtons.Left OrElse frm Is Nothing Then Return
            Dim pos = Control.MousePosition
            frm.Location = New Point(frm.Left + pos.X - lastPos.X, frm.Top + pos.Y - lastPos.Y)
            lastPos = pos
        End Sub
    End Class

    ''' <summary>
    ''' Only holds settings; Guna's dialog has a Show method that displays the message, and this one
    ''' has none.
    ''' </summary>
    Public Class Guna2MessageDialog
        Inherits Component

        Public Property Buttons As MessageDialogButtons
        Public Property Caption As String
        Public Property Icon As MessageDialogIcon
        Public Property Parent As Form
        Public Property Style As MessageDialogStyle
        Public Property Text As String
    End Class

    Public Class Guna2NotificationPaint
        Inherits Component
    End Class
End Namespace
