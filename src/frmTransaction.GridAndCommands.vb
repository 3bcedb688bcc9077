' Runs the transaction screen's commands and results grid: it shows customer and account balances,
' swaps the two account selections, toggles the discount and profit modes, maps Enter keys to the
' save buttons, and converts between paired withdrawal amounts. A double-click on DataGridResult
' goes through LoadTransactionDataFromGrid. That method fills the inputs from the row, records
' selectedIdTransaction and editedDrawerEffect, and calls SetEditMode. BTN_UPDATE_Click and
' MENU_DELETE_Click act on that state and then leave edit mode. The grid itself is filled by
' SearchWithFilter through _viewModelTransaction, which then calls UpdateCalculations.
Partial Public Class frmTransaction
    Inherits Form

    ''' <summary>
    ''' Picks the colour and label by sign: above zero gives PaleGreen, below zero gives LightCoral,
    ''' and exactly zero gives white with the plain label. For example, 150 shows green and -20
    ''' shows coral.
    ''' </summary>
    Private Sub SetBalanceDisplay(ByVal balance As Decimal)

        Select Case balance
            Case Is > 0
                Me.TXT_CUSTOMER_BALANCE.FillColor = Color.PaleGreen
                Me.LAB_CURRENT_BALANCE_CUSTOMER.Text = "الرصيد ( له )"
            Case Is < 0
                Me.TXT_CUSTOMER_BALANCE.FillColor = Color.LightCoral
                Me.LAB_CURRENT_BALANCE_CUSTOMER.Text = "الرصيد ( عليه )"
            Case Else
                Me.TXT_CUSTOMER_BALANCE.FillColor = Color.White
                Me.LAB_CURRENT_BALANCE_CUSTOMER.Text = "الرصيد"
        End Select


    End Sub
    ''' <summary>
    ''' For an external customer the box and label are hidden, but the colour and text below are
    ''' still set either way.
    ''' </summary>
    Public Sub SetBalanceCustomer(ByVal IsExternal As Boolean, ByVal selectedCurrentBalanceCustomer As Decimal)

        If IsExternal Then
            TXT_CUSTOMER_BALANCE.Visible = False
            LAB_CURRENT_BALANCE_CUSTOMER.Visible = False
        Else
            TXT_CUSTOMER_BALANCE.Visible = True
            LAB_CURRENT_BALANCE_CUSTOMER.Visible = True
        End If
        SetBalanceDisplay(selectedCurrentBalanceCustomer)

        ' The "#,##0.00" format groups thousands and keeps two decimals, so 1234.5 becomes
        ' "1,234.50" (separators follow the current culture), and a negative value keeps its minus
        ' sign.
        TXT_CUSTOMER_BALANCE.Text = selectedCurrentBalanceCustomer.ToString("#,##0.00")


    End Sub

    ''' <summary>
    ''' isOut picks which control set LoadAccountDetails fills: True for the outgoing account, False
    ''' (the default) for the incoming one. Both sets share the same LOADER.
    ''' </summary>
    Public Sub RefreshAccount(Optional ByVal isOut As Boolean = False)
        If (isOut) Then
            LoadAccountDetails(Me.COMBO_ACCOUNT_FROM_OUT,
                Me.TXT_CURRENT_BALANCE_ACCOUNT_OUT,
                Me.TXT_MONTHLY_LIMIT_ACCOUNT_OUT,
                Me.LAB_MONTHLY_LIMIT_ACCOUNT_OUT,
                Me.LOADER)
        Else
            LoadAccountDetails(Me.COMBO_ACCOUNT,
                Me.TXT_CURRENT_BALANCE_ACCOUNT,
                Me.TXT_MONTHLY_LIMIT,
                Me.LAB_MONTHLY_LIMIT,
                Me.LOADER)
        End If

    End Sub
    Private Sub BTN_SWAP_ACCOUNTS_Click(sender As Object, e As EventArgs) Handles BTN_SWAP_ACCOUNTS.Click

        ' Both selections are read before either combo changes; otherwise assigning COMBO_ACCOUNT
        ' first would lose the value that must move to the other side.
        Dim valueAccount_1 = COMBO_ACCOUNT.SelectedValue
        Dim valueAccount_2 = COMBO_ACCOUNT_FROM_OUT.SelectedValue

        ' An empty outgoing side leaves nothing to move into COMBO_ACCOUNT, so only its balance
        ' and limit boxes are zeroed here; the combo itself is cleared at the end.
        If valueAccount_2 Is Nothing Then
            TXT_CURRENT_BALANCE_ACCOUNT.Text = "0"
            TXT_MONTHLY_LIMIT.Text = "0"
        Else

            ' Apply new selection

            COMBO_ACCOUNT.SelectedValue = valueAccount_2

            ' If the moved value is not in this combo's list, SelectedValue stays Nothing and the
            ' refresh is skipped.
            If COMBO_ACCOUNT.SelectedValue IsNot Nothing Then
                RefreshAccount(False)
            End If


        End If

        If valueAccount_1 Is Nothing Then
            TXT_CURRENT_BALANCE_ACCOUNT_OUT.Text = "0"
            TXT_MONTHLY_LIMIT_ACCOUNT_OUT.Text = "0"
        Else
            COMBO_ACCOUNT_FROM_OUT.SelectedValue = valueAccount_1

            If COMBO_ACCOUNT_FROM_OUT.SelectedValue IsNot Nothing Then
                RefreshAccount(True)
            End If
        End If

        ' The side that received an empty value is cleared last, after both original values have
        ' been applied. When both sides were empty, only the first branch runs.
        If valueAccount_1 Is Nothing Then
            COMBO_ACCOUNT_FROM_OUT.SelectedIndex = -1
        ElseIf valueAccount_2 Is Nothing Then
            COMBO_ACCOUNT.SelectedIndex = -1
        End If

    End Sub
    ''' <summary>
    ''' The Tag alternates between "add" and "sub"; any Tag other than "add", including none at all,
    ''' switches it to "add".
    ''' </summary>
    Private Sub BTN_CHANGE_DISCOUNT_Click(sender As Object, e As EventArgs) Handles BTN_CHANGE_DISCOUNT.Click

        ' تغيير الوظيفة الفعلية وشكل الزر وlabel
        If TXT_DISCOUNT.Tag = "add" Then
            TXT_DISCOUNT.Tag = "sub"

            LAB_DISCOUNT_TITLE.Text = "خصم"
        Else
            TXT_DISCOUNT.Tag = "add"
            LAB_DISCOUNT_TITLE.Text = "اضافه"
        End If

        ' تعيين قيمة الخصم تلقائيًا حسب الوظيفة المختارة
        If COMBO_CUSTOMER.SelectedItem IsNot Nothing Then
            ' TryCast gives Nothing when the combo's item is not a DataRowView, and then the
            ' discount box is left as it was.
            Dim row = TryCast(COMBO_CUSTOMER.SelectedItem, DataRowView)
            If row IsNot Nothing Then
                ' A DBNull ratio counts as 0. In "add" mode the buy ratio is used, otherwise the
                ' sell ratio. The "0.##" format drops trailing zeros, so 2.50 shows as "2.5" and 3
                ' shows as "3".
                Dim defaultSellRatio As Decimal = If(IsDBNull(row("DEFAULT_SELL_RATIO")), 0, Convert.ToDecimal(row("DEFAULT_SELL_RATIO")))
                Dim defaultBuyRatio As Decimal = If(IsDBNull(row("DEFAULT_BUY_RATIO")), 0, Convert.ToDecimal(row("DEFAULT_BUY_RATIO")))

                If TXT_DISCOUNT.Tag = "add" Then
                    TXT_DISCOUNT.Text = defaultBuyRatio.ToString("0.##")
                Else
                    TXT_DISCOUNT.Text = defaultSellRatio.ToString("0.##")
                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' A Tag of "NON_CASH" switches to cash mode; any other Tag switches to non-cash mode.
    ''' </summary>
    Private Sub BTN_CHANGE_PROFIT_Click(sender As Object, e As EventArgs) Handles BTN_CHANGE_PROFIT.Click
        If TXT_PROFIT.Tag = "NON_CASH" Then
            SetCashProfitMode()
        Else
            SetNonCashProfitMode()
        End If

    End Sub
    Private Sub TXT_AMOUNT_TextChanged(sender As Object, e As EventArgs) Handles TXT_AMOUNT.TextChanged

        ' Profit is recalculated on every text change of the amount, including changes made by
        ' code such as loading a row from the grid.
        UpdateProfit()

    End Sub
    Private Sub BTN_CLOSE_Click(sender As Object, e As EventArgs)
        Me.Close() ' إغلاق النموذج الحالي
    End Sub
    ''' <summary>
    ''' One handler serves the amount, profit, one-unit denomination and fee boxes. It acts only
    ''' while BTN_UPDATE is hidden, so Enter never saves a new transaction in the middle of an edit.
    ''' </summary>
    Private Sub TXT_AMOUNT_KeyDown(sender As Object, e As KeyEventArgs) _
        Handles TXT_AMOUNT.KeyDown, TXT_PROFIT.KeyDown, TXT_IN_1.KeyDown, TXT_ACCOUNT_OUT_FEE.KeyDown


        ' Ctrl+Enter is tested first because the plain-Enter branch would also match it. With the
        ' transfer toggle on, both variants save through BTN_SAVE_TRANSACTION_BOTH; with it off,
        ' Ctrl+Enter clicks the outgoing button and plain Enter clicks the incoming button. Only
        ' the Ctrl+Enter branch suppresses the key press.
        If e.KeyCode = Keys.Enter AndAlso (e.Modifiers And Keys.Control) = Keys.Control AndAlso Not BTN_UPDATE.Visible Then
            ' منع الصوت الصادر من الزر عند الضغط على Enter


            ' إجراء العمليات بناءً على ToggleSwitchToAccount
            e.SuppressKeyPress = True


            If ToggleSwitchToAccount.Checked Then
                BTN_SAVE_TRANSACTION_BOTH.PerformClick()
            Else
                BTN_OUT_COME.PerformClick()

            End If
        ElseIf e.KeyCode = Keys.Enter AndAlso Not BTN_UPDATE.Visible Then


            ' إجراء العمليات بناءً على ToggleSwitchToAccount
            If ToggleSwitchToAccount.Checked Then
                BTN_SAVE_TRANSACTION_BOTH.PerformClick()
            Else
                BTN_IN_COME.PerformClick()

            End If
        End If
    End Sub
    Private Sub TXT_DISCOUNT_KeyDown(sender As Object, e As KeyEventArgs) Handles TXT_DISCOUNT.KeyDown

        ' Enter turns the discount percentage into a profit amount. For example, an amount of 1000
        ' with a discount of 2.5 gives 25, written as 25 in "add" mode and as -25 otherwise, and
        ' profit then switches to cash mode.
        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True ' منع الصوت الصادر من الزر عند الضغط على Enter

            Dim discountValue As Decimal
            Dim amountValue As Decimal

            ' Both boxes must parse as Decimal; otherwise a warning is shown and TXT_PROFIT is
            ' left untouched.
            If Decimal.TryParse(TXT_DISCOUNT.Text, discountValue) AndAlso Decimal.TryParse(TXT_AMOUNT.Text, amountValue) Then
                Dim profitValue As Decimal = amountValue * discountValue / 100

                ' تحديد نوع الخصم (إضافة أو خصم) بناءً على Tag للزر
                If TXT_DISCOUNT.Tag.ToString().ToLower() = "add" Then
                    TXT_PROFIT.Text = profitValue.ToString("0.##") ' إضافة الربح
                Else
                    TXT_PROFIT.Text = (-profitValue).ToString("0.##") ' خصم الربح (بالسالب)
                End If

                SetCashProfitMode()
            Else
                MessageBox.Show("يرجى إدخال قيم صحيحة في الخصم والمبلغ", "تنبيه", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End If
        End If
    End Sub

    Private Sub DataGridResult_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridResult.CellDoubleClick
        Dim permissions = currentUser.UserPermissions

        ' When the user has a permissions object, opening a row requires
        ' cashManager.transactions.edit. When there is none, any row opens. A RowIndex of -1 (the
        ' header) is ignored in both cases.
        If permissions IsNot Nothing Then
            If currentUser.UserPermissions.cashManager.transactions.edit Then

                If e.RowIndex >= 0 Then
                    selectedRow = DataGridResult.Rows(e.RowIndex)
                    LoadTransactionDataFromGrid(selectedRow, True)

                End If
            End If
        Else
            If e.RowIndex >= 0 Then
                selectedRow = DataGridResult.Rows(e.RowIndex)
                LoadTransactionDataFromGrid(selectedRow, True)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Fills every input from one grid row and puts the form into edit or view state.
    ''' _isLoadingFromGrid stays True for the whole load and is reset in Finally, even if a cell
    ''' read or lookup throws.
    ''' </summary>
    Public Sub LoadTransactionDataFromGrid(selectedRow As DataGridViewRow, isEditMode As Boolean)
        _isLoadingFromGrid = True ' يمنع الأحداث

        Try
            ' جلب قيم الحسابين من DataGrid
            Dim accountInCode = selectedRow.Cells("ACCOUNT_IN_CODE").Value
            Dim accountOutCode = selectedRow.Cells("ACCOUNT_OUT_CODE").Value
            Dim customerId = selectedRow.Cells("CUSTOMER_CODE").Value

            Dim amountStr = selectedRow.Cells("AMOUNT").Value.ToString()
            Dim profitStr = selectedRow.Cells("PROFIT").Value.ToString()
            Dim profitAccountIn = selectedRow.Cells("PROFIT_ACCOUNT_IN").Value.ToString()
            Dim profitAccountOut = selectedRow.Cells("PROFIT_ACCOUNT_OUT").Value.ToString()
            Dim accountOutFee = selectedRow.Cells("ACCOUNT_OUT_FEE").Value.ToString()
            Dim TRANSACTION_ID = selectedRow.Cells("ID").Value

            Dim createdAt = Convert.ToDateTime(selectedRow.Cells("CREATED_AT").Value)

            Dim notes = selectedRow.Cells("NOTES").Value.ToString()
            Dim IS_CASH_PROFIT = Convert.ToBoolean(selectedRow.Cells("IS_CASH_PROFIT").Value)

            ' The drawer total this transaction moved when saved, by the signs of
            ' AddOrUpdatedTransaction. A transfer's cash flags are read here, as the combos load
            ' theirs in the background.
            Dim typeCode = CInt(selectedRow.Cells("TRANSACTION_TYPE").Value)
            ' Each call reads IS_CASH_ACCOUNT from the first row of a fresh account lookup.
            ' Because of OrElse/AndAlso short-circuiting, lookups happen only for TA7WEEL_FAWRY
            ' rows.
            Dim isCash = Function(code As Object) CBool(_viewModelTransaction.FetchAccountData(CInt(code)).Rows(0)("IS_CASH_ACCOUNT"))
            Dim addsToDrawer = typeCode = TransactionTypeEnum.IN_COMING OrElse (typeCode = TransactionTypeEnum.TA7WEEL_FAWRY AndAlso Not isCash(accountInCode) AndAlso isCash(accountOutCode))
            ' The effect is the sign times the amount, minus the profit. An incoming 1000 with
            ' profit 20 gives 980; an outgoing 1000 with profit 20 gives -1020. Val turns empty
            ' text into 0.
            editedDrawerEffect = If(addsToDrawer, 1D, -1D) * CDec(Val(amountStr)) - CDec(Val(profitStr))


            ' Both combos are cleared first so that an account from a previously loaded row does
            ' not stay selected when this row has only one side.
            COMBO_ACCOUNT.SelectedIndex = -1
            COMBO_ACCOUNT_FROM_OUT.SelectedIndex = -1

            ' Only the sides with a non-null code are selected and refreshed. When both codes are
            ' null, both combos stay cleared.
            If accountInCode IsNot DBNull.Value AndAlso accountOutCode IsNot DBNull.Value Then

                COMBO_ACCOUNT.SelectedValue = accountInCode
                COMBO_ACCOUNT_FROM_OUT.SelectedValue = accountOutCode

                RefreshAccount(True)
                RefreshAccount(False)


            ElseIf accountInCode IsNot DBNull.Value Then
                COMBO_ACCOUNT.SelectedValue = accountInCode
                RefreshAccount(False)

            ElseIf accountOutCode IsNot DBNull.Value Then
                COMBO_ACCOUNT_FROM_OUT.SelectedValue = accountOutCode

                RefreshAccount(True)
            End If

            ' 🔥 تعديل COMBO_CUSTOMER بدون trigger تغيير الحساب
            _suppressCustomerChange = True
            Try
                COMBO_CUSTOMER.SelectedValue = customerId
            Finally
                _suppressCustomerChange = False
            End Try

            TXT_AMOUNT.Text = amountStr
            TXT_PROFIT.Text = profitStr
            TXT_PROFIT_ACCOUNT_IN.Text = profitAccountIn
            TXT_PROFIT_ACCOUNT_OUT.Text = profitAccountOut
            TXT_ACCOUNT_OUT_FEE.Text = accountOutFee
            ' The row's ID is kept in selectedIdTransaction; the denomination lookup just below
            ' uses it.
            selectedIdTransaction = TRANSACTION_ID
            ' The customer balance is refreshed after COMBO_CUSTOMER holds the row's customer.
            RefreshCustomerBalance()

            DATE_TIME.Value = createdAt
            TXT_NOTE.Text = notes

            If IS_CASH_PROFIT Then
                SetCashProfitMode()

            Else
                SetNonCashProfitMode()
            End If

            ' === تحميل الفئات العددية (DENOMINATIONS) ===
            Dim denominations = _denominationViewModel.GetAllDenominations(selectedIdTransaction)

            ' Direction 1 rows go to inDenoms and direction 2 rows to outDenoms; any other
            ' direction is dropped. Only inDenoms is written back to the boxes below.
            inDenoms = denominations.Where(Function(x) x.Direction = 1).ToList() ' DIRECTION = 1 يعني دخول

            outDenoms = denominations.Where(Function(x) x.Direction = 2).ToList()

            ' Every incoming count is reset first, so a face value missing from this transaction
            ' does not keep a count from an earlier row.
            TXT_IN_200.Text = "0"
            TXT_IN_100.Text = "0"
            TXT_IN_50.Text = "0"
            TXT_IN_20.Text = "0"
            TXT_IN_10.Text = "0"
            TXT_IN_5.Text = "0"
            TXT_IN_1.Text = "0"

            If inDenoms IsNot Nothing AndAlso inDenoms.Any() Then
                For Each denom In inDenoms
                    ' Face values outside the seven listed are ignored; if a value appears twice,
                    ' the last quantity wins.
                    Select Case denom.DenominationValue
                        Case 200
                            TXT_IN_200.Text = denom.Quantity.ToString()
                        Case 100
                            TXT_IN_100.Text = denom.Quantity.ToString()
                        Case 50
                            TXT_IN_50.Text = denom.Quantity.ToString()
                        Case 20
                            TXT_IN_20.Text = denom.Quantity.ToString()
                        Case 10
                            TXT_IN_10.Text = denom.Quantity.ToString()
                        Case 5
                            TXT_IN_5.Text = denom.Quantity.ToString()
                        Case 1
                            TXT_IN_1.Text = denom.Quantity.ToString()
                    End Select
                Next
            End If

            ' The second argument is True only when the row has both an incoming and an outgoing
            ' account.
            SetEditMode(isEditMode, accountInCode IsNot DBNull.Value AndAlso accountOutCode IsNot DBNull.Value)

        Finally
            _isLoadingFromGrid = False
        End Try
    End Sub
    Private Sub BTN_UPDATE_Click(sender As Object, e As EventArgs) Handles BTN_UPDATE.Click


        ' If() with New Integer? gives an Integer? that has no value when the combo has no
        ' selection.
        Dim accountInId = If(COMBO_ACCOUNT.SelectedIndex <> -1, Convert.ToInt32(COMBO_ACCOUNT.SelectedValue), New Integer?)
        Dim accountOutId = If(COMBO_ACCOUNT_FROM_OUT.SelectedIndex <> -1, Convert.ToInt32(COMBO_ACCOUNT_FROM_OUT.SelectedValue), New Integer?)

        ' The missing side is passed as Nothing, and True marks the call as an update. With
        ' neither account selected nothing is saved, yet edit mode is still left on the next line.
        If accountInId.HasValue AndAlso accountOutId.HasValue Then
            AddOrUpdatedTransaction(accountInId.Value, accountOutId.Value, True)
        ElseIf accountInId.HasValue Then
            AddOrUpdatedTransaction(accountInId.Value, Nothing, True)
        ElseIf accountOutId.HasValue Then
            AddOrUpdatedTransaction(Nothing, accountOutId.Value, True)
        End If
        SetEditMode(False, False)
    End Sub

    Private Sub BTN_CLEAN_ACCOUNT_1_Click(sender As Object, e As EventArgs) Handles BTN_CLEAN_ACCOUNT_1.Click

        ' Clearing a side also zeroes its limit and balance boxes, so they never show figures for
        ' an account that is no longer selected.
        COMBO_ACCOUNT.SelectedIndex = -1
        TXT_MONTHLY_LIMIT.Text = "0"
        TXT_CURRENT_BALANCE_ACCOUNT.Text = "0"

    End Sub

    Private Sub BTN_CLEAN_ACCOUNT_2_Click(sender As Object, e As EventArgs) Handles BTN_CLEAN_ACCOUNT_2.Click

        COMBO_ACCOUNT_FROM_OUT.SelectedIndex = -1
        TXT_MONTHLY_LIMIT_ACCOUNT_OUT.Text = "0"
        TXT_CURRENT_BALANCE_ACCOUNT_OUT.Text = "0"

    End Sub

    ''' <summary>
    ''' Deletes the transaction in selectedRow after a confirmation dialog built from its ID,
    ''' customer name, type text and amount.
    ''' </summary>
    Private Sub MENU_DELETE_Click(sender As Object, e As EventArgs) Handles MENU_DELETE.Click
        Try

            ' استخرج معلومات العملية
            Dim selectedId = Convert.ToString(selectedRow.Cells("ID").Value)
            Dim transactionId As Object = selectedRow.Cells("ID").Value
            Dim customerName = selectedRow.Cells("CUSTOMER_NAME").Value.ToString()
            Dim transactionType = GetTransactionTypeText(CInt(selectedRow.Cells("TRANSACTION_TYPE").Value))
            Dim amount = Convert.ToDecimal(selectedRow.Cells("AMOUNT").Value)

            ' تأكيد الحذف
            If Not TransactionConfirmationHelper.ConfirmDelete(transactionId, customerName, transactionType, amount) Then
                Exit Sub
            End If
            ' logger
            _historyViewModel.LogDeleted(transactionId, currentUser.UserId)

            ' تنفيذ الحذف عبر ViewModel
            Dim result = _viewModelTransaction.DeleteTransaction(transactionId)
            If result.IsSuccess Then
                ' Denominations are removed only after the transaction itself was deleted
                ' successfully.
                _denominationViewModel.DeleteDenominations(transactionId)

                ' The success dialog appears only when the EnableDialogs setting is on; the reset
                ' of edit mode and inputs happens either way.
                If My.Settings.EnableDialogs Then
                    MessageBox.Show("تم حذف العملية بنجاح.", "نجاح", MessageBoxButtons.OK, MessageBoxIcon.Information)
                End If
                SetEditMode(False, False)
                ClearInputs()

            Else
                MessageHelper.ShowError(result.Message, "خطأ")
            End If
        Catch ex As Exception
            MessageHelper.ShowWarning("خطأ اثناء تحديد العملية التي تريد حذفها " & ex.Message, "تنبيه")
        End Try

    End Sub
    Private Sub DataGridResult_CellMouseClick(sender As Object, e As DataGridViewCellMouseEventArgs) Handles DataGridResult.CellMouseClick
        ' A right-click on a real cell makes that row the only selection and stores it in
        ' selectedRow, which MENU_DELETE_Click, MENU_VIEW_TRANSACTION_Click and
        ' MENU_HISTORY_TRANSACTIONS_Click read.
        If e.Button = MouseButtons.Right Then
            Dim rowIndex = e.RowIndex
            Dim colIndex = e.ColumnIndex
            If rowIndex >= 0 AndAlso colIndex >= 0 Then
                selectedRow = DataGridResult.Rows(rowIndex)
                DataGridResult.ClearSelection()
                DataGridResult.Rows(rowIndex).Selected = True

            End If
        End If
    End Sub

    Private Sub BTN_CANCEL_Click(sender As Object, e As EventArgs) Handles BTN_CANCEL.Click

        SetEditMode(False, False)
        ClearInputs()

    End Sub
    ''' <summary>
    ''' Gives the label used in the delete confirmation; codes outside the three known types get the
    ''' fallback text.
    ''' </summary>
    Private Function GetTransactionTypeText(ByVal transactionTypeValue As Integer) As String
        Select Case transactionTypeValue
            Case TransactionTypeEnum.IN_COMING
                Return "عملية داخلة"
            Case TransactionTypeEnum.OUT_GOING
                Return "عملية خارجة"
            Case TransactionTypeEnum.TA7WEEL_FAWRY
                Return "تحويل داخلي"
            Case Else
                Return "غير معروف"
        End Select
    End Function
    Private Sub TXT_IN_SAHB_CASH_TextChanged(sender As Object, e As EventArgs) Handles TXT_IN_SAHB_CASH.TextChanged

        ' isUpdating is shared by all four withdrawal handlers. Setting the partner box below
        ' raises its TextChanged, which returns at once because the flag is set, so the two boxes
        ' never update each other in a loop.
        If isUpdating Then Exit Sub
        isUpdating = True

        Dim inValue As Decimal

        If Decimal.TryParse(TXT_IN_SAHB_CASH.Text, inValue) Then
            ' The output is the input times the SAHB_CASH setting, and the difference is input
            ' minus output. With a setting of 0.99, an input of 1000 gives 990.00 and a difference
            ' of 10. The difference is written by implicit conversion, so it is not F2-formatted.
            Dim outValue As Decimal = inValue * My.Settings.SAHB_CASH
            TXT_OUT_SAHB_CASH.Text = outValue.ToString("F2")
            TXT_DIFF_SAHB_CASH.Text = inValue - outValue
        Else
            ' On unparseable input only the difference is reset; the output box keeps its last
            ' value.
            TXT_DIFF_SAHB_CASH.Text = "0"
        End If

        isUpdating = False

    End Sub
    Private Sub TXT_OUT_SAHB_CASH_TextChanged(sender As Object, e As EventArgs) Handles TXT_OUT_SAHB_CASH.TextChanged

        If isUpdating Then Exit Sub
        isUpdating = True

        Dim outValue As Decimal

        ' This is the reverse direction: input = output / SAHB_CASH. With a setting of 0.99, an
        ' output of 990 gives 1000.00 and a difference of 10.
        If Decimal.TryParse(TXT_OUT_SAHB_CASH.Text, outValue) Then
            Dim inValue As Decimal = 0
            ' A zero setting would make the Decimal division throw, so the input stays 0 in that
            ' case.
            If My.Settings.SAHB_CASH <> 0 Then

                inValue = outValue / My.Settings.SAHB_CASH

            End If
            TXT_IN_SAHB_CASH.Text = inValue.ToString("F2")
            TXT_DIFF_SAHB_CASH.Text = inValue - outValue
        Else
            ' Unlike the forward handler, unparseable text here resets both the partner box and
            ' the difference.
            TXT_IN_SAHB_CASH.Text = "0"
            TXT_DIFF_SAHB_CASH.Text = "0"
        End If

        isUpdating = False

    End Sub
    Private Sub TXT_IN_SAHB_VISA_TextChanged(sender As Object, e As EventArgs) Handles TXT_IN_SAHB_VISA.TextChanged

        If isUpdating Then Exit Sub
        isUpdating = True

        Dim inValue As Decimal

        If Decimal.TryParse(TXT_IN_SAHB_VISA.Text, inValue) Then
            ' Same calculation as the cash pair, using the SAHB_VISA setting.
            Dim outValue As Decimal = inValue * My.Settings.SAHB_VISA
            TXT_OUT_SAHB_VISA.Text = outValue.ToString("F2")
            TXT_DIFF_SAHB_VISA.Text = inValue - outValue
        Else
            TXT_DIFF_SAHB_VISA.Text = "0"
        End If

        isUpdating = False

    End Sub

    Private Sub TXT_OUT_SAHB_VISA_TextChanged(sender As Object, e As EventArgs) Handles TXT_OUT_SAHB_VISA.TextChanged

        If isUpdating Then Exit Sub
        isUpdating = True

        Dim outValue As Decimal

        If Decimal.TryParse(TXT_OUT_SAHB_VISA.Text, outValue) Then
            Dim inValue As Decimal = 0
            ' Zero guard for the SAHB_VISA division, as in the cash handler.
            If My.Settings.SAHB_VISA <> 0 Then

                inValue = outValue / My.Settings.SAHB_VISA

            End If
            TXT_IN_SAHB_VISA.Text = inValue.ToString("F2")
            TXT_DIFF_SAHB_VISA.Text = inValue - outValue
        Else
            TXT_IN_SAHB_VISA.Text = "0"
            TXT_DIFF_SAHB_VISA.Text = "0"
        End If

        isUpdating = False

    End Sub
    Private Sub BTN_GET_ACCOUNT_Click(sender As Object, e As EventArgs) Handles BTN_GET_ACCOUNT.Click
        ' TEMP_GET_ACCOUNT is set before the modal picker opens; 1 here and 2 in GetAccount tell
        ' the two account buttons apart.
        TEMP_GET_ACCOUNT = 1
        frmGetAccount.ShowDialog()
    End Sub

    Private Sub BTN_GET_ACCOUNT_TO_Click(sender As Object, e As EventArgs) Handles BTN_GET_ACCOUNT_TO.Click

        GetAccount()

    End Sub
    Private Sub GetAccount()

        TEMP_GET_ACCOUNT = 2
        frmGetAccount.ShowDialog()

    End Sub
    Private Sub BTN_GET_CUSTOMER_Click(sender As Object, e As EventArgs) Handles BTN_GET_CUSTOMER.Click

        GetCustomer()

    End Sub
    Private Sub GetCustomer()

        ' TEMP_GET_CUSTOMER is set before the modal customer picker opens.
        TEMP_GET_CUSTOMER = 1
        frmGetCustomer.ShowDialog()

    End Sub

    Private Sub ToggleSwitch_CheckedChanged(sender As Object, e As EventArgs) Handles ToggleSwitch.CheckedChanged
        ToggleSwitchShow(ToggleSwitch.Checked)
    End Sub

    Private Sub ToggleSwitchShow(ByVal isEnable As Boolean)
        ' Set password character based on toggle state
        Dim passwordChar As String = If(isEnable, "", "*")

        TXT_TOTAL_IN.PasswordChar = passwordChar
        TXT_TOTAL_OUT.PasswordChar = passwordChar
        TXT_TOTAL_PROFIT.PasswordChar = passwordChar
        TXT_TOTAL_IN_DRAWER.PasswordChar = passwordChar

    End Sub

    Private Sub BTN_GARD_Click(sender As Object, e As EventArgs) Handles BTN_GARD.Click
        frmAccountTypeQuary.ShowDialog()
    End Sub

    Private Sub BTN_SHOW_TRANSACTION_QUARY_Click(sender As Object, e As EventArgs) Handles BTN_SHOW_TRANSACTION_QUARY.Click

        TEMP_TRANSACTION_QUARY = 1

        ' The singleton instance is shown first, and Source is assigned afterwards from
        ' TEMP_TRANSACTION_QUARY cast to ScreenTransitions.
        Dim frmInstance As frmTransactionQuary = FormManager.ShowSingleton(Of frmTransactionQuary)()
        frmInstance.Source = CType(TEMP_TRANSACTION_QUARY, ScreenTransitions)

    End Sub

    Private Sub frmTransaction_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then
            Me.Close() ' إغلاق النموذج عند الضغط على مفتاح Escape
        End If

        ' F5 reloads the form's data through LoadinitData; Escape closes the form.
        If e.KeyCode = Keys.F5 Then
            LoadinitData() ' تحديث البيانات عند الضغط على مفتاح F5
        End If

    End Sub

    Private Sub frmTransaction_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        MyBase.Dispose()
    End Sub

    Private Sub BTN_REST_Click(sender As Object, e As EventArgs) Handles BTN_REST.Click
        ' Resets the search, all three combos, the balance and limit boxes and the inputs, and
        ' leaves edit mode. Clearing searchCriteria drops the last filter.
        searchCriteria = Nothing
        COMBO_ACCOUNT.SelectedIndex = -1
        COMBO_ACCOUNT_FROM_OUT.SelectedIndex = -1
        COMBO_CUSTOMER.SelectedIndex = -1
        TXT_CURRENT_BALANCE_ACCOUNT.Text = "0"
        TXT_CUSTOMER_BALANCE.Text = "0"
        TXT_MONTHLY_LIMIT.Text = "0"
        TXT_CURRENT_BALANCE_ACCOUNT_OUT.Text = "0"
        TXT_MONTHLY_LIMIT_ACCOUNT_OUT.Text = "0"

        ClearInputs()
        SetEditMode(False, False)
    End Sub
    Private Sub MENU_VIEW_TRANSACTION_Click(sender As Object, e As EventArgs) Handles MENU_VIEW_TRANSACTION.Click
        ' Shows the row last stored in selectedRow by a right-click or double-click.
        DataGridTransactionHelper.ShowTransactionDetails(selectedRow)
    End Sub

    Private Sub LAB_FEAAT_Click(sender As Object, e As EventArgs) Handles LAB_FEAAT.Click
        frmDenominationsQuary.ShowDialog()
    End Sub
    Private Sub BTN_OPEN_CALCULATOR_Click(sender As Object, e As EventArgs) Handles BTN_OPEN_CALCULATOR.Click
        Try
            ' If calc.exe cannot be started, the exception text is shown instead.
            Process.Start("calc.exe")
        Catch ex As Exception
            MessageBox.Show("تعذر فتح الآلة الحاسبة: " & ex.Message)
        End Try
    End Sub

    Private Sub MENU_HISTORY_TRANSACTIONS_Click(sender As Object, e As EventArgs) Handles MENU_HISTORY_TRANSACTIONS.Click

        Try

            ' استخرج معلومات العملية
            Dim selectedId = Convert.ToString(selectedRow.Cells("ID").Value)
            Dim transactionId As Object = selectedRow.Cells("ID").Value

            ' The ID is converted with CInt for the history form, and Using disposes the form once
            ' its modal dialog closes.
            Using frm As New frmTransactionHistory(CInt(transactionId))
                frm.ShowDialog()
            End Using

        Catch ex As Exception
            MessageHelper.ShowWarning("خطأ اثناء تحديد العملية التي تريد حذفها " & ex.Message, "تنبيه")

        End Try

    End Sub

    ''' <summary>
    ''' Sums count times face value, pairing txts(i) with values(i) by index, so values needs at
    ''' least as many entries as txts. Val turns non-numeric text into 0, and counts of zero or less
    ''' are skipped. For example, counts 3 and 2 against 200 and 50 give 700.
    ''' </summary>
    Private Function GetDenominationTotal(txts As Guna.UI2.WinForms.Guna2TextBox(), values As Integer()) As Decimal
        Dim total As Decimal = 0
        For i As Integer = 0 To txts.Length - 1
            Dim count As Integer = Val(txts(i).Text)
            If count > 0 Then
                total += CDec(count) * values(i)
            End If
        Next
        Return total
    End Function


    Private Sub BTN_SEARCH_Click(sender As Object, e As EventArgs) Handles BTN_SEARCH.Click

        ' التحقق من اختيار العميل أو الحساب
        If String.IsNullOrWhiteSpace(COMBO_CUSTOMER.Text) Then
            MessageBox.Show("يرجى تحديد العميل أو الحساب أولاً قبل البحث.",
                        "تنبيه",
                        MessageBoxButtons.OK,
                        MessageBoxIcon.Warning)
            Return
        End If
        SearchWithFilter(True)


    End Sub
    ''' <summary>
    ''' isSearchByCustomer is an Object read through CBool. True filters by COMBO_CUSTOMER, False by
    ''' COMBO_ACCOUNT.
    ''' </summary>
    Private Sub SearchWithFilter(Optional isSearchByCustomer As Object = True)
        ' The start bound comes from CustomDayHelper only when ActiveStartDayTime is on; otherwise
        ' it is an empty string. The end bound is DATE_TIME in "yyyy-MM-dd HH:mm:ss" format.
        Dim startDate As String = If(My.Settings.ActiveStartDayTime, CustomDayHelper.GetFormattedStart(), "")
        searchCriteria = New TransactionSearchCriteria(
            "", "", "",
            startDate,
            DATE_TIME.Value.ToString("yyyy-MM-dd HH:mm:ss"), "", "", "", "", "", False, "")

        ' تطبيق الفلاتر بناءً على حالة البحث
        If CBool(isSearchByCustomer) Then
            ' البحث حسب العميل
            searchCriteria.CustomerCode = ChkLike(COMBO_CUSTOMER)

        Else
            searchCriteria.AccountCode = ChkLike(COMBO_ACCOUNT)

        End If

        ' تحميل النتائج
        _viewModelTransaction.LoadFilteredTransactions(searchCriteria)
        ' The grid is rebound to TransactionTable only after LoadFilteredTransactions has filled
        ' it, and the totals are recalculated last from that result.
        Me.DataGridResult.DataSource = _viewModelTransaction.TransactionTable
        UpdateCalculations()


    End Sub

End Class
