' Sends reports over WhatsApp from the customer form. One handler sends a single account report to
' a typed phone number. The other loops over the selected customers and sends each one a
' transaction statement with a personalised message. Both pass the report name, parameters, data
' and caption to WhatsAppReportExecutor.SendReportViaWhatsAppAsync. In the loop,
' transactionViewModel is reloaded with each customer's filter before its TransactionTable is
' passed on, so the load must come before the send every time.
Imports Bunifu
Imports Bunifu.UI.WinForms
Partial Public Class frmGetCustomer
    Inherits System.Windows.Forms.Form

    Private Async Sub BTN_SEND_WHATSAPP_Click(sender As Object, e As EventArgs) Handles BTN_SEND_WHATSAPP.Click
        Dim my_message As String
        Dim phone As String = TXT_PHONE_SENDER_REPORT.Text
        ' Only an empty box is rejected; a number made only of spaces passes through to the send.
        If phone = "" Then
            MessageHelper.ShowWarning("يرجي ادخال رقم الارسال", "تنبيه")
            Exit Sub
        Else
            my_message = "تقرير حسابات"
            Await WhatsAppReportExecutor.SendReportViaWhatsAppAsync(
            LOADER,
            BTN_SEND_WHATSAPP,
            "rptCustomers",
            my_message,
            phone,
            New Dictionary(Of String, String) From {
            {"PRINT_BY", currentUser.UserName}
        },
            customerData,
            "CUSTOMER_DATA",
            "كشف حساب"
        )
            ' Shown only after the awaited send returns without throwing.
            MessageHelper.ShowSuccess("تم ارسال الملف بنجاح", "عملية ناجحه")
        End If
    End Sub

    Private Async Sub BTN_SEND_MESSAGE_PDF_Click(sender As Object, e As EventArgs) Handles BTN_SEND_MESSAGE_PDF.Click
        Dim templateText = TXT_MESSAGE.Text.Trim()

        Dim selectedCustomers = GetSelectedCustomers()
        ' When the date toggle is off, both bounds are empty strings; when it is on, both use the
        ' same format, including the time of day.
        Dim startDateFilter = If(ToggleSwitchDate.Checked, START_DATE.Value.ToString("yyyy-MM-dd HH:mm:ss"), "")
        Dim endDateFilter = If(ToggleSwitchDate.Checked, END_DATE.Value.ToString("yyyy-MM-dd HH:mm:ss"), "")


        If selectedCustomers.Count = 0 Then
            MessageHelper.ShowInfo("يرجى تحديد عملاء.", "تنبيه")
            Return
        End If

        Dim hasDateFilter = ToggleSwitchDate.Checked
        Dim sendConfirmMsg As String = $"سيتم إرسال كشوفات إلى ( {selectedCustomers.Count} ) عميل." & Environment.NewLine &
            If(hasDateFilter,
               "سيتم جلب كشوفات العملاء بين المدة:" & Environment.NewLine &
               $"من: {START_DATE.Value:yyyy/MM/dd HH:mm}" & Environment.NewLine &
               $"إلى: {END_DATE.Value:yyyy/MM/dd HH:mm}",
               "سيتم جلب جميع المعاملات لكل عميل (بدون تحديد مدة زمنية)."
        ) & Environment.NewLine & Environment.NewLine &
            "هل تريد المتابعة؟"

        ' Any answer but Yes, including closing the dialog, cancels before anything on the form
        ' has changed.
        If MessageBox.Show(sendConfirmMsg, "تأكيد كشوفات PDF", MessageBoxButtons.YesNo, MessageBoxIcon.Question) <> DialogResult.Yes Then
            Return
        End If

        ' The buttons are disabled so a second run cannot start while the loop is awaiting.
        ' They are re-enabled when the run ends, whether or not a send throws.
        ProgressBarSending.Maximum = selectedCustomers.Count
        ProgressBarSending.Value = 0
        lab_ProgressBarSending.Text = $"0 / {selectedCustomers.Count}"
        BTN_SEND_MESSAGE_PDF.Enabled = False
        BTN_SEND_MESSAGE_TEXT.Enabled = False

        Dim rand As New Random()

        Try
            For index As Integer = 0 To selectedCustomers.Count - 1
                Dim customer = selectedCustomers(index)

                Dim Criteria As New TransactionSearchCriteria(
                    "= " & customer.CustomerCode,
                    "", "",
                    startDateFilter,
                    endDateFilter,
                    "",
                    "",
                    "",
                    "",
                    "",
                    False,
                    ""
                )

                ' Replaces transactionViewModel.TransactionTable with this customer's rows; the
                ' send below reads that table, so these two steps must stay in this order.
                transactionViewModel.LoadFilteredTransactions(Criteria)

                Dim personalizedMessage = BuildMessage(templateText, customer)

                Await WhatsAppReportExecutor.SendReportViaWhatsAppAsync(
                    LOADER, LOADER,
                    "rptTransactions",
                    customer.Name,
                    customer.Phone,
                    New Dictionary(Of String, String) From {
                        {"HideAmountColumn", "True"}
                    },
                    transactionViewModel.TransactionTable,
                    "DataSetTransaction",
                    personalizedMessage
                    )

                ' Progress counts finished sends; after an exception it stays at the last customer
                ' sent, and the remaining customers are skipped.
                ProgressBarSending.Value = index + 1
                lab_ProgressBarSending.Text = $"{index + 1} / {selectedCustomers.Count}"

                ' Waits between 1200 and 2199 ms before the next customer, because the upper bound
                ' of Next is exclusive; it also waits after the last customer.
                Await Task.Delay(rand.Next(1200, 2200))
            Next

            lab_ProgressBarSending.Text = "تم الإرسال"
            MessageHelper.ShowSuccess("تم ارسال الملف بنجاح", "عملية ناجحه")
        Catch ex As Exception
            MessageHelper.ShowWarning(ex.Message, "تنبيه")
        Finally
            BTN_SEND_MESSAGE_PDF.Enabled = True
            BTN_SEND_MESSAGE_TEXT.Enabled = True
        End Try
    End Sub
End Class
