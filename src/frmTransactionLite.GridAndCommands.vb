' Handles the grid and command events of the transaction form. A double-clicked grid row is loaded
' back into the entry controls and the form enters edit mode. From there the selected transaction
' can be updated or deleted, and the form also swaps the two account selections and drives the
' discount, profit and SAHB conversion fields. The row picked by a double-click or right-click is
' held in selectedRow, and the delete, view and history menu items read it, so a row must be
' picked before those items run. LoadTransactionDataFromGrid sets the account and customer combos
' first, then the amounts, profit, fee, ID, date and note, and ends with RefreshCustomerBalance
' and SetEditMode. The four SAHB text handlers share the isUpdating flag so that a write into a
' partner box does not bounce back.
Imports Guna.UI2.WinForms

Partial Public Class frmTransactionLite
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Set only while LoadTransactionDataFromGrid assigns the customer combo, so
    ''' COMBO_CUSTOMER_SelectedIndexChanged can tell a row load from a user pick and skip the
    ''' automatic search.
    ''' </summary>
    Private isLoadingTransactionFromGrid As Boolean = False

    ''' <summary>
    ''' Both values are captured before either combo changes, because assigning COMBO_ACCOUNT first
    ''' would lose its old value. RefreshAccount(False) serves COMBO_ACCOUNT and
    ''' RefreshAccount(True) serves COMBO_ACCOUNT_FROM_OUT, the same pairing
    ''' LoadTransactionDataFromGrid uses, and each runs only if the combo accepted the value.
    ''' </summary>
    Private Sub BTN_SWAP_ACCOUNTS_Click(sender As Object, e As EventArgs) Handles BTN_SWAP_ACCOUNTS.Click
        Dim valueAccountIn = COMBO_ACCOUNT.SelectedValue
        Dim valueAccountOut = COMBO_ACCOUNT_FROM_OUT.SelectedValue

        ' ✅ عند فراغ COMBO_ACCOUNT_FROM_OUT
        If valueAccountOut Is Nothing Then
            ' An empty out side means COMBO_ACCOUNT receives nothing, so its balance and limit
            ' boxes are zeroed instead of refreshed.
            TXT_CURRENT_BALANCE_ACCOUNT.Text = "0"
            TXT_MONTHLY_LIMIT.Text = "0"
        Else
            COMBO_ACCOUNT.SelectedValue = valueAccountOut
            If COMBO_ACCOUNT.SelectedValue IsNot Nothing Then
                RefreshAccount(False)
            End If
        End If

        ' ✅ عند فراغ COMBO_ACCOUNT_IN
        If valueAccountIn Is Nothing Then
            TXT_CURRENT_BALANCE_ACCOUNT_OUT.Text = "0"
            TXT_MONTHLY_LIMIT_ACCOUNT_OUT.Text = "0"
        Else
            COMBO_ACCOUNT_FROM_OUT.SelectedValue = valueAccountIn
            If COMBO_ACCOUNT_FROM_OUT.SelectedValue IsNot Nothing Then
                RefreshAccount(True)
            End If
        End If

        ' ✅ ضبط الفهارس إن لزم الأمر
        If valueAccountIn Is Nothing Then
            ' Assigning Nothing was skipped above, so the side that should now be empty would keep
            ' its old selection without this reset. For example, with the in side empty and the
            ' out side set to 5, COMBO_ACCOUNT becomes 5 and COMBO_ACCOUNT_FROM_OUT goes to -1.
            COMBO_ACCOUNT_FROM_OUT.SelectedIndex = -1
        ElseIf valueAccountOut Is Nothing Then
            COMBO_ACCOUNT.SelectedIndex = -1
        End If
    End Sub
    ''' <summary>
    ''' Flips TXT_DISCOUNT.Tag between "add" and "sub" and then reloads the current customer's
    ''' default ratio for the new mode: "add" shows DEFAULT_BUY_RATIO and "sub" shows
    ''' DEFAULT_SELL_RATIO, with a database null read as 0. Writing the text fires
    ''' TXT_DISCOUNT_TextChanged and so UpdateProfit.
    ''' </summary>
    Private Sub BTN_CHANGE_DISCOUNT_Click(sender As Object, e As EventArgs) Handles BTN_CHANGE_DISCOUNT.Click
        ' تغيير وضع الخصم
        If TXT_DISCOUNT.Tag = "add" Then
            TXT_DISCOUNT.Tag = "sub"
            LAB_DISCOUNT_TITLE.Text = "خصم"
        Else
            TXT_DISCOUNT.Tag = "add"
            LAB_DISCOUNT_TITLE.Text = "اضافه"
        End If


        If COMBO_CUSTOMER.SelectedItem IsNot Nothing Then
            Dim row As DataRowView = TryCast(COMBO_CUSTOMER.SelectedItem, DataRowView)
            If row IsNot Nothing Then
                Dim sellRatio As Decimal = If(IsDBNull(row("DEFAULT_SELL_RATIO")), 0, Convert.ToDecimal(row("DEFAULT_SELL_RATIO")))
                Dim buyRatio As Decimal = If(IsDBNull(row("DEFAULT_BUY_RATIO")), 0, Convert.ToDecimal(row("DEFAULT_BUY_RATIO")))

                ' تحديث القيمة حسب الوضع
                TXT_DISCOUNT.Text = If(TXT_DISCOUNT.Tag = "add", buyRatio.ToString("0.##"), sellRatio.ToString("0.##"))


            End If
        End If


    End Sub
    ''' <summary>
    ''' The profit mode lives in TXT_PROFIT.Tag, and any tag other than "NON_CASH" counts as cash,
    ''' so a click from that state switches to non-cash.
    ''' </summary>
    Private Sub BTN_CHANGE_PROFIT_Click(sender As Object, e As EventArgs) Handles BTN_CHANGE_PROFIT.Click
        If TXT_PROFIT.Tag = "NON_CASH" Then
            SetCashProfitMode()
        Else
            SetNonCashProfitMode()
        End If
    End Sub
    ''' <summary>
    ''' Wired to TXT_AMOUNT_IN only, so edits to TXT_AMOUNT_OUT do not recompute profit here.
    ''' </summary>
    Private Sub TXT_AMOUNT_TextChanged(sender As Object, e As EventArgs) Handles TXT_AMOUNT_IN.TextChanged
        UpdateProfit()
    End Sub

    Private Sub BTN_CLOSE_Click(sender As Object, e As EventArgs)
        Close()
    End Sub
    Private Sub TXT_DISCOUNT_KeyDown(sender As Object, e As KeyEventArgs) Handles TXT_DISCOUNT.KeyDown
        ' Enter computes profit as a percentage of the in amount. Amount 1000 with discount 2
        ' gives 20, shown as "20" in add mode and "-20" in sub mode. Both boxes must parse as
        ' Decimal, or a warning appears and TXT_PROFIT is left unchanged. A computed value always
        ' forces cash profit mode.
        If e.KeyCode = Keys.Enter Then
            ' إلغاء الصوت
            e.SuppressKeyPress = True

            Dim discount As Decimal
            Dim amount As Decimal


            If Decimal.TryParse(TXT_DISCOUNT.Text, discount) AndAlso Decimal.TryParse(TXT_AMOUNT_IN.Text, amount) Then
                Dim profit As Decimal = (amount * discount) / 100

                ' Unlike the other Tag checks in this file, this one lowercases first, so "ADD"
                ' also counts as add.
                If TXT_DISCOUNT.Tag.ToString().ToLower() = "add" Then ' ربح
                    TXT_PROFIT.Text = profit.ToString("0.##") ' ربح

                Else ' خصم
                    TXT_PROFIT.Text = (-profit).ToString("0.##") ' خصم
                End If
                SetCashProfitMode()
            Else

                MessageBox.Show("يرجى إدخال قيم صحيحة في الخصم والمبلغ", "تنبيه", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End If
        End If
    End Sub
    Private Sub DataGridResult_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridResult.CellDoubleClick
        ' With a permission object, a row opens for editing only when
        ' cashManager.transactions.edit is True. Without one, the row opens with no check. Header
        ' double-clicks (RowIndex -1) are ignored on both paths.
        If MControl.currentUser.UserPermissions IsNot Nothing Then
            If MControl.currentUser.UserPermissions.cashManager.transactions.edit = True Then

                If e.RowIndex >= 0 Then
                    selectedRow = DataGridResult.Rows(e.RowIndex)

                    LoadTransactionDataFromGrid(selectedRow, True) ' true = edit mode
                End If
            End If
        Else
            If e.RowIndex >= 0 Then
                selectedRow = DataGridResult.Rows(e.RowIndex)

                LoadTransactionDataFromGrid(selectedRow, True) ' true = edit mode
            End If
        End If


    End Sub
    ''' <summary>
    ''' Both combos are cleared first so that a side with no code stays empty rather than showing
    ''' the previous selection. A database-null code marks a side as absent, and a row with both
    ''' codes is loaded as a transfer with both sides refreshed. The amount box is chosen from
    ''' TRANSACTION_TYPE when the grid has that column, and otherwise from which codes are present.
    ''' </summary>
    Public Sub LoadTransactionDataFromGrid(selectedRow As DataGridViewRow, isEditMode As Boolean)
        ' 🔹 استخراج أكواد الحسابات
        ' 🔹 أكواد الحسابات
        Dim codeIn As Object = selectedRow.Cells("ACCOUNT_IN_CODE").Value
        Dim codeOut As Object = selectedRow.Cells("ACCOUNT_OUT_CODE").Value

        ' 🔹 تنظيف العمليات
        COMBO_ACCOUNT.SelectedIndex = -1
        COMBO_ACCOUNT_FROM_OUT.SelectedIndex = -1

        ' 🔹 تحديد الحالة
        Dim hasIn = codeIn IsNot DBNull.Value
        ' Only DBNull counts as missing, so a cell value of Nothing would be treated as present.
        Dim hasOut = codeOut IsNot DBNull.Value

        If hasIn AndAlso hasOut Then
            ' ✅ حالة التحويل الداخلي
            COMBO_ACCOUNT.SelectedValue = codeIn
            COMBO_ACCOUNT_FROM_OUT.SelectedValue = codeOut
            RefreshAccount(True)
            RefreshAccount(False)

        ElseIf hasIn Then
            ' ✅ عملية داخلة فقط
            COMBO_ACCOUNT.SelectedValue = codeIn
            RefreshAccount(False)

        ElseIf hasOut Then
            ' ✅ عملية خارجة فقط
            COMBO_ACCOUNT_FROM_OUT.SelectedValue = codeOut
            RefreshAccount(True)

        End If

        Try
            ' The flag is cleared in Finally so that an exception while selecting the customer
            ' cannot leave the automatic customer search switched off.
            isLoadingTransactionFromGrid = True
            COMBO_CUSTOMER.SelectedValue = selectedRow.Cells("CUSTOMER_CODE").Value
        Finally
            isLoadingTransactionFromGrid = False
        End Try
        ' === بناءً على نوع العملية ===


        Dim isIncoming As Boolean = False
        Dim isOutgoing As Boolean = False

        ' Type 1 is incoming and type 2 outgoing. Any other value, including 3 and a database null
        ' read as 0, leaves both flags false and the amount goes into TXT_AMOUNT_IN below.
        If selectedRow.DataGridView.Columns.Contains("TRANSACTION_TYPE") Then
            Dim typeObj = selectedRow.Cells("TRANSACTION_TYPE").Value
            Dim type As Integer = If(typeObj Is DBNull.Value, 0, Convert.ToInt32(typeObj))

            isIncoming = (type = 1)
            isOutgoing = (type = 2)
        Else
            ' fallback عند عدم وجود الحقل في الشبكة
            isIncoming = hasIn AndAlso Not hasOut
            ' Without the column, a row with both codes or with neither is neither incoming nor
            ' outgoing.
            isOutgoing = hasOut AndAlso Not hasIn
        End If

        ' === المبلغ ===
        Dim amount As Decimal = 0
        Dim amountObj = selectedRow.Cells("AMOUNT").Value
        ' A value that does not parse leaves amount at 0, because TryParse writes 0 when it fails.
        If amountObj IsNot DBNull.Value Then Decimal.TryParse(amountObj.ToString(), amount)

        If isIncoming Then
            TXT_AMOUNT_IN.Text = amount.ToString("0.00")
            TXT_AMOUNT_OUT.Clear()
        ElseIf isOutgoing Then
            TXT_AMOUNT_OUT.Text = amount.ToString("0.00")
            TXT_AMOUNT_IN.Clear()
        Else
            '  في حالة النوع غير معروف، نحمله كعملية داخلية
            TXT_AMOUNT_IN.Text = amount.ToString("0.00")
            TXT_AMOUNT_OUT.Clear()
        End If

        ' === الربح ===
        Dim isCashProfit As Boolean = False
        ' A grid without IS_CASH_PROFIT loads every row as non-cash profit.
        If selectedRow.DataGridView.Columns.Contains("IS_CASH_PROFIT") Then
            isCashProfit = Convert.ToBoolean(selectedRow.Cells("IS_CASH_PROFIT").Value)
        End If

        Dim profit As Decimal = 0

        ' Cash profit reads PROFIT. Non-cash profit prefers PROFIT_ACCOUNT_IN and falls back to
        ' PROFIT when the grid lacks that column.
        If isCashProfit Then
            Dim profitObj = selectedRow.Cells("PROFIT").Value
            If profitObj IsNot DBNull.Value Then Decimal.TryParse(profitObj.ToString(), profit)
        Else
            If selectedRow.DataGridView.Columns.Contains("PROFIT_ACCOUNT_IN") Then
                Dim profitObj = selectedRow.Cells("PROFIT_ACCOUNT_IN").Value
                If profitObj IsNot DBNull.Value Then Decimal.TryParse(profitObj.ToString(), profit)
            Else
                Dim profitObj = selectedRow.Cells("PROFIT").Value
                If profitObj IsNot DBNull.Value Then Decimal.TryParse(profitObj.ToString(), profit)
            End If
        End If

        ' The drawer total this transaction moved when saved, by the signs of
        ' AddOrUpdatedTransaction. A transfer's cash flags are read here, as the combos load theirs
        ' in the background.
        Dim isCash = Function(code As Object) CBool(_viewModelTransaction.FetchAccountData(CInt(code)).Rows(0)("IS_CASH_ACCOUNT"))
        ' Short-circuiting means isCash is evaluated only for rows that are not outgoing and have
        ' both codes, so single-account rows never fetch account data. Only incoming rows and
        ' transfers into a non-cash account from a cash account add to the drawer. For example, an
        ' incoming 500 with PROFIT 20 gives 480, and an outgoing 500 with PROFIT 20 gives -520.
        Dim addsToDrawer = isIncoming OrElse (Not isOutgoing AndAlso hasIn AndAlso hasOut AndAlso Not isCash(codeIn) AndAlso isCash(codeOut))
        editedDrawerEffect = If(addsToDrawer, amount, -amount) - Convert.ToDecimal(selectedRow.Cells("PROFIT").Value)

        ' A zero profit leaves the box blank instead of showing 0.00.
        TXT_PROFIT.Text = If(profit = 0, "", profit.ToString("0.00"))

        ' تفعيل وضع الربح المناسب
        If isCashProfit Then
            SetCashProfitMode()
        Else
            SetNonCashProfitMode()
        End If
        ' === بند نقل فقط ===
        If isOutgoing Then
            ' The out fee is loaded only for outgoing rows, and every other type clears the box.
            TXT_ACCOUNT_OUT_FEE.Text = selectedRow.Cells("ACCOUNT_OUT_FEE").Value.ToString()
        Else
            TXT_ACCOUNT_OUT_FEE.Text = ""
        End If

        '  ID العملية المحددة
        selectedIdTransaction = selectedRow.Cells("ID").Value
        DATE_TIME.Value = Convert.ToDateTime(selectedRow.Cells("CREATED_AT").Value)
        TXT_NOTE.Text = selectedRow.Cells("NOTES").Value.ToString()

        ' The customer balance is refreshed only after the customer combo has been set above.
        ' SetEditMode then receives whether the row is a two-account transfer.
        RefreshCustomerBalance()

        'تحديد وضع التعديل
        SetEditMode(isEditMode, hasIn AndAlso hasOut)

    End Sub
    ''' <summary>
    ''' An update needs exactly one selected account, detected by SelectedIndex not being -1. Both
    ''' or neither are rejected with a warning before anything is saved, so a loaded transfer must
    ''' have one side cleared first. The chosen side goes to AddOrUpdatedTransaction with the other
    ''' side as Nothing, and then the form leaves edit mode and clears its inputs.
    ''' </summary>
    Private Sub BTN_UPDATE_Click(sender As Object, e As EventArgs) Handles BTN_UPDATE.Click
        ' اختيار حساب من ComboBox وتحقق من عدم الاختيار
        Dim selectedAccountIn As Integer?
        If COMBO_ACCOUNT.SelectedIndex <> -1 Then
            selectedAccountIn = Convert.ToInt32(COMBO_ACCOUNT.SelectedValue)
        Else
            selectedAccountIn = Nothing
        End If

        Dim selectedAccountOut As Integer?
        If COMBO_ACCOUNT_FROM_OUT.SelectedIndex <> -1 Then
            selectedAccountOut = Convert.ToInt32(COMBO_ACCOUNT_FROM_OUT.SelectedValue)
        Else
            selectedAccountOut = Nothing
        End If

        ' التحقق من أنك في وضع التعديل ولم تقم بتغيير الحساب
        If selectedAccountIn.HasValue AndAlso selectedAccountOut.HasValue Then
            ' إذا تم اختيار كلا الحسابين في وضع التعديل، لا يمكن إجراء التحديث
            MessageHelper.ShowWarning("في وضع التعديل: اختر حساب داخل أو حساب خارج فقط، لا يمكن تعديل الاثنين معًا.", "تنبيه")
            Exit Sub
        ElseIf Not selectedAccountIn.HasValue AndAlso Not selectedAccountOut.HasValue Then
            ' في حالة عدم اختيار حساب في وضع التعديل، لا يمكن إجراء التحديث
            MessageHelper.ShowWarning("يرجى اختيار حساب داخل أو حساب خارج للتعديل.", "تنبيه")
            Exit Sub
        Else


            ' في حالة التعديل على الحساب الداخل
            If selectedAccountIn.HasValue Then
                AddOrUpdatedTransaction(selectedAccountIn, Nothing, True)
            ElseIf selectedAccountOut.HasValue Then
                ' في حالة التعديل على الحساب الخارج
                AddOrUpdatedTransaction(Nothing, selectedAccountOut, True)
            End If

            SetEditMode(False, False)
            ClearInputs()

        End If


    End Sub
    ''' <summary>
    ''' Clears the in account and zeroes its two boxes directly, with no RefreshAccount call.
    ''' </summary>
    Private Sub BTN_CLEAN_ACCOUNT_1_Click(sender As Object, e As EventArgs) Handles BTN_CLEAN_ACCOUNT_1.Click
        COMBO_ACCOUNT.SelectedIndex = -1
        TXT_MONTHLY_LIMIT.Text = "0"
        TXT_CURRENT_BALANCE_ACCOUNT.Text = "0"
    End Sub
    ''' <summary>
    ''' Same reset for the out side.
    ''' </summary>
    Private Sub BTN_CLEAN_ACCOUNT_2_Click(sender As Object, e As EventArgs) Handles BTN_CLEAN_ACCOUNT_2.Click
        COMBO_ACCOUNT_FROM_OUT.SelectedIndex = -1
        TXT_MONTHLY_LIMIT_ACCOUNT_OUT.Text = "0"
        TXT_CURRENT_BALANCE_ACCOUNT_OUT.Text = "0"
    End Sub
    Private Sub MENU_DELETE_Click(sender As Object, e As EventArgs) Handles MENU_DELETE.Click

        Try
            ' If no row has been picked, or a cell cannot be converted, the exception lands in the
            ' Catch below and is shown as a warning. Cancelling the confirmation returns before
            ' any history entry or data change.
            Dim selectedAccountID As String = Convert.ToString(selectedRow.Cells("ID").Value)
            Dim idObj As Object = selectedRow.Cells("ID").Value
            Dim customerName As String = selectedRow.Cells("CUSTOMER_NAME").Value.ToString()
            Dim transactionType As String = GetTransactionTypeText(selectedRow.Cells("TRANSACTION_TYPE").Value)
            Dim amount As Decimal = Convert.ToDecimal(selectedRow.Cells("AMOUNT").Value)

            ' ✅ تأكيد الحذف
            If Not TransactionConfirmationHelper.ConfirmDelete(CInt(idObj), customerName, transactionType, amount) Then
                Return
            End If


            ' ✅ حفظ السجل قبل الحذف
            _historyViewModel.LogDeleted(CInt(idObj), CInt(currentUser.UserId))

            ' ✅ تنفيذ الحذف
            Dim result = _viewModelTransaction.DeleteTransaction(CInt(idObj))
            ' The history entry above is written before the delete because LogDeleted reads the
            ' row that the delete removes. Denominations are removed only after a successful delete.
            If result.IsSuccess Then
                ' ✅ حذف الفئات المرتبطة بالحركة
                _denominationViewModel.DeleteDenominations(CInt(idObj))

                ' The loaded transaction no longer exists, so the form leaves edit mode and clears
                ' its fields.
                MessageBox.Show("تم حذف العملية بنجاح.", "نجاح", MessageBoxButtons.OK, MessageBoxIcon.Information)

                ' إعادة تعيين الحقول بعد الحذف
                SetEditMode(False, False)
                ClearInputs()
            Else
                ' On failure the denominations are kept and the form stays in its current mode.
                MessageHelper.ShowError(result.Message, "خطأ")
            End If

        Catch ex As Exception
            MessageHelper.ShowWarning("خطأ اثناء تحديد العملية التي تريد حذفها " & ex.Message, "تنبيه")
        End Try


    End Sub
    ''' <summary>
    ''' A right-click makes the cell's row both the visible selection and selectedRow, so the view,
    ''' history and delete menu items act on the row under the pointer. Header clicks (index -1) are
    ''' ignored.
    ''' </summary>
    Private Sub DataGridResult_CellMouseClick(sender As Object, e As DataGridViewCellMouseEventArgs) Handles DataGridResult.CellMouseClick
        If e.Button = MouseButtons.Right Then
            Dim rowIndex As Integer = e.RowIndex
            Dim colIndex As Integer = e.ColumnIndex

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
    ''' Labels for the delete confirmation. Values 1, 2 and 3 have their own text, and anything else
    ''' gets the unknown label.
    ''' </summary>
    Private Function GetTransactionTypeText(transactionType As Integer) As String
        Select Case transactionType
            Case 1
                Return "عملية داخلة"
            Case 2
                Return "عملية خارجة"
            Case 3
                Return "تحويل داخلي"
            Case Else
                Return "غير معروف"
        End Select
    End Function
    ''' <summary>
    ''' Writing TXT_OUT_SAHB_CASH fires its handler, which would write back into this box; the
    ''' shared isUpdating flag makes that nested call return at once. Out is in times
    ''' My.Settings.SAHB_CASH with two decimals. The difference is assigned without a format, so it
    ''' shows all of its Decimal digits. Text that does not parse zeroes only the difference and
    ''' leaves the out box unchanged.
    ''' </summary>
    Private Sub TXT_IN_SAHB_CASH_TextChanged(sender As Object, e As EventArgs) Handles TXT_IN_SAHB_CASH.TextChanged
        If isUpdating Then Return
        isUpdating = True
        Dim val As Decimal
        If Decimal.TryParse(TXT_IN_SAHB_CASH.Text, val) Then
            Dim converted As Decimal = val * My.Settings.SAHB_CASH
            TXT_OUT_SAHB_CASH.Text = converted.ToString("F2")
            TXT_DIFF_SAHB_CASH.Text = val - converted ' الفرق هنا موجب لأن التحويل سينخفض 
        Else
            TXT_DIFF_SAHB_CASH.Text = "0"

        End If
        isUpdating = False
    End Sub
    ''' <summary>
    ''' Inverse of the handler above: in is out divided by SAHB_CASH, and a zero rate gives 0
    ''' instead of dividing. With a rate of 2, for example, out 100 gives in 50 and a difference of
    ''' -50. Text that does not parse zeroes both the in box and the difference.
    ''' </summary>
    Private Sub TXT_OUT_SAHB_CASH_TextChanged(sender As Object, e As EventArgs) Handles TXT_OUT_SAHB_CASH.TextChanged
        If isUpdating Then Return
        isUpdating = True

        Dim val As Decimal
        If Decimal.TryParse(TXT_OUT_SAHB_CASH.Text, val) Then
            Dim converted As Decimal = 0

            If My.Settings.SAHB_CASH <> 0 Then
                converted = val / My.Settings.SAHB_CASH
            End If

            TXT_IN_SAHB_CASH.Text = converted.ToString("F2")
            TXT_DIFF_SAHB_CASH.Text = converted - val ' الفرق هنا موجب لأن التحويل سيرتفع
        Else
            TXT_IN_SAHB_CASH.Text = "0"
            TXT_DIFF_SAHB_CASH.Text = "0"
        End If

        isUpdating = False
    End Sub
    ''' <summary>
    ''' Same scheme as the cash pair, using My.Settings.SAHB_VISA.
    ''' </summary>
    Private Sub TXT_IN_SAHB_VISA_TextChanged(sender As Object, e As EventArgs) Handles TXT_IN_SAHB_VISA.TextChanged
        If isUpdating Then Return
        isUpdating = True
        Dim val As Decimal
        If Decimal.TryParse(TXT_IN_SAHB_VISA.Text, val) Then
            Dim converted As Decimal = val * My.Settings.SAHB_VISA
            TXT_OUT_SAHB_VISA.Text = converted.ToString("F2")
            TXT_DIFF_SAHB_VISA.Text = val - converted ' 25000 - 50000 = -25000
        Else
            TXT_DIFF_SAHB_VISA.Text = "0"


        End If

        isUpdating = False
    End Sub
    ''' <summary>
    ''' Mirrors the cash inverse handler, with the same zero-rate guard.
    ''' </summary>
    Private Sub TXT_OUT_SAHB_VISA_TextChanged(sender As Object, e As EventArgs) Handles TXT_OUT_SAHB_VISA.TextChanged
        If isUpdating Then Return
        isUpdating = True
        Dim val As Decimal
        If Decimal.TryParse(TXT_OUT_SAHB_VISA.Text, val) Then
            Dim converted As Decimal = 0

            If My.Settings.SAHB_VISA <> 0 Then
                converted = val / My.Settings.SAHB_VISA
            End If

            TXT_IN_SAHB_VISA.Text = converted.ToString("F2")

            TXT_DIFF_SAHB_VISA.Text = converted - val ' 25000 - 50000 = -25000
        Else
            TXT_IN_SAHB_VISA.Text = "0"
            TXT_DIFF_SAHB_VISA.Text = "0"
        End If
        isUpdating = False

    End Sub

    ''' <summary>
    ''' TEMP_GET_ACCOUNT is set before the modal dialog opens: 1 here and 2 in GetAccount. That
    ''' value is the only difference between the two account buttons.
    ''' </summary>
    Private Sub BTN_GET_ACCOUNT_Click(sender As Object, e As EventArgs) Handles BTN_GET_ACCOUNT.Click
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
        TEMP_GET_CUSTOMER = 1
        frmGetCustomer.ShowDialog()
    End Sub

    Private Sub ToggleSwitch_CheckedChanged(sender As Object, e As EventArgs) Handles ToggleSwitch.CheckedChanged
        ToggleSwitchShow(ToggleSwitch.Checked)
    End Sub
    ''' <summary>
    ''' Checked shows the four totals, and unchecked masks them with "*". The empty string converts
    ''' to the null Char, which turns masking off.
    ''' </summary>
    Private Sub ToggleSwitchShow(ByVal isEnable As Boolean)
        Dim show As String = If(isEnable, "", "*")
        TXT_TOTAL_IN.PasswordChar = show
        TXT_TOTAL_OUT.PasswordChar = show
        TXT_TOTAL_PROFIT.PasswordChar = show
        TXT_TOTAL_IN_DRAWER.PasswordChar = show
    End Sub
    Private Sub BTN_GARD_Click(sender As Object, e As EventArgs)
        frmAccountTypeQuary.ShowDialog()

    End Sub
    Private Sub BTN_SHOW_TRANSACTION_QUARY_Click(sender As Object, e As EventArgs)
        TEMP_TRANSACTION_QUARY = 1
        Dim frm = FormManager.ShowSingleton(Of frmTransactionQuary)()
        frm.Source = CType(TEMP_TRANSACTION_QUARY, ScreenTransitions)
    End Sub
    ''' <summary>
    ''' Escape closes the form, and F5 reloads the data through LoadinitData.
    ''' </summary>
    Private Sub frmTransaction_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then
            Me.Close()
        End If

        If e.KeyCode = Keys.F5 Then
            LoadinitData()
        End If

    End Sub
    Private Sub frmTransaction_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        Me.Dispose()

    End Sub
    ''' <summary>
    ''' Reset drops the stored searchCriteria, clears all three combos and zeroes the balance and
    ''' limit boxes, then clears the inputs and leaves edit mode.
    ''' </summary>
    Private Sub BTN_REST_Click(sender As Object, e As EventArgs) Handles BTN_REST.Click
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
    ''' <summary>
    ''' Acts on selectedRow, the row most recently right-clicked or double-clicked.
    ''' </summary>
    Private Sub MENU_VIEW_TRANSACTION_Click(sender As Object, e As EventArgs) Handles MENU_VIEW_TRANSACTION.Click
        DataGridTransactionHelper.ShowTransactionDetails(selectedRow)
    End Sub
    Private Sub BTN_OPEN_CALCULATOR_Click(sender As Object, e As EventArgs)
        Try
            ' تشغيل الآلة الحاسبة (calc.exe على ويندوز)
            Process.Start("calc.exe")
        Catch ex As Exception
            MessageBox.Show("تعذر فتح الآلة الحاسبة: " & ex.Message)
        End Try
    End Sub
    Private Sub MENU_HISTORY_TRANSACTIONS_Click(sender As Object, e As EventArgs) Handles MENU_HISTORY_TRANSACTIONS.Click
        Try
            ' The Using block disposes the history dialog once it closes. A missing selection or a
            ' bad ID is reported through the Catch below.
            Dim selectedAccountID As String = Convert.ToString(selectedRow.Cells("ID").Value)
            Dim idObj As Object = selectedRow.Cells("ID").Value
            Using historyForm As New frmTransactionHistory(CInt(idObj))
                historyForm.ShowDialog()
            End Using

        Catch ex As Exception
            MessageHelper.ShowWarning("خطأ اثناء تحديد العملية التي تريد حذفها " & ex.Message, "تنبيه")
        End Try
    End Sub

    Private Sub chk_print_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub COMBO_ACCOUNT_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles COMBO_ACCOUNT.SelectedIndexChanged

    End Sub
    ''' <summary>
    ''' Sums count times face value over parallel arrays, where txts(i) holds the count for
    ''' values(i). Val reads the leading number, so blank or non-numeric text gives 0, and zero or
    ''' negative counts are skipped. For example, counts 2 and 3 with values 50 and 10 give 130.
    ''' values must be at least as long as txts.
    ''' </summary>
    Private Function GetDenominationTotal(txts As Guna2TextBox(), values As Integer()) As Decimal
        Dim total As Decimal = 0
        For i = 0 To txts.Length - 1
            Dim count As Integer = Val(txts(i).Text)
            If count > 0 Then
                total += count * values(i)
            End If
        Next
        Return total
    End Function
    Private Sub BTN_SEARCH_Click(sender As Object, e As EventArgs) Handles BTN_SEARCH.Click


        ' ✅ تحقق أن حقل العميل ليس فارغًا
        If String.IsNullOrWhiteSpace(COMBO_CUSTOMER.Text) Then
            ' The search filters by customer, so it refuses to run while the customer combo text
            ' is blank.
            MessageBox.Show("يرجى تحديد العميل أو الحساب أولاً قبل البحث.", "تنبيه", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)

            Exit Sub
        End If
        ' ✅ هنا ننفذ البحث
        SearchWithFilter(True)


    End Sub
    Private Sub SearchWithFilter(Optional ByVal isSearchByCustomer As Object = True)
        ' The first date argument is the formatted custom start when ActiveStartDayTime is on, and
        ' an empty string otherwise. The second is DATE_TIME formatted as yyyy-MM-dd HH:mm:ss.
        Dim startDayFormated As String = If(My.Settings.ActiveStartDayTime, CustomDayHelper.GetFormattedStart(), "")

        ' إنشاء كائن البحث
        searchCriteria = New TransactionSearchCriteria("", "", "", startDayFormated, DATE_TIME.Value.ToString("yyyy-MM-dd HH:mm:ss"), "", "", "", "", "", False, "")
        ' Only one code filter is set per search, through ChkLike on the chosen combo. The new
        ' criteria replace searchCriteria, which BTN_REST_Click clears.
        If isSearchByCustomer Then
            searchCriteria.CustomerCode = ChkLike(COMBO_CUSTOMER)
        Else
            searchCriteria.AccountCode = ChkLike(COMBO_ACCOUNT)
        End If

        ' تحميل البيانات من ViewModel
        _viewModelTransaction.LoadFilteredTransactions(searchCriteria)


        ' عرض البيانات في الجدول
        DataGridResult.DataSource = _viewModelTransaction.TransactionTable

        ' تحديث الإحصائيات
        UpdateCalculations()

    End Sub
    Private Sub COMBO_CUSTOMER_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles COMBO_CUSTOMER.SelectedIndexChanged

        ' تخطي أول استدعاء
        If Not isComboCustomerInitialized Then
            Return
        End If
        If COMBO_CUSTOMER.SelectedItem Is Nothing Then
            Return
        End If

        Dim row As DataRowView = TryCast(COMBO_CUSTOMER.SelectedItem, DataRowView)
        If row Is Nothing Then
            Return
        End If

        ' 🟡 استخراج نسب الخصم والصرف
        Dim sellRatio As Decimal = If(IsDBNull(row("DEFAULT_SELL_RATIO")), 0D, Convert.ToDecimal(row("DEFAULT_SELL_RATIO")))
        Dim buyRatio As Decimal = If(IsDBNull(row("DEFAULT_BUY_RATIO")), 0D, Convert.ToDecimal(row("DEFAULT_BUY_RATIO")))

        ' 🔁 تحديد نوع الخصم تلقائيًا وتحديث الواجهة
        If buyRatio <> 0 AndAlso sellRatio = 0 Then
            TXT_DISCOUNT.Tag = "add"
            LAB_DISCOUNT_TITLE.Text = "اضافه"
        ElseIf sellRatio <> 0 AndAlso buyRatio = 0 Then
            TXT_DISCOUNT.Tag = "sub"
            LAB_DISCOUNT_TITLE.Text = "خصم"
        Else
            ' fallback عند وجود قيمتين أو عدم وجود قيم إطلاقًا
            TXT_DISCOUNT.Tag = "sub"
            LAB_DISCOUNT_TITLE.Text = "خصم"

        End If
        TXT_DISCOUNT.Text = If(TXT_DISCOUNT.Tag = "add", buyRatio.ToString("0.##"), sellRatio.ToString("0.##"))

        ' The search runs only for a real selection, not while a grid row is being loaded, and only
        ' when ActiveAutoSearchTransactionCustomer is on.
        If COMBO_CUSTOMER.SelectedIndex <> -1 AndAlso Not isLoadingTransactionFromGrid AndAlso My.Settings.ActiveAutoSearchTransactionCustomer Then
            SearchWithFilter(True)

        End If


    End Sub
    ''' <summary>
    ''' Here a sell ratio alone gives "add", a buy ratio alone gives "sub", and both or neither give
    ''' "sub".
    ''' </summary>
    Private Sub SetDiscountTypeAuto(ByVal buyRatio As Decimal, ByVal sellRatio As Decimal)
        If sellRatio <> 0 AndAlso buyRatio = 0 Then
            TXT_DISCOUNT.Tag = "add"
            LAB_DISCOUNT_TITLE.Text = "اضافه"
        ElseIf buyRatio <> 0 AndAlso sellRatio = 0 Then
            TXT_DISCOUNT.Tag = "sub"
            LAB_DISCOUNT_TITLE.Text = "خصم"
        Else
            ' fallback عند وجود قيمتين أو عدم وجود قيم إطلاقًا
            TXT_DISCOUNT.Tag = "sub"
            LAB_DISCOUNT_TITLE.Text = "خصم"
        End If
    End Sub

    ''' <summary>
    ''' Returns without change when the Tag is Nothing or blank. In this method "add" shows the sell
    ''' ratio and "sub" the buy ratio, and any other tag leaves the text as it is.
    ''' </summary>
    Private Sub UpdateDiscountValue(ByVal buyRatio As Decimal, ByVal sellRatio As Decimal)

        If String.IsNullOrWhiteSpace(TXT_DISCOUNT.Tag?.ToString()) Then Exit Sub

        If TXT_DISCOUNT.Tag.ToString() = "add" Then
            TXT_DISCOUNT.Text = sellRatio.ToString("0.##")
        ElseIf TXT_DISCOUNT.Tag.ToString() = "sub" Then
            TXT_DISCOUNT.Text = buyRatio.ToString("0.##")
        End If

    End Sub

    ''' <summary>
    ''' Every discount text change, including writes from the mode toggle and from the customer
    ''' selection, recomputes profit.
    ''' </summary>
    Private Sub TXT_DISCOUNT_TextChanged(sender As Object, e As EventArgs) Handles TXT_DISCOUNT.TextChanged
        UpdateProfit()
    End Sub
End Class
