''' <summary>Cash transactions on frmTransaction, as a user runs them.</summary>
<Collection("App")>
Public Class CashTransactionTests
    Implements IClassFixture(Of WhatsAppSession)
    Implements IDisposable

    ''' <summary>
    ''' A shared handle on the application settings. Tests switch some of them on, and Dispose
    ''' switches them back off.
    ''' </summary>
    Private Shared ReadOnly Settings As Global.CashManager.My.MySettings = Global.CashManager.My.MySettings.Default

    Private Shared Function Unique(prefix As String) As String
        ' Adds a space and eight GUID hex characters. The result contains no quote, so it can go
        ' inside a quoted DataTable.Select filter as it is.
        Return prefix & " " & Guid.NewGuid().ToString("N").Substring(0, 8)
    End Function

    ''' <summary>An account of its own type (profit %, profit kind 1 cash / 2 balance, out fee), made as frmGetAccount makes it.</summary>
    Private Shared Function NewAccount(isCash As Boolean, Optional profitPercentage As Decimal = 0, Optional profitTypeCode As Integer = 1,
                                       Optional outFee As Decimal = 0, Optional monthlyLimit As Decimal = 0) As Integer
        ' Each account gets a new type of its own, so the profit percentage, profit kind and out
        ' fee set here touch no other test's accounts.
        Dim type As New AccountTypeModel With {.AccountTypeName = Unique("Type"), .ProfitPercentage = profitPercentage, .ProfitTypeCode = profitTypeCode, .AccountOutFee = outFee}
        Assert.True(New AccountTypeViewModel().AddNewAccountType(type).IsSuccess)
        ' The account links to type.AccountTypeCode as it stands after the add. Store 1 and an
        ' empty renew date are fixed for every account.
        Return New AccountViewModel().AddAccount(New Account With {.accountName = Unique("Account"), .accountTypeCode = type.AccountTypeCode,
                                                 .monthlyLimit = monthlyLimit, .isCashAccount = isCash, .renewDate = "", .notes = "", .isActive = True, .storeCode = 1})
    End Function

    Private Shared Function NewCustomer(Optional buyRatio As Decimal = 0, Optional phone As String = "01012345678") As Integer
        Dim name = Unique("Customer")
        Dim vm As New CustomerViewModel()
        Assert.True(vm.AddNewCustomer(New CustomerModel With {.CustomerName = name, .CustomerPhoneNumber = phone, .isActive = True, .DEFAULT_BUY_RATIO = buyRatio}).IsSuccess)
        ' The code is found by filtering the reloaded customer table on the unique name. The (0)
        ' index throws IndexOutOfRangeException if no such row exists.
        Return CInt(vm.LoadCustomers().Select("CUSTOMER_NAME = '" & name & "'")(0)("CUSTOMER_CODE"))
    End Function

    ''' <summary>Opens the transaction screen as frmMain's button does, after the data it lists exists.</summary>
    Private Shared Function OpenScreen() As frmTransaction
        ' Logging in first makes the admin the current user before the screen loads its lists.
        Ui.LogInAsAdmin()
        Return FormManager.ShowSingleton(Of frmTransaction)()
    End Function

    ''' <summary>
    ''' xUnit makes a new instance for each test and disposes it afterwards, so this runs after
    ''' every test. It clears the dialog hooks, closes transaction screens and resets each setting
    ''' the tests turn on, so no test inherits another's switches.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        Ui.Run(Sub()
                   Ui.OnDialog = Nothing
                   Ui.Answers.Clear()
                   ' ToList copies OpenForms first, because closing a form changes the collection
                   ' being enumerated.
                   For Each f In Application.OpenForms.OfType(Of frmTransaction)().ToList()
                       f.Close()
                   Next
               End Sub)
        Settings.AutoSendReceiptToWhatsApp = False
        Settings.AutoPrintTransaction = False
        Settings.CHK_TRANSACTION_DENOMINATIONS_VISIBLE = False
        Settings.EnableDuplicateTransactionWarning = False
        Settings.EnableDialogs = True
        Settings.ActiveAutoSearchTransactionCustomer = False
        Settings.ActiveStartDayTime = False
    End Sub

    Private Shared Sub Invoke(target As Object, handler As String, Optional e As EventArgs = Nothing)
        ' Calls a private event handler by name with a Nothing sender, passing EventArgs.Empty
        ' when no arguments are given. The handler must take exactly (sender, e).
        target.GetType().GetMethod(handler, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(target, {Nothing, If(e, EventArgs.Empty)})
    End Sub

    ''' <summary>Chooses an account as the user does; its balance loads in the background.</summary>
    Private Shared Sub PickAccount(combo As ComboBox, code As Integer)
        combo.SelectedValue = code
        ' Setting SelectedValue in code does not raise SelectionChangeCommitted, which WinForms
        ' raises only for user changes. So the form's handler, named after the combo, is called
        ' directly.
        Invoke(combo.FindForm(), combo.Name & "_SelectionChangeCommitted")
        Ui.Pump(700)
    End Sub

    ''' <summary>Clicks a save button and confirms the transaction dialog.</summary>
    Private Shared Sub Save(button As Button, Optional item As ToolStripItem = Nothing)
        Ui.Answers.Enqueue(DialogResult.Yes)
        ' When item is given, that menu item is clicked instead of button, as for the context-menu
        ' delete.
        If item Is Nothing Then button.PerformClick() Else item.PerformClick()
    End Sub

    Private Shared Function Rows(screen As frmTransaction, customer As Integer) As DataRow()
        ' This customer's rows in the grid's bound table, sorted by ID so that index 0 is the
        ' earliest saved.
        Return DirectCast(screen.DataGridResult.DataSource, DataTable).Select("CUSTOMER_CODE = " & customer, "ID")
    End Function

    ''' <summary>Right-clicks the grid row of a transaction, as before using its menu.</summary>
    Private Shared Sub RightClick(screen As frmTransaction, id As Integer)
        Dim row = screen.DataGridResult.Rows.Cast(Of DataGridViewRow)().First(Function(r) CInt(r.Cells("ID").Value) = id)
        ' Finds the row by ID and calls the cell-mouse handler with the right button on column 1.
        ' Tests do this before MENU_VIEW_TRANSACTION or MENU_DELETE.
        Invoke(screen, "DataGridResult_CellMouseClick", New DataGridViewCellMouseEventArgs(1, row.Index, 1, 1, New MouseEventArgs(MouseButtons.Right, 1, 1, 1, 0)))
    End Sub

    ''' <summary>Double-clicks the row holding code in a lookup screen's grid.</summary>
    Private Shared Sub DoubleClick(form As Form, grid As DataGridView, column As String, code As Integer)
        ' First throws when no row holds code, which fails the test at the lookup itself.
        Dim row = grid.Rows.Cast(Of DataGridViewRow)().First(Function(r) CInt(r.Cells(column).Value) = code)
        Invoke(form, "DataGridResult_CellDoubleClick", New DataGridViewCellEventArgs(0, row.Index))
    End Sub

    Private Shared Function Total(box As Control) As Decimal
        ' Decimal.Parse uses the current culture and throws on an empty or non-numeric box.
        Return Decimal.Parse(box.Text)
    End Function

    <Fact>
    Public Sub DepositAndWithdrawalJoinTodaysListAndTotals()
        ' wallet is non-cash with a 2% profit of kind 2, so a 200 withdrawal should show a profit
        ' of 200 × 2 / 100 = 4.
        Dim cash = NewAccount(True), wallet = NewAccount(False, 2, 2), customer = NewCustomer()
        Ui.Run(Sub()
                   Dim screen = OpenScreen()
                   ' The list already holds today's rows from other tests, so totals are read
                   ' first and later checks compare differences.
                   Dim inBefore = Total(screen.TXT_TOTAL_IN), outBefore = Total(screen.TXT_TOTAL_OUT), countBefore = Total(screen.TXT_TOTAL)
                   screen.COMBO_CUSTOMER.SelectedValue = customer
                   PickAccount(screen.COMBO_ACCOUNT, cash)
                   screen.TXT_AMOUNT.Text = "500"
                   Save(screen.BTN_IN_COME)
                   Assert.Equal("تمت إضافة المعاملة بنجاح.", Ui.LastMessage())
                   screen.COMBO_CUSTOMER.SelectedValue = customer
                   PickAccount(screen.COMBO_ACCOUNT, wallet)
                   screen.TXT_AMOUNT.Text = "200"
                   ' The profit is filled in as soon as the amount is typed, before saving.
                   Assert.Equal("4", screen.TXT_PROFIT.Text)
                   Save(screen.BTN_OUT_COME)

                   Dim saved = Rows(screen, customer)
                   Assert.Equal(cash, CInt(saved(0)("ACCOUNT_IN_CODE")))
                   Assert.Equal(wallet, CInt(saved(1)("ACCOUNT_OUT_CODE")))
                   ' Type 1 is the deposit and type 2 the withdrawal, in ID order.
                   Assert.Equal("1,2", String.Join(",", saved.Select(Function(r) r("TRANSACTION_TYPE"))))
                   ' Total in grows by 504, the 500 deposit plus the withdrawal's profit of 4.
                   ' Total out grows by 200, and the count grows by 2.
                   Assert.Equal(inBefore + 504, Total(screen.TXT_TOTAL_IN))
                   Assert.Equal(outBefore + 200, Total(screen.TXT_TOTAL_OUT))
                   Assert.Equal(countBefore + 2, Total(screen.TXT_TOTAL))
                   ' The drawer figure is total in minus total out.
                   Assert.Equal(Total(screen.TXT_TOTAL_IN) - Total(screen.TXT_TOTAL_OUT), Total(screen.TXT_TOTAL_IN_DRAWER))
                   ' Switching ToggleSwitch off masks the totals with '*'; switching it back on
                   ' clears the mask to char 0.
                   screen.ToggleSwitch.Checked = False
                   Assert.Equal("*"c, screen.TXT_TOTAL_IN.PasswordChar)
                   screen.ToggleSwitch.Checked = True
                   Assert.Equal(ChrW(0), screen.TXT_TOTAL_IN.PasswordChar)
                   screen.COMBO_CUSTOMER.SelectedValue = customer
                   ' F5 goes through the form's KeyDown handler and is expected to clear the
                   ' customer choice.
                   Invoke(screen, "frmTransaction_KeyDown", New KeyEventArgs(Keys.F5))
                   Assert.Equal(-1, screen.COMBO_CUSTOMER.SelectedIndex)
               End Sub)
    End Sub

    <Fact>
    Public Sub MissingCustomerAmountOrAccountSavesNothing()
        Dim cash = NewAccount(True), customer = NewCustomer()
        Ui.Run(Sub()
                   Dim screen = OpenScreen()
                   ' The count taken here is compared at the end, to prove none of the three
                   ' refused attempts saved a row.
                   Dim count = Total(screen.TXT_TOTAL)
                   PickAccount(screen.COMBO_ACCOUNT, cash)
                   screen.TXT_AMOUNT.Text = "100"
                   ' Plain PerformClick with no queued answer: each attempt must stop at its
                   ' validation message before any confirmation.
                   screen.BTN_IN_COME.PerformClick()
                   Assert.Equal("يرجى اختيار العميل", Ui.LastMessage())
                   screen.COMBO_CUSTOMER.SelectedValue = customer
                   screen.TXT_AMOUNT.Text = ""
                   screen.BTN_OUT_COME.PerformClick()
                   Assert.Equal("يرجى إدخال المبلغ", Ui.LastMessage())
                   ' BTN_CLEAN_ACCOUNT_1 clears the chosen account, leaving customer and amount
                   ' set, so only the account check can fail.
                   screen.BTN_CLEAN_ACCOUNT_1.PerformClick()
                   screen.TXT_AMOUNT.Text = "100"
                   screen.BTN_IN_COME.PerformClick()
                   Assert.Equal("يرجى اختيار الحساب", Ui.LastMessage())
                   Assert.Equal(count, Total(screen.TXT_TOTAL))
               End Sub)
    End Sub

    <Fact>
    Public Sub TransferMovesBetweenTwoAccountsAfterSwapAndRejectsOneAccountTwice()
        ' wallet carries an out fee of 5, which should follow it once it moves to the out side.
        Dim cash = NewAccount(True), wallet = NewAccount(False, outFee:=5), customer = NewCustomer()
        Ui.Run(Sub()
                   Dim screen = OpenScreen()
                   ' Turning ToggleSwitchToAccount on puts the screen into transfer mode, showing
                   ' the two-account save button.
                   screen.ToggleSwitchToAccount.Checked = True
                   Assert.True(screen.BTN_SAVE_TRANSACTION_BOTH.Visible)
                   screen.COMBO_CUSTOMER.SelectedValue = customer
                   PickAccount(screen.COMBO_ACCOUNT, wallet)
                   PickAccount(screen.COMBO_ACCOUNT_FROM_OUT, wallet)
                   screen.TXT_AMOUNT.Text = "300"
                   screen.BTN_SAVE_TRANSACTION_BOTH.PerformClick()
                   ' The same account on both sides must be refused.
                   Assert.Equal("يرجى اختيار حساب مختلف", Ui.LastMessage())
                   PickAccount(screen.COMBO_ACCOUNT_FROM_OUT, cash)
                   ' Swap exchanges the two combos: cash becomes the in account and wallet the out
                   ' account, whose fee of 5.00 is then shown.
                   screen.BTN_SWAP_ACCOUNTS.PerformClick()
                   Ui.Pump(700)
                   Assert.Equal(cash, CInt(screen.COMBO_ACCOUNT.SelectedValue))
                   Assert.Equal(wallet, CInt(screen.COMBO_ACCOUNT_FROM_OUT.SelectedValue))
                   Assert.Equal("5.00", screen.TXT_ACCOUNT_OUT_FEE.Text)
                   Save(screen.BTN_SAVE_TRANSACTION_BOTH)

                   Dim saved = Rows(screen, customer).Single()
                   ' One row carries both sides: in cash, out wallet, type 3, amount 300.00 and
                   ' fee 5.00.
                   Assert.Equal($"{cash},{wallet},3,300.00,5.00", String.Join(",", {saved("ACCOUNT_IN_CODE"), saved("ACCOUNT_OUT_CODE"), saved("TRANSACTION_TYPE"), saved("AMOUNT"), saved("ACCOUNT_OUT_FEE")}))
                   PickAccount(screen.COMBO_ACCOUNT_FROM_OUT, wallet)
                   ' Clearing the out account resets its combo to no selection and its balance box
                   ' to 0.
                   screen.BTN_CLEAN_ACCOUNT_2.PerformClick()
                   Assert.Equal(-1, screen.COMBO_ACCOUNT_FROM_OUT.SelectedIndex)
                   Assert.Equal("0", screen.TXT_CURRENT_BALANCE_ACCOUNT_OUT.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub CountedBanknotesAndChangeAreSavedAndShownInTheBreakdown()
        Dim cash = NewAccount(True), otherCash = NewAccount(True), customer = NewCustomer()
        ' Values captured inside the dialog callbacks are asserted after Run returns.
        Dim remaining As String = Nothing, breakdown As DataTable = Nothing, transferBreakdown As DataTable = Nothing
        Dim asked As New List(Of String)
        Ui.Run(Sub()
                   ' frmMain's load makes frmTransaction's default instance, which the change dialog's phone box writes through.
                   Ui.LogInAsAdmin()
                   If Not Global.CashManager.My.MyProject.Forms.frmMain.Visible Then Global.CashManager.My.MyProject.Forms.frmMain.Show()
                   Dim screen = OpenScreen()
                   Mcontrol.currentUser.CustomerName = "فوري FCC" ' the licensee whose change dialog asks for a phone
                   screen.chkIgnoreDenominations.Checked = True
                   screen.COMBO_CUSTOMER.SelectedValue = customer
                   PickAccount(screen.COMBO_ACCOUNT, cash)
                   screen.TXT_AMOUNT.Text = "500"
                   ' 4 × 100 = 400 is less than the 500 amount, so the save is refused.
                   screen.TXT_IN_100.Text = "4"
                   Save(screen.BTN_IN_COME)
                   Assert.Equal("مجموع الفئات الداخلة أقل من المبلغ المطلوب.", Ui.LastMessage())
                   ' 3 × 200 = 600 covers 500 with 100 over, which brings up the change dialog.
                   screen.TXT_IN_200.Text = "3"
                   screen.TXT_IN_100.Text = ""
                   ' This click queues no answer. The callback types a phone and closes the
                   ' dialog, and that phone is expected in the note box; the Single row checked
                   ' below shows this attempt saved nothing.
                   Ui.OnDialog = Sub(f)
                                     DirectCast(f, frmChange).TXT_PHONE_CUSTOMER.Text = "01011112222"
                                     Invoke(f, "BTN_CLOSE_Click")
                                 End Sub
                   screen.BTN_IN_COME.PerformClick()
                   Assert.Equal("01011112222", screen.TXT_NOTE.Text)
                   screen.TXT_NOTE.Text = "paid at the counter"
                   ' On the real save the dialog shows 100.00 remaining, and it is paid as 2 × 50.
                   Ui.OnDialog = Sub(f)
                                     Dim change = DirectCast(f, frmChange)
                                     remaining = change.lblRemaining.Text
                                     change.TXT_OUT_50.Text = "2"
                                     change.btnOK.PerformClick()
                                 End Sub
                   Save(screen.BTN_IN_COME)
                   Assert.Equal("100.00", remaining)
                   Assert.Equal("paid at the counter", Rows(screen, customer).Single()("NOTES"))

                   Dim id = CInt(Rows(screen, customer).Single()("ID"))
                   RightClick(screen, id)
                   ' The view dialog's grid table is captured before the dialog closes.
                   Ui.OnDialog = Sub(f)
                                     breakdown = DirectCast(DirectCast(f, frmViewTransaction).DataGridResult.DataSource, DataTable)
                                     f.Close()
                                 End Sub
                   screen.MENU_VIEW_TRANSACTION.PerformClick()

                   ' A transfer between two cash accounts, 600 in notes for 500: the 100 change and
                   ' the 500 paid from the second account go out in one count.
                   screen.ToggleSwitchToAccount.Checked = True
                   screen.chkIgnoreDenominations.Checked = True
                   screen.COMBO_CUSTOMER.SelectedValue = customer
                   PickAccount(screen.COMBO_ACCOUNT, cash)
                   PickAccount(screen.COMBO_ACCOUNT_FROM_OUT, otherCash)
                   screen.TXT_AMOUNT.Text = "500"
                   screen.TXT_IN_200.Text = "3"
                   Ui.OnDialog = Sub(f)
                                     Dim change = DirectCast(f, frmChange)
                                     change.TXT_OUT_100.Text = "" ' pays whatever it asks for in 100s
                                     asked.Add(change.lblRemaining.Text)
                                     ' The count of 100s is the remaining amount divided by 100;
                                     ' for 600.00 that is 6.
                                     change.TXT_OUT_100.Text = CStr(CInt(Decimal.Parse(change.lblRemaining.Text) / 100))
                                     change.btnOK.PerformClick()
                                 End Sub
                   Save(screen.BTN_SAVE_TRANSACTION_BOTH)
                   ' The last row by ID is the transfer, saved after the deposit.
                   Dim transferId = CInt(Rows(screen, customer).Last()("ID"))
                   RightClick(screen, transferId)
                   Ui.OnDialog = Sub(f)
                                     transferBreakdown = DirectCast(DirectCast(f, frmViewTransaction).DataGridResult.DataSource, DataTable)
                                     f.Close()
                                 End Sub
                   screen.MENU_VIEW_TRANSACTION.PerformClick()
                   ' The transfer's banknotes are removed before its row, and the row delete must
                   ' succeed.
                   Call New DenominationsViewModel().DeleteDenominations(transferId)
                   Assert.True(New TransactionViewModel().DeleteTransaction(transferId).IsSuccess)
               End Sub)
        ' Each row reads value, count in, count out: three 200s came in and two 50s went out as
        ' change.
        Assert.Equal({"200,3,0", "50,0,2"}, breakdown.Rows.Cast(Of DataRow).Select(Function(r) String.Join(",", r.ItemArray)))
        ' The dialog asked once, for 600.00: the 100 change plus the 500 paid from the second
        ' account.
        Assert.Equal({"600.00"}, asked)
        ' Three 200s in and six 100s out for the 600.
        Assert.Equal({"200,3,0", "100,0,6"}, transferBreakdown.Rows.Cast(Of DataRow).Select(Function(r) String.Join(",", r.ItemArray)))
    End Sub

    <Fact>
    Public Sub BanknotesForAWithdrawalAreRefused()
        Dim cash = NewAccount(True), customer = NewCustomer()
        Ui.Run(Sub()
                   Dim screen = OpenScreen()
                   screen.chkIgnoreDenominations.Checked = True
                   screen.COMBO_CUSTOMER.SelectedValue = customer
                   PickAccount(screen.COMBO_ACCOUNT, cash)
                   screen.TXT_AMOUNT.Text = "100"
                   screen.TXT_IN_50.Text = "2"
                   screen.BTN_OUT_COME.PerformClick()
                   ' Banknotes entered for a withdrawal are refused with a message, and no row is
                   ' saved for the customer.
                   Assert.Equal("الفئات تُستخدم للأموال الداخلة فقط. هذه معاملة سحب، فلا حاجة لإدخال فئات.", Ui.LastMessage())
                   Assert.Empty(Rows(screen, customer))
               End Sub)
    End Sub

    <Fact>
    Public Sub ProfitFollowsCustomerRatioAccountPercentageAndNeededCash()
        ' wallet earns 2% of kind 2, and the customer's buy ratio is 1.5.
        Dim wallet = NewAccount(False, 2, 2), customer = NewCustomer(buyRatio:=1.5D)
        Ui.Run(Sub()
                   Dim screen = OpenScreen()
                   PickAccount(screen.COMBO_ACCOUNT, wallet)
                   ' With only the wallet chosen, the profit is tagged NON_CASH and the title
                   ' changes with it.
                   Assert.Equal("NON_CASH ر.رصيد", screen.TXT_PROFIT.Tag & " " & screen.LAB_PROFIT_TITLE.Text)
                   screen.COMBO_CUSTOMER.SelectedValue = customer
                   ' Choosing the customer brings its 1.5 ratio into the discount box, tagged add.
                   Assert.Equal("add 1.5", screen.TXT_DISCOUNT.Tag & " " & screen.TXT_DISCOUNT.Text)
                   screen.TXT_AMOUNT.Text = "1000"
                   ' 1000 × 1.5 / 100 = 15, tagged CASH.
                   Assert.Equal("15 CASH", screen.TXT_PROFIT.Text & " " & screen.TXT_PROFIT.Tag)
                   screen.BTN_CHANGE_DISCOUNT.PerformClick()
                   ' The button switches the discount to sub with value 0, and the profit falls
                   ' back to the account's 2%: 1000 × 2 / 100 = 20.
                   Assert.Equal("sub 0 20", screen.TXT_DISCOUNT.Tag & " " & screen.TXT_DISCOUNT.Text & " " & screen.TXT_PROFIT.Text)
                   screen.TXT_DISCOUNT.Text = "3"
                   ' A sub discount of 3 takes off 1000 × 3 / 100 = 30, shown as -30.
                   Assert.Equal("-30", screen.TXT_PROFIT.Text)
                   screen.TXT_NEED.Text = "1045"
                   ' Entering the amount needed and pressing Enter makes the profit the
                   ' difference: 1045 − 1000 = 45.
                   Invoke(screen, "TXT_NEED_KeyDown", New KeyEventArgs(Keys.Enter))
                   Assert.Equal("45", screen.TXT_PROFIT.Text)
                   screen.BTN_CHANGE_PROFIT.PerformClick()
                   Assert.Equal("NON_CASH", screen.TXT_PROFIT.Tag)
                   screen.TXT_NEED.Text = "x"
                   ' A non-numeric need is refused with a message.
                   Invoke(screen, "TXT_NEED_KeyDown", New KeyEventArgs(Keys.Enter))
                   Assert.Equal("يرجى إدخال قيم صحيحة", Ui.LastMessage())
               End Sub)
    End Sub

    <Fact>
    Public Sub AccountBalanceMonthlyLimitAndCustomerBalanceFollowTheTransactions()
        Dim cash = NewAccount(True), wallet = NewAccount(False, monthlyLimit:=10000), customer = NewCustomer()
        Ui.Run(Sub()
                   Dim screen = OpenScreen()
                   screen.COMBO_CUSTOMER.SelectedValue = customer
                   PickAccount(screen.COMBO_ACCOUNT, wallet)
                   ' A new wallet starts at balance 0 with its whole 10000.00 limit.
                   Assert.Equal("0 10000.00", screen.TXT_CURRENT_BALANCE_ACCOUNT.Text & " " & screen.TXT_MONTHLY_LIMIT.Text)
                   Assert.True(screen.TXT_MONTHLY_LIMIT.Visible)
                   screen.TXT_AMOUNT.Text = "1000"
                   Save(screen.BTN_IN_COME)
                   screen.COMBO_CUSTOMER.SelectedValue = customer
                   ' Called by hand so the customer's balance reloads after the save.
                   Invoke(screen, "COMBO_CUSTOMER_SelectionChangeCommitted")
                   PickAccount(screen.COMBO_ACCOUNT, wallet)
                   ' After the 1000 deposit, the balance is 1000.00 and 10000 − 1000 = 9000.00 of
                   ' the limit remains.
                   Assert.Equal("1000.00 9000.00", screen.TXT_CURRENT_BALANCE_ACCOUNT.Text & " " & screen.TXT_MONTHLY_LIMIT.Text)
                   Assert.Equal("1,000.00 الرصيد ( له )", screen.TXT_CUSTOMER_BALANCE.Text & " " & screen.LAB_CURRENT_BALANCE_CUSTOMER.Text)
                   PickAccount(screen.COMBO_ACCOUNT, cash)
                   ' A cash account hides the monthly-limit box.
                   Assert.False(screen.TXT_MONTHLY_LIMIT.Visible)
               End Sub)
    End Sub
    <Fact>
    Public Sub ChangeDialogAcceptsOnlyTheExactRemainder()
        Ui.Run(Sub()
                   Dim change As New frmChange()
                   change.Show()
                   ' The remainder is 100 and no banknotes have been entered yet.
                   change.SetRemainingAmount(100)
                   ' Twelve million 200s overshoot the remainder, turning the label red.
                   change.TXT_OUT_200.Text = "12345678"
                   Assert.Equal(Color.Red, change.lblRemaining.ForeColor)
                   ' 1.5 is not a whole count, and with 1 × 50 the sum is not exact. So OK is
                   ' refused and DialogResult stays None.
                   change.TXT_OUT_200.Text = "1.5"
                   change.TXT_OUT_50.Text = "1"
                   change.btnOK.PerformClick()
                   Assert.Equal("يجب إدخال الفئات بشكل صحيح بحيث يساوي المبلغ المتبقي.", Ui.LastMessage())
                   Assert.Equal(DialogResult.None, change.DialogResult)
                   ' 50 + 2 × 20 + 10 = 100 covers the remainder exactly.
                   change.TXT_OUT_20.Text = "2"
                   change.TXT_OUT_10.Text = "1"
                   Assert.Equal("تم إدخال الفئات المطلوبة بالكامل", change.lblRemaining.Text)
                   change.btnOK.PerformClick()
                   Assert.Equal(DialogResult.OK, change.DialogResult)
                   ' Only whole counts come back, largest note first; the 1.5 still in the 200 box
                   ' is left out.
                   Assert.Equal("50x1,20x2,10x1", String.Join(",", change.GetOutDenominations().Select(Function(d) d.DenominationValue & "x" & d.Quantity)))
               End Sub)
    End Sub
    <Fact>
    Public Sub EditThenDeleteLeaveTheTransactionsAuditTrail()
        Dim cash = NewAccount(True), customer = NewCustomer()
        Dim trail As DataTable = Nothing
        Ui.Run(Sub()
                   Dim screen = OpenScreen()
                   screen.COMBO_CUSTOMER.SelectedValue = customer
                   PickAccount(screen.COMBO_ACCOUNT, cash)
                   screen.TXT_AMOUNT.Text = "400"
                   screen.TXT_NOTE.Text = "first"
                   Save(screen.BTN_IN_COME)
                   ' The drawer amount after the 400 deposit, for comparison after the edit.
                   Dim drawer = Decimal.Parse(screen.TXT_AMOUNT_GET.Text)
                   Dim id = CInt(Rows(screen, customer).Single()("ID"))
                   Dim row = screen.DataGridResult.Rows.Cast(Of DataGridViewRow)().First(Function(r) CInt(r.Cells("ID").Value) = id)
                   ' Double-clicking the row loads it for editing and shows BTN_UPDATE.
                   Invoke(screen, "DataGridResult_CellDoubleClick", New DataGridViewCellEventArgs(0, row.Index))
                   Assert.True(screen.BTN_UPDATE.Visible)
                   Assert.Equal("400.00 first", screen.TXT_AMOUNT.Text & " " & screen.TXT_NOTE.Text)
                   screen.TXT_AMOUNT.Text = "450"
                   Save(screen.BTN_UPDATE)
                   Assert.Equal("تم تعديل المعاملة بنجاح.", Ui.LastMessage())
                   Assert.Equal(450D, CDec(Rows(screen, customer).Single()("AMOUNT")))
                   Assert.Equal((drawer + 50).ToString("0.00"), screen.TXT_AMOUNT_GET.Text) ' only the 50 more came in
                   ' After the update, the screen is back in adding mode.
                   Assert.True(screen.BTN_IN_COME.Visible)

                   RightClick(screen, id)
                   ' Answering No to the delete confirmation keeps the row.
                   Ui.Answers.Enqueue(DialogResult.No)
                   screen.MENU_DELETE.PerformClick()
                   Assert.Single(Rows(screen, customer))
                   ' Save queues Yes and clicks the menu item instead of a button.
                   Save(Nothing, screen.MENU_DELETE)
                   Assert.Equal("تم حذف العملية بنجاح.", Ui.LastMessage())
                   Assert.Empty(Rows(screen, customer))
                   Ui.OnDialog = Sub(f)
                                     trail = DirectCast(DirectCast(f, frmTransactionHistory).DataGridResult.DataSource, DataTable)
                                     f.Close()
                                 End Sub
                   ' The history is opened by transaction ID after the row is gone. Sorted by ID
                   ' it should read: add 400.00, edit 450.00, delete 450.00.
                   Dim history As New frmTransactionHistory(id)
                   history.ShowDialog()
               End Sub)
        Assert.Equal("إضافة 400.00,تعديل 450.00,حذف 450.00", String.Join(",", trail.Select("", "ID").Select(Function(r) r("ACTION_TYPE_NAME") & " " & r("AMOUNT"))))
    End Sub

    <Fact>
    Public Sub EditingAnotherRowShowsOnlyItsOwnBanknotes()
        Dim cash = NewAccount(True), customer = NewCustomer()
        Dim shown As New List(Of String)
        Ui.Run(Sub()
                   Dim screen = OpenScreen()
                   ' Two deposits: 600 paid with three 200s, then 100 with no banknotes and the
                   ' check off.
                   For Each notes In {"3", ""}
                       screen.chkIgnoreDenominations.Checked = notes <> ""
                       screen.COMBO_CUSTOMER.SelectedValue = customer
                       PickAccount(screen.COMBO_ACCOUNT, cash)
                       screen.TXT_AMOUNT.Text = If(notes = "", "100", "600")
                       screen.TXT_IN_200.Text = notes
                       Save(screen.BTN_IN_COME)
                   Next
                   ' Each saved row is opened in turn and must replace the banknote boxes, so the
                   ' second shows 0 and not the first row's 3.
                   For Each saved In Rows(screen, customer)
                       Dim row = screen.DataGridResult.Rows.Cast(Of DataGridViewRow)().First(Function(r) CInt(r.Cells("ID").Value) = CInt(saved("ID")))
                       Invoke(screen, "DataGridResult_CellDoubleClick", New DataGridViewCellEventArgs(0, row.Index))
                       shown.Add(screen.TXT_IN_200.Text)
                   Next
               End Sub)
        Assert.Equal({"3", "0"}, shown)
    End Sub
    ''' <summary>The messages the WhatsApp Web stand-in recorded after the first skip ones, as JSON.</summary>
    Private Shared Function WhatsAppSent(skip As Integer) As String
        ' The private static _driver field of WhatsAppManager is read by reflection.
        Dim driver = GetType(WhatsAppManager).GetField("_driver", BindingFlags.Static Or BindingFlags.NonPublic).GetValue(Nothing)
        ' With no driver yet, the session is opened and the read is tried again.
        If driver Is Nothing Then
            WhatsAppManager.OpenWhatsApp()
            Return WhatsAppSent(skip)
        End If
        ' A script in the page returns the recorded messages after the first skip, as JSON text.
        Return CStr(DirectCast(driver, OpenQA.Selenium.IJavaScriptExecutor).ExecuteScript("return JSON.stringify(WPP.sent().slice(arguments[0]))", skip))
    End Function

    <Fact>
    Public Sub NewTransactionSendsTheReceiptOnWhatsAppAsTextOrPdf()
        Dim cash = NewAccount(True), customer = NewCustomer(phone:="01098765432")
        Dim sent As String = Nothing
        Ui.Run(Sub()
                   ' The number of "chatId" occurrences already recorded is used as the count of
                   ' messages to skip later.
                   Dim before = WhatsAppSent(0).Split({"""chatId"""}, StringSplitOptions.None).Length - 1
                   Settings.AutoSendReceiptToWhatsApp = True
                   Dim screen = OpenScreen()
                   ' Send type 0, then 1. The assertions below expect one text receipt and one PDF
                   ' document.
                   For Each sendType In {0, 1}
                       Settings.WhatsAppReceiptSendType = sendType
                       screen.COMBO_CUSTOMER.SelectedValue = customer
                       PickAccount(screen.COMBO_ACCOUNT, cash)
                       screen.TXT_AMOUNT.Text = "1250"
                       Save(screen.BTN_IN_COME)
                   Next
                   sent = WhatsAppSent(before)
               End Sub)
        Assert.Contains("""chatId"":""201098765432@c.us"",""text"":""🔔 *تأكيد المعاملة*", sent)
        Assert.Contains("المبلغ: 1250 ج.م", sent)
        Assert.Contains("""type"":""document"",""chatId"":""201098765432@c.us"",""fileName"":""Transaction_Report_Customer", sent)
        Assert.Contains("""mimetype"":""application/pdf""", sent)
    End Sub

    <Fact>
    Public Sub NewTransactionPrintsTheReceiptWithItsBanknotes()
        Dim cash = NewAccount(True), customer = NewCustomer()
        ' The PDF printer's output folder, taken from CUPS_PDF_OUT when that is set.
        Dim spool = If(Environment.GetEnvironmentVariable("CUPS_PDF_OUT"), "/var/spool/cups-pdf/out")
        ' PDFs already there are excluded when looking for the new one.
        Dim before = Directory.GetFiles(spool, "*.pdf")
        Settings.AutoPrintTransaction = True
        Settings.PrinterReceiptName = "PDF"
        Settings.CHK_TRANSACTION_DENOMINATIONS_VISIBLE = True
        Ui.Run(Sub()
                   Dim screen = OpenScreen()
                   screen.chkIgnoreDenominations.Checked = True
                   screen.COMBO_CUSTOMER.SelectedValue = customer
                   PickAccount(screen.COMBO_ACCOUNT, cash)
                   screen.TXT_AMOUNT.Text = "200"
                   screen.TXT_IN_200.Text = "1"
                   Save(screen.BTN_IN_COME)
                   Assert.Equal("تمت إضافة المعاملة بنجاح.", Ui.LastMessage())
               End Sub)
        Assert.DoesNotContain(Ui.Messages, Function(m) m.StartsWith("حدث خطأ أثناء الطباعة"))
        Dim printed As String = Nothing
        ' Polls up to 100 times at 200 ms, about 20 seconds, for a PDF that was not there before.
        For i = 1 To 100
            printed = Directory.GetFiles(spool, "*.pdf").Except(before).FirstOrDefault()
            If printed IsNot Nothing Then Exit For
            Threading.Thread.Sleep(200)
        Next
        Assert.NotNull(printed)
    End Sub

    <Fact>
    Public Sub FilterByCustomerOrAccountFromTheStartOfDayAndReset()
        Dim cash = NewAccount(True), wallet = NewAccount(False), customer = NewCustomer(), other = NewCustomer()
        Ui.Run(Sub()
                   Dim screen = OpenScreen()
                   screen.BTN_SEARCH.PerformClick()
                   ' Searching with neither a customer nor an account chosen is refused.
                   Assert.Equal("يرجى تحديد العميل أو الحساب أولاً قبل البحث.", Ui.LastMessage())
                   ' customer deposits 70 into cash, and other deposits 70 into wallet.
                   For Each c In {customer, other}
                       screen.COMBO_CUSTOMER.SelectedValue = c
                       PickAccount(screen.COMBO_ACCOUNT, If(c = customer, cash, wallet))
                       screen.TXT_AMOUNT.Text = "70"
                       Save(screen.BTN_IN_COME)
                   Next
                   ' Filtering from the start of day, with a start of 12:00 AM, keeps all of
                   ' today's rows.
                   Settings.ActiveStartDayTime = True
                   Settings.StartDayTime = "12:00 AM"
                   screen.COMBO_CUSTOMER.SelectedValue = customer
                   screen.BTN_SEARCH.PerformClick()
                   Dim shown = DirectCast(screen.DataGridResult.DataSource, DataTable)
                   Assert.Equal({customer}, shown.AsEnumerable().Select(Function(r) CInt(r("CUSTOMER_CODE"))).Distinct())
                   ' One transaction of 70.00 for this customer.
                   Assert.Equal("1 70.00", screen.TXT_TOTAL.Text & " " & screen.TXT_TOTAL_IN.Text)
                   screen.COMBO_ACCOUNT.SelectedValue = wallet
                   ' Searching by wallet shows only other's row.
                   screen.BTN_SEARCH_ACCOUNT.PerformClick()
                   shown = DirectCast(screen.DataGridResult.DataSource, DataTable)
                   Assert.Equal({other}, shown.AsEnumerable().Select(Function(r) CInt(r("CUSTOMER_CODE"))).Distinct())
                   ' With auto search on, choosing a customer filters the grid without pressing
                   ' search.
                   Settings.ActiveAutoSearchTransactionCustomer = True
                   screen.COMBO_CUSTOMER.SelectedValue = other
                   Assert.Equal({other}, DirectCast(screen.DataGridResult.DataSource, DataTable).AsEnumerable().Select(Function(r) CInt(r("CUSTOMER_CODE"))).Distinct())
                   ' Reset clears the customer and lists the day again, including the first
                   ' customer's row.
                   screen.BTN_REST.PerformClick()
                   Assert.Equal(-1, screen.COMBO_CUSTOMER.SelectedIndex)
                   Assert.True(DirectCast(screen.DataGridResult.DataSource, DataTable).Select("CUSTOMER_CODE = " & customer).Any())
               End Sub)
    End Sub

    <Fact>
    Public Sub LookupScreensHandTheChosenCustomerAndAccountsBack()
        Dim cash = NewAccount(True), wallet = NewAccount(False, outFee:=7, monthlyLimit:=5000), customer = NewCustomer(buyRatio:=2)
        Dim addPanelShown = False
        Ui.Run(Sub()
                   Dim screen = OpenScreen()
                   ' One callback serves every lookup. The customer lookup double-clicks the
                   ' customer. Each account lookup records whether PANAL_ADD was visible, then
                   ' picks cash when TEMP_GET_ACCOUNT is 1 and wallet otherwise.
                   Ui.OnDialog = Sub(f)
                                     If TypeOf f Is frmGetCustomer Then DoubleClick(f, DirectCast(f, frmGetCustomer).DataGridResult, "CUSTOMER_CODE", customer)
                                     If TypeOf f Is frmGetAccount Then addPanelShown = addPanelShown Or DirectCast(f, frmGetAccount).PANAL_ADD.Visible
                                     If TypeOf f Is frmGetAccount Then DoubleClick(f, DirectCast(f, frmGetAccount).DataGridResult, "ACCOUNT_CODE", If(TEMP_GET_ACCOUNT = 1, cash, wallet))
                                 End Sub
                   Invoke(screen, "BTN_GET_CUSTOMER_Click")
                   Invoke(screen, "BTN_GET_ACCOUNT_Click")
                   Invoke(screen, "BTN_GET_ACCOUNT_TO_Click")
                   Ui.Pump(700)
                   Assert.Equal(customer, CInt(screen.COMBO_CUSTOMER.SelectedValue))
                   ' The customer's buy ratio of 2 arrives as an add discount.
                   Assert.Equal("add 2", screen.TXT_DISCOUNT.Tag & " " & screen.TXT_DISCOUNT.Text)
                   Assert.Equal(cash, CInt(screen.COMBO_ACCOUNT.SelectedValue))
                   Assert.Equal(wallet, CInt(screen.COMBO_ACCOUNT_FROM_OUT.SelectedValue))
                   ' wallet's out fee of 7.00 and its limit of 5000.00 fill the out-side boxes.
                   Assert.Equal("7.00 5000.00", screen.TXT_ACCOUNT_OUT_FEE.Text & " " & screen.TXT_MONTHLY_LIMIT_ACCOUNT_OUT.Text)
               End Sub)
        ' The add panel must have stayed hidden in every account lookup.
        Assert.False(addPanelShown)
    End Sub

    <Fact>
    Public Sub CustomerDashboardShowsTodaysTotalsOfTheChosenCustomer()
        Dim cash = NewAccount(True), customer = NewCustomer()
        Dim shown As String = Nothing
        Ui.Run(Sub()
                   Dim screen = OpenScreen()
                   screen.BTN_INFO.PerformClick()
                   ' Asking for the dashboard with no customer chosen is refused.
                   Assert.Equal("من فضلك اختر عميل أولاً", Ui.LastMessage())
                   For Each amount In {"300", "120"}
                       screen.COMBO_CUSTOMER.SelectedValue = customer
                       PickAccount(screen.COMBO_ACCOUNT, cash)
                       screen.TXT_AMOUNT.Text = amount
                       ' 300 in, then 120 out.
                       Save(If(amount = "300", screen.BTN_IN_COME, screen.BTN_OUT_COME))
                   Next
                   screen.COMBO_CUSTOMER.SelectedValue = customer
                   Invoke(screen, "COMBO_CUSTOMER_SelectionChangeCommitted")
                   Ui.OnDialog = Sub(f)
                                     Dim d = DirectCast(f, frmCustomerDashboard)
                                     shown = String.Join(" ", d.TXT_CustomerName.Text, d.TXT_TotalIn.Text, d.TXT_TotalOut.Text, d.TXT_TransactionsCount.Text, d.TXT_Balance.Text)
                                     f.Close()
                                 End Sub
                   screen.BTN_INFO.PerformClick()
                   ' The dashboard starts with the customer name as the combo shows it.
                   Assert.StartsWith(screen.COMBO_CUSTOMER.Text, shown)
               End Sub)
        ' 300.00 in, 120.00 out, 2 transactions, and a balance of 300 − 120 = 180.00.
        Assert.EndsWith(" 300.00 120.00 2 180.00", shown)
    End Sub

    <Fact>
    Public Sub CustomerDashboardLabelsTheBalanceItShows()
        Dim cash = NewAccount(True), customer = NewCustomer()
        Dim shown As String = Nothing
        Ui.Run(Sub()
                   Dim screen = OpenScreen()
                   For Each amount In {"300", "120"}
                       screen.COMBO_CUSTOMER.SelectedValue = customer
                       PickAccount(screen.COMBO_ACCOUNT, cash)
                       screen.TXT_AMOUNT.Text = amount
                       ' Only the 300 deposit is dated yesterday.
                       If amount = "300" Then screen.DATE_TIME.Value = DateTime.Now.AddDays(-1)
                       Save(If(amount = "300", screen.BTN_IN_COME, screen.BTN_OUT_COME))
                   Next
                   screen.COMBO_CUSTOMER.SelectedValue = customer
                   Invoke(screen, "COMBO_CUSTOMER_SelectionChangeCommitted")
                   Ui.OnDialog = Sub(f)
                                     Dim d = DirectCast(f, frmCustomerDashboard)
                                     shown = d.TXT_Balance.Text & " " & d.LAB_CURRENT_BALANCE_CUSTOMER.Text
                                     f.Close()
                                 End Sub
                   screen.BTN_INFO.PerformClick()
               End Sub)
        ' 180.00 still counts yesterday's 300, so the balance shown is not limited to today.
        Assert.Equal("180.00 الرصيد ( له )", shown)
    End Sub

    <Fact>
    Public Sub FeeCalculatorConvertsBothWaysAndTheCalculatorButtonStartsTheCalculator()
        ' Calculator processes already running are noted, so only a new one counts.
        Dim before = Calculators()
        Ui.Run(Sub()
                   Dim screen = OpenScreen()
                   screen.TXT_IN_SAHB_CASH.Text = "1000"
                   ' 1000 in gives 990.00 out and a difference of 10.00.
                   Assert.Equal("990.00 10.00", screen.TXT_OUT_SAHB_CASH.Text & " " & screen.TXT_DIFF_SAHB_CASH.Text)
                   screen.TXT_OUT_SAHB_VISA.Text = "490"
                   ' Working back, 490 out needs 500.00 in, with a difference of 10.
                   Assert.Equal("500.00 10", screen.TXT_IN_SAHB_VISA.Text & " " & screen.TXT_DIFF_SAHB_VISA.Text)
                   screen.TXT_IN_SAHB_CASH.Text = "abc"
                   ' Non-numeric input gives a difference of 0.
                   Assert.Equal("0", screen.TXT_DIFF_SAHB_CASH.Text)
                   ' Starting the calculator must not add any message.
                   Dim shown = Ui.Messages.Count
                   screen.BTN_OPEN_CALCULATOR.PerformClick()
                   Assert.Equal(shown, Ui.Messages.Count)
               End Sub)
        ' Polls every 100 ms, for up to 10 seconds, for a calculator process that was not running
        ' before.
        Dim started = New Process() {}, stopAt = DateTime.Now.AddSeconds(10)
        While started.Length = 0 AndAlso DateTime.Now < stopAt
            Thread.Sleep(100)
            started = Calculators().Where(Function(p) Not before.Any(Function(b) b.Id = p.Id)).ToArray()
        End While
        ' Exactly one new process must appear, and it is then killed.
        Assert.Single(started).Kill()
    End Sub

    ''' <summary>The running xcalc processes (Mono names one it started itself by its full path).</summary>
    Private Shared Function Calculators() As Process()
        Return Process.GetProcesses().Where(Function(p)
                                                 Try
                                                     Return Path.GetFileName(p.ProcessName) = "xcalc"
                                                 Catch ex As InvalidOperationException
                                                     Return False ' it ended meanwhile
                                                 End Try
                                             End Function).ToArray()
    End Function

    <Fact>
    Public Sub DuplicateWarningAndConfirmationFollowTheirSettings()
        Dim cash = NewAccount(True), customer = NewCustomer()
        Ui.Run(Sub()
                   Dim screen = OpenScreen()
                   screen.COMBO_CUSTOMER.SelectedValue = customer
                   PickAccount(screen.COMBO_ACCOUNT, cash)
                   screen.TXT_AMOUNT.Text = "90"
                   ' Answering No to the confirmation saves nothing; the prompt starts with the
                   ' amount 90.00.
                   Ui.Answers.Enqueue(DialogResult.No)
                   screen.BTN_IN_COME.PerformClick()
                   Assert.StartsWith(" سيتم إيداع مبلغ 90.00 جنيه", Ui.LastMessage())
                   Assert.Empty(Rows(screen, customer))
                   ' With dialogs off, the save goes through without a question.
                   Settings.EnableDialogs = False
                   screen.TXT_AMOUNT.Text = "90"
                   screen.BTN_IN_COME.PerformClick()
                   Assert.Equal("تمت إضافة المعاملة بنجاح.", Ui.LastMessage())
                   ' With the duplicate warning on, a second 90 for the same customer today warns
                   ' with the first row's ID, and No keeps one row.
                   Settings.EnableDuplicateTransactionWarning = True
                   screen.COMBO_CUSTOMER.SelectedValue = customer
                   screen.TXT_AMOUNT.Text = "90"
                   Ui.Answers.Enqueue(DialogResult.No)
                   screen.BTN_IN_COME.PerformClick()
                   Assert.StartsWith("⚠ هناك 1 معاملة مشابهة اليوم (IDs: " & Rows(screen, customer).Single()("ID") & ")", Ui.LastMessage())
                   Assert.Single(Rows(screen, customer))
                   ' The repeated click ends with two rows.
                   screen.TXT_AMOUNT.Text = "90"
                   screen.BTN_IN_COME.PerformClick()
                   Assert.Equal(2, Rows(screen, customer).Length)
               End Sub)
    End Sub
    <Fact>
    Public Sub LiteScreenSavesATransferAsAnOutAndAnInEntry()
        Dim cash = NewAccount(True), wallet = NewAccount(False, outFee:=5), customer = NewCustomer()
        Ui.Run(Sub()
                   Ui.LogInAsAdmin()
                   Dim lite As New frmTransactionLite()
                   lite.Show()
                   lite.COMBO_CUSTOMER.SelectedValue = customer
                   lite.COMBO_ACCOUNT.SelectedValue = cash
                   lite.COMBO_ACCOUNT_FROM_OUT.SelectedValue = wallet
                   ' Called by hand, since setting SelectedValue in code does not raise it, so the
                   ' out account's details load.
                   Invoke(lite, "COMBO_ACCOUNT_FROM_OUT_SelectionChangeCommitted")
                   Ui.Pump(700)
                   ' A transfer of 300 out of wallet into cash.
                   lite.TXT_AMOUNT_IN.Text = "300"
                   lite.TXT_AMOUNT_OUT.Text = "300"
                   lite.BTN_SAVE_TRANSACTION_BOTH.PerformClick()
                   ' Rows are read right after saving, before the reset changes the grid.
                   Dim saved = DirectCast(lite.DataGridResult.DataSource, DataTable).Select("CUSTOMER_CODE = " & customer, "ID")
                   lite.BTN_REST.PerformClick()
                   Settings.ActiveAutoSearchTransactionCustomer = True ' opening a row for editing doesn't search again
                   Invoke(lite, "DataGridResult_CellDoubleClick", New DataGridViewCellEventArgs(0, lite.DataGridResult.Rows.Cast(Of DataGridViewRow)().First(Function(r) CInt(r.Cells("CUSTOMER_CODE").Value) = customer).Index))
                   Assert.True(lite.BTN_UPDATE.Visible)
                   Assert.Equal("300.00", lite.TXT_AMOUNT_IN.Text)
                   Dim drawer = Decimal.Parse(lite.TXT_AMOUNT_GET.Text)
                   lite.TXT_AMOUNT_IN.Text = "350"
                   lite.TXT_PROFIT.Text = "0" ' the in box alone would make all of it profit
                   lite.BTN_UPDATE.PerformClick()
                   Assert.Equal((drawer + 50).ToString("0.00"), lite.TXT_AMOUNT_GET.Text) ' only the 50 more came in
                   lite.Close()
                   ' Two rows in ID order: first out of wallet, 300.00 with its 5.00 fee, then
                   ' into cash, 300.00 with no fee.
                   Assert.Equal($"/{wallet}/300.00/5.00,{cash}//300.00/0.00", String.Join(",", saved.Select(Function(r) $"{r("ACCOUNT_IN_CODE")}/{r("ACCOUNT_OUT_CODE")}/{r("AMOUNT")}/{r("ACCOUNT_OUT_FEE")}")))
               End Sub)
    End Sub

    <Fact>
    Public Sub LiteScreenReceiptsCarryEachEntrysAmountAndPrintWithBanknotes()
        Dim cash = NewAccount(True), wallet = NewAccount(False), customer = NewCustomer()
        ' The message count is taken first, so only this test's messages are checked.
        Dim shown = Ui.Messages.Count, sent As String = Nothing
        Settings.AutoSendReceiptToWhatsApp = True
        Settings.WhatsAppReceiptSendType = 0
        Settings.AutoPrintTransaction = True
        Settings.PrinterReceiptName = "PDF"
        Settings.CHK_TRANSACTION_DENOMINATIONS_VISIBLE = True
        Ui.Run(Sub()
                   Dim before = WhatsAppSent(0).Split({"""chatId"""}, StringSplitOptions.None).Length - 1
                   Ui.LogInAsAdmin()
                   Dim lite As New frmTransactionLite()
                   lite.Show()
                   lite.COMBO_CUSTOMER.SelectedValue = customer
                   lite.COMBO_ACCOUNT.SelectedValue = cash
                   lite.COMBO_ACCOUNT_FROM_OUT.SelectedValue = wallet
                   ' 1000 in and 950 out.
                   lite.TXT_AMOUNT_IN.Text = "1000"
                   lite.TXT_AMOUNT_OUT.Text = "950"
                   lite.BTN_SAVE_TRANSACTION_BOTH.PerformClick()
                   lite.Close()
                   sent = WhatsAppSent(before)
               End Sub)
        Assert.DoesNotContain(Ui.Messages.Skip(shown), Function(m) m.StartsWith("حدث خطأ أثناء الطباعة"))
        ' The receipt carries the out entry's 950, not the 1000 taken in.
        Assert.Contains("المبلغ: 950 ج.م", sent)
        ' The transfer's cash profit of 50 would count in every cash account's balance later on.
        Assert.True(New CustomerViewModel().DeleteCustomer(customer))
    End Sub
End Class
