' Manages a list of materials held by a MaterialViewModel and shows it in a bound grid where the
' user can add, edit and delete entries. Double-clicking a row copies its code and name into form
' fields and switches the buttons to edit mode. Update and delete then act on that stored code.
' Each successful operation rebinds the grid to the view model's Materials and clears the inputs,
' which returns the buttons to add mode. Failed results and caught exceptions are shown as
' messages instead of propagating.
Imports Guna.UI2.WinForms

Public Class frmMaterial
    ''' <summary>
    ''' Owns the material list and every add, update and delete call; the form only reads Materials
    ''' after each change.
    ''' </summary>
    Private ReadOnly _viewModel As New MaterialViewModel()
    ''' <summary>
    ''' Set only by HandleSelection, so update and delete act on the last double-clicked row even
    ''' after the inputs are cleared.
    ''' </summary>
    Private selectedMaterialCode As Integer
    Private selectedMaterialName As String

    Public Sub New()
        InitializeComponent()
        FormHelper.ApplyStandardStyle(Me, "الخامات", FormHelper.FormSizePreset.Small, Nothing)
    End Sub

    Private Sub frmMaterial_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        _viewModel.LoadMaterials()
        RefreshDataGrid()
        ' BeginInvoke defers the focus call until Load has finished and the form is shown; a
        ' direct Focus during Load would not take effect.
        BeginInvoke(New Action(Sub() TXT_MATERIAL_NAME.Focus()))
        DataGridHelper.ApplyDefaultStyle(DataGridResult, DataGridViewAutoSizeColumnsMode.Fill, Nothing, Nothing, Nothing, Nothing, 35, False)

    End Sub

    Private Sub frmMaterial_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        MyBase.Dispose()
    End Sub

    Private Sub RefreshDataGrid()
        ' Clearing the source first makes the grid rebind even when Materials is the same list
        ' instance, so added or removed items appear.
        DataGridResult.DataSource = Nothing
        DataGridResult.DataSource = _viewModel.Materials
        ' ClearInputs also calls ToggleEditMode(False), so every refresh ends in add mode.
        ClearInputs()
    End Sub
    Private Sub BTN_ADD_Click(sender As Object, e As EventArgs) Handles BTN_ADD.Click
        Try
            If Not ValidateFields(TXT_MATERIAL_NAME.Text) Then Exit Sub

            ' Only the trimmed name is set; MaterialCode keeps its default value.
            Dim newMaterial As New MaterialModel() With {
                .MaterialName = TXT_MATERIAL_NAME.Text.Trim()
            }

            Dim result = _viewModel.AddNewMaterial(newMaterial)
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
            If Not ValidateFields(TXT_MATERIAL_NAME.Text) Then Exit Sub

            ' Pairs the stored code of the selected row with the edited, trimmed name.
            Dim updatedMaterial As New MaterialModel() With {
                .MaterialCode = selectedMaterialCode,
                .MaterialName = TXT_MATERIAL_NAME.Text.Trim()
            }

            Dim result = _viewModel.UpdateMaterial(updatedMaterial)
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
            Dim confirm = MessageBox.Show($"هل أنت متأكد من حذف الخامة '{selectedMaterialName}'؟",
                                          "تأكيد", MessageBoxButtons.YesNo, MessageBoxIcon.Warning)

            If confirm = DialogResult.Yes Then
                Dim result = _viewModel.DeleteMaterial(selectedMaterialCode)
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
        ' Header cells report a RowIndex of -1, so double-clicks on them are ignored.
        If e.RowIndex >= 0 Then HandleSelection(DataGridResult.Rows(e.RowIndex))
    End Sub

    Private Sub HandleSelection(row As DataGridViewRow)
        ' TryCast yields Nothing for rows not bound to a MaterialModel, leaving the selection and
        ' button mode unchanged.
        Dim selectedMaterial = TryCast(row.DataBoundItem, MaterialModel)
        If selectedMaterial IsNot Nothing Then
            selectedMaterialCode = selectedMaterial.MaterialCode
            selectedMaterialName = selectedMaterial.MaterialName
            TXT_MATERIAL_NAME.Text = selectedMaterialName
            ToggleEditMode(True)
        End If
    End Sub

    Private Sub BTN_CANCEL_Click(sender As Object, e As EventArgs) Handles BTN_CANCEL.Click
        ClearInputs()
    End Sub

    Private Sub ClearInputs()
        TXT_MATERIAL_NAME.Text = String.Empty
        TXT_MATERIAL_NAME.Focus()
        ToggleEditMode(False)
    End Sub

    ' ========================= Validation ===========================
    Private Function ValidateFields(name As String) As Boolean
        ' Whitespace-only names are rejected, matching the Trim applied before saving.
        If String.IsNullOrWhiteSpace(name) Then
            MessageHelper.ShowWarning("يرجى إدخال اسم الخامة.", "تنبيه")
            Return False
        End If
        Return True
    End Function

    ' ====================== Edit Mode Toggle =======================
    Private Sub ToggleEditMode(isEditMode As Boolean)
        ' Add is visible only outside edit mode, while update, delete and cancel are visible only
        ' inside it.
        BTN_ADD.Visible = Not isEditMode
        BTN_UPDATE.Visible = isEditMode
        BTN_DELETE.Visible = isEditMode
        BTN_CANCEL.Visible = isEditMode
    End Sub

    Private Sub BTN_CLOSE_Click(sender As Object, e As EventArgs) Handles BTN_CLOSE.Click
        Me.Close()
    End Sub

    Private Sub frmMaterial_KeyDown(sender As Object, e As KeyEventArgs) Handles MyBase.KeyDown
        ' Escape closes the form the same way as the close button.
        If e.KeyCode = Keys.Escape Then
            Me.Close()
        End If
    End Sub

End Class
