' Saves cash-in and cash-out transactions from the form's inputs, keeps the drawer total in
' TXT_AMOUNT_GET in step, and produces receipts. A button handler checks the account choice and
' calls AddOrUpdatedTransaction. That method builds the model with CreateTransactionModel, saves
' it through _viewModelTransaction, adjusts the drawer text, exports or prints a receipt for new
' records only, and logs the action. Receipts read the shared inDenoms and outDenoms lists through
' BuildFixedDenominationTable, and ShowFormChange can replace outDenoms. The remaining methods
' snapshot inputs and refresh customer and account balance displays when a selection changes.
Imports System.IO
Imports CashManager.DB
Imports CashManager.ReportConstants
Imports Guna.UI2.WinForms
Imports Microsoft.Reporting.WinForms

Partial Public Class frmTransactionLite
    Inherits System.Windows.Forms.Form

    'variables

    ''' <summary>
    ''' Saves the model, then moves the drawer total in TXT_AMOUNT_GET and logs the change. Example:
    ''' drawer 1000.00, deposit 500, cash profit 20 gives 1480.00. An update first takes back what
    ''' the edited transaction moved. On failure the error is shown and the drawer total and log
    ''' stay untouched.
    ''' </summary>
    Private Sub AddOrUpdatedTransaction(accountIn As Integer?, accountOut As Integer?, Optional isUpdate As Boolean = False)
        ' A Nothing model means CreateTransactionModel has already shown a warning, so nothing is
        ' saved and the drawer is not touched.
        Dim transaction = CreateTransactionModel(accountIn, accountOut)
        If transaction Is Nothing Then Return

        Dim result As OperationResult
        If isUpdate Then
            result = _viewModelTransaction.UpdateTransaction(transaction)
        Else
            result = _viewModelTransaction.AddNewTransaction(transaction)
        End If

        If result.IsSuccess Then
            ' Val reads only the leading numeric part of the text, so a non-numeric box counts as
            ' 0. The total is written back below with "0.00", which has no group separators, so
            ' Val reads it back in full next time.
            Dim currentAmount = CDec(Val(TXT_AMOUNT_GET.Text))
            ' The old effect is removed before the new one is applied, so an edit replaces the
            ' earlier movement instead of stacking on it. Example: drawer 1480 whose edited record
            ' added 480, edited to a 300 deposit, gives 1000 then 1300.
            If isUpdate Then currentAmount -= editedDrawerEffect

            ' Only the listed types move the drawer. For TA7WEEL_FAWRY the cash flags pick the
            ' sign, and when neither flag is set the amount is subtracted, the same as the
            ' first-flag case.
            Select Case transaction.TransactionType
                Case TransactionTypeEnum.IN_COMING
                    currentAmount += transaction.Amount
                Case TransactionTypeEnum.OUT_GOING
                    currentAmount -= transaction.Amount
                Case TransactionTypeEnum.TA7WEEL_FAWRY
                    If IS_CASH_ACCOUNT_1 Then
                        currentAmount -= transaction.Amount
                    ElseIf IS_CASH_ACCOUNT_2 Then
                        currentAmount += transaction.Amount
                    Else
                        currentAmount -= transaction.Amount
                    End If
            End Select
            ' Receipts go out only for new records. An export or send error is shown here and does
            ' not stop the drawer update or the log below.
            If Not isUpdate Then
                Try
                    ExportAndSendTransactionReport(result, transaction)
                Catch ex As Exception
                    MessageHelper.ShowError(ex.Message, "خطأ")
                End Try
            End If
            ' ProfitAmount carries only the cash-profit part (profitCash), so a regular profit
            ' leaves the drawer alone. For outgoing transactions it is 0, so this line has no
            ' effect there.
            currentAmount -= transaction.ProfitAmount
            TXT_AMOUNT_GET.Text = currentAmount.ToString("0.00")
            ' The log runs after the drawer text is updated and records Insert or UPDATE according
            ' to isUpdate.
            _historyViewModel.Log(transaction, If(isUpdate, TransactionLogAction.UPDATE, TransactionLogAction.Insert), Mcontrol.currentUser.UserId)
        Else
            MessageHelper.ShowError(result.Message, "خطأ")
        End If
    End Sub

    ''' <summary>
    ''' Builds the two-row receipt table: a deposit row from IN_COMING entries in inDenoms and a
    ''' withdrawal row from OUT_GOING entries in outDenoms. Each row total is the sum of count times
    ''' face value. Example: 2×200 plus 3×50 gives 550.
    ''' </summary>
    Private Function BuildFixedDenominationTable(inDenoms As List(Of DenominationModel), outDenoms As List(Of DenominationModel)) As DenominationDataSet.DenominationDataTable

        Dim table As New DenominationDataSet.DenominationDataTable()
        ' This order fixes both the column order in AddDenominationRow and the multipliers in the
        ' totals, so changing it means changing both.
        Dim denominations As Integer() = {200, 100, 50, 20, 10, 5, 1}

        ' 🔁 Helper to fetch count for a single denomination
        Dim getCount = Function(list As List(Of DenominationModel), value As Integer, dir As Integer) As Integer
                           ' Quantities of every entry with the same face value and direction are
                           ' added, so duplicate entries accumulate. When nothing matches, the
                           ' count is 0.
                           Dim result = list _
                               .Where(Function(d) d.Denomination = value AndAlso d.TransactionType = dir) _
                               .Sum(Function(d) d.Quantity)
                           Return result
                       End Function

        ' 🟢 Inflow
        Dim inFlow(7) As Integer
        For i = 0 To denominations.Length - 1
            inFlow(i) = getCount(inDenoms, denominations(i), TransactionTypeEnum.IN_COMING)
        Next
        ' The multipliers follow the order of the denominations array: index 0 is 200 and index 6
        ' is 1.
        Dim inTotal As Integer = inFlow(0) * 200 + inFlow(1) * 100 + inFlow(2) * 50 + inFlow(3) * 20 + inFlow(4) * 10 + inFlow(5) * 5 + inFlow(6) * 1


        ' 🔵 Outflow
        Dim outFlow(7) As Integer
        For i = 0 To denominations.Length - 1
            outFlow(i) = getCount(outDenoms, denominations(i), TransactionTypeEnum.OUT_GOING)
        Next
        Dim outTotal As Integer = outFlow(0) * 200 + outFlow(1) * 100 + outFlow(2) * 50 + outFlow(3) * 20 + outFlow(4) * 10 + outFlow(5) * 5 + outFlow(6) * 1
        ' The first row always holds inflow and the second outflow. The report expects the columns
        ' in the same seven-denomination order.
        table.AddDenominationRow("ايداع", inFlow(0), inFlow(1), inFlow(2), inFlow(3), inFlow(4), inFlow(5), inFlow(6), inTotal)
        table.AddDenominationRow("سحب", outFlow(0), outFlow(1), outFlow(2), outFlow(3), outFlow(4), outFlow(5), outFlow(6), outTotal)
        Return table
    End Function


    ''' <summary>
    ''' Generates a PDF transaction report and sends it via WhatsApp if allowed.
    ''' </summary>
    Private Sub ExportAndSendTransactionReport(result As OperationResult, transaction As TransactionModel)
        ' 1. Read user settings (shorter variable names for readability)
        Dim autoSendWhatsApp = My.Settings.AutoSendReceiptToWhatsApp
        ' Both settings are read once, and the same values gate the WhatsApp and print sections
        ' below.
        Dim autoPrint = My.Settings.AutoPrintTransaction
        ' Returning early here means no denomination table is built and no pdf folder is created
        ' when neither output is wanted.
        If autoSendWhatsApp = False AndAlso autoPrint = False Then Exit Sub

        ' 0. Prepare denominations
        Dim denomTable As DenominationDataSet.DenominationDataTable
        ' The same setting later chooses the report with denominations, which keeps the table and
        ' the report choice consistent.
        If My.Settings.CHK_TRANSACTION_DENOMINATIONS_VISIBLE Then
            denomTable = BuildFixedDenominationTable(inDenoms, outDenoms)
        End If

        ' -----------------------------------------------------------------------------
        ' 2. Resolve customer & phone
        ' -----------------------------------------------------------------------------
        Dim customerName = COMBO_CUSTOMER.Text
        Dim customerPhone = "-"
        Dim isExternal = False
        Dim account_From = COMBO_ACCOUNT.Text
        Dim account_TO = COMBO_ACCOUNT_FROM_OUT.Text
        ' The amount shown is taken from the outgoing box for OUT_GOING transactions and from the
        ' incoming box otherwise, not from the saved model.
        Dim amount_ = If(transaction IsNot Nothing AndAlso transaction.TransactionType = TransactionTypeEnum.OUT_GOING, TXT_AMOUNT_OUT.Text, TXT_AMOUNT_IN.Text)

        ' Phone details come from the selected DataRowView. For external customers the note text
        ' replaces the phone, so the WhatsApp recipient is whatever was typed in TXT_NOTE. With no
        ' row, the phone stays "-".
        If COMBO_CUSTOMER.SelectedItem IsNot Nothing Then
            Dim row = TryCast(COMBO_CUSTOMER.SelectedItem, DataRowView)
            If row IsNot Nothing Then
                isExternal = Convert.ToBoolean(row("IS_EXTERNAL"))
                customerPhone = row("CUSTOMER_PHONE_NUMBER").ToString()
                If isExternal Then customerPhone = TXT_NOTE.Text
            End If
        End If

        ' -----------------------------------------------------------------------------
        ' 3. Prepare output folder & paths
        ' -----------------------------------------------------------------------------
        Dim fileName = GeneratePdfFileName(customerName)
        ' The pdf folder under the startup path is created on first use, and each receipt file is
        ' written there under the generated name.
        Dim folder = Path.Combine(Application.StartupPath, "pdf")
        If Not Directory.Exists(folder) Then Directory.CreateDirectory(folder)
        Dim pdfPath = Path.Combine(folder, fileName)

        Dim reportPathRes = GetReportPath("rptSingleTransactionReceipt")
        Dim reportPathResWithFeaat = GetReportPath("rptSingleTransactionReceiptWithFeaat")
        ' A blank logo setting falls back to the image shipped under the startup path.
        Dim logoPath = If(String.IsNullOrWhiteSpace(My.Settings.SystemLogoPath), Path.Combine(Application.StartupPath, "src\images\logoCashmanager.PNG"), My.Settings.SystemLogoPath)
        ' -----------------------------------------------------------------------------
        ' 4. Build report parameters (✔ Clean syntax)
        ' -----------------------------------------------------------------------------
        Dim paramDicReport As New Dictionary(Of String, String) From {
                    {"logo_path", logoPath},
                    {"amount", If(String.IsNullOrWhiteSpace(amount_), "0", amount_)},
                    {"print_by", If(String.IsNullOrWhiteSpace(currentUser.UserName), "admin", currentUser.UserName)},
                    {"transaction_number", If(transaction?.Id > 0, transaction.Id.ToString(), "-")},
                    {"system_name", If(String.IsNullOrWhiteSpace(My.Settings.SystemName), "النظام", My.Settings.SystemName)},
                    {"customer_name", If(String.IsNullOrWhiteSpace(customerName), "عميل غير معروف", customerName)},
                    {"customer_phone", If(String.IsNullOrWhiteSpace(customerPhone), "-", customerPhone)},
                    {"account_from", If(String.IsNullOrWhiteSpace(account_From), "—", account_From)},
                    {"account_to", If(String.IsNullOrWhiteSpace(account_TO), "—", account_TO)},
                    {"footer_message", If(String.IsNullOrWhiteSpace(My.Settings.SystemMessage), "شكرًا لاستخدامكم النظام", My.Settings.SystemMessage)},
                    {"system_phone", If(String.IsNullOrWhiteSpace(My.Settings.SystemPhone), "-", My.Settings.SystemPhone)}
                }


        'Message to send WhatsApp

        Dim Txn_Number As String = If(transaction?.Id > 0, transaction.Id.ToString(), "-")
        ' The message uses the same fallbacks as the report parameters, so the text message and
        ' the PDF show the same number, user, system name and footer.
        Dim FooterMessage As String = If(String.IsNullOrWhiteSpace(My.Settings.SystemMessage), "شكرًا لاستخدامكم النظام", My.Settings.SystemMessage)
        Dim PrintBy As String = If(String.IsNullOrWhiteSpace(currentUser.UserName), "admin", currentUser.UserName)
        Dim SystemName As String = If(String.IsNullOrWhiteSpace(My.Settings.SystemName), "النظام", My.Settings.SystemName)
        ' The amount goes through FormatAmount on the raw textbox text. The date is the current
        ' time, not the transaction's CreatedAt.
        Dim msg As String =
            $"🔔 *تأكيد المعاملة*  
رقم العملية: {Txn_Number}  
المبلغ: {FormatAmount(amount_)} ج.م 
ايداع: {account_From}  
سحب: {account_TO}  
تاريخ التنفيذ: {DateTime.Now:yyyy/MM/dd HH:mm}  

تم تنفيذ المعاملة بواسطة: {PrintBy}  
{SystemName}  
{FooterMessage}"

        ' -----------------------------------------------------------------------------
        ' 5. WhatsApp logic (✔ Easy maintenance with 0/1 types)
        ' -----------------------------------------------------------------------------
        If autoSendWhatsApp Then
            ' Send type 0 sends only the text message, and type 1 exports a PDF and sends it as an
            ' attachment. Any other value sends nothing.
            If My.Settings.WhatsAppReceiptSendType = 0 Then
                WhatsAppManager.SendText(customerPhone, msg)
            ElseIf My.Settings.WhatsAppReceiptSendType = 1 Then
                Using viewer = New frmReportViewer()
                    If My.Settings.CHK_TRANSACTION_DENOMINATIONS_VISIBLE Then
                        ' The dataset name passed with the table must match the data source name
                        ' declared in the report with denominations.
                        viewer.ExportToPDF(reportPathResWithFeaat, pdfPath, denomTable, "DenominationDataSet", paramDicReport)
                    Else
                        viewer.ExportToPDF(reportPathRes, pdfPath, Nothing, Nothing, paramDicReport)
                    End If
                End Using
                ' Sends the file at pdfPath produced by the export above. Unlike printing, an
                ' error here is not caught in this method and reaches the caller's handler.
                WhatsAppManager.SendAttachment(customerPhone, pdfPath, "كشف حساب")
            End If
        End If

        ' -----------------------------------------------------------------------------
        ' 6. Print user setting
        ' -----------------------------------------------------------------------------
        If autoPrint Then
            ' Print errors are caught and reported here, so a printer problem never reaches
            ' AddOrUpdatedTransaction.
            Try
                Using localReport As New LocalReport()

                    If My.Settings.CHK_TRANSACTION_DENOMINATIONS_VISIBLE Then
                        localReport.ReportPath = reportPathResWithFeaat
                        ' "DenominationDataSet" must match the dataset name in the report with
                        ' denominations, or the report cannot bind its table.
                        localReport.DataSources.Add(New ReportDataSource("DenominationDataSet", denomTable))
                    Else
                        localReport.ReportPath = reportPathRes
                    End If

                    ' Every dictionary key becomes a report parameter, so each report must declare
                    ' all eleven keys.
                    localReport.SetParameters(paramDicReport.Select(Function(p) New ReportParameter(p.Key, p.Value)))

                    Dim printer As New DirectPrinter()
                    printer.Export(localReport)
                    ' The receipt printer is named in settings. The report is exported before
                    ' Print is called.
                    printer.Print(My.Settings.PrinterReceiptName)
                End Using
            Catch ex As Exception
                MessageBox.Show("حدث خطأ أثناء الطباعة: " & ex.Message, "خطأ في الطباعة", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
        End If
    End Sub
    ''' <summary>
    ''' Strips commas and spaces, then shows whole numbers without decimals and others with up to
    ''' two. Example: "1,000" gives "1000" and "1,250.50" gives "1250.5". Unparsable text is
    ''' returned unchanged.
    ''' </summary>
    Public Function FormatAmount(value As String) As String
        Dim num As Decimal
        If Decimal.TryParse(value.Replace(",", "").Trim(), num) Then
            Return num.ToString(If(num Mod 1 = 0, "0", "0.##"))
        Else
            Return value ' fallback in case of bad input
        End If
    End Function
    Private Sub BTN_IN_COME_Click(ByVal sender As System.Object,
    ByVal e As System.EventArgs)
        If COMBO_ACCOUNT.SelectedValue Is Nothing Then
            MessageHelper.ShowWarning("يرجى اختيار الحساب", "تنبيه")
            Exit Sub
        End If
        ' The selected account becomes the incoming side and the outgoing side stays Nothing,
        ' which CreateTransactionModel treats as a deposit.
        AddOrUpdatedTransaction(Convert.ToInt32(COMBO_ACCOUNT.SelectedValue), Nothing, False)
    End Sub

    ''' <summary>
    ''' Snapshots every input, including the profit Tag that marks cash profit, so RestoreState can
    ''' put the form back exactly.
    ''' </summary>
    Private Function CaptureState() As TxFormState
        Return New TxFormState With {
        .CustomerValue = COMBO_CUSTOMER.SelectedValue,
        .AmountInText = TXT_AMOUNT_IN.Text,
        .AmountOutText = TXT_AMOUNT_OUT.Text,
        .ProfitText = TXT_PROFIT.Text,
        .ProfitTag = TXT_PROFIT.Tag,
        .OutFeeText = TXT_ACCOUNT_OUT_FEE.Text,
        .NoteText = TXT_NOTE.Text,
        .DateValue = DATE_TIME.Value,
        .AccountInValue = COMBO_ACCOUNT.SelectedValue,
        .AccountOutValue = COMBO_ACCOUNT_FROM_OUT.SelectedValue
    }
    End Function

    ''' <summary>
    ''' Setting SelectedValue from code does not raise SelectionChangeCommitted, so restoring does
    ''' not reload the customer or account balances. Call RefreshCustomerBalance or RefreshAccount
    ''' afterwards if they are needed.
    ''' </summary>
    Private Sub RestoreState(st As TxFormState)
        COMBO_CUSTOMER.SelectedValue = st.CustomerValue
        TXT_AMOUNT_IN.Text = st.AmountInText
        TXT_AMOUNT_OUT.Text = st.AmountOutText
        TXT_PROFIT.Text = st.ProfitText
        TXT_PROFIT.Tag = st.ProfitTag
        TXT_ACCOUNT_OUT_FEE.Text = st.OutFeeText
        TXT_NOTE.Text = st.NoteText
        DATE_TIME.Value = st.DateValue
        COMBO_ACCOUNT.SelectedValue = st.AccountInValue
        COMBO_ACCOUNT_FROM_OUT.SelectedValue = st.AccountOutValue
    End Sub


    ''' <summary>
    ''' Builds the transaction model using the profit rules:
    ''' الداخل = ربح نقدي  => PROFIT_ACCOUNT_IN = 0, PROFIT_CASH = amount (ينزل مع الحساب الخارج)
    ''' الداخل = ربح عادي => PROFIT_ACCOUNT_IN = amount (يزيد على حساب الداخل ويظهر خارج الحساب)
    ''' </summary>
    Private Function CreateTransactionModel(accountIn As Integer?, accountOut As Integer?) As TransactionModel
        ' A customer is required before any account or amount check.
        If COMBO_CUSTOMER.SelectedValue Is Nothing Then
            MessageHelper.ShowWarning("يرجى اختيار العميل", "تنبيه")
            Return Nothing
        End If
        ' Exactly one side must be set. An account counts when it is non-null and not negative.
        ' Example: accountIn 5 with accountOut Nothing is an incoming transaction; both set, or
        ' neither, is rejected.
        Dim hasInAccount As Boolean = (If(accountIn, -1) >= 0) AndAlso (If(accountOut, -1) < 0)
        Dim hasOutAccount As Boolean = (If(accountOut, -1) >= 0) AndAlso (If(accountIn, -1) < 0)

        If Not hasInAccount AndAlso Not hasOutAccount Then
            MessageHelper.ShowWarning("يرجى تحديد الحساب الداخل أو الحساب الخارج", "تنبيه")
            Return Nothing
        End If

        ' --- validate amount (single source of truth) ---

        Dim amountStr As String = If(hasInAccount, TXT_AMOUNT_IN.Text, TXT_AMOUNT_OUT.Text)
        ' The amount box checked is the one for the chosen side, and the warning names that side.
        If String.IsNullOrWhiteSpace(amountStr) Then
            MessageHelper.ShowWarning(If(hasInAccount, "يرجى إدخال مبلغ الداخل", "يرجى إدخال مبلغ الخارج"), "تنبيه")
            Return Nothing
        End If

        Dim amountVal As Decimal
        ' Parsing uses the current culture, and any unparsable text stops the build with a
        ' warning.
        If Not Decimal.TryParse(amountStr, amountVal) Then
            MessageHelper.ShowWarning("المبلغ غير صالح", "تنبيه")
            Return Nothing
        End If

        ' --- read profit & account fee ---
        Dim profit As Decimal = 0D
        ' An empty profit box means 0. Only non-empty text that fails to parse is rejected.
        If Not String.IsNullOrWhiteSpace(TXT_PROFIT.Text) AndAlso
           Not Decimal.TryParse(TXT_PROFIT.Text, profit) Then
            MessageHelper.ShowWarning("قيمة الربح غير صالحة", "تنبيه")
            Return Nothing
        End If

        ' Cash profit is signalled only by the Tag string "CASH" set elsewhere. A missing Tag
        ' means regular profit.
        Dim isCashProfit As Boolean = (TXT_PROFIT.Tag?.ToString() = "CASH")

        Dim accountOutFee As Decimal = 0D
        ' The fee follows the same rule as profit: blank means 0 and invalid text is rejected.
        If Not String.IsNullOrWhiteSpace(TXT_ACCOUNT_OUT_FEE.Text) AndAlso
           Not Decimal.TryParse(TXT_ACCOUNT_OUT_FEE.Text, accountOutFee) Then
            MessageHelper.ShowWarning("قيمة التكاليف غير صالحة", "تنبيه")
            Return Nothing
        End If

        ' The negative-fee check runs before the side rules. On the incoming side the fee is then
        ' reset to 0, while on the outgoing side it survives into AccountOutFee. Example: outgoing
        ' with fee 5 stores 5, incoming with fee 5 stores 0.
        If accountOutFee < 0 Then
            MessageHelper.ShowWarning("لا يمكن أن تكون التكلفة قيمة سالبة", "تنبيه")
            TXT_ACCOUNT_OUT_FEE.Focus()
            Return Nothing
        End If

        ' --- compute profitAccountIn / profitAccountOut / profitCash ---
        Dim profitAccountIn As Decimal = 0D          ' ربح عادي -> يُضاف إلى حساب الداخل
        Dim profitAccountOut As Decimal = 0D
        Dim profitCash As Decimal = 0D          ' نفس الربح لكن في خانة PROFIT_CASH
        If hasInAccount Then
            ' ───── حالة: حساب داخل (CASH IN)
            If isCashProfit Then
                ' الداخل ربح نقدي => لا ينزل على حساب الداخل، بل ينزل مع الحساب الخارج
                profitCash = profit
            Else
                ' الداخل ربح عادي => يزيد على حساب الداخل فقط
                profitAccountIn = profit
                profitCash = 0
            End If

            ' لا يوجد تكاليف على الحساب الخارج في هذه الحالة
            accountOutFee = 0D
        ElseIf hasOutAccount Then
            ' ───── حالة: حساب خارج (CASH OUT)
            ' التكاليف والربح لا معنى لهم بدون داخل
            profitAccountIn = 0D
            profitAccountOut = 0D
            profitCash = 0D
        End If

        ' Type 1 means incoming and 2 means outgoing. AddOrUpdatedTransaction and
        ' BuildDenomBlockMessage branch on this value.
        Dim TransactionType = If(hasInAccount, 1, 2)

        ' --- build model ---
        Dim newTransactionModel = New TransactionModel With {
        .Id = selectedIdTransaction,
        .CustomerCode = Convert.ToInt32(COMBO_CUSTOMER.SelectedValue),
        .AccountInCode = If(hasInAccount, accountIn, Nothing),
        .AccountOutCode = If(hasOutAccount, accountOut, Nothing),
        .Amount = amountVal,
        .ProfitAmount = profitCash,
        .ProfitAccountIn = profitAccountIn,        ' الربح العادي اللي ينزل على حساب الداخل
        .ProfitAccountOut = profitAccountOut,
        .Notes = TXT_NOTE.Text,
        .CreatedBy = currentUser.UserId,
        .CreatedAt = DATE_TIME.Value.ToString("yyyy-MM-dd HH:mm:ss"),
        .TransactionType = TransactionType,
        .IsCashProfit = isCashProfit,
        .AccountOutFee = If(hasOutAccount, accountOutFee, 0D),
        .TransactionSourceEnum = TransactionSourceEnum.TA7WEEL
    }
        ' Id comes from selectedIdTransaction, so an update targets the record loaded into the
        ' form. Each returned model has TA7WEEL as its source.
        Return newTransactionModel
    End Function

    Private Sub BTN_OUT_COME_Click(ByVal sender As System.Object,
    ByVal e As System.EventArgs)
        If COMBO_ACCOUNT.SelectedValue Is Nothing Then
            MessageHelper.ShowWarning("يرجى اختيار الحساب", "تنبيه")
            Exit Sub
        End If
        ' Uses the same COMBO_ACCOUNT as the incoming button but passes it as the outgoing side,
        ' which makes the model a withdrawal.
        AddOrUpdatedTransaction(Nothing, Convert.ToInt32(COMBO_ACCOUNT.SelectedValue), False)
    End Sub
    ''' <summary>
    ''' Builds a user-friendly message explaining why denominations are blocked.
    ''' </summary>
    Private Function BuildDenomBlockMessage(transactionType As Integer, IS_CASH_ACCOUNT_1 As Boolean, IS_CASH_ACCOUNT_2 As Boolean, hasCashProfitIn As Boolean) As String
        ' Picks an explanation text by transaction type code. The parameters shadow the form's
        ' IS_CASH_ACCOUNT_1 and IS_CASH_ACCOUNT_2, so the caller's values decide the message.
        Select Case transactionType
            Case 2 ' OUT
                Return "الفئات تُستخدم للأموال الداخلة فقط. هذه معاملة خارج (سحب)، فلا حاجة لإدخال فئات."
            Case 3 ' Fawri / Ta7weel
                ' Fawri: كلا الطرفين يظهران، فنبين السبب حسب نوع الحساب الممنوع.
                If IS_CASH_ACCOUNT_1 = False AndAlso IS_CASH_ACCOUNT_2 = False AndAlso hasCashProfitIn = False Then
                    Return "لا توجد تدفقات نقدية داخلة: الحسابان غير نقديين والربح ليس نقديًا/صفرًا."
                ElseIf IS_CASH_ACCOUNT_2 AndAlso Not IS_CASH_ACCOUNT_1 AndAlso Not hasCashProfitIn Then
                    ' المصدر الأساسي غير نقدي والربح ليس نقديًا
                    Return "الفئات تخص الداخل فقط. الطرف النقدي هنا هو الحساب الثاني (خارج)، ولا يوجد ربح نقدي داخل."
                Else
                    Return "غير مسموح بإدخال فئات لهذه المعاملة وفق قواعد النقدية."
                End If

            Case 1 ' IN/Deposit

                ' Type 1 returns one fixed message, whatever the cash flags are.
                Return "الحساب ليس نقديًا ولا يوجد ربح نقدي داخل؛ الفئات تُستخدم فقط مع النقد الداخل."

            Case Else
                Return "هذه العملية لا تسمح بإدخال فئات."
        End Select
    End Function

    ''' <summary>
    ''' Clears denomination textboxes.
    ''' </summary>
    Private Sub ClearDenominations(txts() As Guna2TextBox)
        ' A Nothing array is ignored, and each box in the array is emptied.
        If txts Is Nothing Then Exit Sub

        For Each txt In txts
            txt.Text = ""
        Next
    End Sub
    '-----------------------Handle Change Form-------------------------------
    Public Function ShowFormChange(expectedCashOut As Decimal) As Boolean
        ' Only a positive expected cash-out opens the change dialog. The dialog is preloaded with
        ' the remaining amount and any existing outgoing denominations.
        If expectedCashOut > 0 Then
            Using fraf = New frmChange()
                fraf.SetRemainingAmount(expectedCashOut)

                If outDenoms IsNot Nothing AndAlso outDenoms.Any() Then
                    fraf.SetOutDenominations(outDenoms)
                End If

                ' OK replaces outDenoms with the dialog's list and returns True. Cancel returns
                ' False and leaves outDenoms unchanged, so the caller can stop the save.
                If fraf.ShowDialog() = DialogResult.OK Then
                    outDenoms = fraf.GetOutDenominations()
                    Return True
                Else
                    Return False
                End If
            End Using
        Else
            ' With nothing to pay out, the old outgoing denominations are cleared so they do not
            ' appear on the next receipt.
            outDenoms.Clear()
            Return True
        End If
    End Function

#Region "Handle selection form"
    Private Sub COMBO_ACCOUNT_SelectionChangeCommitted(ByVal sender As System.Object,
    ByVal e As System.EventArgs) Handles COMBO_ACCOUNT.SelectionChangeCommitted
        ' The incoming-side controls receive the account balance and monthly limit.
        LoadAccountDetails(COMBO_ACCOUNT, TXT_CURRENT_BALANCE_ACCOUNT, TXT_MONTHLY_LIMIT, LAB_MONTHLY_LIMIT, LOADER)
    End Sub
    Private Sub COMBO_ACCOUNT_FROM_OUT_SelectionChangeCommitted(ByVal sender As System.Object,
        ByVal e As System.EventArgs) Handles COMBO_ACCOUNT_FROM_OUT.SelectionChangeCommitted
        ' The outgoing-side controls receive the details of the second account box.
        LoadAccountDetails(COMBO_ACCOUNT_FROM_OUT, TXT_CURRENT_BALANCE_ACCOUNT_OUT, TXT_MONTHLY_LIMIT_ACCOUNT_OUT, LAB_MONTHLY_LIMIT_ACCOUNT_OUT, LOADER)
    End Sub
    Private Sub COMBO_CUSTOMER_SelectionChangeCommitted(ByVal sender As System.Object,
        ByVal e As System.EventArgs) Handles COMBO_CUSTOMER.SelectionChangeCommitted
        RefreshCustomerBalance()
    End Sub
    ''' <summary>
    ''' Reads BALANCE and IS_EXTERNAL from the first returned row. With no selected customer, or no
    ''' row found, the balance box is shown as a plain 0.
    ''' </summary>
    Private Sub RefreshCustomerBalance()
        Dim value As Object = COMBO_CUSTOMER.SelectedValue
        If value IsNot Nothing Then
            Dim customer As DataTable = _viewModelTransaction.FetchCustomerData(CInt(value.ToString()))
            If customer.Rows.Count > 0 Then
                Dim currentBalance As Decimal = Convert.ToDecimal(customer.Rows(0)("BALANCE"))
                Dim IS_EXTERNAL = Convert.ToBoolean(customer.Rows(0)("IS_EXTERNAL"))
                SetBalanceCustomer(IS_EXTERNAL, currentBalance)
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

    ' Helper for currentBalance
    Private Sub SetBalanceDisplay(balance As Decimal)
        ' Positive balances turn the box green and negative ones coral, each with its own label.
        ' Example: -150 shows coral, and exactly 0 shows white with the plain label.
        Select Case balance
            Case Is > 0
                TXT_CUSTOMER_BALANCE.FillColor = Color.PaleGreen
                LAB_CURRENT_BALANCE_CUSTOMER.Text = "الرصيد ( له )"
            Case Is < 0
                TXT_CUSTOMER_BALANCE.FillColor = Color.LightCoral
                LAB_CURRENT_BALANCE_CUSTOMER.Text = "الرصيد ( عليه )"
            Case Else
                TXT_CUSTOMER_BALANCE.FillColor = Color.White
                LAB_CURRENT_BALANCE_CUSTOMER.Text = "الرصيد"
        End Select
    End Sub

    ''' <summary>
    ''' External customers get the box and label hidden, but the colour and text are still updated,
    ''' so showing them later needs no reload.
    ''' </summary>
    Public Sub SetBalanceCustomer(IsExternal As Boolean, selectedCurrentBalanceCustomer As Decimal)
        If IsExternal Then
            TXT_CUSTOMER_BALANCE.Visible = False
            LAB_CURRENT_BALANCE_CUSTOMER.Visible = False
        Else
            TXT_CUSTOMER_BALANCE.Visible = True
            LAB_CURRENT_BALANCE_CUSTOMER.Visible = True
        End If
        SetBalanceDisplay(selectedCurrentBalanceCustomer)
        ' Uses group separators and two decimals. Example: 1234.5 shows as "1,234.50".
        TXT_CUSTOMER_BALANCE.Text = selectedCurrentBalanceCustomer.ToString("#,##0.00")
    End Sub
    ''' <summary>
    ''' Get account information
    ''' </summary>
    Public Sub RefreshAccount(Optional isOut As Boolean = False)
        ' Lets other code reload one side. isOut picks the same control set as the outgoing combo
        ' handler, and the default picks the incoming one.
        If isOut Then
            LoadAccountDetails(COMBO_ACCOUNT_FROM_OUT, TXT_CURRENT_BALANCE_ACCOUNT_OUT, TXT_MONTHLY_LIMIT_ACCOUNT_OUT, LAB_MONTHLY_LIMIT_ACCOUNT_OUT, LOADER)
        Else
            LoadAccountDetails(COMBO_ACCOUNT, TXT_CURRENT_BALANCE_ACCOUNT, TXT_MONTHLY_LIMIT, LAB_MONTHLY_LIMIT, LOADER)
        End If
    End Sub

#End Region
End Class
