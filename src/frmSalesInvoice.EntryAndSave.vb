' Builds a sales invoice in a grid and saves it with its money transactions. Products come in
' through AddProductBySearch, and AddProductRow prices them by the chosen sale type and picks a
' store that still has enough stock after what the grid already holds; it then merges into a
' matching row or adds a new one. RecalculateTotals derives the totals, discount and remaining
' amount from the grid's TOTAL cells, and the isUpdating flag stops the TextChanged handlers from
' re-entering it. Saving turns the grid and fields into invoice, detail, transaction and
' customer-transaction models, and SaveOrUpdateInvoice picks update or insert by comparing the
' invoice id with nextAvailableInvoiceId. Load must fill unitDataDict and storeDataDict before
' rows are added, because base quantities and store codes come from them.
Partial Public Class frmSalesInvoice
    Inherits System.Windows.Forms.Form

    Dim viewModel As New InvoiceViewModel()
    Dim unitViewModel As New UnitViewModel()
    Dim transactionViewModel As New TransactionViewModel()
    Dim customerTransactionViewModel As New CustomerTransactionViewModel()
    Dim productViewModel As New ProductViewModel()

    Dim InstallmentViewModel As New InstallmentViewModel
    Dim storeViewModel As New StoreViewModel()
    ''' <summary>
    ''' Keyed by unit name as shown in the grid; an unknown name counts as base quantity 1 here and
    ''' gets unit code 0 when details are built.
    ''' </summary>
    Private unitDataDict As New Dictionary(Of String, UnitData)()
    ''' <summary>
    ''' Keyed by store name; grid rows hold only the name, so every store code lookup goes through
    ''' this map.
    ''' </summary>
    Private storeDataDict As New Dictionary(Of String, StoreData)()
    Dim suggestions As New AutoCompleteStringCollection()
    ''' <summary>
    ''' True while AddProductRow is filling cells, and cleared on each of its three exit paths.
    ''' </summary>
    Private isLoadingRows As Boolean = False
    Dim currentInvoiceId As Integer = 0
    ''' <summary>
    ''' Invoice ids below this value take the update path when saving; while it stays 0, any id of 0
    ''' or more is inserted as new.
    ''' </summary>
    Dim nextAvailableInvoiceId As Integer = 0

    ''' <summary>
    ''' Party code used for both the cash receipt transaction and the down-payment transaction.
    ''' </summary>
    Dim ExternalCustomerCode As Object = 0
    ''' <summary>
    ''' Re-entry guard shared by RecalculateTotals and the discount-amount handler, since writing a
    ''' text box fires its TextChanged handler.
    ''' </summary>
    Private isUpdating As Boolean = False
    Private isCustomerBalanceLoading As Boolean = False
    Private isOpeningForNew As Boolean = True


    Public Sub New()
        InitializeComponent()
        ' Set in the constructor so the type is fixed before Load or any save runs.
        viewModel.InvoiceType = InvoiceTypeEnum.Sales
        FormHelper.ApplyStandardStyle(Me, "فواتير مبيعات")
    End Sub

    Private Sub frmSalesInvoice_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' Wholesale is preselected, so new rows read WHOLESALE_PRICE until the user switches
            ' the sale type.
            RADIO_WHOLESALE.Checked = True
            ExternalCustomerCode = transactionViewModel.GetExternalCustomerCode()
            DataGridResult.ContextMenuStrip = ContextMenuStrip

            ' Both lookup maps must be loaded before any row is added or any store is chosen.
            unitDataDict = SharedDataLoader.LoadUnitData(unitViewModel)
            storeDataDict = SharedDataLoader.LoadStoreData(storeViewModel)

            ComboBoxLoader.LoadCustomers(COMBO_CUSTOMER_CODE)
            ComboBoxLoader.LoadPymentType(COMBO_PAYMENT_TYPE_CODE)
            ComboBoxLoader.LoadAccounts(COMBO_ACCOUNT)
            EnsureGridIsConfigured()

            If isOpeningForNew Then
                ResetForm(True)
            End If

        Catch ex As Exception
            MessageHelper.ShowError("Error loading form: " & ex.Message, "خطأ")
        End Try
    End Sub

    Private Sub EnsureGridIsConfigured()
        ' The column count check means a second call does nothing, so columns are never formatted
        ' or added twice.
        If DataGridResult.Columns.Count = 0 Then
            ' 1. كود تنسيق الأعمدة
            InvoiceDataGridHelper.FormatSalesGrid(DataGridResult)

            ' 2. كود تنسيق شكل الجدول والرؤوس
            DataGridHelper.ApplyDefaultStyle(DataGridResult)
        End If
    End Sub

#Region "AddRows"

    Public Sub AddProductBySearch(searchValue As String, Optional isBarCode As Boolean = True)
        ' Only the first matching row is used, and the selected customer is passed along with the
        ' search value.
        Dim productTable As DataTable = productViewModel.GetProductByBarcodeOrNameWithLastSalePrice(searchValue, COMBO_CUSTOMER_CODE.SelectedValue, isBarCode)

        If productTable.Rows.Count = 0 Then
            MessageHelper.ShowWarning("لم يتم العثور على أي منتج يطابق بيانات البحث.", "تنبيه")
            Return
        End If

        Dim row = productTable.Rows(0)

        ' A search always adds a quantity of 1 in the product's own unit.
        AddProductRow(row, 1)

        RecalculateTotals()

    End Sub

    ''' <summary>
    ''' With isUpdated the stored price, discount and store name are reused and no stock check or
    ''' merge happens; otherwise the price follows the sale type, the discount starts at 0 and
    ''' TrySelectStore picks the store.
    ''' </summary>
    Private Sub AddProductRow(row As DataRow, Optional qtyOverride As Decimal = 1, Optional isUpdated As Boolean = False)
        isLoadingRows = True

        Dim productCode As Double = Val(row("PRODUCT_CODE"))
        Dim unitName As String = row("UNIT_NAME").ToString()

        Dim qty As Decimal = qtyOverride
        ' Converts the chosen unit to base units, e.g. 2 of a unit with BaseQuantity 12 needs 24
        ' base units in stock.
        Dim baseQty As Decimal = GetBaseQuantity(unitName)

        Dim unitPrice As Decimal
        Dim discountPercent As Decimal

        If isUpdated Then
            unitPrice = Val(row("UNIT_PRICE"))
            discountPercent = Val(row("DISCOUNT"))
        Else
            unitPrice = GetUnitPriceBySaleType(row)
            discountPercent = 0
        End If

        Dim storeName As String = ""
        Dim storeCode As Integer

        If isUpdated Then
            storeName = row("STORE_NAME").ToString()
            storeCode = GetStoreCode(storeName)
        ElseIf Not TrySelectStore(productCode, qty * baseQty, storeName, storeCode) Then
            MessageHelper.ShowWarning($"لا يوجد كمية كافية للمنتج {row("PRODUCT_NAME")} في أي مخزن.", "تنبيه")
            isLoadingRows = False
            Return
        End If

        ' Example: price 50 with 10% discount gives 45; with qty 2 and base quantity 12 the row
        ' total is 45 × 2 × 12 = 1080.
        Dim finalPrice As Decimal = unitPrice - ((discountPercent / 100) * unitPrice)
        Dim totalPrice As Decimal = finalPrice * qty * baseQty

        Dim rowIndex As Integer

        ' Merging only applies to fresh additions, and rows match only when product code, unit
        ' name and store name are all equal, so the same product from another store gets its own
        ' row.
        If CHK_ADD_QUANTITY_IF_EXISTS.Checked AndAlso Not isUpdated Then
            For Each existingRow As DataGridViewRow In DataGridResult.Rows
                If Not existingRow.IsNewRow AndAlso
                   Val(existingRow.Cells("PRODUCT_CODE").Value) = productCode AndAlso
                   existingRow.Cells("UNIT_NAME").Value.ToString() = unitName AndAlso
                   existingRow.Cells("STORE_NAME").Value.ToString() = storeName Then

                    ' The merged quantity is the old one plus the added qty, repriced at the
                    ' current sale-type price with discount 0.
                    Dim currentQty As Double = Val(existingRow.Cells("QUANTITY").Value)
                    Dim newQty As Double = currentQty + CDbl(qty)
                    existingRow.Cells("QUANTITY").Value = newQty
                    UpdatePriceAndTotal(existingRow, newQty, unitPrice, discountPercent, baseQty)
                    isLoadingRows = False
                    RecalculateTotals()
                    Exit Sub
                End If
            Next
        End If

        rowIndex = DataGridResult.Rows.Add()
        With DataGridResult.Rows(rowIndex)
            FillRowCells(.Cells, row, productCode, unitName, storeName, qty, unitPrice, discountPercent, finalPrice, totalPrice)
        End With

        isLoadingRows = False

    End Sub

#End Region

#Region "Helper Methods"

    Private Function GetBaseQuantity(unitName As String) As Decimal
        ' A unit name missing from the map counts as 1, so its quantity is treated as already in
        ' base units.
        Return If(unitDataDict.ContainsKey(unitName), unitDataDict(unitName).BaseQuantity, 1)
    End Function

    Private Function GetStoreCode(name As String) As Integer
        ' Returns -1 for a store name that is not in the map.
        Return If(storeDataDict.ContainsKey(name), storeDataDict(name).StoreCode, -1)
    End Function

    ''' <summary>
    ''' Wholesale is checked first, then retail; if neither radio is checked the ALT_PRICE column is
    ''' used.
    ''' </summary>
    Private Function GetUnitPriceBySaleType(row As DataRow) As Decimal
        If RADIO_WHOLESALE.Checked Then Return Val(row("WHOLESALE_PRICE"))
        If RADIO_RETAIL.Checked Then Return Val(row("RETAIL_PRICE"))
        Return Val(row("ALT_PRICE"))

    End Function

    ''' <summary>
    ''' Returns the first store, in the order the stock map yields them, whose available stock minus
    ''' the grid's use covers the request. Example: 30 available and 24 already in the grid leaves
    ''' 6, too little for 12, so the next store is tried. The ByRef outputs are left unchanged when
    ''' it returns False.
    ''' </summary>
    Private Function TrySelectStore(productCode As Integer, requiredQty As Decimal, ByRef name As String, ByRef code As Integer) As Boolean

        Dim stockByStore = productViewModel.GetAvailableStockByStores(productCode)

        For Each kvp In stockByStore
            Dim storeCode = kvp.Key

            Dim availableQty = kvp.Value

            Dim usedQty = GetUsedStockInGrid(productCode, storeCode)

            ' The grid's own rows are subtracted so that several rows of one product cannot
            ' together claim more than a store holds.
            Dim remaining = availableQty - usedQty
            If remaining >= requiredQty Then

                ' Looks the store name up by code. A store missing from storeDataDict is skipped.
                Dim foundName As String = storeDataDict.FirstOrDefault(Function(x) x.Value.StoreCode = storeCode).Key
                If foundName Is Nothing Then Continue For
                name = foundName
                code = storeCode
                Return True
            End If

        Next

        Return False

    End Function

    ''' <summary>
    ''' Fills every cell by column name, so the grid must already have these columns from
    ''' EnsureGridIsConfigured.
    ''' </summary>
    Private Sub FillRowCells(cells As DataGridViewCellCollection, row As DataRow, productCode As Integer, unitName As String, storeName As String, qty As Decimal, unitPrice As Decimal, discountPercent As Decimal, finalPrice As Decimal, total As Decimal)
        cells("PRODUCT_CODE").Value = productCode
        cells("BARCODE").Value = row("BARCODE")
        cells("PRODUCT_NAME").Value = row("PRODUCT_NAME")
        cells("UNIT_NAME").Value = unitName
        cells("STORE_NAME").Value = storeName
        cells("QUANTITY").Value = qty
        cells("LAST_PRICE").Value = row("LAST_PRICE")
        cells("UNIT_PRICE").Value = unitPrice
        cells("DISCOUNT").Value = discountPercent
        cells("FINAL_UNIT_PRICE").Value = finalPrice
        cells("TOTAL").Value = total

        ' الحفاظ على الأعمدة الخفية (مهم للحسابات لاحقًا)
        cells("WHOLESALE_PRICE").Value = row("WHOLESALE_PRICE")
        cells("RETAIL_PRICE").Value = row("RETAIL_PRICE")
        cells("ALT_PRICE").Value = row("ALT_PRICE")
        cells("BUY_PRICE").Value = row("BUY_PRICE")

        ' تلوين خلية UNIT_PRICE حسب نوع البيع
        With cells("UNIT_PRICE")
            ' If no sale-type radio is checked, the cell keeps its existing back color.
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
    ''' Sums base units over the rows of this product whose store name maps to storeCode. Rows whose
    ''' store name is unknown are ignored. Example: rows of 2 × 12 and 5 × 1 give 29.
    ''' </summary>
    Private Function GetUsedStockInGrid(productCode As Integer, storeCode As Integer) As Decimal
        Dim totalUsed As Decimal = 0
        For Each row As DataGridViewRow In DataGridResult.Rows
            If Not row.IsNewRow AndAlso Val(row.Cells("PRODUCT_CODE").Value) = productCode AndAlso
               storeDataDict.ContainsKey(row.Cells("STORE_NAME").Value.ToString()) AndAlso
               storeDataDict(row.Cells("STORE_NAME").Value.ToString()).StoreCode = storeCode Then
                Dim qty As Double = Val(row.Cells("QUANTITY").Value)
                Dim unitName As String = row.Cells("UNIT_NAME").Value.ToString()
                Dim baseQty As Decimal = If(unitDataDict.ContainsKey(unitName), unitDataDict(unitName).BaseQuantity, 1)
                totalUsed += qty * baseQty
            End If
        Next
        Return totalUsed
    End Function

#End Region

#Region "Recalculation of Totals"

    Private Sub RecalculateTotals()
        ' Writing the discount and paid boxes below fires handlers that call back here; the flag
        ' makes those calls return at once.
        If isUpdating Then Return
        isUpdating = True
        Try

            ' Val reads an empty or missing TOTAL cell as 0.
            Dim total As Decimal = (From r As DataGridViewRow In DataGridResult.Rows
                                    Where Not r.IsNewRow
                                    Select Val(r.Cells("TOTAL").Value)).Sum

            TXT_TOTAL_BEFORE_DISCOUNT.Text = total.ToString("F2")

            Dim discountPercent As Double = Val(TXT_DISCOUNT_PERCENTAGE.Text)
            Dim discountValue As Double = total * discountPercent / 100

            ' The amount box is left alone while it has focus so the value being typed is not
            ' overwritten.
            If Not TXT_DISCOUNT_AMOUNT.Focused Then
                TXT_DISCOUNT_AMOUNT.Text = discountValue.ToString("F2")
            End If

            ' Example: total 1000 at 5% gives a discount of 50 and 950 after discount.
            Dim totalAfterDiscount As Double = total - discountValue
            TXT_TOTAL_AFTER_DISCOUNT.Text = totalAfterDiscount.ToString("F2")

            Dim paidAmount As Decimal

            ' The first payment type forces paid to equal the total, leaving 0 remaining; other
            ' types keep the typed amount, e.g. 950 − 300 = 650.
            If COMBO_PAYMENT_TYPE_CODE.SelectedIndex = 0 Then
                paidAmount = totalAfterDiscount
                TXT_PAID_AMOUNT.Text = paidAmount.ToString("F2")
            Else
                paidAmount = Val(TXT_PAID_AMOUNT.Text)
            End If

            TXT_REMAINING_AMOUNT.Text = (totalAfterDiscount - paidAmount).ToString("F2")

        Finally
            ' Cleared in Finally so an exception cannot leave totals frozen.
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
        ' Converts a typed amount back to a percentage, but only while the user is typing in the
        ' box and no recalculation is running.
        If isUpdating OrElse Not TXT_DISCOUNT_AMOUNT.Focused Then Return

        Dim totalBeforeDiscount As Decimal = Val(TXT_TOTAL_BEFORE_DISCOUNT.Text)
        Dim discountAmount As Decimal = Val(TXT_DISCOUNT_AMOUNT.Text)

        If totalBeforeDiscount > 0 Then
            ' Example: 50 of 1000 gives 5.00. With a zero total the percentage is left as it was.
            Dim discountPercent As Decimal = (discountAmount / totalBeforeDiscount) * 100
            ' Setting the percentage text fires its handler, and the flag makes that call to
            ' RecalculateTotals return early; the explicit call below then recomputes once.
            isUpdating = True
            TXT_DISCOUNT_PERCENTAGE.Text = discountPercent.ToString("F2")
            isUpdating = False
        End If

        RecalculateTotals()
    End Sub

#End Region

#Region "Save Invoice"

    Private Sub BTN_SAVE_Click(sender As Object, e As EventArgs) Handles BTN_SAVE.Click
        Try
            ' An empty grid saves nothing and shows no message.
            If DataGridResult.RowCount <= 0 Then Return

            ' Val turns an empty id box into 0.
            Dim invoiceId As Double = Val(TXT_INVOICE_ID.Text)
            Dim totalAfterDiscount As Double = Val(TXT_TOTAL_AFTER_DISCOUNT.Text)
            Dim amountPaid As Double = Val(TXT_PAID_AMOUNT.Text)
            Dim paymentType As Integer = Convert.ToInt32(COMBO_PAYMENT_TYPE_CODE.SelectedValue)
            Dim customerCode As Integer = Convert.ToInt32(COMBO_CUSTOMER_CODE.SelectedValue)
            Dim accountCode As Integer = Convert.ToInt32(COMBO_ACCOUNT.SelectedValue)
            Dim notes As String = TXT_NOTES.Text

            ' بناء نموذج الفاتورة
            Dim invoice = BuildInvoiceModel(invoiceId, customerCode, accountCode, notes, paymentType, amountPaid)

            ' بناء تفاصيل الفاتورة
            Dim details = BuildInvoiceDetails()

            ' بناء نموذج المعاملة المالية
            ' وبناء نموذج المعاملة المالية للعميل (CustomerTransaction)
            Dim transaction = BuildTransactionModel(invoiceId, amountPaid, notes, accountCode)
            ' The customer transaction records both the total after discount and the amount paid.
            Dim customerTransaction = customerTransactionViewModel.BuildCustomerTransactionModel(invoiceId, customerCode, accountCode, totalAfterDiscount, amountPaid, paymentType, notes)


            ' حفظ أو تعديل الفاتورة
            SaveOrUpdateInvoice(invoice, details, transaction, customerTransaction, paymentType)

            ' Reached only when saving succeeds; if it throws, the form keeps its entries.
            currentInvoiceId = 0
            ResetForm(True)

        Catch ex As Exception
            MessageBox.Show("خطأ أثناء حفظ الفاتورة: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' TOTAL_AMOUNT is the total before discount, and the discount is stored as an amount rather
    ''' than a percentage.
    ''' </summary>
    Private Function BuildInvoiceModel(invoiceId As Integer, customerCode As Integer, accountCode As Integer, notes As String, paymentType As Integer, paidAmount As Decimal) As ProductInvoiceModel
        Return New ProductInvoiceModel With {
            .INVOICE_ID = invoiceId,
            .PARTY_CODE = customerCode,
            .ACCOUNT_CODE = accountCode,
            .TOTAL_AMOUNT = Val(TXT_TOTAL_BEFORE_DISCOUNT.Text),
            .DISCOUNT_AMOUNT = Val(TXT_DISCOUNT_AMOUNT.Text),
            .PAID_AMOUNT = paidAmount,
            .PAYMENT_TYPE_CODE = paymentType,
            .NOTES = notes,
            .SALE_TYPE_CODE = GetSelectedSaleType()
        }
    End Function

    ''' <summary>
    ''' Quantities stay in the row's unit and BASE_QUANTITY travels alongside. Unknown units get
    ''' code 0 with base 1, and unknown stores get code 0, not the -1 that GetStoreCode returns.
    ''' </summary>
    Private Function BuildInvoiceDetails() As List(Of ProductInvoiceDetailModel)
        Dim details As New List(Of ProductInvoiceDetailModel)

        For Each row As DataGridViewRow In DataGridResult.Rows
            If row.IsNewRow Then Continue For

            Dim unitName = row.Cells("UNIT_NAME").Value.ToString
            Dim unitCode = If(unitDataDict.ContainsKey(unitName), unitDataDict(unitName).UnitCode, 0)
            Dim baseQty = If(unitDataDict.ContainsKey(unitName), unitDataDict(unitName).BaseQuantity, 1)

            Dim storeName = row.Cells("STORE_NAME").Value.ToString
            Dim storeCode = If(storeDataDict.ContainsKey(storeName), storeDataDict(storeName).StoreCode, 0)

            details.Add(New ProductInvoiceDetailModel With {
                .PRODUCT_CODE = row.Cells("PRODUCT_CODE").Value,
                .UNIT_CODE = unitCode,
                .STORE_CODE = storeCode,
                .BASE_QUANTITY = baseQty,
                .DISCOUNT = Val(row.Cells("DISCOUNT").Value),
                .UNIT_PRICE = Val(row.Cells("UNIT_PRICE").Value),
                .BUY_PRICE = Val(row.Cells("BUY_PRICE").Value),
                .QUANTITY = Val(row.Cells("QUANTITY").Value)
            })
        Next

        Return details
    End Function

    Private Function BuildTransactionModel(invoiceId As Integer, paidAmount As Decimal, notes As String, accountCode As Integer) As TransactionModel
        ' Records the paid amount as an IN_COMING transaction with source BE3_NAKDY against
        ' ExternalCustomerCode.
        Return transactionViewModel.BuildTransactionModel(ExternalCustomerCode, paidAmount, invoiceId, notes, TransactionTypeEnum.IN_COMING, TransactionSourceEnum.BE3_NAKDY, accountCode)
    End Function

    Private Sub SaveOrUpdateInvoice(invoice As ProductInvoiceModel, details As List(Of ProductInvoiceDetailModel), transaction As TransactionModel, customerTransaction As CustomerTransactionModel, paymentType As Integer)
        ' The update path updates all three records and creates no installment plan; CREATED_AT
        ' comes from the date picker on both paths.
        If invoice.INVOICE_ID < nextAvailableInvoiceId Then
            ' تعديل الفاتورة الموجودة
            invoice.UPDATED_AT = DateTime.Now
            invoice.UPDATED_BY = Mcontrol.currentUser.UserId
            invoice.CREATED_AT = DATE_CREATED_AT.Value

            viewModel.UpdateInvoice(invoice, details)
            transactionViewModel.UpdateTransaction(transaction)
            customerTransactionViewModel.UpdateTransactionByRefId(customerTransaction)

            MessageHelper.ShowSuccess("تم تعديل الفاتورة بنجاح.", "عملية ناجحه")
        Else
            ' حفظ فاتورة جديدة
            invoice.CREATED_AT = DATE_CREATED_AT.Value
            invoice.CREATED_BY = Mcontrol.currentUser.UserId

            viewModel.SaveNewInvoice(invoice, details)
            ' With TAKSEET no cash transaction is added here; the down payment is recorded through
            ' CreateInstallment instead.
            If paymentType <> PaymentTypeEnum.TAKSEET Then
                transactionViewModel.AddNewTransaction(transaction)
            End If
            customerTransactionViewModel.AddTransaction(customerTransaction)

            If paymentType = PaymentTypeEnum.TAKSEET Then
                CreateInstallment(invoice.INVOICE_ID)
            End If

            MessageHelper.ShowSuccess("تم حفظ الفاتورة بنجاح.", "عملية ناجحه")
        End If
    End Sub

    Private Sub CreateInstallment(invoiceId As Integer)
        ' Re-reads the combo, so a plan is created only if TAKSEET is still selected.
        If COMBO_PAYMENT_TYPE_CODE.SelectedValue <> PaymentTypeEnum.TAKSEET Then
            Return
        End If

        ' The plan must be created before its payments are generated, because payment generation
        ' gets the model only after InstallmentPlanId has been stored in it.
        Dim model = BuildInstallmentModel(invoiceId)
        CreateInstallmentPlanWithPayments(model)
        AddDownPaymentTransaction(model)
    End Sub

    ''' <summary>
    ''' The plan total is the amount after discount, the paid amount is taken as the down payment,
    ''' and the month count and first due date come from the form's controls.
    ''' </summary>
    Private Function BuildInstallmentModel(invoiceId As Integer) As InstallmentModel
        Dim model As New InstallmentModel()
        model.InvoiceId = invoiceId
        model.CustomerCode = COMBO_CUSTOMER_CODE.SelectedValue
        model.TotalAmount = Val(TXT_TOTAL_AFTER_DISCOUNT.Text)
        model.PaidAmount = Val(TXT_PAID_AMOUNT.Text)
        model.MonthsCount = Val(NUM_INSTALLMENT_MONTHS.Value)
        model.StartDate = DATE_FIRST_DUE_DATE.Value
        model.StatusCode = 1
        model.Notes = TXT_NOTES.Text
        Return model
    End Function

    Private Sub CreateInstallmentPlanWithPayments(model As InstallmentModel)
        model.InstallmentPlanId = InstallmentViewModel.CreateInstallmentPlan(model)
        InstallmentViewModel.GenerateInstallmentPayments(model)
    End Sub

    ''' <summary>
    ''' Records the down payment as an IN_COMING transaction with source TA7SEEL_AKSAT, the fixed
    ''' note text and the selected account.
    ''' </summary>
    Private Sub AddDownPaymentTransaction(model As InstallmentModel)
        Dim TransactionModel = transactionViewModel.BuildTransactionModel(
            ExternalCustomerCode,
            model.PaidAmount,
            model.InvoiceId,
            "مقدم تقسيط",
            TransactionTypeEnum.IN_COMING,
            TransactionSourceEnum.TA7SEEL_AKSAT,
            COMBO_ACCOUNT.SelectedValue
        )

        transactionViewModel.AddNewTransaction(TransactionModel)
    End Sub

#End Region

End Class
