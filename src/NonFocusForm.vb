''' <summary>
''' A form whose native window is created with two extra extended style bits added to the base
''' class's.
''' </summary>
Public Class NonFocusForm
    Inherits Form

    Protected Overrides ReadOnly Property CreateParams As CreateParams
        Get
            Dim cp As CreateParams = MyBase.CreateParams
            cp.ExStyle = cp.ExStyle Or &H8000000 Or &H80
            Return cp
        End Get
    End Property
End Class
