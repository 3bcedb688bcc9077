' Maintains account types through a grid-and-form screen: on load it fills the profit-type combo,
' binds the grid to the view model's table and relabels the columns. Double-clicking a row copies
' its values into the selected fields and the inputs, then switches to edit mode, which shows
' Update, Cancel and Delete in place of Add. Add, Update and Delete each hand an AccountTypeModel
' or a code to the view model and show its result message. On success they reload the grid, which
' also clears the inputs and returns to add mode. Update and Delete take their code from the last
' double-clicked row.
Imports Guna.UI2.WinForms
Imports Microsoft.VisualBasic.Logging

Public Class frmAccountTypevb
    ''' <summary>
    ''' The single view model used for every load, add, update and delete; the grid binds to its
    ''' AccountTypeTable after each load.
    ''' </summary>
    Private _viewModel As New AccountTypeViewModel
    ''' <summary>
    ''' Set only by HandleSelection as the row's code text; Update and Delete convert it with CInt,
    ''' so they depend on a row having been double-clicked first.
    ''' </summary>
    Private selectedAccountTypeCode As String
    Private selectedAccountTypeName As String
    Private selectedProfitPercentage As String
    Private selecteAccountOutFee As String
    Private selectedProfitTypeCode As Integer
    Private Sub frmAccountTypevb_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' تحميل البيانات
        Mcontrol.FillComboBox(COMBO_PROFIT_TYPE_CODE, "PROFIT_TYPE_CODE", "PROFIT_TYPE_NAME", "PROFIT_TYPE_CODE", "")
        ' Must run before UpdateGridHeaders, because the columns that method relabels come from
        ' the bound table and only exist after binding.
        RefreshDataGrid()
        UpdateGridHeaders()
        ' تأخير وضع التركيز ليتم بعد انتهاء تهيئة الشاشة
        BeginInvoke(New Action(Sub()
                                   TXT_ACCOUNT_TYPE_NAME.Focus()
                               End Sub))
        ' اربط كل الحقول الرقمية دفعة وحدة
        NumberTextBoxHelper.BindNumberValidation(TXT_ACCOUNT_OUT_FEE, TXT_PROFIT_PERCENTAGE)
    End Sub

    Private Sub frmAccountTypevb_KeyDown(sender As Object, e As KeyEventArgs) Handles MyBase.KeyDown
        If e.KeyCode = Keys.Escape Then Me.Close()
    End Sub

    Private Sub frmAccountTypevb_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        MyBase.Dispose()
    End Sub

    ' Refresh DataGrid with current account types
    Private Sub RefreshDataGrid()
        _viewModel.LoadAccountTypes()
        ' Rebinding after every load makes the grid show the view model's current table, and
        ' ClearInputs then drops any edit state.
        DataGridResult.DataSource = _viewModel.AccountTypeTable
        ClearInputs()
    End Sub

    Private Sub BTN_ADD_Click(sender As Object, e As EventArgs) Handles BTN_ADD.Click
        Try
            ' Validate the input fields
            If Not ValidateCustomerFields(TXT_ACCOUNT_TYPE_NAME, TXT_PROFIT_PERCENTAGE, TXT_ACCOUNT_OUT_FEE) Then
                Return
            End If

            ' Create the AccountTypeModel object
            Dim accountType As New AccountTypeModel With {
                .AccountTypeName = TXT_ACCOUNT_TYPE_NAME.Text.Trim(),
                .ProfitPercentage = Convert.ToDecimal(TXT_PROFIT_PERCENTAGE.Text.Trim()),
                .ProfitTypeCode = CInt(COMBO_PROFIT_TYPE_CODE.SelectedValue),
                .AccountOutFee = Convert.ToDecimal(TXT_ACCOUNT_OUT_FEE.Text.Trim())
            }

            Dim result = _viewModel.AddNewAccountType(accountType)

            ' The grid is refreshed only on success, so after a failure the typed values stay in
            ' place for correction.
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
            ' تحقق من الحقول
            If Not ValidateCustomerFields(TXT_ACCOUNT_TYPE_NAME, TXT_PROFIT_PERCENTAGE, TXT_ACCOUNT_OUT_FEE) Then
                Return
            End If
            ' Create the AccountTypeModel object
            Dim accountType As New AccountTypeModel With {
                 .AccountTypeCode = CInt(selectedAccountTypeCode),
                .AccountTypeName = TXT_ACCOUNT_TYPE_NAME.Text.Trim(),
                .ProfitPercentage = Convert.ToDecimal(TXT_PROFIT_PERCENTAGE.Text.Trim()),
                .ProfitTypeCode = CInt(COMBO_PROFIT_TYPE_CODE.SelectedValue),
               .AccountOutFee = Convert.ToDecimal(TXT_ACCOUNT_OUT_FEE.Text.Trim())
            }

            ' استدعاء التحديث
            Dim result = _viewModel.UpdateAccountType(accountType)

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
            ' The confirmation names the selected type, and only a Yes answer calls the view
            ' model.
            Dim result As DialogResult = MessageBox.Show(
               "هل أنت متأكد من أنك تريد حذف نوع الحساب " & selectedAccountTypeName & "؟" & vbCrLf &
               "لا يمكن التراجع عن هذه العملية." & vbCrLf &
               "ملاحظة: جميع العمليات والحسابات سيتم حذفها أيضًا.",
               "تحذير",
                 MessageBoxButtons.YesNo,
                MessageBoxIcon.Warning
             )
            If result = DialogResult.Yes Then
                Dim deleteResult = _viewModel.DeleteAccountType(CInt(selectedAccountTypeCode))

                If deleteResult.IsSuccess Then
                    MessageHelper.ShowSuccess(deleteResult.Message, "عملية ناجحه")
                    RefreshDataGrid()
                Else
                    MessageHelper.ShowError(deleteResult.Message, "خطأ")
                End If
            End If
        Catch ex As Exception
            MessageHelper.ShowError("حدث خطأ أثناء الحذف: " & ex.Message, "خطأ")
        End Try
    End Sub

    Private Sub ClearInputs()
        TXT_ACCOUNT_TYPE_NAME.Text = String.Empty
        ' The numeric boxes reset to "0" rather than empty, so they pass the blank check if left
        ' untouched.
        TXT_PROFIT_PERCENTAGE.Text = "0"
        TXT_ACCOUNT_OUT_FEE.Text = "0"
        ToggleEditMode(False)
        TXT_ACCOUNT_TYPE_NAME.Focus()
    End Sub
    Private Sub DataGridResult_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridResult.CellDoubleClick
        If e.RowIndex >= 0 Then
            Dim row As DataGridViewRow = DataGridResult.Rows(e.RowIndex)
            HandleSelection(row)
        End If
    End Sub
    Private Sub HandleSelection(row As DataGridViewRow)
        ' Cells are read by column name, so these names must match AccountTypeTable's columns; the
        ' code columns are hidden in the grid but still carry values.
        selectedAccountTypeCode = row.Cells("ACCOUNT_TYPE_CODE").Value.ToString()
        selectedAccountTypeName = row.Cells("ACCOUNT_TYPE_NAME").Value.ToString()
        selectedProfitPercentage = row.Cells("PROFIT_PERCENTAGE").Value.ToString()
        selectedProfitTypeCode = CInt(row.Cells("PROFIT_TYPE_CODE").Value)
        selecteAccountOutFee = row.Cells("ACCOUNT_OUT_FEE").Value.ToString()
        ToggleEditMode(True) ' وضع التعديل
        TXT_ACCOUNT_TYPE_NAME.Text = selectedAccountTypeName
        TXT_PROFIT_PERCENTAGE.Text = selectedProfitPercentage
        TXT_ACCOUNT_OUT_FEE.Text = selecteAccountOutFee
        ' The combo is given an Integer, so it selects the item whose PROFIT_TYPE_CODE equals the
        ' row's code.
        COMBO_PROFIT_TYPE_CODE.SelectedValue = selectedProfitTypeCode
    End Sub
    ' التحقق من صحة إدخال البيانات
    Private Function ValidateCustomerFields(ParamArray textBoxes As Guna2TextBox()) As Boolean
        ' Stops at the first blank box and warns once; text of only spaces, such as "  ", also
        ' counts as blank.
        For Each txt As Guna2TextBox In textBoxes
            If String.IsNullOrWhiteSpace(txt.Text) Then
                MessageHelper.ShowWarning("يرجى ملء جميع الحقول.", "تنبيه")
                Return False
            End If
        Next
        Return True
    End Function

    Private Sub BTN_CANCEL_Click(sender As Object, e As EventArgs) Handles BTN_CANCEL.Click
        ' ClearInputs also leaves edit mode, so the toggle happens twice with the same result.
        ToggleEditMode(False)
        ClearInputs()
    End Sub
    Private Sub BTN_CLOSE_Click(sender As Object, e As EventArgs) Handles BTN_CLOSE.Click
        Me.Close()
    End Sub
    Private Sub ToggleEditMode(isEditMode As Boolean)
        ' Add is visible only outside edit mode, and the three edit buttons only inside it, so the
        ' two sets never show together.
        BTN_ADD.Visible = Not isEditMode
        BTN_UPDATE.Visible = isEditMode
        BTN_CANCEL.Visible = isEditMode
        BTN_DELETE.Visible = isEditMode
        TXT_ACCOUNT_TYPE_NAME.Focus()
    End Sub
    Private Sub UpdateGridHeaders()
        With DataGridResult
            .Columns("ACCOUNT_TYPE_CODE").HeaderText = "كود نوع الحساب"
            .Columns("ACCOUNT_TYPE_NAME").HeaderText = "نوع الحساب"
            .Columns("PROFIT_PERCENTAGE").HeaderText = "نسبة الربح"
            .Columns("PROFIT_TYPE_NAME").HeaderText = "نوع الربح"
            .Columns("ACCOUNT_OUT_FEE").HeaderText = "تكلفة الخدمه"
            ' Hidden rather than removed, because HandleSelection still reads these cells.
            .Columns("PROFIT_TYPE_CODE").Visible = False
            .Columns("ACCOUNT_TYPE_CODE").Visible = False

            ' Style settings
            .CellBorderStyle = DataGridViewCellBorderStyle.Single
            .Font = New Font("Arial", 10, FontStyle.Bold)
            .RowTemplate.Height = 35

            .GridColor = Color.Black
            .EnableHeadersVisualStyles = False
            ' Fill mode shares the grid's width among the visible columns, so there is no
            ' horizontal scroll bar.
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
        End With
    End Sub
End Class
