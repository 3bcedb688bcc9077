''' <summary>
''' Tests the cash manager's transaction reports end to end through its real forms. Each test builds
''' fresh data with tagged names, opens a report from frmMain, sets filters, clicks search and then
''' checks the grid, the totals, the messages or the exported files. MakeLedger and MakeLedgerOnUi
''' create two customers, two account types, two accounts and three transactions, each with a profit
''' of 5 and one 100 banknote, so the expected counts and sums are known in advance. OpenFromMain
''' sets a handler on Ui.OnDialog that runs the test's work on the first form the handler is given,
''' closes that form, and rethrows any failure once the click returns. Results are intersected with
''' the ledger's ids or matched by tagged names, so rows left by other tests do not affect the
''' checks.
''' </summary>
<Collection("App")>
Public Class TransactionReportTests
    Implements IClassFixture(Of WhatsAppSession)
    ''' <summary>
    ''' The project's default form instances are shared, so every test reaches the same frmMain and
    ''' must leave it usable for the next test.
    ''' </summary>
    Private Shared ReadOnly Forms As Global.CashManager.My.MyProject.MyForms = Global.CashManager.My.MyProject.Forms

    ''' <summary>Two customers, two accounts under two new account types and three transactions (with profit, history and banknotes), named with one tag.</summary>
    Private Class Ledger
        ''' <summary>
        ''' The "N" format gives 32 hex digits and the first 8 are kept. That makes every ledger's
        ''' names and notes distinct, and the hex characters hold no quote, so the names can be
        ''' embedded in DataTable.Select filters.
        ''' </summary>
        Public Tag As String = Guid.NewGuid().ToString("N").Substring(0, 8)
        Public CustomerA, CustomerB, AccountX, AccountY, AccountType As Integer
        Public Ids As New List(Of Integer)
        ''' <summary>
        ''' For example, Name("CustA") gives "CustA " followed by the tag. The name searches and the
        ''' PDF text checks look for exactly this string.
        ''' </summary>
        Public Function Name(prefix As String) As String
            Return prefix & " " & Tag
        End Function
    End Class

    ''' <summary>
    ''' Hands the build to Ui.Run and returns the ledger that the lambda assigned to l.
    ''' </summary>
    Private Shared Function MakeLedger() As Ledger
        Dim l As Ledger = Nothing
        Ui.Run(Sub() l = MakeLedgerOnUi())
        Return l
    End Function

    Private Shared Function MakeLedgerOnUi() As Ledger
        Dim l As New Ledger()
        ' The logged-in user is kept so each transaction's history row below is logged under that
        ' user's id.
        Dim user = Ui.LogInAsAdmin()
        Dim customers As New CustomerViewModel()
        For Each c In {"CustA", "CustB"}
            ' Both customers share one phone number. The WhatsApp test expects that number in the
            ' chat id of the sent statement.
            Assert.True(customers.AddNewCustomer(New CustomerModel With {.CustomerName = l.Name(c), .CustomerPhoneNumber = "01012345678", .isActive = True}).IsSuccess)
        Next
        Dim all = customers.LoadCustomers()
        ' The new customer codes are read back by looking up the tagged names in the full customer
        ' table. Indexing (0) throws if the add did not store the name.
        l.CustomerA = all.Select("CUSTOMER_NAME = '" & l.Name("CustA") & "'")(0)("CUSTOMER_CODE")
        l.CustomerB = all.Select("CUSTOMER_NAME = '" & l.Name("CustB") & "'")(0)("CUSTOMER_CODE")
        Dim types = {New AccountTypeModel With {.AccountTypeName = l.Name("TypeX"), .ProfitTypeCode = 1}, New AccountTypeModel With {.AccountTypeName = l.Name("TypeY"), .ProfitTypeCode = 1}}
        Assert.All(types, Sub(t) Assert.True(New AccountTypeViewModel().AddNewAccountType(t).IsSuccess))
        ' The type code is read from the model after AddNewAccountType. The query test filters on
        ' this code and expects to find only the AccountX transaction.
        l.AccountType = types(0).AccountTypeCode
        Dim accounts As New AccountViewModel()
        l.AccountX = accounts.AddAccount(New Account With {.accountName = l.Name("AccX"), .accountTypeCode = types(0).AccountTypeCode, .isActive = True, .renewDate = "2026-01-01", .notes = ""})
        l.AccountY = accounts.AddAccount(New Account With {.accountName = l.Name("AccY"), .accountTypeCode = types(1).AccountTypeCode, .isCashAccount = True, .isActive = True, .renewDate = "2026-01-01", .notes = ""})
        Dim vm As New TransactionViewModel()
        ' Each tuple holds the customer, the amount, the direction and the two optional account
        ' ids. AccountX appears only in the first tuple and AccountY in the second and third,
        ' which is why the account filters later expect {0} and {1, 2}.
        For Each t In {(l.CustomerA, 100.5D, TransactionTypeEnum.IN_COMING, CType(l.AccountX, Integer?), CType(Nothing, Integer?)),
                       (l.CustomerA, 200D, TransactionTypeEnum.OUT_GOING, Nothing, CType(l.AccountY, Integer?)),
                       (l.CustomerB, 300D, TransactionTypeEnum.IN_COMING, CType(l.AccountY, Integer?), Nothing)}
            ' As frmTransaction saves: the transaction (its profit worked out), its banknotes, then its history row.
            Dim model = vm.BuildTransactionModel(t.Item1, t.Item2, 0, "note " & l.Tag & " " & t.Item2, t.Item3, TransactionSourceEnum.TA7WEEL, t.Item4, t.Item5)
            ' The profit is fixed at 5 after the model is built, so the totals are predictable: 10
            ' for CustA's two rows and 15 for all three.
            model.ProfitAmount = 5D
            Assert.True(vm.AddNewTransaction(model).IsSuccess)
            ' Id is nullable and is read after the add. Calling .Value throws if the add left it
            ' unset, which fails the test at this point.
            l.Ids.Add(model.Id.Value)
            ' One 100 note per transaction, so a ledger adds 3 notes worth 300 to the banknote
            ' report.
            Call New DenominationsViewModel().SaveDenominations(model.Id.Value, {New DenominationModel With {.DenominationValue = 100, .Quantity = 1}}.ToList(), Nothing)
            ' The history row is logged with action 1. The audit test expects action 1 to find it
            ' and action 2 to find nothing.
            Call New TransactionHistoryViewModel().Log(model, 1, user.UserId)
        Next
        Return l
    End Function

    ''' <summary>
    ''' Returns the ids of the bound DataTable sorted in ascending order. The assertions list ledger
    ''' ids in creation order, so they hold when ids grow with each insert.
    ''' </summary>
    Private Shared Function Ids(grid As DataGridView) As List(Of Integer)
        Return DirectCast(grid.DataSource, DataTable).Rows.Cast(Of DataRow).Select(Function(r) CInt(r("ID"))).OrderBy(Function(i) i).ToList()
    End Function

    ''' <summary>
    ''' Reads the bound DataTable rather than the grid cells and returns each value of the named
    ''' column as text, in row order.
    ''' </summary>
    Private Shared Function Column(grid As DataGridView, name As String) As List(Of String)
        Return DirectCast(grid.DataSource, DataTable).Rows.Cast(Of DataRow).Select(Function(r) r(name).ToString()).ToList()
    End Function

    ''' <summary>Clicks a frmMain button on its tab as a user would; work runs on the modal form it opens, which is then closed.</summary>
    Private Shared Sub OpenFromMain(tab As Func(Of Button), button As Func(Of Button), work As Action(Of Form), Optional nested As Action(Of Form) = Nothing)
        ' The exception is captured because work runs inside a BeginInvoke callback. Without this,
        ' a failed assertion there would not reach the test.
        Dim first As Form = Nothing, failure As Exception = Nothing
        Ui.OnDialog = Sub(f)
                          ' Only the first form the handler receives is treated as the opened
                          ' dialog. Later forms other than it go to nested, if one was given, and
                          ' are otherwise left alone.
                          If first Is Nothing Then
                              first = f ' work runs from the dialog's own loop, so its message boxes are answered
                              f.BeginInvoke(Sub()
                                                Try
                                                    work(f)
                                                Catch ex As Exception
                                                    failure = ex
                                                Finally
                                                    ' The close sits in Finally, so the dialog closes
                                                    ' even when work throws. This lets the button click
                                                    ' return.
                                                    f.Close()
                                                End Try
                                            End Sub)
                          ElseIf f IsNot first AndAlso nested IsNot Nothing Then
                              nested(f)
                          End If
                      End Sub
        Try
            Ui.Run(Sub()
                       ' frmMain is shown first when hidden, because the tab and button clicks
                       ' below go through its controls.
                       If Not Forms.frmMain.Visible Then Forms.frmMain.Show()
                       tab().PerformClick()
                       button().PerformClick()
                   End Sub)
        Finally
            ' The handler is cleared whatever happens, so dialogs opened by later tests are not
            ' routed to this work.
            Ui.OnDialog = Nothing
        End Try
        ' The captured failure is wrapped with its own message and kept as the inner exception, so
        ' its stack survives.
        If failure IsNot Nothing Then Throw New Exception(failure.Message, failure)
    End Sub

    Private Shared Function OpenQuery() As frmTransactionQuary
        Dim q As frmTransactionQuary = Nothing
        Ui.Run(Sub()
                   If Not Forms.frmMain.Visible Then Forms.frmMain.Show()
                   Forms.frmMain.BTN_TRANSACTION.PerformClick()
                   Forms.frmMain.BTN_QUARY_TRANSACTION.PerformClick()
                   ' Single throws if no query form is open or if more than one is open. This is
                   ' why every test closes its query form when it is done.
                   q = Application.OpenForms.OfType(Of frmTransactionQuary).Single()
                   ' Clean is clicked so the form starts with every filter reset before the test
                   ' sets its own.
                   q.BTN_CLEAN.PerformClick()
               End Sub)
        Return q
    End Function

    <Fact>
    Public Sub QuerySearchesByEveryFilter()
        Dim l = MakeLedger()
        Dim q = OpenQuery()
        Ui.Run(Sub()
                   ' Each search cleans the filters, applies only setUp's filter, and keeps just
                   ' this ledger's ids, so rows from other tests do not count.
                   Dim search = Function(setUp As Action) As List(Of Integer)
                                    q.BTN_CLEAN.PerformClick()
                                    setUp()
                                    q.BTN_SEARCH.PerformClick()
                                    Return Ids(q.DataGridResult).Intersect(l.Ids).ToList()
                                End Function
                   Assert.Equal({l.Ids(0), l.Ids(1)}, search(Sub() q.COMBO_CUSTOMER.SelectedValue = l.CustomerA))
                   ' CustA's totals are checked right after the customer search: in 110.50, out
                   ' 200.00, profit 10.00 (two transactions at 5) and a count of 2.
                   Assert.Equal({"110.50", "200.00", "10.00", "2"}, {q.TXT_TOTAL_IN.Text, q.TXT_TOTAL_OUT.Text, q.TXT_TOTAL_PROFIT.Text, q.TXT_TOTAL.Text})
                   Assert.Equal({l.Ids(0)}, search(Sub() q.COMBO_ACCOUNT.SelectedValue = l.AccountX))
                   Assert.Equal({l.Ids(1), l.Ids(2)}, search(Sub() q.COMBO_ACCOUNT.SelectedValue = l.AccountY))
                   Assert.Equal({l.Ids(1)}, search(Sub() q.COMBO_TRANSACTION_TYPE.SelectedValue = CInt(TransactionTypeEnum.OUT_GOING)))
                   Assert.Equal({l.Ids(0)}, search(Sub() q.COMBO_ACCOUNT_TYPE_CODE.SelectedValue = l.AccountType))
                   ' The tag plus " 300" matches only the third note, "note <tag> 300".
                   Assert.Equal({l.Ids(2)}, search(Sub() q.TXT_NOTES.Text = l.Tag & " 300"))
                   Assert.Equal({l.Ids(1)}, search(Sub() q.TXT_AMOUNT.Text = "200"))
                   ' All three transactions were saved by the logged-in user in the default store,
                   ' so both of these filters return the whole ledger.
                   Assert.Equal(l.Ids, search(Sub() q.COMBO_USER_CODE.SelectedValue = Mcontrol.currentUser.UserId))
                   Assert.Equal(l.Ids, search(Sub() q.COMBO_STORE_CODE.SelectedValue = Mcontrol.currentUser.UserPermissions.global_Permissions.defaultStore))
                   Assert.Equal(l.Ids, search(Sub()
                                                  q.ToggleSwitch.Checked = True
                                                  ' A window of five minutes each side of now holds
                                                  ' the just-created rows.
                                                  q.START_DATE.Value = DateTime.Now.AddMinutes(-5)
                                                  q.END_DATE.Value = DateTime.Now.AddMinutes(5)
                                              End Sub))
                   ' A range from three days ago to two days ago excludes all of today's rows.
                   Assert.Empty(search(Sub()
                                           q.ToggleSwitch.Checked = True
                                           q.START_DATE.Value = DateTime.Now.AddDays(-3)
                                           q.END_DATE.Value = DateTime.Now.AddDays(-2)
                                       End Sub))
                   Threading.Thread.Sleep(1000) ' transactions are stamped to the second
                   Assert.Equal({l.Ids(0), l.Ids(1)}, search(Sub() q.COMBO_CUSTOMER.SelectedValue = l.CustomerA)) ' the clean turned the date filter off
                   q.Close()
               End Sub)
    End Sub

    ''' <summary>
    ''' The printed PDFs are looked for in the directory named by CUPS_PDF_OUT, or in a fixed spool
    ''' directory when that variable is unset.
    ''' </summary>
    Private Shared ReadOnly PrintedDir As String = If(Environment.GetEnvironmentVariable("CUPS_PDF_OUT"), "/var/spool/cups-pdf/out")

    <Fact>
    Public Sub StatementIsShownAndPrintedToThePrinter()
        Dim l = MakeLedger()
        Dim q = OpenQuery()
        ' The PDFs already present are snapshotted, so the new output can be found by difference
        ' afterwards.
        Dim before = Directory.GetFiles(PrintedDir, "*.pdf")
        Dim pages As Integer, printing As Boolean, done As Boolean
        ' The report viewer is handled in steps. On the first call the handler counts the pages
        ' and schedules a click on the first toolbar item. The printing flag stops this from
        ' repeating, and a later call after done is set closes the viewer. Any other form is
        ' accepted through its AcceptButton.
        Ui.OnDialog = Sub(f)
                          If TypeOf f Is frmReportViewer Then
                              Dim viewer = DirectCast(f, frmReportViewer).ReportViewer
                              If done Then f.Close()
                              If printing Then Return
                              printing = True
                              ' The pages are counted as the PictureBoxes inside the viewer's
                              ' FlowLayoutPanel. The test later requires at least one.
                              pages = viewer.Controls.OfType(Of FlowLayoutPanel).Single().Controls.OfType(Of PictureBox).Count()
                              f.BeginInvoke(Sub()
                                                viewer.Controls.OfType(Of ToolStrip).Single().Items(0).PerformClick()
                                                done = True
                                            End Sub)
                          Else ' the print dialog, on the default printer "PDF"
                              f.AcceptButton.PerformClick()
                          End If
                      End Sub
        Try
            Ui.Run(Sub()
                       q.COMBO_CUSTOMER.SelectedValue = l.CustomerA
                       q.BTN_SEARCH.PerformClick()
                       q.BTN_PRINT.PerformClick()
                   End Sub)
        Finally
            Ui.OnDialog = Nothing
        End Try
        Assert.True(pages > 0)
        Dim printed As String = Nothing
        ' Polls for up to 100 tries of 200 ms, about 20 seconds, for a PDF that was not in the
        ' snapshot.
        For i = 1 To 100
            printed = Directory.GetFiles(PrintedDir, "*.pdf").Except(before).FirstOrDefault()
            If printed IsNot Nothing Then Exit For
            Threading.Thread.Sleep(200)
        Next
        Assert.NotNull(printed)
        ' Nothing found: a warning instead of the viewer.
        Ui.Run(Sub()
                   ' A notes filter that matches nothing, so the print is expected to show the
                   ' warning message checked below.
                   q.TXT_NOTES.Text = "nothing " & l.Tag
                   q.BTN_SEARCH.PerformClick()
                   q.BTN_PRINT.PerformClick()
                   q.Close()
               End Sub)
        Assert.Equal("لا يوجد بيانات لطباعتها!", Ui.LastMessage())
    End Sub

    <Fact>
    Public Sub StatementPdfIsSentToTheCustomerOnWhatsApp()
        Dim l = MakeLedger()
        ' WhatsAppManager's private shared _driver field is read through reflection. It is used
        ' both to start WhatsApp only when needed and to query what was sent.
        Dim driver = GetType(WhatsAppManager).GetField("_driver", BindingFlags.NonPublic Or BindingFlags.Static)
        ' Starts WhatsApp only when no driver exists yet. OnClick is invoked through reflection,
        ' which raises Click without the check PerformClick makes on whether the button can be
        ' selected.
        If driver.GetValue(Nothing) Is Nothing Then Ui.Run(Sub() GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(Forms.frmMain.BTN_WHATSAPP, {EventArgs.Empty}))
        Dim q = OpenQuery()
        Ui.Run(Sub()
                   q.BTN_SEND_WHATSAPP.PerformClick()
                   ' Sending with no customer chosen must give the warning message and nothing
                   ' else.
                   Assert.Equal("يرجى اختيار عميل أولاً!", Ui.LastMessage())
                   q.COMBO_CUSTOMER.SelectedValue = l.CustomerA
                   q.BTN_SEARCH.PerformClick()
                   q.BTN_SEND_WHATSAPP.PerformClick()
                   ' Pumps in up to 300 rounds until the success message appears. The assertion
                   ' after Ui.Run checks the last message whether or not it appeared.
                   For i = 1 To 300
                       If Ui.LastMessage() = "تم ارسال الملف بنجاح" Then Exit For
                       Ui.Pump(100)
                   Next
                   q.Close()
               End Sub)
        Assert.Equal("تم ارسال الملف بنجاح", Ui.LastMessage())
        ' The script's result is read as a list of dictionaries, and the last entry is taken as
        ' the file just sent.
        Dim sent = DirectCast(DirectCast(driver.GetValue(Nothing), OpenQA.Selenium.IJavaScriptExecutor).ExecuteScript("return WPP.sent()"), IEnumerable(Of Object)).
            Cast(Of IDictionary(Of String, Object)).ToList()
        Dim file = sent.Last()
        ' The expected chat id is the customer's phone "01012345678" with "2" in front and "@c.us"
        ' after it.
        Assert.Equal("201012345678@c.us", file("chatId"))
        Assert.Equal("application/pdf", file("mimetype"))
        Assert.Equal("كشف حساب", file("caption"))
        Dim pdf = Path.Combine(Application.StartupPath, "pdf", CStr(file("fileName")))
        ' With "-" as the output, pdftotext writes the text to standard output. Redirecting
        ' standard output requires UseShellExecute to be False.
        Dim p = Diagnostics.Process.Start(New Diagnostics.ProcessStartInfo("pdftotext", """" & pdf & """ -") With {.UseShellExecute = False, .RedirectStandardOutput = True})
        Dim text = p.StandardOutput.ReadToEnd()
        ' The statement must name CustA and carry CustA's outgoing note ("note <tag> 200"), and
        ' must not mention CustB.
        Assert.Contains(l.Name("CustA"), text)
        Assert.Contains("note " & l.Tag & " 200", text)
        Assert.DoesNotContain(l.Name("CustB"), text)
        ' Searched without a customer, then the customer chosen: the statement holds only that customer's rows.
        q = OpenQuery()
        ' The message count is taken before sending, so the loop below waits for any new message,
        ' not a particular one.
        Dim shown = Ui.Messages.Count
        Ui.Run(Sub()
                   ' The search runs before a customer is chosen. The customer is set only
                   ' afterwards, before the send.
                   q.BTN_SEARCH.PerformClick()
                   q.COMBO_CUSTOMER.SelectedValue = l.CustomerA
                   q.BTN_SEND_WHATSAPP.PerformClick()
                   For i = 1 To 300
                       If Ui.Messages.Count > shown Then Exit For
                       Ui.Pump(100)
                   Next
                   q.Close()
               End Sub)
        Assert.Equal("تم ارسال الملف بنجاح", Ui.LastMessage())
        file = DirectCast(DirectCast(driver.GetValue(Nothing), OpenQA.Selenium.IJavaScriptExecutor).ExecuteScript("return WPP.sent()"), IEnumerable(Of Object)).Cast(Of IDictionary(Of String, Object)).Last()
        p = Diagnostics.Process.Start(New Diagnostics.ProcessStartInfo("pdftotext", """" & Path.Combine(Application.StartupPath, "pdf", CStr(file("fileName"))) & """ -") With {.UseShellExecute = False, .RedirectStandardOutput = True})
        text = p.StandardOutput.ReadToEnd()
        Assert.Contains("note " & l.Tag & " 200", text)
        Assert.DoesNotContain(l.Name("CustB"), text)
    End Sub

    <Fact>
    Public Sub AuditLogSearchesByTransactionUserActionAndDate()
        Dim l = MakeLedger()
        OpenFromMain(Function() Forms.frmMain.BTN_TRANSACTION, Function() Forms.frmMain.BTN_TRANSACTION_HISTORY,
                     Sub(f)
                         Dim h = DirectCast(f, frmTransactionHistory)
                         Dim search = Function(setUp As Action) As List(Of String)
                                          h.BTN_CLEAN.PerformClick()
                                          setUp()
                                          h.BTN_SEARCH.PerformClick()
                                          Return Column(h.DataGridResult, "TRANSACTION_ID")
                                      End Function
                         ' The integer id is put into the text box as its string. The audit grid
                         ' must return exactly that transaction's row.
                         Assert.Equal({CStr(l.Ids(1))}, search(Sub() h.TXT_TRANSACTION_ID.Text = l.Ids(1)))
                         ' The audit row carries the customer's name, here CustA, the owner of the
                         ' second transaction.
                         Assert.Equal(l.Name("CustA"), Column(h.DataGridResult, "CUSTOMER_NAME").Single())
                         Assert.Equal({CStr(l.Ids(1))}, search(Sub()
                                                                   h.TXT_TRANSACTION_ID.Text = l.Ids(1)
                                                                   h.COMBO_USER_CODE.SelectedValue = Mcontrol.currentUser.UserId
                                                                   ' Action 1 is the action code used by Log in
                                                                   ' MakeLedgerOnUi, so all four filters together still
                                                                   ' match the row.
                                                                   h.COMBO_ACTION_TYPE_CODE.SelectedValue = 1
                                                                   h.ToggleSwitch.Checked = True ' dates go without time: today up to tomorrow's start
                                                                   h.END_DATE.Value = DateTime.Now.AddDays(1)
                                                               End Sub))
                         Assert.Empty(search(Sub()
                                                 h.TXT_TRANSACTION_ID.Text = l.Ids(1)
                                                 ' Action 2 was never logged for this transaction, so
                                                 ' the search must return no rows.
                                                 h.COMBO_ACTION_TYPE_CODE.SelectedValue = 2
                                             End Sub))
                         ' With the date filter on and the dates left as Clean sets them, none of
                         ' this ledger's ids may appear.
                         Assert.Empty(search(Sub() h.ToggleSwitch.Checked = True).Intersect(l.Ids.Select(Function(i) CStr(i))))
                     End Sub)
    End Sub

    <Fact>
    Public Sub BanknoteTotalsCountTheNewNotes()
        Ui.Run(Sub() Ui.LogInAsAdmin())
        OpenFromMain(Function() Forms.frmMain.BTN_TRANSACTION, Function() Forms.frmMain.BTN_QUARY_DENOMINATION,
                     Sub(f)
                         Dim d = DirectCast(f, frmDenominationsQuary)
                         ' Adds up TOTAL_QUANTITY over the rows whose DENOMINATION is 100 in the
                         ' shown grid.
                         Dim hundreds = Function() d.DataGridResult.Rows.Cast(Of DataGridViewRow).Where(Function(r) CInt(r.Cells("DENOMINATION").Value) = 100).Sum(Function(r) CInt(r.Cells("TOTAL_QUANTITY").Value))
                         ' The baseline is read before the new ledger is made, so only the
                         ' difference made by this test is checked.
                         Dim count = hundreds(), total = CDec(d.TXT_TOTAL_BALANCE.Text)
                         ' Called directly, without Ui.Run, since work already runs inside the
                         ' dialog's own callback.
                         MakeLedgerOnUi()
                         d.ToggleSwitch.Checked = True ' dates go without time: today up to tomorrow's start
                         d.END_DATE.Value = DateTime.Now.AddDays(1)
                         d.BTN_SEARCH.PerformClick()
                         ' Three transactions with one 100 note each: the count rises by 3 and the
                         ' balance by 3 × 100 = 300.
                         Assert.Equal(count + 3, hundreds())
                         Assert.Equal(total + 300, CDec(d.TXT_TOTAL_BALANCE.Text))
                         d.END_DATE.Value = DateTime.Now ' a range ending today holds today's later hours too
                         d.BTN_SEARCH.PerformClick()
                         Assert.Equal(count + 3, hundreds())
                         Assert.Equal(total + 300, CDec(d.TXT_TOTAL_BALANCE.Text))
                         d.START_DATE.Value = DateTime.Now.AddDays(-3)
                         d.END_DATE.Value = DateTime.Now.AddDays(-2)
                         d.BTN_SEARCH.PerformClick()
                         ' A range two to three days in the past holds none of the new notes, so
                         ' the grid is empty.
                         Assert.Equal(0, d.DataGridResult.Rows.Count)
                     End Sub)
    End Sub

    Private Shared Sub DoubleClick(grid As DataGridView, row As Integer)
        ' The protected OnCellDoubleClick is invoked through reflection with column 0 and the
        ' given row, which raises CellDoubleClick as a real double click would.
        GetType(DataGridView).GetMethod("OnCellDoubleClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(grid, {New DataGridViewCellEventArgs(0, row)})
    End Sub

    Private Shared Function RowOf(grid As DataGridView, column As String, value As String) As Integer
        ' First throws when no row matches, so a missing drill-down row fails the test here.
        Return grid.Rows.Cast(Of DataGridViewRow).First(Function(r) Convert.ToString(r.Cells(column).Value) = value).Index
    End Function

    <Fact>
    Public Sub BalancesDrillDownFromDayToAccountTypeToAccountsAndBack()
        Dim l = MakeLedger()
        OpenFromMain(Function() Forms.frmMain.BTN_TRANSACTION, Function() Forms.frmMain.BTN_QUARY_ACCOUNT_TYPE,
                     Sub(f)
                         Dim a = DirectCast(f, frmAccountTypeQuary), grid = a.DataGridResult
                         ' The day-level row count is kept to prove that Back restores the same
                         ' list.
                         Dim days = grid.RowCount
                         ' The first drill goes from today's day row down to account types, the
                         ' second from TypeX down to its accounts.
                         DoubleClick(grid, grid.Rows.Cast(Of DataGridViewRow).First(Function(r) CDate(r.Cells("TRANSACTION_DATE").Value).Date = DateTime.Today).Index)
                         DoubleClick(grid, RowOf(grid, "ACCOUNT_TYPE_NAME", l.Name("TypeX")))
                         Dim x = grid.Rows(RowOf(grid, "ACCOUNT_NAME", l.Name("AccX")))
                         ' AccX received only the 100.5 incoming transaction today, so previous is
                         ' 0.00, current is 100.50 and the difference is 100.50.
                         Assert.Equal({"0.00", "100.50", "100.50"}, {"PREVIOUS_TOTAL", "CURRENT_TOTAL", "DIFFERENCE"}.Select(Function(c) CDec(x.Cells(c).Value).ToString("F2")))
                         Assert.Equal("100.50", a.TXT_TOTAL_CURRENT.Text)
                         Assert.True(a.BTN_BACK.Visible)
                         a.BTN_BACK.PerformClick()
                         ' After Back the grid shows the day level again, with its date column and
                         ' the original row count.
                         Assert.True(grid.Columns.Contains("TRANSACTION_DATE"))
                         Assert.Equal(days, grid.RowCount)
                     End Sub)
    End Sub

    <Fact>
    Public Sub BalancesOfADayRangeOpenAtTheRunningTotalAndCountAVirtualAccountsProfit()
        ' The day before the range: 100 into a real account; the range's day: 100 into a virtual one, each with profit 5.
        Dim day = New Date(2001, 1, 1).AddDays(New Random().Next(3000))
        Ui.Run(Sub()
                   Ui.LogInAsAdmin()
                   Dim tag = Guid.NewGuid().ToString("N").Substring(0, 8)
                   Dim type As New AccountTypeModel With {.AccountTypeName = "Type " & tag, .ProfitTypeCode = 1}
                   Assert.True(New AccountTypeViewModel().AddNewAccountType(type).IsSuccess)
                   Dim vm As New TransactionViewModel()
                   ' Each tuple gives isVirtual and the day: the real account gets the day before
                   ' the range, the virtual account gets the range's day.
                   For Each t In {(False, day.AddDays(-1)), (True, day)}
                       ' Appending the Boolean adds "False" or "True" to the name, so the two
                       ' accounts are named differently.
                       Dim account = New AccountViewModel().AddAccount(New Account With {.accountName = "Acc " & tag & t.Item1, .accountTypeCode = type.AccountTypeCode, .isVirtual = t.Item1, .isActive = True, .renewDate = "2026-01-01", .notes = ""})
                       ' Customer code 1 is passed directly. No customer is created for this test.
                       Dim model = vm.BuildTransactionModel(1, 100D, 0, "note " & tag, TransactionTypeEnum.IN_COMING, TransactionSourceEnum.TA7WEEL, account)
                       model.ProfitAmount = 5D
                       ' Setting CreatedAt to noon places each transaction well inside its chosen
                       ' day, away from the day's boundaries.
                       model.CreatedAt = t.Item2.AddHours(12)
                       Assert.True(vm.AddNewTransaction(model).IsSuccess)
                   Next
               End Sub)
        OpenFromMain(Function() Forms.frmMain.BTN_TRANSACTION, Function() Forms.frmMain.BTN_QUARY_ACCOUNT_TYPE,
                     Sub(f)
                         Dim a = DirectCast(f, frmAccountTypeQuary)
                         ' The range is a single day: START_DATE and END_DATE are both that day.
                         a.ToggleSwitch.Checked = True
                         a.START_DATE.Value = day
                         a.END_DATE.Value = day
                         a.BTN_SEARCH.PerformClick()
                         ' Only the virtual account's profit of 5 counts as the range's
                         ' difference. The opening must equal the current total minus that 5.
                         Assert.Equal("5.00", a.TXT_TOTAL_DIFFERENCE.Text)
                         Assert.Equal((CDec(a.TXT_TOTAL_CURRENT.Text) - 5D).ToString("F2"), a.TXT_TOTAL_OPENING.Text)
                     End Sub)
    End Sub

    <Fact>
    Public Sub ProfitPerCustomerAndPerAccount()
        Dim l = MakeLedger()
        OpenFromMain(Function() Forms.frmMain.BTN_TRANSACTION, Function() Forms.frmMain.BTN_CUSTOMER_PROFIT,
                     Sub(f)
                         Dim p = DirectCast(f, frmCustomerProfit)
                         Dim customers = p.DataGridResultCstomers
                         Dim a = Row(customers, "CUSTOMER_NAME", l.Name("CustA"))
                         ' CustA has two transactions at a profit of 5 each: a count of 2 and a
                         ' total profit of 10.
                         Assert.Equal({2D, 10D}, {CDec(a("TransactionCount")), CDec(a("TotalProfit"))})
                         p.ToggleSwitch.Checked = True
                         p.START_DATE.Value = DateTime.Now.AddDays(-3)
                         p.END_DATE.Value = DateTime.Now.AddDays(-2)
                         p.BTN_SEARCH.PerformClick()
                         ' A range two to three days in the past leaves CustA out of the customer
                         ' grid.
                         Assert.DoesNotContain(l.Name("CustA"), Column(customers, "CUSTOMER_NAME"))
                         p.Guna2TabControl1.SelectedIndex = 1
                         Dim accounts = p.DataGridResultAccounts
                         ' The grid's new-row placeholder is dropped, so the sum and the lookup
                         ' use data rows only.
                         Dim shown = accounts.Rows.Cast(Of DataGridViewRow).Where(Function(r) Not r.IsNewRow).ToList()
                         Assert.Equal({"اسم الحساب", "عدد المعاملات", "إجمالي الربح"}, accounts.Columns.Cast(Of DataGridViewColumn).Select(Function(c) c.HeaderText))
                         ' AccY took part in two transactions, the second and the third, so its
                         ' count shows as "2".
                         Assert.Equal("2", shown.Single(Function(r) r.Cells("ACCOUNT_NAME").Value = l.Name("AccY")).Cells("TransactionCount").FormattedValue)
                         ' The total shown must equal the sum of the visible rows' profit,
                         ' formatted with "N2".
                         Assert.Equal(shown.Sum(Function(r) CDec(r.Cells("TotalProfit").Value)).ToString("N2"), p.TXT_TOTAL_PROFIT.Text)
                         p.ToggleSwitch.Checked = False
                         p.BTN_SEARCH.PerformClick()
                         ' With the date filter off again, AccX counts 1 transaction and AccY
                         ' counts 2.
                         Assert.Equal(1, CInt(Row(accounts, "ACCOUNT_NAME", l.Name("AccX"))("TransactionCount")))
                         Assert.Equal(2, CInt(Row(accounts, "ACCOUNT_NAME", l.Name("AccY"))("TransactionCount")))
                     End Sub)
    End Sub

    <Fact>
    Public Sub SessionReportCountsTheTransactionsOfAClosedSession()
        Dim session As Integer
        Ui.Run(Sub()
                   Ui.LogInAsAdmin()
                   SessionViewModel.Instance.EndSession() ' log out, log in, work, log out
                   SessionViewModel.Instance.StartSession(Mcontrol.currentUser.UserId)
                   ' The id of the new session is kept to find its row in the session report.
                   session = SessionViewModel.Instance.CurrentSessionId
                   Threading.Thread.Sleep(1000) ' transactions are stamped to the second, the session to the millisecond
                   MakeLedgerOnUi()
                   SessionViewModel.Instance.EndSession()
               End Sub)
        Try
            OpenFromMain(Function() Forms.frmMain.BTN_SETTING, Function() Forms.frmMain.BTN_SESSION,
                         Sub(f)
                             Dim s = DirectCast(f, frmSessionQuary)
                             s.BTN_SEARCH.PerformClick() ' no user chosen: every user's sessions
                             ' Row uses Single, so the session id must match exactly one row; zero
                             ' or several matches throw before NotNull runs.
                             Assert.NotNull(Row(s.DataGridResult, "SESSION_ID", session))
                             s.COMBO_USER.SelectedValue = Mcontrol.currentUser.UserId
                             s.BTN_SEARCH.PerformClick()
                             ' Once the admin is chosen as the user, every remaining row must
                             ' belong to the admin.
                             Assert.All(Column(s.DataGridResult, "USER_NAME"), Sub(n) Assert.Equal(Ui.AdminName, n))
                             Dim r = Row(s.DataGridResult, "SESSION_ID", session)
                             ' The session saw the three ledger transactions, each with a profit
                             ' of 5: a count of 3 and a total profit of 15.
                             Assert.Equal({3D, 15D}, {CDec(r("TRANSACTIONS_COUNT")), CDec(r("TOTAL_PROFIT"))})
                             s.ToggleSwitch.Checked = True ' a range that ends the day before the session
                             s.START_DATE.Value = DateTime.Now.AddDays(-2)
                             s.END_DATE.Value = DateTime.Now.AddDays(-1)
                             s.BTN_SEARCH.PerformClick()
                             Assert.DoesNotContain(CStr(session), Column(s.DataGridResult, "SESSION_ID"))
                         End Sub)
        Finally
            ' Resumes a session after the ended one, whether or not the checks passed.
            Ui.Run(Sub() SessionViewModel.Instance.ResumeSession())
        End Try
    End Sub

    ''' <summary>
    ''' Single throws when no row matches or when more than one does. Values are compared as text,
    ''' so an integer argument matches its string form.
    ''' </summary>
    Private Shared Function Row(grid As DataGridView, column As String, value As String) As DataRow
        Return DirectCast(grid.DataSource, DataTable).Rows.Cast(Of DataRow).Single(Function(r) r(column).ToString() = value)
    End Function

    ''' <summary>
    ''' Builds a fresh view model, applies the criteria and counts the loaded rows. The criteria
    ''' take comparison text, for example "= " &amp; 42 gives "= 42".
    ''' </summary>
    Private Shared Function CountFor(criteria As TransactionSearchCriteria) As Integer
        Dim vm As New TransactionViewModel()
        vm.LoadFilteredTransactions(criteria)
        Return vm.TransactionTable.Rows.Count
    End Function

    <Fact>
    Public Sub MoverMovesACustomersTransactionsAndDeletesTheCustomer()
        Dim l = MakeLedger()
        OpenFromMain(Function() Forms.frmMain.BTN_TRANSACTION, Function() Forms.frmMain.BTN_MOVE,
                     Sub(f)
                         Dim m = DirectCast(f, frmTransactionMover)
                         m.COMBO_CUSTOMER_FROM.SelectedValue = l.CustomerA
                         ' The same customer on both sides must be refused with the message
                         ' checked below.
                         m.COMBO_CUSTOMER_TO.SelectedValue = l.CustomerA
                         m.BTN_MOVE_CUSTOMER.PerformClick()
                         Assert.Equal("لا يمكن نقل البيانات إلى نفس العميل. يرجى اختيار عميل مختلف.", Ui.LastMessage())
                         m.COMBO_CUSTOMER_TO.SelectedValue = l.CustomerB
                         m.BTN_MOVE_CUSTOMER.PerformClick() ' yes to the move, yes to deleting the customer
                         Assert.Equal("تم حذف العميل " & l.Name("CustA") & " بنجاح.", Ui.LastMessage())
                         ' CustA's two transactions were moved. The move message is looked for
                         ' among all the messages, because the deletion message came last.
                         Assert.Contains("تم نقل 2 سجل بنجاح!", Ui.Messages)
                         ' CustB now owns all three ledger transactions and CustA owns none.
                         Assert.Equal(3, CountFor(New TransactionSearchCriteria("= " & l.CustomerB)))
                         Assert.Equal(0, CountFor(New TransactionSearchCriteria("= " & l.CustomerA)))
                         ' The source combo's data no longer lists CustA after the deletion.
                         Assert.Empty(DirectCast(m.COMBO_CUSTOMER_FROM.DataSource, DataTable).Select("CUSTOMER_CODE = " & l.CustomerA))
                     End Sub)
    End Sub

    <Fact>
    Public Sub MoverMovesAnAccountsTransactionsAndDeletesTheAccount()
        Dim l = MakeLedger()
        OpenFromMain(Function() Forms.frmMain.BTN_TRANSACTION, Function() Forms.frmMain.BTN_MOVE,
                     Sub(f)
                         Dim m = DirectCast(f, frmTransactionMover)
                         ' Switches to the second tab, where the account controls are.
                         m.Guna2TabControl1.SelectedIndex = 1
                         m.COMBO_ACCOUNT_FROM.SelectedValue = l.AccountY
                         m.COMBO_ACCOUNT_TO.SelectedValue = l.AccountY
                         m.BTN_MOVE_ACCOUNTS.PerformClick()
                         Assert.Equal("لا يمكن نقل البيانات إلى نفس الحساب. يرجى اختيار حساب مختلف.", Ui.LastMessage())
                         m.COMBO_ACCOUNT_TO.SelectedValue = l.AccountX
                         m.BTN_MOVE_ACCOUNTS.PerformClick() ' yes to the move, yes to deleting the account
                         Assert.Equal("تم حذف الحساب " & l.Name("AccY") & " بنجاح.", Ui.LastMessage())
                         Assert.Contains("تم نقل 2 سجل بنجاح.", Ui.Messages)
                         ' AccountY's two transactions now belong to AccountX, which already had
                         ' one, for 3 in total.
                         Assert.Equal(3, CountFor(New TransactionSearchCriteria(, "= " & l.AccountX)))
                         Assert.Equal(0, CountFor(New TransactionSearchCriteria(, "= " & l.AccountY)))
                         ' The tagged name no longer finds any account, so AccY was deleted.
                         Assert.Equal(0, New AccountViewModel().SearchAccounts(l.Name("AccY")).Count)
                     End Sub)
    End Sub
End Class
