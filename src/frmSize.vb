' A Windows Forms screen for maintaining sizes. The view model loads them, and they are bound to a
' grid. One text box serves both adding a new size and editing a selected one. Double-clicking a
' row stores that row's code and name in the form's fields and switches the buttons to edit mode.
' Update and delete then act on that stored code. Each successful add, update or delete rebinds
' the grid, which also clears the input and returns the form to add mode.
Imports Bunifu
Imports Guna.UI2.WinForms
Imports Guna.UI2.WinForms.Suite

Public Class frmSize
    ''' <summary>
    ''' Holds the Sizes list bound to the grid and performs the add, update and delete calls, each
    ''' returning an OperationResult with a success flag and message.
    ''' </summary>
    Private _viewModel As New SizeViewModel()
    ''' <summary>
    ''' Filled only by HandleSelection. Before any row is chosen it keeps the Integer default of 0.
    ''' </summary>
    Private selectedSizeCode As Integer
    Private selectedSizeName As String

    Public Sub New()
        InitializeComponent()
        FormHelper.ApplyStandardStyle(Me, "المقاسات", FormHelper.FormSizePreset.Small, Nothing)
    End Sub

    Private Sub frmSize_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        _viewModel.LoadSizes()
        RefreshDataGrid()
        ' BeginInvoke queues the focus call to run after the Load handler returns, once the form
        ' can accept focus.
        Me.BeginInvoke(Sub() TXT_SIZE_NAME.Focus())
        DataGridHelper.ApplyDefaultStyle(DataGridResult, DataGridViewAutoSizeColumnsMode.Fill, Nothing, Nothing, Nothing, Nothing, 35, False)
    End Sub

    Private Sub frmSize_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        Me.Dispose()
    End Sub

    Private Sub RefreshDataGrid()
        ' Clearing DataSource first makes the grid rebind even when Sizes is the same list object
        ' as before. Reassigning the identical reference would not refresh the rows.
        DataGridResult.DataSource = Nothing
        DataGridResult.DataSource = _viewModel.Sizes

        ' Every refresh ends back in add mode with an empty name box.
        ClearInputs()
    End Sub

    Private Sub BTN_ADD_Click(sender As Object, e As EventArgs) Handles BTN_ADD.Click
        Try
            ' IsNullOrWhiteSpace rejects whitespace-only text, so the trimmed name below is never
            ' empty.
            If Not ValidateFields(TXT_SIZE_NAME.Text) Then Return

            Dim newSize As New SizeModel() With {.SizeName = TXT_SIZE_NAME.Text.Trim()}

            Dim result As OperationResult = _viewModel.AddNewSize(newSize)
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
            If Not ValidateFields(TXT_SIZE_NAME.Text) Then Return

            ' Uses the code captured at the last row selection, not anything read from the grid
            ' now.
            Dim updateSize As New SizeModel() With {.SizeCode = selectedSizeCode, .SizeName = TXT_SIZE_NAME.Text.Trim()}

            Dim result As OperationResult = _viewModel.UpdateSize(updateSize)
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
            ' The prompt shows the name as it was when the row was selected, even if the text box
            ' has since been edited.
            Dim confirmation = MessageBox.Show($"هل أنت متأكد من حذف المقاس '{selectedSizeName}'؟", "تأكيد", MessageBoxButtons.YesNo, MessageBoxIcon.Warning)
            If confirmation = DialogResult.Yes Then
                Dim result As OperationResult = _viewModel.DeleteSize(selectedSizeCode)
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

    Private Sub DataGridResult_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridResult.CellDoubleClick
        ' A RowIndex of -1 means the header row, which has no bound item.
        If e.RowIndex >= 0 Then
            HandleSelection(DataGridResult.Rows(e.RowIndex))
        End If
    End Sub

    Private Sub HandleSelection(row As DataGridViewRow)
        ' If the row's bound item is not a SizeModel, TryCast gives Nothing and the double-click
        ' does nothing.
        Dim selectedSize = TryCast(row.DataBoundItem, SizeModel)
        If selectedSize IsNot Nothing Then
            selectedSizeCode = selectedSize.SizeCode
            selectedSizeName = selectedSize.SizeName

            TXT_SIZE_NAME.Text = selectedSizeName

            ToggleEditMode(True)
        End If
    End Sub

    Private Sub BTN_CANCEL_Click(sender As Object, e As EventArgs) Handles BTN_CANCEL.Click
        ClearInputs()
    End Sub

    Private Sub ClearInputs()
        TXT_SIZE_NAME.Text = String.Empty

        TXT_SIZE_NAME.Focus()

        ToggleEditMode(False)
    End Sub

    Private Function ValidateFields(name As String) As Boolean
        If String.IsNullOrWhiteSpace(name) Then
            MessageHelper.ShowWarning("يرجى إدخال اسم المقاس.", "تنبيه")
            Return False
        End If
        Return True
    End Function

    ''' <summary>
    ''' Add is visible only outside edit mode, and Update, Delete and Cancel only inside it. This
    ''' means the selection-based actions can be reached only after HandleSelection has run.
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

    Private Sub frmSize_KeyDown(sender As Object, e As KeyEventArgs) Handles MyBase.KeyDown
        If e.KeyCode = Keys.Escape Then
            Me.Close()
        End If
    End Sub

End Class
