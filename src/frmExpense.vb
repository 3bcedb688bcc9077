Public Class frmExpense

    Private _viewModel As New ExpenseViewModel()
    Private transactionViewModel As New TransactionViewModel()
    Private ExternalCustomerCode = 0
    Private selectedExpenseId As Integer
    Private selectedExpenseTypeCode As Integer
    Private selectedExpenseTypeName As String
    Private selectedExpenseNotes As String

    Private selectedExpenseAmount As Double
    Private outDenoms As New List(Of DenominationModel)
    Private inDenoms As New List(Of DenominationModel)
    Private _denominationViewModel As New DenominationsViewModel

    Private Sub frmExpense_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Load the initial data when the form loads
        ExternalCustomerCode = transactionViewModel.GetExternalCustomerCode()
        ' RefreshDataGrid must run before UpdateGridHeaders, because the grid columns exist only
        ' after DataSource is bound, and UpdateGridHeaders looks them up by name.
        RefreshDataGrid()
        UpdateGridHeaders()
        ComboBoxLoader.LoadExpenseTypes(COMBO_EXPENSE_TYPE)
        ComboBoxLoader.LoadAccounts(COMBO_ACCOUNT)
        ' Starting with no selection makes ValidateFields force the user to pick a type and an
        ' account.
        COMBO_EXPENSE_TYPE.SelectedIndex = -1
        COMBO_ACCOUNT.SelectedIndex = -1
        CREATED_DATE.Value = DateTime.Now
        ' Use BeginInvoke to set focus after form load is completed
        Me.BeginInvoke(New Action(Sub()
                                      TXT_AMOUNT.Focus() ' Set the focus to Text Box
                                  End Sub))

        AddHandler TXT_AMOUNT.KeyPress, AddressOf NumberTextBoxHelper.ValidateDecimalInput
        AddHandler TXT_AMOUNT.Leave, AddressOf NumberTextBoxHelper.FormatCurrencyInput
    End Sub


    Private Sub frmExpense_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        ' Check if the Escape key was pressed
        If e.KeyCode = Keys.Escape Then
            ' Close the form
            Me.Close()
        End If
    End Sub

    Private Sub frmExpense_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' Free resources when the form is closing
        Me.Dispose()

    End Sub

    Private Sub RefreshDataGrid()
        ' Reload the data and bind it to the DataGridView
        _viewModel.LoadExpenses()
        ' Binding regenerates the grid rows, so the edit state is reset next.
        DataGridResult.DataSource = _viewModel.ExpenseTable
        ' After every reload the form goes back to add mode, hiding update and delete until a row
        ' is chosen again.
        ClearInputs()
    End Sub

    Private Sub BTN_ADD_Click(sender As Object, e As EventArgs) Handles BTN_ADD.Click
        Try
            ' A blank amount is rejected here. Non-numeric text is not rejected, so
            ' Convert.ToDecimal throws below and the Catch reports it.
            If Not (ValidateFields(TXT_AMOUNT.Text)) Then
                Return
            End If
            ' The virtual-account check comes before the banknote dialog, so an external account
            ' never opens it.
            If IsVirtualAccountSelected(COMBO_ACCOUNT) Then
                Return ' Stop further execution if a virtual account is selected
            End If
            ' And evaluates both sides, so IsCashAccountSelected runs even when the setting is
            ' off. It warns only when no account row is selected, which ValidateFields has already
            ' rejected.
            If My.Settings.CHK_TRANSACTION_DENOMINATIONS And IsCashAccountSelected(COMBO_ACCOUNT) Then

                ' If the user has cancelled the transaction or no denomination was selected, exit the whole function
                If Not ShowFormChange(Convert.ToDecimal(TXT_AMOUNT.Text)) Then
                    ' Returning here happens before anything is written, so cancelling the
                    ' banknote dialog leaves no expense or transaction behind.
                    Return ' Stop further execution if the user cancels or closes the form without selecting denominations
                End If
            End If

            ' Create the ExpenseModel object
            Dim expense As New ExpenseModel With {
            .ExpenseTypeCode = CInt(COMBO_EXPENSE_TYPE.SelectedValue),
            .AccountCode = CInt(COMBO_ACCOUNT.SelectedValue),
            .ExpenseTypeName = COMBO_EXPENSE_TYPE.Text,
            .Amount = Convert.ToDecimal(TXT_AMOUNT.Text),
            .Notes = TXT_NOTES.Text.Trim(),
            .CreatedDate = DateTime.Now.ToString("yyyy-MM-dd HH:mm:ss"),
            .UpdatedDate = DateTime.Now.ToString("yyyy-MM-dd HH:mm:ss")
            }

            ' Build the TransactionModel
            Dim transaction = transactionViewModel.BuildTransactionModel(
            ExternalCustomerCode,       ' External customer code
            Convert.ToDecimal(TXT_AMOUNT.Text),      ' Total amount
            0,       ' Used for SubProductCode
            TXT_NOTES.Text.Trim(),      ' Transaction notes
            TransactionTypeEnum.Expense, ' Specify the type of transaction
            TransactionSourceEnum.Expense, ' Specify the source type of transaction
            Nothing,
            COMBO_ACCOUNT.SelectedValue ' Account the expense is paid from
        )

            ' Add the Expense and its Transaction
            Dim result = _viewModel.AddExpenseWithTransaction(expense, transaction)

            ' Check the result of the operation
            If result.IsSuccess Then
                ' Save denominations with the transaction ID
                Dim resultObj = result.Data
                ' Denominations are keyed by the new transaction's Id, so they can only be saved
                ' after AddExpenseWithTransaction succeeds.
                Dim transactionResult As TransactionModel = resultObj.Transaction
                ' This repeats the condition from before the dialog, so denominations are saved
                ' only when they were collected for this add.
                If My.Settings.CHK_TRANSACTION_DENOMINATIONS And IsCashAccountSelected(COMBO_ACCOUNT) Then
                    _denominationViewModel.SaveDenominations(transactionResult.Id, inDenoms, outDenoms, False)
                End If
                MessageHelper.ShowSuccess(result.Message, "عملية ناجحه")
                RefreshDataGrid() ' Refresh the data grid
            Else

                MessageHelper.ShowError(result.Message, "خطأ")
            End If

        Catch ex As Exception
            MessageHelper.ShowError($"حدث خطأ أثناء الإضافة: {ex.Message}", "خطأ")
        End Try
    End Sub


    Private Sub BTN_UPDATE_Click(sender As Object, e As EventArgs) Handles BTN_UPDATE.Click
        Try
            ' Validate input fields
            If Not (ValidateFields(TXT_AMOUNT.Text)) Then
                Return
            End If
            If IsVirtualAccountSelected(COMBO_ACCOUNT) Then
                Return ' Stop further execution if a virtual account is selected
            End If

            ' Create the ExpenseModel object for updating
            Dim expense As New ExpenseModel With {
        .ExpenseId = selectedExpenseId,
        .AccountCode = CInt(COMBO_ACCOUNT.SelectedValue),
        .ExpenseTypeCode = CInt(COMBO_EXPENSE_TYPE.SelectedValue),
        .ExpenseTypeName = COMBO_EXPENSE_TYPE.Text,
        .Amount = Convert.ToDecimal(TXT_AMOUNT.Text),
        .Notes = TXT_NOTES.Text.Trim(),
        .CreatedDate = DateTime.ParseExact(CREATED_DATE.Value.ToString("yyyy-MM-dd HH:mm:ss"), "yyyy-MM-dd HH:mm:ss", Nothing),
        .UpdatedDate = DateTime.Now.ToString("yyyy-MM-dd HH:mm:ss")
    }

            ' Update the expense in the database
            Dim result = _viewModel.UpdateExpense(expense)

            ' Prepare the updated Transaction
            Dim transaction As New TransactionModel()
            ' Only the paying account, amount and notes are passed on. The linked transaction is
            ' found by expense id, not by transaction id.
            transaction.AccountOutCode = COMBO_ACCOUNT.SelectedValue
            transaction.Amount = expense.Amount
            transaction.Notes = expense.Notes

            ' Update the Transaction associated with the Expense
            If result.IsSuccess Then
                transactionViewModel.UpdateExpenseTransactionOnly(expense.ExpenseId, transaction)
            End If

            ' Check if the update was successful
            If result.IsSuccess Then
                MessageHelper.ShowSuccess(result.Message, "عملية ناجحه")
                RefreshDataGrid() ' Refresh the data grid to show updated data
            Else
                MessageHelper.ShowError(result.Message, "خطأ")
            End If
        Catch ex As Exception
            MessageHelper.ShowError($"حدث خطأ أثناء التحديث: {ex.Message}", "خطأ")
        End Try
    End Sub


    ''' <summary>
    ''' This returns True both for a virtual account and for no selection, so callers treat a
    ''' missing account as blocked. It shows its own warning in both cases.
    ''' </summary>
    Private Function IsVirtualAccountSelected(combo As ComboBox) As Boolean
        ' Access the selected item in the ComboBox
        Dim selectedItem = TryCast(combo.SelectedItem, DataRowView)
        If selectedItem Is Nothing Then
            MessageHelper.ShowWarning("من فضلك اختر حساب أولاً", "تنبيه")
            Return True
        End If

        ' Check if the selected account is virtual
        Dim isVirtual As Boolean = False
        ' Boolean.TryParse accepts only "True" or "False" in any letter case. Any other value,
        ' such as "1", leaves isVirtual False.
        Boolean.TryParse(selectedItem("IS_VIRTUAL").ToString, isVirtual)

        ' If the account is virtual, display a message and return True
        If isVirtual Then
            MessageHelper.ShowWarning("لا يمكن تسجيل مصروفات من حساب خارجي", "تنبيه")
            Return True
        End If

        ' Return False if the account is not virtual
        Return False
    End Function

    ''' <summary>
    ''' This returns True when nothing is selected, after warning. Callers reach it only after
    ''' ValidateFields has required an account.
    ''' </summary>
    Private Function IsCashAccountSelected(combo As ComboBox) As Boolean
        ' Access the selected item in the ComboBox
        Dim selectedItem = TryCast(combo.SelectedItem, DataRowView)
        If selectedItem Is Nothing Then
            MessageHelper.ShowWarning("من فضلك اختر حساب أولاً", "تنبيه")
            Return True
        End If

        ' Check if the selected account is cash
        Dim isCash As Boolean = False
        ' If IS_CASH_ACCOUNT does not parse as a Boolean, the account is treated as not cash.
        Boolean.TryParse(selectedItem("IS_CASH_ACCOUNT").ToString, isCash)

        ' Return True if the account is cash else return False
        If isCash Then
            Return True
        End If

        Return False
    End Function

    Private Sub BTN_DELETE_Click(sender As Object, e As EventArgs) Handles BTN_DELETE.Click
        Try
            ' Show a confirmation dialog
            Dim result = MessageBox.Show("هل أنت متأكد من أنك تريد حذف هذا المصروف؟",
                                     "تحذير",
                                     MessageBoxButtons.YesNo,
                                     MessageBoxIcon.Warning)

            ' Proceed if the user clicks "Yes"
            If result = DialogResult.Yes Then
                ' Call the ViewModel's delete method
                Dim opResult = _viewModel.DeleteExpense(selectedExpenseId)
                ' The ledger transaction is removed by expense id, the same key
                ' UpdateExpenseTransactionOnly uses.
                If opResult.IsSuccess Then
                    transactionViewModel.DeleteExpenseTransactionOnly(selectedExpenseId)
                End If
                ' Check the result of the delete operation
                If opResult.IsSuccess Then
                    MessageHelper.ShowSuccess(opResult.Message, "عملية ناجحه")
                    RefreshDataGrid() ' Refresh the grid to reflect the changes
                Else
                    MessageHelper.ShowError(opResult.Message, "خطأ")
                End If
            End If
        Catch ex As Exception
            MessageHelper.ShowError($"حدث خطأ أثناء الحذف: {ex.Message}", "خطأ")
        End Try
    End Sub


    Private Sub ClearInputs()
        TXT_AMOUNT.Text = String.Empty
        TXT_NOTES.Text = String.Empty
        COMBO_EXPENSE_TYPE.SelectedIndex = -1
        COMBO_ACCOUNT.SelectedIndex = -1
        ' Hiding update and delete here keeps them from acting on a selectedExpenseId left from an
        ' earlier selection.
        ToggleEditMode(False) ' Reset UI to add mode
        TXT_AMOUNT.Focus() ' Focus back on the amount field after clearing
    End Sub

    Private Sub DataGridResult_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridResult.CellDoubleClick
        ' A RowIndex of -1 is the header row, which has no expense to load.
        If e.RowIndex >= 0 Then ' Ensure a valid row is clicked
            Dim row As DataGridViewRow = DataGridResult.Rows(e.RowIndex)
            HandleSelection(row) ' Handle the row selection logic
        End If
    End Sub


    Private Sub HandleSelection(row As DataGridViewRow)
        ' Populate input fields with selected row data
        selectedExpenseId = CInt(row.Cells("EXPENSE_ID").Value)
        ' The hidden EXPENSE_TYPE_CODE and ACCOUNT_CODE columns are still read here, so they must
        ' stay in the bound table.
        selectedExpenseTypeCode = CInt(row.Cells("EXPENSE_TYPE_CODE").Value)
        selectedExpenseTypeName = row.Cells("EXPENSE_TYPE_NAME").Value.ToString()
        ToggleEditMode(True) ' Enable edit mode

        ' Combos are set by stored code, not by text, so renamed types and accounts still match.
        COMBO_EXPENSE_TYPE.SelectedValue = selectedExpenseTypeCode
        COMBO_ACCOUNT.SelectedValue = row.Cells("ACCOUNT_CODE").Value
        TXT_AMOUNT.Text = row.Cells("AMOUNT").Value.ToString()
        TXT_NOTES.Text = row.Cells("NOTES").Value.ToString()
        CREATED_DATE.Value = Convert.ToDateTime(row.Cells("CREATED_DATE").Value)
    End Sub

    Private Function ValidateFields(amount As String) As Boolean
        ' Check if the amount is null or empty
        If String.IsNullOrWhiteSpace(amount) Then
            MessageHelper.ShowWarning("يرجى ملء حقل المبلغ.", "تنبيه")
            Return False
        End If

        ' Check if the expense type is selected
        If COMBO_EXPENSE_TYPE.SelectedIndex = -1 Then
            MessageHelper.ShowWarning("يرجى تحديد نوع المصروف.", "تنبيه")
            Return False
        End If

        ' Check if the account is selected
        If COMBO_ACCOUNT.SelectedIndex = -1 Then
            MessageHelper.ShowWarning("يرجى تحديد الحساب.", "تنبيه")
            Return False
        End If

        ' If all validations pass
        Return True
    End Function

    Private Sub BTN_CANCEL_Click(sender As Object, e As EventArgs) Handles BTN_CANCEL.Click
        ' Clear inputs and reset buttons
        ToggleEditMode(False) 'set UI to add mode 
        ClearInputs()
    End Sub

    Private Sub ToggleEditMode(isEditMode As Boolean)
        ' Show or hide buttons based on edit mode
        BTN_ADD.Visible = Not isEditMode
        BTN_UPDATE.Visible = isEditMode
        BTN_CANCEL.Visible = isEditMode
        BTN_DELETE.Visible = isEditMode
        TXT_AMOUNT.Focus()
    End Sub

    Private Sub UpdateGridHeaders()
        ' Set header text for the DataGridView columns
        With DataGridResult
            .Columns("EXPENSE_ID").HeaderText = "كود المصروف"
            .Columns("EXPENSE_TYPE_CODE").HeaderText = "نوع المصروف"
            ' These columns are hidden, not removed, because HandleSelection reads their values.
            .Columns("EXPENSE_TYPE_CODE").Visible = False
            .Columns("ACCOUNT_CODE").Visible = False
            .Columns("EXPENSE_TYPE_NAME").HeaderText = "المصروف"
            .Columns("AMOUNT").HeaderText = "المبلغ"
            .Columns("NOTES").HeaderText = "الملاحظات"
            .Columns("CREATED_DATE").HeaderText = "تاريخ الإنشاء"
            .Columns("UPDATED_DATE").HeaderText = "تاريخ التحديث"
            ' Set cell border style to 'Single' to show lines 
            .CellBorderStyle = DataGridViewCellBorderStyle.Single
            ' Set the font and row height
            .Font = New Font("Arial", 10, FontStyle.Bold)
            .RowTemplate.Height = 35
            .GridColor = Color.Black
            ' Style the column headers
            .EnableHeadersVisualStyles = False ' Allows customizing the headers

            ' Adjust column widths (Auto-adjust to fill available space)
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
        End With
    End Sub
    ''' <summary>
    ''' outDenoms is kept between calls, so a later dialog opens prefilled with the last accepted
    ''' selection.
    ''' </summary>
    Public Function ShowFormChange(ByVal expectedCashOut As Decimal) As Boolean
        If expectedCashOut > 0 Then
            ' Show the form only when there is an amount that requires cash out
            Using frm As New frmChange()

                ' Set remaining amount in the form
                frm.SetRemainingAmount(expectedCashOut)

                ' If there are already selected out-denominations, set them in the form
                If outDenoms IsNot Nothing AndAlso outDenoms.Any() Then
                    frm.SetOutDenominations(outDenoms)
                End If
                ' Display the form
                Dim result As DialogResult = frm.ShowDialog()
                ' Any result other than OK, including closing the window, counts as a cancel.
                If result = DialogResult.OK Then
                    ' Retrieve the out-denominations after the form is closed
                    outDenoms = frm.GetOutDenominations()

                    ' Return True to indicate that denominations were successfully selected
                    Return True
                Else
                    ' If the form was cancelled, exit the function completely
                    Return False
                End If
            End Using
        Else
            ' A zero or negative amount opens no dialog and clears earlier picks, so no stale
            ' banknotes are saved.
            outDenoms.Clear()
            ' No need to show the form if there is no amount to cash out
            Return True
        End If
    End Function

    Private Sub BTN_CLOSE_Click(sender As Object, e As EventArgs) Handles BTN_CLOSE.Click
        Me.Close()
    End Sub

End Class
