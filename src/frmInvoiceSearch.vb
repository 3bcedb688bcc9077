' Searches invoices by a set of optional filters and shows the matches in a grid, with a row count
' and money totals. On load the combos are filled, the inputs are reset, the grid is styled and
' the date-range combo is tied to the two date pickers. The search button builds a criteria object
' from the filters, passes it to the form's view model and binds the returned table, after which
' column headers, widths and visibility are set. Customer and supplier selections clear each
' other, and double-clicking a row opens that invoice in the host form.
Imports Bunifu.Framework.UI
Imports Bunifu.UI
Imports Guna.UI2.WinForms

Public Class frmInvoiceSearch
    Private selectedStartDate As String
    Private selectedEndDate As String
    ''' <summary>
    ''' One view model instance serves the form for its whole life, and every search goes through
    ''' it.
    ''' </summary>
    Private viewModel As New InvoiceViewModel()

    Public Sub New()

        InitializeComponent()
        ' تطبيق الأنماط والهوية البصرية
        FormHelper.ApplyStandardStyle(Me, "استعلام فواتير المبيعات")


    End Sub

    Private Sub frmSalesInvoiceSearch_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Each loader fills one filter combo, and ClearInputs later sets every combo to no
        ' selection, so the form starts with no filters applied.
        ComboBoxLoader.LoadCustomers(COMBO_CUSTOMER_CODE)
        ComboBoxLoader.LoadAccounts(COMBO_ACCOUNT)
        ComboBoxLoader.LoadPaymentTypes(COMBO_PAYMENT_TYPE_CODE)
        ComboBoxLoader.LoadUsers(COMBO_CREATED_BY)
        ComboBoxLoader.LoadSaleTypes(COMBO_SALE_TYPE_CODE)
        ComboBoxLoader.LoadInvoiceType(COMBO_INVOICE_TYPE_CODE)
        ComboBoxLoader.LoadSuppliers(COMBO_SUPPLIER_CODE)
        START_DATE.Value = Today.AddMonths(-1)
        END_DATE.Value = Today
        ' This runs after the load-time dates are set, so the pickers end up one month back and
        ' at the current moment. The range combo is initialised last.
        ClearInputs()
        ' The first search makes the columns RenameGridColumns names, so they are generated until then.
        DataGridHelper.ApplyDefaultStyle(DataGridResult, DataGridViewAutoSizeColumnsMode.Fill, Nothing, Nothing, Nothing, Nothing, 35, True)
        ' Styling comes from the shared GetStyleOptions, so rows are coloured by invoice type once
        ' results are bound.
        DataGridStylingHelper.ApplyStyling(DataGridResult, GetStyleOptions())

        DateRangeComboHelper.InitCombo(COMBO_DATE_RANGE, START_DATE, END_DATE)
    End Sub

    Private Sub BTN_SEARCH_Click(sender As Object, e As EventArgs) Handles BTN_SEARCH.Click

        ' When the toggle is off, both dates go to the criteria as empty strings; when it is on,
        ' they are formatted as yyyy-MM-dd with the time dropped.
        Dim startDate As String = If(ToggleSwitch.Checked, START_DATE.Value.ToString("yyyy-MM-dd"), "")
        Dim endDate As String = If(ToggleSwitch.Checked, END_DATE.Value.ToString("yyyy-MM-dd"), "")
        Dim invoiceTypeFalgs As List(Of Integer) = New List(Of Integer)
        Dim partyCode As String = ""
        ' تطبيق منطق الفلاتر
        If COMBO_INVOICE_TYPE_CODE.SelectedIndex >= 0 Then

            ' An explicit invoice type is added first, so the customer and supplier defaults below
            ' see a non-empty list and leave it alone.
            invoiceTypeFalgs.Add(Convert.ToInt32(COMBO_INVOICE_TYPE_CODE.SelectedValue.ToString()))
        End If
        If COMBO_CUSTOMER_CODE.SelectedIndex >= 0 Then
            partyCode = COMBO_CUSTOMER_CODE.SelectedValue.ToString()
            If invoiceTypeFalgs.Count = 0 Then

                ' A customer with no chosen type defaults to codes 1 and 3, the sales-side pair
                ' that the supplier check below rejects.
                invoiceTypeFalgs = New List(Of Integer) From {1, 3}
            End If
        End If

        If COMBO_SUPPLIER_CODE.SelectedIndex >= 0 Then
            ' If both parties were somehow selected, the supplier code wins as the party code, but
            ' the type list keeps whatever the customer branch set.
            partyCode = COMBO_SUPPLIER_CODE.SelectedValue.ToString()
            If invoiceTypeFalgs.Count = 0 Then

                ' A supplier with no chosen type defaults to codes 2 and 4.
                invoiceTypeFalgs = New List(Of Integer) From {2, 4}
            End If
        End If

        If COMBO_INVOICE_TYPE_CODE.SelectedIndex >= 0 Then
            ' The explicit type replaces anything the list holds, so a chosen type always decides
            ' the filter.
            invoiceTypeFalgs.Clear()
            invoiceTypeFalgs.Add(Convert.ToInt32(COMBO_INVOICE_TYPE_CODE.SelectedValue.ToString()))
        End If

        ' For example, customer selected with type 2 chosen: the list is {2}, the check matches, a
        ' warning is shown and no search runs.
        If COMBO_CUSTOMER_CODE.SelectedIndex >= 0 AndAlso invoiceTypeFalgs.Any(Function(x) x = 2 Or x = 4) Then
            MessageBox.Show("لا يمكن تحديد عميل مع فواتير الشراء أو مرتجع الشراء.", "تحذير", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If

        If COMBO_SUPPLIER_CODE.SelectedIndex >= 0 AndAlso invoiceTypeFalgs.Any(Function(x) x = 1 Or x = 3) Then
            MessageBox.Show("لا يمكن تحديد مورد مع فواتير المبيعات أو مرتجع المبيعات.", "تحذير", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If

        ' إنشاء كائن معايير البحث
        Dim searchCriteria As New SalesInvoiceSearchCriteria(
            TXT_INVOICE_ID.Text.Trim(),
            partyCode,
            If(COMBO_ACCOUNT.SelectedIndex >= 0, COMBO_ACCOUNT.SelectedValue.ToString(), ""),
            If(COMBO_PAYMENT_TYPE_CODE.SelectedIndex >= 0, COMBO_PAYMENT_TYPE_CODE.SelectedValue.ToString(), ""),
            If(COMBO_SALE_TYPE_CODE.SelectedIndex >= 0, COMBO_SALE_TYPE_CODE.SelectedValue.ToString(), ""),
            startDate,
            endDate,
            If(COMBO_CREATED_BY.SelectedIndex >= 0, COMBO_CREATED_BY.SelectedValue.ToString(), ""),
            TXT_NOTES.Text.Trim(),
            invoiceTypeFalgs)

        ' جلب النتائج
        Dim dt As DataTable = viewModel.LoadFilteredInvoices(searchCriteria)

        ' ربط النتائج بالـ DataGridView
        DataGridResult.DataSource = dt
        ' Headers and widths are set only after binding, because the columns come from the
        ' returned table.
        RenameGridColumns()

        TXT_TOTAL.Text = dt.Rows.Count.ToString
        ' مجموع الإجمالي والمدفوع
        If dt IsNot Nothing Then
            ' SUM gives DBNull on an empty table, which the next lines show as 0.00; for totals
            ' 100.5 and 20 the box shows 120.50.
            Dim totalNetAmount = dt.Compute("SUM(TOTAL_AMOUNT)", "")
            ' Rows with a null paid amount are left out of the sum.
            Dim paidAmount = dt.Compute("SUM(PAID_AMOUNT)", "PAID_AMOUNT IS NOT NULL")

            TXT_TOTAL_AMOUNT.Text = If(IsDBNull(totalNetAmount), 0D, Convert.ToDecimal(totalNetAmount)).ToString("N2")
            TXT_PAID_AMOUNT.Text = If(IsDBNull(paidAmount), 0D, Convert.ToDecimal(paidAmount)).ToString("N2")
        End If
    End Sub

    Private Sub BTN_CLEAN_Click(sender As Object, e As EventArgs) Handles BTN_CLEAN.Click
        ClearInputs()
    End Sub

    Private Sub ClearInputs()
        TXT_INVOICE_ID.Text = ""
        COMBO_CUSTOMER_CODE.SelectedIndex = -1
        COMBO_ACCOUNT.SelectedIndex = -1
        COMBO_PAYMENT_TYPE_CODE.SelectedIndex = -1
        COMBO_SALE_TYPE_CODE.SelectedIndex = -1
        COMBO_CREATED_BY.SelectedIndex = -1
        COMBO_SUPPLIER_CODE.SelectedIndex = -1
        COMBO_INVOICE_TYPE_CODE.SelectedIndex = -1
        TXT_NOTES.Text = ""
        START_DATE.Value = Today.AddMonths(-1)
        END_DATE.Value = Today
        DataGridResult.DataSource = Nothing
        TXT_TOTAL.Text = "0"
        ' Setting Checked raises CheckedChanged only when the value changes, so the explicit call
        ' below still disables the dates when the toggle was already off.
        ToggleSwitch.Checked = False
        ToggleSwitchEnableDate(False)

        ' إعادة تعيين التواريخ
        START_DATE.Value = Today.AddMonths(-1)
        ' Unlike the load path, the end picker gets the current time, not midnight.
        END_DATE.Value = DateTime.Now
    End Sub

    ' الحدث عند تغيير حالة مفتاح التبديل
    Private Sub ToggleSwitch_CheckedChanged(sender As Object, e As EventArgs) Handles ToggleSwitch.CheckedChanged

        ToggleSwitchEnableDate(ToggleSwitch.Checked)
    End Sub

    ' تفعيل أو تعطيل عناصر التاريخ بناءً على حالة مفتاح التبديل
    Private Sub ToggleSwitchEnableDate(isEnable As Boolean)
        GroupBoxDate.Enabled = isEnable
    End Sub

    'إعادة تسمية أعمدة الـ DataGridView باللغة العربية
    Private Sub RenameGridColumns()
        With DataGridResult
            ' With auto-generation off, later bindings keep these columns and their settings
            ' instead of rebuilding them.
            .AutoGenerateColumns = False
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.None
            .ScrollBars = ScrollBars.Both
            ' Each named column must exist in the table the view model returns, or this lookup has
            ' nothing to set.
            .Columns("INVOICE_ID").HeaderText = "رقم الفاتورة"
            .Columns("INVOICE_TYPE_CODE").HeaderText = "نوع الفاتورة"
            .Columns("ORIGINAL_INVOICE_ID").HeaderText = "فاتورة الأصل"
            .Columns("PARTY_NAME").HeaderText = "الإسم"
            .Columns("ACCOUNT_NAME").HeaderText = "اسم الحساب"
            .Columns("TOTAL_AMOUNT").HeaderText = "إجمالي الفاتورة"
            .Columns("DISCOUNT_AMOUNT").HeaderText = "الخصم"
            .Columns("PAID_AMOUNT").HeaderText = "المدفوع"
            .Columns("PAYMENT_TYPE_NAME").HeaderText = "طريقة الدفع"
            .Columns("SALE_TYPE_NAME").HeaderText = "نوع البيع"
            .Columns("USER_NAME").HeaderText = "المدخل"
            .Columns("CREATED_AT").HeaderText = "تاريخ الفاتورة"
            .Columns("NOTES").HeaderText = "ملاحظات"

            ' تحديد عرض الأعمدة
            .Columns("INVOICE_ID").Width = 80
            .Columns("INVOICE_TYPE_CODE").Width = 100
            .Columns("ORIGINAL_INVOICE_ID").Width = 100 ' فاتورة الأصل
            .Columns("PARTY_NAME").Width = 200
            .Columns("ACCOUNT_NAME").Width = 120
            .Columns("TOTAL_AMOUNT").Width = 100 ' الإجمالي
            .Columns("DISCOUNT_AMOUNT").Width = 100 ' الخصم
            .Columns("PAID_AMOUNT").Width = 100 ' المدفوع
            .Columns("PAYMENT_TYPE_NAME").Width = 100
            .Columns("SALE_TYPE_NAME").Width = 100 ' نوع البيع
            .Columns("USER_NAME").Width = 100 ' المدخل
            .Columns("CREATED_AT").Width = 150 ' التاريخ
            .Columns("NOTES").Width = 150 ' ملاحظات


            ' إخفاء الأعمدة غير المطلوبة
            .Columns("PARTY_CODE").Visible = False
            .Columns("ORIGINAL_INVOICE_ID").Visible = False
            .Columns("PARTY_CODE").Visible = False
            .Columns("INVOICE_TYPE_CODE").Visible = False

        End With
    End Sub

    Private Sub DataGridResult_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridResult.CellDoubleClick
        ' A negative row index means the header was double-clicked, so there is no invoice to
        ' open.
        If e.RowIndex < 0 Then Return

        Dim row = DataGridResult.Rows(e.RowIndex)

        ' → استخرج المعرفات من الشبكة
        Dim invoiceId As Integer = Convert.ToInt32(row.Cells("INVOICE_ID").Value)
        Dim invoiceTypeCode As Integer = Convert.ToInt32(row.Cells("INVOICE_TYPE_CODE").Value)
        ' An invoice with no original gives DBNull here, which becomes 0.
        Dim originalInvoiceId As Integer = If(row.Cells("ORIGINAL_INVOICE_ID").Value IsNot DBNull.Value,
                                             Convert.ToInt32(row.Cells("ORIGINAL_INVOICE_ID").Value),
                                             0)

        ' The host form is opened before the helper is asked to show the invoice in it.
        frmInvoiceHost.Open(True)

        ' → اعرض الفاتورة
        InvoiceNavigationHelper.ShowInvoiceInHost(invoiceId, CType(invoiceTypeCode, InvoiceTypeEnum), originalInvoiceId)
    End Sub

    Private Sub COMBO_CUSTOMER_CODE_SelectedIndexChanged(sender As Object, e As EventArgs) Handles COMBO_CUSTOMER_CODE.SelectedIndexChanged
        If COMBO_CUSTOMER_CODE.SelectedIndex >= 0 Then

            ' Clearing the other combo raises its own SelectedIndexChanged, but the index is then
            ' -1, so that handler does nothing and the two cannot loop.
            COMBO_SUPPLIER_CODE.SelectedIndex = -1
        End If
    End Sub

    Private Sub COMBO_SUPPLIER_CODE_SelectedIndexChanged(sender As Object, e As EventArgs) Handles COMBO_SUPPLIER_CODE.SelectedIndexChanged
        If COMBO_SUPPLIER_CODE.SelectedIndex >= 0 Then

            COMBO_CUSTOMER_CODE.SelectedIndex = -1
        End If
    End Sub

    ''' <summary>
    ''' Shared so the styling can be built without a form instance; each row's colour follows its
    ''' invoice type code from 1 to 4.
    ''' </summary>
    Public Shared Function GetStyleOptions() As GridStyleOptions
        Dim options As New GridStyleOptions() With {
            .NumericColumns = New List(Of String) From {"PAID_AMOUNT", "TOTAL_AMOUNT", "AMOUNT"},
            .DateColumns = New List(Of String) From {"CREATED_AT"},
            .ConditionalFormats = New List(Of ConditionalFormatRule) From {
                New ConditionalFormatRule() With {
                    .ColumnName = "INVOICE_TYPE_CODE",
                    .Condition = Function(val) CInt(val) = 1,
                    .BackColor = Color.LightGreen,
                    .FontColor = Color.Black,
                    .ApplyToRow = True
                },
                New ConditionalFormatRule() With {
                    .ColumnName = "INVOICE_TYPE_CODE",
                    .Condition = Function(val) CInt(val) = 2,
                    .BackColor = Color.LightBlue,
                    .FontColor = Color.Black,
                    .ApplyToRow = True
                },
                New ConditionalFormatRule() With {
                    .ColumnName = "INVOICE_TYPE_CODE",
                    .Condition = Function(val) CInt(val) = 3,
                    .BackColor = Color.MistyRose,
                    .FontColor = Color.Black,
                    .ApplyToRow = True
                },
                New ConditionalFormatRule() With {
                    .ColumnName = "INVOICE_TYPE_CODE",
                    .Condition = Function(val) CInt(val) = 4,
                    .BackColor = Color.LightGray,
                    .FontColor = Color.Black,
                    .ApplyToRow = True
                }
            }
        }
        ' AMOUNT is listed as numeric, but the search results bound here have no column of that
        ' name.
        Return options
    End Function


End Class
