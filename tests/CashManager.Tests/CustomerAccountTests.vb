''' <summary>
''' End-to-end tests drive the customer, account and account-type screens from frmMain as a user
''' would: they type into text boxes, press buttons, and read back the grids and the last
''' message-box text. Records are seeded through the program's view models (NewCustomer,
''' AddTransaction, NewAccountType, NewAccount). Each test puts eight hex characters from a new Guid
''' into its names, so searches and row lookups match only its own rows. MainMenu.Open logs in the
''' administrator, opens a screen from frmMain's transactions tab, runs the work on the dialog once
''' it appears and then closes it. Any exception from that work is rethrown after the run ends.
''' Deletion tests queue a Yes in Ui.Answers before pressing delete, so the confirmation gets
''' answered.
''' </summary>
<Collection("App")>
Public Class CustomerAccountTests

    <Fact>
    Public Sub CustomersAreAddedListedAndSearchedOnTheCustomerScreen()
        ' A Guid in "N" format is 32 hex digits; the first 8 form the tag that makes this run's
        ' names unique.
        Dim tag = Guid.NewGuid().ToString("N").Substring(0, 8)
        Dim found As Integer, afterDuplicate As String = Nothing, afterEmpty As String = Nothing
        Dim afterBadRatio As String = Nothing
        MainMenu.Open(Function() MainMenu.Main().BTN_ADD_CUSTOMER,
                      Sub(f)
                          Dim c = DirectCast(f, frmGetCustomer)
                          ' The third name repeats the first, so only the third add is refused,
                          ' and afterDuplicate holds that refusal. Each phone is the seven fixed
                          ' characters plus the tag's first four, 11 characters in all.
                          For Each n In {"Ali " & tag, "Mona " & tag, "Ali " & tag}
                              c.TXT_CUSTOMER_NAME.Text = n
                              c.TXT_PHONE_NUMBER.Text = "0101234" & tag.Substring(0, 4)
                              c.TXT_DEFAULT_SELL_RATIO.Text = "1.5"
                              c.BTN_ADD.PerformClick()
                          Next
                          afterDuplicate = Ui.LastMessage()
                          ' The name is new and the ratio is still "1.5" from the loop, so only
                          ' the empty phone causes the refusal.
                          c.TXT_CUSTOMER_NAME.Text = "Empty " & tag
                          c.TXT_PHONE_NUMBER.Text = ""
                          c.BTN_ADD.PerformClick()
                          afterEmpty = Ui.LastMessage()
                          c.TXT_PHONE_NUMBER.Text = "01012345678"
                          ' Now the phone is valid, so the non-numeric ratio "abc" is the only
                          ' thing refused.
                          c.TXT_DEFAULT_SELL_RATIO.Text = "abc"
                          c.BTN_ADD.PerformClick()
                          afterBadRatio = Ui.LastMessage()
                          ' The count is read straight after the text is set, so the grid filters
                          ' as the text changes. Of the five add attempts only Ali and Mona were
                          ' saved, giving 2.
                          c.TXT_SEARCH.Text = tag
                          found = c.DataGridResult.Rows.Count
                      End Sub)
        Assert.Equal("اسم العميل موجود بالفعل.", afterDuplicate)
        Assert.Equal("يرجى ملء جميع الحقول.", afterEmpty)
        Assert.Equal("يرجى إدخال نسب رقمية صحيحة.", afterBadRatio)
        Assert.Equal(2, found)
    End Sub

    <Fact>
    Public Sub NonAdminsDoNotSeeTheCustomersMoney()
        Dim shown As Boolean() = Nothing, canUnmask As Boolean
        Dim tag = Guid.NewGuid().ToString("N").Substring(0, 8), searched As Boolean() = Nothing
        ' This seeds a row carrying the tag, so the search below has a customer to show.
        NewCustomer("Hidden " & tag, "01077777777")
        MainMenu.Open(Function() MainMenu.Main().BTN_CUSTOMER,
                      Sub(f)
                          Dim c = DirectCast(f, frmGetCustomer)
                          ' Each column's Visible flag is collected in the order listed, so the
                          ' array lines up with the expected {False, False, False, True}.
                          shown = {"TOTAL_IN_COME", "TOTAL_OUT_COME", "BALANCE", "CUSTOMER_NAME"}.Select(Function(n) c.DataGridResult.Columns(n).Visible).ToArray()
                          canUnmask = c.ToggleSwitch.Enabled
                          c.TXT_SEARCH.Text = tag
                          ' After a search, CUSTOMER_CODE is checked too; for a non-admin only
                          ' CUSTOMER_NAME stays visible.
                          searched = {"TOTAL_IN_COME", "TOTAL_OUT_COME", "BALANCE", "CUSTOMER_CODE", "CUSTOMER_NAME"}.Select(Function(n) c.DataGridResult.Columns(n).Visible).ToArray()
                      End Sub, admin:=False)
        Assert.Equal({False, False, False, True}, shown)
        Assert.False(canUnmask)
        Assert.Equal({False, False, False, False, True}, searched)
    End Sub

    ''' <summary>A customer made through the program's view model, with its code.</summary>
    Friend Shared Function NewCustomer(name As String, phone As String) As CustomerModel
        ' The same model object is returned so callers can read CustomerCode from it after
        ' AddNewCustomer. AddTransaction depends on that code.
        Dim c As New CustomerModel With {.CustomerName = name, .CustomerPhoneNumber = phone, .isActive = True, .notes = ""}
        Assert.True(New CustomerViewModel().AddNewCustomer(c).IsSuccess)
        Return c
    End Function

    ''' <summary>A transaction of the customer, saved through the program's view model.</summary>
    Friend Shared Sub AddTransaction(customer As CustomerModel, amount As Decimal, type As TransactionTypeEnum, notes As String)
        ' The logged-in administrator's UserId is recorded as CreatedBy.
        Dim user = Ui.LogInAsAdmin()
        ' The transaction is tied to the customer by CustomerCode alone, with no account code set.
        Assert.True(New TransactionViewModel().AddNewTransaction(New TransactionModel With {
            .CustomerCode = customer.CustomerCode, .Amount = amount, .Notes = notes, .CreatedBy = user.UserId, .CreatedAt = DateTime.Now,
            .TransactionType = type, .TransactionSourceEnum = TransactionSourceEnum.TA7WEEL}).IsSuccess)
    End Sub

    <Fact>
    Public Sub CustomerIsEditedFromItsGridRowAndAnEmptyNameIsRefused()
        Dim tag = Guid.NewGuid().ToString("N").Substring(0, 8)
        NewCustomer("Edit " & tag, "01011111111")
        Dim afterEmpty As String = Nothing, row As DataRow = Nothing
        MainMenu.Open(Function() MainMenu.Main().BTN_CUSTOMER,
                 Sub(f)
                     Dim c = DirectCast(f, frmGetCustomer)
                     ' Double-clicking the row loads the customer into the edit fields. A name of
                     ' a single space is then refused as an empty field.
                     MainMenu.DoubleClick(c, c.DataGridResult, MainMenu.RowOf(c.DataGridResult, "CUSTOMER_NAME", "Edit " & tag))
                     c.TXT_CUSTOMER_NAME.Text = " "
                     c.BTN_UPDATE.PerformClick()
                     afterEmpty = Ui.LastMessage()
                     c.TXT_CUSTOMER_NAME.Text = "Edited " & tag
                     c.TXT_PHONE_NUMBER.Text = "01022222222"
                     c.TXT_NOTES.Text = "vip"
                     c.BTN_UPDATE.PerformClick()
                     ' The grid is bound to a DataTable, so DataBoundItem is a DataRowView whose
                     ' Row holds the saved values. The renamed row is found only if the update
                     ' refreshed the grid.
                     row = DirectCast(MainMenu.RowOf(c.DataGridResult, "CUSTOMER_NAME", "Edited " & tag).DataBoundItem, DataRowView).Row
                 End Sub)
        Assert.Equal("يرجى ملء جميع الحقول.", afterEmpty)
        ' After Open returns, LastMessage still holds the success message from the second update.
        Assert.Equal("تم تعديل بيانات العميل بنجاح.", Ui.LastMessage())
        Assert.Equal("01022222222", row("CUSTOMER_PHONE_NUMBER"))
        Assert.Equal("vip", row("NOTES"))
    End Sub

    <Fact>
    Public Sub DeletingACustomerDeletesItsTransactions()
        Dim tag = Guid.NewGuid().ToString("N").Substring(0, 8)
        Dim customer = NewCustomer("Gone " & tag, "01033333333")
        ' Two incoming amounts, 100 + 250, make the grid's BALANCE 350. Their NOTES carry the tag,
        ' so the final count query can find any that remain.
        AddTransaction(customer, 100D, TransactionTypeEnum.IN_COMING, tag)
        AddTransaction(customer, 250D, TransactionTypeEnum.IN_COMING, tag)
        Dim balance As Object = Nothing, left As Boolean
        MainMenu.Open(Function() MainMenu.Main().BTN_CUSTOMER,
                 Sub(f)
                     Dim c = DirectCast(f, frmGetCustomer)
                     Dim row = MainMenu.RowOf(c.DataGridResult, "CUSTOMER_NAME", "Gone " & tag)
                     balance = row.Cells("BALANCE").Value
                     MainMenu.DoubleClick(c, c.DataGridResult, row)
                     ' The Yes is queued before the click, so the delete confirmation gets
                     ' answered.
                     Ui.Answers.Enqueue(DialogResult.Yes)
                     c.BTN_DELETE.PerformClick()
                     ' RowOf returns Nothing once the refreshed grid no longer holds the customer.
                     left = MainMenu.RowOf(c.DataGridResult, "CUSTOMER_NAME", "Gone " & tag) IsNot Nothing
                 End Sub)
        Assert.Equal(350D, CDec(balance))
        Assert.Equal("تم حذف العميل بنجاح.", Ui.LastMessage())
        Assert.False(left)
        ' A count of 0 for NOTES = tag shows that both transactions went with the customer.
        Assert.Equal(0, CInt(DatabaseManager.ExecuteScalar("SELECT COUNT(*) FROM TRANSACTIONS WHERE NOTES = @n", {DatabaseManager.CreateParam("@n", tag)})))
    End Sub

    <Fact>
    Public Sub CustomerReportIsShownWithItsPages()
        NewCustomer("Print " & Guid.NewGuid().ToString("N").Substring(0, 8), "01044444444")
        Dim pages As Control() = Nothing, data As DataTable = Nothing
        MainMenu.Open(Function() MainMenu.Main().BTN_CUSTOMER,
                 Sub(f)
                     Dim c = DirectCast(f, frmGetCustomer)
                     ' The search-and-print panel is expanded before print is pressed, as a user
                     ' would do it.
                     c.BTN_ExpandCollapseSearchAndPrint.PerformClick()
                     c.BTN_PRINT.PerformClick()
                 End Sub,
                 Sub(v)
                     ' The viewer's first child holds the rendered pages, and each page must be a
                     ' PictureBox.
                     Dim viewer = DirectCast(v, frmReportViewer).ReportViewer
                     pages = viewer.Controls(0).Controls.Cast(Of Control)().ToArray()
                     data = DirectCast(viewer.LocalReport.DataSources.Single(Function(d) d.Name = "CUSTOMER_DATA").Value, DataTable)
                     ' Open closes only the first dialog it sees, so the report viewer is closed
                     ' here.
                     v.Close()
                 End Sub)
        Assert.NotEmpty(pages)
        Assert.All(pages, Sub(p) Assert.IsType(Of PictureBox)(p))
        Assert.Contains(data.Rows.Cast(Of DataRow)(), Function(r) CStr(r("CUSTOMER_PHONE_NUMBER")) = "01044444444")
    End Sub

    Private Shared Function NewAccountType(name As String) As AccountTypeModel
        ' Every type gets the same profit settings: 1 percent, profit type code 1, and no out fee.
        Dim t As New AccountTypeModel With {.AccountTypeName = name, .ProfitPercentage = 1D, .ProfitTypeCode = 1, .AccountOutFee = 0D}
        Assert.True(New AccountTypeViewModel().AddNewAccountType(t).IsSuccess)
        Return t
    End Function

    ''' <summary>An account of a new type, made through the program's view model; its code.</summary>
    Friend Shared Function NewAccount(name As String) As Integer
        ' AddAccount's return value is used as the account's code. Each account gets its own new
        ' type, named "Type " plus the account name.
        Return New AccountViewModel().AddAccount(New Account With {.accountName = name, .accountTypeCode = NewAccountType("Type " & name).AccountTypeCode,
                                                  .monthlyLimit = 200000D, .dailyLimit = 60000, .isActive = True, .renewDate = "", .notes = "", .storeCode = 1})
    End Function

    <Fact>
    Public Sub AccountsAreAddedAndFilteredByTypeAndName()
        Dim tag = Guid.NewGuid().ToString("N").Substring(0, 8)
        Dim type = NewAccountType("Wallets " & tag)
        Dim answers As New List(Of String), ofType As Integer, byName As Integer, bracketed As Integer
        MainMenu.Open(Function() MainMenu.Main().BTN_ADD_ACCOUNT,
                      Sub(f)
                          Dim a = DirectCast(f, frmGetAccount)
                          ' Four attempts: two new names, a repeat of the first, and a single
                          ' space. They expect success, success, already exists and missing data,
                          ' in that order.
                          For Each n In {"Vodafone " & tag, "Etisalat " & tag, "Vodafone " & tag, " "}
                              a.TXT_ACCOUNT_NAME.Text = n
                              a.COMBO_ACCOUNT_TYPE.SelectedValue = type.AccountTypeCode
                              a.BTN_ADD.PerformClick()
                              answers.Add(Ui.LastMessage())
                          Next
                          ' Only Vodafone and Etisalat have this type, so the type filter gives 2
                          ' rows. Adding the name search narrows that to 1.
                          a.COMBO_ACCOUNT_TYPE_FILTER.SelectedValue = type.AccountTypeCode
                          ofType = a.DataGridResult.Rows.Count
                          a.TXT_SEARCH.Text = "Etisalat " & tag
                          byName = a.DataGridResult.Rows.Count
                          ' Square brackets have a special meaning in LIKE patterns. Searching
                          ' "[tag]" checks that a bracketed search still finds exactly the one
                          ' account whose name contains it.
                          a.TXT_ACCOUNT_NAME.Text = "Orange [" & tag & "]"
                          a.COMBO_ACCOUNT_TYPE.SelectedValue = type.AccountTypeCode
                          a.BTN_ADD.PerformClick()
                          a.TXT_SEARCH.Text = "[" & tag & "]"
                          bracketed = a.DataGridResult.Rows.Count
                      End Sub)
        Assert.Equal({"تمت إضافة الحساب بنجاح.", "تمت إضافة الحساب بنجاح.", "الحساب موجود بالفعل.", "يرجى إدخال جميع البيانات المطلوبة."}, answers)
        Assert.Equal(2, ofType)
        Assert.Equal(1, byName)
        Assert.Equal(1, bracketed)
    End Sub

    <Fact>
    Public Sub AccountIsEditedFromItsGridRow()
        Dim name = "Edit account " & Guid.NewGuid().ToString("N").Substring(0, 8)
        NewAccount(name)
        Dim row As DataRow = Nothing
        MainMenu.Open(Function() MainMenu.Main().BTN_ADD_ACCOUNT,
                      Sub(f)
                          Dim a = DirectCast(f, frmGetAccount)
                          MainMenu.DoubleClick(a, a.DataGridResult, MainMenu.RowOf(a.DataGridResult, "ACCOUNT_NAME", name))
                          a.TXT_MONTHLY_LIMIT.Text = "150000"
                          a.TXT_NOTES.Text = "edited"
                          a.CHK_IS_CASH_ACCOUNT.Checked = True
                          ' A refused update keeps the screen in edit mode with the user's edits.
                          a.TXT_ACCOUNT_NAME.Text = ""
                          a.BTN_UPDATE.PerformClick()
                          a.TXT_ACCOUNT_NAME.Text = name
                          ' With the name restored, the update passes and saves the limit, notes
                          ' and cash flag typed before the refusal.
                          a.BTN_UPDATE.PerformClick()
                          row = DirectCast(MainMenu.RowOf(a.DataGridResult, "ACCOUNT_NAME", name).DataBoundItem, DataRowView).Row
                      End Sub)
        Assert.Equal("تم تعديل الحساب بنجاح.", Ui.LastMessage())
        ' The monthly limit typed on screen is stored in BASIC_MONTHLY_LIMIT.
        Assert.Equal(150000D, CDec(row("BASIC_MONTHLY_LIMIT")))
        Assert.Equal("edited", row("NOTES"))
        Assert.True(CBool(row("IS_CASH_ACCOUNT")))
    End Sub

    <Fact>
    Public Sub DeletingAnAccountDeletesItsTransactions()
        Dim tag = Guid.NewGuid().ToString("N").Substring(0, 8)
        Dim code = NewAccount("Gone account " & tag)
        Dim user = Ui.LogInAsAdmin()
        ' The transaction enters the account through AccountInCode, so the grid's CURRENT_BALANCE
        ' shows 500.
        Assert.True(New TransactionViewModel().AddNewTransaction(New TransactionModel With {
            .AccountInCode = code, .Amount = 500D, .Notes = tag, .CreatedBy = user.UserId, .CreatedAt = DateTime.Now,
            .TransactionType = TransactionTypeEnum.IN_COMING, .TransactionSourceEnum = TransactionSourceEnum.TA7WEEL}).IsSuccess)
        Dim balance As Object = Nothing, left As Boolean
        MainMenu.Open(Function() MainMenu.Main().BTN_ADD_ACCOUNT,
                      Sub(f)
                          Dim a = DirectCast(f, frmGetAccount)
                          Dim row = MainMenu.RowOf(a.DataGridResult, "ACCOUNT_NAME", "Gone account " & tag)
                          balance = row.Cells("CURRENT_BALANCE").Value
                          MainMenu.DoubleClick(a, a.DataGridResult, row)
                          Ui.Answers.Enqueue(DialogResult.Yes)
                          a.BTN_DELETE.PerformClick()
                          left = MainMenu.RowOf(a.DataGridResult, "ACCOUNT_NAME", "Gone account " & tag) IsNot Nothing
                      End Sub)
        Assert.Equal(500D, CDec(balance))
        Assert.Equal("تم حذف الحساب بنجاح.", Ui.LastMessage())
        Assert.False(left)
        Assert.Equal(0, CInt(DatabaseManager.ExecuteScalar("SELECT COUNT(*) FROM TRANSACTIONS WHERE NOTES = @n", {DatabaseManager.CreateParam("@n", tag)})))
    End Sub

    <Fact>
    Public Sub AccountsReportIsShownWithItsPages()
        Dim name = "Print account " & Guid.NewGuid().ToString("N").Substring(0, 8)
        NewAccount(name)
        Dim pages As Control() = Nothing, data As DataTable = Nothing
        MainMenu.Open(Function() MainMenu.Main().BTN_ADD_ACCOUNT,
                      Sub(f)
                          Dim a = DirectCast(f, frmGetAccount)
                          ' On this screen the expand control is clicked through OnClick instead
                          ' of PerformClick.
                          MainMenu.Click(a.BTN_ExpandCollapseSearchAndPrint)
                          a.BTN_PRINT.PerformClick()
                      End Sub,
                      Sub(v)
                          Dim viewer = DirectCast(v, frmReportViewer).ReportViewer
                          pages = viewer.Controls(0).Controls.Cast(Of Control)().ToArray()
                          data = DirectCast(viewer.LocalReport.DataSources.Single(Function(d) d.Name = "ACCOUNT_DATA").Value, DataTable)
                          v.Close()
                      End Sub)
        Assert.NotEmpty(pages)
        Assert.All(pages, Sub(p) Assert.IsType(Of PictureBox)(p))
        Assert.Contains(data.Rows.Cast(Of DataRow)(), Function(r) CStr(r("ACCOUNT_NAME")) = name)
    End Sub

    <Fact>
    Public Sub AccountTypesAreAddedEditedAndDeleted()
        Dim tag = Guid.NewGuid().ToString("N").Substring(0, 8)
        Dim afterEmpty As String = Nothing, afterAdd As String = Nothing, afterEdit As String = Nothing, names As String() = Nothing
        MainMenu.Open(Function() MainMenu.Main().BTN_ADD_ACCOUNT_TYPE,
                      Sub(f)
                          Dim t = DirectCast(f, frmAccountTypevb)
                          ' Name and profit percentage are both empty, so the first add is refused
                          ' with the fill-all-fields message.
                          t.TXT_PROFIT_PERCENTAGE.Text = ""
                          t.BTN_ADD.PerformClick()
                          afterEmpty = Ui.LastMessage()
                          For Each n In {"Bank " & tag, "Post " & tag}
                              t.TXT_ACCOUNT_TYPE_NAME.Text = n
                              t.TXT_PROFIT_PERCENTAGE.Text = "2.5"
                              t.COMBO_PROFIT_TYPE_CODE.SelectedValue = 2
                              t.BTN_ADD.PerformClick()
                          Next
                          ' afterAdd holds only the message from the second add, for "Post".
                          afterAdd = Ui.LastMessage()
                          MainMenu.DoubleClick(t, t.DataGridResult, MainMenu.RowOf(t.DataGridResult, "ACCOUNT_TYPE_NAME", "Bank " & tag))
                          t.TXT_ACCOUNT_TYPE_NAME.Text = "Banks " & tag
                          t.TXT_ACCOUNT_OUT_FEE.Text = "5"
                          t.BTN_UPDATE.PerformClick()
                          afterEdit = Ui.LastMessage()
                          MainMenu.DoubleClick(t, t.DataGridResult, MainMenu.RowOf(t.DataGridResult, "ACCOUNT_TYPE_NAME", "Post " & tag))
                          Ui.Answers.Enqueue(DialogResult.Yes)
                          t.BTN_DELETE.PerformClick()
                          ' Each row becomes "name/fee/profit type". For example, the edited row
                          ' reads "Banks tag/5.00/2" when the fee comes back with two decimals.
                          names = t.DataGridResult.Rows.Cast(Of DataGridViewRow)().Select(Function(r) CStr(r.Cells("ACCOUNT_TYPE_NAME").Value) & "/" & CStr(r.Cells("ACCOUNT_OUT_FEE").Value) & "/" & CStr(r.Cells("PROFIT_TYPE_CODE").Value)).ToArray()
                      End Sub)
        Assert.Equal("يرجى ملء جميع الحقول.", afterEmpty)
        Assert.Equal("تم إضافة نوع الحساب بنجاح.", afterAdd)
        Assert.Equal("تم تعديل نوع الحساب بنجاح.", afterEdit)
        Assert.Equal("تم حذف نوع الحساب بنجاح.", Ui.LastMessage())
        ' Removing ".00" turns "5.00" into "5", so the check holds whether or not the fee is shown
        ' with decimals.
        Assert.Contains("Banks " & tag & "/5/2", names.Select(Function(n) n.Replace(".00", "")))
        Assert.DoesNotContain(names, Function(n) n.StartsWith("Post " & tag))
    End Sub
End Class

''' <summary>Opens the program's screens from frmMain as a user would.</summary>
Friend Module MainMenu
    ''' <summary>The program's frmMain (its default instance).</summary>
    Public Function Main() As frmMain
        ' My.Forms returns the default instance, so every call gives the same frmMain while it is
        ' not disposed.
        Return Global.CashManager.My.MyProject.Forms.frmMain
    End Function

    ''' <summary>On frmMain's transactions tab, clicks a button that opens a dialog, works on the dialog, then closes it; nested gets a dialog opened from it. The user is the administrator, with or without admin rights.</summary>
    Public Sub Open(button As Func(Of Control), work As Action(Of Form), Optional nested As Action(Of Form) = Nothing, Optional admin As Boolean = True)
        ' first is the dialog the work runs on. failure keeps any exception from the work so it
        ' can be thrown after the run.
        Dim first As Form = Nothing, failure As Exception = Nothing
        Ui.OnDialog = Sub(f)
                          ' OnDialog may see the same form more than once. Checking first
                          ' schedules the work only once, and any other form goes to nested.
                          If first Is Nothing AndAlso f.Visible AndAlso Not f.IsDisposed Then
                              first = f
                              ' Later, outside the watcher's tick, so the message boxes the work opens get answered.
                              f.BeginInvoke(Sub()
                                                Try
                                                    work(f)
                                                Catch ex As Exception
                                                    failure = ex
                                                Finally
                                                    ' The dialog is closed whether the work finished or
                                                    ' threw. The exception is kept rather than raised
                                                    ' inside the UI callback.
                                                    f.Close()
                                                End Try
                                            End Sub)
                          ElseIf f IsNot first AndAlso nested IsNot Nothing Then
                              nested(f)
                          End If
                      End Sub
        ' The Finally clears OnDialog so a later test's dialogs are not routed to this work.
        Try
            Ui.Run(Sub()
                       ' The logged-in user stays the administrator. Only the IsAdmin flag
                       ' changes, so admin:=False shows the non-admin view.
                       Ui.LogInAsAdmin().IsAdmin = admin
                       If Not Main().Visible Then Main().Show()
                       ' The transactions tab is opened first, and button() is evaluated only
                       ' afterwards, once frmMain is shown.
                       Main().BTN_TRANSACTION.PerformClick()
                       Click(button())
                   End Sub)
        Finally
            Ui.OnDialog = Nothing
        End Try
        ' The new exception keeps the message, and the original exception with its stack becomes
        ' the inner exception.
        If failure IsNot Nothing Then Throw New Exception(failure.Message, failure)
    End Sub

    ''' <summary>The grid row whose column holds the value.</summary>
    Public Function RowOf(grid As DataGridView, column As String, value As String) As DataGridViewRow
        ' Cell values go through CStr before comparing, so callers can pass numeric codes, which
        ' VB converts to strings. The result is Nothing when no row matches.
        Return grid.Rows.Cast(Of DataGridViewRow)().FirstOrDefault(Function(r) CStr(r.Cells(column).Value) = value)
    End Function

    ''' <summary>Double-clicks a grid row as the user would (the form's own handler).</summary>
    Public Sub DoubleClick(form As Form, grid As DataGridView, row As DataGridViewRow)
        ' This calls the form's own non-public handler by reflection, using column 1 and the row's
        ' index. The form must have a method with exactly this name.
        form.GetType().GetMethod("DataGridResult_CellDoubleClick", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic) _
            .Invoke(form, {grid, New DataGridViewCellEventArgs(1, row.Index)})
    End Sub

    ''' <summary>Clicks a control as the mouse would (image buttons have no PerformClick).</summary>
    Public Sub Click(c As Control)
        ' OnClick is protected on Control. Invoking it raises the control's Click event just as a
        ' mouse click does.
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(c, {EventArgs.Empty})
    End Sub

    ''' <summary>Lets the UI run until the message box with this text has been answered.</summary>
    Public Sub PumpUntilMessage(text As String, Optional seconds As Integer = 60)
        ' The UI is pumped in 100 ms steps until the last message equals the text or the deadline
        ' passes. On timeout it returns without failing.
        Dim stopAt = DateTime.Now.AddSeconds(seconds)
        While Ui.LastMessage() <> text AndAlso DateTime.Now < stopAt
            Ui.Pump(100)
        End While
    End Sub
End Module
