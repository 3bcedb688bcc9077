''' <summary>
''' A form shown without taking focus: ShowWithoutActivation and the no-activate extended style
''' leave focus in the current window, while the tool-window style keeps it off the taskbar.
''' </summary>
Public Class ToastForm
    Inherits Form

    Protected Overrides ReadOnly Property CreateParams As CreateParams
        Get
            Const WS_EX_TOOLWINDOW As Integer = 128
            Const WS_EX_NOACTIVATE As Integer = 134217728
            Dim cp As CreateParams = MyBase.CreateParams
            cp.ExStyle = (cp.ExStyle Or WS_EX_NOACTIVATE)
            cp.ExStyle = (cp.ExStyle Or WS_EX_TOOLWINDOW)
            Return cp
        End Get
    End Property

    Protected Overrides ReadOnly Property ShowWithoutActivation As Boolean
        Get
            Return True
        End Get
    End Property
End Class
