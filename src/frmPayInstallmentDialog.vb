''' <summary>
''' Modal dialog that asks for an account and an optional note before a payment; callers should read
''' SelectedAccountCode and Notes only when IsConfirmed is True, because closing any other way
''' leaves it False.
''' </summary>
Public Class frmPayInstallmentDialog
    Public Property SelectedAccountCode As Integer
    Public Property Notes As String
    Public Property IsConfirmed As Boolean = False

    Public Sub New()
        InitializeComponent()
        FormHelper.ApplyStandardStyle(Me, "تأكيد الدفع")
        ComboBoxLoader.LoadAccounts(COMBO_ACCOUNT_CODE)
        ' Starting with no selection makes the user pick an account, since confirming with index
        ' -1 is refused.
        COMBO_ACCOUNT_CODE.SelectedIndex = -1
    End Sub

    Private Sub BTN_CONFIRM_Click(sender As Object, e As EventArgs) Handles BTN_CONFIRM.Click
        If COMBO_ACCOUNT_CODE.SelectedIndex = -1 Then
            MessageBox.Show("يرجى اختيار الحساب.")
            Return
        End If

        Me.SelectedAccountCode = Convert.ToInt32(COMBO_ACCOUNT_CODE.SelectedValue)
        Me.Notes = TXT_NOTE.Text.Trim()
        ' Setting this flag before Close is what tells the caller that the values are valid.
        Me.IsConfirmed = True
        Me.Close()
    End Sub

    Private Sub BTN_CLOSE_Click(sender As Object, e As EventArgs) Handles BTN_CLOSE.Click
        Me.Close()
    End Sub
End Class
