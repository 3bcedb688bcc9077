''' <summary>
''' A Windows form for listing, adding, renaming and deleting categories through a
''' CategoryViewModel, whose Categories collection is bound to the grid. Double-clicking a row
''' copies its code and name into the form's fields and switches the buttons into edit mode, where
''' update and delete act on that stored code. After each successful operation, RefreshDataGrid
''' rebinds the grid and ClearInputs returns the form to add mode, so the stored selection only
''' matters while edit mode is shown.
''' </summary>
Public Class frmCategory
    Private _viewModel As New CategoryViewModel()
    ''' <summary>
    ''' Set only by HandleSelection and sent by update and delete. It keeps its last value after
    ''' ClearInputs, so it matches the text box only while the edit buttons are visible.
    ''' </summary>
    Private selectedCategoryCode As Integer
    Private selectedCategoryName As String

    Public Sub New()
        InitializeComponent()
        FormHelper.ApplyStandardStyle(Me, "الأقسام", FormHelper.FormSizePreset.Small)
    End Sub

    Private Sub frmCategory_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Categories must be loaded before RefreshDataGrid binds them to the grid.
        _viewModel.LoadCategories()
        RefreshDataGrid()

        ' The focus call is queued with BeginInvoke so it runs after the load handler finishes and
        ' the form is shown.
        BeginInvoke(Sub()
                        TXT_CATEGORY_NAME.Focus()
                    End Sub)

        DataGridHelper.ApplyDefaultStyle(DataGridResult)
    End Sub

    Private Sub frmCategory_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        Me.Dispose()
    End Sub

    Private Sub RefreshDataGrid()
        ' Clearing the source first forces the grid to rebind, since assigning the same collection
        ' reference again may not redraw its rows.
        DataGridResult.DataSource = Nothing
        DataGridResult.DataSource = _viewModel.Categories
        ClearInputs()
    End Sub

    Private Sub BTN_ADD_Click(sender As Object, e As EventArgs) Handles BTN_ADD.Click
        Try
            ' The check runs on the untrimmed text, but IsNullOrWhiteSpace still rejects a name
            ' made only of spaces before the trimmed value is stored.
            If Not ValidateFields(TXT_CATEGORY_NAME.Text) Then Return

            Dim newCategory As New CategoryModel With {
                .CategoryName = TXT_CATEGORY_NAME.Text.Trim()
            }

            Dim result As OperationResult = _viewModel.AddNewCategory(newCategory)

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
            If Not ValidateFields(TXT_CATEGORY_NAME.Text) Then Return

            ' Uses the code saved by the last grid selection; this button is visible only after a
            ' selection, so the code normally belongs to a listed row.
            Dim updatedCategory As New CategoryModel With {
                .CategoryCode = selectedCategoryCode,
                .CategoryName = TXT_CATEGORY_NAME.Text.Trim()
            }

            Dim result As OperationResult = _viewModel.UpdateCategory(updatedCategory)

            If result.IsSuccess Then
                MessageHelper.ShowSuccess(result.Message, "عملية ناجحه")
                RefreshDataGrid()
            Else
                MessageHelper.ShowError(result.Message, "خطأ")
            End If

        Catch ex As Exception
            MessageHelper.ShowError("حدث خطأ أثناء التعديل: " & ex.Message, "خطأ")
        End Try
    End Sub

    Private Sub BTN_DELETE_Click(sender As Object, e As EventArgs) Handles BTN_DELETE.Click
        Try

            Dim confirmation = MessageBox.Show($"هل أنت متأكد من حذف القسم '{selectedCategoryName}'؟",
                                    "تأكيد",
                                    MessageBoxButtons.YesNo,
                                    MessageBoxIcon.Warning)

            ' Any answer other than Yes leaves the selection and edit mode unchanged.
            If confirmation = DialogResult.Yes Then
                ' عملية الحذف باستخدام الـ OperationResult
                Dim result As OperationResult = _viewModel.DeleteCategory(selectedCategoryCode)

                If result.IsSuccess Then
                    MessageHelper.ShowSuccess(result.Message, "عملية ناجحه") ' رسالة النجاح
                    RefreshDataGrid() ' تحديث الـ DataGrid بعد الحذف
                Else
                    MessageHelper.ShowError(result.Message, "خطأ") ' رسالة الخطأ
                End If
            End If

        Catch ex As Exception
            MessageHelper.ShowError("حدث خطأ أثناء الحذف: " & ex.Message, "خطأ") ' رسالة الخطأ
        End Try
    End Sub

    Private Sub DataGridResult_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridResult.CellDoubleClick
        ' Clicks on the column header give a RowIndex of -1 and are ignored.
        If e.RowIndex >= 0 Then
            HandleSelection(DataGridResult.Rows(e.RowIndex))
        End If
    End Sub

    Private Sub HandleSelection(row As DataGridViewRow)
        ' If the row is not bound to a CategoryModel, the cast yields Nothing and the form stays
        ' as it was.
        Dim category = TryCast(row.DataBoundItem, CategoryModel)
        If category IsNot Nothing Then
            selectedCategoryCode = category.CategoryCode
            selectedCategoryName = category.CategoryName
            TXT_CATEGORY_NAME.Text = selectedCategoryName
            ToggleEditMode(True)
        End If
    End Sub

    Private Sub BTN_CANCEL_Click(sender As Object, e As EventArgs) Handles BTN_CANCEL.Click
        ClearInputs()
    End Sub

    Private Sub ClearInputs()
        TXT_CATEGORY_NAME.Text = String.Empty
        TXT_CATEGORY_NAME.Focus()
        ' Leaving edit mode here also restores the add button after every refresh, cancel and
        ' load.
        ToggleEditMode(False)
    End Sub

    Private Function ValidateFields(name As String) As Boolean
        If String.IsNullOrWhiteSpace(name) Then
            MessageHelper.ShowWarning("يرجى إدخال اسم القسم.", "تنبيه")
            Return False
        End If

        Return True
    End Function

    ''' <summary>
    ''' Add is shown only outside edit mode, while update, delete and cancel appear only inside it,
    ''' so no button can act on a missing selection.
    ''' </summary>
    Private Sub ToggleEditMode(isEditMode As Boolean)
        BTN_ADD.Visible = Not isEditMode
        BTN_UPDATE.Visible = isEditMode
        BTN_DELETE.Visible = isEditMode
        BTN_CANCEL.Visible = isEditMode
    End Sub

    Private Sub BTN_CLOSE_Click(sender As Object, e As EventArgs) Handles BTN_CLOSE.Click
        Me.Close()
    End Sub

    Private Sub frmCategory_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        ' Escape closes the form in the same way as the close button.
        If e.KeyCode = Keys.Escape Then
            Me.Close()
        End If
    End Sub

    Private Sub Label8_Click(sender As Object, e As EventArgs) Handles Label8.Click

    End Sub
End Class
