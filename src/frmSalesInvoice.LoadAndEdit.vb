' Loads, navigates and edits sales invoices while keeping the product grid, the totals and the
' customer balance in step. Next and previous buttons, Ctrl+arrow keys and Enter in the invoice ID
' box all go through TryLoadInvoiceById. It confirms the header exists before LoadInvoice clears
' the form, fills the header and re-adds each stored detail line to the grid. An edited grid cell
' is checked against stock by GetEffectiveAvailableQty, clamped if needed, then repriced before
' invoice totals are recalculated. Shared state includes currentInvoiceId, nextAvailableInvoiceId,
' selectedRow and the isLoadingRows and isCustomerBalanceLoading flags.
Partial Public Class frmSalesInvoice
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Clears the grid, the search boxes, the notes and every amount box. When resetInvoiceId is
    ''' true, the form is prepared for a fresh invoice: the next free ID goes into both ID boxes and
    ''' becomes currentInvoiceId, combos return to their first item, dates to now, sale type to
    ''' wholesale, and the installment panel is hidden. LoadInvoice passes False so the header it is
    ''' about to fill is not set up as new. Totals and balance are refreshed last so they match the
    ''' cleared state.
    ''' </summary>
    Private Sub ResetForm(Optional resetInvoiceId As Boolean = True)
        DataGridResult.Rows.Clear()
        TXT_SEARCH_BARCODE.Clear()
        TXT_SEARCH_NAME.Clear()
        TXT_NOTES.Clear()

        TXT_TOTAL_BEFORE_DISCOUNT.Text = "0"
        TXT_DISCOUNT_PERCENTAGE.Text = "0"
        TXT_DISCOUNT_AMOUNT.Text = "0"
        TXT_TOTAL_AFTER_DISCOUNT.Text = "0"
        TXT_PAID_AMOUNT.Text = "0"
        TXT_REMAINING_AMOUNT.Text = "0"

        If resetInvoiceId Then
            nextAvailableInvoiceId = viewModel.GetNextInvoiceId()
            TXT_INVOICE_ID.Text = nextAvailableInvoiceId.ToString()
            TXT_SEARCH_INVOICE_ID.Text = nextAvailableInvoiceId.ToString()
            currentInvoiceId = nextAvailableInvoiceId

            ' Each combo is reset only when it has items, since SelectedIndex 0 on an empty list
            ' would throw.
            If COMBO_CUSTOMER_CODE.Items.Count > 0 Then COMBO_CUSTOMER_CODE.SelectedIndex = 0
            If COMBO_PAYMENT_TYPE_CODE.Items.Count > 0 Then COMBO_PAYMENT_TYPE_CODE.SelectedIndex = 0
            If COMBO_ACCOUNT.Items.Count > 0 Then COMBO_ACCOUNT.SelectedIndex = 0

            DATE_CREATED_AT.Value = DateTime.Now
            DATE_FIRST_DUE_DATE.Value = DateTime.Now

            RADIO_WHOLESALE.Checked = True
            PANAL_INSTALLMENT.Visible = False
        End If

        RecalculateTotals()
        RefreshCustomerBalance()

    End Sub

    ''' <summary>
    ''' The header is fetched before the form is cleared, and nextAvailableInvoiceId is refreshed
    ''' after. A missing header is accepted as current only when its ID equals the next free ID,
    ''' meaning an unsaved new invoice. Any other missing ID leaves the cleared form with the
    ''' previous currentInvoiceId.
    ''' </summary>
    Private Sub LoadInvoice(invoiceId As Integer, Optional isUpdated As Boolean = False)
        Dim header = viewModel.LoadInvoiceHeader(invoiceId)

        ResetForm(resetInvoiceId:=False)

        nextAvailableInvoiceId = viewModel.GetNextInvoiceId()

        If header Is Nothing Then
            If invoiceId = nextAvailableInvoiceId Then
                TXT_INVOICE_ID.Text = invoiceId.ToString()
                currentInvoiceId = invoiceId
            End If
            Return
        End If

        FillInvoiceHeader(header)
        SetSaleTypeSelection(header.SALE_TYPE_CODE.Value)

        Dim detailsTable = viewModel.LoadInvoiceDetails(invoiceId)
        ' Each stored line goes through AddProductRow with its saved quantity. Val turns an empty
        ' or non-numeric quantity into 0, and isUpdated is forwarded as given.
        For Each row As DataRow In detailsTable.Rows
            AddProductRow(row, CDec(Val(row("QUANTITY"))), isUpdated)
        Next

        ' currentInvoiceId changes only after every line is in the grid, then the totals are
        ' rebuilt from those rows.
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
        ' The percentage is derived from the stored amounts: a total of 200 with a discount of 15
        ' shows 7.50. A zero total shows 0.00 instead of dividing by zero.
        TXT_DISCOUNT_PERCENTAGE.Text = If(
            header.TOTAL_AMOUNT > 0,
            (header.DISCOUNT_AMOUNT / header.TOTAL_AMOUNT) * 100D,
            0D
        ).ToString("F2")
        ' Unlike the other amounts, the paid amount is shown without F2 formatting.
        TXT_PAID_AMOUNT.Text = CStr(header.PAID_AMOUNT.Value)

    End Sub

    Private Sub BTN_NEXT_Click(sender As Object, e As EventArgs) Handles BTN_NEXT.Click
        ' Val reads the leading number of the search box, so non-numeric text becomes 0. The
        ' repository chooses the neighbouring ID, and no value means the form stays as it is.
        Dim nextId = viewModel.GetNextInvoiceIdAfter(CInt(Val(TXT_SEARCH_INVOICE_ID.Text)))
        If nextId.HasValue Then TryLoadInvoiceById(nextId.Value)

    End Sub

    Private Sub BTN_PREV_Click(sender As Object, e As EventArgs) Handles BTN_PREV.Click
        Dim prevId = viewModel.GetPreviousInvoiceIdBefore(CInt(Val(TXT_SEARCH_INVOICE_ID.Text)))
        If prevId.HasValue Then TryLoadInvoiceById(prevId.Value)

    End Sub

    Private Sub TXT_SEARCH_INVOICE_ID_KeyDown(sender As Object, e As KeyEventArgs) Handles TXT_SEARCH_INVOICE_ID.KeyDown
        If e.KeyCode = Keys.Enter Then TryLoadInvoiceById(CInt(Val(TXT_SEARCH_INVOICE_ID.Text)))

    End Sub

    Private Sub TXT_SEARCH_BARCODE_KeyDown(sender As Object, e As KeyEventArgs) Handles TXT_SEARCH_BARCODE.KeyDown
        ' Barcode search passes True to AddProductBySearch, and the name search below passes
        ' False.
        If e.KeyCode = Keys.Enter AndAlso Not String.IsNullOrWhiteSpace(TXT_SEARCH_BARCODE.Text) Then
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
        ' Suggestions are rebuilt only from the third character on. The shared suggestions
        ' collection is emptied, refilled with matching product names and set as the box's custom
        ' autocomplete source.
        If TXT_SEARCH_NAME.Text.Length < 3 Then Return

        suggestions.Clear()

        For Each row As DataRow In productViewModel.SearchProductsLikeName(TXT_SEARCH_NAME.Text).Rows
            suggestions.Add(row("PRODUCT_NAME").ToString())
        Next

        TXT_SEARCH_NAME.AutoCompleteCustomSource = suggestions
        TXT_SEARCH_NAME.AutoCompleteSource = AutoCompleteSource.CustomSource
        TXT_SEARCH_NAME.AutoCompleteMode = AutoCompleteMode.Suggest

    End Sub

    ''' <summary>
    ''' IDs of 0 or below are ignored. The grid is configured first, and the header is checked here
    ''' so that an ID with no invoice leaves the current form untouched instead of being cleared by
    ''' LoadInvoice. Loads from this path pass isUpdated as True.
    ''' </summary>
    Public Sub TryLoadInvoiceById(id As Integer)
        If id <= 0 Then Return

        EnsureGridIsConfigured()

        Dim header = viewModel.LoadInvoiceHeader(id)
        If header Is Nothing Then
            Return
        End If

        LoadInvoice(id, True)

    End Sub

    Private Sub BTN_NEW_INVOICE_Click(sender As Object, e As EventArgs) Handles BTN_NEW_INVOICE.Click
        ResetForm(True)

    End Sub

    ''' <summary>
    ''' Codes mirror SetSaleTypeSelection: 2 is wholesale and 1 is retail. Any other state returns
    ''' 3, which SetSaleTypeSelection maps back to RADIO_ALT.
    ''' </summary>
    Private Function GetSelectedSaleType() As Integer
        If RADIO_WHOLESALE.Checked Then Return 2
        If RADIO_RETAIL.Checked Then Return 1
        Return 3
    End Function

    Private Sub SetSaleTypeSelection(saleType As Integer)
        Select Case saleType
            Case 2 : RADIO_WHOLESALE.Checked = True
            Case 1 : RADIO_RETAIL.Checked = True
            Case Else : RADIO_ALT.Checked = True
        End Select

    End Sub

    Private Sub DataGridResult_CellValueChanged(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridResult.CellValueChanged
        ' منع التحديث أثناء التحميل
        If isLoadingRows Then Return

        ' Events for the header row and for the grid's new-row placeholder are ignored.
        If e.RowIndex < 0 OrElse DataGridResult.Rows(e.RowIndex).IsNewRow Then Return

        Dim row = DataGridResult.Rows(e.RowIndex)

        Try
            Dim qty = Val(row.Cells("QUANTITY").Value)
            Dim price = Val(row.Cells("UNIT_PRICE").Value)
            Dim discount = Val(row.Cells("DISCOUNT").Value)
            ' An empty UNIT_NAME, STORE_NAME or PRODUCT_NAME cell makes ToString throw, and the
            ' Catch below reports it as an error message.
            Dim unitName = row.Cells("UNIT_NAME").Value.ToString()
            Dim storeName = row.Cells("STORE_NAME").Value.ToString()
            Dim productCode = Val(row.Cells("PRODUCT_CODE").Value)
            Dim productName = row.Cells("PRODUCT_NAME").Value.ToString()

            ' The quantity is turned into base units, so 3 of a unit holding 12 base pieces
            ' requests 36.
            Dim baseQty = GetBaseQuantity(unitName)
            Dim storeCode = GetStoreCode(storeName)
            Dim availableQty = GetEffectiveAvailableQty(CInt(productCode), storeCode, e.RowIndex)
            Dim requestedBaseQty = qty * CDbl(baseQty)

            ' Check stock
            If requestedBaseQty > CDbl(availableQty) Then
                ' Clamps to the whole number of units that fit, so 30 available with a 12-piece
                ' unit gives Floor(2.5) = 2. Writing the cell raises this event again, and the
                ' smaller quantity then passes the check.
                Dim maxSellable = Math.Floor(availableQty / baseQty)
                MessageHelper.ShowWarning(
                $"الكمية المطلوبة ({requestedBaseQty}) أكبر من المتوفرة ({FormatHelper.FormatNumberSmart(availableQty)}) بعد احتساب باقي الصفوف للمنتج {productName}." & vbCrLf &
                $"سيتم استخدام الكمية القصوى الممكنة ({FormatHelper.FormatNumberSmart(maxSellable)}).", "كمية غير كافية")
                row.Cells("QUANTITY").Value = maxSellable
                qty = CDbl(maxSellable)
            End If

            ' The row price and total are recomputed with the possibly clamped quantity before the
            ' invoice totals are updated.
            UpdatePriceAndTotal(row, CDec(qty), CDec(price), CDec(discount), baseQty)
            RecalculateTotals()

        Catch ex As Exception
            MessageHelper.ShowError("خطأ: " & ex.Message, "خطأ")
        End Try

    End Sub

    ''' <summary>
    ''' Works out the base units this row may still use. It starts from the stock on record for the
    ''' product and store, adds back what the current invoice already holds of it, and subtracts the
    ''' base quantities of every other grid row for the same product and store. For example, stock
    ''' 50, invoice holds 10, and another row has 2 boxes of 12: 50 + 10 − 24 = 36.
    ''' </summary>
    Private Function GetEffectiveAvailableQty(productCode As Integer, storeCode As Integer, currentRowIndex As Integer) As Decimal
        ' Get total stock from DB
        Dim totalStock = productViewModel.GetStockQuantity(CStr(productCode), storeCode)

        ' Add back the original invoice quantity (since we're editing, not adding)
        Dim originalQty As Decimal = 0
        ' When currentInvoiceId is 0 or below, the lookup is skipped and nothing is added back.
        If currentInvoiceId > 0 Then
            originalQty = productViewModel.GetInvoiceQuantityOfProduct(currentInvoiceId, productCode, storeCode)
        End If

        Dim availableFromDb = totalStock + originalQty

        ' Subtract quantities from other rows in the grid (excluding current row)
        Dim usedByOtherRows As Decimal = 0
        For Each r As DataGridViewRow In DataGridResult.Rows
            ' The edited row itself and the new-row placeholder are excluded from the rows being
            ' counted.
            If r.Index = currentRowIndex OrElse r.IsNewRow Then Continue For

            If Val(r.Cells("PRODUCT_CODE").Value) = productCode AndAlso GetStoreCode(r.Cells("STORE_NAME").Value.ToString()) = storeCode Then
                Dim rowUnitName = r.Cells("UNIT_NAME").Value.ToString()
                Dim rowBaseQty = GetBaseQuantity(rowUnitName)
                usedByOtherRows += Val(r.Cells("QUANTITY").Value) * rowBaseQty
            End If
        Next

        Return availableFromDb - usedByOtherRows

    End Function

    ''' <summary>
    ''' The discount is a percentage of the unit price, so a price of 50 at 10 gives a final price
    ''' of 45. The total also multiplies by the unit's base quantity, so 2 units of 12 at 45 comes
    ''' to 1080.
    ''' </summary>
    Private Sub UpdatePriceAndTotal(row As DataGridViewRow, qty As Decimal, unitPrice As Decimal, discountPercent As Decimal, baseQty As Decimal)
        Dim discountAmt = (discountPercent / 100) * unitPrice
        Dim finalPrice = unitPrice - discountAmt
        Dim total = finalPrice * qty * baseQty

        row.Cells("FINAL_UNIT_PRICE").Value = finalPrice
        row.Cells("TOTAL").Value = total

    End Sub

    Private Sub DataGridResult_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridResult.CellContentClick
        ' Only clicks in the DELETE column of a real row act. After the user confirms, the row is
        ' removed and the totals are recomputed.
        If e.RowIndex >= 0 AndAlso DataGridResult.Columns(e.ColumnIndex).Name = "DELETE" Then
            Dim row = DataGridResult.Rows(e.RowIndex)
            Dim productName = row.Cells("PRODUCT_NAME").Value?.ToString()

            Dim msg = $"هل أنت متأكد من حذف الصنف التالي؟{vbCrLf}{productName}"

            Dim result = MessageBox.Show(msg, "تأكيد الحذف", MessageBoxButtons.YesNo, MessageBoxIcon.Warning)

            If result = DialogResult.Yes Then
                DataGridResult.Rows.RemoveAt(e.RowIndex)
                RecalculateTotals()
            End If
        End If

    End Sub

    Private Sub DataGridResult_CellMouseClick(sender As Object, e As DataGridViewCellMouseEventArgs) Handles DataGridResult.CellMouseClick
        ' A right-click stores the row in selectedRow for the price-history menu and makes it the
        ' only selected row.
        If e.Button = MouseButtons.Right Then
            Dim rowIndex = e.RowIndex
            Dim colIndex = e.ColumnIndex
            If rowIndex >= 0 AndAlso colIndex >= 0 Then
                selectedRow = DataGridResult.Rows(rowIndex)
                DataGridResult.ClearSelection()
                DataGridResult.Rows(rowIndex).Selected = True
            End If
        End If

    End Sub

    Private Sub MENU_VIEW_HISTORY_PRICE_Click(sender As Object, e As EventArgs) Handles MENU_VIEW_HISTORY_PRICE.Click
        Try
            ' The price-history dialog needs both a right-clicked product row and a chosen
            ' customer. The dialog is disposed when it closes.
            If selectedRow Is Nothing OrElse selectedRow.Cells("PRODUCT_CODE").Value Is Nothing Then
                MessageBox.Show("برجاء تحديد منتج من الجدول أولًا.", "تنبيه", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Exit Sub
            End If

            If COMBO_CUSTOMER_CODE.SelectedIndex = -1 OrElse COMBO_CUSTOMER_CODE.SelectedValue Is Nothing Then
                MessageBox.Show("برجاء اختيار العميل أولًا.", "تنبيه", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Exit Sub
            End If

            Dim productCode As Integer = Convert.ToInt32(selectedRow.Cells("PRODUCT_CODE").Value)
            Dim customerCode As Integer = Convert.ToInt32(COMBO_CUSTOMER_CODE.SelectedValue)

            Using frm As New frmPreviousPrices()
                frm.LoadData(productCode, customerCode)
                frm.ShowDialog()
            End Using

        Catch ex As Exception
            MessageBox.Show("حدث خطأ أثناء عرض سجل الأسعار: " & ex.Message, "خطأ", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    Private Sub BTN_GET_PRODUCT_Click(sender As Object, e As EventArgs) Handles BTN_GET_PRODUCT.Click
        OpenProductScreen()

    End Sub

    Private Sub OpenProductScreen()
        TEMP_GET_PRODUCT = 2
        frmGetProduct.ShowDialog()

    End Sub

    Private Sub COMBO_PAYMENT_TYPE_CODE_SelectedIndexChanged(sender As Object, e As EventArgs) Handles COMBO_PAYMENT_TYPE_CODE.SelectedIndexChanged
        Try
            ' The first payment type makes the paid amount read-only, and the value 3 shows the
            ' installment panel. Conversion errors, for example while the combo has no value yet,
            ' fall into the empty Catch.
            If COMBO_PAYMENT_TYPE_CODE.SelectedIndex = 0 Then
                TXT_PAID_AMOUNT.ReadOnly = True
            Else
                TXT_PAID_AMOUNT.ReadOnly = False
            End If

            Dim selectedValue = Convert.ToInt32(COMBO_PAYMENT_TYPE_CODE.SelectedValue)
            Dim isInstallment = (selectedValue = 3)

            PANAL_INSTALLMENT.Visible = isInstallment
            RecalculateTotals()
        Catch
        End Try

    End Sub

    Private Sub COMBO_CUSTOMER_CODE_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles COMBO_CUSTOMER_CODE.SelectionChangeCommitted
        RefreshCustomerBalance()

    End Sub

    Private Sub RefreshCustomerBalance()
        ' The flag blocks nested calls while a refresh runs, since two customer events both call
        ' this. The Finally resets it on every exit, so an error hides no later customer change.
        If isCustomerBalanceLoading Then Exit Sub

        isCustomerBalanceLoading = True
        Try

            ' With no customer chosen, the balance shows 0 and the payment lock is released.
            If COMBO_CUSTOMER_CODE.SelectedIndex = -1 OrElse COMBO_CUSTOMER_CODE.SelectedValue Is Nothing Then
                SetBalanceDisplay(0D)
                ApplyCustomerPaymentLock(False)
                isCustomerBalanceLoading = False
                Exit Sub
            End If

            ' IS_EXTERNAL is read from the bound row. External customers show a balance of 0 and
            ' get the payment lock, while other customers have their balance fetched by code.
            Dim selectedRow = TryCast(COMBO_CUSTOMER_CODE.SelectedItem, DataRowView)
            Dim isExternal = False
            If selectedRow IsNot Nothing Then
                isExternal = Convert.ToBoolean(selectedRow("IS_EXTERNAL"))
            End If

            If isExternal Then
                SetBalanceDisplay(0D)
            Else
                Dim customerCode As Integer = Convert.ToInt32(COMBO_CUSTOMER_CODE.SelectedValue)
                Dim balance As Decimal = customerTransactionViewModel.GetCustomerBalance(customerCode)
                SetBalanceDisplay(balance)
            End If

            ApplyCustomerPaymentLock(isExternal)
        Finally
            isCustomerBalanceLoading = False
        End Try

    End Sub

    ''' <summary>
    ''' The sign of the balance sets the fill colour and label: green when positive, coral when
    ''' negative, and white with the plain label when zero.
    ''' </summary>
    Private Sub SetBalanceDisplay(balance As Decimal)
        TXT_CUSTOMER_BALANCE.Text = FormatHelper.FormatNumberSmart(balance)

        Select Case balance
            Case Is > 0
                TXT_CUSTOMER_BALANCE.FillColor = System.Drawing.Color.PaleGreen
                LAB_BALANCE.Text = "الرصيد ( له )"
            Case Is < 0
                TXT_CUSTOMER_BALANCE.FillColor = System.Drawing.Color.LightCoral
                LAB_BALANCE.Text = "الرصيد ( عليه )"

            Case Else
                TXT_CUSTOMER_BALANCE.FillColor = System.Drawing.Color.White
                LAB_BALANCE.Text = "الرصيد"
        End Select

    End Sub

    Private Sub COMBO_CUSTOMER_CODE_SelectedValueChanged(sender As Object, e As EventArgs) Handles COMBO_CUSTOMER_CODE.SelectedValueChanged
        RefreshCustomerBalance()

    End Sub

    ''' <summary>
    ''' Locking does three things: it picks the first row with IS_CASH_ACCOUNT true (if the account
    ''' combo is bound to a DataTable), forces the first payment type and disables the payment
    ''' combo. Unlocking only re-enables the combo and keeps the current choices.
    ''' </summary>
    Private Sub ApplyCustomerPaymentLock(isLocked As Boolean)
        If isLocked Then
            Dim cashAccountTable = TryCast(COMBO_ACCOUNT.DataSource, DataTable)
            If cashAccountTable IsNot Nothing Then
                Dim cashAccount = cashAccountTable.AsEnumerable().
                    FirstOrDefault(Function(r) Convert.ToBoolean(r("IS_CASH_ACCOUNT")))
                If cashAccount IsNot Nothing Then
                    COMBO_ACCOUNT.SelectedValue = cashAccount("ACCOUNT_CODE")
                End If
            End If

            If COMBO_PAYMENT_TYPE_CODE.Items.Count > 0 Then
                COMBO_PAYMENT_TYPE_CODE.SelectedIndex = 0
            End If

            COMBO_PAYMENT_TYPE_CODE.Enabled = False
        Else
            COMBO_PAYMENT_TYPE_CODE.Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' Handles shortcuts before the focused control sees them. Ctrl+Right and Ctrl+Left navigate,
    ''' Esc closes, F1 or Ctrl+P opens the product picker, and Ctrl+N or Ctrl with a plus key starts
    ''' a new invoice. Returning True stops further handling, and all other keys go to the base
    ''' class.
    ''' </summary>
    Protected Overrides Function ProcessCmdKey(ByRef msg As Message, keyData As Keys) As Boolean
        Select Case keyData
            Case Keys.Control Or Keys.Right
                BTN_NEXT.PerformClick()
                Return True

            Case Keys.Control Or Keys.Left
                BTN_PREV.PerformClick()
                Return True

            Case Keys.Escape
                HandleEscapeKey()
                Return True

            Case Keys.F1, Keys.Control Or Keys.P
                OpenProductScreen()
                Return True

            Case Keys.Control Or Keys.N, Keys.Control Or Keys.Add, Keys.Control Or Keys.Oemplus, Keys.Control Or Keys.Shift Or Keys.Oemplus
                ResetForm(True)
                Return True

        End Select

        Return MyBase.ProcessCmdKey(msg, keyData)

    End Function

    Private Sub HandleEscapeKey()
        ' When isOpeningForNew is set and the grid has rows, the user must confirm losing them;
        ' otherwise the form closes at once.
        If isOpeningForNew AndAlso DataGridResult.Rows.Count > 0 Then
            Dim result = MessageBox.Show(
                "يوجد منتجات مضافة في الفاتورة، هل تريد الخروج وفقد البيانات؟",
                "تأكيد الخروج",
                MessageBoxButtons.YesNo,
                MessageBoxIcon.Warning)

            If result = DialogResult.No Then Return
        End If

        Me.Close()

    End Sub

    Protected Overrides Sub OnFormClosing(e As FormClosingEventArgs)

        Try
            ' The grid is emptied before the base closing logic runs, and any exception is shown
            ' rather than propagated.
            ClearDataGridSafely()
            MyBase.OnFormClosing(e)

        Catch ex As Exception
            MessageBox.Show("حدث خطأ أثناء إغلاق الشاشة: " & ex.Message)

        End Try

    End Sub

    Private Sub ClearDataGridSafely()

        Try
            ' The DataSource is dropped first because Rows.Clear throws on a data-bound grid. Any
            ' error in these steps is ignored.
            DataGridResult.DataSource = Nothing
            DataGridResult.Rows.Clear()
            DataGridResult.Columns.Clear()
            GC.Collect()

        Catch ex As Exception

        End Try

    End Sub

    Private Sub BTN_DELETE_Click(sender As Object, e As EventArgs) Handles BTN_DELETE.Click

    End Sub
End Class
