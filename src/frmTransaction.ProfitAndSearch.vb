' Handles customer and account selection on the transaction form. A customer's default buy and
' sell ratios become a discount type (the "add" or "sub" tag on TXT_DISCOUNT) and a discount
' value, and the profit field is recomputed from the amount using either that discount or the
' account's ProfitPercentage. A debounced live search filters the customer combo through the
' shared BindingSource bs. SearchWithFilter runs after a customer is picked, when a setting allows
' it, or from the account search button. LoadAccountDetails fetches account data on a background
' task and sets ProfitPercentage and the cash-account flags that the profit logic reads.
Imports System.Threading
Imports System.Threading.Tasks
Imports Guna.UI2.WinForms
Imports Microsoft.Reporting.WinForms

Partial Public Class frmTransaction
    Inherits System.Windows.Forms.Form

    Private Sub COMBO_CUSTOMER_SelectedIndexChanged(sender As Object, e As EventArgs) Handles COMBO_CUSTOMER.SelectedIndexChanged
        ' تجاهل إذا كان البرمجيًا أو أثناء التحميل من الجدول
        If _suppressCustomerChange OrElse _isLoadingFromGrid Then Return
        ' Stops the handler from acting on selection changes raised before the combo is marked
        ' initialized, such as those raised while it is being data-bound.
        If Not isComboCustomerInitialized Then Return
        If COMBO_CUSTOMER.SelectedItem Is Nothing Then Return

        ' When the combo is bound through bs to a DataTable, each item is a DataRowView; any other
        ' item type ends the handler.
        Dim row = TryCast(COMBO_CUSTOMER.SelectedItem, DataRowView)
        If row Is Nothing Then Return

        ' A DBNull ratio counts as zero, so a customer with no defaults falls into the final
        ' branch and gets "sub" with a value of 0.
        Dim sellRatio As Decimal = If(IsDBNull(row("DEFAULT_SELL_RATIO")), Decimal.Zero, Convert.ToDecimal(row("DEFAULT_SELL_RATIO")))
        Dim buyRatio As Decimal = If(IsDBNull(row("DEFAULT_BUY_RATIO")), Decimal.Zero, Convert.ToDecimal(row("DEFAULT_BUY_RATIO")))

        ' تحديد نوع الخصم تلقائياً
        If buyRatio <> 0 AndAlso sellRatio = 0 Then
            ' The tag is "add" only when the customer has a buy ratio alone; for example, buy 2
            ' and sell 0 gives "add" with text "2". Buy 2 and sell 3 reaches the else branch and
            ' gives "sub" with text "3".
            TXT_DISCOUNT.Tag = "add"
            LAB_DISCOUNT_TITLE.Text = "اضافه"
        ElseIf sellRatio <> 0 AndAlso buyRatio = 0 Then
            TXT_DISCOUNT.Tag = "sub"
            LAB_DISCOUNT_TITLE.Text = "خصم"
        Else
            ' لو الاثنين صفر أو غير ذلك
            TXT_DISCOUNT.Tag = "sub" ' default
            LAB_DISCOUNT_TITLE.Text = "خصم"
        End If

        ' تعبئة الحقل
        TXT_DISCOUNT.Text = If(TXT_DISCOUNT.Tag = "add", buyRatio.ToString("0.##"), sellRatio.ToString("0.##"))

        '' تنفيذ البحث لو مفعّل
        If Not _isLoadingFromGrid AndAlso COMBO_CUSTOMER.SelectedIndex <> -1 Then
            ' Grid loads already returned at the top, so here only the setting decides. This call
            ' passes True, while BTN_SEARCH_ACCOUNT passes False.
            If My.Settings.ActiveAutoSearchTransactionCustomer Then
                SearchWithFilter(True)
            End If

        End If
    End Sub

    ''' <summary>
    ''' Sets only the tag and the label, not the text. A sell-only ratio maps to "add", a buy-only
    ''' ratio maps to "sub", and any other combination maps to "sub".
    ''' </summary>
    Private Sub SetDiscountTypeAuto(buyRatio As Decimal, sellRatio As Decimal)
        '' لو الاثنان = 0 => نخليها خصم(default)
        If sellRatio <> 0 AndAlso buyRatio = 0 Then
            TXT_DISCOUNT.Tag = "add"
            LAB_DISCOUNT_TITLE.Text = "اضافه"
        ElseIf buyRatio <> 0 AndAlso sellRatio = 0 Then
            TXT_DISCOUNT.Tag = "sub"
            LAB_DISCOUNT_TITLE.Text = "خصم"
        Else
            TXT_DISCOUNT.Tag = "sub"
            LAB_DISCOUNT_TITLE.Text = "خصم"
        End If
    End Sub

    ''' <summary>
    ''' Writing TXT_DISCOUNT.Text raises TextChanged and therefore UpdateProfit. An empty tag, or a
    ''' tag other than "add" or "sub", leaves the text unchanged.
    ''' </summary>
    Private Sub UpdateDiscountValue(buyRatio As Decimal, sellRatio As Decimal)
        If String.IsNullOrWhiteSpace(TXT_DISCOUNT.Tag?.ToString()) Then Exit Sub

        Select Case TXT_DISCOUNT.Tag.ToString()
            Case "add"
                TXT_DISCOUNT.Text = sellRatio.ToString("0.##")
            Case "sub"
                TXT_DISCOUNT.Text = buyRatio.ToString("0.##")
        End Select
    End Sub

    Private Sub TXT_DISCOUNT_TextChanged(sender As Object, e As EventArgs) Handles TXT_DISCOUNT.TextChanged
        UpdateProfit()
    End Sub

    ''' <summary>
    ''' Profit is a percentage of the amount. A positive discount is applied and negated for "sub";
    ''' otherwise the account's ProfitPercentage is used. For example, amount 1000 with discount 2
    ''' tagged "sub" gives -20, and with no discount and ProfitPercentage 1.5 it gives 15. A
    ''' non-numeric amount shows "0".
    ''' </summary>
    Private Sub UpdateProfit()
        Dim amount As Decimal
        If Not Decimal.TryParse(TXT_AMOUNT.Text, amount) Then
            TXT_PROFIT.Text = "0"
            Exit Sub
        End If

        Dim discountValue As Decimal
        ' A zero, negative or non-numeric discount counts as no discount, so the account
        ' percentage applies instead.
        Dim hasDiscount As Boolean = (Decimal.TryParse(TXT_DISCOUNT.Text, discountValue) AndAlso discountValue > 0)

        Dim profitAmount As Decimal = 0

        If hasDiscount Then
            ' A missing tag is treated as "add" here. ToLower lets "SUB" match as well.
            Dim dtype = If(String.IsNullOrWhiteSpace(TXT_DISCOUNT.Tag?.ToString()), "add", TXT_DISCOUNT.Tag.ToString().ToLower())

            ' حساب قيمة الخصم/الإضافة
            profitAmount = (amount * discountValue) / 100D

            If dtype = "sub" Then profitAmount = -profitAmount

            ' Any discount switches the form to cash profit mode.
            SetCashProfitMode()
        Else
            ' A ProfitPercentage of zero or less leaves the profit at 0.
            If ProfitPercentage > 0 Then
                profitAmount = (amount * ProfitPercentage) / 100D
            End If
        End If

        TXT_PROFIT.Text = profitAmount.ToString("0.##")
    End Sub


    Private Sub TXT_NEED_KeyDown(sender As Object, e As KeyEventArgs) Handles TXT_NEED.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Suppressing the key press keeps the Enter character out of the box.
            e.SuppressKeyPress = True

            Dim needValue As Decimal
            Dim amountValue As Decimal

            ' التأكد إن المستخدم دخل أرقام صحيحة
            If Decimal.TryParse(TXT_NEED.Text, needValue) AndAlso Decimal.TryParse(TXT_AMOUNT.Text, amountValue) Then
                ' الربح = النقدية التي أدخلتها - المبلغ
                Dim profitValue As Decimal = needValue - amountValue
                ' The profit is the difference between the two values, overwriting whatever
                ' UpdateProfit last wrote. For example, need 1050 and amount 1000 gives 50, and a
                ' smaller need gives a negative profit.
                TXT_PROFIT.Text = profitValue.ToString("0.##")

                ' الانتقال لمربع الربح بعد الحساب
                TXT_PROFIT.Focus()
            Else
                MessageBox.Show("يرجى إدخال قيم صحيحة", "تنبيه", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Enter moves focus down the chain TXT_IN_200, 100, 50, 20, 10, 5, ending at TXT_IN_1, which
    ''' has no Enter handler here.
    ''' </summary>
    Private Sub TXT_IN_200_KeyDown(sender As Object, e As KeyEventArgs) Handles TXT_IN_200.KeyDown
        If e.KeyCode = Keys.Enter Then
            TXT_IN_100.Focus()
            e.Handled = True
        End If
    End Sub

    ' ====== 100 → 50 ======
    Private Sub TXT_IN_100_KeyDown(sender As Object, e As KeyEventArgs) Handles TXT_IN_100.KeyDown
        If e.KeyCode = Keys.Enter Then
            TXT_IN_50.Focus()
            e.Handled = True
        End If
    End Sub

    ' ====== 50 → 20 ======
    Private Sub TXT_IN_50_KeyDown(sender As Object, e As KeyEventArgs) Handles TXT_IN_50.KeyDown
        If e.KeyCode = Keys.Enter Then
            TXT_IN_20.Focus()
            e.Handled = True
        End If
    End Sub

    ' ====== 20 → 10 ======
    Private Sub TXT_IN_20_KeyDown(sender As Object, e As KeyEventArgs) Handles TXT_IN_20.KeyDown
        If e.KeyCode = Keys.Enter Then
            TXT_IN_10.Focus()
            e.Handled = True
        End If
    End Sub

    ' ====== 10 → 5 ======
    Private Sub TXT_IN_10_KeyDown(sender As Object, e As KeyEventArgs) Handles TXT_IN_10.KeyDown
        If e.KeyCode = Keys.Enter Then
            TXT_IN_5.Focus()
            e.Handled = True
        End If
    End Sub

    ' ====== 5 → 1 ======
    Private Sub TXT_IN_5_KeyDown(sender As Object, e As KeyEventArgs) Handles TXT_IN_5.KeyDown
        If e.KeyCode = Keys.Enter Then
            TXT_IN_1.Focus()
            e.Handled = True
        End If
    End Sub


    Private Sub TXT_PROFIT_TextChanged(sender As Object, e As EventArgs) Handles TXT_PROFIT.TextChanged

    End Sub

    Private Sub TXT_IN_1_TextChanged(sender As Object, e As EventArgs)
    End Sub

    ''' <summary>
    ''' F5 anywhere on the form reloads customers. Returning True consumes the key so the focused
    ''' control never sees it, and every other key goes to the base handling.
    ''' </summary>
    Protected Overrides Function ProcessCmdKey(ByRef msg As Message, keyData As Keys) As Boolean
        Select Case keyData
            Case Keys.F5
                GetCustomer()
                Return True
        End Select
        Return MyBase.ProcessCmdKey(msg, keyData)
    End Function

    Private Sub BTN_SEARCH_ACCOUNT_Click(sender As Object, e As EventArgs) Handles BTN_SEARCH_ACCOUNT.Click
        ' Checks the typed text rather than SelectedValue, so any non-blank text lets the search
        ' run.
        If String.IsNullOrWhiteSpace(COMBO_ACCOUNT.Text) Then
            MessageBox.Show("يرجى تحديد الحساب أولاً قبل البحث.", "تنبيه", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If

        SearchWithFilter(False)

    End Sub

    Private Sub TXT_PHONE_CUSTOMER_TextChanged(sender As Object, e As EventArgs)
        Dim phone As String = TXT_PHONE_CUSTOMER.Text.Trim()

        ' Colours the box by the trimmed length: exactly 11 characters is green, empty is white,
        ' and anything shorter or longer is coral.
        If phone = "" Then
            TXT_PHONE_CUSTOMER.FillColor = Color.White
        ElseIf phone.Length < 11 Then
            TXT_PHONE_CUSTOMER.FillColor = Color.LightCoral
        ElseIf phone.Length = 11 Then
            TXT_PHONE_CUSTOMER.FillColor = Color.LightGreen
        Else
            TXT_PHONE_CUSTOMER.FillColor = Color.LightCoral
        End If

        ' Copies the untrimmed phone text into the note.
        TXT_NOTE.Text = TXT_PHONE_CUSTOMER.Text

    End Sub


    ''' <summary>
    ''' Binds the combo to dt through bs so that filtering bs narrows the list. Built-in
    ''' autocomplete is off because ApplyFilter does the matching. Typing restarts searchTimer, so
    ''' the filter runs once after a pause rather than on every keystroke.
    ''' </summary>
    Public Sub AttachLiveSearch(combo As ComboBox, dt As DataTable)
        ' ربط الـ DataTable بالـ BindingSource
        bs.DataSource = dt

        ' ربط البياندينج سورس مباشرة بالكومبو
        combo.DataSource = bs
        combo.DisplayMember = "CUSTOMER_NAME"
        combo.ValueMember = "CUSTOMER_CODE"

        ' ضبط الكومبو
        combo.DropDownStyle = ComboBoxStyle.DropDown
        combo.AutoCompleteMode = AutoCompleteMode.None
        combo.IntegralHeight = False
        combo.MaxDropDownItems = 20

        ' إعداد الـ Timer
        AddHandler searchTimer.Tick, Sub()
                                         ' Stopping first makes each tick fire once per pause.
                                         ' Reopening the list and putting the caret at the end
                                         ' lets the user keep typing over the filtered results.
                                         searchTimer.Stop()
                                         ApplyFilter(combo.Text)
                                         If combo.Focused Then
                                             combo.DroppedDown = True
                                             combo.SelectionStart = combo.Text.Length
                                             combo.SelectionLength = 0
                                         End If
                                     End Sub

        ' ربط الأحداث
        AddHandler combo.TextChanged, Sub()
                                          ' Stopping and restarting resets the countdown, so a
                                          ' burst of keystrokes produces a single filter.
                                          searchTimer.Stop()
                                          searchTimer.Start()
                                      End Sub

        AddHandler combo.KeyDown, Sub(s, e)
                                      If e.KeyCode = Keys.Enter Then
                                          ' Enter takes the first filtered item when the list is
                                          ' open. Handled is set either way so the key goes no
                                          ' further.
                                          If combo.DroppedDown AndAlso combo.Items.Count > 0 Then
                                              combo.SelectedIndex = 0
                                              combo.DroppedDown = False
                                          End If
                                          e.Handled = True
                                      End If
                                  End Sub
    End Sub

    ''' <summary>
    ''' A blank term removes the filter and shows all customers. Otherwise it matches names or phone
    ''' numbers containing the term; for example, "ali" becomes LIKE '%ali%'. CONVERT lets LIKE work
    ''' on a phone column that is not a string.
    ''' </summary>
    Private Sub ApplyFilter(term As String)
        If String.IsNullOrWhiteSpace(term) Then
            bs.RemoveFilter()
        Else
            term = term.Trim()

            ' تهريب الرموز الخاصة
            Dim safeTerm As String = EscapeLikeValue(term)

            bs.Filter =
                $"CONVERT(CUSTOMER_NAME, 'System.String') LIKE '%{safeTerm}%' OR " &
                $"CONVERT(CUSTOMER_PHONE_NUMBER, 'System.String') LIKE '%{safeTerm}%'"
        End If
    End Sub

    Private Sub BTN_INFO_Click(sender As Object, e As EventArgs) Handles BTN_INFO.Click
        If COMBO_CUSTOMER.SelectedIndex = -1 Then
            MessageHelper.ShowWarning("من فضلك اختر عميل أولاً", "تنبيه")
            Exit Sub
        End If

        ' SelectedValue is the CUSTOMER_CODE column set in AttachLiveSearch. The balance is passed
        ' exactly as displayed.
        Dim customerId As Integer = CInt(COMBO_CUSTOMER.SelectedValue)
        Dim customerName As String = COMBO_CUSTOMER.Text
        Dim balance As String = TXT_CUSTOMER_BALANCE.Text ' لوSTRING

        Dim newForm As New frmCustomerDashboard(customerId, customerName, balance)
        newForm.ShowDialog()
    End Sub

    ''' <summary>
    ''' Makes user text literal inside a DataColumn filter expression. Quotes are doubled for the
    ''' string literal, and wildcard and bracket characters are wrapped in brackets. For example,
    ''' "50%" becomes "50[%]" and "O'Neil" becomes "O''Neil".
    ''' </summary>
    Private Function EscapeLikeValue(value As String) As String
        Dim sb As New System.Text.StringBuilder()
        For Each ch As Char In value
            Select Case ch
                Case "'"c
                    sb.Append("''")
                Case "["c, "]"c, "%"c, "*"c
                    sb.Append("[").Append(ch).Append("]")
                Case Else
                    sb.Append(ch)
            End Select
        Next
        Return sb.ToString()
    End Function

    ''' <summary>
    ''' Clears the target fields, fetches the account off the UI thread, and fills them when the
    ''' fetch returns. The combo's Tag "ACCOUNT_1" selects which form state gets updated. Being
    ''' Async Sub, callers do not wait for it to finish.
    ''' </summary>
    Private Async Sub LoadAccountDetails(combo As ComboBox, txtBalance As Guna2TextBox, txtMonthlyLimit As Guna2TextBox, labMonthlyLimit As Label, Optional loader As Control = Nothing)
        Dim accountId As Object = combo.SelectedValue
        If accountId Is Nothing Then Exit Sub

        If loader IsNot Nothing Then loader.Visible = True
        txtBalance.Text = ""
        txtMonthlyLimit.Text = ""
        txtMonthlyLimit.Visible = False
        labMonthlyLimit.Visible = False

        Try
            Dim dt As DataTable = Await Task.Run(Function() _viewModelTransaction.FetchAccountData(CInt(accountId)))

            ' The result is discarded if the combo's selection changed during the fetch, so a slow
            ' response cannot overwrite a newer account's details.
            If dt IsNot Nothing AndAlso dt.Rows.Count > 0 AndAlso Object.Equals(combo.SelectedValue, accountId) Then
                Dim row As DataRow = dt.Rows(0)

                If combo.Tag = "ACCOUNT_1" Then
                    ProfitPercentage = CDec(row("PROFIT_PERCENTAGE"))
                    IS_CASH_ACCOUNT_1 = CBool(row("IS_CASH_ACCOUNT"))
                    ' The profit mode is switched only while BTN_UPDATE is hidden. A
                    ' PROFIT_TYPE_CODE of 1 selects cash mode.
                    If Not BTN_UPDATE.Visible Then
                        If row("PROFIT_TYPE_CODE") = 1 Then
                            SetCashProfitMode()
                        Else
                            SetNonCashProfitMode()
                        End If
                    End If
                Else
                    IS_CASH_ACCOUNT_2 = CBool(row("IS_CASH_ACCOUNT"))
                    TXT_ACCOUNT_OUT_FEE.Text = CStr(row("ACCOUNT_OUT_FEE"))
                End If

                txtBalance.Text = row("CURRENT_BALANCE").ToString()

                Dim basicMonthlyLimit As Decimal = If(IsDBNull(row("BASIC_MONTHLY_LIMIT")), Decimal.Zero, Convert.ToDecimal(row("BASIC_MONTHLY_LIMIT")))
                ' A null or zero basic limit hides the monthly limit box and its label.
                If basicMonthlyLimit = 0 Then
                    txtMonthlyLimit.Visible = False
                    labMonthlyLimit.Visible = False
                Else
                    txtMonthlyLimit.Text = row("MONTHLY_LIMIT").ToString()
                    txtMonthlyLimit.Visible = True
                    labMonthlyLimit.Visible = True
                End If
            End If
        Catch ex As Exception
            ' A failure in either the fetch or the conversions shows the message, and Finally
            ' still hides the loader.
            MessageBox.Show("حصل خطأ أثناء تحميل البيانات: " & ex.Message)
        Finally
            If loader IsNot Nothing Then loader.Visible = False
        End Try
    End Sub


End Class
