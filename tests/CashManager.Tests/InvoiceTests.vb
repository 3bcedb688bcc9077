''' <summary>
''' End-to-end xUnit tests that drive the invoice, instalment, search, label and money screens as a
''' user would, then check the database through the view models and raw SQL. Each test tags its
''' product, customer, account and supplier with a fresh GUID prefix so that rows left by earlier
''' runs in the shared database do not collide. Screen work runs inside Ui.Run, and messages are
''' read back through Ui.LastMessage and Ui.Messages. Forms that open modally are filled by the
''' steps given to Dialogs, which must be set before the click that opens them; afterwards
''' Ui.OnDialog is cleared and the collected failures are asserted empty.
''' </summary>
<Collection("App")>
Public Class InvoiceTests

    ''' <summary>A product with opening stock in the main store, made as frmProducts makes it.</summary>
    Private Shared Function MakeProduct(tag As String, qty As Decimal) As ProductModel
        Dim vm As New ProductViewModel()
        ' The tests' totals rest on these prices: 12 a unit when the retail option is picked, 10
        ' on sale lines otherwise, and 8 on purchase lines.
        Dim p As New ProductModel With {.PRODUCT_CODE = vm.GetNextProductCode(), .BARCODE = "B" & tag, .PRODUCT_NAME = "Item " & tag,
            .UNIT_CODE = 1, .BUY_PRICE = 8D, .RETAIL_PRICE = 12D, .WHOLESALE_PRICE = 10D, .ALT_PRICE = 11D, .MIN_QTY = 1, .MAX_QTY = 1000,
            .YEAR = Date.Now.Year, .MODEL = "", .DESCRIPTION = "", .IS_ACTIVE = True, .STORE_CODE = 1}
        vm.AddNewProduct(p)
        ' Stock comes from a stock transaction rather than a product field, so the screens' stock
        ' checks and GetStockQuantity start at qty in store 1.
        Call New ProductTransactionViewModel().AddTransaction(New ProductTransactionModel With {.PRODUCT_CODE = p.PRODUCT_CODE, .REASON_CODE = 1,
            .UNIT_CODE = 1, .STORE_CODE = 1, .BASE_QUANTITY = 1D, .QUANTITY = qty, .CREATED_AT = DateTime.Now, .NOTES = "رصيد افتتاحي تلقائي"})
        Return p
    End Function

    ''' <summary>
    ''' Fails the calling test at once if the add is refused; the returned code is read back from
    ''' the model after the add.
    ''' </summary>
    Private Shared Function MakeCustomer(tag As String) As Integer
        Dim c As New CustomerModel With {.CustomerName = "Cust " & tag, .CustomerPhoneNumber = "", .notes = "", .isActive = True}
        Assert.True(New CustomerViewModel().AddNewCustomer(c).IsSuccess)
        Return c.CustomerCode
    End Function

    ''' <summary>
    ''' Each account gets its own new account type with profit type 1. The value AddAccount returns
    ''' is used by every test as the account's code in combos, balances and SQL filters.
    ''' </summary>
    Private Shared Function MakeAccount(tag As String) As Integer
        Dim type As New AccountTypeModel With {.AccountTypeName = "Type " & tag, .ProfitTypeCode = 1}
        Assert.True(New AccountTypeViewModel().AddNewAccountType(type).IsSuccess)
        Return New AccountViewModel().AddAccount(New Account With {.accountName = "Acc " & tag, .accountTypeCode = type.AccountTypeCode, .isCashAccount = True, .isActive = True, .renewDate = "2026-01-01", .notes = ""})
    End Function

    ''' <summary>Opens a new invoice window as frmProductsMain does (its lists hold the parties made so far); returns the tab's control.</summary>
    Private Shared Function OpenTab(Of T As Control)(index As Integer) As T
        ' Closing any open host first forces a new window, so its customer, supplier and account
        ' lists are loaded after the parties this test has just made.
        frmInvoiceHost.Instance?.Close()
        frmInvoiceHost.Open()
        Dim host = frmInvoiceHost.Instance
        host.Guna2TabControl1.SelectedIndex = index
        ' The tab's user control is the page's first child, so the caller's type argument must
        ' match the tab: indexes 0 and 2 hold sale screens, and 1 and 3 hold purchase screens.
        Return DirectCast(host.Guna2TabControl1.TabPages(index).Controls(0), T)
    End Function

    ''' <summary>
    ''' Calls the private KeyDown handler by name through reflection with a null sender. A misspelt
    ''' name makes GetMethod return Nothing, and Invoke then throws.
    ''' </summary>
    Private Shared Sub Press(target As Object, handler As String, key As Keys)
        target.GetType().GetMethod(handler, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(target, {Nothing, New KeyEventArgs(key)})
    End Sub

    ''' <summary>Each modal form that opens gets the next step, which fills it; the form is closed after its step.</summary>
    Private Shared Function Dialogs(ParamArray steps As Action(Of Form)()) As List(Of Exception)
        ' seen holds the forms in the order they opened, so the count of seen forms picks the
        ' step; failures is returned at once but fills later, as steps run.
        Dim seen As New List(Of Form), failures As New List(Of Exception)
        Ui.OnDialog = Sub(f)
                          ' A form raised twice, or any form after the steps run out, is left
                          ' alone for the user code to handle.
                          If seen.Contains(f) OrElse seen.Count >= steps.Length Then Return
                          seen.Add(f)
                          ' The first modal form gets steps(0), the second steps(1), and so on,
                          ' whichever forms they are.
                          Dim work = steps(seen.Count - 1)
                          ' Run from the form's own loop, not the watch tick, so the dialogs it opens are seen too.
                          f.BeginInvoke(Sub()
                                            Try
                                                work(f)
                                            Catch ex As Exception
                                                ' An exception here, such as a failed Assert, would
                                                ' otherwise be thrown on the form's message loop; it
                                                ' is kept for the test to assert after the run.
                                                failures.Add(ex)
                                            Finally
                                                ' Closing even after a failure ends the modal loop,
                                                ' so the ShowDialog that opened the form returns and
                                                ' the test does not hang.
                                                f.Close()
                                            End Try
                                        End Sub)
                      End Sub
        ' Callers must check this list only after the clicks that open the dialogs have finished,
        ' and after Ui.OnDialog is cleared so later tests are not caught by these steps.
        Return failures
    End Function

    ''' <summary>
    ''' Like Press, but for any handler signature taking a sender and some EventArgs; the sender is
    ''' always Nothing.
    ''' </summary>
    Private Shared Sub Raise(target As Object, handler As String, args As EventArgs)
        target.GetType().GetMethod(handler, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(target, {Nothing, args})
    End Sub

    ''' <summary>
    ''' Ids are joined into the SQL text by the callers, so no parameters are passed.
    ''' </summary>
    Private Shared Function Scalar(sql As String) As Object
        Return DatabaseManager.ExecuteScalar(sql, New List(Of SqlClient.SqlParameter))
    End Function

    ''' <summary>
    ''' Sale with payment type AGEL at retail price: 3 × 12 = 36, less 10 % is 32.40; 20 is paid, so
    ''' 12.40 is left owing.
    ''' </summary>
    <Fact>
    Public Sub CreditSaleWithDiscountBooksInvoiceStockAndCustomerBalance()
        Ui.LogInAsAdmin()
        ' The first 8 hex digits of a new GUID keep barcodes and names unique across runs.
        Dim tag = Guid.NewGuid().ToString("N").Substring(0, 8)
        Dim p = MakeProduct(tag, 5D)
        Dim customer As Integer, account As Integer, id As Integer
        Ui.Run(Sub()
                   customer = MakeCustomer(tag)
                   account = MakeAccount(tag)
                   Dim uc = OpenTab(Of UC_SaleAndReturnInvoice)(0)
                   uc.COMBO_CUSTOMER_CODE.SelectedValue = customer
                   uc.COMBO_ACCOUNT.SelectedValue = account
                   uc.COMBO_PAYMENT_TYPE_CODE.SelectedValue = CInt(PaymentTypeEnum.AGEL)
                   uc.RADIO_RETAIL.Checked = True
                   uc.TXT_SEARCH_BARCODE.Text = p.BARCODE
                   ' Enter in the barcode box finds the product and adds it as the first grid
                   ' line.
                   Press(uc, "TXT_SEARCH_BARCODE_KeyDown", Keys.Enter)
                   ' Setting the cell value makes the screen recompute the totals that are checked
                   ' below.
                   uc.DataGridResult.Rows(0).Cells("QUANTITY").Value = 3D
                   uc.TXT_DISCOUNT_PERCENTAGE.Text = "10"
                   uc.TXT_PAID_AMOUNT.Text = "20"
                   Assert.Equal("32.40", uc.TXT_TOTAL_AFTER_DISCOUNT.Text)
                   Assert.Equal("12.40", uc.TXT_REMAINING_AMOUNT.Text)
                   ' The id shown before saving is the one the saved invoice gets, so it can be
                   ' used in the SQL checks.
                   id = CInt(uc.TXT_INVOICE_ID.Text)
                   uc.BTN_SAVE.PerformClick()
               End Sub)
        Assert.Equal("تم حفظ الفاتورة بنجاح.", Ui.LastMessage())
        ' Stock falls from the opening 5 by the 3 sold.
        Assert.Equal(2D, New ProductViewModel().GetStockQuantity(CStr(p.PRODUCT_CODE), 1))
        ' The customer's balance is minus what is left owing: 32.40 − 20 = 12.40.
        Assert.Equal(-12.4D, New FinancialTransactionViewModel().GetCustomerBalance(customer))
        ' Only the paid 20 is booked as money under source code 2, against this invoice's id.
        Assert.Equal(20D, Convert.ToDecimal(Scalar("SELECT AMOUNT FROM TRANSACTIONS WHERE REF_ID = " & id & " AND SOURCE_CODE = 2")))
        ' The AGEL type chosen on the screen is stored as payment type 2.
        Assert.Equal(2, Convert.ToInt32(Scalar("SELECT PAYMENT_TYPE_CODE FROM PRODUCT_INVOICES WHERE INVOICE_ID = " & id)))
    End Sub

    ''' <summary>
    ''' 4 units at 10 make 40; 10 is paid now and 30 is spread over 3 monthly instalments of 10,
    ''' starting 15 January 2027.
    ''' </summary>
    <Fact>
    Public Sub InstalmentSaleThenCollectingAnInstalmentFromThePlansScreen()
        Ui.LogInAsAdmin()
        Dim tag = Guid.NewGuid().ToString("N").Substring(0, 8)
        Dim p = MakeProduct(tag, 10D)
        Dim customer As Integer, account As Integer, id As Integer
        Ui.Run(Sub()
                   customer = MakeCustomer(tag)
                   account = MakeAccount(tag)
                   Dim uc = OpenTab(Of UC_SaleAndReturnInvoice)(0)
                   uc.COMBO_CUSTOMER_CODE.SelectedValue = customer
                   uc.COMBO_ACCOUNT.SelectedValue = account
                   uc.COMBO_PAYMENT_TYPE_CODE.SelectedValue = CInt(PaymentTypeEnum.TAKSEET)
                   ' Choosing TAKSEET shows the instalment panel, which must be visible before the
                   ' months and first due date are set.
                   Assert.True(uc.PANAL_INSTALLMENT.Visible)
                   uc.TXT_SEARCH_NAME.Text = p.PRODUCT_NAME
                   ' This time the line is found by product name instead of barcode.
                   Press(uc, "TXT_SEARCH_NAME_KeyDown", Keys.Enter)
                   uc.DataGridResult.Rows(0).Cells("QUANTITY").Value = 4D
                   uc.TXT_PAID_AMOUNT.Text = "10"
                   uc.NUM_INSTALLMENT_MONTHS.Value = 3
                   uc.DATE_FIRST_DUE_DATE.Value = New Date(2027, 1, 15)
                   id = CInt(uc.TXT_INVOICE_ID.Text)
                   uc.BTN_SAVE.PerformClick()
               End Sub)
        ' The plan is found through the invoice it was made for.
        Dim planId = Convert.ToInt32(Scalar("SELECT INSTALLMENT_PLAN_ID FROM PRODUCT_SALES_INSTALLMENT_PLANS WHERE INVOICE_ID = " & id))
        Dim due = New InstallmentViewModel().GetInstallments(planId)
        Assert.Equal({10D, 10D, 10D}, due.AsEnumerable().Select(Function(r) r.Field(Of Decimal)("AMOUNT")).ToArray())
        ' The third instalment falls two months after the first, on 15 March 2027.
        Assert.Equal(New Date(2027, 3, 15), CDate(due.Rows(2)("DUE_DATE")).Date)
        ' The down payment of 10 is booked under source code 4.
        Assert.Equal(10D, Convert.ToDecimal(Scalar("SELECT AMOUNT FROM TRANSACTIONS WHERE REF_ID = " & id & " AND SOURCE_CODE = 4")))

        ' Three modal forms open in a chain: the plans screen, the details of the chosen plan,
        ' then the pay dialog.
        Dim failures = Dialogs(Sub(plans)
                                   Dim screen = DirectCast(plans, frmInstallmentPlans), grid = screen.DataGridResult
                                   screen.COMBO_CUSTOMER_CODE.SelectedValue = customer
                                   screen.BTN_SEARCH.PerformClick()
                                   ' Filtering by this test's new customer leaves exactly one
                                   ' plan.
                                   Assert.Equal(1, grid.Rows.Count)
                                   Dim row = grid.Rows.Cast(Of DataGridViewRow).First(Function(r) CInt(r.Cells("INVOICE_ID").Value) = id)
                                   ' Double-clicking the plan's row opens its details, the second
                                   ' dialog.
                                   Raise(plans, "DataGridResult_CellDoubleClick", New DataGridViewCellEventArgs(0, row.Index))
                               End Sub,
                               Sub(details)
                                   Dim grid = DirectCast(details, frmInstallmentDetails).DataGridResult
                                   ' The pay button on the first instalment's row opens the pay
                                   ' dialog, the third dialog.
                                   Raise(details, "DataGridResult_CellContentClick", New DataGridViewCellEventArgs(grid.Columns("BTN_PAY").Index, 0))
                               End Sub,
                               Sub(pay)
                                   Dim dlg = DirectCast(pay, frmPayInstallmentDialog)
                                   ' Confirming before an account is chosen must be refused with
                                   ' the account prompt, leaving the dialog open for the second
                                   ' try.
                                   dlg.BTN_CONFIRM.PerformClick()
                                   Assert.Equal("يرجى اختيار الحساب.", Ui.LastMessage())
                                   dlg.COMBO_ACCOUNT_CODE.SelectedValue = account
                                   dlg.TXT_NOTE.Text = "first " & tag
                                   dlg.BTN_CONFIRM.PerformClick()
                               End Sub)
        Ui.Run(Sub()
                   ' Opening the plans screen from the main form sets off the dialog chain above.
                   Global.CashManager.My.MyProject.Forms.frmProductsMain.Show()
                   Global.CashManager.My.MyProject.Forms.frmProductsMain.BTN_INSTALLMENT_PLANS.PerformClick()
               End Sub)
        Ui.OnDialog = Nothing
        Assert.Empty(failures)
        Assert.Equal("تم تسجيل دفع القسط بنجاح.", Ui.LastMessage())
        Dim plan = New InstallmentViewModel().GetPlan(planId)
        ' Paid so far is the down payment plus the one instalment: 10 + 10 = 20.
        Assert.Equal(20D, plan.Field(Of Decimal)("PAID_AMOUNT"))
        Assert.True(CBool(New InstallmentViewModel().GetInstallments(planId).Rows(0)("IS_PAID")))
        ' The instalment is credited to the plan's customer, not the walk-in one.
        Assert.Equal(10D, New CustomerTransactionViewModel().GetCustomerBalance(customer))
    End Sub

    ''' <summary>
    ''' Purchase of 6 units at 8 = 48, with 30 paid and 18 owed; the test also checks that the
    ''' receipt and a separate paper-cut job reach the PDF printer.
    ''' </summary>
    <Fact>
    Public Sub PurchaseOnCreditRaisesStockAndPrintsTheReceipt()
        Ui.LogInAsAdmin()
        Dim tag = Guid.NewGuid().ToString("N").Substring(0, 8)
        Dim p = MakeProduct(tag, 1D)
        Dim account As Integer, id As Integer, supplier As New SupplierModel With {.SupplierName = "Supp " & tag, .SupplierPhone = ""}
        ' The PDF output folder is counted before saving, so the receipt shows up as a new file.
        Dim before = IO.Directory.GetFiles("/var/spool/cups-pdf/out").Length
        ' Lists the ids of completed jobs on the PDF queue, taken from lines that start with PDF-
        ' followed by a number.
        Dim completedJobs = Function()
                                Dim lpstat = Process.Start(New ProcessStartInfo("lpstat", "-W completed -o PDF") With {.UseShellExecute = False, .RedirectStandardOutput = True})
                                Return Regex.Matches(lpstat.StandardOutput.ReadToEnd(), "^PDF-(\d+)", RegexOptions.Multiline).Cast(Of Match).Select(Function(m) CInt(m.Groups(1).Value)).ToArray()
                            End Function
        ' An empty job list gives 0, so every later job counts as new.
        Dim lastJob = completedJobs().DefaultIfEmpty().Max()
        Ui.Run(Sub()
                   account = MakeAccount(tag)
                   Dim suppliers As New SupplierViewModel()
                   suppliers.LoadSuppliers()
                   Assert.True(suppliers.AddSupplier(supplier).IsSuccess)
                   Dim uc = OpenTab(Of UC_PurchaseAndReturnInvoice)(1)
                   uc.TXT_SEARCH_BARCODE.Text = "NO-SUCH-" & tag
                   ' An unknown barcode must give the not-found message and add no line.
                   Press(uc, "TXT_SEARCH_BARCODE_KeyDown", Keys.Enter)
                   Assert.Equal("لم يتم العثور على أي منتج يطابق بيانات البحث.", Ui.LastMessage())
                   uc.COMBO_SUPPLIER_CODE.SelectedValue = supplier.SupplierCode
                   uc.COMBO_ACCOUNT.SelectedValue = account
                   uc.COMBO_PAYMENT_TYPE_CODE.SelectedValue = CInt(PaymentTypeEnum.AGEL)
                   uc.TXT_SEARCH_BARCODE.Text = p.BARCODE
                   Press(uc, "TXT_SEARCH_BARCODE_KeyDown", Keys.Enter)
                   uc.DataGridResult.Rows(0).Cells("QUANTITY").Value = 6D
                   uc.TXT_PAID_AMOUNT.Text = "30"
                   Assert.Equal("48.00", uc.TXT_TOTAL_AFTER_DISCOUNT.Text)
                   id = CInt(uc.TXT_INVOICE_ID.Text)
                   ' The save's prompts take these answers in order; the second one declines the
                   ' label prompt.
                   Ui.Answers.Enqueue(DialogResult.OK)
                   Ui.Answers.Enqueue(DialogResult.No)
                   ' Only messages shown from here on are compared, since earlier ones include the
                   ' not-found message.
                   Dim shown = Ui.Messages.Count
                   uc.BTN_SAVE.PerformClick()
                   ' After the receipt and its paper cut: the success message, the label prompt (No), a fresh form.
                   Assert.Equal({"تم حفظ الفاتورة بنجاح.", "هل ترغب في طباعة باركود للمنتجات في هذه الفاتورة؟"}, Ui.Messages.Skip(shown))
                   Assert.Equal(0, uc.DataGridResult.RowCount)
                   ' After saving, the screen starts a fresh invoice with the next id and an empty
                   ' grid.
                   Assert.Equal(CStr(id + 1), uc.TXT_INVOICE_ID.Text)
               End Sub)
        ' Stock rises from the opening 1 by the 6 bought.
        Assert.Equal(7D, New ProductViewModel().GetStockQuantity(CStr(p.PRODUCT_CODE), 1))
        ' The paid 30 leaves the chosen account under source code 6.
        Assert.Equal(30D, Convert.ToDecimal(Scalar("SELECT AMOUNT FROM TRANSACTIONS WHERE REF_ID = " & id & " AND SOURCE_CODE = 6 AND ACCOUNT_OUT_CODE = " & account)))
        ' Owed to the supplier: 48 − 30 = 18, shown as −18.
        Assert.Equal(-18D, New SupplierTransactionViewModel().GetSupplierBalance(supplier.SupplierCode))
        Assert.True(WaitForPdf(before))
        ' The cut is a raw job of its own on the receipt's printer, after the receipt's.
        Dim cut = False
        For i = 1 To 50
            ' Two new completed jobs are needed, the receipt and the cut; the check repeats every
            ' 200 ms for about 10 seconds.
            cut = completedJobs().Count(Function(j) j > lastJob) >= 2
            If cut Then Exit For
            Threading.Thread.Sleep(200)
        Next
        Assert.True(cut)
    End Sub

    ''' <summary>
    ''' Polls the PDF output folder every 200 ms, up to 50 times (about 10 seconds), for a file
    ''' count above the one taken before printing.
    ''' </summary>
    Private Shared Function WaitForPdf(before As Integer) As Boolean
        For i = 1 To 50
            If IO.Directory.GetFiles("/var/spool/cups-pdf/out").Length > before Then Return True
            Threading.Thread.Sleep(200)
        Next
        Return False
    End Function

    <Fact>
    Public Sub SalesAndPurchaseReturnsMoveStockBackAndBookTheMoney()
        Ui.LogInAsAdmin()
        Dim tag = Guid.NewGuid().ToString("N").Substring(0, 8)
        Dim p = MakeProduct(tag, 5D)
        Dim account As Integer, customer As Integer, sale As Integer, purchase As Integer, supplier As New SupplierModel With {.SupplierName = "Supp " & tag, .SupplierPhone = ""}
        Ui.Run(Sub()
                   account = MakeAccount(tag)
                   customer = MakeCustomer(tag)
                   Dim suppliers As New SupplierViewModel()
                   suppliers.LoadSuppliers()
                   Assert.True(suppliers.AddSupplier(supplier).IsSuccess)
                   Dim uc = OpenTab(Of UC_SaleAndReturnInvoice)(2)
                   uc.COMBO_CUSTOMER_CODE.SelectedValue = customer
                   uc.COMBO_ACCOUNT.SelectedValue = account
                   uc.COMBO_PAYMENT_TYPE_CODE.SelectedValue = CInt(PaymentTypeEnum.AGEL)
                   uc.TXT_SEARCH_BARCODE.Text = p.BARCODE
                   Press(uc, "TXT_SEARCH_BARCODE_KeyDown", Keys.Enter)
                   uc.DataGridResult.Rows(0).Cells("QUANTITY").Value = 3D
                   uc.TXT_PAID_AMOUNT.Text = "20"
                   sale = CInt(uc.TXT_INVOICE_ID.Text)
                   uc.BTN_SAVE.PerformClick()
                   Assert.Equal("تم حفظ الفاتورة بنجاح.", Ui.LastMessage())
                   Dim back = OpenTab(Of UC_PurchaseAndReturnInvoice)(3)
                   back.COMBO_SUPPLIER_CODE.SelectedValue = supplier.SupplierCode
                   back.COMBO_ACCOUNT.SelectedValue = account
                   back.COMBO_PAYMENT_TYPE_CODE.SelectedValue = CInt(PaymentTypeEnum.AGEL)
                   back.TXT_SEARCH_BARCODE.Text = p.BARCODE
                   Press(back, "TXT_SEARCH_BARCODE_KeyDown", Keys.Enter)
                   back.DataGridResult.Rows(0).Cells("QUANTITY").Value = 2D
                   ' The purchase return line is 2 × 8 = 16; with the line discount the total is
                   ' 14.00.
                   back.DataGridResult.Rows(0).Cells("DISCOUNT").Value = 1D
                   back.TXT_PAID_AMOUNT.Text = "8"
                   Assert.Equal("14.00", back.TXT_TOTAL_AFTER_DISCOUNT.Text)
                   purchase = CInt(back.TXT_INVOICE_ID.Text)
                   Ui.Answers.Enqueue(DialogResult.OK)
                   Ui.Answers.Enqueue(DialogResult.No)
                   back.BTN_SAVE.PerformClick()
                   ' Going back after the save reloads the saved return, so the 14.00 seen next
                   ' comes from the database, not from the form.
                   back.BTN_PREV.PerformClick()
                   Assert.Equal(CStr(purchase), back.TXT_INVOICE_ID.Text)
                   Assert.Equal("14.00", back.TXT_TOTAL_AFTER_DISCOUNT.Text)
               End Sub)
        Assert.Equal(6D, New ProductViewModel().GetStockQuantity(CStr(p.PRODUCT_CODE), 1))
        ' Money for the sale return leaves the account (source code 5) and money for the purchase
        ' return comes into it (source code 7).
        Assert.Equal(20D, Convert.ToDecimal(Scalar("SELECT AMOUNT FROM TRANSACTIONS WHERE REF_ID = " & sale & " AND SOURCE_CODE = 5 AND ACCOUNT_OUT_CODE = " & account)))
        Assert.Equal(8D, Convert.ToDecimal(Scalar("SELECT AMOUNT FROM TRANSACTIONS WHERE REF_ID = " & purchase & " AND SOURCE_CODE = 7 AND ACCOUNT_IN_CODE = " & account)))
        ' Credit returns lower what each party is owed: 30 back, 20 paid out; 14 back, 8 paid in.
        Assert.Equal(10D, New FinancialTransactionViewModel().GetCustomerBalance(customer))
        Assert.Equal(6D, New SupplierTransactionViewModel().GetSupplierBalance(supplier.SupplierCode))
    End Sub

    <Fact>
    Public Sub InvoiceLinesFromBarcodePickerStockCapAndDelete()
        Ui.LogInAsAdmin()
        Dim tag = Guid.NewGuid().ToString("N").Substring(0, 8)
        Dim a = MakeProduct(tag & "a", 3D), b = MakeProduct(tag & "b", 2D)
        ' The picker step searches for b by name and double-clicks the first row to add it.
        Dim failures = Dialogs(Sub(f)
                                   Dim picker = DirectCast(f, frmGetProduct)
                                   picker.TXT_SEARCH.Text = b.PRODUCT_NAME
                                   Raise(picker, "DataGridResult_CellDoubleClick", New DataGridViewCellEventArgs(0, 0))
                               End Sub)
        Ui.Run(Sub()
                   Dim uc = OpenTab(Of UC_SaleAndReturnInvoice)(0)
                   uc.TXT_SEARCH_BARCODE.Text = a.BARCODE
                   Press(uc, "TXT_SEARCH_BARCODE_KeyDown", Keys.Enter)
                   ' A plain P is a letter for the focused box; the picker opens only on Ctrl+P or F1.
                   Assert.False(CBool(GetType(UC_SaleAndReturnInvoice).GetMethod("ProcessCmdKey", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(uc, {New Message(), Keys.P})))
                   ' The button opens the picker, which the step above fills.
                   Raise(uc, "BTN_GET_PRODUCT_Click", EventArgs.Empty)
                   Assert.Equal({a.PRODUCT_NAME, b.PRODUCT_NAME}, uc.DataGridResult.Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells("PRODUCT_NAME").Value)).ToArray())
                   uc.DataGridResult.Rows(0).Cells("QUANTITY").Value = 5D
                   Assert.StartsWith("الكمية المطلوبة (5) أكبر من المتوفرة (3)", Ui.LastMessage())
                   ' The asked quantity is cut back to the 3 in stock.
                   Assert.Equal(3D, CDec(uc.DataGridResult.Rows(0).Cells("QUANTITY").Value))
                   ' 3 of a at 10 plus 1 of b at 10 make 40.
                   Assert.Equal("40.00", uc.TXT_TOTAL_BEFORE_DISCOUNT.Text)
                   Raise(uc, "DataGridResult_CellContentClick", New DataGridViewCellEventArgs(uc.DataGridResult.Columns("DELETE").Index, 1))
                   ' Deleting b's row drops the total to 30, and the paid amount follows it.
                   Assert.Equal("30.00", uc.TXT_PAID_AMOUNT.Text)
                   uc.BTN_NEW_INVOICE.PerformClick()
                   Dim id = uc.TXT_INVOICE_ID.Text
                   uc.BTN_SAVE.PerformClick()
                   ' Saving an empty new invoice must not use up an id: the next id is still the
                   ' one shown.
                   Assert.Equal(id, CStr(New InvoiceViewModel().GetNextInvoiceId()))
               End Sub)
        Ui.OnDialog = Nothing
        Assert.Empty(failures)
    End Sub

    <Fact>
    Public Sub SearchOpensASavedSaleToEditWithItsBalanceAndPreviousPrices()
        Ui.LogInAsAdmin()
        Dim tag = Guid.NewGuid().ToString("N").Substring(0, 8)
        Dim p = MakeProduct(tag, 5D)
        Dim customer As Integer, account As Integer, id As Integer, prices As DataTable = Nothing
        ' The only dialog here is the previous-prices form; its grid's table is kept to be checked
        ' after the run.
        Dim failures = Dialogs(Sub(f) prices = DirectCast(DirectCast(f, frmPreviousPrices).DataGridResult.DataSource, DataTable))
        Ui.Run(Sub()
                   customer = MakeCustomer(tag)
                   account = MakeAccount(tag)
                   Dim uc = OpenTab(Of UC_SaleAndReturnInvoice)(0)
                   uc.COMBO_CUSTOMER_CODE.SelectedValue = customer
                   uc.COMBO_ACCOUNT.SelectedValue = account
                   uc.COMBO_PAYMENT_TYPE_CODE.SelectedValue = CInt(PaymentTypeEnum.AGEL)
                   uc.TXT_SEARCH_BARCODE.Text = p.BARCODE
                   Press(uc, "TXT_SEARCH_BARCODE_KeyDown", Keys.Enter)
                   uc.DataGridResult.Rows(0).Cells("QUANTITY").Value = 3D
                   ' The invoice is dated three days back so that the edit below can be shown to
                   ' keep that date.
                   uc.DATE_CREATED_AT.Value = Date.Today.AddDays(-3)
                   id = CInt(uc.TXT_INVOICE_ID.Text)
                   uc.BTN_SAVE.PerformClick()

                   Global.CashManager.My.MyProject.Forms.frmProductsMain.Show()
                   Global.CashManager.My.MyProject.Forms.frmProductsMain.BTN_INVOICE_SEARCH.PerformClick()
                   ' The search form opens without being modal, so it is found among the open
                   ' forms.
                   Dim search = Application.OpenForms.OfType(Of frmInvoiceSearch).Single()
                   search.COMBO_CUSTOMER_CODE.SelectedValue = customer
                   search.BTN_SEARCH.PerformClick()
                   Assert.Equal(1, search.DataGridResult.Rows.Count)
                   ' Double-clicking the found row loads that invoice into the open sale tab.
                   Raise(search, "DataGridResult_CellDoubleClick", New DataGridViewCellEventArgs(0, 0))
                   search.Close()
                   Assert.Equal(CStr(id), uc.TXT_INVOICE_ID.Text)
                   ' 3 units at 10 with nothing paid leave the customer at −30.
                   Assert.Equal("-30", uc.TXT_CUSTOMER_BALANCE.Text)
                   ' The edit lowers the line from 3 units to 1.
                   uc.DataGridResult.Rows(0).Cells("QUANTITY").Value = 1D
                   uc.BTN_SAVE.PerformClick()
                   Assert.Equal("تم تعديل الفاتورة بنجاح.", Ui.LastMessage())

                   Dim prev = uc.TXT_INVOICE_ID.Text
                   uc.BTN_PREV.PerformClick()
                   Assert.Equal(CStr(id), uc.TXT_INVOICE_ID.Text)
                   ' A right click on the first cell opens the grid's menu; its history item opens
                   ' the previous-prices dialog.
                   Raise(uc, "DataGridResult_CellMouseClick", New DataGridViewCellMouseEventArgs(0, 0, 1, 1, New MouseEventArgs(MouseButtons.Right, 1, 1, 1, 0)))
                   uc.MENU_VIEW_HISTORY_PRICE.PerformClick()
               End Sub)
        Ui.OnDialog = Nothing
        Assert.Empty(failures)
        ' The first earlier price recorded for this product is its sale price of 10.
        Assert.Equal(10D, prices.Rows(0).Field(Of Decimal)("UNIT_PRICE"))
        ' The edit gives back 2 units: 5 − 3 + 3 − 1 = 4.
        Assert.Equal(4D, New ProductViewModel().GetStockQuantity(CStr(p.PRODUCT_CODE), 1))
        Assert.Equal(-10D, New FinancialTransactionViewModel().GetCustomerBalance(customer))
        ' The edit rewrites the invoice's stock movements; they keep the invoice's date.
        Assert.Equal(Date.Today.AddDays(-3), CDate(Scalar("SELECT MAX(CREATED_AT) FROM PRODUCT_TRANSACTIONS WHERE REF_ID = " & id & " AND PRODUCT_CODE = " & p.PRODUCT_CODE)).Date)

        ' An edit that fails part-way, on a second line whose quantity the column cannot hold,
        ' leaves the invoice with its old header, line and stock.
        Dim vm As New InvoiceViewModel()
        Dim header = vm.LoadInvoiceHeader(id)
        ' Taken before the failed edit so that it can be compared with what is stored afterwards.
        Dim total = Scalar("SELECT TOTAL_AMOUNT FROM PRODUCT_INVOICES WHERE INVOICE_ID = " & id)
        header.TOTAL_AMOUNT += 20D
        Dim line = Function(qty As Decimal) New ProductInvoiceDetailModel With {.PRODUCT_CODE = p.PRODUCT_CODE, .UNIT_CODE = 1, .STORE_CODE = 1, .BASE_QUANTITY = 1D, .QUANTITY = qty, .UNIT_PRICE = 10D}
        ' The first line is fine; the second, at 10^15, is the one the column cannot hold.
        Assert.ThrowsAny(Of Exception)(Sub() vm.UpdateInvoice(header, New List(Of ProductInvoiceDetailModel) From {line(3D), line(1000000000000000D)}))
        Assert.Equal(total, Scalar("SELECT TOTAL_AMOUNT FROM PRODUCT_INVOICES WHERE INVOICE_ID = " & id))
        Assert.Equal(1D, Convert.ToDecimal(Scalar("SELECT SUM(QUANTITY) FROM PRODUCT_INVOICE_DETAILS WHERE INVOICE_ID = " & id)))
        Assert.Equal(4D, New ProductViewModel().GetStockQuantity(CStr(p.PRODUCT_CODE), 1))

        ' The same for an invoice kept by SalesRepository in its own tables.
        Dim sales As New SalesRepository()
        Dim salesHeader As New SalesInvoiceModel With {.CUSTOMER_CODE = customer, .ACCOUNT_CODE = account, .TOTAL_AMOUNT = 10D, .NOTES = "", .CREATED_AT = Date.Now}
        sales.InsertInvoiceHeader(salesHeader)
        ' The newest id in the table is taken as this header's id.
        salesHeader.INVOICE_ID = CInt(Scalar("SELECT MAX(INVOICE_ID) FROM PRODUCT_SALES_INVOICES"))
        Dim saleLine = Function(qty As Decimal) New SalesDetailModel With {.PRODUCT_CODE = p.PRODUCT_CODE, .UNIT_CODE = 1, .STORE_CODE = 1, .BASE_QUANTITY = 1D, .QUANTITY = qty, .SELL_PRICE = 10D}
        sales.InsertInvoiceDetails(salesHeader.INVOICE_ID, New List(Of SalesDetailModel) From {saleLine(1D)})
        ' Stock is read after the details are inserted, so the check below compares it with
        ' itself.
        Dim stock = New ProductViewModel().GetStockQuantity(CStr(p.PRODUCT_CODE), 1)
        salesHeader.TOTAL_AMOUNT = 30D
        Assert.ThrowsAny(Of Exception)(Sub() sales.UpdateInvoice(salesHeader, New List(Of SalesDetailModel) From {saleLine(3D), saleLine(1000000000000000D)}))
        Assert.Equal(10D, Convert.ToDecimal(Scalar("SELECT TOTAL_AMOUNT FROM PRODUCT_SALES_INVOICES WHERE INVOICE_ID = " & salesHeader.INVOICE_ID)))
        Assert.Equal(1D, Convert.ToDecimal(Scalar("SELECT SUM(QUANTITY) FROM PRODUCT_SALES_DETAILS WHERE INVOICE_ID = " & salesHeader.INVOICE_ID)))
        Assert.Equal(stock, New ProductViewModel().GetStockQuantity(CStr(p.PRODUCT_CODE), 1))
    End Sub

    <Fact>
    Public Sub BarcodeLabelsForAnOldPurchaseGoToThePrinter()
        Ui.LogInAsAdmin()
        Dim tag = Guid.NewGuid().ToString("N").Substring(0, 8)
        Dim p = MakeProduct(tag, 1D)
        Dim before = IO.Directory.GetFiles("/var/spool/cups-pdf/out").Length
        ' The list of files already there lets the checks below skip output from earlier tests.
        Dim printed = IO.Directory.GetFiles("/var/spool/cups-pdf/out")
        Dim failures = Dialogs(Sub(f) DirectCast(f, frmPrintBarcodes).btnPrint.PerformClick())
        Ui.Run(Sub()
                   Dim uc = OpenTab(Of UC_PurchaseAndReturnInvoice)(1)
                   Raise(uc, "BTN_PRINT_BARCODES_OLD_INVOICE_Click", EventArgs.Empty)
                   ' With no lines the button gives the nothing-to-print message and no dialog
                   ' opens.
                   Assert.Equal("لا توجد عناصر قابلة للطباعة.", Ui.LastMessage())
                   uc.TXT_SEARCH_BARCODE.Text = p.BARCODE
                   Press(uc, "TXT_SEARCH_BARCODE_KeyDown", Keys.Enter)
                   uc.DataGridResult.Rows(0).Cells("QUANTITY").Value = 2D
                   ' Two units make two labels; the print dialog's step presses print.
                   Raise(uc, "BTN_PRINT_BARCODES_OLD_INVOICE_Click", EventArgs.Empty)
               End Sub)
        Ui.OnDialog = Nothing
        Assert.Empty(failures)
        Assert.Equal("تم إرسال 2 ملصق للطباعة.", Ui.LastMessage())
        Assert.True(WaitForPdf(before))
        ' Each label fits its page (drawn in the printer's pixels, not its hundredths of an inch): a grey rendering
        ' of every new label-sized page (PGM: three header lines, then a byte a pixel) has bars, none in its last column or row.
        Threading.Thread.Sleep(2000)
        Dim labels = 0
        For Each pdf In IO.Directory.GetFiles("/var/spool/cups-pdf/out").Except(printed)
            Dim image = IO.Path.Combine(IO.Path.GetTempPath(), "printed-label-" & tag)
            ' Renders each new PDF at 72 dpi in grey to a single PGM file; the path is reused and
            ' overwritten on each pass.
            Dim render = Process.Start(New ProcessStartInfo("pdftoppm", "-r 72 -gray -singlefile """ & pdf & """ """ & image & """") With {.UseShellExecute = False})
            render.WaitForExit()
            If render.ExitCode <> 0 Then Continue For
            Dim pixels = IO.File.ReadAllBytes(image & ".pgm")
            ' A binary PGM starts with a 3-byte magic line, so from byte 3 come the width and
            ' height; for a 144 × 72 page the bytes read are 144, 72 and part of the next line.
            Dim size = Text.Encoding.ASCII.GetString(pixels, 3, 10).Split(" "c, ChrW(10)).Take(2).Select(AddressOf Integer.Parse).ToArray()
            ' Pages more than 200 pixels on a side are not label-sized and are skipped.
            If size.Max() > 200 Then Continue For
            ' The pixel data is the last width × height bytes, one byte a pixel after the header.
            Dim start = pixels.Length - size(0) * size(1)
            labels += 1
            Assert.Contains(pixels.Skip(start), Function(b) b < 100)
            ' Pixel i is in the last column when its offset mod the width is width − 1, and in the
            ' last row when it lies within the file's last width bytes.
            Assert.DoesNotContain(pixels.Where(Function(b, i) i >= start AndAlso ((i - start) Mod size(0) = size(0) - 1 OrElse i >= pixels.Length - size(0))), Function(b) b < 100)
        Next
        Assert.True(labels > 0)
    End Sub

    <Fact>
    Public Sub MoneyFromACustomerToASupplierAndInternal()
        Ui.LogInAsAdmin()
        Dim tag = Guid.NewGuid().ToString("N").Substring(0, 8)
        Dim customer As Integer, account As Integer, supplier As New SupplierModel With {.SupplierName = "Supp " & tag, .SupplierPhone = ""}
        Dim failures = Dialogs(Sub(f)
                                   Dim screen = DirectCast(f, frmFinancialTransaction)
                                   screen.BTN_IN_COME.PerformClick()
                                   ' Income with no amount must be refused with the amount prompt.
                                   Assert.Equal("أدخل مبلغ صحيح.", Ui.LastMessage())
                                   For Each move In {(customer, 0, "50", True), (0, supplier.SupplierCode, "500", False), (0, 0, "5", False)}
                                       ' Each party is picked after the last row of the other list, which picking it clears.
                                       If move.Item1 <> 0 Then
                                           screen.COMBO_SUPPLIER_CODE.SelectedIndex = screen.COMBO_SUPPLIER_CODE.Items.Count - 1
                                           screen.COMBO_CUSTOMER_CODE.SelectedValue = move.Item1
                                       End If
                                       If move.Item2 <> 0 Then
                                           screen.COMBO_CUSTOMER_CODE.SelectedIndex = screen.COMBO_CUSTOMER_CODE.Items.Count - 1
                                           screen.COMBO_SUPPLIER_CODE.SelectedValue = move.Item2
                                       End If
                                       ' A party absent from the move must show no selection,
                                       ' which is read as −1.
                                       Assert.Equal(If(move.Item1 = 0, -1, move.Item1), CInt(If(screen.COMBO_CUSTOMER_CODE.SelectedValue, -1)))
                                       Assert.Equal(If(move.Item2 = 0, -1, move.Item2), CInt(If(screen.COMBO_SUPPLIER_CODE.SelectedValue, -1)))
                                       screen.COMBO_ACCOUNT.SelectedValue = account
                                       screen.TXT_AMOUNT.Text = move.Item3
                                       If move.Item4 Then screen.BTN_IN_COME.PerformClick() Else screen.BTN_OUT_COME.PerformClick()
                                       Assert.Equal("تم تسجيل الحركة بنجاح.", Ui.LastMessage())
                                   Next
                               End Sub)
        Ui.Run(Sub()
                   customer = MakeCustomer(tag)
                   account = MakeAccount(tag)
                   Dim suppliers As New SupplierViewModel()
                   suppliers.LoadSuppliers()
                   Assert.True(suppliers.AddSupplier(supplier).IsSuccess)
                   Global.CashManager.My.MyProject.Forms.frmProductsMain.Show()
                   ' The financial transaction screen opens from the main form and is filled by
                   ' the dialog step above.
                   Global.CashManager.My.MyProject.Forms.frmProductsMain.BTN_FINANCIAL_TRANSACTION.PerformClick()
               End Sub)
        Ui.OnDialog = Nothing
        Assert.Empty(failures)
        Dim ledger As New FinancialTransactionViewModel()
        Assert.Equal(50D, ledger.GetCustomerBalance(customer))
        ' The supplier's balance falls by the 500 paid to them.
        Assert.Equal(-500D, ledger.GetSupplierBalance(supplier.SupplierCode))
        Assert.Equal(-455D, New AccountViewModel().GetAccountBalance(CStr(account)))
        ' Cash profit booked in two stores: the cash account (no store, so store 0) counts only its own store's, as the account list does.
        Dim insert = "INSERT INTO TRANSACTIONS (AMOUNT, PROFIT, IS_CASH_PROFIT, TRANSACTION_TYPE, NOTES, CREATED_AT, STORE_CODE) VALUES (0, @P, 1, 1, @N, GETDATE(), @S); SELECT SCOPE_IDENTITY();"
        Dim profits As New List(Of Integer)
        Try
            For Each booked In {(0, 7D), (1, 11D)}
                ' SCOPE_IDENTITY returns each new row's id, which is kept so that the rows can be
                ' deleted afterwards.
                profits.Add(Convert.ToInt32(DatabaseManager.ExecuteScalar(insert, New List(Of SqlParameter) From {
                    DatabaseManager.CreateParam("@P", booked.Item2), DatabaseManager.CreateParam("@N", "cash profit " & tag), DatabaseManager.CreateParam("@S", booked.Item1)})))
            Next
            Dim listed = Convert.ToDecimal(New AccountRepository().GetAccounts("WHERE ac.ACCOUNT_CODE = " & account).Rows(0)("CURRENT_BALANCE"))
            ' Only store 0's profit of 7 is added: −455 + 7 = −448; store 1's 11 is left out.
            Assert.Equal(-448D, New AccountViewModel().GetAccountBalance(CStr(account)))
            ' The account list's CURRENT_BALANCE must agree with GetAccountBalance.
            Assert.Equal(listed, New AccountViewModel().GetAccountBalance(CStr(account)))
        Finally
            ' Cash profit left behind would change every cash account's balance in the other tests.
            For Each id In profits
                ' Every row added is removed, even if an assertion above failed.
                DatabaseManager.ExecuteNonQuery("DELETE FROM TRANSACTIONS WHERE ID = @Id", DatabaseManager.CreateParam("@Id", id))
            Next
        End Try
    End Sub

End Class
