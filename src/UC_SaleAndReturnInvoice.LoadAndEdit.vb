' Runs the loading, editing and navigation side of the sale and return invoice screen. Invoices
' are fetched through viewModel, shown in the header controls and in DataGridResult, and navigated
' by id. Grid edits are checked against stock and repriced before the totals are recalculated.
' Picking a customer refreshes the balance display and can lock the payment choices. The
' installment helpers turn the form's values into an InstallmentModel, plan, payments and
' down-payment transaction. State is shared through fields such as currentInvoiceId,
' nextAvailableInvoiceId, selectedRow, isLoadingRows and isCustomerBalanceLoading.
Imports Guna.UI2.WinForms
Imports System.Windows.Forms.VisualStyles.VisualStyleElement
Imports System.Windows.Forms.VisualStyles.VisualStyleElement.Rebar

Partial Public Class UC_SaleAndReturnInvoice
    Inherits System.Windows.Forms.UserControl

#Region "Installment Helpers"
    ' تم نقل الكود من الملف الرئيسي لتقسيم الكود بشكل منظم
    ' Helper: Build InstallmentModel from form controls
    Private Function BuildInstallmentModel(invoiceId As Integer) As InstallmentModel
        ' Val turns empty or non-numeric text into 0, so an unparsed total, paid amount or month
        ' count becomes zero. The status code is fixed at 1 for every new model.
        Return New InstallmentModel With {
            .InvoiceId = invoiceId,
            .CustomerCode = COMBO_CUSTOMER_CODE.SelectedValue,
            .TotalAmount = Val(TXT_TOTAL_AFTER_DISCOUNT.Text),
            .PaidAmount = Val(TXT_PAID_AMOUNT.Text),
            .MonthsCount = Val(NUM_INSTALLMENT_MONTHS.Value),
            .StartDate = DATE_FIRST_DUE_DATE.Value,
            .StatusCode = 1,
            .Notes = TXT_NOTES.Text
        }
    End Function

    ''' <summary>
    ''' The order matters. The plan id returned by CreateInstallmentPlan is written into the same
    ''' model before GenerateInstallmentPayments receives it, so the payments see the new plan id.
    ''' </summary>
    Private Sub CreateInstallmentPlanWithPayments(model As InstallmentModel)
        model.InstallmentPlanId = InstallmentViewModel.CreateInstallmentPlan(model)
        InstallmentViewModel.GenerateInstallmentPayments(model)
    End Sub

    Private Sub AddDownPaymentTransaction(model As InstallmentModel)
        ' Records model.PaidAmount as an incoming transaction linked to the invoice. It uses
        ' ExternalCustomerCode, not model.CustomerCode, and the account currently selected in
        ' COMBO_ACCOUNT.
        Dim tranModel As TransactionModel = transactionViewModel.BuildTransactionModel(
            ExternalCustomerCode,
            model.PaidAmount,
            model.InvoiceId,
            "مقدم تقسيط",
            TransactionTypeEnum.IN_COMING,
            TransactionSourceEnum.TA7SEEL_AKSAT,
            COMBO_ACCOUNT.SelectedValue,
            Nothing)
        transactionViewModel.AddNewTransaction(tranModel)
    End Sub
#End Region
#Region "Reset Form"

    ''' <summary>
    ''' Always clears the grid, the search boxes, the notes and all six total boxes. With
    ''' resetInvoiceId False, it keeps the invoice id, combos, dates, sale type and installment
    ''' panel as they are. LoadInvoice relies on this so the header it fills next is not
    ''' overwritten.
    ''' </summary>
    Sub ResetForm(Optional resetInvoiceId As Boolean = True)
        DataGridResult.Rows.Clear()
        TXT_SEARCH_BARCODE.Clear()
        TXT_SEARCH_NAME.Clear()
        TXT_NOTES.Clear()

        ' Reset totals
        TXT_TOTAL_BEFORE_DISCOUNT.Text = "0"
        TXT_DISCOUNT_PERCENTAGE.Text = "0"
        TXT_DISCOUNT_AMOUNT.Text = "0"
        TXT_TOTAL_AFTER_DISCOUNT.Text = "0"
        TXT_PAID_AMOUNT.Text = "0"
        TXT_REMAINING_AMOUNT.Text = "0"

        If resetInvoiceId Then
            ' Takes a fresh id from the database, so each full reset starts a new, unsaved
            ' invoice.
            ResetNewInvoiceId()
            ' Reset combo boxes to default
            If COMBO_CUSTOMER_CODE.Items.Count > 0 Then COMBO_CUSTOMER_CODE.SelectedIndex = 0
            If COMBO_PAYMENT_TYPE_CODE.Items.Count > 0 Then COMBO_PAYMENT_TYPE_CODE.SelectedIndex = 0
            If COMBO_ACCOUNT.Items.Count > 0 Then COMBO_ACCOUNT.SelectedIndex = 0

            ' Reset dates
            DATE_CREATED_AT.Value = DateTime.Now
            DATE_FIRST_DUE_DATE.Value = DateTime.Now

            ' Reset radio buttons
            RADIO_WHOLESALE.Checked = True

            ' Hide installment panel
            PANAL_INSTALLMENT.Visible = False
        End If

        ' Recalculate totals
        RecalculateTotals()
        ' Totals are recomputed first, then the balance and payment lock are refreshed for
        ' whatever customer the combo now holds.
        RefreshCustomerBalance()
    End Sub

    ''' <summary>
    ''' Keeps the invoice id box, the search box and currentInvoiceId in step. BTN_NEXT and BTN_PREV
    ''' read the search box, and the grid's stock check reads currentInvoiceId.
    ''' </summary>
    Public Sub ResetNewInvoiceId()
        nextAvailableInvoiceId = viewModel.GetNextInvoiceId() ' من قاعدة البيانات
        TXT_INVOICE_ID.Text = nextAvailableInvoiceId.ToString()
        TXT_SEARCH_INVOICE_ID.Text = nextAvailableInvoiceId.ToString()
        currentInvoiceId = nextAvailableInvoiceId
    End Sub

    ''' <summary>
    ''' The header is read before the form is cleared, and the form is cleared in both cases. When
    ''' no header exists, the id is only adopted if it equals the next free id. Example: with next
    ''' id 120, loading 120 shows 120 as the current new invoice. Loading 150 leaves the id boxes
    ''' and currentInvoiceId unchanged.
    ''' </summary>
    Private Sub LoadInvoice(invoiceId As Integer,
                            Optional isUpdated As Boolean = False)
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

        Dim details = viewModel.LoadInvoiceDetails(invoiceId)
        ' Each saved detail row is added with its stored QUANTITY, and isUpdated is passed on to
        ' AddProductRow.
        For Each row As DataRow In details.Rows
            AddProductRow(row, Val(row("QUANTITY")), isUpdated)
        Next

        ' currentInvoiceId takes the loaded id only after every detail row has been added.
        currentInvoiceId = invoiceId
        RecalculateTotals()
    End Sub

    ''' <summary>
    ''' The discount percentage is derived, not stored. Example: a total of 200 with a discount of
    ''' 30 gives 30 / 200 × 100 = 15.00. A zero total gives 0 instead of dividing by zero.
    ''' </summary>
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

        Dim percentage As Decimal = If(header.TOTAL_AMOUNT > 0,
                                   (header.DISCOUNT_AMOUNT / header.TOTAL_AMOUNT) * 100,
                                   0)
        TXT_DISCOUNT_PERCENTAGE.Text = percentage.ToString("F2")
        TXT_PAID_AMOUNT.Text = header.PAID_AMOUNT.Value
    End Sub

#End Region

#Region "Search & Load"

    Private Sub BTN_NEXT_Click(sender As Object, e As EventArgs) Handles BTN_NEXT.Click
        ' Navigation starts from the search box text, not from currentInvoiceId. Non-numeric text
        ' counts as 0. When no neighbouring id exists, nothing happens.
        Dim nextId = viewModel.GetNextInvoiceIdAfter(CInt(Val(TXT_SEARCH_INVOICE_ID.Text)))
        If nextId.HasValue Then TryLoadInvoiceById(nextId.Value)
    End Sub

    Private Sub BTN_PREV_Click(sender As Object, e As EventArgs) Handles BTN_PREV.Click
        Dim prevId = viewModel.GetPreviousInvoiceIdBefore(CInt(Val(TXT_SEARCH_INVOICE_ID.Text)))
        If prevId.HasValue Then TryLoadInvoiceById(prevId.Value)
    End Sub

    Private Sub TXT_SEARCH_INVOICE_ID_KeyDown(sender As Object, e As KeyEventArgs) Handles TXT_SEARCH_INVOICE_ID.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Enter loads the typed id through TryLoadInvoiceById, so ids of 0 or less, and ids
            ' with no saved header, are ignored.
            TryLoadInvoiceById(Val(TXT_SEARCH_INVOICE_ID.Text))
        End If
    End Sub

    Private Sub TXT_SEARCH_BARCODE_KeyDown(sender As Object, e As KeyEventArgs) Handles TXT_SEARCH_BARCODE.KeyDown
        If e.KeyCode = Keys.Enter AndAlso
           Not String.IsNullOrWhiteSpace(TXT_SEARCH_BARCODE.Text) Then
            ' The True flag marks this as a barcode search. The name box passes False for the same
            ' method. The box is cleared after each Enter so the next scan starts empty.
            AddProductBySearch(TXT_SEARCH_BARCODE.Text, True)
            TXT_SEARCH_BARCODE.Clear()
        End If
    End Sub

    Private Sub TXT_SEARCH_NAME_KeyDown(sender As Object, e As KeyEventArgs) Handles TXT_SEARCH_NAME.KeyDown
        If e.KeyCode = Keys.Enter AndAlso
           Not String.IsNullOrWhiteSpace(TXT_SEARCH_NAME.Text) Then
            AddProductBySearch(TXT_SEARCH_NAME.Text, False)
            TXT_SEARCH_NAME.Clear()
        End If
    End Sub

    Private Sub TXT_SEARCH_NAME_TextChanged(sender As Object, e As EventArgs) Handles TXT_SEARCH_NAME.TextChanged
        ' Under three characters, the previous suggestion list stays in place. From three
        ' characters on, the shared suggestions collection is cleared and refilled from a
        ' LIKE-style name search on each keystroke.
        If TXT_SEARCH_NAME.Text.Length < 3 Then Exit Sub
        suggestions.Clear()
        Dim dt = productViewModel.SearchProductsLikeName(TXT_SEARCH_NAME.Text)
        For Each row As DataRow In dt.Rows
            suggestions.Add(row("PRODUCT_NAME").ToString())
        Next
        TXT_SEARCH_NAME.AutoCompleteCustomSource = suggestions
        TXT_SEARCH_NAME.AutoCompleteSource = AutoCompleteSource.CustomSource
        TXT_SEARCH_NAME.AutoCompleteMode = AutoCompleteMode.Suggest
    End Sub

    ''' <summary>
    ''' Unlike a direct LoadInvoice, this never clears the form for an id without a header. The grid
    ''' is configured before any row is added. The header is read here and read again inside
    ''' LoadInvoice.
    ''' </summary>
    Public Sub TryLoadInvoiceById(id As Integer)
        If id <= 0 Then Exit Sub

        EnsureGridIsConfigured()

        Dim header = viewModel.LoadInvoiceHeader(id)
        If header Is Nothing Then Exit Sub

        LoadInvoice(id, True)
    End Sub

    Private Sub BTN_NEW_INVOICE_Click(sender As Object, e As EventArgs) Handles BTN_NEW_INVOICE.Click
        ResetForm()
    End Sub

#End Region

#Region "Sale Type"

    ''' <summary>
    ''' Wholesale is checked first, then retail. Any other state, including neither button checked,
    ''' gives ALT.
    ''' </summary>
    Private Function GetSelectedSaleType() As Integer
        If RADIO_WHOLESALE.Checked Then Return SaleTypeEnum.WHOLESALE
        If RADIO_RETAIL.Checked Then Return SaleTypeEnum.RETAIL
        Return SaleTypeEnum.ALT
    End Function

    ''' <summary>
    ''' Any code other than wholesale or retail, including an unknown one, selects the ALT button.
    ''' </summary>
    Private Sub SetSaleTypeSelection(saleType As Integer)
        Select Case saleType
            Case SaleTypeEnum.WHOLESALE
                RADIO_WHOLESALE.Checked = True
            Case SaleTypeEnum.RETAIL
                RADIO_RETAIL.Checked = True
            Case Else
                RADIO_ALT.Checked = True
        End Select
    End Sub
#End Region

#Region "DataGridView"

    Private Sub DataGridResult_CellValueChanged(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridResult.CellValueChanged
        ' isLoadingRows suppresses the stock check and repricing while rows are being filled in
        ' code.
        If isLoadingRows Then Exit Sub

        If e.RowIndex >= 0 AndAlso Not DataGridResult.Rows(e.RowIndex).IsNewRow Then
            Dim row = DataGridResult.Rows(e.RowIndex)
            Try
                Dim qty As Double = Val(row.Cells("QUANTITY").Value)
                Dim unitPrice As Double = Val(row.Cells("UNIT_PRICE").Value)
                Dim discountPercent As Double = Val(row.Cells("DISCOUNT").Value)
                Dim unitName As String = row.Cells("UNIT_NAME").Value.ToString()
                Dim storeName As String = row.Cells("STORE_NAME").Value.ToString()
                Dim productCode As Double = Val(row.Cells("PRODUCT_CODE").Value)
                Dim productName As String = row.Cells("PRODUCT_NAME").Value.ToString()

                ' The unit name is turned into its base-unit factor, and the store name into its
                ' code, so all rows can be compared in base units per store.
                Dim baseQty As Decimal = GetBaseQuantity(unitName)
                Dim storeCode As Integer = GetStoreCode(storeName)

                ' فحص دقيق للكمية: يأخذ في الاعتبار كل الصفوف مع نفس المنتج والمخزن
                Dim availableQty As Decimal = GetEffectiveAvailableQty(productCode, storeCode, e.RowIndex)

                ' حساب الكمية المطلوبة بالوحدة الأساسية
                Dim requestedBaseQty As Double = qty * baseQty

                ' فحص إذا تجاوزت الكمية المتاح
                If requestedBaseQty > availableQty Then
                    ' حساب أقصى كمية ممكنة بوحدة الصف الحالي
                    Dim maxPossibleQty As Decimal = Math.Floor(availableQty / baseQty)

                    ' Example: a unit worth 12 base units and a quantity of 5 request 60. If only
                    ' 40 are available, the maximum is Floor(40 / 12) = 3 whole units. The warning
                    ' shows 60 and 40, and then the 3 that will be used.
                    MessageHelper.ShowWarning(
                        $"الكمية المطلوبة ({requestedBaseQty}) أكبر من المتوفرة ({FormatHelper.FormatNumberSmart(availableQty)}) بعد احتساب باقي الصفوف للمنتج {productName}." & vbCrLf &
                        $"سيتم استخدام الكمية القصوى الممكنة ({FormatHelper.FormatNumberSmart(maxPossibleQty)}).",
                        "كمية غير كافية"
                    )

                    ' Writing the cell raises CellValueChanged again for this row. That nested
                    ' pass re-checks 3 × 12 = 36 against 40, passes, and reprices the row before
                    ' this pass continues with qty 3.
                    row.Cells("QUANTITY").Value = maxPossibleQty
                    qty = Convert.ToDouble(maxPossibleQty)
                End If

                ' تحديث السعر النهائي والإجمالي
                UpdatePriceAndTotal(row, qty, unitPrice, discountPercent, baseQty)
                ' The invoice totals are recomputed after each accepted edit, so the footer
                ' follows every cell change.
                RecalculateTotals()

            Catch ex As Exception
                ' Any exception in the check is shown to the user and the row is left as it is. A
                ' null unit, store or product name cell raises an exception here through ToString.
                MessageHelper.ShowError("خطأ: " & ex.Message, "خطأ")
            End Try
        End If
    End Sub

    ' تعديل الدالة لتأخذ الصف الحالي في الاعتبار
    Private Function GetEffectiveAvailableQty(productCode As Integer,
                                              storeCode As Integer,
                                              currentRowIndex As Integer) _
                                              As Decimal
        ' الحصول على المخزون الحالي من قاعدة البيانات
        Dim dbStock As Decimal = productViewModel.GetStockQuantity(
        CStr(productCode), storeCode)

        ' إذا كانت فاتورة محفوظة، إضافة كميتها الحالية للمخزون
        Dim invoiceQty As Decimal = If(currentInvoiceId > 0,
                                   productViewModel.GetInvoiceQuantityOfProduct(
        currentInvoiceId, productCode, storeCode), 0)

        ' الكمية المتاحة الكلية = المخزون الحالي + كمية الفاتورة الحالية
        Dim totalAvailable As Decimal = dbStock + invoiceQty

        ' حساب مجموع الكميات المطلوبة في باقي الصفوف (باستثناء الصف الحالي)
        Dim totalRequestedInOtherRows As Decimal = 0
        For Each row As DataGridViewRow In DataGridResult.Rows
            ' The row being edited and the grid's new-row placeholder are both skipped. Other rows
            ' only count when both the product code and the resolved store code match.
            If row.Index <> currentRowIndex AndAlso Not row.IsNewRow Then
                ' إذا كان نفس المنتج ونفس المخزن، أضف كميته للإجمالي
                If Val(row.Cells("PRODUCT_CODE").Value) = productCode AndAlso
                   GetStoreCode(row.Cells("STORE_NAME").Value.ToString()) = storeCode Then
                    Dim rowUnitName As String = row.Cells("UNIT_NAME").Value.ToString()
                    Dim rowBaseQty As Decimal = GetBaseQuantity(rowUnitName)

                    ' تحويل إلى الوحدة الأساسية
                    totalRequestedInOtherRows += (Val(row.Cells("QUANTITY").Value) * rowBaseQty)
                End If
            End If
        Next

        ' الكمية المتاحة للصف الحالي = الكمية الكلية - مجموع الكميات المطلوبة في
        ' باقي الصفوف
        Return totalAvailable - totalRequestedInOtherRows
    End Function

    ''' <summary>
    ''' The percentage discount applies per unit, and the total is then scaled by the base factor.
    ''' Example: a price of 100 with a 10 discount gives a final unit price of 90. With qty 2 and
    ''' factor 12, the total is 90 × 2 × 12 = 2160.
    ''' </summary>
    Private Sub UpdatePriceAndTotal(row As DataGridViewRow,
                                    qty As Decimal,
                                    unitPrice As Decimal,
                                    discountPercent As Decimal,
                                    baseQty As Decimal)
        Dim discountAmount As Decimal = (discountPercent / 100) * unitPrice
        Dim finalUnitPrice As Decimal = unitPrice - discountAmount
        Dim total As Decimal = (finalUnitPrice * qty) * baseQty

        row.Cells("FINAL_UNIT_PRICE").Value = finalUnitPrice
        row.Cells("TOTAL").Value = total
    End Sub

    Private Sub DataGridResult_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridResult.CellContentClick
        ' Only clicks on the DELETE column act. A row is removed only after a Yes answer, and the
        ' totals are then recalculated.
        If e.RowIndex >= 0 AndAlso
           DataGridResult.Columns(e.ColumnIndex).Name = "DELETE" Then
            Dim row = DataGridResult.Rows(e.RowIndex)
            ' The null-conditional keeps the confirmation message working when the name cell is
            ' empty.
            Dim productName = row.Cells("PRODUCT_NAME").Value?.ToString()

            Dim message As String = $"هل أنت متأكد من حذف الصنف التالي؟{vbCrLf}{productName}"
            Dim result = MessageBox.Show(message, "تأكيد الحذف",
                                         MessageBoxButtons.YesNo,
                                         MessageBoxIcon.Warning)

            If result = DialogResult.Yes Then
                DataGridResult.Rows.RemoveAt(e.RowIndex)
                RecalculateTotals()
            End If
        End If
    End Sub

    Private Sub DataGridResult_CellMouseClick(sender As Object, e As DataGridViewCellMouseEventArgs) Handles DataGridResult.CellMouseClick
        ' A right-click on a real cell stores the row in selectedRow for the context menu. Header
        ' clicks have index -1 and are ignored.
        If e.Button = Windows.Forms.MouseButtons.Right Then
            Dim rowIndex As Integer = e.RowIndex
            Dim colIndex As Integer = e.ColumnIndex
            If rowIndex >= 0 AndAlso colIndex >= 0 Then ' تحقق إن الكليك على صف
                selectedRow = DataGridResult.Rows(rowIndex)

                ' تحديد الصف بصريًا (اختياري)
                DataGridResult.ClearSelection()
                DataGridResult.Rows(rowIndex).Selected = True

            End If
        End If
    End Sub

    ''' <summary>
    ''' Both a product row and a customer must be chosen before the price history dialog opens.
    ''' Conversion errors, such as a non-integer code, end in the error message box.
    ''' </summary>
    Private Sub MENU_VIEW_HISTORY_PRICE_Click(sender As Object, e As EventArgs) Handles MENU_VIEW_HISTORY_PRICE.Click
        Try
            ' 1. التحقق من تحديد منتج من الجدول
            If selectedRow Is Nothing OrElse
               selectedRow.Cells("PRODUCT_CODE").Value Is Nothing Then
                MessageBox.Show("برجاء تحديد منتج من الجدول أولًا.", "تنبيه",
                                MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Return
            End If

            ' 2. التحقق من اختيار عميل
            If COMBO_CUSTOMER_CODE.SelectedIndex = -1 OrElse
               COMBO_CUSTOMER_CODE.SelectedValue Is Nothing Then
                MessageBox.Show("برجاء اختيار العميل أولًا.", "تنبيه",
                                MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Return
            End If

            ' 3. تحويل القيم
            Dim productCode As Integer = Convert.ToInt32(
                selectedRow.Cells("PRODUCT_CODE").Value
                )
            Dim customerCode As Integer = Convert.ToInt32(
                COMBO_CUSTOMER_CODE.SelectedValue
                )

            ' 4. إنشاء وعرض الفورم
            Using frm As New frmPreviousPrices()
                frm.LoadData(productCode, customerCode)
                ' The dialog is modal, and the Using block disposes it once it closes.
                frm.ShowDialog()
            End Using

        Catch ex As Exception
            MessageBox.Show("حدث خطأ أثناء عرض سجل الأسعار: " & ex.Message, "خطأ",
                            MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

#End Region

#Region "Add Product"

    Private Sub BTN_GET_PRODUCT_Click(sender As Object, e As EventArgs) Handles BTN_GET_PRODUCT.Click
        OpenProductScreen()
    End Sub

    ''' <summary>
    ''' The chosen product is added by searching its name, not its code. The product is therefore
    ''' found again by name before it is added to the invoice. Cancelling the picker does nothing.
    ''' </summary>
    Private Sub OpenProductScreen()
        Dim selectedProduct = frmGetProduct.SelectProduct()

        If selectedProduct IsNot Nothing Then
            ' نتحقق لو المنتج موجود فعليًا قبل الإضافة للفاتورة
            AddProductBySearch(selectedProduct.PRODUCT_NAME, False)
            TXT_SEARCH_NAME.Clear()
        Else
            Exit Sub
        End If
    End Sub

#End Region

#Region "Payment Type"

    Private Sub COMBO_PAYMENT_TYPE_CODE_SelectedIndexChanged(sender As Object, e As EventArgs) Handles COMBO_PAYMENT_TYPE_CODE.SelectedIndexChanged
        Try
            ' تحديث المبلغ فقط إذا كان الدفع نقدًا
            If COMBO_PAYMENT_TYPE_CODE.SelectedIndex = 0 Then
                TXT_PAID_AMOUNT.ReadOnly = True
            Else
                TXT_PAID_AMOUNT.ReadOnly = False
            End If
            Dim paymentTypeCode As Integer = Convert.ToInt32(COMBO_PAYMENT_TYPE_CODE.SelectedValue)

            ' Payment type code 3 is the one that shows the installment panel.
            Dim isInstallment As Boolean = (paymentTypeCode = 3)

            ' إظهار/إخفاء الأقساط
            PANAL_INSTALLMENT.Visible = isInstallment

            ' إعادة الحسابات
            RecalculateTotals()

        Catch
            ' بسيط جدًا: تجاهل الخطأ المفاجئ
        End Try
    End Sub
#End Region

#Region "Payment & Accounts"

#Region "Customer Balance"

    Private Sub COMBO_CUSTOMER_CODE_SelectionChangeCommitted(sender As Object,
                                                            e As EventArgs) Handles _
                                                            COMBO_CUSTOMER_CODE.SelectionChangeCommitted
        RefreshCustomerBalance()
    End Sub

    ''' <summary>
    ''' External customers always show a balance of 0 and get the payment lock. Other customers show
    ''' the balance returned for their code, with the lock released. No selection shows 0 and also
    ''' releases the lock.
    ''' </summary>
    Private Sub RefreshCustomerBalance()

        ' This method runs from both SelectionChangeCommitted and SelectedValueChanged, and it
        ' changes other combos itself. The flag stops a call made while another is still running.
        ' The Finally clears it on every exit, so an error skips no later refresh.
        If isCustomerBalanceLoading Then Exit Sub
        isCustomerBalanceLoading = True
        Try
            If COMBO_CUSTOMER_CODE.SelectedIndex = -1 OrElse
               COMBO_CUSTOMER_CODE.SelectedValue Is Nothing Then
                SetBalanceDisplay(0)
                ' إعادة طريقة الدفع للوضع الطبيعي
                ApplyCustomerPaymentLock(False)
                isCustomerBalanceLoading = False
                Return
            End If

            ' check if seleted customre is external

            Dim selectedRow = TryCast(COMBO_CUSTOMER_CODE.SelectedItem, DataRowView)
            Dim isExternal As Boolean = False
            If selectedRow IsNot Nothing Then
                ' A missing or DBNull IS_EXTERNAL value makes Convert.ToBoolean throw. The Finally
                ' still clears the flag.
                isExternal = Convert.ToBoolean(selectedRow("IS_EXTERNAL")) ' assuming convert zero for false!
            End If
            If isExternal Then
                SetBalanceDisplay(0)
                ApplyCustomerPaymentLock(isExternal)
                isCustomerBalanceLoading = False
                Exit Sub
            End If

            Dim customerCode As Integer = Convert.ToInt32(COMBO_CUSTOMER_CODE.SelectedValue)
            Dim balance As Decimal = productFinancialTransactionViewModel.GetCustomerBalance(customerCode)

            SetBalanceDisplay(balance)

            ' قفل طرق الدفع لو العميل خارجي
            ApplyCustomerPaymentLock(isExternal)

        Finally
            isCustomerBalanceLoading = False
        End Try
    End Sub

    ''' <summary>
    ''' Positive balances show green with one label, negative balances show coral with another, and
    ''' exactly zero shows white with the plain label.
    ''' </summary>
    Private Sub SetBalanceDisplay(balance As Decimal)
        TXT_CUSTOMER_BALANCE.Text = FormatHelper.FormatNumberSmart(balance)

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

    Private Sub COMBO_CUSTOMER_CODE_SelectedValueChanged(sender As Object,
                                                        e As EventArgs) Handles _
                                                        COMBO_CUSTOMER_CODE.SelectedValueChanged
        RefreshCustomerBalance()
    End Sub

    ''' <summary>
    ''' Locking picks the first account whose IS_CASH_ACCOUNT is true, when the account combo is
    ''' bound to a DataTable. It then selects payment index 0 and disables the payment combo.
    ''' Selecting index 0 raises SelectedIndexChanged, which makes the paid amount read-only and
    ''' sets the installment panel's visibility. Unlocking only re-enables the combo and restores
    ''' neither the account nor the payment type.
    ''' </summary>
    Private Sub ApplyCustomerPaymentLock(isLocked As Boolean)
        If isLocked Then
            ' اختيار خزنة تلقائيًا
            Dim dt As DataTable = TryCast(COMBO_ACCOUNT.DataSource, DataTable)
            If dt IsNot Nothing Then
                Dim cashacc = dt.AsEnumerable().
                FirstOrDefault(Function(r) Convert.ToBoolean(r("IS_CASH_ACCOUNT")))
                If cashacc IsNot Nothing Then
                    COMBO_ACCOUNT.SelectedValue = cashacc("ACCOUNT_CODE")
                End If
            End If

            ' اختيار نقدًا تلقائيًا
            If COMBO_PAYMENT_TYPE_CODE.Items.Count > 0 Then
                COMBO_PAYMENT_TYPE_CODE.SelectedIndex = 0
            End If

            ' قفل الدروب داون
            COMBO_PAYMENT_TYPE_CODE.Enabled = False
        Else
            ' إعادة التعيين
            COMBO_PAYMENT_TYPE_CODE.Enabled = True
        End If
    End Sub

#End Region

#End Region

#Region "Keyboard Shortcuts"

    ''' <summary>
    ''' Shortcuts are caught here before the focused control sees the keys. Returning True consumes
    ''' them. Any other key goes to the base handling.
    ''' </summary>
    Protected Overrides Function ProcessCmdKey(
        ByRef msg As Message,
        keyData As Keys) As Boolean
        Select Case keyData
            Case Keys.Control Or Keys.Right
                ' PerformClick runs the same handler as the button, so keyboard and mouse
                ' navigation share one path.
                BTN_NEXT.PerformClick()
                Return True

            Case Keys.Control Or Keys.Left
                BTN_PREV.PerformClick()
                Return True

            Case Keys.Control Or Keys.P,
                 Keys.F1
                OpenProductScreen()
                Return True

            Case Keys.Control Or Keys.N,
                 Keys.Control Or Keys.Add,
                 Keys.Control Or Keys.Oemplus,
                 Keys.Control Or Keys.Shift Or Keys.Oemplus
                ResetForm()
                Return True
        End Select

        Return MyBase.ProcessCmdKey(msg, keyData)
    End Function

#End Region

#Region "Helper"

    ''' <summary>
    ''' The data source is detached first, because the rows of a bound DataGridView cannot be
    ''' cleared directly. Any exception during the clear is ignored.
    ''' </summary>
    Private Sub ClearDataGridSafely()
        Try
            '  فك الربط أولًا
            DataGridResult.DataSource = Nothing

            '  إزالة الصفوف
            DataGridResult.Rows.Clear()

            '  إزالة الأعمدة
            DataGridResult.Columns.Clear()

            ' تحرير الذاكرة
            GC.Collect()
        Catch ex As Exception
        End Try
    End Sub

#End Region

#Region "Delete"

    Private Sub BTN_DELETE_Click(sender As Object, e As EventArgs) Handles BTN_DELETE.Click
        ' A new invoice not yet saved has no header, so there is nothing to delete.
        If viewModel.LoadInvoiceHeader(currentInvoiceId) Is Nothing Then Return
        If MessageBox.Show($"هل أنت متأكد من حذف الفاتورة رقم {currentInvoiceId}؟", "تأكيد الحذف",
                           MessageBoxButtons.YesNo, MessageBoxIcon.Warning) <> DialogResult.Yes Then Return
        viewModel.DeleteInvoice(currentInvoiceId)
        ' After deleting, a full reset takes a fresh invoice id and returns every control to its
        ' defaults.
        ResetForm(True)
        MessageHelper.ShowSuccess("تم حذف الفاتورة بنجاح.", "عملية ناجحه")
    End Sub


    Private Sub COMBO_CUSTOMER_CODE_SelectedIndexChanged(sender As Object, e As EventArgs) Handles COMBO_CUSTOMER_CODE.SelectedIndexChanged

    End Sub

#End Region
End Class
