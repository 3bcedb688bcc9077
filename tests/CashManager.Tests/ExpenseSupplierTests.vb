''' <summary>
''' Tests drive the expense, expense-type, expense-query, supplier and supplier-payment screens
''' through MainMenu.Open. Types, accounts and suppliers are seeded through the program's view
''' models, and results are checked through its repositories. Each test logs in as the administrator
''' first and tags names and notes with a Guid fragment, so lookups by name or NOTES find only its
''' rows. An expense is expected to write a matching TRANSACTIONS row, found through
''' GetTransactionCodeByRefId from the expense id; that row follows edits and goes away with the
''' expense. With denominations turned on, an expense from a cash account also opens frmChange,
''' which the nested handler fills in.
''' </summary>
<Collection("App")>
Public Class ExpenseSupplierTests

    Private Shared Function NewExpenseType(name As String) As Integer
        Dim vm As New ExpenseTypeViewModel()
        ' The types are loaded before adding. The code returned is read from the model after
        ' AddNewExpenseType, and the combos use it as SelectedValue.
        vm.LoadExpenseTypes()
        Dim type As New ExpenseTypeModel With {.ExpenseTypeName = name}
        Assert.True(vm.AddNewExpenseType(type).IsSuccess)
        Return type.ExpenseTypeCode
    End Function

    ''' <summary>A new account (with its own account type) through the program's view models; its code.</summary>
    Private Shared Function NewAccount(name As String, isCash As Boolean) As Integer
        Dim type As New AccountTypeModel With {.AccountTypeName = "Type " & name, .ProfitTypeCode = 1}
        Dim code As Integer
        Ui.Run(Sub()
                   ' The account type's add result is discarded. Its AccountTypeCode, read from
                   ' the model, links the new account to it.
                   Call New AccountTypeViewModel().AddNewAccountType(type)
                   code = New AccountViewModel().AddAccount(New Account With {.accountName = name, .accountTypeCode = type.AccountTypeCode,
                                                            .isCashAccount = isCash, .isActive = True, .renewDate = "2026-01-01", .notes = "", .storeCode = 1})
               End Sub)
        Return code
    End Function

    Private Shared Function Expense(notes As String) As DataRow
        ' Returns the first expense whose NOTES equals the text, or Nothing when none does; the
        ' delete test relies on that.
        Return New ExpenseRepository().GetExpenses().AsEnumerable().FirstOrDefault(Function(r) r("NOTES").ToString() = notes)
    End Function

    <Fact>
    Public Sub ExpenseFromACashAccountAsksForTheChangeAndWritesTheLedger()
        Ui.LogInAsAdmin()
        Dim tag = Guid.NewGuid().ToString("N").Substring(0, 8)
        Dim type = NewExpenseType("Rent " & tag)
        Dim account = NewAccount("Cash " & tag, True)
        ' The current denominations setting is saved and turned on. The Finally restores it so
        ' other tests see the old value.
        Dim settings = Global.CashManager.My.MySettings.Default, was = settings.CHK_TRANSACTION_DENOMINATIONS
        settings.CHK_TRANSACTION_DENOMINATIONS = True
        Try
            MainMenu.Open(Function() MainMenu.Main().BTN_ADD_EXPENS,
                          Sub(f)
                              Dim e = DirectCast(f, frmExpense)
                              e.TXT_AMOUNT.Text = "150"
                              e.BTN_ADD.PerformClick()
                              ' An assert inside the work that fails is caught by Open and
                              ' rethrown after the dialog closes.
                              Assert.Equal("يرجى تحديد نوع المصروف.", Ui.LastMessage())
                              e.COMBO_EXPENSE_TYPE.SelectedValue = type
                              e.COMBO_ACCOUNT.SelectedValue = account
                              e.TXT_NOTES.Text = "note " & tag
                              e.BTN_ADD.PerformClick()
                          End Sub,
                          Sub(c)
                              Dim change = DirectCast(c, frmChange)
                              ' One 100 and one 50 given out make 150, matching the expense
                              ' amount.
                              change.TXT_OUT_100.Text = "1"
                              change.TXT_OUT_50.Text = "1"
                              change.btnOK.PerformClick()
                          End Sub)
        Finally
            settings.CHK_TRANSACTION_DENOMINATIONS = was
        End Try
        Assert.Equal("تمت إضافة المصروف والحركة بنجاح.", Ui.LastMessage())
        Dim row = Expense("note " & tag)
        Assert.Equal(150D, CDec(row("AMOUNT")))
        Dim moved = New TransactionRepository().GetTransactionCodeByRefId(CInt(row("EXPENSE_ID"))).Value
        ' Each denomination's value times its quantity is summed: 100 × 1 + 50 × 1 = 150.
        Assert.Equal(150, New DenominationsViewModel().GetDenominations(moved, 2).Sum(Function(d) d.DenominationValue * d.Quantity))
    End Sub

    <Fact>
    Public Sub ExpenseEditedThenDeletedWithItsLedgerRow()
        Ui.LogInAsAdmin()
        Dim tag = Guid.NewGuid().ToString("N").Substring(0, 8)
        Dim type = NewExpenseType("Fuel " & tag)
        Dim account = NewAccount("Bank " & tag, False)
        Dim id, moved As Integer
        MainMenu.Open(Function() MainMenu.Main().BTN_ADD_EXPENS,
                      Sub(f)
                          Dim e = DirectCast(f, frmExpense)
                          e.TXT_AMOUNT.Text = "80"
                          e.COMBO_EXPENSE_TYPE.SelectedValue = type
                          e.COMBO_ACCOUNT.SelectedValue = account
                          e.TXT_NOTES.Text = "fuel " & tag
                          e.BTN_ADD.PerformClick()
                          ' The expense id and its transaction code are read while the screen is
                          ' still open, so they can be checked after the delete.
                          id = CInt(Expense("fuel " & tag)("EXPENSE_ID"))
                          moved = New TransactionRepository().GetTransactionCodeByRefId(id).Value
                          MainMenu.DoubleClick(e, e.DataGridResult, MainMenu.RowOf(e.DataGridResult, "EXPENSE_ID", id))
                          Assert.Equal(80D, CDec(e.TXT_AMOUNT.Text))
                          e.TXT_AMOUNT.Text = "95"
                          e.BTN_UPDATE.PerformClick()
                          Assert.Equal(95D, CDec(Expense("fuel " & tag)("AMOUNT")))
                          ' The transaction row's amount follows the edit, becoming 95 like the
                          ' expense.
                          Assert.Equal(95D, CDec(DatabaseManager.ExecuteScalar("SELECT AMOUNT FROM TRANSACTIONS WHERE ID = @ID", {DatabaseManager.CreateParam("@ID", moved)}.ToList())))
                          MainMenu.DoubleClick(e, e.DataGridResult, MainMenu.RowOf(e.DataGridResult, "EXPENSE_ID", id))
                          e.BTN_DELETE.PerformClick()
                      End Sub)
        Assert.Equal("تم حذف المصروف بنجاح.", Ui.LastMessage())
        Assert.Null(Expense("fuel " & tag))
        ' Once the expense is gone, looking up the transaction by the expense id returns Nothing.
        Assert.Null(New TransactionRepository().GetTransactionCodeByRefId(id))
    End Sub

    <Fact>
    Public Sub ExpenseSearchGivesLinesOrTotalsPerType()
        Ui.LogInAsAdmin()
        Dim tag = Guid.NewGuid().ToString("N").Substring(0, 8)
        Dim type = NewExpenseType("Water " & tag)
        Dim account = NewAccount("Safe " & tag, False)
        ' Two expenses, 10 and 15, are added with the same type, account and fixed timestamp, each
        ' with its ledger transaction.
        For Each amount In {10D, 15D}
            Ui.Run(Sub() Call New ExpenseViewModel().AddExpenseWithTransaction(
                New ExpenseModel With {.ExpenseTypeCode = type, .AccountCode = account, .Amount = amount, .Notes = tag, .CreatedDate = "2026-01-05 10:00:00", .UpdatedDate = "2026-01-05 10:00:00"},
                New TransactionViewModel().BuildTransactionModel(1, amount, 0, tag, TransactionTypeEnum.Expense, TransactionSourceEnum.Expense, Nothing, account)))
        Next
        MainMenu.Open(Function() MainMenu.Main().BTN_QUARY_EXPENS,
                      Sub(f)
                          Dim q = DirectCast(f, frmExpenseQuary)
                          q.COMBO_EXPENSE_TYPE.SelectedValue = type
                          q.BTN_SEARCH.PerformClick()
                          ' TXT_TOTAL shows the line count, 2, and TXT_TOTAL_OUT shows their sum,
                          ' 10 + 15 = 25.00.
                          Assert.Equal("2", q.TXT_TOTAL.Text)
                          Assert.Equal("25.00", q.TXT_TOTAL_OUT.Text)
                          ' In totals mode the two lines collapse into one row per type, whose
                          ' AMOUNT is 25.
                          q.ToggleSwitchTotal.Checked = True
                          q.BTN_SEARCH.PerformClick()
                          Assert.Equal(1, q.DataGridResult.Rows.Count)
                          Assert.Equal(25D, CDec(q.DataGridResult.Rows(0).Cells("AMOUNT").Value))
                          ' With the date filter on, a range that ends before the expenses' day
                          ' finds 0 rows.
                          q.ToggleSwitch.Checked = True
                          q.START_DATE.Value = New Date(2026, 1, 1)
                          q.END_DATE.Value = New Date(2026, 1, 4)
                          q.BTN_SEARCH.PerformClick()
                          Assert.Equal(0, q.DataGridResult.Rows.Count)
                          ' Clean drops the date range too, so the next search finds the lines of any day.
                          q.BTN_CLEAN.PerformClick()
                          ' The type is chosen again after Clean. A single row means the totals
                          ' toggle is still on, since both expenses are now found.
                          q.COMBO_EXPENSE_TYPE.SelectedValue = type
                          q.BTN_SEARCH.PerformClick()
                          Assert.Equal(1, q.DataGridResult.Rows.Count)
                      End Sub)
    End Sub

    <Fact>
    Public Sub ExpenseTypesAddedRenamedAndDeleted()
        Ui.LogInAsAdmin()
        Dim tag = Guid.NewGuid().ToString("N").Substring(0, 8)
        Dim code As Integer
        MainMenu.Open(Function() MainMenu.Main().BTN_ADD_EXPENS_TYPE,
                      Sub(f)
                          Dim t = DirectCast(f, frmExpenseType)
                          t.BTN_ADD.PerformClick()
                          ' Pressing add with an empty name is refused with the fill-all-fields
                          ' message.
                          Assert.Equal("يرجى ملء جميع الحقول.", Ui.LastMessage())
                          t.TXT_EXPENSE_TYPE_NAME.Text = "Tea " & tag
                          t.BTN_ADD.PerformClick()
                          ' The new code is read from the repository by name. First throws if the
                          ' add did not save.
                          code = New ExpenseTypeRepository().GetExpenseTypes().AsEnumerable().First(Function(r) r("EXPENSE_TYPE_NAME").ToString() = "Tea " & tag)("EXPENSE_TYPE_CODE")
                          MainMenu.DoubleClick(t, t.DataGridResult, MainMenu.RowOf(t.DataGridResult, "EXPENSE_TYPE_CODE", code))
                          t.TXT_EXPENSE_TYPE_NAME.Text = "Coffee " & tag
                          t.BTN_UPDATE.PerformClick()
                          Assert.Contains(New ExpenseTypeRepository().GetExpenseTypes().AsEnumerable(), Function(r) r("EXPENSE_TYPE_NAME").ToString() = "Coffee " & tag)
                          MainMenu.DoubleClick(t, t.DataGridResult, MainMenu.RowOf(t.DataGridResult, "EXPENSE_TYPE_CODE", code))
                          t.BTN_DELETE.PerformClick()
                      End Sub)
        Assert.DoesNotContain(New ExpenseTypeRepository().GetExpenseTypes().AsEnumerable(), Function(r) CInt(r("EXPENSE_TYPE_CODE")) = code)
    End Sub

    <Fact>
    Public Sub SuppliersAddedEditedAndDeleted()
        Ui.LogInAsAdmin()
        Dim tag = Guid.NewGuid().ToString("N").Substring(0, 8)
        Dim code As Integer
        MainMenu.Open(Function() MainMenu.Main().BTN_ADD_SUPPLIER,
                      Sub(f)
                          Dim s = DirectCast(f, frmSupplier)
                          s.TXT_SUPPLIER_NAME.Text = "Supplier " & tag
                          s.BTN_ADD.PerformClick()
                          ' A name with no phone is refused; the add below succeeds once the phone
                          ' is filled in.
                          Assert.Equal("يرجى ملء جميع الحقول.", Ui.LastMessage())
                          s.TXT_SUPPLIER_PHONE.Text = "0100"
                          s.BTN_ADD.PerformClick()
                          ' The code stays an Object from the DataRow, and RowOf compares it as a
                          ' string.
                          code = Supplier("Supplier " & tag)("SUPPLIER_CODE")
                          MainMenu.DoubleClick(s, s.DataGridResult, MainMenu.RowOf(s.DataGridResult, "SUPPLIER_CODE", code))
                          s.TXT_SUPPLIER_PHONE.Text = "0111"
                          s.BTN_UPDATE.PerformClick()
                          Assert.Equal("0111", Supplier("Supplier " & tag)("SUPPLIER_PHONE"))
                          MainMenu.DoubleClick(s, s.DataGridResult, MainMenu.RowOf(s.DataGridResult, "SUPPLIER_CODE", code))
                          s.BTN_DELETE.PerformClick()
                      End Sub)
        Assert.Null(Supplier("Supplier " & tag))
    End Sub

    Private Shared Function Supplier(name As String) As DataRow
        Return New SupplierRepository().GetSuppliers().AsEnumerable().FirstOrDefault(Function(r) r("SUPPLIER_NAME").ToString() = name)
    End Function

    <Fact>
    Public Sub SupplierPaymentsPaidEditedDeletedAndSearched()
        Ui.LogInAsAdmin()
        Dim tag = Guid.NewGuid().ToString("N").Substring(0, 8)
        Dim vm As New SupplierViewModel()
        vm.LoadSuppliers()
        ' The supplier is added through the view model after its list has been loaded, and its
        ' code is then read from the repository.
        Ui.Run(Sub() vm.AddSupplier(New SupplierModel With {.SupplierName = "Payee " & tag, .SupplierPhone = "0122"}))
        Dim code = CInt(Supplier("Payee " & tag)("SUPPLIER_CODE"))
        MainMenu.Open(Function() MainMenu.Main().BTN_SUPPLIER_MONEY,
                      Sub(f)
                          Dim m = DirectCast(f, frmSupplierMoney)
                          m.COMBO_SUPPLIER_CODE.SelectedValue = code
                          m.BTN_ADD.PerformClick()
                          ' With a supplier chosen but no amount, the add is refused with the
                          ' amount message.
                          Assert.Equal("يرجى ملء حقل المبلغ.", Ui.LastMessage())
                          For Each amount In {"300", "200", "50"}
                              ' The supplier is selected again before each payment: 300, 200 and
                              ' 50.
                              m.COMBO_SUPPLIER_CODE.SelectedValue = code
                              m.TXT_AMOUNT.Text = amount
                              m.TXT_NOTES.Text = "pay " & amount
                              m.BTN_ADD.PerformClick()
                          Next
                          Dim rows = New SupplierMoneyRepository().GetSupplierMoney().AsEnumerable().Where(Function(r) CInt(r("SUPPLIER_CODE")) = code).ToList()
                          ' The payment noted "pay 200" is raised to 250 and "pay 50" is deleted,
                          ' leaving 300 + 250.
                          MainMenu.DoubleClick(m, m.DataGridResult, MainMenu.RowOf(m.DataGridResult, "SUPPLIER_MONEY_ID", rows.First(Function(r) r("NOTES").ToString() = "pay 200")("SUPPLIER_MONEY_ID")))
                          m.TXT_AMOUNT.Text = "250"
                          m.BTN_UPDATE.PerformClick()
                          MainMenu.DoubleClick(m, m.DataGridResult, MainMenu.RowOf(m.DataGridResult, "SUPPLIER_MONEY_ID", rows.First(Function(r) r("NOTES").ToString() = "pay 50")("SUPPLIER_MONEY_ID")))
                          m.BTN_DELETE.PerformClick()
                      End Sub)
        MainMenu.Open(Function() MainMenu.Main().BTN_QUARY_SUPPLIER,
                      Sub(f)
                          Dim q = DirectCast(f, frmSupplierMoneyQuary)
                          q.COMBO_SUPPLIER_CODE.SelectedValue = code
                          q.BTN_SEARCH.PerformClick()
                          ' Two payments remain, 300 and 250, so TXT_TOTAL_IN is 550.00. The
                          ' totals mode then shows one row of 550.
                          Assert.Equal(2, q.DataGridResult.Rows.Count)
                          Assert.Equal("550.00", q.TXT_TOTAL_IN.Text)
                          q.ToggleSwitchTotal.Checked = True
                          q.BTN_SEARCH.PerformClick()
                          Assert.Equal(1, q.DataGridResult.Rows.Count)
                          Assert.Equal(550D, CDec(q.DataGridResult.Rows(0).Cells("AMOUNT").Value))
                      End Sub)
    End Sub
End Class
