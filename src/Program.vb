Imports System.Threading

Module Program
    Public Sub Main()
        ' Handle the ThreadException event
        AddHandler Application.ThreadException, AddressOf Application_ThreadException

        ' Run the application
        Application.Run(frmLogin)
    End Sub

    ' Handle the exception when an error occurs
    Private Sub Application_ThreadException(sender As Object, e As ThreadExceptionEventArgs)
        ' This runs before the message box, so the session is handled even while the dialog is
        ' open. Only exceptions on the UI thread reach this handler.
        SessionViewModel.Instance.HandleCrash()
        ' Show an error message
        MessageBox.Show($"An unexpected error occurred: {e.Exception.Message}", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
    End Sub
End Module
