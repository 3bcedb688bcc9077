' Builds, prices and saves a sales or sales-return invoice inside a user control. Products enter
' through AddProductBySearch. Each is priced by the selected sale type, placed in the first store
' with enough stock not already used by the grid, and appended to DataGridResult or merged into a
' matching row. RecalculateTotals then derives the invoice totals from the grid and the discount
' and paid boxes. Saving reads those boxes and rows back into invoice, detail, cash-transaction
' and customer-financial models, and picks update or insert by comparing the invoice id with
' nextAvailableInvoiceId. The unit and store dictionaries loaded on Load must be filled before any
' row is added.
Imports System.ComponentModel
Imports System.Windows.Forms

Partial Public Class UC_SaleAndReturnInvoice
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Drives the form title, the return-only button, the transaction type and source, and the sign
    ''' of the customer financial amounts.
    ''' </summary>
    Public Property InvoiceType As InvoiceTypeEnum = InvoiceTypeEnum.Sales

    ' ViewModels
    Private ReadOnly viewModel As New InvoiceViewModel()
    Private ReadOnly unitViewModel As New UnitViewModel()
    Private ReadOnly transactionViewModel As New TransactionViewModel
    Private ReadOnly productFinancialTransactionViewModel As New FinancialTransactionViewModel

    ReadOnly productViewModel As New ProductViewModel
    ReadOnly InstallmentViewModel As New InstallmentViewModel
    ReadOnly storeViewModel As New StoreViewModel

    ' Dictionaries to hold unit and store data
    Private unitDataDict As New Dictionary(Of String, UnitData)
    Private storeDataDict As New Dictionary(Of String, StoreData)

    Private ReadOnly suggestions As New AutoCompleteStringCollection()
    ''' <summary>
    ''' Set while AddProductRow is filling or merging a row. It is cleared before each of its normal
    ''' exits.
    ''' </summary>
    Private isLoadingRows As Boolean = False
    Private currentInvoiceId As Integer = 0
    Private nextAvailableInvoiceId As Integer = 0
    ''' <summary>
    ''' Filled on Load and converted with CInt when the cash transaction is built. That transaction
    ''' uses this code, not the customer chosen in the combo.
    ''' </summary>
    Private ExternalCustomerCode As Object = 0
    ''' <summary>
    ''' Re-entrancy guard shared by RecalculateTotals and TXT_DISCOUNT_AMOUNT_TextChanged. Writing a
    ''' text box inside the calculation fires TextChanged handlers that would otherwise recalculate
    ''' again.
    ''' </summary>
    Private isUpdating As Boolean = False
    Private isCustomerBalanceLoading As Boolean = False
    Friend isOpeningForNew As Boolean = True ' يتم التحكم فيه من الخارج
    ''' <summary>
    ''' Copies the type into viewModel as well as into the property, so both start out agreeing.
    ''' </summary>
    Public Sub New(invoiceType As InvoiceTypeEnum)
        InitializeComponent()
        Me.InvoiceType = invoiceType
        viewModel.InvoiceType = invoiceType
    End Sub
    Private Sub SalesInvoiceUserControl_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            RADIO_WHOLESALE.Checked = True
            ExternalCustomerCode = transactionViewModel.GetExternalCustomerCode()
            DataGridResult.ContextMenuStrip = ContextMenuStrip

            ' Load reference data
            unitDataDict = SharedDataLoader.LoadUnitData(unitViewModel)
            storeDataDict = SharedDataLoader.LoadStoreData(storeViewModel)
            ComboBoxLoader.LoadCustomersByTransactionCount(COMBO_CUSTOMER_CODE)
            ComboBoxLoader.LoadPymentType(COMBO_PAYMENT_TYPE_CODE)
            ComboBoxLoader.LoadAccountsByTransactionCount(COMBO_ACCOUNT)
            EnsureGridIsConfigured()
            ' When a caller has set isOpeningForNew to False before Load, ResetForm is skipped and
            ' the current contents are kept.
            If isOpeningForNew Then
                ResetForm(True)
            End If


            ' For any type other than SalesReturn, only the title changes, and the old-invoice
            ' button keeps its designer visibility.
            If InvoiceType = InvoiceTypeEnum.SalesReturn Then
                Me.BackColor = Color.LavenderBlush
                LAB_FORM_TITLE.Text = "فاتورة مرتجع مبيعات"
                BTN_LOAD_OLD_INVOICE.Visible = True

            Else
                LAB_FORM_TITLE.Text = "فاتورة مبيعات"


            End If

        Catch ex As Exception
            MessageHelper.ShowError("Error loading form: " & ex.Message, "خطأ")
        End Try


    End Sub
    Private Sub EnsureGridIsConfigured()
        ' Formats the grid only when it has no columns, so running this again does not add
        ' duplicate columns.
        If DataGridResult.Columns.Count = 0 Then
            InvoiceDataGridHelper.FormatSalesGrid(DataGridResult)
            DataGridHelper.ApplyDefaultStyle(DataGridResult, DataGridViewAutoSizeColumnsMode.None, Nothing, Nothing, Nothing, Nothing, 35, False)
        End If
    End Sub

    ' طريقة استدعاء من الخارج لإضافة منتج
    Public Sub AddProductBySearch(searchValue As String, Optional isBarCode As Boolean = True)
        ' The selected customer code is passed so the result can carry that customer's last sale
        ' price. Only the first matching row is used, with quantity 1.
        Dim result = productViewModel.GetProductByBarcodeOrNameWithLastSalePrice(searchValue, CInt(COMBO_CUSTOMER_CODE.SelectedValue), isBarCode)

        If result.Rows.Count = 0 Then
            MessageHelper.ShowWarning("لم يتم العثور على أي منتج يطابق بيانات البحث.", "تنبيه")
            Return
        End If

        Dim row = result.Rows(0)
        AddProductRow(row, 1, False)
        ' Needed here because AddProductRow recalculates totals only on its merge path, not after
        ' appending a new row.
        RecalculateTotals()
    End Sub

    ''' <summary>
    ''' With isUpdated True, the price, discount and store are taken from the supplied row and the
    ''' stock check is skipped. Otherwise the price comes from the sale type, the discount is 0 and
    ''' a store is chosen by available stock.
    ''' </summary>
    Private Sub AddProductRow(row As DataRow, Optional qtyOverride As Decimal = 1, Optional isUpdated As Boolean = False)
        isLoadingRows = True

        Dim productCode = Val(row("PRODUCT_CODE"))
        Dim unitName = row("UNIT_NAME").ToString()
        Dim qty = qtyOverride
        ' Units missing from unitDataDict count as 1 base unit.
        Dim baseQty = GetBaseQuantity(unitName)

        Dim unitPrice As Decimal
        Dim discountPercent As Decimal
        If isUpdated Then
            unitPrice = Val(row("UNIT_PRICE"))
            discountPercent = Val(row("DISCOUNT"))
        Else
            unitPrice = GetUnitPriceBySaleType(row)
            discountPercent = 0
        End If
        Dim selectedStoreName = ""
        Dim selectedStoreCode As Integer
        If isUpdated Then
            selectedStoreName = row("STORE_NAME").ToString()
            selectedStoreCode = GetStoreCode(selectedStoreName)
        Else
            ' The stock requirement is in base units. For example, 2 of a unit with BaseQuantity
            ' 12 needs 24.
            If Not TrySelectStore(CInt(productCode), qty * baseQty, selectedStoreName, selectedStoreCode) Then
                MessageHelper.ShowWarning($"لا يوجد كمية كافية للمنتج {row("PRODUCT_NAME")} في أي مخزن.", "تنبيه")
                isLoadingRows = False
                Exit Sub
            End If
        End If

        ' Worked example: a unit price of 50 with a 10 percent discount gives 45. With qty 2 and
        ' baseQty 12, the total is 45 × 2 × 12 = 1080.
        Dim finalUnitPrice = unitPrice - ((discountPercent / 100) * unitPrice)
        Dim total = finalUnitPrice * qty * baseQty

        ' Merging requires the same product code, unit name and store name. The store was chosen
        ' with this row's existing usage already subtracted, so the merged quantity still fits in
        ' that store.
        If CHK_ADD_QUANTITY_IF_EXISTS.Checked AndAlso Not isUpdated Then
            For Each ExistingRow As DataGridViewRow In DataGridResult.Rows
                If ExistingRow.IsNewRow Then Continue For

                If Val(ExistingRow.Cells("PRODUCT_CODE").Value) = productCode AndAlso
               ExistingRow.Cells("UNIT_NAME").Value.ToString() = unitName AndAlso
               ExistingRow.Cells("STORE_NAME").Value.ToString() = selectedStoreName Then
                    Dim currentQty = Val(ExistingRow.Cells("QUANTITY").Value)
                    Dim newQty = currentQty + qty
                    ExistingRow.Cells("QUANTITY").Value = newQty

                    UpdatePriceAndTotal(ExistingRow, newQty, unitPrice, discountPercent, baseQty)
                    isLoadingRows = False
                    RecalculateTotals()
                    Exit Sub
                End If
            Next
        End If

        Dim newRowIndex = DataGridResult.Rows.Add()

        With DataGridResult.Rows(newRowIndex)
            FillRowCells(.Cells, row, CInt(productCode), unitName, selectedStoreName, qty, unitPrice, discountPercent, finalUnitPrice, total)
        End With

        isLoadingRows = False
    End Sub
    ''' <summary>
    ''' Unknown unit names fall back to 1.
    ''' </summary>
    Private Function GetBaseQuantity(unitName As String) As Decimal
        Return If(unitDataDict.ContainsKey(unitName), unitDataDict(unitName).BaseQuantity, 1)
    End Function

    ''' <summary>
    ''' Returns -1 for a store name not in storeDataDict.
    ''' </summary>
    Private Function GetStoreCode(name As String) As Integer
        Return If(storeDataDict.ContainsKey(name), storeDataDict(name).StoreCode, -1)
    End Function


    ''' <summary>
    ''' Any state other than wholesale or retail, including neither radio checked, falls through to
    ''' ALT_PRICE.
    ''' </summary>
    Private Function GetUnitPriceBySaleType(row As DataRow) As Decimal
        If RADIO_WHOLESALE.Checked Then
            Return CDec(Val(row("WHOLESALE_PRICE")))
        ElseIf RADIO_RETAIL.Checked Then
            Return CDec(Val(row("RETAIL_PRICE")))
        Else
            Return CDec(Val(row("ALT_PRICE")))
        End If
    End Function

    ''' <summary>
    ''' Stores are tried in the order GetAvailableStockByStores returns them, and the first one that
    ''' can cover requiredQty wins. Example: stock 100 with 24 base units already in the grid leaves
    ''' 76, so a request for 60 passes. The name and code stay unchanged when False is returned.
    ''' </summary>
    Private Function TrySelectStore(productCode As Integer, requiredQty As Decimal, ByRef name As String, ByRef code As Integer) As Boolean
        Dim stockList = productViewModel.GetAvailableStockByStores(productCode)

        For Each kvp In stockList
            Dim stockStoreCode = kvp.Key
            Dim stockQty = kvp.Value
            Dim usedQty = GetUsedStockInGrid(productCode, stockStoreCode)

            Dim remaining = stockQty - usedQty
            If remaining >= requiredQty Then
                ' The name comes from a reverse lookup on the store code. A code missing from
                ' storeDataDict is skipped.
                Dim foundName As String = storeDataDict.FirstOrDefault(Function(sd) sd.Value.StoreCode = stockStoreCode).Key
                If foundName Is Nothing Then Continue For
                name = foundName
                code = stockStoreCode
                Return True
            End If
        Next

        Return False
    End Function

    ''' <summary>
    ''' The hidden price columns are copied from the source row so the alternative prices and buy
    ''' price stay on the row. BUY_PRICE is later read back into the invoice detail.
    ''' </summary>
    Private Sub FillRowCells(cells As DataGridViewCellCollection, row As DataRow, productCode As Integer, unitName As String, storeName As String, qty As Decimal, unitPrice As Decimal, discountPercent As Decimal, finalPrice As Decimal, total As Decimal)
        cells("PRODUCT_CODE").Value = productCode
        cells("BARCODE").Value = row("BARCODE")
        cells("PRODUCT_NAME").Value = row("PRODUCT_NAME")
        cells("UNIT_NAME").Value = unitName
        cells("STORE_NAME").Value = storeName
        cells("QUANTITY").Value = qty
        cells("LAST_PRICE").Value = row("LAST_PRICE") ' جلب آخر سعر بيع من قاعدة البيانات
        cells("UNIT_PRICE").Value = unitPrice
        cells("DISCOUNT").Value = discountPercent
        cells("FINAL_UNIT_PRICE").Value = finalPrice
        cells("TOTAL").Value = total

        cells("WHOLESALE_PRICE").Value = row("WHOLESALE_PRICE")
        cells("RETAIL_PRICE").Value = row("RETAIL_PRICE")
        cells("ALT_PRICE").Value = row("ALT_PRICE")
        cells("BUY_PRICE").Value = row("BUY_PRICE")

        ' The colour marks which sale type priced the row. No colour is set when none of the three
        ' radios is checked.
        With cells("UNIT_PRICE")
            If RADIO_RETAIL.Checked Then
                .Style.BackColor = Color.LightBlue
            ElseIf RADIO_WHOLESALE.Checked Then
                .Style.BackColor = Color.LightGreen
            ElseIf RADIO_ALT.Checked Then
                .Style.BackColor = Color.LightYellow
            End If
        End With

    End Sub

    ''' <summary>
    ''' Sums the quantity already placed in the grid for one product and store, converted to base
    ''' units. Rows whose store name is not in storeDataDict are not counted against any store.
    ''' </summary>
    Private Function GetUsedStockInGrid(productCode As Integer, storeCode As Integer) As Decimal
        Dim used As Decimal = 0
        For Each row As DataGridViewRow In DataGridResult.Rows
            If row.IsNewRow Then Continue For
            If Val(row.Cells("PRODUCT_CODE").Value) = productCode AndAlso
           storeDataDict.ContainsKey(row.Cells("STORE_NAME").Value.ToString()) AndAlso
           storeDataDict(row.Cells("STORE_NAME").Value.ToString()).StoreCode = storeCode Then

                Dim qty = Val(row.Cells("QUANTITY").Value)
                Dim unitName = row.Cells("UNIT_NAME").Value.ToString()
                Dim baseQty = If(unitDataDict.ContainsKey(unitName), unitDataDict(unitName).BaseQuantity, 1)
                used += qty * baseQty
            End If
        Next
        Return used
    End Function


    Private Sub RecalculateTotals()
        ' Returns at once when already running. This absorbs the TextChanged events fired by its
        ' own writes, for example to TXT_PAID_AMOUNT.
        If isUpdating Then Exit Sub
        isUpdating = True
        Try

            ' Calculate the total before discount
            Dim totalBeforeDiscount As Decimal = DataGridResult.Rows.Cast(Of DataGridViewRow)().
            Where(Function(r) Not r.IsNewRow).
            Sum(Function(r) Val(r.Cells("TOTAL").Value))

            TXT_TOTAL_BEFORE_DISCOUNT.Text = totalBeforeDiscount.ToString("F2")

            ' Calculate the discount amount
            Dim discountPercent = Val(TXT_DISCOUNT_PERCENTAGE.Text)
            Dim discountAmount = (totalBeforeDiscount * discountPercent) / 100
            ' Left alone while the user is typing in the amount box, so the user's entry is not
            ' overwritten mid-edit.
            If Not TXT_DISCOUNT_AMOUNT.Focused Then
                TXT_DISCOUNT_AMOUNT.Text = discountAmount.ToString("F2")
            End If

            ' Calculate the total after discount
            Dim totalAfterDiscount = totalBeforeDiscount - discountAmount
            TXT_TOTAL_AFTER_DISCOUNT.Text = totalAfterDiscount.ToString("F2")

            ' Calculate the paid amount
            Dim paid As Decimal
            ' The choice depends on the combo's position, not its SelectedValue, so it relies on
            ' the load order of the payment types.
            If COMBO_PAYMENT_TYPE_CODE.SelectedIndex = 0 Then
                ' If payment type is cash, set paid amount to total after discount
                paid = totalAfterDiscount
                TXT_PAID_AMOUNT.Text = paid.ToString("F2")
            Else
                ' If payment type is not cash, use the existing paid amount
                paid = Val(TXT_PAID_AMOUNT.Text)
            End If

            ' Calculate the remaining amount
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

    Private Sub TXT_DISCOUNT_AMOUNT_TextChanged(sender As Object, e As EventArgs) Handles TXT_DISCOUNT_AMOUNT.TextChanged
        ' Reacts only to the user's own typing. Programmatic writes happen while the box is
        ' unfocused or while isUpdating is set.
        If isUpdating OrElse Not TXT_DISCOUNT_AMOUNT.Focused Then Exit Sub

        Dim totalBefore As Decimal = Val(TXT_TOTAL_BEFORE_DISCOUNT.Text)
        Dim discountAmount As Decimal = Val(TXT_DISCOUNT_AMOUNT.Text)

        If totalBefore > 0 Then
            ' Converts the typed amount back into a percentage. For example, 50 of 1000 gives
            ' 5.00. With a before-discount total of 0, the percentage is left unchanged.
            Dim discountPercent = (discountAmount / totalBefore) * 100
            ' Setting isUpdating makes the percentage TextChanged handler's recalculation return
            ' at once. The explicit call below then does the work once.
            isUpdating = True
            TXT_DISCOUNT_PERCENTAGE.Text = discountPercent.ToString("F2")
            isUpdating = False
        End If

        RecalculateTotals()
    End Sub

#Region "Save Invoice"
    Private Sub BTN_SAVE_Click(sender As Object, e As EventArgs) Handles BTN_SAVE.Click
        Try
            ' An empty grid saves nothing and leaves the form as it is.
            If DataGridResult.RowCount <= 0 Then Return

            ' Retrieve and convert invoice data
            Dim invoiceId As Integer = Val(TXT_INVOICE_ID.Text)
            Dim fullAmount As Double = Val(TXT_TOTAL_AFTER_DISCOUNT.Text)
            Dim paidAmount As Double = Val(TXT_PAID_AMOUNT.Text)
            Dim paymentType As Integer = Convert.ToInt32(COMBO_PAYMENT_TYPE_CODE.SelectedValue)
            Dim customerCode As Integer = Convert.ToInt32(COMBO_CUSTOMER_CODE.SelectedValue)
            Dim accountCode As Integer = Convert.ToInt32(COMBO_ACCOUNT.SelectedValue)
            Dim notes As String = TXT_NOTES.Text

            ' Build invoice and transaction models
            Dim invoice As ProductInvoiceModel = BuildInvoiceModel(invoiceId, customerCode, accountCode, notes, paymentType, paidAmount)
            Dim invoiceDetails As List(Of ProductInvoiceDetailModel) = BuildInvoiceDetails()
            Dim transaction As TransactionModel = BuildTransactionModel(invoiceId, paidAmount, notes, accountCode)
            ' For a return, the total and paid amounts are negated. For example, 950 and 950
            ' become -950 and -950.
            Dim customerTransaction As ProductFinancialTransactionModel = productFinancialTransactionViewModel.BuildFinancialTransactionModel(1, invoiceId, customerCode, accountCode,
                                                                                If(InvoiceType = InvoiceTypeEnum.SalesReturn, -fullAmount, fullAmount), If(InvoiceType = InvoiceTypeEnum.SalesReturn, -paidAmount, paidAmount), paymentType, notes)

            ' Save or update the invoice
            SaveOrUpdateInvoice(invoice, invoiceDetails, transaction, customerTransaction, paymentType)

            ' Clean up and reset
            currentInvoiceId = 0
            ' The reset happens only after a successful save. On an exception, the message is
            ' shown and the entered invoice stays on screen.
            ResetForm(True)
        Catch ex As Exception
            MessageBox.Show("خطأ أثناء حفظ الفاتورة: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' TOTAL_AMOUNT is the before-discount total. The discount is stored separately as the amount
    ''' from TXT_DISCOUNT_AMOUNT, both read back from the text boxes.
    ''' </summary>
    Private Function BuildInvoiceModel(invoiceId As Integer, customerCode As Integer, accountCode As Integer, notes As String, paymentType As Integer, paidAmount As Decimal) As ProductInvoiceModel
        Return New ProductInvoiceModel With {
        .INVOICE_ID = invoiceId,
        .PARTY_CODE = customerCode,
        .ACCOUNT_CODE = accountCode,
        .TOTAL_AMOUNT = CDec(Val(TXT_TOTAL_BEFORE_DISCOUNT.Text)),
        .DISCOUNT_AMOUNT = CDec(Val(TXT_DISCOUNT_AMOUNT.Text)),
        .PAID_AMOUNT = paidAmount,
        .PAYMENT_TYPE_CODE = paymentType,
        .NOTES = notes,
        .SALE_TYPE_CODE = GetSelectedSaleType()
    }
    End Function

    Private Function BuildInvoiceDetails() As List(Of ProductInvoiceDetailModel)
        Dim invoiceDetails As New List(Of ProductInvoiceDetailModel)

        For Each row As DataGridViewRow In DataGridResult.Rows
            If row.IsNewRow Then Continue For ' Skip checking row

            Dim selectedUnitName As String = row.Cells("UNIT_NAME").Value.ToString()
            ' Unknown unit or store names are saved with code 0 and base quantity 1.
            Dim unitCode As Integer = If(unitDataDict.ContainsKey(selectedUnitName), unitDataDict(selectedUnitName).UnitCode, 0)
            Dim baseQty As Decimal = If(unitDataDict.ContainsKey(selectedUnitName), unitDataDict(selectedUnitName).BaseQuantity, 1)

            Dim selectedStoreName As String = row.Cells("STORE_NAME").Value.ToString()
            Dim storeCode As Integer = If(storeDataDict.ContainsKey(selectedStoreName), storeDataDict(selectedStoreName).StoreCode, 0)

            Dim invoiceDetail As New ProductInvoiceDetailModel With {
            .PRODUCT_CODE = CInt(row.Cells("PRODUCT_CODE").Value),
            .UNIT_CODE = unitCode,
            .STORE_CODE = storeCode,
            .BASE_QUANTITY = baseQty,
            .DISCOUNT = CDec(Val(row.Cells("DISCOUNT").Value)),
            .UNIT_PRICE = CDec(Val(row.Cells("UNIT_PRICE").Value)),
            .BUY_PRICE = CDec(Val(row.Cells("BUY_PRICE").Value)),
            .QUANTITY = CDec(Val(row.Cells("QUANTITY").Value))
        }

            invoiceDetails.Add(invoiceDetail)
        Next

        Return invoiceDetails
    End Function

    Private Function BuildTransactionModel(invoiceId As Integer, paidAmount As Decimal, notes As String, accountCode As Integer) As TransactionModel
        ' Sales record a Deposit and returns a Refund. The account code is placed in the first
        ' nullable slot for sales and in the second slot for returns, and the other slot is
        ' Nothing.
        Dim transactionType = If(InvoiceType = InvoiceTypeEnum.SalesReturn, TransactionTypeEnum.Refund, TransactionTypeEnum.Deposit)
        Dim sourceType = If(InvoiceType = InvoiceTypeEnum.SalesReturn,
                        TransactionSourceEnum.SaleReturnInvoice,
                        TransactionSourceEnum.SaleInvoice)

        Return transactionViewModel.BuildTransactionModel(
        CInt(ExternalCustomerCode),
        paidAmount,
        invoiceId,
        notes,
        transactionType,
        sourceType,
        If(InvoiceType = InvoiceTypeEnum.SalesReturn, Nothing, CType(accountCode, Integer?)),
        If(InvoiceType = InvoiceTypeEnum.SalesReturn, CType(accountCode, Integer?), Nothing)
    )
    End Function
    ''' <summary>
    ''' Returns negate both amounts, the same sign rule used for the financial transaction built in
    ''' BTN_SAVE_Click.
    ''' </summary>
    Private Function BuildCustomerTransactionModel(invoiceId As Integer, customerCode As Integer, accountCode As Integer, totalAmount As Decimal, paidAmount As Decimal, paymentType As Integer, notes As String) As CustomerTransactionModel

        Dim finalAmount As Decimal = If(InvoiceType = InvoiceTypeEnum.SalesReturn, -totalAmount, totalAmount)
        Dim finalPaid As Decimal = If(InvoiceType = InvoiceTypeEnum.SalesReturn, -paidAmount, paidAmount)

        Return New CustomerTransactionModel With {
                .RefId = invoiceId,
                .AccountCode = accountCode,
                .CustomerCode = customerCode,
                .Amount = finalAmount,
                .PaidAmount = finalPaid,
                .PaymentTypeCode = paymentType,
                .Notes = notes
            }
    End Function

    Private Sub SaveOrUpdateInvoice(invoice As ProductInvoiceModel, details As List(Of ProductInvoiceDetailModel), transaction As TransactionModel, customerTransaction As ProductFinancialTransactionModel, paymentType As Integer)
        ' Ids below nextAvailableInvoiceId are treated as existing invoices and updated. Any other
        ' id is inserted as new.
        If invoice.INVOICE_ID < nextAvailableInvoiceId Then
            invoice.UPDATED_AT = DateTime.Now
            invoice.UPDATED_BY = CInt(currentUser.UserId)
            invoice.CREATED_AT = DATE_CREATED_AT.Value
            viewModel.UpdateInvoice(invoice, details)
            transactionViewModel.UpdateTransaction(transaction)
            MessageHelper.ShowSuccess("تم تعديل الفاتورة بنجاح.", "عملية ناجحه")
        Else
            invoice.CREATED_AT = DATE_CREATED_AT.Value
            invoice.CREATED_BY = CInt(currentUser.UserId)
            viewModel.SaveNewInvoice(invoice, details)
            ' Payment type code 3 adds no cash transaction here and creates an installment plan
            ' instead.
            If paymentType <> 3 Then
                transactionViewModel.AddNewTransaction(transaction)
            End If

            If paymentType = 3 Then
                CreateInstallment(invoice.INVOICE_ID)
            End If
            MessageHelper.ShowSuccess("تم حفظ الفاتورة بنجاح.", "عملية ناجحه")
        End If

        ' Runs for both the update and the insert path, and matches the existing record by
        ' reference id.
        productFinancialTransactionViewModel.InsertOrUpdateTransactionByRefId(customerTransaction)
    End Sub

    Private Sub CreateInstallment(invoiceId As Integer)
        ' A second guard: the plan and down-payment transaction are only built when the combo's
        ' value equals PaymentTypeEnum.TAKSEET.
        If COMBO_PAYMENT_TYPE_CODE.SelectedValue <> PaymentTypeEnum.TAKSEET Then
            Exit Sub
        End If
        ' The model is built once and shared, so the plan and its down-payment transaction use the
        ' same values.
        Dim installmentModel = BuildInstallmentModel(invoiceId)
        CreateInstallmentPlanWithPayments(installmentModel)
        AddDownPaymentTransaction(installmentModel)
    End Sub

#End Region

End Class
