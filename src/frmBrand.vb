' A Windows Forms screen that lists brands in a grid and lets the user add, rename or delete one
' through a BrandViewModel. On load the view model fills its Brands list, which is then bound to
' the grid. Double-clicking a row copies that brand's code and name into the form fields and
' switches to edit mode. Each add, update or delete calls the view model and shows its result
' message. On success the grid is rebound, the inputs are cleared and the form returns to add
' mode.
Imports Guna.UI2.WinForms

Public Class frmBrand
    Private _viewModel As New BrandViewModel()
    ''' <summary>
    ''' Set only by HandleSelection and read by update and delete. Those buttons are shown only in
    ''' edit mode, so they always act on the last double-clicked row.
    ''' </summary>
    Private selectedBrandCode As Integer
    Private selectedBrandName As String

    Public Sub New()
        InitializeComponent()
        FormHelper.ApplyStandardStyle(Me, "البراندات", FormHelper.FormSizePreset.Small, Nothing)
    End Sub

    Private Sub frmBrand_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Brands must be loaded before RefreshDataGrid binds them, or the grid shows the list as
        ' it stood before loading.
        _viewModel.LoadBrands()
        RefreshDataGrid()

        ' Queues the focus call to run after Load returns, once the form is on screen.
        Me.BeginInvoke(Sub() TXT_BRAND_NAME.Focus())
        DataGridHelper.ApplyDefaultStyle(DataGridResult, DataGridViewAutoSizeColumnsMode.Fill, Nothing, Nothing, Nothing, Nothing, 35, False)
    End Sub

    Private Sub frmBrand_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        MyBase.Dispose()
    End Sub

    Private Sub RefreshDataGrid()
        ' Clearing DataSource first makes the grid rebind even when Brands is still the same list
        ' instance.
        DataGridResult.DataSource = Nothing
        DataGridResult.DataSource = _viewModel.Brands
        ' ClearInputs also leaves edit mode, so every successful operation ends back in add mode.
        ClearInputs()
    End Sub

#Region "CRUD Operations"

    Private Sub BTN_ADD_Click(sender As Object, e As EventArgs) Handles BTN_ADD.Click
        Try
            If Not ValidateFields(TXT_BRAND_NAME.Text) Then Return

            ' The name is trimmed, so "  X  " is saved as "X". A whitespace-only name was already
            ' rejected by ValidateFields.
            Dim newModel = New BrandModel With {
                .BrandName = TXT_BRAND_NAME.Text.Trim()
            }

            Dim result = _viewModel.AddNewBrand(newModel)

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
            If Not ValidateFields(TXT_BRAND_NAME.Text) Then Return

            ' The code comes from the last selected row and the name from the text box, so this
            ' renames the brand the user double-clicked.
            Dim updateModel = New BrandModel With {
                .BrandCode = selectedBrandCode,
                .BrandName = TXT_BRAND_NAME.Text.Trim()
            }

            Dim result = _viewModel.UpdateBrand(updateModel)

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
            ' The prompt shows the name captured at selection, not the possibly edited text in the
            ' box.
            Dim dialog = MessageBox.Show($"هل أنت متأكد من حذف البراند '{selectedBrandName}'؟", "تأكيد", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation)

            If dialog = DialogResult.Yes Then
                Dim result = _viewModel.DeleteBrand(selectedBrandCode)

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

#End Region

#Region "UI Interaction"

    Private Sub DataGridResult_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) _
        Handles DataGridResult.CellDoubleClick
        ' A header double-click reports RowIndex -1, and skipping it avoids indexing a row that
        ' does not exist.
        If e.RowIndex >= 0 Then
            HandleSelection(DataGridResult.Rows(e.RowIndex))
        End If
    End Sub

    Private Sub HandleSelection(row As DataGridViewRow)
        Dim selectedModel = TryCast(row.DataBoundItem, BrandModel)
        ' Rows not bound to a BrandModel are ignored, and the previous selection stays in effect.
        If selectedModel IsNot Nothing Then
            selectedBrandCode = selectedModel.BrandCode
            selectedBrandName = selectedModel.BrandName
            TXT_BRAND_NAME.Text = selectedBrandName
            ToggleEditMode(True)
        End If
    End Sub

    Private Sub BTN_CANCEL_Click(sender As Object, e As EventArgs) Handles BTN_CANCEL.Click
        ClearInputs()
    End Sub

    Private Sub ClearInputs()
        TXT_BRAND_NAME.Text = String.Empty
        TXT_BRAND_NAME.Focus()
        ToggleEditMode(False)
    End Sub

    Private Function ValidateFields(name As String) As Boolean
        If String.IsNullOrWhiteSpace(name) Then
            MessageHelper.ShowWarning("يرجى إدخال اسم البراند.", "تنبيه")
            Return False
        End If
        Return True
    End Function

    Private Sub ToggleEditMode(isEditMode As Boolean)
        ' Add is visible only outside edit mode, and update, delete and cancel only inside it.
        BTN_ADD.Visible = Not isEditMode
        BTN_UPDATE.Visible = isEditMode
        BTN_DELETE.Visible = isEditMode
        BTN_CANCEL.Visible = isEditMode
    End Sub

#End Region

    Private Sub BTN_CLOSE_Click(sender As Object, e As EventArgs) Handles BTN_CLOSE.Click
        Me.Close()
    End Sub

    Private Sub frmBrand_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then Me.Close()
    End Sub

End Class
