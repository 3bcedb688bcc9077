''' <summary>
''' Sets up the loading form at load time as a centred, always-on-top fixed dialog without a control
''' box.
''' </summary>
Public Class frmLoading
    Private Sub frmLoading_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.StartPosition = FormStartPosition.CenterScreen
        Me.ControlBox = False
        Me.FormBorderStyle = FormBorderStyle.FixedDialog
        Me.TopMost = True
    End Sub
End Class
