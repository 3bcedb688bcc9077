' Main window of the program. The sidebar buttons and the File menu switch between five panels,
' and each handler sets every panel's Visible flag so that exactly one shows. Add-transaction
' opens a modal dialog. Every close path goes through a confirmation prompt that shows frmLogin
' when the user confirms.
Imports System.Data.SqlClient
Public Class frmHome
    Dim conn As SqlConnection = DatabaseConnection.GetInstance()

    Private Sub BTN_ADD_TRANSACTION_Click(sender As Object, e As EventArgs) Handles BTN_ADD_TRANSACTION.Click
        ' ShowDialog blocks until frmTransaction closes, and this form cannot be used until then.
        frmTransaction.ShowDialog()

    End Sub

    Private Sub BTN_MASROFAT_DRASYA_Click(sender As Object, e As EventArgs) Handles BTN_MASROFAT_DRASYA.Click
        PNL_MASROFAT.Height = PNL_MASROFAT.Height
        PNL_MASROFAT.Top = PNL_MASROFAT.Top
        ' Each panel handler sets all five Visible flags, so the result does not depend on which
        ' panel was showing before; a new panel must be added to every handler.
        PNL_SETTINGS.Visible = False
        PNL_HOME.Visible = False
        PNL_BIANAT_MALYAA.Visible = False
        PNL_MASROFAT.Visible = True
        PNL_MASROFFAT_MALYAA.Visible = False
    End Sub

    Private Sub BTN_BIANAT_MALYA_Click(sender As Object, e As EventArgs) Handles BTN_BIANAT_MALYA.Click
        PNL_BIANAT_MALYAA.Height = PNL_BIANAT_MALYAA.Height
        PNL_BIANAT_MALYAA.Top = PNL_BIANAT_MALYAA.Top
        PNL_SETTINGS.Visible = False
        PNL_HOME.Visible = False
        PNL_BIANAT_MALYAA.Visible = True
        PNL_MASROFAT.Visible = False
        PNL_MASROFFAT_MALYAA.Visible = False
    End Sub

    Private Sub BTN_HOME_Click(sender As Object, e As EventArgs) Handles BTN_HOME.Click
        ' The home panel takes the home button's height and top position.
        PNL_HOME.Height = BTN_HOME.Height
        PNL_HOME.Top = BTN_HOME.Top
        PNL_SETTINGS.Visible = False
        PNL_HOME.Visible = True
        PNL_BIANAT_MALYAA.Visible = False
        PNL_MASROFAT.Visible = False
        PNL_MASROFFAT_MALYAA.Visible = False
    End Sub

    Private Sub MENU_FILE_Click(sender As Object, e As EventArgs) Handles MENU_FILE.Click
        MENU_FILE.Height = MENU_FILE.Height
        MENU_FILE.Top = MENU_FILE.Top
        PNL_HOME.Visible = False
        PNL_SETTINGS.Visible = True
        PNL_BIANAT_MALYAA.Visible = False
        PNL_MASROFAT.Visible = False
        PNL_MASROFFAT_MALYAA.Visible = False

    End Sub

    Private Sub BTN_MASROFAT_MALYAA_Click(sender As Object, e As EventArgs) Handles BTN_MASROFAT_MALYAA.Click
        PNL_MASROFFAT_MALYAA.Height = PNL_MASROFFAT_MALYAA.Height
        PNL_MASROFFAT_MALYAA.Top = PNL_MASROFFAT_MALYAA.Top
        PNL_SETTINGS.Visible = False
        PNL_HOME.Visible = False
        PNL_BIANAT_MALYAA.Visible = False
        PNL_MASROFAT.Visible = False
        PNL_MASROFFAT_MALYAA.Visible = True

    End Sub

    Private Sub BTN_CLOSE_MouseLeave(sender As Object, e As EventArgs) Handles BTN_CLOSE.MouseLeave
        ' The button and its X image are recolored together so they read as one block; MouseEnter
        ' sets the lighter shade and this restores the base one.
        BTN_CLOSE.BackColor = Color.FromArgb(74, 159, 213)
        IMG_X.BackColor = Color.FromArgb(74, 159, 213)
    End Sub

    Private Sub BTN_CLOSE_Click_1(sender As Object, e As EventArgs) Handles BTN_CLOSE.Click
        ' Close raises FormClosing, so the confirmation prompt below still applies.
        Me.Close()
    End Sub

    Private Sub BTN_CLOSE_MouseEnter(sender As Object, e As EventArgs) Handles BTN_CLOSE.MouseEnter
        BTN_CLOSE.BackColor = Color.FromArgb(88, 182, 214)
        IMG_X.BackColor = Color.FromArgb(88, 182, 214)
    End Sub

    Private Sub BunifuImageButton2_Click(sender As Object, e As EventArgs) Handles BunifuImageButton2.Click
        ' Takes the same close path as BTN_CLOSE, including the prompt.
        Me.Close()
    End Sub

    Private Sub frmHome_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' Button2 (No) is the default, so pressing Enter does not close the program.
        Dim result As DialogResult = MessageBox.Show("هل انت متأكد من اغلاق البرنامج ", "تأكيد", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)
        If result = DialogResult.No Then
            ' Cancelling the close keeps this form open and frmLogin hidden.
            e.Cancel = True

        Else
            ' Runs while this form is closing, so frmLogin becomes the visible window.
            frmLogin.Show()
        End If
    End Sub


    Private Sub frmHome_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The title label is filled once, when the form loads.
        LAB_APP_NAME.Text = Mcontrol.appName
    End Sub
End Class
