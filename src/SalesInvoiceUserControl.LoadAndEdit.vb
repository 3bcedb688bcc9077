' Runs a sales-invoice screen. It loads a saved invoice's header and detail rows into form
' controls and a grid, pages between invoices, adds products by barcode or name, and keeps each
' grid row's quantity within the stock still free. LoadInvoice is the one path that fills the
' form. TryLoadInvoiceById, the next and previous buttons, the search box and the Ctrl+arrow keys
' all reach it after checking that the invoice exists. Grid edits go through a stock check, then
' UpdatePriceAndTotal and RecalculateTotals, while choosing a customer refreshes the balance
' display and, for external customers, locks payment to the first payment type and a cash account.
' Shared fields such as currentInvoiceId, selectedRow and the loading flags carry state between
' these handlers.
Partial Public Class SalesInvoiceUserControl
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Reads the header before resetting the form, then either fills the form from the header and
    ''' its detail rows or, when no header exists, only prepares an empty form for the next free id.
    ''' isUpdated is passed unchanged to AddProductRow for every detail line.
    ''' </summary>
    Private Sub LoadInvoice(invoiceId As Integer, Optional isUpdated As Boolean = False)
        Dim header As ProductInvoiceModel = viewModel.LoadInvoiceHeader(invoiceId)

        ResetForm(False)

        ' Fetched again on every load, so the new-invoice check below compares against the current
        ' next id.
        nextAvailableInvoiceId = viewModel.GetNextInvoiceId()

        If header Is Nothing Then
            ' لو الفاتورة مش موجودة => غالبًا دي فاتورة جديدة
            If invoiceId = nextAvailableInvoiceId Then
                TXT_INVOICE_ID.Text = invoiceId.ToString()
                currentInvoiceId = invoiceId
            End If
            Return
        End If

        FillInvoiceHeader(header)
        SetSaleTypeSelection(header.SALE_TYPE_CODE.Value)
        Dim dt As DataTable = viewModel.LoadInvoiceDetails(invoiceId)
        ' Each stored detail row is added again with its saved quantity, and Val turns a
        ' non-numeric cell into 0.
        For Each row As DataRow In dt.Rows
            AddProductRow(row, Val(row("QUANTITY")), isUpdated)
        Next
        ' Set only after the rows are in the grid. GetEffectiveAvailableQty relies on it to add
        ' back this invoice's own saved quantities.
        currentInvoiceId = invoiceId
        RecalculateTotals()
    End Sub

    Private Sub FillInvoiceHeader(header As ProductInvoiceModel)
        TXT_SEARCH_INVOICE_ID.Text = header.INVOICE_ID.ToString()
        TXT_INVOICE_ID.Text = header.INVOICE_ID.ToString()
        DATE_CREATED_AT.Value = header.CREATED_AT
        COMBO_CUSTOMER_CODE.SelectedValue = header.PARTY_CODE
        COMBO_PAYMENT_TYPE_CODE.SelectedValue = header.PAYMENT_TYPE_CODE
        COMBO_ACCOUNT.SelectedValue = header.ACCOUNT_CODE
        TXT_NOTES.Text = header.NOTES
        TXT_TOTAL_BEFORE_DISCOUNT.Text = header.TOTAL_AMOUNT.ToString("F2")
        TXT_DISCOUNT_AMOUNT.Text = header.DISCOUNT_AMOUNT.ToString("F2")
        ' The percentage is derived from the stored amounts. For example, a total of 200 and a
        ' discount of 15 give 7.50. A total of zero or less shows 0.00, which avoids dividing by
        ' zero.
        TXT_DISCOUNT_PERCENTAGE.Text = If(header.TOTAL_AMOUNT > 0,
                                                (header.DISCOUNT_AMOUNT / header.TOTAL_AMOUNT * 100), 0).ToString("F2")
        TXT_PAID_AMOUNT.Text = header.PAID_AMOUNT

    End Sub
    Private Sub BTN_NEXT_Click(sender As Object, e As EventArgs) Handles BTN_NEXT.Click
        ' The search box, not currentInvoiceId, gives the current position. Empty or non-numeric
        ' text becomes 0, so the id after 0 is requested.
        Dim maybeNext As Integer? = viewModel.GetNextInvoiceIdAfter(CInt(Val(TXT_SEARCH_INVOICE_ID.Text)))
        ' When no id comes back, nothing is loaded and the form stays as it is.
        If maybeNext.HasValue Then
            TryLoadInvoiceById(maybeNext.Value)
        End If
    End Sub
    Private Sub BTN_PREV_Click(sender As Object, e As EventArgs) Handles BTN_PREV.Click
        Dim maybePrev As Integer? = viewModel.GetPreviousInvoiceIdBefore(CInt(Val(TXT_SEARCH_INVOICE_ID.Text)))
        If maybePrev.HasValue Then
            TryLoadInvoiceById(maybePrev.Value)
        End If
    End Sub
    Private Sub TXT_SEARCH_INVOICE_ID_KeyDown(sender As Object, e As KeyEventArgs) Handles TXT_SEARCH_INVOICE_ID.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Val returns a Double that is narrowed to Integer on assignment. Text with no leading
            ' digits gives 0, which TryLoadInvoiceById ignores.
            Dim invoiceId As Integer = Val(TXT_SEARCH_INVOICE_ID.Text)
            TryLoadInvoiceById(invoiceId)
        End If
    End Sub

    Private Sub TXT_SEARCH_BARCODE_KeyDown(sender As Object, e As KeyEventArgs) Handles TXT_SEARCH_BARCODE.KeyDown
        If e.KeyCode = Keys.Enter AndAlso Not String.IsNullOrWhiteSpace(TXT_SEARCH_BARCODE.Text) Then
            ' The barcode box passes True and the name box passes False to the same search
            ' routine. Each box is cleared after every attempt so the next entry starts empty.
            AddProductBySearch(TXT_SEARCH_BARCODE.Text, True)
            TXT_SEARCH_BARCODE.Clear()
        End If
    End Sub

    Private Sub TXT_SEARCH_NAME_KeyDown(sender As Object, e As KeyEventArgs) Handles TXT_SEARCH_NAME.KeyDown
        If e.KeyCode = Keys.Enter AndAlso Not String.IsNullOrWhiteSpace(TXT_SEARCH_NAME.Text) Then
            AddProductBySearch(TXT_SEARCH_NAME.Text, False)
            TXT_SEARCH_NAME.Clear()
        End If
    End Sub
    Private Sub TXT_SEARCH_NAME_TextChanged(sender As Object, e As EventArgs) Handles TXT_SEARCH_NAME.TextChanged
        ' Fewer than three characters keeps the previous suggestion list instead of querying on
        ' every short keystroke.
        If TXT_SEARCH_NAME.Text.Length < 3 Then
            Return
        End If

        ' The shared suggestions collection is emptied first so names from the previous query do
        ' not mix in.
        suggestions.Clear()

        Dim resultsTable As DataTable = productViewModel.SearchProductsLikeName(TXT_SEARCH_NAME.Text)

        For Each row As DataRow In resultsTable.Rows
            Dim productName As String = row("PRODUCT_NAME").ToString()
            suggestions.Add(productName)
        Next

        ' The same collection is assigned each time, and the source and mode are set so the box
        ' drops down the matching names.
        TXT_SEARCH_NAME.AutoCompleteCustomSource = suggestions
        TXT_SEARCH_NAME.AutoCompleteSource = AutoCompleteSource.CustomSource
        TXT_SEARCH_NAME.AutoCompleteMode = AutoCompleteMode.Suggest
    End Sub
    Public Sub TryLoadInvoiceById(id As Integer)
        ' Zero and negative ids are ignored, including the 0 that unparsable text produces.
        If id <= 0 Then
            Return
        End If
        ' The grid is configured before LoadInvoice can add any row to it.
        EnsureGridIsConfigured()
        Dim header As ProductInvoiceModel = viewModel.LoadInvoiceHeader(id)
        ' Unlike LoadInvoice, a missing invoice here changes nothing on screen, because the
        ' existence check comes before the reset.
        If header Is Nothing Then
            Return
        End If

        ' Loads with isUpdated True, whereas a direct LoadInvoice call defaults to False.
        LoadInvoice(id, True)
    End Sub

    Private Sub BTN_NEW_INVOICE_Click(sender As Object, e As EventArgs) Handles BTN_NEW_INVOICE.Click
        ResetForm(True)
    End Sub
    ''' <summary>
    ''' Maps wholesale to 2, retail to 1, and 3 when neither is checked. SetSaleTypeSelection maps
    ''' back the other way and sends any code other than 1 or 2 to RADIO_ALT.
    ''' </summary>
    Private Function GetSelectedSaleType() As Integer
        If RADIO_WHOLESALE.Checked Then Return 2
        If RADIO_RETAIL.Checked Then Return 1
        Return 3
    End Function
    Private Sub SetSaleTypeSelection(saleType As Integer)
        Select Case saleType
            Case 2
                RADIO_WHOLESALE.Checked = True
            Case 1
                RADIO_RETAIL.Checked = True
            Case Else
                RADIO_ALT.Checked = True
        End Select
    End Sub
    Private Sub DataGridResult_CellValueChanged(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridResult.CellValueChanged
        ' Cell writes made while isLoadingRows is set skip the stock check and the totals.
        If isLoadingRows Then Return
        If e.RowIndex >= 0 AndAlso Not DataGridResult.Rows(e.RowIndex).IsNewRow Then
            Dim row As DataGridViewRow = DataGridResult.Rows(e.RowIndex)

            Try
                Dim requestedQty As Double = Val(row.Cells("QUANTITY").Value)
                Dim unitPrice As Double = Val(row.Cells("UNIT_PRICE").Value)
                Dim discountPercent As Double = Val(row.Cells("DISCOUNT").Value)
                Dim unitName As String = row.Cells("UNIT_NAME").Value.ToString()
                Dim storeName As String = row.Cells("STORE_NAME").Value.ToString()
                Dim productCode As Double = Val(row.Cells("PRODUCT_CODE").Value)
                Dim productName As String = row.Cells("PRODUCT_NAME").Value.ToString()

                ' The row's unit converts to base units through this factor, and every stock
                ' comparison is made in base units.
                Dim baseQty As Decimal = GetBaseQuantity(unitName)
                Dim storeCode As Integer = GetStoreCode(storeName)

                Dim effectiveAvailable As Decimal = GetEffectiveAvailableQty(productCode, storeCode, e.RowIndex)
                Dim requestedInBase As Double = requestedQty * baseQty

                ' For example, with 25 base units available and a unit of 12, asking for 3 units
                ' needs 36, which is more than 25, so the quantity is cut to Floor(25 / 12) = 2
                ' units.
                If requestedInBase > effectiveAvailable Then
                    Dim maxUnitsPossible As Decimal = Math.Floor(effectiveAvailable / baseQty)
                    MessageHelper.ShowWarning(
                        $"الكمية المطلوبة ({requestedInBase}) أكبر من المتوفرة ({FormatNumberSmart(effectiveAvailable)}) " &
                        $"بعد احتساب باقي الصفوف للمنتج {productName}." & vbCrLf &
                        $"سيتم استخدام الكمية القصوى الممكنة ({FormatNumberSmart(maxUnitsPossible)}).",
                        "كمية غير كافية")
                    ' Writing the cell raises CellValueChanged again. The reduced quantity, 2 × 12
                    ' = 24, then fits and passes the check.
                    row.Cells("QUANTITY").Value = maxUnitsPossible
                    requestedQty = maxUnitsPossible
                End If

                ' Totals are refreshed after every accepted edit, whether or not the quantity was
                ' capped.
                UpdatePriceAndTotal(row, requestedQty, unitPrice, discountPercent, baseQty)
                RecalculateTotals()

            Catch ex As Exception
                ' Any exception while reading or converting the cells is shown as an error, and
                ' the totals are not recalculated.
                MessageHelper.ShowError("خطأ: " & ex.Message, "خطأ")
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Returns the product's stock in this store, plus this saved invoice's own quantity added
    ''' back, minus the base units in every other grid row for the same product and store. For
    ''' example, a stock of 10 plus 6 on the invoice, minus another row with 2 units of 4, gives 16
    ''' − 8 = 8.
    ''' </summary>
    Private Function GetEffectiveAvailableQty(productCode As Integer, storeCode As Integer, currentRowIndex As Integer) As Decimal
        Dim stockQty As Decimal = productViewModel.GetStockQuantity(productCode, storeCode)
        Dim invoiceQty As Decimal = 0
        ' A new invoice, with an id of 0 or less, has no saved quantity to add back.
        If currentInvoiceId > 0 Then
            invoiceQty = productViewModel.GetInvoiceQuantityOfProduct(currentInvoiceId, productCode, storeCode)
        End If
        Dim stockPlusInvoice As Decimal = stockQty + invoiceQty
        Dim alreadyUsedInOtherRows As Decimal = 0
        For Each r As DataGridViewRow In DataGridResult.Rows
            ' The row being edited is left out, and so is the blank new-entry row.
            If r.Index <> currentRowIndex AndAlso Not r.IsNewRow Then
                If Val(r.Cells("PRODUCT_CODE").Value) = productCode AndAlso
                   GetStoreCode(r.Cells("STORE_NAME").Value.ToString()) = storeCode Then

                    Dim rowUnitName As String = r.Cells("UNIT_NAME").Value.ToString()
                    Dim baseQty As Decimal = GetBaseQuantity(rowUnitName)
                    alreadyUsedInOtherRows += Val(r.Cells("QUANTITY").Value) * baseQty
                End If
            End If
        Next
        Return stockPlusInvoice - alreadyUsedInOtherRows
    End Function


    ''' <summary>
    ''' The discount is a percentage of the unit price, and the total is multiplied by both qty and
    ''' baseQty. For example, a price of 10 with 5% off and 3 units of 12 gives a final price of
    ''' 9.50 and a total of 9.50 × 3 × 12 = 342.
    ''' </summary>
    Private Sub UpdatePriceAndTotal(row As DataGridViewRow, qty As Decimal, unitPrice As Decimal, discountPercent As Decimal, baseQty As Decimal)
        Dim discountAmountPerUnit As Decimal = (discountPercent / 100) * unitPrice
        Dim finalUnitPrice As Decimal = unitPrice - discountAmountPerUnit
        Dim total As Decimal = finalUnitPrice * qty * baseQty

        row.Cells("FINAL_UNIT_PRICE").Value = finalUnitPrice
        row.Cells("TOTAL").Value = total
    End Sub

    Private Sub DataGridResult_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridResult.CellContentClick
        ' Only clicks in a data row's DELETE column go on; header clicks (row −1) and clicks in
        ' other columns return here.
        If Not e.RowIndex >= 0 OrElse DataGridResult.Columns(e.ColumnIndex).Name <> "DELETE" Then
            Return
        End If

        Dim row As DataGridViewRow = DataGridResult.Rows(e.RowIndex)
        ' With ?. an empty cell leaves productName as Nothing, and the prompt then shows only the
        ' question.
        Dim productName As String = row.Cells("PRODUCT_NAME").Value?.ToString()
        Dim message As String = $"هل أنت متأكد من حذف الصنف التالي؟{vbCrLf}{productName}"

        Dim confirm = MessageBox.Show(message, "تأكيد الحذف", MessageBoxButtons.YesNo, MessageBoxIcon.Warning)
        If confirm = DialogResult.Yes Then
            DataGridResult.Rows.RemoveAt(e.RowIndex)
            ' Totals are recalculated only when a row was actually removed.
            RecalculateTotals()
        End If
    End Sub

    Private Sub DataGridResult_CellMouseClick(sender As Object, e As DataGridViewCellMouseEventArgs) Handles DataGridResult.CellMouseClick
        ' A right-click stores the clicked row in selectedRow, which MENU_VIEW_HISTORY_PRICE_Click
        ' reads later. Clicks on headers keep the previous selection.
        If e.Button = MouseButtons.Right Then
            Dim rowIndex As Integer = e.RowIndex
            Dim colIndex As Integer = e.ColumnIndex

            ' لو الضغط كان على خلية صحيحة
            If rowIndex >= 0 AndAlso colIndex >= 0 Then
                ' تحديد الصف الحالي
                selectedRow = DataGridResult.Rows(rowIndex)

                ' اختياري: إلغاء التحديد للجميع ثم اختيار هذا الصف فقط
                DataGridResult.ClearSelection()
                DataGridResult.Rows(rowIndex).Selected = True

            End If
        End If
    End Sub
    ''' <summary>
    ''' Needs both a stored row with a product code and a chosen customer, then opens a modal
    ''' price-history window for that pair.
    ''' </summary>
    Private Sub MENU_VIEW_HISTORY_PRICE_Click(sender As Object, e As EventArgs) Handles MENU_VIEW_HISTORY_PRICE.Click
        Try
            ' تأكد أن صف تم تحديده
            If selectedRow Is Nothing OrElse selectedRow.Cells("PRODUCT_CODE").Value Is Nothing Then
                MessageBox.Show("برجاء تحديد منتج من الجدول أولًا.", "تنبيه", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Return
            End If

            ' تأكد من اختيار العميل
            If COMBO_CUSTOMER_CODE.SelectedIndex = -1 OrElse COMBO_CUSTOMER_CODE.SelectedValue Is Nothing Then
                MessageBox.Show("برجاء اختيار العميل أولًا.", "تنبيه", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Return
            End If


            ' استخرج الكود
            Dim productCode As Integer = Convert.ToInt32(selectedRow.Cells("PRODUCT_CODE").Value)
            Dim customerCode As Integer = Convert.ToInt32(COMBO_CUSTOMER_CODE.SelectedValue)

            ' افتح الفورم الجديد
            Using historyForm As New frmPreviousPrices()
                ' The data is loaded before ShowDialog so the window opens already filled, and
                ' Using disposes it after it closes.
                historyForm.LoadData(productCode, customerCode)
                historyForm.ShowDialog()
            End Using

        Catch ex As Exception
            MessageBox.Show("حدث خطأ أثناء عرض سجل الأسعار: " & ex.Message, "خطأ", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Private Sub BTN_GET_PRODUCT_Click(sender As Object, e As EventArgs) Handles BTN_GET_PRODUCT.Click
        OpenProductScreen()
    End Sub
    Private Sub OpenProductScreen()
        ' Assigned before ShowDialog, which blocks until the product dialog closes.
        TEMP_GET_PRODUCT = 2
        frmGetProduct.ShowDialog()
    End Sub
    Private Sub COMBO_PAYMENT_TYPE_CODE_SelectedIndexChanged(sender As Object, e As EventArgs) Handles COMBO_PAYMENT_TYPE_CODE.SelectedIndexChanged
        Try
            ' The first payment type makes the paid amount read-only, and any other index lets the
            ' user edit it.
            If COMBO_PAYMENT_TYPE_CODE.SelectedIndex = 0 Then
                TXT_PAID_AMOUNT.ReadOnly = True
            Else
                TXT_PAID_AMOUNT.ReadOnly = False
            End If

            Dim paymentTypeCode As Integer = Convert.ToInt32(COMBO_PAYMENT_TYPE_CODE.SelectedValue)
            ' Code 3 is compared by SelectedValue rather than by index, and it shows the
            ' installment panel.
            Dim isInstallment As Boolean = (paymentTypeCode = 3)

            PANAL_INSTALLMENT.Visible = isInstallment
            RecalculateTotals()
        Catch ex As Exception
        End Try

    End Sub

    Private Sub COMBO_CUSTOMER_CODE_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles COMBO_CUSTOMER_CODE.SelectionChangeCommitted
        RefreshCustomerBalance()
    End Sub
    Private Sub RefreshCustomerBalance()
        ' Both SelectionChangeCommitted and SelectedValueChanged call this, and the flag stops
        ' nested refreshes. The Finally clears it on every exit, so an error skips no later refresh.
        If isCustomerBalanceLoading Then Return

        isCustomerBalanceLoading = True
        Try

            ' With no customer selected, the balance shows 0 and the payment combo is unlocked.
            If COMBO_CUSTOMER_CODE.SelectedIndex = -1 OrElse COMBO_CUSTOMER_CODE.SelectedValue Is Nothing Then
                SetBalanceDisplay(0)
                ApplyCustomerPaymentLock(False)
                isCustomerBalanceLoading = False
                Return
            End If

            ' IS_EXTERNAL is read from the bound row. If the item is not a DataRowView, the
            ' customer is treated as internal.
            Dim selectedRowView As DataRowView = TryCast(COMBO_CUSTOMER_CODE.SelectedItem, DataRowView)
            Dim isExternal As Boolean = False

            If selectedRowView IsNot Nothing Then
                ' افترض أن عمود IS_EXTERNAL له نوع بيانات Boolean أو يمكن تحويله
                isExternal = Convert.ToBoolean(selectedRowView("IS_EXTERNAL"))
            End If

            ' ✅ تحقق مما إذا كان العملاء خارجي
            If isExternal Then
                ' External customers show a zero balance, and no balance lookup is made for them.
                SetBalanceDisplay(0)
            Else
                ' ✅ جلب الرصيد إذا كان العميل داخلي
                Dim customerCode As Integer = Convert.ToInt32(COMBO_CUSTOMER_CODE.SelectedValue)
                Dim dataBalance As Decimal = customerTransactionViewModel.GetCustomerBalance(customerCode)
                SetBalanceDisplay(dataBalance)
            End If
            ' The lock follows the external flag, so switching to an internal customer enables the
            ' payment type combo again.
            ApplyCustomerPaymentLock(isExternal)
        Finally
            isCustomerBalanceLoading = False
        End Try
    End Sub

    Private Sub SetBalanceDisplay(balance As Decimal)
        TXT_CUSTOMER_BALANCE.Text = FormatNumberSmart(balance)

        ' The sign chooses the colour and the label: positive shows green with the له label,
        ' negative shows coral with the عليه label, and zero stays white.
        Select Case balance
            Case Is > 0
                TXT_CUSTOMER_BALANCE.FillColor = Color.PaleGreen
                LAB_BALANCE.Text = "الرصيد ( له )"
            Case Is < 0
                TXT_CUSTOMER_BALANCE.FillColor = Color.LightCoral
                LAB_BALANCE.Text = "الرصيد ( عليه )"
            Case Else
                TXT_CUSTOMER_BALANCE.FillColor = Color.White
                LAB_BALANCE.Text = "الرصيد"
        End Select
    End Sub

    ''' <summary>
    ''' This event also fires on changes made in code, such as FillInvoiceHeader setting the
    ''' customer, so loading an invoice refreshes the balance too.
    ''' </summary>
    Private Sub COMBO_CUSTOMER_CODE_SelectedValueChanged(sender As Object, e As EventArgs) Handles COMBO_CUSTOMER_CODE.SelectedValueChanged
        RefreshCustomerBalance()
    End Sub

    ''' <summary>
    ''' For external customers, it selects the first account row flagged IS_CASH_ACCOUNT, forces the
    ''' first payment type and disables the combo. Setting SelectedIndex to 0 raises
    ''' SelectedIndexChanged, which makes the paid amount read-only. Unlocking only enables the
    ''' combo again and leaves the current selections as they are.
    ''' </summary>
    Private Sub ApplyCustomerPaymentLock(isLocked As Boolean)
        If isLocked Then
            ' تحديد الحساب الافتراضي (النقدي)
            Dim table As DataTable = TryCast(COMBO_ACCOUNT.DataSource, DataTable)
            If table IsNot Nothing Then
                Dim cashAccount = table.AsEnumerable().
                FirstOrDefault(Function(r) Convert.ToBoolean(r("IS_CASH_ACCOUNT")))
                If cashAccount IsNot Nothing Then
                    COMBO_ACCOUNT.SelectedValue = cashAccount("ACCOUNT_CODE")
                End If
            End If

            ' تحديد نوع الدفع الأول (نقدًا غالبًا)
            If COMBO_PAYMENT_TYPE_CODE.Items.Count > 0 Then
                COMBO_PAYMENT_TYPE_CODE.SelectedIndex = 0
            End If

            COMBO_PAYMENT_TYPE_CODE.Enabled = False
        Else
            COMBO_PAYMENT_TYPE_CODE.Enabled = True
        End If
    End Sub


    ''' <summary>
    ''' Ctrl+Right and Ctrl+Left page invoices, Ctrl+P or F1 opens the product picker, and Ctrl with N,
    ''' Add or the plus key starts a new invoice. Returning True stops the key from going further.
    ''' </summary>
    Protected Overrides Function ProcessCmdKey(ByRef msg As Message, keyData As Keys) As Boolean
        ' keyData holds the key together with its modifier flags, so each case matches one exact
        ' combination. For example, Ctrl+Shift+Right matches no case and goes on to the base
        ' class.
        Select Case keyData
            Case Keys.Control Or Keys.Right
                BTN_NEXT.PerformClick()
                Return True
            Case Keys.Control Or Keys.Left
                BTN_PREV.PerformClick()
                Return True
            Case Keys.Control Or Keys.P, Keys.F1
                OpenProductScreen()
                Return True
            Case Keys.N Or Keys.Control, Keys.Add Or Keys.Control, Keys.Control Or Keys.Oemplus, Keys.Control Or Keys.Shift Or Keys.Oemplus
                ResetForm(True)
                Return True
        End Select
        Return MyBase.ProcessCmdKey(msg, keyData)
    End Function
    ''' <summary>
    ''' Detaches the data source before clearing the rows and columns, because Rows.Clear is not
    ''' allowed on a data-bound grid. Afterwards the grid has no columns left, so it must be set up
    ''' again before rows can be added.
    ''' </summary>
    Private Sub ClearDataGridSafely()
        Try
            ' 1. تنظيف مصدر البيانات
            DataGridResult.DataSource = Nothing

            ' 2. مسح الصفوف والأعمدة
            DataGridResult.Rows.Clear()
            DataGridResult.Columns.Clear()

            ' 4. تحرير الذاكرة غير المستخدمة
            GC.Collect()
        Catch ex As Exception
        End Try
    End Sub
    Private Sub BTN_DELETE_Click(sender As Object, e As EventArgs) Handles BTN_DELETE.Click

    End Sub

End Class
