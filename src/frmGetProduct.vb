''' <summary>
''' A product picker dialog that can also add products. On load it fills the category, unit and
''' store combos, builds fixed grid columns, loads products with stock into fullProductTable, and
''' colours rows whose available quantity is at or below the minimum. Search text filters that
''' cached table, and double-clicking a row copies the row's values into SelectedProduct and closes
''' with OK, which SelectProduct hands back to its caller. The add panel saves a product and, when a
''' quantity is given, an opening stock transaction sized by the unit's base quantity, then reloads
''' the grid. Right-clicking records the row that the context menu's per-store stock view opens.
''' </summary>
Public Class frmGetProduct

    Private viewModel As New ProductViewModel
    Private transactionViewModel As New ProductTransactionViewModel() ' إنشاء تابع للعرض لاستخدامه لإضافة الحركات
    ''' <summary>
    ''' Holds the table returned by FillComboBox for the unit combo, so BTN_ADD_Click can read a
    ''' unit's BASE_QUANTITY without querying again.
    ''' </summary>
    Private unitDataTable As DataTable
    ''' <summary>
    ''' Unfiltered source for every search; filters copy rows out of it, so clearing the search
    ''' restores all products without a new fetch.
    ''' </summary>
    Private fullProductTable As DataTable ' جدول يحتوي على المنتجات الكاملة
    Public Property SelectedProduct As ProductModel = Nothing
    Private isGridPrepared As Boolean = False
    Private selectedProductName As String ' لحفظ اسم المنتج المحدد
    ''' <summary>
    ''' Set only by the right-click handler and read by MENU_VIEW_STORE_Click; stays Nothing until a
    ''' row is right-clicked.
    ''' </summary>
    Private selectedRow As DataGridViewRow ' لتخزين الصف الذي تم اختياره

    Private options As New GridStyleOptions With {
        .NumericColumns = New List(Of String)({"QTY_IN", "QTY_OUT", "QTY_AVAILABLE", "TOTAL_PRICE_BUY"}),
        .ConditionalFormats = New List(Of ConditionalFormatRule) From {
       New ConditionalFormatRule With {
    .RowCondition = Function(row)
                        ' Example: QTY_AVAILABLE 3 with MIN_QTY 5 gives 3 <= 5, so the whole row
                        ' gets the light red background; equal values such as 5 and 5 are flagged
                        ' too.
                        Dim qty As Double = Val(row("QTY_AVAILABLE"))
                        Dim min As Double = Val(row("MIN_QTY"))
                        Return qty <= min
                    End Function,
            .ApplyToRow = True,
            .BackColor = AppColors.LightRedCoral,
            .FontColor = AppColors.Black
        }
    }
}

    Public Sub New()
        InitializeComponent()
        FormHelper.ApplyStandardStyle(Me, "المنتجات", Nothing, Nothing)
    End Sub

    Private Sub frmGetProduct_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' ربط ContextMenuStrip بـ DataGridResult
        DataGridResult.ContextMenuStrip = ContextMenuStrip

        ' A value of 0 shows the add panel at start; any other value leaves it as the designer set
        ' it, and BTN_ExpandCollapse can still toggle it.
        If Mcontrol.TEMP_GET_PRODUCT = 0 Then
            PANAL_ADD.Visible = True
        End If
        Mcontrol.FillComboBox(COMBO_CATEGORY_CODE, "PRODUCT_CATEGORIES", "CATEGORY_NAME", "CATEGORY_CODE", "")
        ' The returned unit table is kept because the add path looks up base quantities in it.
        unitDataTable = Mcontrol.FillComboBox(COMBO_UNIT_CODE, "PRODUCT_UNITS", "UNIT_NAME", "UNIT_CODE", "")
        Mcontrol.FillComboBox(COMBO_STORE_CODE, "PRODUCT_STORE", "STORE_NAME", "STORE_CODE", "")
        ' Columns must exist before binding: with AutoGenerateColumns off, only these columns
        ' appear and each binds through its DataPropertyName.
        PrepareGridStructure() ' تجهيز الأعمدة فقط مرة واحدة
        LoadProductsToGrid()
        ' Styling runs after the data is bound so the conditional rule sees loaded rows.
        DataGridStylingHelper.ApplyStyling(DataGridResult, options)
    End Sub

    Private Sub PrepareGridStructure()
        DataGridHelper.ApplyDefaultStyle(DataGridResult, DataGridViewAutoSizeColumnsMode.None, Nothing, Nothing, Nothing, Nothing, 35, False)

        With DataGridResult
            ' Turning auto-generation off keeps extra columns in the product table out of the
            ' grid.
            .AutoGenerateColumns = False
            .Columns.Clear()

            .Columns.Add(New DataGridViewTextBoxColumn() With {.DataPropertyName = "PRODUCT_CODE", .Name = "PRODUCT_CODE", .HeaderText = "الكود"})
            .Columns.Add(New DataGridViewTextBoxColumn() With {.DataPropertyName = "BARCODE", .Name = "BARCODE", .HeaderText = "الباركود"})
            .Columns.Add(New DataGridViewTextBoxColumn() With {.DataPropertyName = "PRODUCT_NAME", .Name = "PRODUCT_NAME", .HeaderText = "اسم المنتج", .Width = 300})
            .Columns.Add(New DataGridViewTextBoxColumn() With {.DataPropertyName = "BUY_PRICE", .Name = "BUY_PRICE", .HeaderText = "سعر الشراء"})
            .Columns.Add(New DataGridViewTextBoxColumn() With {.DataPropertyName = "RETAIL_PRICE", .Name = "RETAIL_PRICE", .HeaderText = "سعر القطاعي"})
            .Columns.Add(New DataGridViewTextBoxColumn() With {.DataPropertyName = "WHOLESALE_PRICE", .Name = "WHOLESALE_PRICE", .HeaderText = "سعر الجملة"})
            .Columns.Add(New DataGridViewTextBoxColumn() With {.DataPropertyName = "ALT_PRICE", .Name = "ALT_PRICE", .HeaderText = "سعر بديل"})
            .Columns.Add(New DataGridViewTextBoxColumn() With {.DataPropertyName = "QTY_IN", .Name = "QTY_IN", .HeaderText = "الكمية الداخلة"})
            .Columns.Add(New DataGridViewTextBoxColumn() With {.DataPropertyName = "QTY_OUT", .Name = "QTY_OUT", .HeaderText = "الكمية الخارجة"})
            .Columns.Add(New DataGridViewTextBoxColumn() With {.DataPropertyName = "QTY_AVAILABLE", .Name = "QTY_AVAILABLE", .HeaderText = "الكمية الحالية", .Width = 60})
            .Columns.Add(New DataGridViewTextBoxColumn() With {.DataPropertyName = "TOTAL_PRICE_BUY", .Name = "TOTAL_PRICE_BUY", .HeaderText = "إجمالي الشراء"})
            ' MIN_QTY and MAX_QTY stay bound but hidden, so their values exist on each row without
            ' being shown.
            .Columns.Add(New DataGridViewTextBoxColumn() With {.DataPropertyName = "MIN_QTY", .Name = "MIN_QTY", .HeaderText = "الحد الأدنى", .Visible = False})
            .Columns.Add(New DataGridViewTextBoxColumn() With {.DataPropertyName = "MAX_QTY", .Name = "MAX_QTY", .HeaderText = "الحد الأقصى", .Visible = False})

        End With
        isGridPrepared = True
    End Sub


    Private Sub LoadProductsToGrid()
        ' Reloading rebinds the grid to the full table even if TXT_SEARCH still holds text; the
        ' filter only reapplies on the next text change.
        fullProductTable = viewModel.GetProductsWithStock()

        ' تعبئة الجريد
        DataGridResult.DataSource = fullProductTable

        ' ✅ حساب وتنسيق العدد
        TXT_TOTAL.Text = fullProductTable.Rows.Count

        ' ✅ حساب إجمالي شراء المنتجات
        Dim totalInPrice As Decimal = fullProductTable.AsEnumerable().Sum(Function(row) row.Field(Of Decimal?)("TOTAL_PRICE_BUY").GetValueOrDefault())
        ' The sum reads TOTAL_PRICE_BUY as nullable Decimal and counts nulls as 0, e.g. 100.5,
        ' null and 20 give "120.50"; a non-Decimal column type would make Field throw.
        TXT_TOTAL_IN.Text = totalInPrice.ToString("N2")
    End Sub

    Private Sub btn_GenerateUniqueBarcode_Click(sender As Object, e As EventArgs) Handles btn_GenerateUniqueBarcode.Click
        GenerateAndSetUniqueBarcode()
    End Sub
    Private Sub GenerateAndSetUniqueBarcode()
        ' Used both by the button and, after each successful add, by the auto-barcode checkbox
        ' path.
        Dim newBarcode As String = viewModel.GenerateUniqueBarcode()
        TXT_BARCODE.Text = newBarcode
    End Sub


    Private Sub BTN_ADD_Click(sender As Object, e As EventArgs) Handles BTN_ADD.Click
        Try
            ' Non-numeric price text becomes 0, and an unselected combo gives 0 through
            ' Convert.ToInt32(Nothing); MIN_QTY 1, MAX_QTY 1000 and the current year are fixed
            ' defaults for this quick-add screen.
            Dim sw As New ProductModel With {
            .BARCODE = TXT_BARCODE.Text.Trim(),
            .PRODUCT_NAME = TXT_PRODUCT_NAME.Text.Trim(),
            .CATEGORY_CODE = Convert.ToInt32(COMBO_CATEGORY_CODE.SelectedValue),
            .UNIT_CODE = Convert.ToInt32(COMBO_UNIT_CODE.SelectedValue),
            .BUY_PRICE = If(IsNumeric(TXT_BUY_PRICE.Text), Val(TXT_BUY_PRICE.Text), 0),
            .RETAIL_PRICE = If(IsNumeric(TXT_RETAIL_PRICE.Text), Val(TXT_RETAIL_PRICE.Text), 0),
            .WHOLESALE_PRICE = If(IsNumeric(TXT_WHOLESALE_PRICE.Text), Val(TXT_WHOLESALE_PRICE.Text), 0),
            .ALT_PRICE = If(IsNumeric(TXT_ALT_PRICE.Text), Val(TXT_ALT_PRICE.Text), 0),
            .MIN_QTY = 1,
            .MAX_QTY = 1000,
            .IS_ACTIVE = True,
            .STORE_CODE = Convert.ToInt32(COMBO_STORE_CODE.SelectedValue),
            .BRAND_CODE = 0,
            .COUNTRY_CODE = 0,
            .COLOR_CODE = 0,
            .MODEL = "",
            .MATERIAL_CODE = 0,
            .SIZE_CODE = 0,
            .YEAR = DateTime.Now.Year,
            .PROFIT_MARGIN = 0,
            .DESCRIPTION = ""
        }

            ' Text like "5" gives 5, while "5x" fails IsNumeric and gives 0, which skips the stock
            ' transaction.
            Dim quantity As Decimal = If(IsNumeric(TXT_QUANTITY.Text), Val(TXT_QUANTITY.Text), 0)

            ' إضافة المنتج
            viewModel.AddNewProduct(sw)

            ' جلب PRODUCT_CODE بعد الإضافة
            Dim productCode As Integer = sw.PRODUCT_CODE

            ' ✅ إضافة الحركة المالية إن وُجدت كمية
            If quantity > 0 Then
                ' The transaction takes PRODUCT_CODE from sw after AddNewProduct has run, so that
                ' call must come first. The lookup mirrors GetBaseQty: a unit row with
                ' BASE_QUANTITY 12 gives baseQty 12, and a missing row or DBNull keeps 1.
                Dim unitRow = unitDataTable.AsEnumerable().FirstOrDefault(Function(r) CInt(r("UNIT_CODE")) = sw.UNIT_CODE)
                Dim baseQty As Decimal = 1 ' افتراض أن الوحدة تساوي 1
                If unitRow IsNot Nothing AndAlso Not IsDBNull(unitRow("BASE_QUANTITY")) Then
                    baseQty = Convert.ToDecimal(unitRow("BASE_QUANTITY"))
                End If

                ' QUANTITY is the entered amount in the chosen unit, with BASE_QUANTITY carried
                ' alongside it; no reference document is linked.
                Dim transaction As New ProductTransactionModel With {
                .PRODUCT_CODE = productCode,
                .REASON_CODE = 1, ' افتراض أن 1 يعني "رصيد افتتاح أو إضافة يدوية"
                .UNIT_CODE = sw.UNIT_CODE,
                .STORE_CODE = sw.STORE_CODE,
                .BASE_QUANTITY = baseQty,
                .QUANTITY = quantity,
                .REF_ID = Nothing,
                .CREATED_AT = DateTime.Now,
                .NOTES = "إضافة رصيد افتتاح للمنتج من شاشة الإضافة السريعة"
            }
                ' If this call throws, the product has already been added; the catch shows the
                ' message and the form is neither cleared nor reloaded.
                transactionViewModel.AddTransaction(transaction)
            End If

            MessageBox.Show("تمت إضافة المنتج بنجاح")

            ' Order matters: clearing empties the barcode box, the reload shows the new product,
            ' and only then does the auto-barcode check refill the box.
            ClearForm()
            LoadProductsToGrid()
            HandleAutoBarcodeCheck()

        Catch ex As Exception
            MessageBox.Show("خطأ أثناء الإضافة: " & ex.Message)
        End Try
    End Sub


    ''' <summary>
    ''' Resets the entry fields only; combos go back to their first item when they have any, and the
    ''' search box is left as it is.
    ''' </summary>
    Private Sub ClearForm()
        TXT_BARCODE.Clear()
        TXT_PRODUCT_NAME.Clear()
        TXT_BUY_PRICE.Text = ""
        TXT_RETAIL_PRICE.Text = ""
        TXT_WHOLESALE_PRICE.Text = ""
        TXT_ALT_PRICE.Text = ""
        TXT_QUANTITY.Text = ""
        If COMBO_CATEGORY_CODE.Items.Count > 0 Then
            COMBO_CATEGORY_CODE.SelectedIndex = 0
        End If

        If COMBO_UNIT_CODE.Items.Count > 0 Then
            COMBO_UNIT_CODE.SelectedIndex = 0
        End If

        If COMBO_STORE_CODE.Items.Count > 0 Then
            COMBO_STORE_CODE.SelectedIndex = 0
        End If
    End Sub

    Private Sub txtSearch_TextChanged(sender As Object, e As EventArgs) Handles TXT_SEARCH.TextChanged

        ' TextChanged can fire before the first load, when there is no table to filter yet.
        If fullProductTable Is Nothing Then Exit Sub

        ' Both sides are lowercased, so "ABC" matches a barcode or name containing "abc".
        Dim searchText As String = TXT_SEARCH.Text.Trim().ToLower()

        If searchText = "" Then
            ' عرض كل المنتجات
            DataGridResult.DataSource = fullProductTable
        Else
            ' فلترة حسب الباركود أو اسم المنتج
            Dim filteredRows = fullProductTable.AsEnumerable().Where(Function(r) r("BARCODE").ToString().ToLower().Contains(searchText) OrElse r("PRODUCT_NAME").ToString().ToLower().Contains(searchText))

            ' CopyToDataTable throws on an empty sequence, so no match is handled by unbinding the
            ' grid instead.
            If filteredRows.Any() Then
                DataGridResult.DataSource = filteredRows.CopyToDataTable()
            Else
                DataGridResult.DataSource = Nothing
            End If
        End If


    End Sub

    Private Sub DataGridResult_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridResult.CellDoubleClick
        ' A RowIndex of -1 is the header row, so header double-clicks are ignored.
        If e.RowIndex >= 0 Then
            Dim selectedRow As DataGridViewRow = DataGridResult.Rows(e.RowIndex)
            HandleAccountSelection(selectedRow)
        End If
    End Sub

    Private Sub HandleAccountSelection(row As DataGridViewRow)

        If row Is Nothing Then Exit Sub

        Dim product As New ProductModel
        ' Val turns a non-numeric or empty code into 0 rather than throwing.
        product.PRODUCT_CODE = CInt(Val(row.Cells("PRODUCT_CODE").Value))
        product.BARCODE = row.Cells("BARCODE").Value.ToString()
        product.PRODUCT_NAME = row.Cells("PRODUCT_NAME").Value.ToString()
        product.BUY_PRICE = Val(row.Cells("BUY_PRICE").Value)
        product.RETAIL_PRICE = Val(row.Cells("RETAIL_PRICE").Value)
        product.WHOLESALE_PRICE = Val(row.Cells("WHOLESALE_PRICE").Value)
        product.ALT_PRICE = Val(row.Cells("ALT_PRICE").Value)


        ' data stored in  SelectedProduct and return
        Me.SelectedProduct = product
        ' Setting OK is what makes SelectProduct return the product; any other way of closing
        ' leaves SelectedProduct unread.
        Me.DialogResult = DialogResult.OK
        Me.Close()

    End Sub

    Private Sub BTN_ExpandCollapse_Click(sender As Object, e As EventArgs) Handles BTN_ExpandCollapse.Click
        PANAL_ADD.Visible = Not PANAL_ADD.Visible
    End Sub

    Private Sub frmGetAccount_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        ' Closing by Escape does not set OK, so SelectProduct returns Nothing.
        If e.KeyCode = Keys.Escape Then Me.Close()
    End Sub

    Private Sub BTN_CLOSE_Click(sender As Object, e As EventArgs) Handles BTN_CLOSE.Click
        Me.Close()
    End Sub

    ' تحديث اختيار الصف عند النقر بزر الماوس الأيمن داخل DataGridResult
    Private Sub DataGridResult_CellMouseClick(sender As Object, e As DataGridViewCellMouseEventArgs) Handles DataGridResult.CellMouseClick
        ' Only right-clicks on real cells count; selecting the row makes the context menu visibly
        ' act on it.
        If e.Button = MouseButtons.Right Then
            Dim rowIndex As Integer = e.RowIndex
            Dim colIndex As Integer = e.ColumnIndex

            If rowIndex >= 0 AndAlso colIndex >= 0 Then
                ' حفظ الصف المحدد
                selectedRow = DataGridResult.Rows(rowIndex)

                DataGridResult.ClearSelection()
                DataGridResult.Rows(rowIndex).Selected = True
            End If
        End If
    End Sub


    Private Sub MENU_VIEW_STORE_Click(sender As Object, e As EventArgs) Handles MENU_VIEW_STORE.Click
        ' استخدم selectedRow بدلاً من CurrentCell
        If selectedRow Is Nothing OrElse selectedRow.Cells("PRODUCT_CODE").Value Is Nothing Then
            ' Shown when no row has been right-clicked yet or the row has no product code.
            MessageBox.Show("برجاء تحديد منتج من الجدول أولًا.", "تنبيه", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Return
        End If

        Dim productCode As Integer = Convert.ToInt32(selectedRow.Cells("PRODUCT_CODE").Value)

        ' Using disposes the stock dialog once ShowDialog returns.
        Using f As New frmStockPerStore()
            f.LoadStockForm(productCode)
            f.ShowDialog()
        End Using
    End Sub


    ''' <summary>
    ''' Shared helper with the same lookup as the add path: the unit's BASE_QUANTITY when present,
    ''' otherwise 1 for a missing unit or DBNull.
    ''' </summary>
    Public Shared Function GetBaseQty(ByVal unitTable As DataTable, ByVal unitCode As Integer) As Decimal
        Dim unitRow = unitTable.AsEnumerable().FirstOrDefault(Function(r) CInt(r("UNIT_CODE")) = unitCode)

        If unitRow IsNot Nothing AndAlso Not IsDBNull(unitRow("BASE_QUANTITY")) Then
            Return Convert.ToDecimal(unitRow("BASE_QUANTITY"))
        End If
        Return 1 ' افتراضيًا لو مفيش وزن للوحدة
    End Function
    Private Sub chk_auto_btn_GenerateUniqueBarcode_CheckedChanged(sender As Object, e As Bunifu.UI.WinForms.BunifuCheckBox.CheckedChangedEventArgs) Handles chk_auto_btn_GenerateUniqueBarcode.CheckedChanged
        HandleAutoBarcodeCheck()
    End Sub

    Private Sub HandleAutoBarcodeCheck()
        ' Only a checked box generates a barcode, so an unchecked box leaves the cleared barcode
        ' field empty after an add.
        If chk_auto_btn_GenerateUniqueBarcode.Checked Then
            GenerateAndSetUniqueBarcode()
        End If
    End Sub

    ' دالة لاختيار منتج وإرجاع المنتج المختار
    Public Shared Function SelectProduct() As ProductModel
        ' Returns the chosen product only when the dialog closed with OK and a product was set;
        ' cancel, Escape or the close button give Nothing.
        Using frm As New frmGetProduct()
            If frm.ShowDialog() = DialogResult.OK AndAlso frm.SelectedProduct IsNot Nothing Then
                Return frm.SelectedProduct
            Else
                Return Nothing ' إذا لم يتم اختيار منتج
            End If
        End Using

    End Function

End Class
