''' <summary>
''' Edits the saved server name: loads it from My.Settings on open, stores and persists the text box
''' value on save with a success message, and closes on request.
''' </summary>
Public Class frmSettingConntiction
    Private Sub BTN_CLOSE_Click(sender As Object, e As EventArgs) Handles BTN_CLOSE.Click
        Me.Close()
    End Sub

    Private Sub frmSettingConntiction_Load(sender As Object, e As EventArgs) Handles Me.Load
        TXT_SERVER_NAME.Text = My.Settings.ServerName
    End Sub

    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click
        My.Settings.ServerName = TXT_SERVER_NAME.Text
        My.Settings.Save()


        MessageHelper.ShowSuccess("تم حفظ الاعدادات بنجاح", "عملية ناجحه")


    End Sub
End Class
