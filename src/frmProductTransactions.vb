''' <summary>
''' Records product stock movements per store and lets the user browse, edit and delete them in a
''' grid. On load the combo boxes are filled, the unit table is kept for base-quantity lookups, and
''' the grid is bound to the view model's full list. The add button takes one of two paths set by
''' the toggle: a single movement built from the inputs, or a transfer that checks stock and then
''' writes an outgoing movement from one store and an incoming one to another. Double-clicking a row
''' copies it into the inputs and stores its ID in selectedId, which update and delete then use.
''' ClearInputs resets that state after each save.
''' </summary>
Public Class frmProductTransactions
    ''' <summary>
    ''' Handles loading, adding, updating and deleting movement records; every save here is followed
    ''' by LoadTransactions so the grid reflects it.
    ''' </summary>
    Private viewModel As New ProductTransactionViewModel()
    ''' <summary>
    ''' Used here only for stock balance lookups, both in the transfer check and in the stock
    ''' labels.
    ''' </summary>
    Private productViewModel As New ProductViewModel()
    ''' <summary>
    ''' -1 means no grid row is picked; set by a row double-click and passed as the model ID, and
    ''' delete proceeds only when it is above 0.
    ''' </summary>
    Private selectedId As Integer = -1
    Private isEditMode As Boolean = False
    ''' <summary>
    ''' Rows from PRODUCT_UNITS kept from the unit combo fill, so GetFormModel and the transfer can
    ''' read the BASE_QUANTITY of the selected unit code.
    ''' </summary>
    Private unitDataTable As DataTable
    Public Sub New()
        InitializeComponent()
        FormHelper.ApplyStandardStyle(Me, "عرض حركات المنتجات", Nothing, Nothing)
    End Sub

    Private Sub frmProductTransactions_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ComboBoxLoader.LoadProducts(COMBO_PRODUCT_CODE)
        ComboBoxLoader.LoadTransactionReasons(COMBO_REASON_CODE)
        ComboBoxLoader.LoadStores(COMBO_STORE_CODE)
        ComboBoxLoader.LoadStores(COMBO_STORE_CODE_TO)
        ' Unlike the other combos, the unit list's table is kept because later code needs its
        ' BASE_QUANTITY column, not just the displayed name and value.
        unitDataTable = Mcontrol.FillComboBox(COMBO_UNIT_CODE, "PRODUCT_UNITS", "UNIT_NAME", "UNIT_CODE", "")
        ' Binding happens before the grid styling below, so styling is applied to a grid that
        ' already has its columns.
        LoadTransactions()
        BTN_UPDATE.Visible = False
        BTN_DELETE.Visible = False
        BTN_CANCEL.Visible = False
        ClearInputs()
        DataGridHelper.ApplyDefaultStyle(DataGridResult, DataGridViewAutoSizeColumnsMode.Fill, Nothing, Nothing, Nothing, Nothing, 35, False)
        Dim styleOptions = TransactionStyleFactory.GetStyleOptions()
        DataGridStylingHelper.ApplyStyling(DataGridResult, styleOptions)
    End Sub

    Private Sub LoadTransactions()
        ' SetGridHeaders addresses columns by name, so it has to run after binding and expects
        ' LoadAll's result to contain every column it names.
        DataGridResult.DataSource = viewModel.LoadAll()
        SetGridHeaders()
        ' Clears the selection that binding leaves on the first row, so no movement looks picked
        ' after a reload.
        DataGridResult.ClearSelection()
    End Sub

    Private Sub ClearInputs()

        ' Returns the form to add mode; the unit combo keeps its current selection.
        COMBO_PRODUCT_CODE.SelectedIndex = -1
        COMBO_REASON_CODE.SelectedIndex = -1
        COMBO_STORE_CODE.SelectedIndex = -1
        COMBO_STORE_CODE_TO.SelectedIndex = -1
        TXT_QUANTITY.Text = ""
        TXT_NOTE.Text = ""
        ' Resetting the ID keeps a later add from carrying over the ID of a row that was being
        ' edited.
        selectedId = -1
        isEditMode = False

        ' تحديث حالة الأزرار فقط في حالة الإضافة
        BTN_UPDATE.Visible = False
        BTN_DELETE.Visible = False
        BTN_ADD.Visible = True
        BTN_CANCEL.Visible = False
    End Sub
    ''' <summary>
    ''' Builds one movement from the inputs; the ID comes from selectedId, so add gets -1 and update
    ''' gets the double-clicked row's ID. The text conversions throw on bad input, so callers run
    ''' ValidateInputs first. Example: quantity 2 with a unit whose BASE_QUANTITY is 12 gives
    ''' QUANTITY 2 and BASE_QUANTITY 12; if no unit row matches or its value is null, BASE_QUANTITY
    ''' stays 1.
    ''' </summary>
    Private Function GetFormModel() As ProductTransactionModel
        Dim BASE_QUANTITY As Decimal = 1D

        ' Takes the first unit row whose UNIT_CODE equals the unit combo's selected value; when
        ' there is none, the default of 1 is kept.
        Dim row As DataRow = unitDataTable.AsEnumerable().
                                           FirstOrDefault(Function(r) CInt(r("UNIT_CODE")) = COMBO_UNIT_CODE.SelectedValue)
        If row IsNot Nothing AndAlso Not IsDBNull(row("BASE_QUANTITY")) Then
            BASE_QUANTITY = Convert.ToDecimal(row("BASE_QUANTITY"))
        End If

        Return New ProductTransactionModel() With {
            .ID = selectedId,
            .PRODUCT_CODE = Convert.ToInt32(COMBO_PRODUCT_CODE.SelectedValue),
            .REASON_CODE = Convert.ToInt32(COMBO_REASON_CODE.SelectedValue),
            .STORE_CODE = Convert.ToInt32(COMBO_STORE_CODE.SelectedValue),
            .QUANTITY = Convert.ToDecimal(TXT_QUANTITY.Text),
            .BASE_QUANTITY = BASE_QUANTITY,
            .UNIT_CODE = COMBO_UNIT_CODE.SelectedValue,
            .REF_ID = Nothing,
            .CREATED_AT = Date.Now,
            .NOTES = TXT_NOTE.Text
        }
    End Function

    Private Sub BTN_ADD_Click(sender As Object, e As EventArgs) Handles BTN_ADD.Click
        ' When checked, the form is in transfer mode: the reason combo is hidden, so only product
        ' and both stores are required, and the transfer assigns its own reason codes.
        If ToggleSwitch.Checked Then
            If COMBO_PRODUCT_CODE.SelectedIndex = -1 OrElse COMBO_STORE_CODE.SelectedIndex = -1 OrElse COMBO_STORE_CODE_TO.SelectedIndex = -1 Then
                MessageBox.Show("برجاء اختيار المنتج والمخزنين.", "تنبيه", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Return
            Else
                TransferProductBetweenStores()
            End If
        Else
            ' Normal mode: one movement using the selected reason, written only after all inputs
            ' pass validation.
            If Not ValidateInputs() Then Return

            Dim model As ProductTransactionModel = GetFormModel()
            viewModel.AddTransaction(model)
            LoadTransactions()
            ClearInputs()
        End If

    End Sub
    ''' <summary>
    ''' Runs its checks in order (product, source store, destination store, different stores,
    ''' positive quantity, enough stock); the first failure warns and stops before anything is
    ''' written. Only when every check passes are the two movements written and the grid refreshed.
    ''' </summary>
    Private Sub TransferProductBetweenStores()
        If COMBO_PRODUCT_CODE.SelectedIndex = -1 Then
            MessageBox.Show("يجب اختيار منتج.", "تنبيه", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Return
        End If
        If COMBO_STORE_CODE.SelectedIndex = -1 Then
            MessageBox.Show("يجب اختيار المخزن المصدر (من).", "تنبيه", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Return
        End If
        If COMBO_STORE_CODE_TO.SelectedIndex = -1 Then
            MessageBox.Show("يجب اختيار المخزن المستهدف (إلى).", "تنبيه", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Return
        End If
        ' Prevents a transfer whose outgoing and incoming records would hit the same store.
        If COMBO_STORE_CODE.SelectedValue = COMBO_STORE_CODE_TO.SelectedValue Then
            MessageBox.Show("لا يمكن تحويل المنتج إلى نفس المخزن.", "تنبيه", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Return
        End If

        Dim qty As Decimal = 0
        ' The text must parse as a decimal and be greater than 0; "0", "-1" and empty text are all
        ' rejected.
        If Not Decimal.TryParse(TXT_QUANTITY.Text, qty) OrElse Convert.ToDecimal(TXT_QUANTITY.Text) <= 0 Then
            MessageBox.Show("يرجى إدخال كمية صحيحة أكبر من 0.", "تنبيه", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Return
        End If
        ' جلب معامل الوحدة الأساسية
        Dim BASE_QUANTITY As Decimal = 1D
        Dim unitRow As DataRow = unitDataTable.AsEnumerable().
                             FirstOrDefault(Function(r) CInt(r("UNIT_CODE")) = COMBO_UNIT_CODE.SelectedValue)
        If unitRow IsNot Nothing AndAlso Not IsDBNull(unitRow("BASE_QUANTITY")) Then
            BASE_QUANTITY = Convert.ToDecimal(unitRow("BASE_QUANTITY"))
        End If

        ' فك البيانات الضرورية
        Dim productCode As Integer = Convert.ToInt32(COMBO_PRODUCT_CODE.SelectedValue)
        Dim fromStoreCode As Integer = Convert.ToInt32(COMBO_STORE_CODE.SelectedValue)
        Dim toStoreCode As Integer = Convert.ToInt32(COMBO_STORE_CODE_TO.SelectedValue)
        Dim unitCode = COMBO_UNIT_CODE.SelectedValue
        Dim quantity As Decimal = Convert.ToDecimal(TXT_QUANTITY.Text)

        ' تحقق من كمية المخزون المتاحة
        Dim stockAvailable As Decimal = productViewModel.GetStockQuantity(productCode.ToString(), fromStoreCode)
        ' Stock is compared in base units. Example: 3 units with BASE_QUANTITY 12 needs 36, so an
        ' available 30 is rejected, while 2 units (24) passes.
        If quantity * BASE_QUANTITY > stockAvailable Then
            MessageBox.Show($"رصيد المنتج في المخزن غير كافٍ.{vbCrLf}الكمية المتاحة: {stockAvailable}", "تنبيه", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Return
        End If
        ' خصم من المخزن المصدر
        viewModel.AddTransaction(New ProductTransactionModel With {
        .PRODUCT_CODE = productCode,
        .UNIT_CODE = unitCode,
        .QUANTITY = quantity,
        .BASE_QUANTITY = BASE_QUANTITY,
        .STORE_CODE = fromStoreCode,
        .REASON_CODE = 8, ' نوع الحركة تحويل (خروج)
        .CREATED_AT = DateTime.Now,
        .NOTES = $"تحويل إلى مخزن {COMBO_STORE_CODE_TO.Text}"
    })

        '   اضف في المخزن الهدف
        viewModel.AddTransaction(New ProductTransactionModel With {
        .PRODUCT_CODE = productCode,
        .UNIT_CODE = unitCode,
        .QUANTITY = quantity,
        .BASE_QUANTITY = BASE_QUANTITY,
        .STORE_CODE = toStoreCode,
        .REASON_CODE = 9, ' نوع الحركة استلام (دخول)
        .CREATED_AT = DateTime.Now,
        .NOTES = $"تحويل من مخزن {COMBO_STORE_CODE.Text}"
    })


        ' The refresh and reset run only after both records are written, so the grid shows the
        ' pair together.
        LoadTransactions()
        ClearInputs()
    End Sub

    ''' <summary>
    ''' The update button is shown only after a row double-click, so the model's ID here is that
    ''' row's ID.
    ''' </summary>
    Private Sub BTN_UPDATE_Click(sender As Object, e As EventArgs) Handles BTN_UPDATE.Click
        If Not ValidateInputs() Then Return
        Dim model As ProductTransactionModel = GetFormModel()

        viewModel.Update(model)
        LoadTransactions()
        ClearInputs()
    End Sub

    Private Sub BTN_DELETE_Click(sender As Object, e As EventArgs) Handles BTN_DELETE.Click
        ' AndAlso means the confirmation is shown only when a row is selected; declining leaves
        ' the form in edit mode.
        If selectedId > 0 AndAlso
           MessageBox.Show("هل تريد حذف الحركة المحددة؟", "تأكيد", MessageBoxButtons.YesNo) = DialogResult.Yes Then
            viewModel.Delete(selectedId)
            LoadTransactions()
            ClearInputs()
        End If
    End Sub

    Private Sub BTN_CANCEL_Click(sender As Object, e As EventArgs) Handles BTN_CANCEL.Click
        ClearInputs()
    End Sub


    ''' <summary>
    ''' Sets captions and hides code columns by name; the ID gets a caption but is hidden, and
    ''' widths are set only for the visible columns listed below.
    ''' </summary>
    Private Sub SetGridHeaders()
        With DataGridResult
            .Columns("ID").HeaderText = "رقم الحركة"
            .Columns("PRODUCT_NAME").HeaderText = "المنتج"
            .Columns("REASON_NAME").HeaderText = "الجهة المرتبطة"
            .Columns("UNIT_NAME").HeaderText = "الوحدة"
            .Columns("BASE_QUANTITY").HeaderText = "الكمية الأساسية"
            .Columns("QUANTITY").HeaderText = "الكمية"
            .Columns("STOCK_QUANTITY").HeaderText = "كمية المخزون"
            .Columns("STORE_NAME").HeaderText = "المخزن"
            .Columns("REF_ID").HeaderText = "مرجع"
            .Columns("CREATED_AT").HeaderText = "تاريخ الحركة"
            .Columns("NOTES").HeaderText = "ملاحظات"

            .Columns("ID").Visible = False
            .Columns("PRODUCT_CODE").Visible = False
            .Columns("UNIT_CODE").Visible = False
            .Columns("REASON_CODE").Visible = False
            .Columns("STORE_CODE").Visible = False
            .Columns("REF_ID").Visible = False
            .Columns("TYPE_CODE").Visible = False

        End With
        ' أحجام الأعمدة
        Dim columnWidths As New Dictionary(Of String, Integer) From {
        {"PRODUCT_NAME", 220},
        {"REASON_NAME", 100},
        {"UNIT_NAME", 100},
        {"BASE_QUANTITY", 70},
        {"QUANTITY", 70},
        {"STOCK_QUANTITY", 70},
        {"STORE_NAME", 120},
        {"CREATED_AT", 150},
        {"NOTES", 220}
    }
        DataGridHelper.ApplyColumnWidths(DataGridResult, columnWidths)

    End Sub

    Private Sub DataGridResult_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridResult.CellDoubleClick
        ' Row index -1 is the column header, which has no movement to load.
        If e.RowIndex < 0 Then Exit Sub

        Dim row = DataGridResult.Rows(e.RowIndex)

        ' Only single-movement fields are loaded; the destination store combo and the toggle are
        ' left as they are, so an edit always targets one stored movement.
        selectedId = Convert.ToInt32(row.Cells("ID").Value)
        COMBO_PRODUCT_CODE.SelectedValue = row.Cells("PRODUCT_CODE").Value
        COMBO_REASON_CODE.SelectedValue = row.Cells("REASON_CODE").Value
        COMBO_STORE_CODE.SelectedValue = row.Cells("STORE_CODE").Value
        COMBO_UNIT_CODE.SelectedValue = row.Cells("UNIT_CODE").Value
        TXT_QUANTITY.Text = row.Cells("QUANTITY").Value.ToString()
        TXT_NOTE.Text = row.Cells("NOTES").Value.ToString()
        BTN_ADD.Visible = False
        BTN_UPDATE.Visible = True
        BTN_DELETE.Visible = True
        BTN_CANCEL.Visible = True
        isEditMode = True
    End Sub

    ''' <summary>
    ''' Checks product, reason, store and quantity in that order, and the first failure warns and
    ''' returns False. The unit is not checked; GetFormModel falls back to base quantity 1 when no
    ''' unit row matches.
    ''' </summary>
    Private Function ValidateInputs() As Boolean
        If COMBO_PRODUCT_CODE.SelectedIndex = -1 Then
            MessageBox.Show("يجب اختيار منتج", "تنبيه", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Return False
        End If
        If COMBO_REASON_CODE.SelectedIndex = -1 Then
            MessageBox.Show("يجب اختيار الجهة المرتبطة", "تنبيه", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Return False
        End If
        If COMBO_STORE_CODE.SelectedIndex = -1 Then
            MessageBox.Show("يجب اختيار المخزن", "تنبيه", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Return False
        End If

        Dim qty As Decimal
        If Not Decimal.TryParse(TXT_QUANTITY.Text, qty) OrElse Convert.ToDecimal(TXT_QUANTITY.Text) <= 0 Then
            MessageBox.Show("يرجى إدخال كمية صحيحة أكبر من 0", "تنبيه", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Return False
        End If
        Return True
    End Function

    Private Sub BTN_CLOSE_Click(sender As Object, e As EventArgs) Handles BTN_CLOSE.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Swaps the reason input for the destination store input and its stock label, matching what
    ''' BTN_ADD_Click requires in each mode.
    ''' </summary>
    Private Sub ToggleSwitch_CheckedChanged(sender As Object, e As EventArgs) Handles ToggleSwitch.CheckedChanged
        Dim isTransfer As Boolean = ToggleSwitch.Checked

        ' تغيير نصوص التسميات
        LAB_STORE_FROM.Text = If(isTransfer, "من المخزن", "المخزن")

        ' إخفاء أو إظهار العناصر
        LAB_REASON.Visible = Not isTransfer
        COMBO_REASON_CODE.Visible = Not isTransfer
        LAB_STORE_TO.Visible = isTransfer
        COMBO_STORE_CODE_TO.Visible = isTransfer
        LAB_STORE_STOCK2.Visible = isTransfer
    End Sub


    Private Sub COMBO_PRODUCT_CODE_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles COMBO_PRODUCT_CODE.SelectionChangeCommitted
        UpdateStockLabels()
    End Sub

    Private Sub COMBO_STORE_CODE_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles COMBO_STORE_CODE.SelectionChangeCommitted
        UpdateStockLabels()
    End Sub

    Private Sub COMBO_STORE_CODE_TO_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles COMBO_STORE_CODE_TO.SelectionChangeCommitted
        UpdateStockLabels()
    End Sub
    ''' <summary>
    ''' Turns each selection into a nullable integer so "nothing selected" can be told apart from a
    ''' code. The first label needs a product and a source store, the second a product and a
    ''' destination store; otherwise each shows a dash. It runs only from SelectionChangeCommitted,
    ''' which fires on user picks, so values set in code (row double-click, product search) do not
    ''' refresh the labels.
    ''' </summary>
    Private Sub UpdateStockLabels()
        Dim productCode As Integer? = If(COMBO_PRODUCT_CODE.SelectedIndex = -1, CType(Nothing, Integer?), Convert.ToInt32(COMBO_PRODUCT_CODE.SelectedValue))
        Dim fromStore As Integer? = If(COMBO_STORE_CODE.SelectedIndex = -1, CType(Nothing, Integer?), Convert.ToInt32(COMBO_STORE_CODE.SelectedValue))
        Dim toStore As Integer? = If(COMBO_STORE_CODE_TO.SelectedIndex = -1, CType(Nothing, Integer?), Convert.ToInt32(COMBO_STORE_CODE_TO.SelectedValue))
        ' التحقق من وجود منتج ومخازن محددة
        If productCode IsNot Nothing AndAlso fromStore IsNot Nothing Then
            ' حساب رصيد المنتج في المخزن الأول (COMBO_STORE_CODE)
            Dim Qty1 = productViewModel.GetStockQuantity(productCode.Value.ToString(), fromStore.Value)
            LAB_STORE_STOCK1.Text = $"رصيد: {FormatHelper.FormatNumberSmart(Qty1)}"
        Else
            ' إذا لم يتم تحديد المنتج أو المخزن، إعادة الرصيد إلى القيمة الافتراضية
            LAB_STORE_STOCK1.Text = "رصيد: -"
        End If
        ' التحقق من وجود منتج ومخزن ثاني محدد
        If productCode IsNot Nothing AndAlso toStore IsNot Nothing Then
            ' حساب رصيد المنتج في المخزن الثاني (COMBO_STORE_CODE_TO)
            Dim Qty2 = productViewModel.GetStockQuantity(productCode.Value.ToString(), toStore.Value)
            LAB_STORE_STOCK2.Text = $"رصيد: {FormatHelper.FormatNumberSmart(Qty2)}"
        Else
            ' إذا لم يتم تحديد المخزن الثاني، إعادة الرصيد إلى القيمة الافتراضية
            LAB_STORE_STOCK2.Text = "رصيد: -"

        End If

    End Sub
    ''' <summary>
    ''' The label used to call a product search form.
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub BTN_GET_PRODUCT_Click(sender As Object, e As EventArgs) Handles BTN_GET_PRODUCT.Click
        ' When the search returns Nothing, the product combo keeps its previous selection; setting
        ' SelectedValue in code does not update the stock labels.
        Dim selectedProduct As ProductModel = frmGetProduct.SelectProduct()
        If selectedProduct IsNot Nothing Then
            COMBO_PRODUCT_CODE.SelectedValue = selectedProduct.PRODUCT_CODE
        End If
        ' Set after every search, whether or not a product was chosen.
        Mcontrol.TEMP_GET_PRODUCT = 3
    End Sub
End Class
