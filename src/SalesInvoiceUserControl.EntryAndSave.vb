' Builds and saves sales invoices. A product search returns one product row. That row is priced by
' the selected sale type and placed in the first store whose stock, less what grid rows already
' take, covers the quantity in base units. The row is then added to the grid or merged into a
' matching one. Every edit feeds RecalculateTotals, which turns the row totals into discount, net,
' paid and remaining amounts. The isUpdating flag stops the text-box handlers from calling back
' into it. On save the invoice, its details, a cash transaction and a customer transaction are
' built from the grid and text boxes. They are updated when the invoice ID is below the
' nextAvailableInvoiceId that ResetForm fetched, and inserted otherwise. Installment sales also
' get a plan, generated payments and a down-payment transaction.
Partial Public Class SalesInvoiceUserControl
    Inherits System.Windows.Forms.UserControl

    ' نماذج العرض والعمليات
    Private viewModel As New InvoiceViewModel()
    Private unitViewModel As New UnitViewModel()
    Private transactionViewModel As New TransactionViewModel()
    Private customerTransactionViewModel As New CustomerTransactionViewModel()
    Private productViewModel As New ProductViewModel()
    Private InstallmentViewModel As New InstallmentViewModel()
    Private storeViewModel As New StoreViewModel()

    ' قواميس البيانات المرجعية
    Private unitDataDict As New Dictionary(Of String, UnitData)()
    ''' <summary>
    ''' Keyed by store name. GetStoreCode looks a store up by name, and TrySelectStore searches the
    ''' values for a code to get the name back.
    ''' </summary>
    Private storeDataDict As New Dictionary(Of String, StoreData)()

    ' وضع الاقتراحات لحقول النص (كود/اسم المنتج)
    Private suggestions As New AutoCompleteStringCollection()

    ' لوضع تحميل الصفوف لتعطيل الأحداث أثناء الإضافة
    Private isLoadingRows As Boolean = False

    ' لتتبع الفاتورة الحالية والسابقة
    Private currentInvoiceId As Integer = 0
    ''' <summary>
    ''' Save threshold set only by ResetForm. An invoice ID below it is treated as an existing
    ''' invoice and updated; any other ID is inserted as new.
    ''' </summary>
    Private nextAvailableInvoiceId As Integer = 0

    ' كود المورد الافتراضي (الثابت)
    Private ExternalCustomerCode As Object = 0

    ' لتفادي الدوائر (Recursion) عند التحديث
    Private isUpdating As Boolean = False

    ' لتمييز عمليات تحميل رصيد العميل
    Private isCustomerBalanceLoading As Boolean = False

    ' لتمييز أول فتح للـ UserControl
    Private isOpeningForNew As Boolean = True

#Region "Event Handlers"

    Public Sub New()
        InitializeComponent()
        ' Set before Load runs, so the invoice view model already knows it serves sales when
        ' ResetForm asks it for the next invoice ID.
        viewModel.InvoiceType = InvoiceTypeEnum.Sales
    End Sub

    ''' <summary>
    ''' تحميل المكوّن وإعداد الواجهة
    ''' </summary>
    Private Sub SalesInvoiceUserControl_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The unit and store dictionaries are filled before ResetForm and before any row can be
        ' added. Their lookups fall back to defaults when empty, so an early row would get base
        ' quantity 1 and no store.
        Try
            ' دائما افتراضياً السعر بالجملة
            RADIO_WHOLESALE.Checked = True

            ' الحصول على المورد الافتراضي
            ExternalCustomerCode = transactionViewModel.GetExternalCustomerCode()

            ' ربط قائمة السياق بشبكة البيانات
            DataGridResult.ContextMenuStrip = ContextMenuStrip

            ' تحميل البيانات المرتبطة بالوحدات والمخازن
            unitDataDict = SharedDataLoader.LoadUnitData(unitViewModel)
            storeDataDict = SharedDataLoader.LoadStoreData(storeViewModel)

            ' تحميل العملاء وطرق الدفع والحسابات
            ComboBoxLoader.LoadCustomers(COMBO_CUSTOMER_CODE)
            ComboBoxLoader.LoadPymentType(COMBO_PAYMENT_TYPE_CODE)
            ComboBoxLoader.LoadAccounts(COMBO_ACCOUNT)

            ' إعداد الأعمدة وتنسيقها في الشبكة
            EnsureGridIsConfigured()

            ' إذا كان أول فتح، اضبط الخيارات الافتراضية
            If isOpeningForNew Then
                ' Fetches the next invoice ID, which also becomes the update-or-insert threshold
                ' used by SaveOrUpdateInvoice.
                ResetForm(True)
            End If

        Catch ex As Exception
            MessageHelper.ShowError("Error loading form: " & ex.Message, "خطأ")
        End Try
    End Sub

    ''' <summary>
    ''' يضمن أن الشبكة مهيأة بالأعمدة المناسبة ومنسق بشكل صحيح
    ''' </summary>
    Private Sub EnsureGridIsConfigured()
        ' إذا لم تتم تهيئة الشبكة بعد (0 أعمدة)
        If DataGridResult.Columns.Count = 0 Then
            ' تجهيز الأعمدة وتنسيقها عبر دوال مساعدة
            InvoiceDataGridHelper.FormatSalesGrid(DataGridResult)
            ' Runs only while the grid has no columns, so a repeated Load keeps the existing
            ' columns and style. Rows get height 35 and columns are not auto-sized.
            DataGridHelper.ApplyDefaultStyle(DataGridResult, DataGridViewAutoSizeColumnsMode.None, Nothing, Nothing, Nothing, Nothing, 35, False)
        End If
    End Sub

    ''' <summary>
    ''' البحث عن المنتج بواسطة الباركود أو الاسم ثم إضافته إلى الفاتورة
    ''' </summary>
    ''' <param name="searchValue">قيمة البحث (الباركود أو الاسم)</param>
    ''' <param name="isBarCode">هل البحث بالباركود أم بالاسم؟</param>
    Public Sub AddProductBySearch(searchValue As String, Optional isBarCode As Boolean = True)
        ' The selected customer code is passed with the search so the returned row carries that
        ' customer's last sale price, which FillRowCells shows as LAST_PRICE.
        Dim results = productViewModel.GetProductByBarcodeOrNameWithLastSalePrice(
            searchValue,
            CInt(COMBO_CUSTOMER_CODE.SelectedValue),
            isBarCode
        )

        If results.Rows.Count = 0 Then
            MessageHelper.ShowWarning("لم يتم العثور على أي منتج يطابق بيانات البحث.", "تنبيه")
            Exit Sub
        End If

        ' Only the first match is used, even when a name search returns several products.
        Dim row As DataRow = results.Rows(0)
        ' Quantity 1 and isUpdated False: the price comes from the sale-type radios and the store
        ' is picked by available stock.
        AddProductRow(row, 1, False)
        RecalculateTotals()
    End Sub

    ''' <summary>
    ''' إضافه صف منتج يحدث لهذا الصف ويتغير بيه تفاصيل الفاتوره
    ''' </summary>
    ''' <param name="row"></param>
    Private Sub AddProductRow(row As DataRow, Optional qtyOverride As Decimal = 1, Optional isUpdated As Boolean = False)
        ' بدء تحميل الصفوف مع تجنب تنفيذ أحداث التحديث
        isLoadingRows = True


        ' استخراج القيم الأساسية من الـ DataRow
        Dim productCode As Double = Val(row("PRODUCT_CODE"))
        Dim unitName As String = row("UNIT_NAME").ToString()
        Dim qty As Decimal = CDec(qtyOverride)          ' الكمية (افتراضياً 1)
        ' Units missing from the dictionary count as 1. Stock is checked in base units, so 2 of a
        ' unit with base quantity 12 needs 24 free base units.
        Dim baseQty As Decimal = GetBaseQuantity(unitName) ' عدد أساس من الوحده


        ' سعر الوحدة والخصم
        Dim unitPrice As Decimal
        Dim discountPercent As Decimal
        ' The updated path keeps the row's own price, discount and store and skips the stock
        ' check. The new-product path prices by sale type with a zero line discount.
        If isUpdated Then
            unitPrice = CDec(Val(row("UNIT_PRICE")))
            discountPercent = CDec(Val(row("DISCOUNT")))
        Else
            unitPrice = GetUnitPriceBySaleType(row)
            discountPercent = 0 ' لم يعد هناك خصم ثابت، يتم إدخاله يدويًا
        End If

        Dim storeName As String = ""
        Dim storeCode As Integer
        If isUpdated Then
            storeName = row("STORE_NAME").ToString()
            storeCode = GetStoreCode(storeName)
        Else
            ' The store is chosen after subtracting what existing grid rows already use. If no
            ' store qualifies, nothing is added.
            If Not TrySelectStore(CInt(productCode), qty * baseQty, storeName, storeCode) Then
                MessageHelper.ShowWarning(String.Format("لا يوجد كمية كافية للمنتج {0} في أي مخزن.", row("PRODUCT_NAME")), "تنبيه")
                ' The loading flag is cleared before leaving so it does not stay set after an
                ' aborted add.
                isLoadingRows = False
                Exit Sub
            End If
        End If

        ' حساب السعر النهائي بعد الخصم وإجمالي هذا الصف
        Dim finalUnitPrice As Decimal = unitPrice - ((discountPercent / 100) * unitPrice)
        ' Example: price 10 with a 5% discount gives 9.5. With quantity 2 of a unit whose base
        ' quantity is 12, the total is 9.5 × 2 × 12 = 228.
        Dim total As Decimal = finalUnitPrice * qty * baseQty

        'إذا كان الاختيار "إضافة للكمية إذا كان موجود"، تحقق أولاً إذا كان هناك صف بنفس الكود والوحدة والمخزن
        If CHK_ADD_QUANTITY_IF_EXISTS.Checked AndAlso Not isUpdated Then
            ' A row merges only when product code, unit name and store name all match. The store
            ' was picked with the matching row's quantity already counted as used, so the merged
            ' quantity still fits that store.
            For Each oldRow As DataGridViewRow In DataGridResult.Rows
                If Not oldRow.IsNewRow AndAlso
                        Val(oldRow.Cells("PRODUCT_CODE").Value) = productCode AndAlso
                        oldRow.Cells("UNIT_NAME").Value.ToString() = unitName AndAlso
                        oldRow.Cells("STORE_NAME").Value.ToString() = storeName Then
                    ' إذا وجد صف مطابق، قم بزيادة الكمية فقط ولا تضيف صف جديد
                    Dim oldQty As Double = Val(oldRow.Cells("QUANTITY").Value)
                    ' Quantities add in the selected unit, not in base units, because the row
                    ' keeps its unit.
                    Dim newQty As Double = oldQty + qty
                    oldRow.Cells("QUANTITY").Value = newQty

                    ' تحديث السعر والإجمالي للصف الموجود بالكمية الجديدة
                    UpdatePriceAndTotal(oldRow, CDec(newQty), unitPrice, discountPercent, baseQty)

                    isLoadingRows = False
                    ' The merge path recalculates totals itself before returning; for a new row,
                    ' AddProductBySearch does it after this call.
                    RecalculateTotals()
                    Exit Sub
                End If
            Next
        End If
        ' إضافة صف جديد إلى الشبكة وتعبئة بياناته
        Dim index As Integer = DataGridResult.Rows.Add()
        With DataGridResult.Rows(index)
            FillRowCells(.Cells, row, CInt(productCode), unitName, storeName, qty, unitPrice, discountPercent, finalUnitPrice, total)
        End With


        ' انتهاء تحميل الصفوف
        isLoadingRows = False

    End Sub

    Private Function GetBaseQuantity(unitName As String) As Decimal
        ' --------------- دوال مساعدة ---------------
        ' استخراج عدد أساس من الوحدة عبر القاموس
        If unitDataDict.ContainsKey(unitName) Then Return unitDataDict(unitName).BaseQuantity
        ' An unknown unit is treated as one base unit per unit.
        Return 1
    End Function
    Private Function GetStoreCode(name As String) As Integer
        ' إرجاع رقم المخزن من اسمه عبر القاموس
        If storeDataDict.ContainsKey(name) Then Return storeDataDict(name).StoreCode
        ' -1 marks a store name missing from the dictionary.
        Return -1
    End Function

    ''' <summary>
    ''' The Else branch covers the alternative price and also the case where neither wholesale nor
    ''' retail is checked.
    ''' </summary>
    Private Function GetUnitPriceBySaleType(row As DataRow) As Decimal
        ' اختيار السعر حسب نوع البيع: جملة، قطاعي، أخرى
        If RADIO_WHOLESALE.Checked Then
            Return CDec(Val(row("WHOLESALE_PRICE")))
        ElseIf RADIO_RETAIL.Checked Then
            Return CDec(Val(row("RETAIL_PRICE")))
        Else
            Return CDec(Val(row("ALT_PRICE")))
        End If
    End Function


    ''' <summary>
    ''' Walks stores in the order the view model returns them and takes the first whose free stock
    ''' covers requiredQty. Free stock is the available quantity minus the base units already in
    ''' grid rows. Example: available 50, grid uses 40, required 12 means the store is skipped,
    ''' because 10 is less than 12.
    ''' </summary>
    Private Function TrySelectStore(productCode As Integer, requiredQty As Decimal, ByRef name As String, ByRef code As Integer) As Boolean
        ' في حال وجود الكميات في أكثر من مخزن
        ' دالة للبحث عن مخزن مناسب (أول مخزن يكفيه الرصيد)
        ' تُرجع True إذا وُجد مخزن
        ' جلب المخزون المتاح لكل مخزن
        Dim stockDict = productViewModel.GetAvailableStockByStores(productCode)
        For Each kvp In stockDict
            Dim storeCodeTmp = kvp.Key
            Dim availableQty = kvp.Value
            Dim usedQty = GetUsedStockInGrid(productCode, storeCodeTmp)
            If availableQty - usedQty >= requiredQty Then
                ' If the store code has no entry in storeDataDict, the default pair is returned
                ' and that store is skipped.
                Dim foundName As String = storeDataDict.FirstOrDefault(Function(x) x.Value.StoreCode = storeCodeTmp).Key
                If foundName Is Nothing Then Continue For
                ' Name and code are set only on success; on False the ByRef arguments keep their
                ' incoming values.
                name = foundName
                code = storeCodeTmp
                Return True
            End If
        Next
        Return False
    End Function
    Private Sub FillRowCells(cells As DataGridViewCellCollection, row As DataRow,
                         productCode As Integer, unitName As String, storeName As String,
                         qty As Decimal, unitPrice As Decimal, discountPercent As Decimal,
                         finalPrice As Decimal, total As Decimal)
        ' تعبئة الخلايا في الصف الجديد ببيانات المنتج وتحديد لون خلية سعر الوحدة حسب نوع البيع
        cells("PRODUCT_CODE").Value = productCode
        ' Besides the values computed for the row, the source row's barcode, name, last price, the
        ' three sale prices and the buy price are copied into hidden or display cells.
        ' BuildInvoiceDetails later reads BUY_PRICE from here.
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
        cells("WHOLESALE_PRICE").Value = row("WHOLESALE_PRICE")
        cells("RETAIL_PRICE").Value = row("RETAIL_PRICE")
        cells("ALT_PRICE").Value = row("ALT_PRICE")
        cells("BUY_PRICE").Value = row("BUY_PRICE")

        ' تعيين لون خلية سعر الوحدة حسب نوع البيع
        Dim targetCell As DataGridViewCell = cells("UNIT_PRICE")
        ' The unit-price cell is coloured by the sale type active when the row was added; with no
        ' radio checked it keeps the default colour.
        If RADIO_RETAIL.Checked Then
            targetCell.Style.BackColor = Color.LightBlue
        ElseIf RADIO_WHOLESALE.Checked Then
            targetCell.Style.BackColor = Color.LightGreen
        ElseIf RADIO_ALT.Checked Then
            targetCell.Style.BackColor = Color.LightYellow
        End If
    End Sub

    ''' <summary>
    ''' Sums, in base units, the quantity of this product already assigned to the given store across
    ''' non-new rows. Rows whose store name is not in the dictionary are not counted, and unknown
    ''' units count as base quantity 1.
    ''' </summary>
    Private Function GetUsedStockInGrid(productCode As Integer, storeCode As Integer) As Decimal
        ' يحسب إجمالي الكمية المستهلكة بالفعل من المخزون في الصفوف الحالية
        Dim usedQty As Decimal = 0D
        For Each row As DataGridViewRow In DataGridResult.Rows
            If Not row.IsNewRow AndAlso
           Val(row.Cells("PRODUCT_CODE").Value) = productCode AndAlso
           storeDataDict.ContainsKey(row.Cells("STORE_NAME").Value.ToString()) AndAlso
           storeDataDict(row.Cells("STORE_NAME").Value.ToString()).StoreCode = storeCode Then
                Dim qty As Double = Val(row.Cells("QUANTITY").Value)
                Dim unitName As String = row.Cells("UNIT_NAME").Value.ToString()
                Dim baseQty As Decimal = If(unitDataDict.ContainsKey(unitName), unitDataDict(unitName).BaseQuantity, 1)
                usedQty += qty * baseQty
            End If
        Next
        Return usedQty
    End Function
    Private Sub RecalculateTotals()
        ' Writing the text boxes below raises their TextChanged handlers, which call back here.
        ' The flag turns those nested calls into no-ops, and the Finally block clears it even
        ' after an error.
        If isUpdating Then Exit Sub
        isUpdating = True
        Try
            Dim totalBeforeDiscount = CDec(DataGridResult.Rows.Cast(Of DataGridViewRow).
                Where(Function(r) Not r.IsNewRow).
                Sum(Function(r) Val(r.Cells("TOTAL").Value)))
            TXT_TOTAL_BEFORE_DISCOUNT.Text = totalBeforeDiscount.ToString("F2")
            Dim discountPercent As Double = Val(TXT_DISCOUNT_PERCENTAGE.Text)
            ' Example: total 200 with 5% gives a discount of 10 and a net of 190.
            Dim discountValue As Double = CType(totalBeforeDiscount, Double) * discountPercent / 100.0
            ' While the user is typing in the discount-amount box, it is left as typed so the
            ' cursor and input are not overwritten.
            If Not TXT_DISCOUNT_AMOUNT.Focused Then
                TXT_DISCOUNT_AMOUNT.Text = discountValue.ToString("F2")
            End If
            Dim totalAfter As Double = CType(totalBeforeDiscount, Double) - discountValue
            TXT_TOTAL_AFTER_DISCOUNT.Text = totalAfter.ToString("F2")
            Dim paidAmount As Decimal
            ' The payment type at index 0 is treated as fully paid, so paid equals the net total
            ' and remaining becomes 0. Other types use the typed paid amount.
            If COMBO_PAYMENT_TYPE_CODE.SelectedIndex = 0 Then
                paidAmount = CDec(totalAfter)
                TXT_PAID_AMOUNT.Text = paidAmount.ToString("F2")
            Else
                paidAmount = CDec(Val(TXT_PAID_AMOUNT.Text))
            End If
            TXT_REMAINING_AMOUNT.Text = (totalAfter - paidAmount).ToString("F2")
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
        ' Acts only when the user is typing in the box; programmatic writes from RecalculateTotals
        ' arrive with the box unfocused or with isUpdating set.
        If isUpdating OrElse Not TXT_DISCOUNT_AMOUNT.Focused Then Exit Sub
        Dim totalBefore As Decimal = CDec(Val(TXT_TOTAL_BEFORE_DISCOUNT.Text))
        Dim discountAmount As Decimal = CDec(Val(TXT_DISCOUNT_AMOUNT.Text))
        If totalBefore > 0 Then
            ' حساب نسبة الخصم من قيمة الخصم المدخلة
            Dim percent As Decimal = (discountAmount / totalBefore) * 100
            ' Setting the flag makes the percentage box's TextChanged call to RecalculateTotals
            ' return at once. The single recalculation then happens after the flag is cleared.
            isUpdating = True
            TXT_DISCOUNT_PERCENTAGE.Text = percent.ToString("F2")
            isUpdating = False
        End If
        RecalculateTotals()
    End Sub

    ''' <summary>
    ''' حفظ الفاتورة مع تفاصيلها وتحديث العملية إذا كانت مسجلة سابقاً
    ''' </summary>
    Private Sub BTN_SAVE_Click(sender As Object, e As EventArgs) Handles BTN_SAVE.Click
        Try
            ' Nothing is saved while the grid has no rows.
            If DataGridResult.RowCount <= 0 Then Exit Sub

            ' The ID in the text box decides, in SaveOrUpdateInvoice, whether this is an update or
            ' an insert.
            Dim invoiceId As Double = Val(TXT_INVOICE_ID.Text)
            Dim totalAfterDiscount As Double = Val(TXT_TOTAL_AFTER_DISCOUNT.Text)
            Dim paidAmount As Double = Val(TXT_PAID_AMOUNT.Text)
            Dim paymentType As Integer = Convert.ToInt32(COMBO_PAYMENT_TYPE_CODE.SelectedValue)
            Dim customerCode As Integer = Convert.ToInt32(COMBO_CUSTOMER_CODE.SelectedValue)
            Dim accountCode As Integer = Convert.ToInt32(COMBO_ACCOUNT.SelectedValue)
            Dim notes As String = TXT_NOTES.Text

            ' تجهيز الموديل الرئيسي والتفاصيل والحركات
            Dim invoiceModel As ProductInvoiceModel = BuildInvoiceModel(CInt(invoiceId), customerCode, accountCode, notes, paymentType, CDec(paidAmount))
            Dim invoiceDetails As List(Of ProductInvoiceDetailModel) = BuildInvoiceDetails()
            Dim transactionModel As TransactionModel = BuildTransactionModel(CInt(invoiceId), CDec(paidAmount), notes, accountCode)
            Dim customerTransaction As CustomerTransactionModel = BuildCustomerTransactionModel(CInt(invoiceId), customerCode, accountCode, CDec(totalAfterDiscount), CDec(paidAmount), paymentType, notes)

            ' الحفظ أو التحديث
            SaveOrUpdateInvoice(invoiceModel, invoiceDetails, transactionModel, customerTransaction, paymentType)

            ' تصفير الفورم بعد الحفظ
            currentInvoiceId = 0
            ' Fetches a fresh next ID and clears the grid for the next invoice; this is skipped if
            ' saving threw.
            ResetForm(True)


        Catch ex As Exception
            ' On any error the form is not reset, so the entered invoice stays on screen.
            MessageBox.Show("خطأ أثناء حفظ الفاتورة: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' TOTAL_AMOUNT is the total before discount; the discount amount is stored alongside it, not
    ''' subtracted.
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
        Dim details As New List(Of ProductInvoiceDetailModel)
        For Each row As DataGridViewRow In DataGridResult.Rows
            If row.IsNewRow Then Continue For

            Dim unitName As String = row.Cells("UNIT_NAME").Value.ToString()
            ' Unknown units are saved with unit code 0 and base quantity 1. Unknown stores are
            ' saved with store code 0, unlike GetStoreCode, which returns -1.
            Dim unitCode As Integer = If(unitDataDict.ContainsKey(unitName), unitDataDict(unitName).UnitCode, 0)
            Dim baseQty As Decimal = If(unitDataDict.ContainsKey(unitName), unitDataDict(unitName).BaseQuantity, 1)

            Dim storeName As String = row.Cells("STORE_NAME").Value.ToString()
            Dim storeCode As Integer = If(storeDataDict.ContainsKey(storeName), storeDataDict(storeName).StoreCode, 0)

            details.Add(New ProductInvoiceDetailModel With {
            .PRODUCT_CODE = CInt(row.Cells("PRODUCT_CODE").Value),
            .UNIT_CODE = unitCode,
            .STORE_CODE = storeCode,
            .BASE_QUANTITY = baseQty,
            .DISCOUNT = CDec(Val(row.Cells("DISCOUNT").Value)),
            .UNIT_PRICE = CDec(Val(row.Cells("UNIT_PRICE").Value)),
            .BUY_PRICE = CDec(Val(row.Cells("BUY_PRICE").Value)),
            .QUANTITY = CDec(Val(row.Cells("QUANTITY").Value))
        })
        Next
        Return details
    End Function

    Private Function BuildTransactionModel(invoiceId As Integer, paidAmount As Decimal, notes As String, accountCode As Integer) As TransactionModel

        ' The cash movement uses the default external customer code as its party, the paid amount
        ' as its value, an incoming type and the BE3_NAKDY source.
        Return transactionViewModel.BuildTransactionModel(CInt(ExternalCustomerCode), paidAmount, invoiceId, notes, TransactionTypeEnum.IN_COMING, TransactionSourceEnum.BE3_NAKDY, accountCode, Nothing)
    End Function

    Private Function BuildCustomerTransactionModel(invoiceId As Integer, customerCode As Integer, accountCode As Integer, totalAmount As Decimal, paidAmount As Decimal, paymentType As Integer, notes As String) As CustomerTransactionModel
        ' Amount is the net total after discount, and PaidAmount is what was paid against it.
        Return New CustomerTransactionModel With {
            .RefId = invoiceId,
            .AccountCode = accountCode,
            .CustomerCode = customerCode,
            .Amount = totalAmount,
            .PaidAmount = paidAmount,
            .PaymentTypeCode = paymentType,
            .Notes = notes
        }
    End Function

    Private Sub SaveOrUpdateInvoice(invoice As ProductInvoiceModel, details As List(Of ProductInvoiceDetailModel), transaction As TransactionModel, customerTransaction As CustomerTransactionModel, paymentType As Integer)
        ' Example: with next ID 120, invoice 118 is updated and invoice 120 is inserted.
        If invoice.INVOICE_ID < nextAvailableInvoiceId Then
            ' تحديث الفاتوره
            invoice.UPDATED_AT = DateTime.Now
            invoice.UPDATED_BY = Mcontrol.currentUser.UserId
            ' On update, the creation date is also rewritten from the date picker.
            invoice.CREATED_AT = DATE_CREATED_AT.Value
            viewModel.UpdateInvoice(invoice, details)
            ' تحديث الحركة
            transactionViewModel.UpdateTransaction(transaction)
            'تحديث الدائن للعميل
            customerTransactionViewModel.UpdateTransactionByRefId(customerTransaction)
            MessageHelper.ShowSuccess("تم تعديل الفاتورة بنجاح.", "عملية ناجحه")
        Else
            ' اضافه فاتورة جديدة
            invoice.CREATED_AT = DATE_CREATED_AT.Value
            invoice.CREATED_BY = Mcontrol.currentUser.UserId
            viewModel.SaveNewInvoice(invoice, details)

            ' Installment sales skip the cash transaction here; their down payment is recorded by
            ' CreateInstallment with its own source.
            If paymentType <> PaymentTypeEnum.TAKSEET Then
                transactionViewModel.AddNewTransaction(transaction)
            End If
            ' اضافه حركة العميل
            customerTransactionViewModel.AddTransaction(customerTransaction)
            ' Runs after the invoice and customer transaction are saved, so the plan references an
            ' invoice that already exists.
            If paymentType = PaymentTypeEnum.TAKSEET Then
                ' إنشاء الخطة والأقساط
                CreateInstallment(invoice.INVOICE_ID)

            End If
            MessageHelper.ShowSuccess("تم حفظ الفاتورة بنجاح.", "عملية ناجحه")
        End If
    End Sub

    Private Sub CreateInstallment(invoiceId As Integer)
        ' Checks the payment type again from the combo itself, independently of the value passed
        ' to SaveOrUpdateInvoice.
        If COMBO_PAYMENT_TYPE_CODE.SelectedValue <> PaymentTypeEnum.TAKSEET Then Exit Sub

        Dim model As InstallmentModel = BuildInstallmentModel(invoiceId)
        CreateInstallmentPlanWithPayments(model)

        AddDownPaymentTransaction(model)
    End Sub

    Private Function BuildInstallmentModel(invoiceId As Integer) As InstallmentModel
        Dim model As New InstallmentModel
        model.InvoiceId = invoiceId
        model.CustomerCode = COMBO_CUSTOMER_CODE.SelectedValue
        ' The plan covers the net total after discount. The paid amount becomes the down payment,
        ' and the first due date from its picker becomes the start date.
        model.TotalAmount = CDec(Val(TXT_TOTAL_AFTER_DISCOUNT.Text))
        model.PaidAmount = CDec(Val(TXT_PAID_AMOUNT.Text))
        model.MonthsCount = CInt(Val(NUM_INSTALLMENT_MONTHS.Value))
        model.StartDate = DATE_FIRST_DUE_DATE.Value
        model.StatusCode = 1
        model.Notes = TXT_NOTES.Text
        Return model
    End Function

    Private Sub CreateInstallmentPlanWithPayments(model As InstallmentModel)
        ' The plan ID must be stored on the model first, because GenerateInstallmentPayments
        ' receives that same model.
        model.InstallmentPlanId = InstallmentViewModel.CreateInstallmentPlan(model)
        InstallmentViewModel.GenerateInstallmentPayments(model)
    End Sub

    Private Sub AddDownPaymentTransaction(model As InstallmentModel)
        ' Recorded under the TA7SEEL_AKSAT source with the installment model's paid amount,
        ' whatever its value, zero included.
        Dim transModel As TransactionModel = transactionViewModel.BuildTransactionModel(CInt(ExternalCustomerCode), model.PaidAmount, model.InvoiceId, "مقدم تقسيط", TransactionTypeEnum.IN_COMING, TransactionSourceEnum.TA7SEEL_AKSAT, COMBO_ACCOUNT.SelectedValue, Nothing)
        transactionViewModel.AddNewTransaction(transModel)
    End Sub

    ''' <summary>
    ''' إعادة ضبط النموذج لحالته الابتدائية
    ''' </summary>
    ''' <param name="resetInvoiceId">هل يتم تعيين رقم فاتورة جديد</param>
    Private Sub ResetForm(Optional resetInvoiceId As Boolean = True)
        ' Clears all rows, so the totals recalculated below start from zero.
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

        ' The invoice ID and the update-or-insert threshold are refreshed only in this branch,
        ' along with the default combo selections, dates, sale type and a hidden installment
        ' panel.
        If resetInvoiceId Then
            nextAvailableInvoiceId = viewModel.GetNextInvoiceId()
            TXT_INVOICE_ID.Text = nextAvailableInvoiceId.ToString()
            TXT_SEARCH_INVOICE_ID.Text = nextAvailableInvoiceId.ToString()
            currentInvoiceId = nextAvailableInvoiceId
            If COMBO_CUSTOMER_CODE.Items.Count > 0 Then COMBO_CUSTOMER_CODE.SelectedIndex = 0
            If COMBO_PAYMENT_TYPE_CODE.Items.Count > 0 Then COMBO_PAYMENT_TYPE_CODE.SelectedIndex = 0
            If COMBO_ACCOUNT.Items.Count > 0 Then COMBO_ACCOUNT.SelectedIndex = 0

            DATE_CREATED_AT.Value = DateTime.Now
            DATE_FIRST_DUE_DATE.Value = DateTime.Now
            RADIO_WHOLESALE.Checked = True

            PANAL_INSTALLMENT.Visible = False
        End If

        ' Brings the amount boxes into line with the empty grid and the default payment type
        ' selected above.
        RecalculateTotals()

        RefreshCustomerBalance()


    End Sub

#End Region
End Class
