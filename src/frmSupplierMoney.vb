Imports System.Data.SqlClient
Imports Bunifu.UI.WinForms

Public Class frmSupplierMoney
    Private _viewModel As New SupplierMoneyViewModel()
    Private selectedSupplierMoneyId As Integer
    Private selectedSupplierCode As Integer
    Private selectedSupplierName As String
    Private selectedNotes As String
    Private selectedAmount As Double

    ' Load event for the form
    Private Sub frmSupplierMoney_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The order matters: the table must be loaded before it is bound, and UpdateGridHeaders
        ' looks columns up by name, so it only works once DataSource has created them.
        _viewModel.LoadSupplierMoney()
        RefreshDataGrid()
        UpdateGridHeaders()


        Mcontrol.FillComboBox(COMBO_SUPPLIER_CODE, "SUPPLIER_CODE", "SUPPLIER_NAME", "SUPPLIER_CODE", "")
        ' Start with no supplier selected, so ValidateFields blocks a save until one is chosen.
        COMBO_SUPPLIER_CODE.SelectedIndex = -1


        CREATED_DATE.Value = DateTime.Now
        ' Focus is deferred with BeginInvoke because the controls are not visible yet during Load,
        ' so a direct Focus call would have no effect.
        BeginInvoke(Sub()
                        TXT_AMOUNT.Focus()
                    End Sub)
        AddHandler TXT_AMOUNT.KeyPress, AddressOf NumberTextBoxHelper.ValidateDecimalInput
        AddHandler TXT_AMOUNT.Leave, AddressOf NumberTextBoxHelper.FormatCurrencyInput
    End Sub

    ' KeyDown event to handle form closing on Escape key press
    Private Sub frmSupplierMoney_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then
            Close()
        End If
    End Sub

    ' FormClosing event handler for closing the form
    Private Sub frmSupplierMoney_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        Dispose()
    End Sub

    ' Rebinding the DataGridView and clearing the inputs
    Private Sub RefreshDataGrid()
        ' The grid is rebound to the same table after each add, update or delete. ClearInputs also
        ' returns the form to add mode.
        DataGridResult.DataSource = _viewModel.SupplierMoneyTable
        ClearInputs()
    End Sub

    ' Add new supplier money operation
    Private Sub BTN_ADD_Click(sender As Object, e As EventArgs) Handles BTN_ADD.Click
        ' Both dates come from the clock, not from the date picker. The round trip through
        ' "yyyy-MM-dd HH:mm:ss" drops the fractional seconds, so 20:33:44.376 is stored as
        ' 20:33:44.
        Try
            ' Validate the input fields before proceeding
            If Not ValidateFields(TXT_AMOUNT.Text) Then Return

            ' Create a new SupplierMoneyModel object
            Dim newSupplierMoney As New SupplierMoneyModel With {
                .SupplierCode = CInt(COMBO_SUPPLIER_CODE.SelectedValue),
                .SupplierName = COMBO_SUPPLIER_CODE.Text,
                .Amount = Convert.ToDecimal(TXT_AMOUNT.Text),
                .Notes = TXT_NOTES.Text.Trim(),
                .CreatedDate = CDate(DateTime.Now.ToString("yyyy-MM-dd HH:mm:ss")),
                .UpdatedDate = CDate(DateTime.Now.ToString("yyyy-MM-dd HH:mm:ss"))
            }

            ' Call the ViewModel method to add the new supplier money
            Dim result = _viewModel.AddNewSupplierMoney(newSupplierMoney)

            ' Check if the operation was successful or not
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

    ' Update supplier money operation
    Private Sub BTN_UPDATE_Click(sender As Object, e As EventArgs) Handles BTN_UPDATE.Click
        ' The row to update is the one last double-clicked. CreatedDate comes from the picker, cut
        ' to whole seconds, and UpdatedDate comes from the clock. Convert.ToDecimal throws on text
        ' that is not a number, and the Catch below reports it.
        Try
            ' Validate the input fields before proceeding with the update
            If Not ValidateFields(TXT_AMOUNT.Text) Then Return

            ' Create a SupplierMoneyModel object for updating
            Dim updatedSupplierMoney As New SupplierMoneyModel With {
                .SupplierMoneyId = selectedSupplierMoneyId, ' Use selectedSupplierMoneyId for the update
                .SupplierCode = CInt(COMBO_SUPPLIER_CODE.SelectedValue),
                .SupplierName = COMBO_SUPPLIER_CODE.Text,
                .Amount = Convert.ToDecimal(TXT_AMOUNT.Text),
                .Notes = TXT_NOTES.Text.Trim(),
                .CreatedDate = DateTime.ParseExact(CREATED_DATE.Value.ToString("yyyy-MM-dd HH:mm:ss"), "yyyy-MM-dd HH:mm:ss", Nothing),
                .UpdatedDate = CDate(DateTime.Now.ToString("yyyy-MM-dd HH:mm:ss"))
            }

            ' Call the ViewModel method to update the supplier money
            Dim result = _viewModel.UpdateSupplierMoney(updatedSupplierMoney)

            ' Check if the update was successful or not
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


    ' Delete supplier money operation
    Private Sub BTN_DELETE_Click(sender As Object, e As EventArgs) Handles BTN_DELETE.Click
        Try
            ' Show a confirmation dialog before proceeding with deletion
            Dim confirmResult = MessageBox.Show("هل أنت متأكد من أنك تريد حذف دفعة المورد؟",
                                           "تحذير", MessageBoxButtons.YesNo, MessageBoxIcon.Warning)

            ' Only Yes deletes. On No the inputs and edit mode stay as they are.
            If confirmResult = DialogResult.Yes Then
                ' Call the ViewModel's DeleteSupplierMoney method
                Dim result = _viewModel.DeleteSupplierMoney(selectedSupplierMoneyId)

                ' Check the result of the delete operation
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


    ' Clearing input fields after the operations
    Private Sub ClearInputs()
        TXT_AMOUNT.Text = String.Empty
        TXT_NOTES.Text = String.Empty
        COMBO_SUPPLIER_CODE.SelectedIndex = -1
        ToggleEditMode(False)
        TXT_AMOUNT.Focus()
    End Sub

    ' Handle double-click event on DataGridView for selecting and populating data for editing
    Private Sub DataGridResult_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridResult.CellDoubleClick
        ' Double-clicking a column header gives a RowIndex of -1, and that case is ignored here.
        If e.RowIndex >= 0 Then
            Dim selectedRow As DataGridViewRow = DataGridResult.Rows(e.RowIndex)
            HandleSelection(selectedRow)
        End If
    End Sub

    ' Method to handle row selection and populate the input fields
    Private Sub HandleSelection(row As DataGridViewRow)
        ' Set the selected values
        selectedSupplierMoneyId = CInt(row.Cells("SUPPLIER_MONEY_ID").Value)
        ' The cell names must match the column names of the bound table. CInt throws if the cell
        ' holds DBNull.
        selectedSupplierCode = CInt(row.Cells("SUPPLIER_CODE").Value)
        selectedSupplierName = row.Cells("SUPPLIER_NAME").Value.ToString()

        ' Populate fields with selected values
        ToggleEditMode(True)
        COMBO_SUPPLIER_CODE.SelectedValue = selectedSupplierCode
        TXT_AMOUNT.Text = row.Cells("AMOUNT").Value.ToString()
        ' A DBNull note becomes an empty string through ToString.
        TXT_NOTES.Text = row.Cells("NOTES").Value.ToString()
        CREATED_DATE.Value = Convert.ToDateTime(row.Cells("CREATED_DATE").Value)

    End Sub


    ' Validate input fields
    Private Function ValidateFields(amount As String) As Boolean
        ' Only checks that an amount is present. Whether it is numeric is left to
        ' Convert.ToDecimal in the callers.
        If String.IsNullOrWhiteSpace(amount) Then
            MessageHelper.ShowWarning("يرجى ملء حقل المبلغ.", "تنبيه")
            Return False
        End If

        ' A SelectedIndex of -1 means no supplier is chosen, which is the state that Load and
        ' ClearInputs leave the dropdown in.
        If COMBO_SUPPLIER_CODE.SelectedIndex = -1 Then
            MessageHelper.ShowWarning("يرجى تحديد المورد.", "تنبيه")
            Return False
        End If

        Return True
    End Function

    ' Cancel button click event
    Private Sub BTN_CANCEL_Click(sender As Object, e As EventArgs) Handles BTN_CANCEL.Click
        ToggleEditMode(False)
        ClearInputs()
    End Sub

    ' Toggle between edit and add mode
    Private Sub ToggleEditMode(isEditMode As Boolean)
        ' BTN_ADD and BTN_UPDATE share the same location, so exactly one of them must be visible
        ' at a time.
        BTN_ADD.Visible = Not isEditMode
        BTN_UPDATE.Visible = isEditMode
        BTN_CANCEL.Visible = isEditMode
        BTN_DELETE.Visible = isEditMode
        ' Set focus to the amount field
        TXT_AMOUNT.Focus()
    End Sub

    ' Update DataGridView headers
    Private Sub UpdateGridHeaders()
        ' Every name here must exist in SupplierMoneyTable. A missing column makes Columns(...)
        ' return Nothing, and the assignment then throws.
        With DataGridResult
            .Columns("SUPPLIER_MONEY_ID").HeaderText = "كود الدفع"
            .Columns("SUPPLIER_CODE").HeaderText = "كود المورد"
            .Columns("SUPPLIER_NAME").HeaderText = "اسم المورد"
            .Columns("AMOUNT").HeaderText = "المبلغ"
            .Columns("NOTES").HeaderText = "الملاحظات"
            .Columns("CREATED_DATE").HeaderText = "تاريخ الإنشاء"
            .Columns("UPDATED_DATE").HeaderText = "تاريخ التحديث"
            .CellBorderStyle = DataGridViewCellBorderStyle.Single
            .Font = New Font("Arial", 10, FontStyle.Bold)
            .RowTemplate.Height = 35
            .GridColor = Color.Black
            .EnableHeadersVisualStyles = False
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
        End With
    End Sub

    Private Sub BTN_CLOSE_Click(sender As Object, e As EventArgs) Handles BTN_CLOSE.Click
        Close()
    End Sub

    ''' <summary>
    ''' This runs for every cell that is displayed, so FormatCell is on the painting path.
    ''' </summary>
    Private Sub DataGridResult_CellFormatting(sender As Object, e As DataGridViewCellFormattingEventArgs) Handles DataGridResult.CellFormatting
        _viewModel.FormatCell(e, DataGridResult)
    End Sub

End Class
