' Computes profit and the Mizan balance from the amount boxes, filters a customer combo as the
' user types, saves a two-sided transfer and loads account details in the background. Each amount
' or profit edit ends in RecalcProfitAndMizan, which can edit TXT_PROFIT itself, so a flag stops
' it from running inside itself. LoadAccountDetails gives every request a number per combo, so
' only the newest result for that combo changes the controls. The both-sides save keeps a copy of
' the inputs, saves the out leg, puts the inputs back, then saves the in leg.
Imports System.Data.SqlClient

Partial Public Class frmTransactionLite
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Plain copies of the transaction's input values, one field for each control value, with no
    ''' behaviour of its own.
    ''' </summary>
    Private Class TxFormState
        Public CustomerValue As Object
        Public AmountInText As String
        Public AmountOutText As String
        Public ProfitText As String
        Public ProfitTag As Object
        Public OutFeeText As String
        Public NoteText As String
        Public DateValue As Date
        Public AccountInValue As Object
        Public AccountOutValue As Object
    End Class

    ''' <summary>
    ''' A counter for each combo. Every LoadAccountDetails call raises it, and a fetch whose number
    ''' is no longer the latest for its combo is ignored.
    ''' </summary>
    Private ReadOnly _accountLoadVersion As New Dictionary(Of ComboBox, Integer)


    ''' <summary>
    ''' Profit is a percentage of the amount in. A positive discount is used first: 200 with
    ''' discount 5 and Tag "sub" gives -10. With no discount, ProfitPercentage 2.5 on 200 gives 5.
    ''' If the amount in does not parse, profit is "0".
    ''' </summary>
    Private Sub UpdateProfit()

        Dim amountIn As Decimal
        If Not Decimal.TryParse(TXT_AMOUNT_IN.Text, amountIn) Then
            TXT_PROFIT.Text = "0"
            Exit Sub
        End If

        Dim discountVal As Decimal
        Dim hasDiscount As Boolean = Decimal.TryParse(TXT_DISCOUNT.Text, discountVal) AndAlso discountVal > 0
        Dim profit As Decimal = 0

        If hasDiscount Then
            ' An empty Tag means add. The Tag is lower-cased, so "SUB" also subtracts, and any
            ' other value adds.
            Dim mode As String = If(String.IsNullOrWhiteSpace(TXT_DISCOUNT.Tag?.ToString()),
                                "add",
                                TXT_DISCOUNT.Tag.ToString().ToLower())


            profit = amountIn * discountVal / 100

            If mode = "sub" Then profit = -profit

            ' Any positive discount switches the form to cash profit mode.
            SetCashProfitMode()

        Else

            If ProfitPercentage > 0 Then
                profit = amountIn * ProfitPercentage / 100
            End If

        End If

        ' "0.##" drops trailing zeros, so 10.50 is shown as "10.5".
        TXT_PROFIT.Text = profit.ToString("0.##")
    End Sub
    Protected Overrides Function ProcessCmdKey(ByRef msg As System.Windows.Forms.Message, ByVal keyData As System.Windows.Forms.Keys) As Boolean
        ' F5 reloads the customer, and returning True uses up the key so no other control gets it.
        Select Case keyData
            ' F5 لاسترجاع البيانات
            Case Keys.F5
                Call GetCustomer()


                Return True

        End Select

        ' للسماح للتحكم الافتراضي بالتعامل مع المفاتيح الأخرى
        Return MyBase.ProcessCmdKey(msg, keyData)
    End Function

    Private Sub BTN_SEARCH_ACCOUNT_Click(sender As Object, e As EventArgs) Handles BTN_SEARCH_ACCOUNT.Click
        ' Only blank text is refused. Non-blank text that matches no item still goes on to the
        ' search.
        If String.IsNullOrWhiteSpace(COMBO_ACCOUNT.Text) Then
            MessageBox.Show("يرجى تحديد الحساب أولاً قبل البحث.", "تنبيه",
                        MessageBoxButtons.OK, MessageBoxIcon.Warning)

            Exit Sub
        End If
        SearchWithFilter(False)
    End Sub
    ''' <summary>
    ''' The combo is bound to the shared bs. Typing restarts searchTimer, so the filter runs only
    ''' after a pause in typing.
    ''' </summary>
    Public Sub AttachLiveSearch(combo As ComboBox, dt As DataTable)
        bs.DataSource = dt


        combo.DataSource = bs
        combo.DisplayMember = "CUSTOMER_NAME"
        combo.ValueMember = "CUSTOMER_CODE"


        combo.DropDownStyle = ComboBoxStyle.DropDown
        combo.AutoCompleteMode = AutoCompleteMode.None
        combo.IntegralHeight = False
        combo.MaxDropDownItems = 20

        AddHandler searchTimer.Tick,
        Sub()
            searchTimer.Stop()
            ' Filtering bs leaves the DataTable whole, so clearing the term brings every row back.
            ApplyFilter(combo.Text) ' ← البحث عبر الـ Filter بدل تغيير DataTable
            If combo.Focused Then
                combo.DroppedDown = True
                ' The caret goes to the end so opening the list does not leave text selected for
                ' the next key press to replace.
                combo.SelectionStart = combo.Text.Length
                combo.SelectionLength = 0
            End If
        End Sub

        AddHandler combo.TextChanged,
                   Sub()
                       searchTimer.Stop()
                       searchTimer.Start()
                   End Sub
        AddHandler combo.KeyDown,
                   Sub(s, e)
                       ' Enter takes the first filtered item while the list is open. Setting
                       ' Handled stops the default Enter action.
                       If e.KeyCode = Keys.Enter Then
                           If combo.DroppedDown AndAlso combo.Items.Count > 0 Then
                               combo.SelectedIndex = 0
                               combo.DroppedDown = False
                           End If
                           e.Handled = True
                       End If
                   End Sub
    End Sub

    ''' <summary>
    ''' A blank term removes the filter. Otherwise it matches rows whose name or phone number
    ''' contains the term. CONVERT lets a phone column that is not text still be matched with LIKE.
    ''' </summary>
    Private Sub ApplyFilter(term As String)
        If String.IsNullOrWhiteSpace(term) Then
            bs.RemoveFilter()
            Return
        End If

        term = term.Trim()
        Dim esc = EscapeLikeValue(term)

        bs.Filter =
            $"CONVERT(CUSTOMER_NAME, 'System.String') LIKE '%{esc}%' OR " &
            $"CONVERT(CUSTOMER_PHONE_NUMBER, 'System.String') LIKE '%{esc}%'"
    End Sub


    Private Sub BTN_SAVE_TRANSACTION_BOTH_Click(sender As Object, e As EventArgs) Handles BTN_SAVE_TRANSACTION_BOTH.Click

        ' Both sides must have an account before anything is saved.
        If COMBO_ACCOUNT.SelectedValue Is Nothing OrElse
       COMBO_ACCOUNT_FROM_OUT.SelectedValue Is Nothing Then

            MessageHelper.ShowWarning("يرجى اختيار الحساب الداخل والحساب الخارج", "تنبيه")
            Exit Sub
        End If


        ' The same account on both sides is refused.
        If COMBO_ACCOUNT.SelectedValue = COMBO_ACCOUNT_FROM_OUT.SelectedValue Then
            MessageHelper.ShowWarning("يرجى اختيار حساب مختلف", "تنبيه")
            Exit Sub
        End If


        Dim accountInValue As Integer = Convert.ToInt32(COMBO_ACCOUNT.SelectedValue)
        Dim accountOutValue As Integer = Convert.ToInt32(COMBO_ACCOUNT_FROM_OUT.SelectedValue)


        ' The first save uses only the out account and the second only the in account. Putting the
        ' inputs back between them gives the second leg the same values, whatever the first save
        ' did to the controls.
        Dim state = CaptureState()
        AddOrUpdatedTransaction(Nothing, accountOutValue, False)

        RestoreState(state)

        AddOrUpdatedTransaction(accountInValue, Nothing, False)
        ClearInputs()

    End Sub
    Private Sub DataGridResult_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridResult.CellContentClick

    End Sub
    Private Function EscapeLikeValue(value As String) As String
        ' Quotes are doubled to keep the term inside the filter's string literal. Brackets, % and *
        ' are each bracketed in one pass so they match literally, not as wildcards.
        Return System.Text.RegularExpressions.Regex.Replace(value.Replace("'", "''"), "[\[\]%*]", "[$0]")
    End Function

    ''' <summary>
    ''' Blank text gives 0. Otherwise it tries the current culture, then the invariant culture, then
    ''' the invariant culture again with commas changed to dots. It returns 0 when every try fails.
    ''' </summary>
    Private Function ParseDecimalSafe(s As String) As Decimal
        If String.IsNullOrWhiteSpace(s) Then Return 0D


        Dim d As Decimal
        If Decimal.TryParse(s, Globalization.NumberStyles.Any, Globalization.CultureInfo.CurrentCulture, d) Then
            Return d
        End If


        If Decimal.TryParse(s, Globalization.NumberStyles.Any, Globalization.CultureInfo.InvariantCulture, d) Then
            Return d
        End If


        s = s.Replace(","c, "."c)
        If Decimal.TryParse(s, Globalization.NumberStyles.Any, Globalization.CultureInfo.InvariantCulture, d) Then
            Return d
        End If

        ' ارجع صفر بدل انهيار
        Return 0D
    End Function



    ''' <summary>
    ''' Calculated profit is amount in minus amount out. When auto mode is on (it is on when Nothing
    ''' is passed), that value is written to TXT_PROFIT. Mizan is the calculated profit minus the
    ''' profit in the box: in 1000, out 950 gives profit 50 and Mizan 0, and changing profit to 40
    ''' gives Mizan 10.
    ''' </summary>
    Private Sub RecalcProfitAndMizan(Optional forceAutoSetProfit As Boolean? = Nothing)
        ' Writing TXT_PROFIT raises its TextChanged, which calls this method again. The flag turns
        ' that inner call away, and Finally clears the flag even after an exception.
        If _isRecalc Then Return
        _isRecalc = True

        Try
            Dim amountIn As Decimal = ParseDecimalSafe(TXT_AMOUNT_IN.Text)
            Dim amountOut As Decimal = ParseDecimalSafe(TXT_AMOUNT_OUT.Text)

            Dim profitCalc As Decimal = amountIn - amountOut


            Dim doAuto As Boolean = If(forceAutoSetProfit.HasValue, forceAutoSetProfit.Value, True)
            If doAuto Then
                TXT_PROFIT.Text = profitCalc.ToString("0.##")
            End If


            Dim profitActual As Decimal = ParseDecimalSafe(TXT_PROFIT.Text)
            Dim Mizan As Decimal = profitCalc - profitActual
            TXT_MIZAN.Text = Mizan.ToString("0.##")

        Finally
            _isRecalc = False
        End Try
    End Sub


    Private Sub TXT_AMOUNT_IN_TextChanged(sender As Object, e As EventArgs) Handles TXT_AMOUNT_IN.TextChanged
        RecalcProfitAndMizan(True)
    End Sub
    Private Sub TXT_AMOUNT_OUT_TextChanged(sender As Object, e As EventArgs) Handles TXT_AMOUNT_OUT.TextChanged
        RecalcProfitAndMizan(True)
    End Sub
    ''' <summary>
    ''' False keeps a typed profit as it is, so only Mizan is updated.
    ''' </summary>
    Private Sub TXT_PROFIT_TextChanged(sender As Object, e As EventArgs) Handles TXT_PROFIT.TextChanged
        RecalcProfitAndMizan(False)
    End Sub
    ''' <summary>
    ''' Clears the balance and limit boxes and shows the loader, then fetches the account row on a
    ''' background thread; the rest runs after the Await. A combo whose Tag is "ACCOUNT_1" sets the
    ''' profit values, and any other combo sets the out fee.
    ''' </summary>
    Private Async Sub LoadAccountDetails(combo As ComboBox,
                               txtBalance As Guna.UI2.WinForms.Guna2TextBox,
                               txtMonthlyLimit As Guna.UI2.WinForms.Guna2TextBox,
                               labMonthlyLimit As Label,
                               Optional loader As Control = Nothing)
        Dim accountId = combo.SelectedValue
        Select Case True
            Case accountId Is Nothing
                Exit Sub
        End Select
        Dim version As Integer
        _accountLoadVersion.TryGetValue(combo, version)
        version += 1
        _accountLoadVersion(combo) = version
        ' إظهار اللودر
        If loader IsNot Nothing Then loader.Visible = True
        txtBalance.Text = ""
        txtMonthlyLimit.Text = ""
        txtMonthlyLimit.Visible = False
        labMonthlyLimit.Visible = False
        Try
            ' تنفيذ البحث في الخلفية
            Dim details = Await Task.Run(Function() _viewModelTransaction.FetchAccountData(CInt(accountId)))
            ' A newer selection on this combo has started, so this older result is dropped.
            If version <> _accountLoadVersion(combo) Then Return
            If details IsNot Nothing AndAlso details.Rows.Count > 0 Then
                Dim row = details.Rows(0)
                If combo.Tag = "ACCOUNT_1" Then
                    ProfitPercentage = CDec(row("PROFIT_PERCENTAGE"))
                    IS_CASH_ACCOUNT_1 = CBool(row("IS_CASH_ACCOUNT"))
                    ' The profit mode comes from the account only while BTN_UPDATE is hidden.
                    ' PROFIT_TYPE_CODE 1 means cash mode.
                    If Not BTN_UPDATE.Visible Then
                        If row("PROFIT_TYPE_CODE") = 1 Then SetCashProfitMode() Else SetNonCashProfitMode()
                    End If
                Else
                    IS_CASH_ACCOUNT_2 = CBool(row("IS_CASH_ACCOUNT"))
                    TXT_ACCOUNT_OUT_FEE.Text = row("ACCOUNT_OUT_FEE")
                End If
                txtBalance.Text = row("CURRENT_BALANCE").ToString()
                ' A DBNull limit counts as 0, and a limit of 0 keeps the monthly limit box and
                ' label hidden.
                Dim limit As Decimal = If(IsDBNull(row("BASIC_MONTHLY_LIMIT")), 0D, Convert.ToDecimal(row("BASIC_MONTHLY_LIMIT")))
                If limit = 0 Then
                    txtMonthlyLimit.Visible = False
                    labMonthlyLimit.Visible = False
                Else
                    txtMonthlyLimit.Text = row("MONTHLY_LIMIT").ToString()
                    txtMonthlyLimit.Visible = True
                    labMonthlyLimit.Visible = True
                End If
            End If
        Catch ex As Exception
            ' Errors are shown in a message box. The loader is hidden only if this call is still
            ' the latest for the combo.
            MessageBox.Show("حصل خطأ أثناء تحميل البيانات: " & ex.Message)
        Finally
            ' إخفاء اللودر بعد الانتهاء
            If loader IsNot Nothing AndAlso version = _accountLoadVersion(combo) Then loader.Visible = False
        End Try
    End Sub

End Class
