' Stand-in for the Bunifu UI library: the non-visual components (snackbar, rounded corners, drag
' control).
Namespace Bunifu.UI.WinForms
    ''' <summary>Shows a short message in a small borderless window at the bottom of its owner,
    ''' closed by its timer or by a click.</summary>
    Public Class BunifuSnackbar
        Inherits Component

        Public Enum Hosts
            FormOwner
            MainForm
            Form
            Custom
            [Default]
            Dynamic
            FirstChildOfForm
            None
            QStyle
            Bottom
            BottomLeft
            BottomRight
            TopCenter
        End Enum

        Public Enum MessageTypes
            Information
            Success
            Warning
            [Error]
        End Enum

        Public Enum Positions
            TopLeft
            TopCenter
            TopRight
            MiddleLeft
            MiddleCenter
            MiddleRight
            BottomLeft
            BottomCenter
            BottomRight
        End Enum

        Public Enum SnackbarResult
            AutoClosed
            UserClosed
            ActionClicked
        End Enum

        ''' <summary>Look of the message window for one message type.</summary>
        Public Class MessageOptions
            Public Property ActionBackColor As Color
            Public Property ActionBorderColor As Color
            Public Property ActionBorderRadius As Integer
            Public Property ActionFont As Font
            Public Property ActionForeColor As Color
            Public Property BackColor As Color = Color.White
            Public Property BorderColor As Color
            Public Property CloseIconColor As Color
            Public Property Font As Font
            Public Property ForeColor As Color = Color.Black
            Public Property Icon As Image
            Public Property IconLeftMargin As Integer
        End Class

        ''' <summary>
        ''' Show reads only ClickToClose, ShowIcon and the four MessageOptions sets. The other
        ''' settings here are only stored, so the host, dragging, margins, close icon, borders,
        ''' shadows and stacked views have no effect, unlike in Bunifu's snackbar, which applies
        ''' them. The same holds for the action, border, close-icon and icon-margin entries of
        ''' MessageOptions.
        ''' </summary>
        Public Property AllowDragging As Boolean
        Public Property AllowMultipleViews As Boolean
        Public Property ClickToClose As Boolean = True
        Public Property DoubleClickToClose As Boolean
        Public Property DurationAfterIdle As Integer
        Public ReadOnly Property ErrorOptions As New MessageOptions
        Public Property FadeCloseIcon As Boolean
        Public Property Host As Hosts
        Public ReadOnly Property InformationOptions As New MessageOptions
        Public Property Margin As Integer
        Public Property MaximumSize As Size
        Public Property MaximumViews As Integer
        Public Property MessageRightMargin As Integer
        Public Property MessageTopMargin As Integer
        Public Property MinimumSize As Size
        Public Property ShowBorders As Boolean
        Public Property ShowCloseIcon As Boolean
        Public Property ShowIcon As Boolean
        Public Property ShowShadows As Boolean
        Public ReadOnly Property SuccessOptions As New MessageOptions
        Public ReadOnly Property WarningOptions As New MessageOptions
        Public Property ViewsMargin As Integer
        Public Property ZoomCloseIcon As Boolean

        Public Sub New()
        End Sub

        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub

        ''' <summary>Shows message for duration milliseconds (or until clicked) and tells how it closed.</summary>
        Public Function Show(owner As Form, message As String, Optional type As MessageTypes = MessageTypes.Information,
                             Optional duration As Integer = 3000, Optional action As String = Nothing,
                             Optional position As Positions = Positions.BottomCenter) As SnackbarResult
            Dim opts = {InformationOptions, SuccessOptions, WarningOptions, ErrorOptions}(type)
            Dim result = SnackbarResult.AutoClosed
            ' The view always has a fixed 360 by 48 size and appears at once, ignoring MinimumSize
            ' and MaximumSize, whereas Bunifu's snackbar sizes its view to fit within those limits
            ' and animates it in and out.
            Using view As New Form With {.FormBorderStyle = FormBorderStyle.None, .ShowInTaskbar = False,
                                         .StartPosition = FormStartPosition.Manual, .TopMost = True,
                                         .BackColor = opts.BackColor, .Size = New Size(360, 48)},
                  text As New Label With {.Dock = DockStyle.Fill, .Text = message, .ForeColor = opts.ForeColor,
                                          .TextAlign = ContentAlignment.MiddleCenter, .RightToLeft = RightToLeft.Yes},
                  timer As New Timer With {.Interval = Math.Max(1, duration)}
                If opts.Font IsNot Nothing Then text.Font = opts.Font
                view.Controls.Add(text)
                If ShowIcon AndAlso opts.Icon IsNot Nothing Then
                    view.Controls.Add(New PictureBox With {.Dock = DockStyle.Left, .Width = 40, .Image = opts.Icon, .SizeMode = PictureBoxSizeMode.Zoom})
                End If
                If Not String.IsNullOrEmpty(action) Then
                    Dim actionButton As New Button With {.Dock = DockStyle.Right, .Text = action, .AutoSize = True}
                    AddHandler actionButton.Click, Sub()
                                                       result = SnackbarResult.ActionClicked
                                                       view.Close()
                                                   End Sub
                    view.Controls.Add(actionButton)
                End If
                If ClickToClose Then
                    AddHandler text.Click, Sub()
                                               result = SnackbarResult.UserClosed
                                               view.Close()
                                           End Sub
                End If
                AddHandler timer.Tick, Sub() view.Close()
                Dim area = If(owner IsNot Nothing AndAlso owner.Visible, owner.Bounds, Screen.PrimaryScreen.WorkingArea)
                Dim x = area.Left + (area.Width - view.Width) \ 2
                Dim y = area.Bottom - view.Height - 20
                Select Case position
                    Case Positions.TopLeft, Positions.MiddleLeft, Positions.BottomLeft : x = area.Left + 20
                    Case Positions.TopRight, Positions.MiddleRight, Positions.BottomRight : x = area.Right - view.Width - 20
                End Select
                Select Case position
                    Case Positions.TopLeft, Positions.TopCenter, Positions.TopRight : y = area.Top + 20
                    Case Positions.MiddleLeft, Positions.MiddleCenter, Positions.MiddleRight : y = area.Top + (area.Height - view.Height) \ 2
                End Select
                view.Location = New Point(x, y)
                timer.Start()
                If owner IsNot Nothing AndAlso owner.Visible Then view.ShowDialog(owner) Else view.ShowDialog()
                timer.Stop()
            End Using
            Return result
        End Function
    End Class
End Namespace

Namespace Bunifu.Framework.UI
    ''' <summary>Rounds the corners of TargetControl by ElipseRadius.</summary>
    Public Class BunifuElipse
        Inherits Component

        Private _target As Control
        Private _radius As Integer = 5

        Public Sub New()
        End Sub

        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub

        Public Property ElipseRadius As Integer
            Get
                Return _radius
            End Get
            Set(value As Integer)
                _radius = value
                ApplyRegion()
            End Set
        End Property

        Public Property TargetControl As Control
            Get
                Return _target
            End Get
            Set(value As Control)
                If _target IsNot Nothing Then RemoveHandler _target.SizeChanged, AddressOf Target_SizeChanged
                _target = value
                If _target IsNot Nothing Then AddHandler _target.SizeChanged, AddressOf Target_SizeChanged
                ApplyRegion()
            End Set
        End Property

        Private Sub Target_SizeChanged(sender As Object, e As EventArgs)
            ApplyRegion()
        End Sub

        Private Sub ApplyRegion()
            If _target Is Nothing OrElse _target.Width <= 0 OrElse _target.Height <= 0 Then Return
            Dim d = Math.Min(_radius * 2, Math.Min(_target.Width, _target.Height))
            If d <= 0 Then
                _target.Region = Nothing
                Return
            End If
            Using path As New GraphicsPath()
                path.AddArc(0, 0, d, d, 180, 90)
                path.AddArc(_target.Width - d, 0, d, d, 270, 90)
                path.AddArc(_target.Width - d, _target.Height - d, d, d, 0, 90)
                path.AddArc(0, _target.Height - d, d, d, 90, 90)
                path.CloseFigure()
                _target.Region = New Region(path)
            End Using
        End Sub
    End Class

    ''' <summary>Dragging TargetControl with the left button moves the form it is on
    ''' (along the axes Horizontal and Vertical allow).</summary>
    Public Class BunifuDragControl
        Inherits Component

        Private _target As Control
        Private lastPos As Point

        Public Property Fixed As Boolean = True
        Public Property Horizontal As Boolean = True
        Public Property Vertical As Boolean = True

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
            If e.Button <> MouseButtons.Left Then Return
            Dim form = If(TryCast(_target, Form), _target.FindForm())
            If form Is Nothing Then Return
            Dim pos = Control.MousePosition
            form.Location = New Point(form.Left + If(Horizontal, pos.X - lastPos.X, 0), form.Top + If(Vertical, pos.Y - lastPos.Y, 0))
            lastPos = pos
        End Sub
    End Class
End Namespace
