''' <summary>
''' Windows form for adding, renaming and deleting expense types, with all data work delegated to an
''' ExpenseTypeViewModel that loads the table and runs the database operations. On load the view
''' model fills its table, the grid is bound to it and the columns are relabelled. Double-clicking a
''' row stores that row's code and name and switches to edit mode; Update and Delete then act on the
''' stored code. Each successful operation rebinds the grid and clears the input, which returns the
''' form to add mode. The current mode exists only as which buttons are visible.
''' </summary>
Public Class frmExpenseType

    Private _viewModel As New ExpenseTypeViewModel
    ''' <summary>
    ''' Set only by HandleSelection, so it stays 0 until a row is double-clicked; ClearInputs does
    ''' not reset it.
    ''' </summary>
    Private selectedExpenseTypeCode As Integer
    Private selectedExpenseTypeName As String

    ' Load event of the form
    Private Sub frmExpenseType_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Load expense types from database
        _viewModel.LoadExpenseTypes()

        ' Display data in DataGrid
        RefreshDataGrid()
        ' Must run after RefreshDataGrid, because it looks up columns by the names
        ' EXPENSE_TYPE_CODE and EXPENSE_TYPE_NAME, which exist only once the grid is bound to the
        ' table.
        UpdateGridHeaders()
        ' Posting the focus call through BeginInvoke runs it after Load returns and the form is
        ' shown; focusing during Load itself would have no visible control to act on.
        Me.BeginInvoke(New Action(Sub()
                                      TXT_EXPENSE_TYPE_NAME.Focus()
                                  End Sub))
    End Sub

    Private Sub frmExpenseType_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        Me.Dispose()
    End Sub

    ' Refresh DataGrid
    Private Sub RefreshDataGrid()
        ' The grid is re-pointed at the view model's table after every change, and ClearInputs
        ' then empties the box and leaves edit mode.
        DataGridResult.DataSource = _viewModel.ExpenseTypeTable
        ClearInputs()
    End Sub

    ' Add button click event
    Private Sub BTN_ADD_Click(sender As Object, e As EventArgs) Handles BTN_ADD.Click
        Try
            ' Validate input
            If Not ValidateFields(TXT_EXPENSE_TYPE_NAME.Text) Then
                Exit Sub
            End If
            ' Create new expense type
            Dim _resultModel As New ExpenseTypeModel With {
                    .ExpenseTypeName = TXT_EXPENSE_TYPE_NAME.Text.Trim
                }
            ' Add expense type to database
            Dim result = _viewModel.AddNewExpenseType(_resultModel)
            ' The view model's message is shown whether the call succeeds or fails; the grid is
            ' refreshed only on success, so after a failure the typed name stays in the box for
            ' correction.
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

    ' Update button click event
    Private Sub BTN_UPDATE_Click(sender As Object, e As EventArgs) Handles BTN_UPDATE.Click
        Try
            ' Validate input
            If Not ValidateFields(TXT_EXPENSE_TYPE_NAME.Text) Then
                Exit Sub
            End If
            ' Create updated expense type
            Dim _resultModel As New ExpenseTypeModel With {
                    .ExpenseTypeCode = selectedExpenseTypeCode,
                    .ExpenseTypeName = TXT_EXPENSE_TYPE_NAME.Text.Trim
                }
            ' Update expense type in database
            Dim result = _viewModel.UpdateExpenseType(_resultModel)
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

    ' Delete button click event
    Private Sub BTN_DELETE_Click(sender As Object, e As EventArgs) Handles BTN_DELETE.Click
        Try
            ' Confirm deletion
            Dim response = MessageBox.Show("هل أنت متأكد من أنك تريد حذف نوع المصروف " & selectedExpenseTypeName & "؟", "تحذير", MessageBoxButtons.YesNo, MessageBoxIcon.Warning)
            If response = DialogResult.Yes Then
                ' Delete expense type from database
                Dim result = _viewModel.DeleteExpenseType(selectedExpenseTypeCode)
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

    ' Clear input fields and reset UI
    Private Sub ClearInputs()
        TXT_EXPENSE_TYPE_NAME.Text = String.Empty
        ToggleEditMode(False)
        TXT_EXPENSE_TYPE_NAME.Focus()
    End Sub

    ' Handle row selection for editing or deleting
    Private Sub DataGridResult_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridResult.CellDoubleClick
        ' A RowIndex of -1 means the header row was double-clicked, and it is ignored.
        If e.RowIndex >= 0 Then
            Dim selectedRow = DataGridResult.Rows(e.RowIndex)
            HandleSelection(selectedRow)
        End If
    End Sub

    ' Handle row selection for editing or deleting
    Private Sub HandleSelection(row As DataGridViewRow)
        selectedExpenseTypeCode = CInt(row.Cells("EXPENSE_TYPE_CODE").Value)
        selectedExpenseTypeName = row.Cells("EXPENSE_TYPE_NAME").Value.ToString
        ToggleEditMode(True)
        TXT_EXPENSE_TYPE_NAME.Text = selectedExpenseTypeName
    End Sub

    ' Validate input fields
    Private Function ValidateFields(name As String) As Boolean
        ' Whitespace-only names are rejected here; names that pass are still trimmed by the
        ' callers before saving.
        If String.IsNullOrWhiteSpace(name) Then
            MessageHelper.ShowWarning("يرجى ملء جميع الحقول.", "تنبيه")
            Return False
        End If
        Return True
    End Function

    ' Cancel edit/delete
    Private Sub BTN_CANCEL_Click(sender As Object, e As EventArgs) Handles BTN_CANCEL.Click
        ToggleEditMode(False)
        ClearInputs()
    End Sub

    ' Toggle Edit Mode
    Private Sub ToggleEditMode(isEditMode As Boolean)
        ' Toggle visibility of buttons based on edit mode
        BTN_ADD.Visible = Not isEditMode
        ' Add is shown only outside edit mode and Update, Cancel and Delete only inside it, so a
        ' row must be selected before it can be changed or removed.
        BTN_UPDATE.Visible = isEditMode
        BTN_CANCEL.Visible = isEditMode
        BTN_DELETE.Visible = isEditMode
        TXT_EXPENSE_TYPE_NAME.Focus()
    End Sub

    ' Update Grid Headers and Properties
    Private Sub UpdateGridHeaders()
        With DataGridResult
            .Columns("EXPENSE_TYPE_CODE").HeaderText = "كود نوع المصروف"
            .Columns("EXPENSE_TYPE_NAME").HeaderText = "نوع المصروف"
            .CellBorderStyle = DataGridViewCellBorderStyle.Single
            .Font = New Font("Arial", 10, FontStyle.Bold)
            .RowTemplate.Height = 35
            .GridColor = Color.Black
            .EnableHeadersVisualStyles = False
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill ' لتوزيع الأعمدة بالتساوي
        End With
    End Sub

    Private Sub BTN_CLOSE_Click(sender As Object, e As EventArgs) Handles BTN_CLOSE.Click
        Me.Close()
    End Sub

    Private Sub frmExpenseType_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        ' Escape closes the form the same way the Close button does.
        If e.KeyCode = Keys.Escape Then
            Me.Close()
        End If
    End Sub
End Class
