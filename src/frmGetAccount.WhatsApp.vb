' Sends the accounts report over WhatsApp from frmGetAccount. The click handler checks that a
' sender number was entered and builds a PRINT_BY parameter from the current user. It then awaits
' WhatsAppReportExecutor, binding the form's accountsTable as the ACCOUNT_DATA dataset.
Imports FireSharp.Interfaces
Imports CashManager.UserRepository
Imports CashManager.CustomerCodeRepository
Imports CashManager.CashBoxRepository
Imports CashManager.CustomerProfitRepository
Imports CashManager.ReportDraft
Imports Microsoft.Reporting.WinForms
Partial Public Class frmGetAccount
    Inherits Form


    Private Async Sub BTN_SEND_WHATSAPP_Click(sender As Object, e As EventArgs) Handles BTN_SEND_WHATSAPP.Click
        Dim phoneCode = TXT_PHONE_SENDER_REPORT.Text

        ' Only an empty box is rejected; any other text, whitespace included, is passed on as the
        ' phone number.
        If phoneCode = "" Then
            MessageHelper.ShowWarning("يرجي ادخال رقم الارسال", "تنبيه")
            Exit Sub
        End If


        Dim reportParams As New Dictionary(Of String, String) From {
    {"PRINT_BY", Mcontrol.currentUser.UserName}
}
        Dim reportTitle = "تقرير حسابات"


        Await WhatsAppReportExecutor.SendReportViaWhatsAppAsync(
            LOADER, BTN_SEND_WHATSAPP, "rptAccounts", ' 📌 اسم ملف التقرير .rdlc
            reportTitle,
            phoneCode, reportParams, Me.accountsTable, "ACCOUNT_DATA", "كشف حساب")
        MessageHelper.ShowSuccess("تم ارسال الملف بنجاح", "عملية ناجحه")
    End Sub

End Class
