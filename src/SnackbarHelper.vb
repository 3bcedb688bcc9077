''' <summary>
''' Holds the snackbar of the form that created it; Mcontrol.snackHelper keeps the latest one.
''' </summary>
Public Class SnackbarHelper
    Private ReadOnly snackbar As Bunifu.UI.WinForms.BunifuSnackbar

    Public Sub New(snackbar As Bunifu.UI.WinForms.BunifuSnackbar)
        Me.snackbar = snackbar
    End Sub
End Class
