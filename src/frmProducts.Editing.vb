' Runs the product form's add, edit and delete workflow. Panel controls are read into a
' ProductModel and passed to viewModel; after each success the grid is reloaded and the panel is
' reset. Double-clicking a grid row copies it into the panel and switches to edit mode, where
' Update, Delete and Cancel replace Save. ResetForm returns to add mode with a fresh code. On
' save, rows typed into the opening-balance grid become stock transactions for the new product,
' with store names mapped to codes through the dictionary filled by LoadStoreDataOnce.
Partial Public Class frmProducts
    Inherits System.Windows.Forms.Form

    Private Sub LoadStoreDataOnce()
        Dim storeDataTable = storeViewModel.LoadAllStores()
        ' The dictionary is keyed by store name because the opening-balance grid holds names; when
        ' two stores share a name, the first row's code is kept and later ones are ignored.
        For Each row As DataRow In storeDataTable.Rows
            Dim storeName = row("STORE_NAME").ToString()
            Dim storeCode = Convert.ToInt32(row("STORE_CODE"))
            If Not storeDataDict.ContainsKey(storeName) Then
                storeDataDict.Add(storeName, New StoreData With {
                    .StoreCode = storeCode,
                    .StoreName = storeName
                })
            End If
        Next
    End Sub
    ''' <summary>
    ''' The code shown for a new product (ReadModelFromUI parses it), so it must be refilled after
    ''' every clear of the panel.
    ''' </summary>
    Private Sub LoadNextCode()
        Dim nextCode = viewModel.GetNextProductCode()
        TXT_PRODUCT_CODE.Text = nextCode.ToString()
    End Sub

    Private Sub LoadProducts()
        ' Rebinding first matters: the column names that FormatProductsGrid and the double-click
        ' handler look up come from this table, and BTN_UPDATE_Click casts DataSource back to a
        ' DataTable.
        Dim dt As DataTable = viewModel.LoadAllProducts()
        DataGridResult.DataSource = dt
        ProductDataGridHelper.FormatProductsGrid(DataGridResult)

        DataGridHelper.ApplyDefaultStyle(DataGridResult,
                                     DataGridViewAutoSizeColumnsMode.None,
                                     Nothing, Nothing,
                                     Nothing, Nothing,
                                     35,
                                     False)
    End Sub

    Private Function ReadModelFromUI() As ProductModel
        ' Blank numeric boxes fall back to defaults (prices and margin 0, minimum 1, maximum 1000,
        ' year the current year). Non-blank text that does not parse throws, and the calling click
        ' handler shows it as an error. An unselected combo gives Nothing, which CInt turns into
        ' 0.
        Return New ProductModel With {
            .PRODUCT_CODE = Integer.Parse(TXT_PRODUCT_CODE.Text),
            .BARCODE = TXT_BARCODE.Text,
            .PRODUCT_NAME = TXT_PRODUCT_NAME.Text,
            .CATEGORY_CODE = CInt(COMBO_CATEGORY_CODE.SelectedValue),
            .UNIT_CODE = CInt(COMBO_UNIT_CODE.SelectedValue),
            .BUY_PRICE = If(String.IsNullOrWhiteSpace(TXT_BUY_PRICE.Text), 0D, Decimal.Parse(TXT_BUY_PRICE.Text)),
            .RETAIL_PRICE = If(String.IsNullOrWhiteSpace(TXT_RETAIL_PRICE.Text), 0D, Decimal.Parse(TXT_RETAIL_PRICE.Text)),
            .WHOLESALE_PRICE = If(String.IsNullOrWhiteSpace(TXT_WHOLESALE_PRICE.Text), 0D, Decimal.Parse(TXT_WHOLESALE_PRICE.Text)),
            .ALT_PRICE = If(String.IsNullOrWhiteSpace(TXT_ALT_PRICE.Text), 0D, Decimal.Parse(TXT_ALT_PRICE.Text)),
            .MIN_QTY = If(String.IsNullOrWhiteSpace(TXT_MIN_QTY.Text), 1, Integer.Parse(TXT_MIN_QTY.Text)),
            .MAX_QTY = If(String.IsNullOrWhiteSpace(TXT_MAX_QTY.Text), 1000, Integer.Parse(TXT_MAX_QTY.Text)),
            .BRAND_CODE = CInt(COMBO_BRAND_CODE.SelectedValue),
            .COUNTRY_CODE = CInt(COMBO_COUNTRY_CODE.SelectedValue),
            .COLOR_CODE = CInt(COMBO_COLOR_CODE.SelectedValue),
            .MODEL = TXT_MODEL.Text,
            .MATERIAL_CODE = CInt(COMBO_MATERIAL_CODE.SelectedValue),
            .SIZE_CODE = CInt(COMBO_SIZE_CODE.SelectedValue),
            .YEAR = If(String.IsNullOrWhiteSpace(TXT_YEAR.Text), Date.Now.Year, Integer.Parse(TXT_YEAR.Text)),
            .PROFIT_MARGIN = If(String.IsNullOrWhiteSpace(TXT_PROFIT_MARGIN.Text), 0D, Decimal.Parse(TXT_PROFIT_MARGIN.Text)),
            .DESCRIPTION = TXT_DESCRIPTION.Text,
            .IS_ACTIVE = CHK_IS_ACTIVE.Checked,
            .STORE_CODE = CInt(COMBO_STORE_CODE.SelectedValue)
        }
    End Function

    Private Sub ResetForm()
        ' Order matters: clearing the panel empties the code box, so LoadNextCode must run
        ' afterwards, and SetMode(False) comes last to restore add mode.
        ClearControls(PanelControlData)
        CHK_IS_ACTIVE.Checked = True
        ' Clear DataGridView Rows after clear the controls
        DataGridOpeningBalance.Rows.Clear()
        LoadNextCode()
        SetMode(False)

    End Sub

    Private Sub SetMode(editMode As Boolean)
        ' Save is shown only in add mode and Update, Delete and Cancel only in edit mode, so at
        ' any time a click can reach either the insert or the change handlers, never both.
        isEditMode = editMode
        BTN_SAVE.Visible = Not editMode
        BTN_UPDATE.Visible = editMode
        BTN_DELETE.Visible = editMode
        BTN_CANCEL.Visible = editMode
    End Sub

    Private Sub BTN_SAVE_Click(sender As Object, e As EventArgs) Handles BTN_SAVE.Click
        Try
            Dim barcode As String = TXT_BARCODE.Text.Trim()
            ' Check duplicate barcode
            If Not String.IsNullOrEmpty(barcode) Then
                If viewModel.IsBarcodeExists(barcode) Then
                    MessageHelper.ShowError("الباركود موجود بالفعل، من فضلك أدخل باركود مختلف.", "خطأ")
                    Return
                End If
            End If

            ' Read Main Product Model
            Dim result As ProductModel = ReadModelFromUI()
            ' Add new product
            viewModel.AddNewProduct(result)
            ' The insert writes the identity's code back to result; the shown code is stale once the
            ' last product was deleted, as the identity does not reuse codes.
            Dim prdcode As String = result.PRODUCT_CODE
            Dim selectUnitCode = COMBO_UNIT_CODE.SelectedValue
            ' The unit's BASE_QUANTITY is copied onto every opening transaction. For example, a
            ' unit row with BASE_QUANTITY 12 gives each transaction 12, while a missing row or a
            ' DBNull value leaves the default of 1.
            Dim selectedUnitRow = unitDataTable.AsEnumerable().FirstOrDefault(Function(r) CInt(r("UNIT_CODE")) = result.UNIT_CODE)
            Dim baseQty As Decimal = 1D
            If selectedUnitRow IsNot Nothing AndAlso Not IsDBNull(selectedUnitRow("BASE_QUANTITY")) Then
                baseQty = Convert.ToDecimal(selectedUnitRow("BASE_QUANTITY"))
            End If
            Dim OpeningBalances = ReadOpeningBalances(CInt(prdcode), CInt(selectUnitCode), baseQty)

            ' Transactions are written one by one after the product insert. If one fails, the
            ' product and any earlier transactions stay saved, the handler jumps to the error
            ' message, and the form is neither reloaded nor reset.
            For Each val As ProductTransactionModel In OpeningBalances
                productTransactionViewModel.AddTransaction(val)
            Next


            LoadProducts()
            ResetForm()
            MessageHelper.ShowSuccess("تمت إضافة المنتج بنجاح.", "عملية ناجحه")


        Catch ex As Exception
            MessageHelper.ShowError("خطأ أثناء الإضافة: " & ex.Message, "خطأ")
        End Try
    End Sub
    Private Sub BTN_UPDATE_Click(sender As Object, e As EventArgs) Handles BTN_UPDATE.Click
        Try
            Dim barcode As String = TXT_BARCODE.Text.Trim()
            Dim prdCode As Integer = Integer.Parse(TXT_PRODUCT_CODE.Text)
            ' Check duplicate barcode, allowing the product to keep its own barcode
            If Not String.IsNullOrEmpty(barcode) AndAlso viewModel.IsBarcodeExists(barcode) Then
                Dim currentRow = DirectCast(DataGridResult.DataSource, DataTable).AsEnumerable().FirstOrDefault(Function(r) CInt(r("PRODUCT_CODE")) = prdCode)
                If currentRow Is Nothing OrElse currentRow("BARCODE").ToString().Trim() <> barcode Then
                    MessageHelper.ShowError("الباركود موجود بالفعل، من فضلك أدخل باركود مختلف.", "خطأ")
                    Return
                End If
            End If
            ' Only the product row is updated here; the opening-balance grid is not read in edit
            ' mode.
            Dim result As ProductModel = ReadModelFromUI()
            viewModel.UpdateProduct(result)
            LoadProducts()
            ResetForm()
            MessageHelper.ShowSuccess("تم تعديل المنتج بنجاح.", "عملية ناجحه")
        Catch ex As Exception
            MessageHelper.ShowError("خطأ أثناء التعديل: " & ex.Message, "خطأ")
        End Try
    End Sub

    Private Sub BTN_DELETE_Click(sender As Object, e As EventArgs) Handles BTN_DELETE.Click
        Try
            ' The code is parsed before the prompt, so a non-numeric code box reports an error
            ' without asking for confirmation.
            Dim prdCode As Integer = Integer.Parse(TXT_PRODUCT_CODE.Text)
            Dim confirm = MessageBox.Show("هل أنت متأكد من الحذف؟", "تأكيد", MessageBoxButtons.YesNo)
            If confirm = DialogResult.Yes Then
                viewModel.DeleteProduct(prdCode)
                LoadProducts()
                ResetForm()
                MessageHelper.ShowSuccess("تم حذف المنتج.", "عملية ناجحه")
            End If
        Catch ex As Exception
            MessageHelper.ShowError("خطأ أثناء الحذف: " & ex.Message, "خطأ")
        End Try
    End Sub

    Private Sub BTN_CANCEL_Click(sender As Object, e As EventArgs) Handles BTN_CANCEL.Click
        ResetForm()
    End Sub

    Private Sub DataGridResult_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridResult.CellDoubleClick
        ' A RowIndex of -1 is the header row, which has no product to load.
        If e.RowIndex < 0 Then Exit Sub
        Dim row = DataGridResult.Rows(e.RowIndex)
        TXT_PRODUCT_CODE.Text = row.Cells("PRODUCT_CODE").Value.ToString()
        TXT_BARCODE.Text = row.Cells("BARCODE").Value.ToString()
        TXT_PRODUCT_NAME.Text = row.Cells("PRODUCT_NAME").Value.ToString()
        ' Combos are matched by their display text. With no exact match, FindStringExact returns
        ' -1, which clears the selection, and ReadModelFromUI then reads that code as 0.
        COMBO_CATEGORY_CODE.SelectedIndex = COMBO_CATEGORY_CODE.FindStringExact(row.Cells("CATEGORY_NAME").Value.ToString())
        COMBO_UNIT_CODE.SelectedIndex = COMBO_UNIT_CODE.FindStringExact(row.Cells("UNIT_NAME").Value.ToString())

        TXT_BUY_PRICE.Text = row.Cells("BUY_PRICE").Value.ToString()
        TXT_RETAIL_PRICE.Text = row.Cells("RETAIL_PRICE").Value.ToString()
        TXT_WHOLESALE_PRICE.Text = row.Cells("WHOLESALE_PRICE").Value.ToString()
        TXT_ALT_PRICE.Text = row.Cells("ALT_PRICE").Value.ToString()
        TXT_MIN_QTY.Text = row.Cells("MIN_QTY").Value.ToString()
        TXT_MAX_QTY.Text = row.Cells("MAX_QTY").Value.ToString()
        CHK_IS_ACTIVE.Checked = Convert.ToBoolean(row.Cells("IS_ACTIVE").Value)
        TXT_MODEL.Text = row.Cells("MODEL").Value.ToString()
        TXT_PROFIT_MARGIN.Text = row.Cells("PROFIT_MARGIN").Value.ToString()
        TXT_DESCRIPTION.Text = row.Cells("DESCRIPTION").Value.ToString()
        ' A DBNull cell becomes empty text, so the corresponding field takes ReadModelFromUI's
        ' default on the next update.
        TXT_YEAR.Text = row.Cells("YEAR").Value.ToString()

        COMBO_BRAND_CODE.SelectedIndex = COMBO_BRAND_CODE.FindStringExact(row.Cells("BRAND_NAME").Value.ToString())
        COMBO_COUNTRY_CODE.SelectedIndex = COMBO_COUNTRY_CODE.FindStringExact(row.Cells("COUNTRY_NAME").Value.ToString())
        COMBO_COLOR_CODE.SelectedIndex = COMBO_COLOR_CODE.FindStringExact(row.Cells("COLOR_NAME").Value.ToString())
        COMBO_MATERIAL_CODE.SelectedIndex = COMBO_MATERIAL_CODE.FindStringExact(row.Cells("MATERIAL_NAME").Value.ToString())
        COMBO_SIZE_CODE.SelectedIndex = COMBO_SIZE_CODE.FindStringExact(row.Cells("SIZE_NAME").Value.ToString())
        COMBO_STORE_CODE.SelectedIndex = COMBO_STORE_CODE.FindStringExact(row.Cells("STORE_NAME").Value.ToString())

        SetMode(True)

    End Sub

    Private Sub btn_GenerateUniqueBarcode_Click(sender As Object, e As EventArgs) Handles btn_GenerateUniqueBarcode.Click
        TXT_BARCODE.Text = viewModel.GenerateUniqueBarcode()
    End Sub
    Private Function ReadOpeningBalances(productCode As Integer, unitCode As Integer, baseQty As Decimal) As List(Of ProductTransactionModel)
        Dim TransList As New List(Of ProductTransactionModel)

        For Each row As DataGridViewRow In DataGridOpeningBalance.Rows
            ' The placeholder row for new input has no data and would otherwise be read as an
            ' empty entry.
            If row.IsNewRow Then Continue For ' 🛑 تخطي الصف الجديد
            Dim StoreName As String = row.Cells("STORE_NAME").Value?.ToString()
            ' Val reads the leading number of the cell's text, so non-numeric input counts as 0
            ' and the row is skipped by the check below.
            Dim quantity As Decimal = Val(row.Cells("QUANTITY").Value)

            ' Only rows with a store name and a positive quantity become transactions. For
            ' example, rows (store A, 5), (store B, 0) and (blank, 3) yield a single transaction
            ' of 5 for store A.
            If Not String.IsNullOrEmpty(StoreName) AndAlso quantity > 0 Then

                Dim storeCode As Integer = 0
                ' A store name not in the dictionary is saved with store code 0 rather than being
                ' rejected.
                If storeDataDict.ContainsKey(StoreName) Then
                    storeCode = storeDataDict(StoreName).StoreCode
                End If

                Dim productTran As New ProductTransactionModel With {
                    .PRODUCT_CODE = productCode,
                    .REASON_CODE = 1,
                    .UNIT_CODE = unitCode,
                    .STORE_CODE = storeCode,
                    .BASE_QUANTITY = baseQty,
                    .QUANTITY = quantity,
                    .REF_ID = Nothing,
                    .CREATED_AT = DateTime.Now,
                    .NOTES = "رصيد افتتاحي تلقائي"
                }

                TransList.Add(productTran)
            End If
        Next
        Return TransList
    End Function

End Class
