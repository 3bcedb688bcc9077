''' <summary>
''' Tests for the product screens, which open each one from frmProductsMain through
''' Screens.FromProductsMain, fill its controls and raise its clicks and selection events as a user
''' would. Screens.FromProductsMain routes the first dialog opened to the test's work lambda and
''' each later dialog to the nested lambda, closes any dialog left open, and rethrows the first
''' failure. Each test then checks the last message shown through Ui.LastMessage and reads stock
''' back through the view models. Confirmation prompts take their answers from Ui.Answers, so an
''' answer must be queued before the click that asks. Names come from Screens.Unique so that lookups
''' by name find exactly one row, and the xUnit collection keeps these tests from running in
''' parallel with each other.
''' </summary>
<Collection("App")>
Public Class ProductTests

    ''' <summary>
    ''' Saves a product with opening balances in two stores, then checks that the form resets: name
    ''' and barcode empty, active checked and save visible.
    ''' </summary>
    <Fact>
    Public Sub AddsAProductWithOpeningStockPerStoreAndAGeneratedBarcode()
        ' This second store gives the opening-balance grid a row besides the main store, and its
        ' own code is asserted below.
        Dim second = Screens.NewStore()
        ' The newest product deleted: the code the form shows is then not the one the identity gives.
        Call New ProductViewModel().DeleteProduct(Screens.NewProduct(0).PRODUCT_CODE)
        ' The results are captured here and asserted only after the dialog has closed and
        ' FromProductsMain has returned.
        Dim name = Screens.Unique("منتج"), barcode As String = Nothing, listed As Boolean, cleared As Boolean
        Screens.FromProductsMain(Function(m) m.BTN_PRODUCTS,
                                 Sub(f)
                                     Dim p = DirectCast(f, frmProducts)
                                     ' The barcode is read right after it is generated, because
                                     ' saving clears the box; the assertion below expects nine
                                     ' digits.
                                     Screens.Click(p.btn_GenerateUniqueBarcode)
                                     barcode = p.TXT_BARCODE.Text
                                     p.TXT_PRODUCT_NAME.Text = name
                                     p.TXT_BUY_PRICE.Text = "10"
                                     ' Each row holds a store name and a quantity as text; the
                                     ' main store is the one read back under code 1 below.
                                     p.DataGridOpeningBalance.Rows.Add("المخزن الرئيسي", "5")
                                     p.DataGridOpeningBalance.Rows.Add(second.StoreName, "3")
                                     p.BTN_SAVE.PerformClick()
                                     listed = Screens.HasRow(p.DataGridResult, "PRODUCT_NAME", name)
                                     cleared = p.TXT_PRODUCT_NAME.Text = "" AndAlso p.TXT_BARCODE.Text = "" AndAlso p.CHK_IS_ACTIVE.Checked AndAlso p.BTN_SAVE.Visible
                                 End Sub)
        ' After the run, the last message is the one shown by the save.
        Assert.Equal("تمت إضافة المنتج بنجاح.", Ui.LastMessage())
        Assert.True(listed)
        Assert.True(cleared)
        Assert.Matches("^\d{9}$", barcode)
        ' The result is indexed by store code: 5 is expected under the main store (1) and 3 under
        ' the new store.
        Dim stock = New ProductViewModel().GetAvailableStockByStores(Screens.ProductCode(name))
        Assert.Equal(5D, stock(1))
        Assert.Equal(3D, stock(second.StoreCode))
    End Sub

    ''' <summary>
    ''' Three refusals are tested: a duplicate barcode on add, a blank name on add, and a duplicate
    ''' barcode when another product is updated.
    ''' </summary>
    <Fact>
    Public Sub RefusesADuplicateBarcodeAndAProductWithoutAName()
        ' The product named taken supplies a barcode that is already stored, and the product named
        ' other is the one edited into that conflict.
        Dim taken = Screens.NewProduct(0), other = Screens.NewProduct(0), updated As String = Nothing
        Dim messages As New List(Of String)
        Screens.FromProductsMain(Function(m) m.BTN_PRODUCTS,
                                 Sub(f)
                                     Dim p = DirectCast(f, frmProducts)
                                     p.TXT_BARCODE.Text = taken.BARCODE
                                     p.TXT_PRODUCT_NAME.Text = Screens.Unique("منتج")
                                     p.BTN_SAVE.PerformClick()
                                     messages.Add(Ui.LastMessage())
                                     p.TXT_BARCODE.Text = ""
                                     ' The name is a single space, and the expected reply is the
                                     ' name-required error, so a whitespace-only name counts as no
                                     ' name here.
                                     p.TXT_PRODUCT_NAME.Text = " "
                                     p.BTN_SAVE.PerformClick()
                                     messages.Add(Ui.LastMessage())
                                     ' The double-click loads the product named other into the
                                     ' form, so BTN_UPDATE acts on it and not on a new record.
                                     Screens.DoubleClick(p.DataGridResult, "PRODUCT_NAME", other.PRODUCT_NAME)
                                     p.TXT_BARCODE.Text = taken.BARCODE
                                     p.BTN_UPDATE.PerformClick()
                                     updated = Ui.LastMessage()
                                 End Sub)
        ' The array and the list are compared element by element and in order, so both messages
        ' must appear in this sequence.
        Assert.Equal({"الباركود موجود بالفعل، من فضلك أدخل باركود مختلف.", "خطأ أثناء الإضافة: اسم المنتج مطلوب"}, messages)
        Assert.Equal("الباركود موجود بالفعل، من فضلك أدخل باركود مختلف.", updated)
    End Sub

    ''' <summary>
    ''' Renames a product picked from the grid, then deletes it twice: answering No must keep the
    ''' row, and answering Yes must remove it.
    ''' </summary>
    <Fact>
    Public Sub EditsAndDeletesAProductPickedFromTheList()
        Dim product = Screens.NewProduct(0)
        Dim renamed = Screens.Unique("معدل"), afterNo As Boolean, afterYes As Boolean, updated As String = Nothing
        Screens.FromProductsMain(Function(m) m.BTN_PRODUCTS,
                                 Sub(f)
                                     Dim p = DirectCast(f, frmProducts)
                                     Screens.DoubleClick(p.DataGridResult, "PRODUCT_NAME", product.PRODUCT_NAME)
                                     p.TXT_PRODUCT_NAME.Text = renamed
                                     p.BTN_UPDATE.PerformClick()
                                     updated = Ui.LastMessage()
                                     ' The row is found again by its new name, which shows that
                                     ' the update also refreshed the grid.
                                     Screens.DoubleClick(p.DataGridResult, "PRODUCT_NAME", renamed)
                                     ' The answer is queued before the click so that the delete
                                     ' confirmation receives No.
                                     Ui.Answers.Enqueue(DialogResult.No)
                                     Screens.Click(p.BTN_DELETE)
                                     afterNo = Screens.HasRow(p.DataGridResult, "PRODUCT_NAME", renamed)
                                     Ui.Answers.Enqueue(DialogResult.Yes)
                                     Screens.Click(p.BTN_DELETE)
                                     afterYes = Screens.HasRow(p.DataGridResult, "PRODUCT_NAME", renamed)
                                 End Sub)
        Assert.Equal("تم تعديل المنتج بنجاح.", updated)
        ' The delete message is the last one shown in the whole run.
        Assert.Equal("تم حذف المنتج.", Ui.LastMessage())
        Assert.True(afterNo)
        Assert.False(afterYes)
    End Sub

    ''' <summary>
    ''' Opens the product picker from frmProductTransactions and, from the picker, the per-store
    ''' stock dialog; nested receives both of these dialogs.
    ''' </summary>
    <Fact>
    Public Sub PicksAProductByBarcodeAndSeesItsStockPerStore()
        Dim product = Screens.NewProduct(7)
        Dim picked As Object = Nothing, rows As Integer, stores As DataTable = Nothing
        Screens.FromProductsMain(Function(m) m.BTN_PRODUCT_TRANSACTIONS,
                                 Sub(f)
                                     Dim t = DirectCast(f, frmProductTransactions)
                                     Screens.Click(t.BTN_GET_PRODUCT)
                                     picked = t.COMBO_PRODUCT_CODE.SelectedValue
                                 End Sub,
                                 Sub(f)
                                     ' Every dialog after the first comes here, so the form type
                                     ' decides which one it is; the stock dialog only gives up its
                                     ' table.
                                     If TypeOf f Is frmStockPerStore Then
                                         stores = DirectCast(DirectCast(f, frmStockPerStore).DataGridResult.DataSource, DataTable)
                                         Return
                                     End If
                                     Dim g = DirectCast(f, frmGetProduct)
                                     ' Prefixing the barcode with other text must match nothing,
                                     ' so the grid is checked to be empty before the real search.
                                     g.TXT_SEARCH.Text = "لا يوجد " & product.BARCODE
                                     Assert.Equal(0, g.DataGridResult.Rows.Count)
                                     g.TXT_SEARCH.Text = product.BARCODE
                                     rows = g.DataGridResult.Rows.Count
                                     ' The right-click on the first row, which is the only row
                                     ' left, comes before the menu item that opens the per-store
                                     ' stock dialog.
                                     Screens.RightClick(g.DataGridResult, 0)
                                     g.MENU_VIEW_STORE.PerformClick()
                                     ' Double-clicking picks the product; work reads the combo's
                                     ' SelectedValue only after the picker returns.
                                     Screens.DoubleClick(g.DataGridResult, "BARCODE", product.BARCODE)
                                 End Sub)
        Assert.Equal(1, rows)
        Assert.Equal(product.PRODUCT_CODE, CInt(picked))
        Assert.Equal("المخزن الرئيسي", stores.Rows(0)("STORE_NAME"))
        ' The 7 is the opening stock that NewProduct booked in store 1.
        Assert.Equal(7D, CDec(stores.Rows(0)("QUANTITY")))
    End Sub

    <Fact>
    Public Sub QuickAddsAProductWithItsQuantityFromThePicker()
        Dim name = Screens.Unique("سريع"), shown As DataRow = Nothing, nextBarcode As String = Nothing
        Screens.FromProductsMain(Function(m) m.BTN_PRODUCT_TRANSACTIONS,
                                 Sub(f) Screens.Click(DirectCast(f, frmProductTransactions).BTN_GET_PRODUCT),
                                 Sub(f)
                                     Dim g = DirectCast(f, frmGetProduct)
                                     ' The panel is expanded first so that the quick-add fields
                                     ' are in use.
                                     Screens.Click(g.BTN_ExpandCollapse)
                                     ' With auto-generation checked, the box holds a fresh barcode
                                     ' after the add, and that barcode must differ from the one
                                     ' just saved.
                                     g.chk_auto_btn_GenerateUniqueBarcode.Checked = True
                                     g.TXT_PRODUCT_NAME.Text = name
                                     g.TXT_BUY_PRICE.Text = "4"
                                     g.TXT_QUANTITY.Text = "6"
                                     g.BTN_ADD.PerformClick()
                                     ' This success message has no trailing full stop, unlike the
                                     ' one that frmProducts shows.
                                     Assert.Equal("تمت إضافة المنتج بنجاح", Ui.LastMessage())
                                     nextBarcode = g.TXT_BARCODE.Text
                                     g.TXT_SEARCH.Text = name
                                     ' After filtering by the unique name, row 0 is the new
                                     ' product, and its DataBoundItem gives the underlying
                                     ' DataRow.
                                     shown = DirectCast(g.DataGridResult.Rows(0).DataBoundItem, DataRowView).Row
                                 End Sub)
        Assert.Equal(name, shown("PRODUCT_NAME"))
        Assert.Matches("^\d{9}$", CStr(shown("BARCODE")))
        Assert.NotEqual(CStr(shown("BARCODE")), nextBarcode)
        Assert.Equal(6D, CDec(shown("QTY_AVAILABLE")))
        ' 24 is the quantity 6 multiplied by the buy price 4.
        Assert.Equal(24D, CDec(shown("TOTAL_PRICE_BUY")))
    End Sub

    ''' <summary>
    ''' From 10 in store 1, a movement with reason 6 and quantity 2 must leave 8, after a quantity
    ''' of 0 has been refused.
    ''' </summary>
    <Fact>
    Public Sub RecordsAStockMovementWithAReasonAndChecksItsQuantity()
        Dim product = Screens.NewProduct(10)
        Dim label As String = Nothing, refused As String = Nothing
        Screens.FromProductsMain(Function(m) m.BTN_PRODUCT_TRANSACTIONS,
                                 Sub(f)
                                     Dim t = DirectCast(f, frmProductTransactions)
                                     Screens.Choose(t.COMBO_PRODUCT_CODE, product.PRODUCT_CODE)
                                     ' Choose raises SelectionChangeCommitted, after which the
                                     ' label shows the store's balance, "رصيد: 10".
                                     Screens.Choose(t.COMBO_STORE_CODE, 1)
                                     label = t.LAB_STORE_STOCK1.Text
                                     Screens.Choose(t.COMBO_REASON_CODE, 6)
                                     ' A quantity of zero is refused with the message that asks
                                     ' for a value greater than 0.
                                     t.TXT_QUANTITY.Text = "0"
                                     t.BTN_ADD.PerformClick()
                                     refused = Ui.LastMessage()
                                     t.TXT_QUANTITY.Text = "2"
                                     t.TXT_NOTE.Text = "تالف"
                                     t.BTN_ADD.PerformClick()
                                 End Sub)
        Assert.Equal("رصيد: 10", label)
        Assert.Equal("يرجى إدخال كمية صحيحة أكبر من 0", refused)
        ' The product code is passed as a string together with store code 1.
        Assert.Equal(8D, New ProductViewModel().GetStockQuantity(product.PRODUCT_CODE.ToString(), 1))
    End Sub

    ''' <summary>
    ''' Trace from 5 in store 1: a transfer to the same store is refused, 6 is refused with "5.000"
    ''' shown, 3 succeeds and leaves 2, and 1 dozen (12) is refused with "2.000" shown.
    ''' </summary>
    <Fact>
    Public Sub TransfersStockBetweenStoresOnlyWhenTheSourceHoldsEnough()
        Dim product = Screens.NewProduct(5)
        Dim target = Screens.NewStore()
        Dim messages As New List(Of String), dozen = Screens.Unique("دستة")
        ' The unit is inserted directly with a base quantity of 12, and its unique name lets
        ' FindStringExact select it below.
        DatabaseManager.ExecuteNonQuery("INSERT INTO PRODUCT_UNITS (UNIT_NAME, BASE_QUANTITY) VALUES (@n, 12)", DatabaseManager.CreateParam("@n", dozen))
        Screens.FromProductsMain(Function(m) m.BTN_PRODUCT_TRANSACTIONS,
                                 Sub(f)
                                     Dim t = DirectCast(f, frmProductTransactions)
                                     ' The toggle makes the add a transfer from COMBO_STORE_CODE
                                     ' to COMBO_STORE_CODE_TO.
                                     t.ToggleSwitch.Checked = True
                                     Screens.Choose(t.COMBO_PRODUCT_CODE, product.PRODUCT_CODE)
                                     Screens.Choose(t.COMBO_STORE_CODE, 1)
                                     Screens.Choose(t.COMBO_STORE_CODE_TO, 1)
                                     t.TXT_QUANTITY.Text = "3"
                                     t.BTN_ADD.PerformClick()
                                     messages.Add(Ui.LastMessage())
                                     Screens.Choose(t.COMBO_STORE_CODE_TO, target.StoreCode)
                                     t.TXT_QUANTITY.Text = "6"
                                     t.BTN_ADD.PerformClick()
                                     messages.Add(Ui.LastMessage())
                                     t.TXT_QUANTITY.Text = "3"
                                     ' This transfer of 3 succeeds; its message is not collected,
                                     ' so the list keeps only the three refusals.
                                     t.BTN_ADD.PerformClick()
                                     ' One dozen is 12 pieces, more than the 2 left.
                                     Screens.Choose(t.COMBO_PRODUCT_CODE, product.PRODUCT_CODE)
                                     Screens.Choose(t.COMBO_STORE_CODE, 1)
                                     Screens.Choose(t.COMBO_STORE_CODE_TO, target.StoreCode)
                                     t.COMBO_UNIT_CODE.SelectedIndex = t.COMBO_UNIT_CODE.FindStringExact(dozen)
                                     t.TXT_QUANTITY.Text = "1"
                                     t.BTN_ADD.PerformClick()
                                     messages.Add(Ui.LastMessage())
                                 End Sub)
        Assert.Equal("لا يمكن تحويل المنتج إلى نفس المخزن.", messages(0))
        ' The available quantity is shown with three decimals and placed after a line break.
        Assert.Equal($"رصيد المنتج في المخزن غير كافٍ.{vbCrLf}الكمية المتاحة: 5.000", messages(1))
        Assert.Equal($"رصيد المنتج في المخزن غير كافٍ.{vbCrLf}الكمية المتاحة: 2.000", messages(2))
        Dim stock = New ProductViewModel().GetAvailableStockByStores(product.PRODUCT_CODE)
        Assert.Equal(2D, stock(1))
        Assert.Equal(3D, stock(target.StoreCode))
    End Sub

    ''' <summary>
    ''' The product's only movement is its opening stock of 4: editing it to 9 must give a total of
    ''' 9, and deleting it must give 0.
    ''' </summary>
    <Fact>
    Public Sub EditsAndDeletesAStockMovement()
        Dim product = Screens.NewProduct(4)
        Dim afterEdit As Decimal, afterDelete As Decimal
        Screens.FromProductsMain(Function(m) m.BTN_PRODUCT_TRANSACTIONS,
                                 Sub(f)
                                     Dim t = DirectCast(f, frmProductTransactions)
                                     Screens.DoubleClick(t.DataGridResult, "PRODUCT_NAME", product.PRODUCT_NAME)
                                     t.TXT_QUANTITY.Text = "9"
                                     t.BTN_UPDATE.PerformClick()
                                     ' The total is read while the dialog is still open, between
                                     ' the update and the delete.
                                     afterEdit = New ProductViewModel().GetTotalStockByProductCode(product.PRODUCT_CODE)
                                     Screens.DoubleClick(t.DataGridResult, "PRODUCT_NAME", product.PRODUCT_NAME)
                                     Ui.Answers.Enqueue(DialogResult.Yes)
                                     Screens.Click(t.BTN_DELETE)
                                     afterDelete = New ProductViewModel().GetTotalStockByProductCode(product.PRODUCT_CODE)
                                 End Sub)
        Assert.Equal(9D, afterEdit)
        Assert.Equal(0D, afterDelete)
    End Sub

    ''' <summary>
    ''' Runs the same add, edit and delete steps on each of the six lookup lists; seen collects one
    ''' message per press, in order.
    ''' </summary>
    <Fact>
    Public Sub TheSixProductListsAddEditAndDeleteButKeepTheirMainRow()
        Dim buttons As New List(Of Func(Of frmProductsMain, Control)) From {
            Function(m) m.BTN_CATEGORY, Function(m) m.BTN_BRAND, Function(m) m.BTN_COLOR,
            Function(m) m.BTN_SIZE, Function(m) m.BTN_COUNTRY, Function(m) m.BTN_MATERIAL}
        For Each button In buttons
            Dim name = Screens.Unique("بند"), seen As New List(Of String), gone As Boolean, kept As Boolean
            Screens.FromProductsMain(button,
                                     Sub(f)
                                         ' The box name comes from the form name without its first
                                         ' three characters, upper-cased: a form named "frmColor"
                                         ' gives "TXT_COLOR_NAME". Single throws unless exactly
                                         ' one control matches.
                                         Dim box = f.Controls.Find("TXT_" & f.Name.Substring(3).ToUpper() & "_NAME", True).Single()
                                         Dim grid = DirectCast(f.Controls.Find("DataGridResult", True).Single(), DataGridView)
                                         ' Each press clicks the named button and records the
                                         ' message it caused, so seen(i) is the reply to the i-th
                                         ' press.
                                         Dim press = Sub(n As String)
                                                         Screens.Click(f.Controls.Find(n, True).Single())
                                                         seen.Add(Ui.LastMessage())
                                                     End Sub
                                         ' The first add runs with the box still empty, and the
                                         ' reply must start with the request to enter a name.
                                         press("BTN_ADD")
                                         box.Text = name
                                         press("BTN_ADD")
                                         ' Passing Nothing as the column matches the text in any
                                         ' column.
                                         Screens.DoubleClick(grid, Nothing, name)
                                         box.Text = name & "2"
                                         press("BTN_UPDATE")
                                         Screens.DoubleClick(grid, Nothing, name & "2")
                                         Ui.Answers.Enqueue(DialogResult.Yes)
                                         press("BTN_DELETE")
                                         gone = Not Screens.HasRow(grid, Nothing, name & "2")
                                         ' The row shown as "رئيسي" is the main row, and both its
                                         ' update and its delete must be refused with messages
                                         ' ending in "(كود 0).".
                                         Screens.DoubleClick(grid, Nothing, "رئيسي")
                                         press("BTN_UPDATE")
                                         ' Yes is queued so that the delete is refused by the rule
                                         ' on the main row, not because the prompt was declined.
                                         Ui.Answers.Enqueue(DialogResult.Yes)
                                         press("BTN_DELETE")
                                         kept = Screens.HasRow(grid, Nothing, "رئيسي")
                                     End Sub)
            Assert.True(seen(0).StartsWith("يرجى إدخال اسم"), seen(0))
            Assert.True(seen(1).StartsWith("تمت إضافة"), seen(1))
            Assert.True(seen(2).StartsWith("تم تعديل"), seen(2))
            Assert.True(seen(3).StartsWith("تم حذف"), seen(3))
            Assert.True(seen(4).StartsWith("لا يمكن تعديل") AndAlso seen(4).EndsWith("(كود 0)."), seen(4))
            Assert.True(seen(5).StartsWith("لا يمكن حذف") AndAlso seen(5).EndsWith("(كود 0)."), seen(5))
            Assert.True(gone)
            Assert.True(kept)
        Next
    End Sub

End Class

''' <summary>Opens the product screens as a user would and gives back what the tests need.</summary>
Friend Module Screens
    ''' <summary>
    ''' The default instance of frmProductsMain from My.Forms is the same instance on each call
    ''' until it is disposed, so the tests share it.
    ''' </summary>
    Private ReadOnly Property Main As frmProductsMain
        Get
            Return Global.CashManager.My.MyProject.Forms.frmProductsMain
        End Get
    End Property

    ''' <summary>
    ''' Clicks a frmProductsMain button that opens a dialog and runs work on that dialog; nested runs
    ''' on each dialog opened from it. Each dialog left open afterwards is closed.
    ''' </summary>
    Public Sub FromProductsMain(button As Func(Of frmProductsMain, Control), work As Action(Of Form), Optional nested As Action(Of Form) = Nothing)
        ' failure keeps the first exception thrown by a lambda, and handled makes sure each form
        ' is processed only once even if OnDialog reports it again.
        Dim failure As Exception = Nothing, handled As New HashSet(Of Form)
        Ui.OnDialog = Sub(f)
                          If Not handled.Add(f) Then Return
                          ' The first form seen gets work and every later form gets nested, which
                          ' may be Nothing.
                          Dim act = If(handled.Count = 1, work, nested)
                          ' Run outside the timer tick, so the message boxes it shows get answered.
                          f.BeginInvoke(Sub()
                                            Try
                                                If act IsNot Nothing Then act(f)
                                            Catch ex As Exception
                                                ' Only the first failure is kept, and later ones are
                                                ' dropped.
                                                failure = If(failure, ex)
                                            Finally
                                                ' Closing the dialog returns control to the code
                                                ' that opened it, so the click that showed it can
                                                ' finish.
                                                If Not f.IsDisposed AndAlso f.Visible Then f.Close()
                                            End Try
                                        End Sub)
                      End Sub
        Try
            ' The steps run in order: log in as admin, show the main form if needed, then click
            ' the chosen button.
            Ui.Run(Sub()
                       Ui.LogInAsAdmin()
                       If Not Main.Visible Then Main.Show()
                       Click(button(Main))
                   End Sub)
        Finally
            ' The hook is cleared even on failure, so dialogs in later tests are not routed to
            ' this handler.
            Ui.OnDialog = Nothing
        End Try
        ' The new exception is thrown on the test's own thread and carries the original as its
        ' inner exception.
        If failure IsNot Nothing Then Throw New Exception(failure.Message, failure)
    End Sub

    ''' <summary>Clicks a control as the mouse would (the Bunifu buttons are plain controls).</summary>
    Public Sub Click(c As Control)
        ' Controls that implement IButtonControl are clicked directly; any other control gets its
        ' protected OnClick through reflection.
        If TypeOf c Is IButtonControl Then
            DirectCast(c, IButtonControl).PerformClick()
        Else
            Raise(c, GetType(Control), "OnClick", EventArgs.Empty)
        End If
    End Sub

    ''' <summary>Double-clicks the first row where the column (any column when Nothing) shows the text.</summary>
    Public Sub DoubleClick(grid As DataGridView, column As String, text As String)
        Dim row = FindRow(grid, column, text)
        Assert.NotNull(row)
        ' The event is raised for column 0 of the first matching row, and the Assert above fails
        ' when no row matches.
        Raise(grid, GetType(DataGridView), "OnCellDoubleClick", New DataGridViewCellEventArgs(0, row.Index))
    End Sub

    Public Sub RightClick(grid As DataGridView, rowIndex As Integer)
        ' A single right-button click at point (1,1) in column 0 of the given row.
        Raise(grid, GetType(DataGridView), "OnCellMouseClick",
              New DataGridViewCellMouseEventArgs(0, rowIndex, 1, 1, New MouseEventArgs(MouseButtons.Right, 1, 1, 1, 0)))
    End Sub

    ''' <summary>Chooses a list entry by its code as the user would, so SelectionChangeCommitted follows.</summary>
    Public Sub Choose(combo As ComboBox, value As Object)
        ' Setting SelectedValue from code does not raise SelectionChangeCommitted in WinForms, so
        ' the next line raises it explicitly.
        combo.SelectedValue = value
        Raise(combo, GetType(ComboBox), "OnSelectionChangeCommitted", EventArgs.Empty)
    End Sub

    Private Sub Raise(target As Control, declaring As Type, method As String, args As EventArgs)
        ' Calls the named non-public instance method on the target with the given args; a name
        ' that does not resolve throws here.
        declaring.GetMethod(method, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(target, {args})
    End Sub

    Public Function HasRow(grid As DataGridView, column As String, text As String) As Boolean
        Return FindRow(grid, column, text) IsNot Nothing
    End Function

    Private Function FindRow(grid As DataGridView, column As String, text As String) As DataGridViewRow
        ' Returns the first row with a cell whose text equals the given text, limited to the named
        ' column unless column is Nothing; Convert.ToString turns Nothing and DBNull into "".
        Return grid.Rows.Cast(Of DataGridViewRow).FirstOrDefault(
            Function(r) r.Cells.Cast(Of DataGridViewCell).Any(Function(c) (column Is Nothing OrElse c.OwningColumn.Name = column) AndAlso Convert.ToString(c.Value) = text))
    End Function

    Public Function Unique(prefix As String) As String
        ' The result is the prefix, a space, and the first eight hex digits of a new GUID.
        Return prefix & " " & Guid.NewGuid().ToString("N").Substring(0, 8)
    End Function

    Public Function NewStore() As StoreModel
        Dim vm As New StoreViewModel()
        vm.LoadStores()
        Dim store As New StoreModel With {.StoreName = Unique("مخزن")}
        ' The test fails at once if the store cannot be added; callers later read StoreCode from
        ' the returned model.
        Assert.True(vm.AddNewStore(store).IsSuccess)
        Return store
    End Function

    ''' <summary>A product in the main store with its opening stock, through the program's view models.</summary>
    Public Function NewProduct(openingStock As Decimal) As ProductModel
        Dim vm As New ProductViewModel()
        ' The product is placed in unit 1 and store 1, with a barcode taken from the view model's
        ' own generator.
        Dim p As New ProductModel With {.PRODUCT_NAME = Unique("صنف"), .BARCODE = vm.GenerateUniqueBarcode(), .UNIT_CODE = 1, .STORE_CODE = 1,
                                        .BUY_PRICE = 2, .RETAIL_PRICE = 3, .MIN_QTY = 1, .MAX_QTY = 100, .YEAR = Date.Now.Year, .IS_ACTIVE = True, .MODEL = "", .DESCRIPTION = ""}
        vm.AddNewProduct(p)
        ' The code is read back by the product's unique name after the product has been added.
        p.PRODUCT_CODE = ProductCode(p.PRODUCT_NAME)
        If openingStock > 0 Then
            ' Reason 1 with a base quantity of 1 books the opening stock in store 1; with zero
            ' opening stock, no movement is recorded at all.
            Call New ProductTransactionViewModel().AddTransaction(New ProductTransactionModel With {
                .PRODUCT_CODE = p.PRODUCT_CODE, .REASON_CODE = 1, .UNIT_CODE = 1, .STORE_CODE = 1, .BASE_QUANTITY = 1,
                .QUANTITY = openingStock, .CREATED_AT = Date.Now, .NOTES = ""})
        End If
        Return p
    End Function

    Public Function ProductCode(name As String) As Integer
        ' Single throws when the name matches no rows or several rows, which is why every test
        ' name goes through Unique.
        Return New ProductViewModel().LoadAllProducts().AsEnumerable().
            Where(Function(r) CStr(r("PRODUCT_NAME")) = name).Select(Function(r) CInt(r("PRODUCT_CODE"))).Single()
    End Function
End Module
