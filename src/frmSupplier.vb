''' <summary>
''' A Windows Forms screen for listing, adding, editing and deleting suppliers, backed by a
''' SupplierViewModel whose SuppliersTable is bound to the grid. Double-clicking a row copies its
''' code, name and phone into form fields and switches to edit mode, where Update, Delete and Cancel
''' replace Add. Each successful view model operation rebinds the grid, clears the inputs and
''' returns the form to add mode. Failures come back either as an OperationResult message or as a
''' caught exception, and both are shown to the user.
''' </summary>
Public Class frmSupplier
    Private _viewModel As New SupplierViewModel()
    ''' <summary>
    ''' Set only by HandleSelection. Update and delete read these values rather than the text boxes,
    ''' and they keep the last selection even after the inputs are cleared.
    ''' </summary>
    Private selectedSupplierCode As Integer
    Private selectedSupplierName As String
    Private selectedSupplierPhone As String
    Private Sub frmSupplier_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        _viewModel.LoadSuppliers()
        RefreshDataGrid()
        ' Runs after binding because the headers are looked up by the data source's column names,
        ' which exist only once the table is assigned.
        UpdateGridHeaders()
        ' Deferred with BeginInvoke so focus is set after Load finishes and the text box is
        ' visible; a Focus call during Load itself would not take effect.
        BeginInvoke(Sub()
                        TXT_SUPPLIER_NAME.Focus()
                    End Sub)
    End Sub
    Private Sub frmSupplier_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        Me.Dispose()
    End Sub
    Private Sub RefreshDataGrid()
        Try
            ' Reassigns the view model's table, so the grid shows whatever that table holds after
            ' the last operation.
            DataGridResult.DataSource = _viewModel.SuppliersTable
        Catch ex As Exception
            MsgBox("خطأ أثناء تعيين البيانات: " & ex.Message)
        End Try
        ' Runs even if binding fails, so every refresh also resets the inputs and leaves edit
        ' mode.
        ClearInputs()
    End Sub
    Private Sub BTN_ADD_Click(sender As Object, e As EventArgs) Handles BTN_ADD.Click
        Try
            ' Validation sees the untrimmed text, but whitespace-only input still fails; only
            ' trimmed values are stored.
            If Not ValidateFields(TXT_SUPPLIER_NAME.Text, TXT_SUPPLIER_PHONE.Text) Then Exit Sub
            Dim supplier As New SupplierModel With {
                .SupplierName = TXT_SUPPLIER_NAME.Text.Trim(),
                .SupplierPhone = TXT_SUPPLIER_PHONE.Text.Trim()
            }
            Dim result As OperationResult = _viewModel.AddSupplier(supplier)
            If result.IsSuccess Then
                MessageHelper.ShowSuccess(result.Message, "عملية ناجحه")
                RefreshDataGrid()
            Else
                MessageHelper.ShowError(result.Message, "خطأ")
            End If
        Catch ex As Exception
            MessageHelper.ShowError("حدث خطأ أثناء الإضافة: " & ex.Message, "خطأ")
        End Try
    End Sub
    Private Sub BTN_UPDATE_Click(sender As Object, e As EventArgs) Handles BTN_UPDATE.Click
        Try
            If Not ValidateFields(TXT_SUPPLIER_NAME.Text, TXT_SUPPLIER_PHONE.Text) Then Exit Sub
            Dim supplier As New SupplierModel With {
                .SupplierCode = selectedSupplierCode,
                .SupplierName = TXT_SUPPLIER_NAME.Text.Trim(),
                .SupplierPhone = TXT_SUPPLIER_PHONE.Text.Trim()
            }
            Dim result As OperationResult = _viewModel.UpdateSupplier(supplier)
            If result.IsSuccess Then
                MessageHelper.ShowSuccess(result.Message, "عملية ناجحه")
                RefreshDataGrid()
            Else
                MessageHelper.ShowError(result.Message, "خطأ")
            End If
        Catch ex As Exception
            MessageHelper.ShowError("حدث خطأ أثناء التحديث: " & ex.Message, "خطأ")
        End Try
    End Sub
    Private Sub BTN_DELETE_Click(sender As Object, e As EventArgs) Handles BTN_DELETE.Click
        Try
            ' The name in the prompt is the one from the selected row, not any edited text in the
            ' box.
            Dim confirm As DialogResult = MessageBox.Show("هل أنت متأكد من أنك تريد حذف المورد " & selectedSupplierName & "؟",
                                      "تحذير", MessageBoxButtons.YesNo, MessageBoxIcon.Warning)
            If confirm = DialogResult.Yes Then
                Dim result As OperationResult = _viewModel.DeleteSupplier(selectedSupplierCode)
                If result.IsSuccess Then
                    MessageHelper.ShowSuccess(result.Message, "عملية ناجحه")
                    RefreshDataGrid()
                Else
                    MessageHelper.ShowError(result.Message, "خطأ")
                End If
            End If
        Catch ex As Exception
            MessageHelper.ShowError("حدث خطأ أثناء الحذف: " & ex.Message, "خطأ")
        End Try
    End Sub
    Private Sub ClearInputs()
        TXT_SUPPLIER_NAME.Text = String.Empty
        TXT_SUPPLIER_PHONE.Text = String.Empty
        ToggleEditMode(False)
        TXT_SUPPLIER_NAME.Focus()
    End Sub
    Private Sub DataGridResult_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridResult.CellDoubleClick
        ' A double-click on the column header row gives RowIndex -1, so it is ignored.
        If e.RowIndex >= 0 Then
            Dim row As DataGridViewRow = DataGridResult.Rows(e.RowIndex)
            HandleSelection(row)
        End If
    End Sub
    Private Sub HandleSelection(row As DataGridViewRow)
        ' The cell names must match the bound table's columns.
        selectedSupplierCode = CInt(row.Cells("SUPPLIER_CODE").Value)
        selectedSupplierName = row.Cells("SUPPLIER_NAME").Value.ToString()
        selectedSupplierPhone = row.Cells("SUPPLIER_PHONE").Value.ToString()
        ToggleEditMode(True)
        TXT_SUPPLIER_NAME.Text = selectedSupplierName
        TXT_SUPPLIER_PHONE.Text = selectedSupplierPhone
    End Sub
    Private Function ValidateFields(name As String, phone As String) As Boolean
        ' For example, a name of "  " with phone "123" fails, and a warning is shown.
        If String.IsNullOrWhiteSpace(name) OrElse String.IsNullOrWhiteSpace(phone) Then
            MessageHelper.ShowWarning("يرجى ملء جميع الحقول.", "تنبيه")
            Return False
        End If
        Return True
    End Function
    Private Sub BTN_CANCEL_Click(sender As Object, e As EventArgs) Handles BTN_CANCEL.Click
        ToggleEditMode(False)
        ClearInputs()
    End Sub
    ''' <summary>
    ''' Add mode and edit mode are exclusive: Add is visible only when the other three buttons are
    ''' hidden.
    ''' </summary>
    Private Sub ToggleEditMode(isEditMode As Boolean)
        BTN_ADD.Visible = Not isEditMode
        BTN_UPDATE.Visible = isEditMode
        BTN_CANCEL.Visible = isEditMode
        BTN_DELETE.Visible = isEditMode
        TXT_SUPPLIER_NAME.Focus()
    End Sub
    Private Sub UpdateGridHeaders()
        With DataGridResult
            .Columns("SUPPLIER_CODE").HeaderText = "كود المورد"
            .Columns("SUPPLIER_NAME").HeaderText = "اسم المورد"
            .Columns("SUPPLIER_PHONE").HeaderText = "رقم الهاتف"
            .CellBorderStyle = DataGridViewCellBorderStyle.Single
            .Font = New Font("Arial", 10, FontStyle.Bold)
            .RowTemplate.Height = 35
            .GridColor = Color.Black
            .EnableHeadersVisualStyles = False
            ' Fill mode stretches the columns to share the grid's full width.
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
        End With
    End Sub
    Private Sub BTN_CLOSE_Click(sender As Object, e As EventArgs) Handles BTN_CLOSE.Click
        ' Closing raises FormClosing, which disposes the form.
        Me.Close()
    End Sub
End Class
