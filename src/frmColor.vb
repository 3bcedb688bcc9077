' Provides a single-field editor for colour records, backed by a ColorViewModel that loads, adds,
' updates and deletes ColorModel items and reports each outcome as a result with IsSuccess and
' Message. The grid shows the view model's Colors list. Double-clicking a row copies its code and
' name into form fields and switches the buttons to edit mode. After each successful add, update
' or delete, RefreshDataGrid rebinds the grid and returns the form to add mode.
Imports Guna.UI2.WinForms

Public Class frmColor
    Inherits Form

    Private ReadOnly _viewModel As New ColorViewModel()
    ''' <summary>
    ''' These hold the last double-clicked row and are written only by HandleSelection. ClearInputs
    ''' does not reset them, so update and delete act on that row.
    ''' </summary>
    Private selectedColorCode As Integer
    Private selectedColorName As String

    Public Sub New()
        InitializeComponent()
        FormHelper.ApplyStandardStyle(Me, "الألوان", FormHelper.FormSizePreset.Small, Nothing)
    End Sub

    Private Sub frmColor_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        _viewModel.LoadColors()
        RefreshDataGrid()
        ' BeginInvoke queues the focus call until Load has finished and the form is shown, because
        ' a control cannot take focus before it is visible.
        Me.BeginInvoke(Sub() TXT_COLOR_NAME.Focus())
        DataGridHelper.ApplyDefaultStyle(DataGridResult, DataGridViewAutoSizeColumnsMode.Fill, Nothing, Nothing, Nothing, Nothing, 35, False)
    End Sub

    Private Sub frmColor_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        MyBase.Dispose()
    End Sub

    Private Sub RefreshDataGrid()
        ' Clearing DataSource first makes the grid rebind even when Colors returns the same list
        ' instance it already shows.
        DataGridResult.DataSource = Nothing
        DataGridResult.DataSource = _viewModel.Colors
        ' Each refresh also empties the text box and leaves edit mode.
        ClearInputs()
    End Sub

    Private Sub BTN_ADD_Click(sender As Object, e As EventArgs) Handles BTN_ADD.Click
        Try
            If Not ValidateFields(TXT_COLOR_NAME.Text) Then Return

            ' The raw text was validated, but the trimmed text is stored, so "  Red " is saved as
            ' "Red".
            Dim newColor = New ColorModel() With {.ColorName = TXT_COLOR_NAME.Text.Trim()}
            Dim result = _viewModel.AddNewColor(newColor)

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
            If Not ValidateFields(TXT_COLOR_NAME.Text) Then Return

            ' ColorCode comes from the selected row and ColorName from the text box.
            Dim updatedColor As New ColorModel() With {
                .ColorCode = selectedColorCode,
                .ColorName = TXT_COLOR_NAME.Text.Trim()
            }
            Dim result = _viewModel.UpdateColor(updatedColor)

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
            ' The prompt names the selected colour, while the delete uses the stored code.
            Dim confirm = MessageBox.Show($"هل أنت متأكد من حذف اللون '{selectedColorName}'؟", "تأكيد", MessageBoxButtons.YesNo,
                                          MessageBoxIcon.Warning)
            If confirm = DialogResult.Yes Then
                Dim result = _viewModel.DeleteColor(selectedColorCode)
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

    Private Sub DataGridResult_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles _
        DataGridResult.CellDoubleClick
        ' A RowIndex of -1 means the header was double-clicked, so the click is ignored.
        If e.RowIndex >= 0 Then
            HandleSelection(DataGridResult.Rows(e.RowIndex))
        End If
    End Sub

    Private Sub HandleSelection(row As DataGridViewRow)
        ' TryCast gives Nothing when the row is not bound to a ColorModel, and the selection and
        ' mode then stay unchanged.
        Dim selectedColor As ColorModel = TryCast(row.DataBoundItem, ColorModel)
        If selectedColor IsNot Nothing Then
            selectedColorCode = selectedColor.ColorCode
            selectedColorName = selectedColor.ColorName
            TXT_COLOR_NAME.Text = selectedColorName
            ToggleEditMode(True)
        End If
    End Sub

    Private Sub BTN_CANCEL_Click(sender As Object, e As EventArgs) Handles BTN_CANCEL.Click
        ClearInputs()
    End Sub

    Private Sub ClearInputs()
        TXT_COLOR_NAME.Text = String.Empty
        TXT_COLOR_NAME.Focus()
        ToggleEditMode(False)
    End Sub

    Private Function ValidateFields(name As String) As Boolean
        ' Whitespace-only input such as "   " is rejected, just like an empty string.
        If String.IsNullOrWhiteSpace(name) Then
            MessageHelper.ShowWarning("يرجى إدخال اسم اللون.", "تنبيه")
            Return False
        End If
        Return True
    End Function

    Private Sub ToggleEditMode(isEditMode As Boolean)
        ' Add is shown only outside edit mode, and update, delete and cancel are shown only inside
        ' it.
        BTN_ADD.Visible = Not isEditMode
        BTN_UPDATE.Visible = isEditMode
        BTN_DELETE.Visible = isEditMode
        BTN_CANCEL.Visible = isEditMode
    End Sub

    Private Sub BTN_CLOSE_Click(sender As Object, e As EventArgs) Handles BTN_CLOSE.Click
        Me.Close()
    End Sub

    Private Sub frmColor_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then Me.Close()
    End Sub
End Class
