' Lets the user list, add, rename and delete countries through a grid and a single name box,
' handing all data work to a CountryViewModel. Double-clicking a grid row copies its code and name
' into form fields and switches the buttons to edit mode. Update and delete then act on that
' stored code. After any successful change, the list in the view model is rebound to the grid and
' the form returns to add mode.
Imports Guna.UI2.WinForms

Public Class frmCountry
    ''' <summary>
    ''' Holds the Countries list that the grid binds to, and performs the add, update and delete
    ''' calls.
    ''' </summary>
    Private _viewModel As New CountryViewModel()
    ''' <summary>
    ''' Set only by HandleSelection. ClearInputs does not reset it, so it keeps the last
    ''' double-clicked row's value.
    ''' </summary>
    Private selectedCountryCode As Integer
    Private selectedCountryName As String

    ' --- Initialization ---

    Public Sub New()
        InitializeComponent()
        FormHelper.ApplyStandardStyle(Me, "الدول", FormHelper.FormSizePreset.Small, Nothing)
    End Sub

    ''' <summary>
    ''' Countries must be loaded before RefreshDataGrid binds them. BeginInvoke postpones the focus
    ''' call until the load handler has finished.
    ''' </summary>
    Private Sub frmCountry_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        _viewModel.LoadCountries()
        RefreshDataGrid()
        Me.BeginInvoke(Sub() TXT_COUNTRY_NAME.Focus())
        DataGridHelper.ApplyDefaultStyle(DataGridResult, DataGridViewAutoSizeColumnsMode.Fill)
    End Sub

    Private Sub frmCountry_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        MyBase.Dispose()
    End Sub

    ' --- Data Retrieval ---

    Private Sub RefreshDataGrid()
        ' Clearing the source first makes the grid rebuild from the list even when the same list
        ' object is assigned again.
        DataGridResult.DataSource = Nothing
        DataGridResult.DataSource = _viewModel.Countries
        ' Also returns the buttons to add mode after every refresh.
        ClearInputs()
    End Sub

    ' --- Actions ---

    Private Sub BTN_ADD_Click(sender As Object, e As EventArgs) Handles BTN_ADD.Click
        Try
            ' Validation sees the untrimmed text but rejects whitespace-only input, so the trimmed
            ' name below is never empty.
            If Not ValidateFields(TXT_COUNTRY_NAME.Text) Then Return

            ' No CountryCode is set for a new entry.
            Dim newCountry As New CountryModel With {
                .CountryName = TXT_COUNTRY_NAME.Text.Trim()
            }

            Dim result = _viewModel.AddNewCountry(newCountry)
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
            If Not ValidateFields(TXT_COUNTRY_NAME.Text) Then Return

            ' The Update button is visible only in edit mode, so this code comes from the last
            ' double-clicked row.
            Dim updatedCountry As New CountryModel With {
                .CountryCode = selectedCountryCode,
                .CountryName = TXT_COUNTRY_NAME.Text.Trim()
            }

            Dim result = _viewModel.UpdateCountry(updatedCountry)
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
            ' Answering No leaves the selection and edit mode unchanged.
            Dim confirm = MessageBox.Show($"هل أنت متأكد من حذف الدولة '{selectedCountryName}'؟", "تأكيد", MessageBoxButtons.YesNo, MessageBoxIcon.Warning)
            If confirm = DialogResult.Yes Then
                Dim result = _viewModel.DeleteCountry(selectedCountryCode)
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

    ' --- Row Selection ---

    Private Sub DataGridResult_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridResult.CellDoubleClick
        ' RowIndex is -1 for the column header, which is ignored.
        If e.RowIndex >= 0 Then HandleSelection(DataGridResult.Rows(e.RowIndex))
    End Sub

    Private Sub HandleSelection(row As DataGridViewRow)
        ' Rows not bound to a CountryModel give Nothing here and leave the form as it was.
        Dim selected = TryCast(row.DataBoundItem, CountryModel)
        If selected IsNot Nothing Then
            selectedCountryCode = selected.CountryCode
            selectedCountryName = selected.CountryName
            TXT_COUNTRY_NAME.Text = selectedCountryName
            ToggleEditMode(True)
        End If
    End Sub

    ' --- Input Handling ---

    Private Sub BTN_CANCEL_Click(sender As Object, e As EventArgs) Handles BTN_CANCEL.Click
        ClearInputs()
    End Sub

    Private Sub ClearInputs()
        TXT_COUNTRY_NAME.Text = String.Empty
        TXT_COUNTRY_NAME.Focus()
        ToggleEditMode(False)
    End Sub

    ' --- Validation ---

    Private Function ValidateFields(name As String) As Boolean
        ' For example, "   " or an empty box shows a warning and returns False.
        If String.IsNullOrWhiteSpace(name) Then
            MessageHelper.ShowWarning("يرجى إدخال اسم الدولة.", "تنبيه")
            Return False
        End If
        Return True
    End Function

    ' --- UI Helpers ---

    Private Sub ToggleEditMode(isEditMode As Boolean)
        ' Add mode shows only Add. Edit mode shows Update, Delete and Cancel instead.
        BTN_ADD.Visible = Not isEditMode
        BTN_UPDATE.Visible = isEditMode
        BTN_DELETE.Visible = isEditMode
        BTN_CANCEL.Visible = isEditMode
    End Sub

    Private Sub BTN_CLOSE_Click(sender As Object, e As EventArgs) Handles BTN_CLOSE.Click
        Me.Close()
    End Sub

    Private Sub frmCountry_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        ' Escape closes the form and runs the FormClosing handler, as BTN_CLOSE does.
        If e.KeyCode = Keys.Escape Then Me.Close()
    End Sub
End Class
