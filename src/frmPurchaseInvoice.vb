' Runs the purchase invoice screen: products found by barcode or name become grid rows, and each
' row's total feeds RecalculateTotals, which fills the header totals, discount, paid and remaining
' boxes. Saving turns the grid and header into an invoice, detail lines, a cash transaction and a
' supplier transaction, then updates or inserts them depending on whether the id is below the next
' free id. Navigation and id search go through TryLoadInvoiceById and LoadInvoice, which reset the
' form without taking a new id and re-add the stored lines. The flags isUpdating, isLoadingRows
' and isCustomerBalanceLoading stop handlers from re-entering while code itself writes to the
' grid, text boxes or combos.
Imports System.Windows.Forms.VisualStyles.VisualStyleElement
Imports FireSharp.Response
Imports Guna.UI2.WinForms
Imports Newtonsoft.Json.Linq

Public Class frmPurchaseInvoice

    ' ✅ ViewModels & Runtime Fields
    Private viewModel As New InvoiceViewModel
    ''' <summary>
    ''' Each view model is created once with the form and reused by every handler below.
    ''' </summary>
    Private transactionViewModel As New TransactionViewModel
    Private supplierTransactionViewModel As New SupplierTransactionViewModel
    Private unitViewModel As New UnitViewModel
    Private productViewModel As New ProductViewModel
    Private storeViewModel As New StoreViewModel
    Private supplierViewModel As New SupplierViewModel

    ''' <summary>
    ''' Set by ResetForm(True) and LoadInvoice, and cleared to 0 after a save just before ResetForm
    ''' gives it the next free id.
    ''' </summary>
    Private currentInvoiceId As Integer = 0
    ''' <summary>
    ''' Refreshed by ResetForm(True) and LoadInvoice; SaveOrUpdateInvoice treats any invoice id
    ''' below it as an existing invoice to update.
    ''' </summary>
    Private nextAvailableInvoiceId As Integer = 0
    ''' <summary>
    ''' Filled once on load from GetExternalSupplier and passed as the first argument when the cash
    ''' transaction is built.
    ''' </summary>
    Private ExternalGetSupplierCode = 0
    ''' <summary>
    ''' Keyed by the unit name shown in the grid; lookups that miss fall back to base quantity 1 and
    ''' unit code 0.
    ''' </summary>
    Private unitDataDict As New Dictionary(Of String, UnitData)
    ''' <summary>
    ''' Keyed by the store name shown in the grid; a missing name gives store code 0 in the saved
    ''' details.
    ''' </summary>
    Private storeDataDict As New Dictionary(Of String, StoreData)

    ''' <summary>
    ''' True while AddProductRow writes a whole row, so CellValueChanged does not recompute after
    ''' every single cell.
    ''' </summary>
    Private isLoadingRows As Boolean = False
    ''' <summary>
    ''' Guards RecalculateTotals, whose writes to text boxes raise TextChanged handlers that would
    ''' call it again.
    ''' </summary>
    Private isUpdating As Boolean = False
    Private suggestions As New AutoCompleteStringCollection
    ''' <summary>
    ''' Guards RefreshSupplierBalance, which changes the account and payment combos while it runs.
    ''' </summary>
    Private isCustomerBalanceLoading As Boolean = False
    ''' <summary>
    ''' Row last right-clicked in the grid; read by the price history menu item.
    ''' </summary>
    Private selectedRow As DataGridViewRow

    ' ✅ الحالة
    Friend isOpeningForNew As Boolean = True ' افتراضي: شاشة جديدة


    ' ✅ Constructor
    Public Sub New()
        InitializeComponent()
        ' Set before any load so every view model call on this instance works on purchase
        ' invoices.
        viewModel.InvoiceType = InvoiceTypeEnum.Purchase
        FormHelper.ApplyStandardStyle(Me, "فواتير مشتريات")
    End Sub

    ' ✅ Load Event
    Private Sub frmPurchaseInvoice_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The unit and store dictionaries must be filled before any row is built, since row totals
        ' and saved codes are looked up in them.
        Try
            DataGridResult.ContextMenuStrip = ContextMenuStrip

            ' Kept for BuildTransactionModel, which passes it as the party of every cash
            ' transaction.
            ExternalGetSupplierCode = supplierViewModel.GetExternalSupplier()
            unitDataDict = SharedDataLoader.LoadUnitData(unitViewModel)
            storeDataDict = SharedDataLoader.LoadStoreData(storeViewModel)

            ComboBoxLoader.LoadSuppliers(COMBO_SUPPLIER_CODE)
            ComboBoxLoader.LoadPymentType(COMBO_PAYMENT_TYPE_CODE)
            ComboBoxLoader.LoadAccounts(COMBO_ACCOUNT)

            ' Columns must exist before ResetForm clears rows or any product row is added.
            EnsureGridIsConfigured()

            ' A caller that sets isOpeningForNew to False before the form loads skips the reset,
            ' so no new id is taken and the combos keep their loaded state.
            If isOpeningForNew Then
                ResetForm(True)
            End If
        Catch ex As Exception
            MessageBox.Show("خطأ أثناء تحميل النموذج: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Formats only when the grid has no columns, so it can run both on load and from
    ''' TryLoadInvoiceById without adding columns twice.
    ''' </summary>
    Private Sub EnsureGridIsConfigured()
        If DataGridResult.Columns.Count = 0 Then
            InvoiceDataGridHelper.FormatPurchaseGrid(DataGridResult)
            DataGridHelper.ApplyDefaultStyle(DataGridResult)
        End If
    End Sub
    ''' <summary>
    ''' Only the first matching row is used, with quantity 1; a product already in the grid gets a
    ''' second row rather than a higher quantity.
    ''' </summary>
    Public Sub AddProductBySearch(searchValue As String, Optional isBarCode As Boolean = True)
        ' The selected supplier is sent with the search; with no supplier selected, CInt turns
        ' Nothing into 0.
        Dim resultTable As DataTable = productViewModel.GetProductByBarcodeOrNameWithLastBuyPrice(searchValue, CInt(COMBO_SUPPLIER_CODE.SelectedValue), isBarCode)

        If resultTable.Rows.Count = 0 Then
            MessageHelper.ShowWarning("لم يتم العثور على أي منتج يطابق بيانات البحث.", "تنبيه")
            Return
        End If

        Dim row = resultTable.Rows(0)
        AddProductRow(row, 1)
        RecalculateTotals()
    End Sub

    ''' <summary>
    ''' The flag keeps CellValueChanged quiet while the fourteen cells are written; the row's total
    ''' is computed in BuildProductRowModel instead.
    ''' </summary>
    Private Sub AddProductRow(row As DataRow, Optional qtyOverride As Decimal = 1)
        Me.isLoadingRows = True

        Dim model = BuildProductRowModel(row, qtyOverride)
        AddProductToGrid(model)

        Me.isLoadingRows = False
    End Sub

    ''' <summary>
    ''' Rows come either from a product search or from LoadInvoiceDetails; for a unit of base
    ''' quantity 12, quantity 2, price 5 and discount 0.5 the final unit price is 4.5 and the total
    ''' 2 × 12 × 4.5 = 108.
    ''' </summary>
    Private Function BuildProductRowModel(row As DataRow, qtyOverride As Decimal) As GridProductRowModel
        Dim unitName = row("UNIT_NAME").ToString()
        Dim storeName = row("STORE_NAME").ToString()
        Dim baseQty As Decimal = If(unitDataDict.ContainsKey(unitName), unitDataDict(unitName).BaseQuantity, 1)

        Dim unitPrice = Val(row("BUY_PRICE"))
        ' Rows from LoadInvoiceDetails carry the line's stored per-unit DISCOUNT; a product looked up has none.
        Dim discount = If(row.Table.Columns.Contains("DISCOUNT"), Val(row("DISCOUNT")), 0)

        Dim finalUnitPrice = unitPrice - discount
        Dim total = qtyOverride * baseQty * finalUnitPrice

        ' Search results may lack LAST_PRICE, in which case the last purchase price shows as 0.
        Dim lastPurchasePrice As Double = If(row.Table.Columns.Contains("LAST_PRICE"), Val(row("LAST_PRICE")), 0)

        Return New GridProductRowModel() With {
            .ProductCode = row("PRODUCT_CODE"),
            .Barcode = row("BARCODE").ToString(),
            .ProductName = row("PRODUCT_NAME").ToString(),
            .UnitName = unitName,
            .StoreName = storeName,
            .Quantity = qtyOverride,
            .UnitPrice = CDec(unitPrice),
            .LastPurchasePrice = CDec(lastPurchasePrice),
            .Discount = CDec(discount),
            .FinalUnitPrice = CDec(finalUnitPrice),
            .Total = CDec(total),
            .WholesalePrice = CDec(Val(row("WHOLESALE_PRICE"))),
            .RetailPrice = CDec(Val(row("RETAIL_PRICE"))),
            .AltPrice = CDec(Val(row("ALT_PRICE")))
        }
    End Function
    ''' <summary>
    ''' Cell names must match the columns created by InvoiceDataGridHelper.FormatPurchaseGrid, or
    ''' the indexer throws.
    ''' </summary>
    Private Sub AddProductToGrid(model As GridProductRowModel)
        Dim index = DataGridResult.Rows.Add()
        With DataGridResult.Rows(index)
            .Cells("PRODUCT_CODE").Value = model.ProductCode
            .Cells("BARCODE").Value = model.Barcode
            .Cells("PRODUCT_NAME").Value = model.ProductName
            .Cells("UNIT_NAME").Value = model.UnitName
            .Cells("STORE_NAME").Value = model.StoreName
            .Cells("QUANTITY").Value = model.Quantity
            .Cells("BUY_PRICE").Value = model.UnitPrice
            .Cells("LAST_PRICE").Value = model.LastPurchasePrice
            .Cells("DISCOUNT").Value = model.Discount
            .Cells("FINAL_UNIT_PRICE").Value = model.FinalUnitPrice
            .Cells("TOTAL").Value = model.Total
            .Cells("WHOLESALE_PRICE").Value = model.WholesalePrice
            .Cells("RETAIL_PRICE").Value = model.RetailPrice
            .Cells("ALT_PRICE").Value = model.AltPrice
        End With
    End Sub
    ''' <summary>
    ''' Enter with non-blank text searches by barcode; the box is cleared afterwards even when
    ''' nothing was found.
    ''' </summary>
    Private Sub TXT_SEARCH_BARCODE_KeyDown(sender As Object, e As KeyEventArgs) Handles TXT_SEARCH_BARCODE.KeyDown
        If e.KeyCode = Keys.Enter AndAlso Not String.IsNullOrWhiteSpace(TXT_SEARCH_BARCODE.Text) Then
            AddProductBySearch(TXT_SEARCH_BARCODE.Text, True)
            TXT_SEARCH_BARCODE.Clear()
        End If
    End Sub

    ''' <summary>
    ''' Enter with non-blank text searches by name; the box is cleared afterwards even when nothing
    ''' was found.
    ''' </summary>
    Private Sub TXT_SEARCH_NAME_KeyDown(sender As Object, e As KeyEventArgs) Handles TXT_SEARCH_NAME.KeyDown
        If e.KeyCode = Keys.Enter AndAlso Not String.IsNullOrWhiteSpace(TXT_SEARCH_NAME.Text) Then
            AddProductBySearch(TXT_SEARCH_NAME.Text, False)
            TXT_SEARCH_NAME.Clear()
        End If
    End Sub
    ''' <summary>
    ''' Under three characters the previous suggestions are left as they are; from three on, the
    ''' list is rebuilt from a LIKE search on product names.
    ''' </summary>
    Private Sub TXT_SEARCH_NAME_TextChanged(sender As Object, e As EventArgs) Handles TXT_SEARCH_NAME.TextChanged
        If TXT_SEARCH_NAME.Text.Length < 3 Then Exit Sub

        suggestions.Clear()
        Dim dt As DataTable = productViewModel.SearchProductsLikeName(TXT_SEARCH_NAME.Text)

        For Each row As DataRow In dt.Rows
            suggestions.Add(row("PRODUCT_NAME").ToString)
        Next

        TXT_SEARCH_NAME.AutoCompleteCustomSource = suggestions
        TXT_SEARCH_NAME.AutoCompleteSource = AutoCompleteSource.CustomSource
        TXT_SEARCH_NAME.AutoCompleteMode = AutoCompleteMode.Suggest
    End Sub
#Region "DataGrid"

    ''' <summary>
    ''' Rows 100 and 50 give 150; 10% gives a discount of 15 and 135 after discount; with the first
    ''' payment type the paid box becomes 135 and remaining 0, otherwise a typed 100 leaves 35
    ''' remaining.
    ''' </summary>
    Private Sub RecalculateTotals()
        If isUpdating Then Exit Sub
        isUpdating = True
        Try

            ' 1. حساب الإجمالي
            Dim total As Decimal = DataGridResult.Rows.Cast(Of DataGridViewRow)().
            Where(Function(r) Not r.IsNewRow).
            Sum(Function(r) Val(r.Cells("TOTAL").Value))

            TXT_TOTAL_BEFORE_DISCOUNT.Text = total.ToString("F2")

            ' 2. نسبة الخصم
            Dim discountPercentage = Val(TXT_DISCOUNT_PERCENTAGE.Text)

            ' 3. حساب الخصم
            Dim discountAmount = total * discountPercentage / 100
            ' While the user types in the discount amount box its text is left alone, so the
            ' computed amount does not overwrite what is being typed.
            If Not TXT_DISCOUNT_AMOUNT.Focused Then
                TXT_DISCOUNT_AMOUNT.Text = discountAmount.ToString("F2")
            End If

            ' 4. الإجمالي بعد الخصم
            Dim finalTotal = total - discountAmount
            TXT_TOTAL_AFTER_DISCOUNT.Text = finalTotal.ToString("F2")

            ' 5. المدفوع
            Dim paidAmount As Decimal
            ' Index 0 is the entry ResetForm and ApplyCustomerPaymentLock select; for it the whole
            ' amount after discount counts as paid.
            If COMBO_PAYMENT_TYPE_CODE.SelectedIndex = 0 Then
                paidAmount = finalTotal
                ' This write raises TXT_PAID_AMOUNT_TextChanged, which returns at once because
                ' isUpdating is still set.
                TXT_PAID_AMOUNT.Text = paidAmount.ToString("F2")
            Else
                paidAmount = Val(TXT_PAID_AMOUNT.Text)
            End If

            ' 6. المتبقي
            Dim remaining = finalTotal - paidAmount
            TXT_REMAINING_AMOUNT.Text = remaining.ToString("F2")

        Finally
            isUpdating = False
        End Try
    End Sub

    Private Sub TXT_DISCOUNT_PERCENTAGE_TextChanged(sender As Object, e As EventArgs) Handles TXT_DISCOUNT_PERCENTAGE.TextChanged
        RecalculateTotals()
    End Sub

    Private Sub TXT_PAID_AMOUNT_TextChanged(sender As Object, e As EventArgs) Handles TXT_PAID_AMOUNT.TextChanged
        RecalculateTotals()
    End Sub

    ''' <summary>
    ''' Works backwards from an amount typed by the user: a total of 200 with an amount of 30 sets
    ''' the percentage to 15.00, and RecalculateTotals then recomputes the amount from it.
    ''' </summary>
    Private Sub TXT_DISCOUNT_AMOUNT_TextChanged(sender As Object, e As EventArgs) Handles TXT_DISCOUNT_AMOUNT.TextChanged
        If isUpdating OrElse Not TXT_DISCOUNT_AMOUNT.Focused Then Exit Sub

        Dim total = CDec(Val(TXT_TOTAL_BEFORE_DISCOUNT.Text))
        Dim discount = CDec(Val(TXT_DISCOUNT_AMOUNT.Text))

        If total > 0 Then
            Dim percentage = (discount / total) * 100
            ' The flag makes the percentage box's TextChanged call to RecalculateTotals return
            ' early; the full recalculation follows once.
            isUpdating = True
            TXT_DISCOUNT_PERCENTAGE.Text = percentage.ToString("F2")
            isUpdating = False
        End If

        RecalculateTotals()
    End Sub
    ''' <summary>
    ''' With resetInvoiceId False only the rows and amounts are cleared, and id, combos and date are
    ''' kept, as LoadInvoice needs; each "0" written fires a TextChanged recalculation.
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
            ' Both id boxes get the next free id, so Next and Prev navigate from it and a save
            ' inserts a new invoice.
            nextAvailableInvoiceId = viewModel.GetNextInvoiceId()
            TXT_INVOICE_ID.Text = nextAvailableInvoiceId.ToString()
            TXT_SEARCH_INVOICE_ID.Text = nextAvailableInvoiceId.ToString()
            currentInvoiceId = nextAvailableInvoiceId
            ' Setting SelectedIndex in code does not raise SelectionChangeCommitted, so the
            ' balance is refreshed explicitly at the end.
            If COMBO_SUPPLIER_CODE.Items.Count > 0 Then COMBO_SUPPLIER_CODE.SelectedIndex = 0
            If COMBO_PAYMENT_TYPE_CODE.Items.Count > 0 Then COMBO_PAYMENT_TYPE_CODE.SelectedIndex = 0 ' اختيار نقدي
            If COMBO_ACCOUNT.Items.Count > 0 Then COMBO_ACCOUNT.SelectedIndex = 0 ' ثم نختار خزينة
            DATE_CREATED_AT.Value = DateTime.Now
        End If
        RecalculateTotals()
        RefreshSupplierBalance()
    End Sub
    ''' <summary>
    ''' Recomputes a row after the user edits it; writing FINAL_UNIT_PRICE and TOTAL raises this
    ''' event again for those cells, which gives the same values.
    ''' </summary>
    Private Sub DataGridResult_CellValueChanged(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridResult.CellValueChanged
        If isLoadingRows Then Exit Sub
        If e.RowIndex >= 0 AndAlso Not DataGridResult.Rows(e.RowIndex).IsNewRow Then
            Dim row = DataGridResult.Rows(e.RowIndex)
            Try
                Dim quantity = Val(row.Cells("QUANTITY").Value)
                Dim unitPrice = Val(row.Cells("BUY_PRICE").Value)
                Dim discount = Val(row.Cells("DISCOUNT").Value)
                ' An empty unit or store cell reads as an empty name, so the unit counts as base
                ' quantity 1.
                Dim unitName = Convert.ToString(row.Cells("UNIT_NAME").Value)
                Dim storeName = Convert.ToString(row.Cells("STORE_NAME").Value)

                ' Same formula as BuildProductRowModel: quantity 3 of a unit with base quantity 6
                ' at price 10 less discount 1 gives 9 × 3 × 6 = 162.
                Dim baseQuantity = If(unitDataDict.ContainsKey(unitName), unitDataDict(unitName).BaseQuantity, 1)
                Dim finalUnitPrice = unitPrice - discount
                Dim total = finalUnitPrice * quantity * baseQuantity

                row.Cells("FINAL_UNIT_PRICE").Value = finalUnitPrice
                row.Cells("TOTAL").Value = total
                RecalculateTotals()
            Catch ex As Exception
                MessageHelper.ShowError("خطأ أثناء حساب الصف: " & ex.Message, "خطأ")
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Only the DELETE column acts; after a confirmed removal the header totals are recomputed from
    ''' the remaining rows.
    ''' </summary>
    Private Sub DataGridResult_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridResult.CellContentClick
        If e.RowIndex >= 0 AndAlso DataGridResult.Columns(e.ColumnIndex).Name = "DELETE" Then
            Dim row = DataGridResult.Rows(e.RowIndex)
            Dim productName = row.Cells("PRODUCT_NAME").Value?.ToString()

            Dim message = $"هل أنت متأكد من حذف الصنف التالي؟{vbCrLf}{productName}"
            Dim result As DialogResult = MessageBox.Show(message, "تأكيد الحذف", MessageBoxButtons.YesNo, MessageBoxIcon.Warning)

            If result = DialogResult.Yes Then
                DataGridResult.Rows.RemoveAt(e.RowIndex)
                RecalculateTotals()
            End If
        End If

    End Sub
#End Region

#Region "SaveData"
    ''' <summary>
    ''' Nothing is saved when the grid has no rows; otherwise header, details and both transactions
    ''' are built from the current controls and saved together.
    ''' </summary>
    Private Sub BTN_SAVE_Click(sender As Object, e As EventArgs) Handles BTN_SAVE.Click
        Try
            If DataGridResult.RowCount <= 0 Then Return


            ' Val reads the leading number from the text, so an empty id box gives 0.
            Dim invoiceId As Integer = Val(TXT_INVOICE_ID.Text)
            Dim totalAmount As Double = Val(TXT_TOTAL_AFTER_DISCOUNT.Text)
            Dim paidAmount As Double = Val(TXT_PAID_AMOUNT.Text)
            Dim paymentType As Integer = Convert.ToInt32(COMBO_PAYMENT_TYPE_CODE.SelectedValue)
            Dim supplierCode As Integer = Convert.ToInt32(COMBO_SUPPLIER_CODE.SelectedValue)
            Dim accountCode As Integer = Convert.ToInt32(COMBO_ACCOUNT.SelectedValue)
            Dim notes As String = TXT_NOTES.Text

            ' 1. بناء الفاتورة
            Dim invoice = BuildInvoiceModel(invoiceId, supplierCode, accountCode, notes, paymentType, paidAmount)

            ' 2. تفاصيل الفاتورة
            Dim invoiceDetails = BuildInvoiceDetails()

            ' 3. بناء العملية المالية
            Dim transaction = BuildTransactionModel(invoiceId, paidAmount, notes, accountCode)
            ' The supplier transaction gets the amount after discount as well as the paid amount,
            ' while the cash transaction below gets only the paid amount.
            Dim supplierTransaction = supplierTransactionViewModel.BuildSupplierTransactionModel(invoiceId, supplierCode, accountCode, totalAmount, paidAmount, paymentType, notes)
            ' 4. حفظ أو تعديل
            SaveOrUpdateInvoice(invoice, invoiceDetails, transaction, supplierTransaction)

            ' 5. Reset
            currentInvoiceId = 0
            ' After a successful save the form starts a fresh invoice with the next free id.
            ResetForm(True)
        Catch ex As Exception
            MessageHelper.ShowError("خطأ أثناء حفظ الفاتورة: " & ex.Message, "خطأ")
        End Try
    End Sub
    ''' <summary>
    ''' With a next free id of 51, invoice 50 is updated and invoice 51 inserted; the update path
    ''' stamps UPDATED_AT and UPDATED_BY, and both paths take CREATED_AT from the date picker.
    ''' </summary>
    Private Sub SaveOrUpdateInvoice(invoice As ProductInvoiceModel, details As List(Of ProductInvoiceDetailModel), transaction As TransactionModel, supplierTransaction As SupplierTransactionModel)
        If invoice.INVOICE_ID < nextAvailableInvoiceId Then
            invoice.UPDATED_AT = DateTime.Now
            invoice.UPDATED_BY = CInt(currentUser.UserId)
            invoice.CREATED_AT = DATE_CREATED_AT.Value
            viewModel.UpdateInvoice(invoice, details)
            transactionViewModel.UpdateTransaction(transaction)
            supplierTransactionViewModel.UpdateTransactionByRefId(supplierTransaction)
            MessageHelper.ShowSuccess("تم تعديل الفاتورة بنجاح.", "عملية ناجحه")
        Else
            invoice.CREATED_AT = DATE_CREATED_AT.Value
            invoice.CREATED_BY = CInt(currentUser.UserId)

            ' On insert the supplier transaction is added before the cash transaction, the reverse
            ' of the update order.
            viewModel.SaveNewInvoice(invoice, details)
            supplierTransactionViewModel.AddTransaction(supplierTransaction)
            transactionViewModel.AddNewTransaction(transaction)
            MessageHelper.ShowSuccess("تم حفظ الفاتورة بنجاح.", "عملية ناجحه")
        End If

    End Sub
    ''' <summary>
    ''' TOTAL_AMOUNT holds the total before discount, with the discount stored separately, which
    ''' lets LoadInvoice derive the percentage again.
    ''' </summary>
    Private Function BuildInvoiceModel(invoiceId As Integer, supplierCode As Integer, accountCode As Integer, notes As String, paymentType As Integer, paidAmount As Decimal) As ProductInvoiceModel
        Return New ProductInvoiceModel With {
        .INVOICE_ID = invoiceId,
        .PARTY_CODE = supplierCode,
        .ACCOUNT_CODE = accountCode,
        .TOTAL_AMOUNT = Val(TXT_TOTAL_BEFORE_DISCOUNT.Text),
        .DISCOUNT_AMOUNT = Val(TXT_DISCOUNT_AMOUNT.Text),
        .PAID_AMOUNT = paidAmount,
        .PAYMENT_TYPE_CODE = paymentType,
        .NOTES = notes
    }
    End Function
    ''' <summary>
    ''' One detail per grid row; UNIT_PRICE and BUY_PRICE both come from the BUY_PRICE cell, and
    ''' DISCOUNT is the per-unit discount.
    ''' </summary>
    Private Function BuildInvoiceDetails() As List(Of ProductInvoiceDetailModel)
        Dim result As New List(Of ProductInvoiceDetailModel)

        For Each row As DataGridViewRow In DataGridResult.Rows
            If row.IsNewRow Then Continue For

            ' The unit and store cells must hold a value here, since ToString is called on them
            ' directly.
            Dim unitName = row.Cells("UNIT_NAME").Value.ToString()
            Dim unitCode = If(unitDataDict.ContainsKey(unitName), unitDataDict(unitName).UnitCode, 0)
            Dim baseQty = If(unitDataDict.ContainsKey(unitName), unitDataDict(unitName).BaseQuantity, 1)

            Dim storeName = row.Cells("STORE_NAME").Value.ToString()
            Dim storeCode = If(storeDataDict.ContainsKey(storeName), storeDataDict(storeName).StoreCode, 0)

            result.Add(New ProductInvoiceDetailModel With {
            .PRODUCT_CODE = CInt(row.Cells("PRODUCT_CODE").Value),
            .UNIT_CODE = unitCode,
            .STORE_CODE = storeCode,
            .BASE_QUANTITY = baseQty,
            .DISCOUNT = CDec(Val(row.Cells("DISCOUNT").Value)),
            .UNIT_PRICE = Val(row.Cells("BUY_PRICE").Value),
            .QUANTITY = Val(row.Cells("QUANTITY").Value),
            .BUY_PRICE = Val(row.Cells("BUY_PRICE").Value),
            .NEW_WHOLESALE_PRICE = Val(row.Cells("WHOLESALE_PRICE").Value),
            .NEW_RETAIL_PRICE = Val(row.Cells("RETAIL_PRICE").Value),
            .NEW_ALT_PRICE = Val(row.Cells("ALT_PRICE").Value)
        })
        Next

        Return result
    End Function
    ''' <summary>
    ''' The empty argument slot takes that parameter's default; the party is the external supplier
    ''' code, not the selected supplier.
    ''' </summary>
    Private Function BuildTransactionModel(invoiceId As Integer, paidAmount As Decimal, notes As String, accountCode As Integer) As TransactionModel

        Return Me.transactionViewModel.BuildTransactionModel(ExternalGetSupplierCode, paidAmount, invoiceId, notes, TransactionTypeEnum.OUT_GOING, TransactionSourceEnum.SHERA2_NAKDY,, accountCode)
    End Function
#End Region

#Region "Navigation"
    ''' <summary>
    ''' Next and Prev move relative to the id in the search box; when no neighbour exists nothing
    ''' happens.
    ''' </summary>
    Private Sub BTN_NEXT_Click(sender As Object, e As EventArgs) Handles BTN_NEXT.Click
        ' The search box is read with Val, as on Enter; empty or other text counts as 0.
        Dim nextId = viewModel.GetNextInvoiceIdAfter(CInt(Val(TXT_SEARCH_INVOICE_ID.Text)))
        If nextId.HasValue Then
            TryLoadInvoiceById(nextId.Value)
        End If
    End Sub
    Private Sub BTN_PREV_Click(sender As Object, e As EventArgs) Handles BTN_PREV.Click
        Dim prevId = viewModel.GetPreviousInvoiceIdBefore(CInt(Val(TXT_SEARCH_INVOICE_ID.Text)))
        If prevId.HasValue Then
            TryLoadInvoiceById(prevId.Value)
        End If
    End Sub
    ''' <summary>
    ''' Val keeps only the leading digits, so text such as "12a" loads invoice 12.
    ''' </summary>
    Private Sub TXT_SEARCH_INVOICE_ID_KeyDown(sender As Object, e As KeyEventArgs) Handles TXT_SEARCH_INVOICE_ID.KeyDown
        If e.KeyCode = Keys.Enter Then
            Dim id = CInt(Val(TXT_SEARCH_INVOICE_ID.Text))
            TryLoadInvoiceById(id)
        End If
    End Sub
    ''' <summary>
    ''' يحاول تحميل فاتورة بناءً على رقم الفاتورة المدخل
    ''' </summary>
    Public Sub TryLoadInvoiceById(id As Integer)
        If id <= 0 Then Exit Sub

        EnsureGridIsConfigured()

        Dim header = viewModel.LoadInvoiceHeader(id)
        If header IsNot Nothing Then
            LoadInvoice(id)
        End If
    End Sub
#End Region
#Region "LoadInvoice"
    Private Sub BTN_NEW_INVOICE_Click(sender As Object, e As EventArgs) Handles BTN_NEW_INVOICE.Click
        ResetForm(True)
    End Sub
    ''' <summary>
    ''' The header is read before ResetForm(False), and the next free id is refreshed so a later
    ''' save updates this invoice instead of inserting it.
    ''' </summary>
    Private Sub LoadInvoice(invoiceId As Integer)

        Dim header = viewModel.LoadInvoiceHeader(invoiceId)

        ResetForm(False)
        nextAvailableInvoiceId = viewModel.GetNextInvoiceId()
        If header Is Nothing Then
            ' An id equal to the next free id is accepted as a new, empty invoice rather than
            ' reported as missing.
            If invoiceId = nextAvailableInvoiceId Then
                TXT_INVOICE_ID.Text = invoiceId.ToString()
                currentInvoiceId = invoiceId
            Else
                MessageBox.Show("الفاتورة غير موجودة")
            End If
            Return
        End If

        TXT_SEARCH_INVOICE_ID.Text = invoiceId
        TXT_INVOICE_ID.Text = header.INVOICE_ID.ToString()
        DATE_CREATED_AT.Value = header.CREATED_AT
        ' Setting SelectedValue in code does not raise SelectionChangeCommitted, so the balance
        ' and payment lock are refreshed by hand.
        COMBO_SUPPLIER_CODE.SelectedValue = header.PARTY_CODE
        RefreshSupplierBalance()
        COMBO_ACCOUNT.SelectedValue = header.ACCOUNT_CODE
        ' Account and payment type are set after RefreshSupplierBalance, so the stored values win
        ' over any selection the payment lock made.
        COMBO_PAYMENT_TYPE_CODE.SelectedValue = header.PAYMENT_TYPE_CODE
        TXT_NOTES.Text = header.NOTES
        TXT_TOTAL_BEFORE_DISCOUNT.Text = header.TOTAL_AMOUNT.ToString("F2")
        TXT_DISCOUNT_AMOUNT.Text = header.DISCOUNT_AMOUNT.ToString("F2")
        ' A total of 200 with a discount of 20 gives 10.00; a total of 0 gives 0.00, avoiding
        ' division by zero.
        TXT_DISCOUNT_PERCENTAGE.Text = If(header.TOTAL_AMOUNT > 0, header.DISCOUNT_AMOUNT / header.TOTAL_AMOUNT * 100, 0D).ToString("F2")
        TXT_PAID_AMOUNT.Text = header.PAID_AMOUNT.Value

        Dim details = viewModel.LoadInvoiceDetails(invoiceId)
        For Each row As DataRow In details.Rows
            ' Each stored line is re-added with its saved quantity; the row's total is rebuilt
            ' from the current unit base quantity.
            AddProductRow(row, CDec(Val(row("QUANTITY"))))
        Next

        currentInvoiceId = invoiceId
        ' Recomputes every header amount from the re-added rows, replacing the totals read from
        ' the header.
        RecalculateTotals()
    End Sub

    Private Sub COMBO_SUPPLIER_CODE_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles COMBO_SUPPLIER_CODE.SelectionChangeCommitted
        RefreshSupplierBalance()
    End Sub
    ''' <summary>
    ''' No supplier shows 0 and unlocks payment; a supplier whose row has IS_EXTERNAL true shows 0
    ''' and locks payment to cash; any other supplier shows the balance from GetSupplierBalance.
    ''' </summary>
    Private Sub RefreshSupplierBalance()
        If isCustomerBalanceLoading Then Exit Sub
        isCustomerBalanceLoading = True
        Try

            ' تحميل الأرصدة فقط لو تم اختيار مورد
            If COMBO_SUPPLIER_CODE.SelectedIndex = -1 OrElse COMBO_SUPPLIER_CODE.SelectedValue Is Nothing Then
                SetBalanceDisplay(0)
                ApplyCustomerPaymentLock(False) ' تأكيد أن العملاء الحقيقيين يبقوا مفتوحين
                isCustomerBalanceLoading = False
                Exit Sub
            End If

            ' تحديد إذا كان العميل افتراضي أو لا
            Dim selectedRow = TryCast(COMBO_SUPPLIER_CODE.SelectedItem, DataRowView)

            Dim isExternalCustomer As Boolean = False
            If selectedRow IsNot Nothing Then


                ' Reads the IS_EXTERNAL column of the DataRowView the combo is bound to.
                isExternalCustomer = Convert.ToBoolean(selectedRow("IS_EXTERNAL"))

            End If


            ' لو العميل افتراضي، الأرصدة = 0
            If isExternalCustomer Then
                SetBalanceDisplay(0)
            Else
                Dim supplierCode As Integer = Convert.ToInt32(COMBO_SUPPLIER_CODE.SelectedValue)
                ' لو المورد حقيقي، نحسب الرصيد من قاعدة البيانات
                Dim supplierBalance = supplierTransactionViewModel.
                                      GetSupplierBalance(supplierCode)

                SetBalanceDisplay(supplierBalance)
            End If
            ApplyCustomerPaymentLock(isExternalCustomer) ' تعطيل أو تفعيل نوع الدفع
        Finally
            isCustomerBalanceLoading = False
        End Try
    End Sub
    ''' <summary>
    ''' A positive balance shows green, a negative one coral and zero white, each with its own label
    ''' text.
    ''' </summary>
    Private Sub SetBalanceDisplay(balance As Decimal)
        TXT_SUPPLIER_BALANCE.Text = FormatHelper.FormatNumberSmart(balance)

        Select Case balance
            Case Is > 0
                TXT_SUPPLIER_BALANCE.FillColor = Color.PaleGreen
                LAB_BALANCE.Text = "الرصيد ( عليه )"
            Case Is < 0
                TXT_SUPPLIER_BALANCE.FillColor = Color.LightCoral
                LAB_BALANCE.Text = "الرصيد ( له )"
            Case Else
                TXT_SUPPLIER_BALANCE.FillColor = Color.White
                LAB_BALANCE.Text = "الرصيد"
        End Select
    End Sub

    ''' <summary>
    ''' Locking selects the first account with IS_CASH_ACCOUNT true, forces the first payment type
    ''' and disables the combo; unlocking only re-enables it and leaves the selection as it is.
    ''' </summary>
    Private Sub ApplyCustomerPaymentLock(isLocked As Boolean)
        ' ✅ لو العميل الخارجي: نختار أول حساب نقدي ونقفل نوع الدفع
        If isLocked Then
            ' 1. نختار أول نقدي
            Dim cashAccountsDataTable = TryCast(COMBO_ACCOUNT.DataSource, DataTable)
            If cashAccountsDataTable IsNot Nothing Then

                Dim cashAccount = cashAccountsDataTable.AsEnumerable().
                    FirstOrDefault(Function(r) Convert.ToBoolean(r("IS_CASH_ACCOUNT")))

                If cashAccount IsNot Nothing Then

                    COMBO_ACCOUNT.SelectedValue = cashAccount("ACCOUNT_CODE")

                End If

            End If

            ' 2. اقفل نوع الدفع
            If COMBO_PAYMENT_TYPE_CODE.Items.Count > 0 Then
                COMBO_PAYMENT_TYPE_CODE.SelectedIndex = 0
            End If
            COMBO_PAYMENT_TYPE_CODE.Enabled = False
        Else
            ' 3. لو العميل حقيقي: نفتح نوع الدفع
            COMBO_PAYMENT_TYPE_CODE.Enabled = True
        End If

    End Sub

#End Region

#Region "Menu"
    ''' <summary>
    ''' Only a right-click on a real cell stores and highlights the row; left clicks leave
    ''' selectedRow unchanged.
    ''' </summary>
    Private Sub DataGridResult_CellMouseClick(sender As Object, e As DataGridViewCellMouseEventArgs) Handles DataGridResult.CellMouseClick
        If e.Button = MouseButtons.Right Then
            Dim rowIndex = e.RowIndex
            Dim colIndex = e.ColumnIndex

            If rowIndex >= 0 AndAlso colIndex >= 0 Then
                selectedRow = DataGridResult.Rows(rowIndex) ' تخزين الصف المحدد
                DataGridResult.ClearSelection()
                DataGridResult.Rows(rowIndex).Selected = True ' تمييز الصف
            End If
        End If
    End Sub

    ''' <summary>
    ''' Needs a prior right-click on a row with a product code; the history form is shown modally
    ''' and disposed by Using.
    ''' </summary>
    Private Sub MENU_VIEW_HISTORY_PRICE_Click(sender As Object, e As EventArgs) Handles MENU_VIEW_HISTORY_PRICE.Click

        If selectedRow Is Nothing OrElse selectedRow.Cells("PRODUCT_CODE").Value Is Nothing Then
            MessageBox.Show("برجاء تحديد منتج من الجدول أولًا.", "تنبيه", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Return
        End If

        Dim productCode As Integer = Convert.ToInt32(selectedRow.Cells("PRODUCT_CODE").Value)

        Using frm As New frmPreviousPrices()

            frm.LoadData(productCode) ' بدون فرع معين

            frm.ShowDialog()
        End Using


    End Sub
#End Region

    Private Sub BTN_GET_PRODUCT_Click(sender As Object, e As EventArgs) Handles BTN_GET_PRODUCT.Click
        OpenProductScreen()
    End Sub

    ''' <summary>
    ''' Sets the shared TEMP_GET_PRODUCT value to 1 and then shows the default instance of
    ''' frmGetProduct modally.
    ''' </summary>
    Private Sub OpenProductScreen()
        TEMP_GET_PRODUCT = 1
        frmGetProduct.ShowDialog()
    End Sub

    ''' <summary>
    ''' Returning True marks the key as handled, so the focused control never sees these shortcuts;
    ''' other keys go to the base handler.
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

    ''' <summary>
    ''' In new-invoice mode the user confirms before leaving when the grid has rows; otherwise the
    ''' form closes straight away.
    ''' </summary>
    Private Sub HandleEscapeKey()
        If isOpeningForNew Then
            If DataGridResult.Rows.Count > 0 Then
                Dim confirm = MessageBox.Show("يوجد منتجات مضافة في الفاتورة، هل تريد الخروج وفقد البيانات؟", "تأكيد الخروج", MessageBoxButtons.YesNo, MessageBoxIcon.Warning)
                If confirm = DialogResult.No Then
                    Return ' لا تعمل Close لو المستخدم اختار No
                End If
            End If

            Me.Close()
        Else
            Me.Close()
        End If
    End Sub


    ''' <summary>
    ''' The grid is emptied before the base closing logic runs; an error is shown rather than
    ''' thrown.
    ''' </summary>
    Protected Overrides Sub OnFormClosing(e As FormClosingEventArgs)
        Try
            ClearDataGridSafely()
            MyBase.OnFormClosing(e)
        Catch ex As Exception
            MessageBox.Show("حدث خطأ أثناء إغلاق الشاشة: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Data source, rows and columns are cleared in that order, and any exception is ignored so
    ''' closing goes on.
    ''' </summary>
    Private Sub ClearDataGridSafely()
        Try
            DataGridResult.DataSource = Nothing
            DataGridResult.Rows.Clear()
            DataGridResult.Columns.Clear()
            GC.Collect()
        Catch ex As Exception

        End Try
    End Sub


End Class
