' Runs a purchase or purchase-return invoice screen. Products are found by barcode or name and
' added as grid rows, each row is priced, and the rows are summed into the header totals,
' discount, paid amount and remaining amount. Saving turns the grid and text boxes into an invoice
' header, detail lines, a cash transaction and a supplier ledger entry. It then updates an
' existing invoice or inserts a new one, depending on how the id compares with
' nextAvailableInvoiceId. The flags isLoadingRows, isUpdating and isCustomerBalanceLoading stop
' event handlers from re-entering while code writes to controls. InvoiceType changes the colours,
' the title, the transaction kind and the sign of supplier amounts for returns.
Imports System.Data.SqlClient
Imports System.Drawing.Printing
Imports Bunifu.Framework.UI
Imports Guna.UI2.WinForms
Imports Microsoft.Reporting.WinForms

Public Class UC_PurchaseAndReturnInvoice
    Private viewModel As New InvoiceViewModel()
    Dim transactionViewModel As New TransactionViewModel()
    Dim supplierTransactionViewModel As New SupplierTransactionViewModel()
    Dim unitViewModel As New UnitViewModel()
    Dim productViewModel As New ProductViewModel()
    Dim storeViewModel As New StoreViewModel()
    Dim supplierViewModel As New SupplierViewModel()

    Private currentInvoiceId As Integer = 0
    ''' <summary>
    ''' The id the next new invoice will receive, taken from viewModel.GetNextInvoiceId.
    ''' SaveOrUpdateInvoice treats any invoice id below it as an existing invoice, so it must be
    ''' refreshed before every save.
    ''' </summary>
    Dim nextAvailableInvoiceId As Integer = 0
    ''' <summary>
    ''' Declared without a type, so it holds whatever GetExternalSupplier returns when the form
    ''' loads. BuildTransactionModel passes it as the party of the cash transaction in place of the
    ''' selected supplier.
    ''' </summary>
    Dim ExternalGetSupplierCode = 0

    ''' <summary>
    ''' Keyed by the unit name shown in the grid. Every lookup falls back to base quantity 1 and
    ''' unit code 0 when a name is missing.
    ''' </summary>
    Private unitDataDict As New Dictionary(Of String, UnitData)
    ''' <summary>
    ''' Keyed by the store name shown in the grid. BuildInvoiceDetails saves an unknown name with
    ''' store code 0.
    ''' </summary>
    Private storeDataDict As New Dictionary(Of String, StoreData)
    Private suggestions As New AutoCompleteStringCollection()
    ''' <summary>
    ''' Set by a right-click on a grid cell and read by the price-history menu item.
    ''' </summary>
    Private selectedRow As DataGridViewRow
    ''' <summary>
    ''' Set while AddProductToGrid fills a row cell by cell, so that CellValueChanged does not
    ''' recompute a row that is only half written.
    ''' </summary>
    Private isLoadingRows As Boolean = False
    ''' <summary>
    ''' Guards RecalculateTotals against re-entry. That method writes to TXT_PAID_AMOUNT and
    ''' TXT_DISCOUNT_AMOUNT, whose TextChanged handlers call RecalculateTotals again.
    ''' </summary>
    Private isUpdating As Boolean = False
    Private isCustomerBalanceLoading As Boolean = False
    ''' <summary>
    ''' Read only in the Load handler. If it is cleared before the control loads, Load skips
    ''' ResetForm and does not fetch a new invoice id.
    ''' </summary>
    Friend isOpeningForNew As Boolean = True

    Public Property InvoiceType As InvoiceTypeEnum

    Public Sub New(newInvoiceType As InvoiceTypeEnum)
        ' InvoiceType holds Purchase while InitializeComponent runs.
        Me.InvoiceType = InvoiceTypeEnum.Purchase

        InitializeComponent()

        ' نعيد تعيين القيمة بعد الإنشاء عشان الـ Designer ميبقاش كاتب فيها.
        Me.InvoiceType = newInvoiceType
        ' The view model gets the same type. The builders in this class read the control's own
        ' InvoiceType.
        viewModel.InvoiceType = newInvoiceType


    End Sub

    ''' <summary>
    ''' The unit and store dictionaries and the three combo boxes are filled before ResetForm runs.
    ''' ResetForm selects the first entry of each combo, and RefreshSupplierBalance reads the
    ''' supplier combo. Any exception is shown in a message box, and the control stays as far as it
    ''' got.
    ''' </summary>
    Private Sub frmPurchaseInvoice_Load(sender As Object, e As EventArgs) Handles Me.Load
        Try
            DataGridResult.ContextMenuStrip = ContextMenuStrip
            ExternalGetSupplierCode = supplierViewModel.GetExternalSupplier
            unitDataDict = SharedDataLoader.LoadUnitData(unitViewModel)
            storeDataDict = SharedDataLoader.LoadStoreData(storeViewModel)
            ComboBoxLoader.LoadSuppliers(COMBO_SUPPLIER_CODE)
            ComboBoxLoader.LoadPymentType(COMBO_PAYMENT_TYPE_CODE)
            ComboBoxLoader.LoadAccounts(COMBO_ACCOUNT)

            ' Columns must exist before ResetForm clears rows and before any row is written by
            ' column name.
            EnsureGridIsConfigured()

            If isOpeningForNew Then
                ResetForm(True)
            End If

            ' لو فاتورة مرتجع، اضبط لون الخلفية
            If Me.InvoiceType = InvoiceTypeEnum.PurchaseReturn Then
                Me.BackColor = Color.LavenderBlush
                LAB_FORM_TITLE.Text = "فاتورة مرتجع مشتريات"
            Else
                LAB_FORM_TITLE.Text = "فاتورة مشتريات"
            End If
        Catch ex As Exception
            MessageBox.Show("خطأ أثناء تحميل النموذج: " & ex.Message)
        End Try
    End Sub


    ''' <summary>
    ''' Builds the columns only when the grid has none. This lets TryLoadInvoiceById call it at any
    ''' time without creating duplicate columns.
    ''' </summary>
    Private Sub EnsureGridIsConfigured()
        If DataGridResult.Columns.Count = 0 Then
            InvoiceDataGridHelper.FormatPurchaseGrid(DataGridResult)
            DataGridHelper.ApplyDefaultStyle(DataGridResult)
        End If
    End Sub

    ''' <summary>
    ''' Sends the search text and the selected supplier value to the product lookup, then adds only
    ''' the first matching row with quantity 1. Each call appends a new row, even when the product
    ''' is already in the grid.
    ''' </summary>
    Public Sub AddProductBySearch(searchValue As String, Optional isBarCode As Boolean = True)
        Dim dt As DataTable = productViewModel.GetProductByBarcodeOrNameWithLastBuyPrice(searchValue, COMBO_SUPPLIER_CODE.SelectedValue, isBarCode)

        If dt.Rows.Count = 0 Then
            MessageHelper.ShowWarning("لم يتم العثور على أي منتج يطابق بيانات البحث.", "تنبيه")
            Exit Sub
        End If

        Dim row As DataRow = dt.Rows(0)
        AddProductRow(row, 1)
        ' Needed here because AddProductRow suppresses the CellValueChanged recalculation.
        RecalculateTotals()

    End Sub

    ''' <summary>
    ''' qtyOverride is 1 for searches. When LoadInvoice replays saved detail lines, it is the stored
    ''' quantity.
    ''' </summary>
    Private Sub AddProductRow(row As DataRow, Optional qtyOverride As Decimal = 1)
        isLoadingRows = True

        Dim model As GridProductRowModel = BuildProductRowModel(row, qtyOverride)

        AddProductToGrid(model)
        isLoadingRows = False
    End Sub

    Private Function BuildProductRowModel(row As DataRow, qtyOverride As Decimal) As GridProductRowModel
        ' Data preparation — read values from input parameters
        Dim unitName = row("UNIT_NAME").ToString()
        Dim storeName = row("STORE_NAME").ToString()
        ' The number of base units in the selected unit. An unknown or empty unit name counts as
        ' 1.
        Dim baseQty As Decimal = If(unitDataDict.ContainsKey(unitName), unitDataDict(unitName).BaseQuantity, 1D)
        Dim unitPrice As Double = Val(row("BUY_PRICE"))
        ' Rows from LoadInvoiceDetails carry the line's stored per-unit DISCOUNT; a product looked up has none.
        Dim discount As Double = If(row.Table.Columns.Contains("DISCOUNT"), Val(row("DISCOUNT")), 0)
        Dim finalUnitPrice As Double = unitPrice - discount
        Dim qty As Decimal = qtyOverride
        ' The total is the quantity times the base units times the discounted unit price. Example:
        ' BUY_PRICE 10, DISCOUNT 2, quantity 3, base quantity 12 gives a final price of 8 and a
        ' total of 3 × 12 × 8 = 288.
        Dim total As Double = (qty * baseQty) * finalUnitPrice
        ' A lookup table without a LAST_PRICE column gives 0.
        Dim lastPrice = If(row.Table.Columns.Contains("LAST_PRICE"), Val(row("LAST_PRICE")), 0)
        ' Set values directly from the passed-in model
        Return New GridProductRowModel() With {
        .ProductCode = CInt(row("PRODUCT_CODE")),
        .Barcode = row("BARCODE").ToString(),
        .ProductName = row("PRODUCT_NAME").ToString(),
        .UnitName = unitName,
        .StoreName = storeName,
        .Quantity = qty,
        .UnitPrice = unitPrice,
        .LastPurchasePrice = lastPrice,
        .Discount = discount,
        .FinalUnitPrice = finalUnitPrice,
        .Total = total,
        .WholesalePrice = Val(row("WHOLESALE_PRICE")),
        .RetailPrice = Val(row("RETAIL_PRICE")),
        .AltPrice = Val(row("ALT_PRICE"))
    }
    End Function

    ''' <summary>
    ''' Rows.Add() appends an empty row and returns its index. Every cell is then set by name, so
    ''' these names must match the columns that FormatPurchaseGrid creates.
    ''' </summary>
    Private Sub AddProductToGrid(model As GridProductRowModel)
        ' Build new row
        Dim newIndex = DataGridResult.Rows.Add()
        With DataGridResult.Rows(newIndex)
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
    ''' Enter with non-blank text adds the first product whose barcode matches. The box is cleared
    ''' even when nothing was found.
    ''' </summary>
    Private Sub TXT_SEARCH_BARCODE_KeyDown(sender As Object, e As KeyEventArgs) Handles TXT_SEARCH_BARCODE.KeyDown
        If e.KeyCode = Keys.Enter Then
            If Not String.IsNullOrWhiteSpace(TXT_SEARCH_BARCODE.Text) Then
                AddProductBySearch(TXT_SEARCH_BARCODE.Text, True)
                TXT_SEARCH_BARCODE.Clear()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same as the barcode box, except the lookup runs in name mode (isBarCode False).
    ''' </summary>
    Private Sub TXT_SEARCH_NAME_KeyDown(sender As Object, e As KeyEventArgs) Handles TXT_SEARCH_NAME.KeyDown
        If e.KeyCode = Keys.Enter Then
            If Not String.IsNullOrWhiteSpace(TXT_SEARCH_NAME.Text) Then
                AddProductBySearch(TXT_SEARCH_NAME.Text, False)
                TXT_SEARCH_NAME.Clear()
            End If
        End If
    End Sub

    ''' <summary>
    ''' With three or more characters, each text change queries products by name and replaces the
    ''' suggestion list. Shorter text keeps the previous list.
    ''' </summary>
    Private Sub TXT_SEARCH_NAME_TextChanged(sender As Object, e As EventArgs) Handles TXT_SEARCH_NAME.TextChanged
        If TXT_SEARCH_NAME.Text.Length < 3 Then Return

        suggestions.Clear()
        Dim dt As DataTable = productViewModel.SearchProductsLikeName(TXT_SEARCH_NAME.Text)

        For Each row As DataRow In dt.Rows
            suggestions.Add(row("PRODUCT_NAME").ToString())
        Next

        TXT_SEARCH_NAME.AutoCompleteCustomSource = suggestions
        TXT_SEARCH_NAME.AutoCompleteSource = AutoCompleteSource.CustomSource
        TXT_SEARCH_NAME.AutoCompleteMode = AutoCompleteMode.Suggest
    End Sub

    ''' <summary>
    ''' Sums TOTAL over every real row, applies the percentage discount, and derives the paid and
    ''' remaining amounts. Example: rows 288 and 12 give 300. A 10% discount gives 30 and leaves
    ''' 270. With payment index 0, paid becomes 270 and remaining becomes 0. With another payment
    ''' type and 100 typed as paid, remaining becomes 170.
    ''' </summary>
    Private Sub RecalculateTotals()
        If isUpdating Then Return
        isUpdating = True
        Try

            ' Calculate total before discount
            Dim totalBeforeDiscount As Decimal = DataGridResult.Rows.Cast(Of DataGridViewRow)() _
            .Where(Function(r) Not r.IsNewRow) _
            .Sum(Function(r) Val(r.Cells("TOTAL").Value))
            TXT_TOTAL_BEFORE_DISCOUNT.Text = totalBeforeDiscount.ToString("F2")

            ' Calculate discount amount from percentage
            Dim discountPercent As Double = Val(TXT_DISCOUNT_PERCENTAGE.Text)
            Dim discountAmount As Double = Convert.ToDouble(totalBeforeDiscount) * discountPercent / 100
            ' The amount box is not overwritten while the user is typing in it. The percentage
            ' that TXT_DISCOUNT_AMOUNT_TextChanged derives from that typed amount still drives
            ' discountAmount here.
            If Not TXT_DISCOUNT_AMOUNT.Focused Then
                TXT_DISCOUNT_AMOUNT.Text = discountAmount.ToString("F2")
            End If
            ' Update total after discount
            Dim totalAfterDiscount As Double = Convert.ToDouble(totalBeforeDiscount) - discountAmount
            TXT_TOTAL_AFTER_DISCOUNT.Text = totalAfterDiscount.ToString("F2")

            ' Consider cash payment
            Dim paid As Decimal
            ' Payment index 0 is treated as cash, and the paid amount is forced to the discounted
            ' total. Writing TXT_PAID_AMOUNT fires its TextChanged, which returns at once because
            ' isUpdating is set.
            If COMBO_PAYMENT_TYPE_CODE.SelectedIndex = 0 Then
                paid = totalAfterDiscount
                TXT_PAID_AMOUNT.Text = paid.ToString("F2")
            Else
                paid = Val(TXT_PAID_AMOUNT.Text)
            End If

            ' Calculate remaining amount
            TXT_REMAINING_AMOUNT.Text = (totalAfterDiscount - paid).ToString("F2")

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
    ''' Turns a typed discount amount into a percentage. Example: subtotal 300 and 45 typed gives
    ''' 15.00%. It acts only while the box has focus, so values written by code are ignored. With a
    ''' zero subtotal the percentage is left as it is.
    ''' </summary>
    Private Sub TXT_DISCOUNT_AMOUNT_TextChanged(sender As Object, e As EventArgs) Handles TXT_DISCOUNT_AMOUNT.TextChanged
        If isUpdating OrElse Not TXT_DISCOUNT_AMOUNT.Focused Then Return

        Dim subTotal As Decimal = CDec(Val(TXT_TOTAL_BEFORE_DISCOUNT.Text))
        Dim manualDiscount As Decimal = CDec(Val(TXT_DISCOUNT_AMOUNT.Text))
        If subTotal > 0 Then
            Dim newPercent As Decimal = (manualDiscount / subTotal) * 100
            ' Stops the percentage box's TextChanged from recalculating before the explicit call
            ' below.
            isUpdating = True
            TXT_DISCOUNT_PERCENTAGE.Text = newPercent.ToString("F2")
            isUpdating = False
        End If

        RecalculateTotals()
    End Sub


    ''' <summary>
    ''' With resetInvoiceId False, as LoadInvoice uses it, only rows, text and totals are cleared,
    ''' and the combos, date and id are kept. Each "0" written below fires its TextChanged handler;
    ''' the final RecalculateTotals leaves the totals consistent.
    ''' </summary>
    Public Sub ResetForm(Optional resetInvoiceId As Boolean = True)
        ' reset datagrid 
        DataGridResult.Rows.Clear()
        TXT_SEARCH_BARCODE.Clear()
        TXT_SEARCH_NAME.Clear()
        TXT_NOTES.Clear()

        ' totals and discount
        TXT_TOTAL_BEFORE_DISCOUNT.Text = "0"
        TXT_DISCOUNT_PERCENTAGE.Text = "0"
        TXT_DISCOUNT_AMOUNT.Text = "0"
        TXT_TOTAL_AFTER_DISCOUNT.Text = "0"
        TXT_PAID_AMOUNT.Text = "0"
        TXT_REMAINING_AMOUNT.Text = "0"
        If resetInvoiceId Then
            ResetNewInvoiceId()
            If COMBO_SUPPLIER_CODE.Items.Count > 0 Then COMBO_SUPPLIER_CODE.SelectedIndex = 0
            If COMBO_PAYMENT_TYPE_CODE.Items.Count > 0 Then COMBO_PAYMENT_TYPE_CODE.SelectedIndex = 0
            If COMBO_ACCOUNT.Items.Count > 0 Then COMBO_ACCOUNT.SelectedIndex = 0
            DATE_CREATED_AT.Value = DateTime.Now
        End If
        RecalculateTotals()
        RefreshSupplierBalance()
    End Sub

    ''' <summary>
    ''' Showing the next free id in both boxes makes the next save take the insert path in
    ''' SaveOrUpdateInvoice.
    ''' </summary>
    Public Sub ResetNewInvoiceId()
        nextAvailableInvoiceId = viewModel.GetNextInvoiceId
        TXT_INVOICE_ID.Text = nextAvailableInvoiceId.ToString()
        TXT_SEARCH_INVOICE_ID.Text = nextAvailableInvoiceId.ToString()

        ' Update currentInvoiceId to reflect the new invoice
        currentInvoiceId = nextAvailableInvoiceId
    End Sub

    ''' <summary>
    ''' Recomputes FINAL_UNIT_PRICE and TOTAL for an edited row with the same formula as
    ''' BuildProductRowModel. Val reads text that is not numeric as its leading number, or as 0.
    ''' Example: quantity 2, price 15, discount 1, base quantity 1 gives 14 and 28.
    ''' </summary>
    Private Sub DataGridResult_CellValueChanged(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridResult.CellValueChanged
        If isLoadingRows Then Return

        If e.RowIndex >= 0 AndAlso Not DataGridResult.Rows(e.RowIndex).IsNewRow Then

            Dim row As DataGridViewRow = DataGridResult.Rows(e.RowIndex)
            Try
                Dim qty As Double = Val(row.Cells("QUANTITY").Value)
                Dim price As Double = Val(row.Cells("BUY_PRICE").Value)
                Dim discount As Double = Val(row.Cells("DISCOUNT").Value)
                ' An empty unit or store cell reads as an empty name, so the unit counts as base
                ' quantity 1.
                Dim unitName = Convert.ToString(row.Cells("UNIT_NAME").Value)
                Dim storeName = Convert.ToString(row.Cells("STORE_NAME").Value)
                Dim baseQty As Decimal = If(unitDataDict.ContainsKey(unitName), unitDataDict(unitName).BaseQuantity, 1D)
                Dim finalUnitPrice As Double = price - discount
                Dim total As Double = finalUnitPrice * qty * baseQty

                row.Cells("FINAL_UNIT_PRICE").Value = finalUnitPrice
                row.Cells("TOTAL").Value = total

                RecalculateTotals()
            Catch ex As Exception
                MessageHelper.ShowError("خطأ أثناء حساب الصف: " & ex.Message, "خطأ")
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Acts only on the DELETE column. It asks for confirmation, showing the product name (blank
    ''' when the cell is empty), then removes the row and recalculates the totals.
    ''' </summary>
    Private Sub DataGridResult_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridResult.CellContentClick
        If e.RowIndex >= 0 Then
            If DataGridResult.Columns(e.ColumnIndex).Name = "DELETE" Then
                Dim row As DataGridViewRow = DataGridResult.Rows(e.RowIndex)


                Dim productName As String = row.Cells("PRODUCT_NAME").Value?.ToString()

                Dim message As String = $"هل أنت متأكد من حذف الصنف التالي؟{vbCrLf}{productName}"
                Dim result As DialogResult = MessageBox.Show(
            message,
            "تأكيد الحذف",
            MessageBoxButtons.YesNo,
            MessageBoxIcon.Exclamation)

                If result = DialogResult.Yes Then
                    DataGridResult.Rows.RemoveAt(e.RowIndex)
                    RecalculateTotals()
                End If
            End If
        End If
    End Sub


    ''' <summary>
    ''' All values are read from the controls before ResetForm clears them. After a successful save
    ''' the form starts a fresh new invoice. On an exception the message is shown and the form keeps
    ''' its contents.
    ''' </summary>
    Private Sub BTN_SAVE_Click(sender As Object, e As EventArgs) Handles BTN_SAVE.Click
        Try
            If DataGridResult.RowCount <= 0 Then Return

            ' ---------- data preparation ----------
            Dim invoiceId As Integer = Val(TXT_INVOICE_ID.Text)
            Dim total As Double = Val(TXT_TOTAL_AFTER_DISCOUNT.Text)
            Dim paidTotal As Double = Val(TXT_PAID_AMOUNT.Text)
            Dim paymentType As Integer = Convert.ToInt32(COMBO_PAYMENT_TYPE_CODE.SelectedValue)
            Dim partyCode As Integer = Convert.ToInt32(COMBO_SUPPLIER_CODE.SelectedValue)
            Dim accountCode As Integer = Convert.ToInt32(COMBO_ACCOUNT.SelectedValue)
            Dim notes As String = TXT_NOTES.Text

            ' ---------- create models ----------
            Dim invoice = BuildInvoiceModel(invoiceId, partyCode, accountCode, notes, paymentType, paidTotal)
            Dim details = BuildInvoiceDetails()
            Dim transaction = BuildTransactionModel(invoiceId, paidTotal, notes, accountCode)
            ' The supplier entry uses the total after discount. The invoice header instead stores
            ' the total before discount plus a separate DISCOUNT_AMOUNT.
            Dim supplierTransaction = BuildSupplierTransactionModel(invoiceId, partyCode, accountCode, total, paidTotal, paymentType, notes)

            ' ----------save or update ----------
            SaveOrUpdateInvoice(invoice, details, transaction, supplierTransaction)

            currentInvoiceId = 0
            ResetForm()
        Catch ex As Exception
            MessageHelper.ShowError("خطأ أثناء حفظ الفاتورة: " & ex.Message, "خطأ")
        End Try
    End Sub

    ''' <summary>
    ''' Example: with nextAvailableInvoiceId 120, invoice 115 is updated and invoice 120 is
    ''' inserted. On update, CREATED_AT is taken from the date picker and the UPDATED_ fields are
    ''' stamped. On insert, the receipt and the optional barcode printing read the grid, so both run
    ''' here, before BTN_SAVE_Click resets the form.
    ''' </summary>
    Private Sub SaveOrUpdateInvoice(invoice As ProductInvoiceModel, details As List(Of ProductInvoiceDetailModel), transaction As TransactionModel, supplierTransaction As SupplierTransactionModel)
        If invoice.INVOICE_ID < nextAvailableInvoiceId Then
            invoice.UPDATED_AT = DateTime.Now
            invoice.UPDATED_BY = CInt(Mcontrol.currentUser.UserId)
            invoice.CREATED_AT = DATE_CREATED_AT.Value
            viewModel.UpdateInvoice(invoice, details)
            transactionViewModel.UpdateTransaction(transaction)
            supplierTransactionViewModel.UpdateTransactionByRefId(supplierTransaction)
            MessageHelper.ShowSuccess("تم تعديل الفاتورة بنجاح.", "عملية ناجحه")
        Else
            invoice.CREATED_AT = DATE_CREATED_AT.Value
            invoice.CREATED_BY = CInt(Mcontrol.currentUser.UserId)

            viewModel.SaveNewInvoice(invoice, details)
            supplierTransactionViewModel.AddTransaction(supplierTransaction)
            transactionViewModel.AddNewTransaction(transaction)
            printRecipt(invoice.INVOICE_ID)
            MessageHelper.ShowSuccess("تم حفظ الفاتورة بنجاح.", "عملية ناجحه")
            ' Ask user for barcode printing if applicable
            If MessageBox.Show("هل ترغب في طباعة باركود للمنتجات في هذه الفاتورة؟",
                          "طباعة باركود", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
                BarcodePrintHelper.ShowBarcodePrintForCurrentGrid(DataGridResult)
            End If

        End If
    End Sub

    ''' <summary>
    ''' TOTAL_AMOUNT is the total before discount and DISCOUNT_AMOUNT is the value in the discount
    ''' box. INVOICE_TYPE_CODE comes from the control's InvoiceType.
    ''' </summary>
    Private Function BuildInvoiceModel(
    invoiceId As Integer,
    supplierCode As Integer,
    accountCode As Integer,
    notes As String,
    paymentType As Integer,
    paidAmount As Decimal
) As ProductInvoiceModel

        ' —— build the model
        Dim invoice As New ProductInvoiceModel() With {
        .INVOICE_ID = invoiceId,
        .INVOICE_TYPE_CODE = Me.InvoiceType,
        .PARTY_CODE = supplierCode,
        .ACCOUNT_CODE = accountCode,
        .TOTAL_AMOUNT = Val(TXT_TOTAL_BEFORE_DISCOUNT.Text),
        .DISCOUNT_AMOUNT = Val(TXT_DISCOUNT_AMOUNT.Text),
        .PAID_AMOUNT = paidAmount,
        .PAYMENT_TYPE_CODE = paymentType,
        .NOTES = notes
    }

        Return invoice
    End Function

    ''' <summary>
    ''' Builds one detail per real grid row, in grid order. Units and stores are resolved from the
    ''' names in the cells through the dictionaries loaded at startup.
    ''' </summary>
    Private Function BuildInvoiceDetails() As List(Of ProductInvoiceDetailModel)
        Dim details As New List(Of ProductInvoiceDetailModel)
        For Each row As DataGridViewRow In DataGridResult.Rows
            If row.IsNewRow Then Continue For

            ' Resolve UnitCode from UnitName
            Dim unitName = row.Cells("UNIT_NAME").Value.ToString()
            ' An unknown unit name is saved with unit code 0 and base quantity 1.
            Dim unitCode As Integer = If(unitDataDict.ContainsKey(unitName), unitDataDict(unitName).UnitCode, 0)
            Dim baseQty As Decimal = If(unitDataDict.ContainsKey(unitName), unitDataDict(unitName).BaseQuantity, 1D)

            ' Resolve StoreCode from StoreName
            Dim storeName = row.Cells("STORE_NAME").Value.ToString()
            ' An unknown store name is saved with code 0. In the detail built below, both
            ' UNIT_PRICE and BUY_PRICE come from the BUY_PRICE cell; the FINAL_UNIT_PRICE
            ' cell is not carried over.
            Dim storeCode As Integer = If(storeDataDict.ContainsKey(storeName), storeDataDict(storeName).StoreCode, 0)
            ' Build the detail object
            Dim detail As New ProductInvoiceDetailModel() With {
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
        }
            details.Add(detail)
        Next
        Return details
    End Function

    ''' <summary>
    ''' A return negates both amounts. Example: a return with total 270 and paid 100 is recorded as
    ''' AMOUNT -270 and PAID_AMOUNT -100.
    ''' </summary>
    Private Function BuildSupplierTransactionModel(invoiceId As Integer, supplierCode As Integer, accountCode As Integer, totalAmount As Decimal, paidAmount As Decimal, paymentType As Integer, ByVal notes As String) As SupplierTransactionModel
        Dim isReturn = Me.InvoiceType = InvoiceTypeEnum.PurchaseReturn
        Return New SupplierTransactionModel() With {
        .REF_ID = invoiceId,
        .SUPPLIER_CODE = supplierCode,
        .ACCOUNT_CODE = accountCode,
        .AMOUNT = If(isReturn, -totalAmount, totalAmount),
        .PAID_AMOUNT = If(isReturn, -paidAmount, paidAmount),
        .PAYMENT_TYPE_CODE = paymentType,
        .NOTES = notes,
        .CREATED_BY = Mcontrol.currentUser.UserId
    }
    End Function

    ''' <summary>
    ''' A return is recorded as Revenue from a PurchaseReturnInvoice source; a purchase is recorded
    ''' as Expense from a PurchaseInvoice source. The account goes in the first of the two optional
    ''' account arguments for a return and in the second for a purchase, and the other argument is
    ''' Nothing.
    ''' </summary>
    Private Function BuildTransactionModel(invoiceId As Integer, paidAmount As Decimal, notes As String, accountCode As Integer) As TransactionModel
        Dim isReturn = Me.InvoiceType = InvoiceTypeEnum.PurchaseReturn
        Dim transactionType = If(isReturn, TransactionTypeEnum.Revenue, TransactionTypeEnum.Expense)
        Dim sourceType = If(isReturn, TransactionSourceEnum.PurchaseReturnInvoice, TransactionSourceEnum.PurchaseInvoice)

        Return transactionViewModel.BuildTransactionModel(
        ExternalGetSupplierCode, paidAmount, invoiceId, notes,
        transactionType, sourceType,
        If(isReturn, accountCode, CType(Nothing, Integer?)),
        If(isReturn, CType(Nothing, Integer?), accountCode)
    )
    End Function

    ''' <summary>
    ''' Moves to the next existing invoice after the id in the search box. When there is none,
    ''' nothing changes.
    ''' </summary>
    Private Sub BTN_NEXT_Click(sender As Object, e As EventArgs) Handles BTN_NEXT.Click
        Dim nextId As Integer? = viewModel.GetNextInvoiceIdAfter(CInt(Val(TXT_SEARCH_INVOICE_ID.Text)))
        If nextId.HasValue Then
            TryLoadInvoiceById(nextId.Value)
        End If
    End Sub
    ''' <summary>
    ''' Moves to the previous existing invoice before the id in the search box. When there is none,
    ''' nothing changes.
    ''' </summary>
    Private Sub BTN_PREV_Click(sender As Object, e As EventArgs) Handles BTN_PREV.Click
        Dim prevId As Integer? = viewModel.GetPreviousInvoiceIdBefore(CInt(Val(TXT_SEARCH_INVOICE_ID.Text)))
        If prevId.HasValue Then
            TryLoadInvoiceById(prevId.Value)
        End If
    End Sub

    ''' <summary>
    ''' Text that is not numeric reads as 0, and TryLoadInvoiceById ignores 0.
    ''' </summary>
    Private Sub TXT_SEARCH_INVOICE_ID_KeyDown(sender As Object, e As KeyEventArgs) Handles TXT_SEARCH_INVOICE_ID.KeyDown
        If e.KeyCode = Keys.Enter Then
            TryLoadInvoiceById(CInt(Val(TXT_SEARCH_INVOICE_ID.Text)))
        End If
    End Sub

    ''' <summary>
    ''' Ids of zero or below are ignored. When no header exists, the method returns without touching
    ''' the form. Otherwise LoadInvoice fetches the header again and fills the form.
    ''' </summary>
    Public Sub TryLoadInvoiceById(id As Integer)
        If id <= 0 Then Return
        EnsureGridIsConfigured()

        Dim model As ProductInvoiceModel = viewModel.LoadInvoiceHeader(id)
        If model Is Nothing Then Return

        LoadInvoice(id)
    End Sub

    Private Sub BTN_NEW_INVOICE_Click(sender As Object, e As EventArgs) Handles BTN_NEW_INVOICE.Click
        ResetForm()
    End Sub

    ''' <summary>
    ''' Clears the form while keeping the combos, then refreshes nextAvailableInvoiceId so a later
    ''' save classifies the loaded id as an update. The header fields are filled first, then the
    ''' detail rows are replayed, and a final recalculation derives the totals from the rows. For
    ''' payment index 0, that recalculation replaces the stored paid amount with the total after
    ''' discount.
    ''' </summary>
    Private Sub LoadInvoice(invoiceId As Integer)
        ' 1) Get Invoice Header
        Dim header As ProductInvoiceModel = viewModel.LoadInvoiceHeader(invoiceId)

        ResetForm(False)

        nextAvailableInvoiceId = viewModel.GetNextInvoiceId
        If header Is Nothing Then
            If invoiceId = nextAvailableInvoiceId Then
                TXT_INVOICE_ID.Text = invoiceId.ToString
                currentInvoiceId = invoiceId
            Else
                MessageBox.Show("الفاتورة غير موجودة")
            End If
            Return
        End If

        ' 2) Fill header data in textboxes and ComboBoxes
        TXT_SEARCH_INVOICE_ID.Text = invoiceId
        TXT_INVOICE_ID.Text = header.INVOICE_ID.ToString()
        DATE_CREATED_AT.Value = header.CREATED_AT
        COMBO_SUPPLIER_CODE.SelectedValue = header.PARTY_CODE
        ' Called explicitly because setting SelectedValue in code does not raise
        ' SelectionChangeCommitted.
        RefreshSupplierBalance()
        COMBO_ACCOUNT.SelectedValue = header.ACCOUNT_CODE
        COMBO_PAYMENT_TYPE_CODE.SelectedValue = header.PAYMENT_TYPE_CODE
        TXT_NOTES.Text = header.NOTES
        TXT_TOTAL_BEFORE_DISCOUNT.Text = header.TOTAL_AMOUNT.ToString("F2")
        TXT_DISCOUNT_AMOUNT.Text = header.DISCOUNT_AMOUNT.ToString("F2")
        ' The percentage is derived from the stored amounts. Example: total 300 and discount 45
        ' give 15.00. A zero total gives 0.
        TXT_DISCOUNT_PERCENTAGE.Text = If(header.TOTAL_AMOUNT > 0,
                                      header.DISCOUNT_AMOUNT / header.TOTAL_AMOUNT * 100,
                                      0D).ToString("F2")
        TXT_PAID_AMOUNT.Text = header.PAID_AMOUNT

        ' 3) Get invoice details
        Dim detailsTable As DataTable = viewModel.LoadInvoiceDetails(invoiceId)

        ' 4) Call AddProductRow for each line
        For Each row As DataRow In detailsTable.Rows
            AddProductRow(row, Val(row("QUANTITY")))
        Next

        currentInvoiceId = invoiceId
        RecalculateTotals()
    End Sub

    ''' <summary>
    ''' Raised only when the user picks a supplier, not when code sets the selection.
    ''' </summary>
    Private Sub COMBO_SUPPLIER_CODE_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles COMBO_SUPPLIER_CODE.SelectionChangeCommitted
        RefreshSupplierBalance()
    End Sub

    ''' <summary>
    ''' An external supplier shows a balance of 0 and locks payment to cash on the cash account. Any
    ''' other supplier has its balance queried and payment unlocked. The flag stops nested calls
    ''' from querying again. The combo's items must be DataRowViews with an IS_EXTERNAL column.
    ''' </summary>
    Private Sub RefreshSupplierBalance()
        If isCustomerBalanceLoading Then Return
        isCustomerBalanceLoading = True
        Try

            If COMBO_SUPPLIER_CODE.SelectedIndex = -1 OrElse COMBO_SUPPLIER_CODE.SelectedValue Is Nothing Then
                SetBalanceDisplay(0D)
                ApplyCustomerPaymentLock(False)
                isCustomerBalanceLoading = False
            Else
                ' ** Verify if the selected supplier is an external one
                Dim rowView As DataRowView = TryCast(COMBO_SUPPLIER_CODE.SelectedItem, DataRowView)
                Dim isExternal As Boolean = False
                If rowView IsNot Nothing Then
                    isExternal = Convert.ToBoolean(rowView("IS_EXTERNAL"))
                End If

                ' ** Verify if supplier is External
                If isExternal Then
                    SetBalanceDisplay(0D)
                Else
                    ' ** Retriving the selected supplier balance
                    Dim selectedSupplierCode As Integer = Convert.ToInt32(COMBO_SUPPLIER_CODE.SelectedValue)
                    Dim balance As Decimal = supplierTransactionViewModel.GetSupplierBalance(selectedSupplierCode)
                    SetBalanceDisplay(balance)
                End If
                ApplyCustomerPaymentLock(isExternal)
                isCustomerBalanceLoading = False
            End If
        Finally
            isCustomerBalanceLoading = False
        End Try
    End Sub

    ''' <summary>
    ''' Example: 150 is shown green with the label meaning the supplier owes, -40 is shown coral
    ''' with the label meaning the amount is owed to the supplier, and 0 is shown white with the
    ''' plain label.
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
    ''' Locking selects the first account row flagged IS_CASH_ACCOUNT, sets payment index 0 and
    ''' disables the payment combo. Unlocking only re-enables the combo and leaves the current
    ''' selections as they are.
    ''' </summary>
    Private Sub ApplyCustomerPaymentLock(isLocked As Boolean)
        If isLocked Then
            ' ** 1- Setting the cash account as default
            Dim dt As DataTable = TryCast(COMBO_ACCOUNT.DataSource, DataTable)
            If dt IsNot Nothing Then
                Dim cashAccountRow = dt.AsEnumerable().FirstOrDefault(Function(r) Convert.ToBoolean(r("IS_CASH_ACCOUNT")))
                If cashAccountRow IsNot Nothing Then
                    COMBO_ACCOUNT.SelectedValue = cashAccountRow("ACCOUNT_CODE")
                End If
            End If


            ' ** 2- Setting Pay cash as default
            If COMBO_PAYMENT_TYPE_CODE.Items.Count > 0 Then
                COMBO_PAYMENT_TYPE_CODE.SelectedIndex = 0
            End If

            ' ** 3- Deleting the possibility to change the payment type
            COMBO_PAYMENT_TYPE_CODE.Enabled = False

        Else
            COMBO_PAYMENT_TYPE_CODE.Enabled = True
        End If
    End Sub


    ''' <summary>
    ''' A right-click records the row and selects it alone, so the context menu acts on that row.
    ''' Header clicks have an index of -1 and leave the previous selectedRow in place.
    ''' </summary>
    Private Sub DataGridResult_CellMouseClick(sender As Object, e As DataGridViewCellMouseEventArgs) Handles DataGridResult.CellMouseClick
        If e.Button = MouseButtons.Right Then
            Dim rowIndex As Integer = e.RowIndex
            Dim colIndex As Integer = e.ColumnIndex

            If rowIndex >= 0 AndAlso colIndex >= 0 Then
                selectedRow = DataGridResult.Rows(rowIndex)
                DataGridResult.ClearSelection()
                DataGridResult.Rows(rowIndex).Selected = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Opens the price-history dialog for the product code of the last right-clicked row. The
    ''' dialog is disposed when it closes.
    ''' </summary>
    Private Sub MENU_VIEW_HISTORY_PRICE_Click(sender As Object, e As EventArgs) Handles MENU_VIEW_HISTORY_PRICE.Click
        If selectedRow Is Nothing OrElse selectedRow.Cells("PRODUCT_CODE").Value Is Nothing Then
            MessageBox.Show("برجاء تحديد منتج من الجدول أولًا.", "تنبيه", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If

        Dim productCode As Integer = Convert.ToInt32(selectedRow.Cells("PRODUCT_CODE").Value)

        Using frm As New frmPreviousPrices()

            frm.LoadData(productCode)

            ' Show the form
            frm.ShowDialog()
        End Using
    End Sub

    Private Sub BTN_GET_PRODUCT_Click(sender As Object, e As EventArgs) Handles BTN_GET_PRODUCT.Click
        OpenProductScreen()
    End Sub
    ''' <summary>
    ''' Runs the picked product's name through the normal name search, so the row is built by the
    ''' same lookup. When several products share that name, the first result is added.
    ''' </summary>
    Private Sub OpenProductScreen()
        Dim prod As ProductModel = frmGetProduct.SelectProduct()

        If prod IsNot Nothing Then
            ' Adding product right away
            AddProductBySearch(prod.PRODUCT_NAME, False)
            TXT_SEARCH_NAME.Clear()
        Else
        End If
    End Sub
    ''' <summary>
    ''' Ctrl+Right and Ctrl+Left navigate between invoices. Ctrl+P or F1 opens the product picker.
    ''' Ctrl+N, Ctrl with numpad plus, Ctrl+= and Ctrl+Shift+= start a new invoice. Returning True
    ''' stops the key from reaching other controls.
    ''' </summary>
    Protected Overrides Function ProcessCmdKey(ByRef msg As Message, keyData As Keys) As Boolean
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
            Case Keys.Control Or Keys.N, Keys.Control Or Keys.Add, Keys.Control Or Keys.Oemplus, Keys.Control Or Keys.Shift Or Keys.Oemplus
                ResetForm()
                Return True
        End Select

        Return MyBase.ProcessCmdKey(msg, keyData)
    End Function

    Private Sub ClearDataGridSafely()
        Try
            ' 1- Erase the source of data before any rows Clearing
            DataGridResult.DataSource = Nothing

            ' 2- Erase all rows in the DataGrid rows
            DataGridResult.Rows.Clear()

            ' 3- Erase columns
            DataGridResult.Columns.Clear()

            ' 4- Erase memmory
            GC.Collect()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub COMBO_SUPPLIER_CODE_SelectedIndexChanged(sender As Object, e As EventArgs) Handles COMBO_SUPPLIER_CODE.SelectedIndexChanged

    End Sub

    ''' <summary>
    ''' Checks only that the search box holds a positive id. The barcodes come from the rows
    ''' currently in the grid; the invoice is not reloaded.
    ''' </summary>
    Private Sub BTN_PRINT_BARCODES_OLD_INVOICE_Click(sender As Object, e As EventArgs) Handles BTN_PRINT_BARCODES_OLD_INVOICE.Click

        Dim invoiceId As Integer = Val(TXT_SEARCH_INVOICE_ID.Text)

        If invoiceId <= 0 Then
            MessageBox.Show("أدخل رقم فاتورة صحيح.", "تنبيه", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Return
        End If

        BarcodePrintHelper.ShowBarcodePrintForCurrentGrid(DataGridResult)
    End Sub


    ''' <summary>
    ''' Builds the receipt from the current controls and grid. The party name is the supplier
    ''' combo's text, and the balance is the balance text as shown before saving. It must run before
    ''' the form is reset.
    ''' </summary>
    Private Sub printRecipt(INVOICE_ID As Integer)

        Dim mVM As New ReceiptViewModel
        '----  5. Collect the data to fill  ----------------------------------------------------------
        Dim supplierCode As Integer = CInt(COMBO_SUPPLIER_CODE.SelectedValue)
        Dim partyName As String = COMBO_SUPPLIER_CODE.Text

        Dim rModel As ReceiptModel = mVM.BuildFromGrid(
        InvoiceType,
        INVOICE_ID,
        supplierCode,
        partyName,
        TXT_SUPPLIER_BALANCE.Text,
        DATE_CREATED_AT.Value,
        DataGridResult,
        CDec(Val(TXT_TOTAL_BEFORE_DISCOUNT.Text)),
        CDec(Val(TXT_DISCOUNT_AMOUNT.Text)),
        CDec(Val(TXT_TOTAL_AFTER_DISCOUNT.Text)),
        CDec(Val(TXT_PAID_AMOUNT.Text))
  )
        '----  6. prepare and call print ---------------------------------------------------
        ReceiptPrinterServices.PrintReceipt(rModel)
    End Sub

End Class
