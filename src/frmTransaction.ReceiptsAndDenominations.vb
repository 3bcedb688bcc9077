' Builds and delivers the receipt for a saved transfer, and checks the cash notes entered for it.
' CreateTransactionModel reads the form, works out transaction type 1 (in only), 2 (out only) or 3
' (both), and calls HandleDenominationsValidation before it returns a model. That validation may
' open the change dialog through ShowFormChange, which stores the chosen notes in the form-level
' outDenoms list. ExportAndSendTransactionReport later reads inDenoms and outDenoms to fill the
' denomination report, sends the receipt by WhatsApp as text or PDF, and can also print it
' directly.
Imports System.Drawing
Imports System.IO
Imports FireSharp
Imports Microsoft.Reporting.WinForms
Imports Newtonsoft.Json

Partial Public Class frmTransaction
    Inherits Form

    ' =========================================================
    '  Auto-send receipt via WhatsApp
    ' =========================================================
    Private Sub ExportAndSendTransactionReport(result As OperationResult, transaction As TransactionModel)

        ' The method does nothing unless at least one of the two delivery settings is on, because
        ' every later step serves only sending or printing.
        If Not My.Settings.AutoSendReceiptToWhatsApp AndAlso Not My.Settings.AutoPrintTransaction Then Return

        Dim denomTable As Reports.DenominationDataSet.DenominationDataTable
        ' The denomination table is built only for the report variant that shows notes; it
        ' combines the incoming notes with the outDenoms list that ShowFormChange left behind.
        If My.Settings.CHK_TRANSACTION_DENOMINATIONS_VISIBLE Then
            denomTable = BuildFixedDenominationTable(inDenoms, outDenoms)
        End If

        ' ── Gather basic info ───────────────────────────────────────────────────
        Dim customerName As String = COMBO_CUSTOMER.Text
        Dim customerPhone As String = "-"
        Dim isExternalCustomer As Boolean = False
        Dim Amount As String = TXT_AMOUNT.Text
        Dim accountFrom As String = COMBO_ACCOUNT.Text
        Dim accountTo As String = COMBO_ACCOUNT_FROM_OUT.Text

        ' The phone defaults to "-" and is read only when the selected item is a DataRowView row.
        If COMBO_CUSTOMER.SelectedItem IsNot Nothing Then
            Dim drv = TryCast(COMBO_CUSTOMER.SelectedItem, DataRowView)
            If drv IsNot Nothing Then
                isExternalCustomer = Convert.ToBoolean(drv("IS_EXTERNAL"))
                customerPhone = drv("CUSTOMER_PHONE_NUMBER").ToString()
                ' For an external customer, the number comes from the note box and replaces the
                ' stored phone column.
                If isExternalCustomer Then customerPhone = TXT_NOTE.Text
            End If
        End If

        ' ── Generate PDF & Report Path ──────────────────────────────────────────
        Dim pdfFileName As String = ReportConstants.GeneratePdfFileName(customerName)
        Dim folderPath As String = Path.Combine(Application.StartupPath, "pdf")
        ' A "pdf" folder under the startup path is created on first use, so the export target
        ' always has an existing directory.
        If Not Directory.Exists(folderPath) Then Directory.CreateDirectory(folderPath)
        Dim fullPdfPath As String = Path.Combine(folderPath, pdfFileName)

        ' Get Report Path
        Dim reportPath As String = ReportConstants.GetReportPath("rptSingleTransactionReceipt")
        Dim reportPathWithFeaat As String = ReportConstants.GetReportPath("rptSingleTransactionReceiptWithFeaat")
        ' When no logo path is configured, the logo bundled under the startup path's src\images
        ' folder is used instead.
        Dim systemLogoPath As String = If(String.IsNullOrWhiteSpace(My.Settings.SystemLogoPath), Path.Combine(Application.StartupPath, "src\images\logoCashmanager.PNG"), My.Settings.SystemLogoPath)

        ' Every parameter falls back to a fixed placeholder when its source is blank, so the
        ' report never gets an empty value. This one dictionary feeds both the PDF export and the
        ' direct print. A missing or zero transaction Id makes the null-propagated comparison
        ' false, so "-" is shown.
        Dim reportParameters As New Dictionary(Of String, String) From {
            {"logo_path", systemLogoPath},
            {"amount", If(String.IsNullOrWhiteSpace(Amount), "0", Amount)},
            {"print_by", If(String.IsNullOrWhiteSpace(Dalnetix.currentUser.UserName), "admin", Dalnetix.currentUser.UserName)},
            {"transaction_number", If(transaction?.Id > 0, transaction.Id.ToString(), "-")},
            {"system_name", If(String.IsNullOrWhiteSpace(My.Settings.SystemName), "النظام", My.Settings.SystemName)},
            {"customer_name", If(String.IsNullOrWhiteSpace(customerName), "عميل غير معروف", customerName)},
            {"customer_phone", If(String.IsNullOrWhiteSpace(customerPhone), "-", customerPhone)},
            {"account_from", If(String.IsNullOrWhiteSpace(accountFrom), "—", accountFrom)},
            {"account_to", If(String.IsNullOrWhiteSpace(accountTo), "—", accountTo)},
            {"footer_message", If(String.IsNullOrWhiteSpace(My.Settings.SystemMessage), "شكرًا لاستخدامكم النظام", My.Settings.SystemMessage)},
            {"system_phone", If(String.IsNullOrWhiteSpace(My.Settings.SystemPhone), "-", My.Settings.SystemPhone)}
        }

        ' Additional message data for WhatsApp
        Dim dalnetixTransactionNo As String = If(transaction?.Id > 0, transaction.Id.ToString(), "-")
        Dim systemMessage As String = If(String.IsNullOrWhiteSpace(My.Settings.SystemMessage), "شكرًا لاستخدامكم النظام", My.Settings.SystemMessage)
        Dim loggedUser As String = If(String.IsNullOrWhiteSpace(Dalnetix.currentUser.UserName), "admin", Dalnetix.currentUser.UserName)
        Dim systemName As String = If(String.IsNullOrWhiteSpace(My.Settings.SystemName), "النظام", My.Settings.SystemName)

        ' The amount in the message goes through FormatAmount, so "2,000.00" appears as "2000".
        ' The timestamp is the moment of sending, not the transaction's own date field.
        Dim message As String =
        $"🔔 *تأكيد المعاملة*  
رقم العملية: {dalnetixTransactionNo}  
المبلغ: {FormatAmount(Amount)} ج.م 
ايداع: {accountFrom}  
سحب: {accountTo}  
تاريخ التنفيذ: {Date.Now:yyyy/MM/dd HH:mm}  

تم تنفيذ المعاملة بواسطة: {loggedUser}  
{systemName}  
{systemMessage}"

        ' ── Send via WhatsApp ───────────────────────────────────────────────────
        If My.Settings.AutoSendReceiptToWhatsApp Then
            ' Send type 0 sends only the text message, and type 1 sends a generated PDF without
            ' the text. Any other value sends nothing even when auto-send is on.
            If My.Settings.WhatsAppReceiptSendType = 0 Then
                WhatsAppManager.SendText(customerPhone, message)
            ElseIf My.Settings.WhatsAppReceiptSendType = 1 Then
                Using viewer As New frmReportViewer
                    If My.Settings.CHK_TRANSACTION_DENOMINATIONS_VISIBLE Then
                        ' The report with denominations needs denomTable bound under the dataset
                        ' name "DenominationDataSet"; the plain report gets no data source.
                        viewer.ExportToPDF(reportPathWithFeaat, fullPdfPath, denomTable, "DenominationDataSet", reportParameters)
                    Else
                        viewer.ExportToPDF(reportPath, fullPdfPath, Nothing, Nothing, reportParameters)
                    End If
                End Using


                ' The attachment is sent after the viewer's Using block ends, so the PDF has
                ' already been written to fullPdfPath.
                WhatsAppManager.SendAttachment(customerPhone, fullPdfPath, "كشف حساب")
            End If
        End If

        ' ── Auto-print if enabled ─────────────────────────────────────────────
        If My.Settings.AutoPrintTransaction Then
            ' Print failures are caught and shown in a message box, so a printer problem does not
            ' stop the rest of the save flow.
            Try
                Using printReport As New Microsoft.Reporting.WinForms.LocalReport()
                    If My.Settings.CHK_TRANSACTION_DENOMINATIONS_VISIBLE Then
                        printReport.ReportPath = reportPathWithFeaat
                        ' The data source name must match the dataset the report definition
                        ' expects, which is the same name used for the PDF export.
                        printReport.DataSources.Add(New ReportDataSource("DenominationDataSet", denomTable))
                    Else
                        printReport.ReportPath = reportPath
                    End If

                    ' The string dictionary is turned into ReportParameter objects, one per entry,
                    ' because LocalReport.SetParameters takes that type.
                    Dim parameters As List(Of Microsoft.Reporting.WinForms.ReportParameter) =
                    reportParameters.Select(Function(p)
                                                Return New Microsoft.Reporting.WinForms.ReportParameter(p.Key, p.Value)
                                            End Function).ToList()

                    printReport.SetParameters(parameters)

                    ' Export renders the report before Print sends it to the receipt printer named
                    ' in settings, so the two calls must stay in this order.
                    Dim printer As New DirectPrinter()
                    printer.Export(printReport)
                    printer.Print(My.Settings.PrinterReceiptName)
                End Using
            Catch ex As Exception
                MessageBox.Show("حدث خطأ أثناء الطباعة: " & ex.Message, "خطأ في الطباعة", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
        End If

    End Sub

    ' Simple formatting function for WhatsApp message
    Public Function FormatAmount(value As String) As String
        ' Thousands separators are stripped before parsing. "1,250.50" becomes 1250.50, which has
        ' a fractional part, so "0.##" gives "1250.5". "2,000" becomes 2000, and "0" gives "2000".
        ' Text that cannot be parsed is returned unchanged.
        Dim number As Decimal
        If Decimal.TryParse(value.Replace(",", "").Trim(), number) Then
            Return If(number Mod 1 = 0, number.ToString("0"), number.ToString("0.##"))
        End If
        Return value
    End Function

    ' =========================================================
    '  Build denomination lists from UI
    ' =========================================================
    Public Function GetInDenominations() As List(Of DenominationModel)

        ' Values and boxes are paired by index, so both arrays must keep the same order and
        ' length.
        Dim values() As Integer = {200, 100, 50, 20, 10, 5, 1}
        Dim boxes() As Guna.UI2.WinForms.Guna2TextBox = {
            TXT_IN_200, TXT_IN_100, TXT_IN_50, TXT_IN_20,
            TXT_IN_10, TXT_IN_5, TXT_IN_1
        }

        Dim result As New List(Of DenominationModel)
        For i As Integer = 0 To values.Length - 1
            ' Val reads the leading number and gives 0 for blank text, so empty boxes are skipped.
            ' "3" in the 100 box yields value 100, quantity 3, Direction 1 for incoming.
            Dim qty As Integer = CInt(Val(boxes(i).Text))
            If qty > 0 Then
                result.Add(New DenominationModel() With {
                .DenominationValue = values(i),
                .Quantity = qty,
                .Direction = 1
            })
            End If
        Next

        Return result

    End Function

    ' =========================================================
    '  UI Button Handlers
    ' =========================================================
    Private Sub BTN_IN_COME_Click(sender As Object, e As EventArgs) Handles BTN_IN_COME.Click
        If COMBO_ACCOUNT.SelectedValue Is Nothing Then
            MessageHelper.ShowWarning("يرجى اختيار الحساب", "تنبيه")
        Else
            ' An incoming-only transaction passes the selected account as the in-account and
            ' Nothing as the out-account.
            AddOrUpdatedTransaction(Convert.ToInt32(COMBO_ACCOUNT.SelectedValue), Nothing, False)
        End If

    End Sub

    Private Sub BTN_SAVE_TRANSACTION_BOTH_Click(sender As Object, e As EventArgs) Handles BTN_SAVE_TRANSACTION_BOTH.Click
        ' A two-sided transfer needs both accounts chosen and different from each other before it
        ' is saved.
        If COMBO_ACCOUNT.SelectedValue Is Nothing Or COMBO_ACCOUNT_FROM_OUT.SelectedValue Is Nothing Then
            MessageHelper.ShowWarning("يرجى اختيار الحساب الداخل والحساب الخارج", "تنبيه")
        ElseIf COMBO_ACCOUNT.SelectedValue = COMBO_ACCOUNT_FROM_OUT.SelectedValue Then
            MessageHelper.ShowWarning("يرجى اختيار حساب مختلف", "تنبيه")
        Else
            AddOrUpdatedTransaction(Convert.ToInt32(COMBO_ACCOUNT.SelectedValue), Convert.ToInt32(COMBO_ACCOUNT_FROM_OUT.SelectedValue), False)
        End If
    End Sub

    Private Sub BTN_OUT_COME_Click(sender As Object, e As EventArgs) Handles BTN_OUT_COME.Click

        If COMBO_ACCOUNT.SelectedValue Is Nothing Then
            MessageHelper.ShowWarning("يرجى اختيار الحساب", "تنبيه")
        Else
            ' For an outgoing-only transaction, the same main account combo supplies the
            ' out-account.
            AddOrUpdatedTransaction(Nothing, Convert.ToInt32(COMBO_ACCOUNT.SelectedValue), False)
        End If

    End Sub

    ''' <summary>
    ''' Every failed check shows a warning and returns Nothing, which the caller treats as "do not
    ''' save". Checks run in order: customer, amount, optional profits and fee, type, denominations,
    ''' then the optional confirmation.
    ''' </summary>
    Private Function CreateTransactionModel(accountIn As Integer?, accountOut As Integer?) As TransactionModel

        ' ── 1. Customer ──
        If COMBO_CUSTOMER.SelectedValue Is Nothing Then
            MessageHelper.ShowWarning("يرجى اختيار العميل", "تنبيه")
            Return Nothing
        End If

        ' ── 2. Amount ──
        If String.IsNullOrWhiteSpace(TXT_AMOUNT.Text) Then
            MessageHelper.ShowWarning("يرجى إدخال المبلغ", "تنبيه")
            Return Nothing
        End If

        Dim amount As Decimal = 0
        If Not Decimal.TryParse(TXT_AMOUNT.Text, amount) Then
            MessageHelper.ShowWarning("المبلغ غير صالح", "تنبيه")
            Return Nothing
        End If

        ' ── 3. Profit + Fees ──
        Dim profitAmount As Decimal = 0
        ' The profit and fee boxes are optional: blank text leaves 0, but non-blank text that will
        ' not parse stops the save.
        If Not String.IsNullOrWhiteSpace(TXT_PROFIT.Text) AndAlso Not Decimal.TryParse(TXT_PROFIT.Text, profitAmount) Then
            MessageHelper.ShowWarning("قيمة الربح غير صالحة", "تنبيه")
            Return Nothing
        End If
        Dim profitAccountIn As Decimal = 0
        If Not String.IsNullOrWhiteSpace(TXT_PROFIT_ACCOUNT_IN.Text) AndAlso Not Decimal.TryParse(TXT_PROFIT_ACCOUNT_IN.Text, profitAccountIn) Then
            MessageHelper.ShowWarning("قيمة ربح الحساب الداخل غير صالحة", "تنبيه")
            Return Nothing
        End If
        Dim profitAccountOut As Decimal = 0
        If Not String.IsNullOrWhiteSpace(TXT_PROFIT_ACCOUNT_OUT.Text) AndAlso Not Decimal.TryParse(TXT_PROFIT_ACCOUNT_OUT.Text, profitAccountOut) Then
            MessageHelper.ShowWarning("قيمة ربح الحساب الخارج غير صالحة", "تنبيه")
            Return Nothing
        End If

        Dim accountOutFee As Decimal = 0
        If Not String.IsNullOrWhiteSpace(TXT_ACCOUNT_OUT_FEE.Text) AndAlso Not Decimal.TryParse(TXT_ACCOUNT_OUT_FEE.Text, accountOutFee) Then
            MessageHelper.ShowWarning("قيمة التكاليف غير صالحة", "تنبيه")
            Return Nothing
        End If

        If accountOutFee < 0 Then
            MessageHelper.ShowWarning("لا يمكن أن تكون التكلفة قيمة سالبة", "تنبيه")
            TXT_ACCOUNT_OUT_FEE.Focus()
            Return Nothing
        End If

        ' ── 4. نوع المعاملة ──
        Dim transactionType As Integer
        ' The type comes from which account codes are present; code 0 counts as present because
        ' the test is >= 0. In with no out gives type 1 and clears the out-side profit and fee.
        ' Out with no in gives type 2 and clears the in-side profit.
        If (accountIn IsNot Nothing AndAlso accountIn >= 0) AndAlso (accountOut IsNot Nothing AndAlso accountOut >= 0) Then
            transactionType = 3
        ElseIf accountIn IsNot Nothing AndAlso accountIn >= 0 Then
            profitAccountOut = 0
            transactionType = 1
            accountOutFee = 0
        ElseIf accountOut IsNot Nothing AndAlso accountOut >= 0 Then
            profitAccountIn = 0
            transactionType = 2
        Else
            MessageHelper.ShowWarning("يرجى تحديد الحساب الداخل أو الحساب الخارج", "تنبيه")
            Return Nothing
        End If
        ' Denominations are checked against the full amount, before the legacy profit deduction
        ' below can lower it.
        If Not HandleDenominationsValidation(transactionType, amount, profitAmount, accountOutFee) Then Return Nothing
        ' === (NEW) Manual confirmation dialog (before saving) ===
        ' Old logic support for amount minus profit
        If My.Settings.UseOldTransactionAmountLogic Then
            Select Case transactionType
                Case 1, 3
                    ' Under the legacy setting, a type 1 or 3 transaction with a non-cash
                    ' in-account and non-cash profit stores the amount net of profit. For example,
                    ' 1000 with profit 50 becomes 950.
                    If Not IS_CASH_ACCOUNT_1 AndAlso TXT_PROFIT.Tag?.ToString() <> "CASH" Then
                        amount = amount - profitAmount
                    End If
            End Select
        End If

        ' The dialog gets the possibly reduced amount but the raw profit and fee text. Cancelling
        ' it returns Nothing, like a failed validation.
        If My.Settings.EnableDialogs Then
            If Not TransactionConfirmationHelper.ShowConfirmationDialog(
                    transactionType,
                    amount,
                    TXT_PROFIT.Text,
                    TXT_ACCOUNT_OUT_FEE.Text,
                    IS_CASH_ACCOUNT_1,
                    IS_CASH_ACCOUNT_2,
                    TXT_PROFIT.Tag?.ToString() = "CASH",
                    Not ToggleSwitchToAccount.Checked,
                    COMBO_ACCOUNT.Text,
                    COMBO_ACCOUNT_FROM_OUT.Text) Then
                Return Nothing
            End If
        End If

        ' CreatedAt is stored as a formatted string from the date picker, and IsCashProfit follows
        ' the same "CASH" tag test used in the validation.
        Return New TransactionModel With {
            .Id = selectedIdTransaction,
            .CustomerCode = Convert.ToInt32(COMBO_CUSTOMER.SelectedValue),
            .AccountInCode = accountIn,
            .AccountOutCode = accountOut,
            .Amount = amount,
            .ProfitAmount = profitAmount,
            .ProfitAccountIn = profitAccountIn,
            .ProfitAccountOut = profitAccountOut,
            .Notes = TXT_NOTE.Text,
            .CreatedBy = Dalnetix.currentUser.UserId,
            .CreatedAt = DATE_TIME.Value.ToString("yyyy-MM-dd HH:mm:ss"),
            .TransactionType = transactionType,
            .IsCashProfit = (TXT_PROFIT.Tag?.ToString() = "CASH"),
            .AccountOutFee = accountOutFee,
            .TransactionSourceEnum = TransactionSourceEnum.TA7WEEL
        }
    End Function

    ' =========================================================
    '  Denominations Validation
    ' =========================================================
    ' ===== Helper: if user didn’t add denominations but must =====
    Private Function HandleDenominationsValidation(transactionType As Integer,
                                               amount As Decimal,
                                               profit As Decimal,
                                               outFee As Decimal) As Boolean

        ' The checks below run only when chkIgnoreDenominations is checked; otherwise the
        ' transaction passes straight through.
        If Not chkIgnoreDenominations.Checked Then Return True
        ' هل ربح المعاملة نقدي؟
        Dim isCashProfit As Boolean = (TXT_PROFIT.Tag?.ToString() = "CASH" AndAlso profit > 0)

        ' فئات الإدخال الحالية
        Dim inVals() As Integer = {200, 100, 50, 20, 10, 5, 1}
        Dim inTxts() As Guna.UI2.WinForms.Guna2TextBox = {
        TXT_IN_200, TXT_IN_100, TXT_IN_50, TXT_IN_20, TXT_IN_10, TXT_IN_5, TXT_IN_1
    }
        ' The total is taken from the same seven boxes that GetInDenominations reads, in the same
        ' value order.
        Dim inTotal As Decimal = GetDenominationTotal(inTxts, inVals)
        Dim hasInDenoms As Boolean = inTotal > 0
        Dim newTotalProfitCashBalance As Decimal = 0

        ' هل التدفق النقدي الداخل متوقع؟
        Dim expectCashIn As Boolean = False
        Select Case transactionType
            Case 1 ' دخول: حساب نقدي أو ربح نقدي
                expectCashIn = IS_CASH_ACCOUNT_1 OrElse isCashProfit
            Case 2 ' خروج فقط: مفيش دخول نقدي
                expectCashIn = False
            Case 3 ' مزدوجة
                expectCashIn = IS_CASH_ACCOUNT_1 OrElse isCashProfit
        End Select

        ' Entering incoming notes when no cash is expected to come in is rejected, with a message
        ' that depends on the type and cash flags.
        If hasInDenoms AndAlso Not expectCashIn Then
            ' رسائل توضيحية حسب الحالة
            Dim msg As String
            If transactionType = 3 AndAlso Not IS_CASH_ACCOUNT_1 AndAlso Not IS_CASH_ACCOUNT_2 AndAlso Not isCashProfit Then
                msg = "هذه معاملة مزدوجة ولا يوجد نقد داخل (الحسابان غير نقديين والربح غير نقدي/صفر)، فلا حاجة لإدخال فئات."
            ElseIf transactionType = 3 AndAlso Not IS_CASH_ACCOUNT_1 AndAlso IS_CASH_ACCOUNT_2 AndAlso Not isCashProfit Then
                msg = "الفئات تخص الداخل فقط. الطرف النقدي هنا هو الحساب الثاني (خارج)، ولا يوجد ربح نقدي داخل."
            ElseIf transactionType = 2 Then
                msg = "الفئات تُستخدم للأموال الداخلة فقط. هذه معاملة سحب، فلا حاجة لإدخال فئات."
            Else
                msg = "لا حاجة لإدخال فئات لهذه المعاملة وفق قواعد النقدية."
            End If

            MessageHelper.ShowWarning(msg, "تنبيه")
            Return False
        End If

        ' لو متوقع نقد داخل: نتأكد كفاية الفئات
        If expectCashIn Then
            ' Only a cash in-account and cash profit add to the expected notes. For example, cash
            ' account amount 1000 plus cash profit 50 expects 1050.
            Dim expectedCashIn As Decimal = 0D
            Select Case transactionType
                Case 1, 3
                    If IS_CASH_ACCOUNT_1 Then expectedCashIn += amount
                    If isCashProfit Then expectedCashIn += profit
            End Select

            Dim needBalance As Boolean =
            (transactionType = 3 AndAlso Not IS_CASH_ACCOUNT_1 AndAlso IS_CASH_ACCOUNT_2) AndAlso isCashProfit

            If expectedCashIn > 0 Then
                ' Notes worth less than the expected cash stop the save. With 1100 entered against
                ' 1050 expected, 50 remains as change.
                If inTotal < expectedCashIn Then
                    MessageHelper.ShowWarning("مجموع الفئات الداخلة أقل من المبلغ المطلوب.", "تنبيه")
                    Return False
                End If

                Dim remainingCashIn As Decimal = inTotal - expectedCashIn

                ' A transfer to a cash out-account carries the excess into the out-side dialog
                ' below, so one list holds both the change and the notes paid out.
                If transactionType = 3 AndAlso IS_CASH_ACCOUNT_2 Then
                    newTotalProfitCashBalance = remainingCashIn
                Else
                    ' In every other case, any excess goes straight to the change dialog; the 50
                    ' above opens ShowFormChange(50).
                    If remainingCashIn > 0 Then
                        If Not ShowFormChange(remainingCashIn) Then Return False
                    End If
                End If
            Else
                ' When the expected incoming cash is zero, entered notes are rejected unless
                ' needBalance holds.
                If hasInDenoms AndAlso (Not needBalance) Then
                    MessageHelper.ShowWarning("لا حاجة لإدخال فئات لأن المبلغ النقدي الداخل المتوقع يساوي صفر.", "تنبيه")
                    Return False
                End If
            End If
        End If

        ' باقي فرضيات الخروج (كما عندك)
        If transactionType = 2 AndAlso IS_CASH_ACCOUNT_1 Then
            ' For outgoing-only cash, the notes paid out are the amount plus the fee, plus any
            ' notes entered beyond the cash profit. Amount 500, fee 10, profit 20 and 50 entered
            ' gives 510 + 30 = 540.
            Dim expectedCashOut = amount + outFee
            If isCashProfit Then
                expectedCashOut += Math.Max(0D, inTotal - profit)
            End If
            If expectedCashOut > 0 Then
                If Not ShowFormChange(expectedCashOut) Then Return False
            End If
        End If

        If transactionType = 3 AndAlso IS_CASH_ACCOUNT_2 Then
            ' A transfer into a cash out-account pays out the amount plus the fee plus the excess
            ' carried from above. Amount 1000, fee 5 and excess 50 gives 1055.
            Dim st = amount + outFee
            st += Math.Max(0D, newTotalProfitCashBalance)
            If st > 0 Then
                If Not ShowFormChange(st) Then Return False
            End If
        End If

        ' 3) غير نقدي → ملوش فئات (ولا ربح نقدي)
        If (transactionType = 1 OrElse transactionType = 2) AndAlso Not IS_CASH_ACCOUNT_1 AndAlso Not isCashProfit Then
            If hasInDenoms Then
                MessageHelper.ShowWarning("لا حاجة لإدخال فئات لأن المعاملة غير نقدية.", "تنبيه")
                Return False
            End If
        End If

        ' The branches above open the change dialog at most once per call, so outDenoms holds a
        ' single result when this returns True.
        Return True
    End Function

    ''' <summary>
    ''' The parameters IS_CASH_ACCOUNT_1 and IS_CASH_ACCOUNT_2 hide the form members of the same
    ''' names, so only the passed flags are used here. autoClear wipes the boxes and informs the
    ''' user instead of just warning. requireWhenIncomingCash makes notes mandatory when the
    ''' in-account is cash.
    ''' </summary>
    Private Function ValidateDenominationsGeneral(
    transactionType As Integer,
    IS_CASH_ACCOUNT_1 As Boolean,
    IS_CASH_ACCOUNT_2 As Boolean,
    profit As Decimal,
    isCashProfit As Boolean,
    txts() As Guna.UI2.WinForms.Guna2TextBox,
    values() As Integer,
    Optional autoClear As Boolean = True,
    Optional requireWhenIncomingCash As Boolean = False
) As Boolean

        Dim total As Decimal = GetDenominationTotal(txts, values)
        Dim usedDialog As Boolean = total > 0
        Dim hasCashProfitIn As Boolean = isCashProfit AndAlso profit > 0

        Dim expectCash As Boolean = False
        Dim mustEnterWhen As Boolean = False

        Select Case transactionType
            Case 1
                expectCash = (IS_CASH_ACCOUNT_1 OrElse hasCashProfitIn)
                mustEnterWhen = If(requireWhenIncomingCash, IS_CASH_ACCOUNT_1, False)

            Case 2
                expectCash = False

            Case 3
                expectCash = (IS_CASH_ACCOUNT_1 OrElse hasCashProfitIn)
                mustEnterWhen = If(requireWhenIncomingCash, IS_CASH_ACCOUNT_1, False)

            Case Else
                expectCash = False
        End Select

        ' Empty boxes pass unless notes are mandatory, and filled boxes pass only when incoming
        ' cash is expected.
        If Not usedDialog Then
            If mustEnterWhen Then
                MessageHelper.ShowWarning("هذه المعاملة تتضمن نقدًا داخلاً؛ يرجى إدخال الفئات.", "تنبيه")
                Return False
            Else
                Return True
            End If
        Else
            If expectCash Then
                Return True
            Else
                Dim msg As String = BuildDenomBlockMessage(transactionType, IS_CASH_ACCOUNT_1, IS_CASH_ACCOUNT_2, hasCashProfitIn)
                If autoClear Then
                    ClearDenominations(txts)
                    MessageHelper.ShowInfo("تم مسح الفئات: " & msg, "تنبيه")
                Else
                    MessageHelper.ShowWarning(msg, "تنبيه")
                End If
                Return False
            End If
        End If
    End Function

    ''' <summary>
    ''' The wording is picked from the transaction type and cash flags, and types outside 1 to 3 get
    ''' a generic refusal.
    ''' </summary>
    Private Function BuildDenomBlockMessage(transactionType As Integer,
                                        IS_CASH_ACCOUNT_1 As Boolean,
                                        IS_CASH_ACCOUNT_2 As Boolean,
                                        hasCashProfitIn As Boolean) As String
        Select Case transactionType
            Case 2
                Return "الفئات تُستخدم للأموال الداخلة فقط. هذه معاملة خارج (سحب)، فلا حاجة لإدخال فئات."
            Case 3
                If Not IS_CASH_ACCOUNT_1 AndAlso Not IS_CASH_ACCOUNT_2 AndAlso Not hasCashProfitIn Then
                    Return "لا توجد تدفقات نقدية داخلة: الحسابان غير نقديين والربح ليس نقديًا/صفرًا."
                ElseIf Not IS_CASH_ACCOUNT_1 AndAlso IS_CASH_ACCOUNT_2 AndAlso Not hasCashProfitIn Then
                    Return "الفئات تخص الداخل فقط. الطرف النقدي هنا هو الحساب الثاني (خارج)، ولا يوجد ربح نقدي داخل."
                Else
                    Return "غير مسموح بإدخال فئات لهذه المعاملة وفق قواعد النقدية."
                End If
            Case 1
                Return "الحساب ليس نقديًا ولا يوجد ربح نقدي داخل؛ الفئات تُستخدم فقط مع النقد الداخل."
            Case Else
                Return "هذه العملية لا تسمح بإدخال فئات."
        End Select
    End Function

    Private Sub ClearDenominations(txts() As Guna.UI2.WinForms.Guna2TextBox)
        ' A null array is ignored, and each box is blanked so its value reads as zero later.
        If txts Is Nothing Then Return
        For Each t In txts
            t.Text = ""   ' ✅ تمسح النص
        Next
    End Sub

    ' =========================================================
    '  Change Dialog
    ' =========================================================
    Public Function ShowFormChange(expectedCashOut As Decimal) As Boolean

        ' For a positive amount, the change dialog opens preset with that amount. OK replaces
        ' outDenoms with the user's choice and returns True. Cancel returns False, which makes
        ' every caller abort the save.
        If expectedCashOut > 0 Then

            Using formChange As New frmChange
                formChange.SetRemainingAmount(expectedCashOut)

                ' Notes chosen earlier are loaded back in, so reopening the dialog keeps the
                ' previous choice.
                If outDenoms IsNot Nothing AndAlso outDenoms.Any() Then
                    formChange.SetOutDenominations(outDenoms)
                End If

                If formChange.ShowDialog() = DialogResult.OK Then
                    outDenoms = formChange.GetOutDenominations()
                    Return True
                Else
                    Return False
                End If
            End Using

        Else
            ' A zero or negative amount needs no dialog, so any earlier outgoing notes are cleared
            ' and the call succeeds.
            outDenoms.Clear()
        End If

        Return True

    End Function

    ' =========================================================
    '  Combo & Customer changes
    ' =========================================================
    Private Sub COMBO_ACCOUNT_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles COMBO_ACCOUNT.SelectionChangeCommitted
        ' The same loader fills the balance and monthly-limit boxes for whichever account combo
        ' changed.
        LoadAccountDetails(COMBO_ACCOUNT, TXT_CURRENT_BALANCE_ACCOUNT, TXT_MONTHLY_LIMIT, LAB_MONTHLY_LIMIT, LOADER)
    End Sub

    Private Sub COMBO_ACCOUNT_FROM_OUT_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles COMBO_ACCOUNT_FROM_OUT.SelectionChangeCommitted
        ' The out-account side uses its own balance and limit controls but shares the one loader
        ' indicator.
        LoadAccountDetails(COMBO_ACCOUNT_FROM_OUT, TXT_CURRENT_BALANCE_ACCOUNT_OUT, TXT_MONTHLY_LIMIT_ACCOUNT_OUT, LAB_MONTHLY_LIMIT_ACCOUNT_OUT, LOADER)
    End Sub

    Private Sub COMBO_CUSTOMER_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles COMBO_CUSTOMER.SelectionChangeCommitted

        RefreshCustomerBalance()

    End Sub

    ''' <summary>
    ''' With a selected customer, the balance and external flag come from the first fetched row. No
    ''' selection, or no row, resets the box to "0" on white with the plain balance label.
    ''' </summary>
    Private Sub RefreshCustomerBalance()
        Dim customerCodeObj = COMBO_CUSTOMER.SelectedValue
        If customerCodeObj IsNot Nothing Then
            ' The selected value is converted through its text form, so it must be a whole-number
            ' code.
            Dim dt As DataTable = _viewModelTransaction.FetchCustomerData(CInt(customerCodeObj.ToString()))

            If dt.Rows.Count > 0 Then
                Dim BALCustomevt As Decimal = Convert.ToDecimal(dt.Rows(0)("BALANCE"))
                Dim IS_EXTERNAL As Boolean = Convert.ToBoolean(dt.Rows(0)("IS_EXTERNAL"))
                SetBalanceCustomer(IS_EXTERNAL, BALCustomevt)
            Else
                TXT_CUSTOMER_BALANCE.Visible = True
                LAB_CURRENT_BALANCE_CUSTOMER.Visible = True
                TXT_CUSTOMER_BALANCE.Text = "0"
                TXT_CUSTOMER_BALANCE.FillColor = Color.White
                LAB_CURRENT_BALANCE_CUSTOMER.Text = "الرصيد"
            End If
        Else
            TXT_CUSTOMER_BALANCE.Visible = True
            LAB_CURRENT_BALANCE_CUSTOMER.Visible = True
            TXT_CUSTOMER_BALANCE.Text = "0"
            TXT_CUSTOMER_BALANCE.FillColor = Color.White
            LAB_CURRENT_BALANCE_CUSTOMER.Text = "الرصيد"
        End If
    End Sub

End Class
