''' <summary>
''' Records a single money movement, income or expense, against a chosen account and optionally a
''' customer or supplier. The user picks an account and types an amount, and may pick at most one
''' party. The customer and supplier lists clear each other on selection. SaveTransaction checks the
''' input and writes a general transaction first. Only if that succeeds does it add a party-specific
''' record. The field ExternalCustomerCode, read once on load, serves as the party code whenever no
''' customer or supplier is chosen.
''' </summary>
Public Class frmFinancialTransaction

    Private transactionViewModel As New TransactionViewModel
    Private accountViewModel As New AccountViewModel
    Private financialTransactionViewModel As New FinancialTransactionViewModel
    ''' <summary>
    ''' Stays 0 until the Load handler fills it, so SaveTransaction depends on Load having run.
    ''' </summary>
    Private ExternalCustomerCode As Integer = 0


    Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        FormHelper.ApplyStandardStyle(Me, "حركات ماليه", Nothing, Nothing)

    End Sub

    Private Sub frmFinancialTransaction_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ComboBoxLoader.LoadCustomers(COMBO_CUSTOMER_CODE)
        ComboBoxLoader.LoadAccounts(COMBO_ACCOUNT)
        ComboBoxLoader.LoadSuppliers(COMBO_SUPPLIER_CODE)
        ' Runs after the lists are filled, so every list starts with no selection instead of
        ' defaulting to its first item.
        cleanInput()
        ExternalCustomerCode = transactionViewModel.GetExternalCustomerCode().Value

    End Sub
    Private Sub COMBO_CUSTOMER_CODE_SelectedIndexChanged(sender As Object, e As EventArgs) Handles COMBO_CUSTOMER_CODE.SelectedIndexChanged
        If COMBO_CUSTOMER_CODE.SelectedIndex >= 0 Then
            ' Setting -1 raises the supplier handler, but its ">= 0" guard stops the two handlers
            ' from clearing each other in a loop.
            COMBO_SUPPLIER_CODE.SelectedIndex = -1
        End If
    End Sub

    Private Sub COMBO_SUPPLIER_CODE_SelectedIndexChanged(sender As Object, e As EventArgs) Handles COMBO_SUPPLIER_CODE.SelectedIndexChanged
        If COMBO_SUPPLIER_CODE.SelectedIndex >= 0 Then
            COMBO_CUSTOMER_CODE.SelectedIndex = -1
        End If
    End Sub

    Private Sub cleanInput()
        COMBO_CUSTOMER_CODE.SelectedIndex = -1
        COMBO_ACCOUNT.SelectedIndex = -1
        COMBO_SUPPLIER_CODE.SelectedIndex = -1
        TXT_AMOUNT.Text = ""
        TXT_NOTES.Text = ""
        TXT_BALANCE_ACCOUNT.Clear()
        TXT_BALANCE_CUSTOMER.Clear()
        TXT_BALANCE_SUPPLIER.Clear()
    End Sub

    ''' <summary>
    ''' Clears only the party choice, which makes the next save an "Internal" one; amount, account,
    ''' notes and balances are kept.
    ''' </summary>
    Private Sub BTN_CLEAN_Click(sender As Object, e As EventArgs) Handles BTN_CLEAN.Click
        COMBO_CUSTOMER_CODE.SelectedIndex = -1
        COMBO_SUPPLIER_CODE.SelectedIndex = -1
    End Sub
    Private Sub BTN_IN_COME_Click(sender As Object, e As EventArgs) Handles BTN_IN_COME.Click
        SaveTransaction(True)
    End Sub

    Private Sub BTN_OUT_COME_Click(sender As Object, e As EventArgs) Handles BTN_OUT_COME.Click
        SaveTransaction(False)
    End Sub


    Private Sub SaveTransaction(isIncome As Boolean)

        Dim amount As Decimal

        ' Validate amount
        If Not Decimal.TryParse(TXT_AMOUNT.Text, amount) OrElse amount <= 0 Then
            MessageHelper.ShowWarning("أدخل مبلغ صحيح.", "تنبيه")
            Return
        End If

        ' Determine paid/taken
        Dim paidAmount As Decimal? = Nothing
        Dim takenAmount As Decimal? = Nothing

        ' Exactly one side carries the amount and the other is 0, so both .Value reads below are
        ' safe. For income of 150.5, taken is 150.5 and paid is 0.
        If isIncome Then
            takenAmount = amount ' income
            paidAmount = 0
        Else
            paidAmount = amount ' expense
            takenAmount = 0
        End If

        ' Validate account
        If COMBO_ACCOUNT.SelectedIndex = -1 Then
            MessageHelper.ShowWarning("اختر حساب.", "تنبيه")
            Return
        End If

        Dim accountCode = Convert.ToInt32(COMBO_ACCOUNT.SelectedValue)
        Dim notes = TXT_NOTES.Text
        Dim transactionType = If(isIncome, TransactionTypeEnum.TAKEN, TransactionTypeEnum.PAID)
        Dim accountInCode As Integer? = Nothing
        Dim accountOutCode As Integer? = Nothing

        ' The account fills only the inward slot for income or the outward slot for expense; the
        ' other slot stays Nothing.
        If isIncome Then
            accountInCode = accountCode
        Else
            accountOutCode = accountCode
        End If


        Dim customerType As String = ""
        Dim selectedCustomerCode As Integer = 0
        ' A customer wins over a supplier if both are somehow selected. With neither, the fallback
        ' code from Load is used.
        If COMBO_CUSTOMER_CODE.SelectedIndex >= 0 Then
            customerType = "Customer"
            selectedCustomerCode = Convert.ToInt32(COMBO_CUSTOMER_CODE.SelectedValue)
        ElseIf COMBO_SUPPLIER_CODE.SelectedIndex >= 0 Then
            customerType = "Supplier"
            selectedCustomerCode = Convert.ToInt32(COMBO_SUPPLIER_CODE.SelectedValue)
        Else
            customerType = "Internal"
            selectedCustomerCode = ExternalCustomerCode
        End If

        Dim transaction As TransactionModel = BuildTransactionModel(amount, notes, accountInCode, accountOutCode, transactionType)
        ' The general record is written first. On failure, the method returns before any party
        ' record or success message, and the inputs stay filled.
        If Not transactionViewModel.AddNewTransaction(transaction).IsSuccess Then Return

        ' "Internal" has no case, so only the general transaction is stored. The customer and
        ' supplier calls differ only in their first argument.
        Select Case customerType
            Case "Customer"
                Dim financialTransactionCustomer As ProductFinancialTransactionModel = financialTransactionViewModel.BuildFinancialTransactionModel(1, 0, selectedCustomerCode, accountCode, paidAmount.Value, takenAmount.Value, 1, notes)
                financialTransactionViewModel.Add(financialTransactionCustomer)
            Case "Supplier"
                Dim financialTransactionSupplier As ProductFinancialTransactionModel = financialTransactionViewModel.BuildFinancialTransactionModel(2, 0, selectedCustomerCode, accountCode, paidAmount.Value, takenAmount.Value, 1, notes)
                financialTransactionViewModel.Add(financialTransactionSupplier)
        End Select

        MessageHelper.ShowSuccess("تم تسجيل الحركة بنجاح.", "عملية ناجحه")
        ' Resetting after success stops a second click from saving the same entry again.
        cleanInput()
    End Sub

    Private Function BuildTransactionModel(paidAmount As Decimal,
                                                            notes As String,
                                                            accountInCode As Integer?,
                                                            accountOutCode As Integer?,
                                                            transactionType As TransactionTypeEnum) As TransactionModel


        ' ExternalCustomerCode is passed whatever party was chosen. The "paidAmount" parameter
        ' receives the amount for both income and expense.
        Return transactionViewModel.BuildTransactionModel(ExternalCustomerCode, paidAmount, 0, notes, transactionType, TransactionSourceEnum.OPENING, accountInCode, accountOutCode)
    End Function

    ''' <summary>
    ''' SelectionChangeCommitted fires only on user picks, so programmatic resets in cleanInput do
    ''' not trigger balance lookups.
    ''' </summary>
    Private Sub COMBO_ACCOUNT_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles COMBO_ACCOUNT.SelectionChangeCommitted
        If COMBO_ACCOUNT.SelectedIndex <> -1 Then
            ' The account lookup takes the selected value as a string, while the customer and
            ' supplier lookups below take an integer.
            TXT_BALANCE_ACCOUNT.Text = CStr(accountViewModel.GetAccountBalance(CStr(COMBO_ACCOUNT.SelectedValue)))
        End If
    End Sub

    Private Sub COMBO_CUSTOMER_CODE_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles COMBO_CUSTOMER_CODE.SelectionChangeCommitted
        If COMBO_CUSTOMER_CODE.SelectedIndex <> -1 Then
            TXT_BALANCE_CUSTOMER.Text = CStr(financialTransactionViewModel.GetCustomerBalance(CInt(COMBO_CUSTOMER_CODE.SelectedValue)))
        End If
    End Sub

    Private Sub COMBO_SUPPLIER_CODE_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles COMBO_SUPPLIER_CODE.SelectionChangeCommitted
        If COMBO_SUPPLIER_CODE.SelectedIndex <> -1 Then
            TXT_BALANCE_SUPPLIER.Text = CStr(financialTransactionViewModel.GetSupplierBalance(CInt(COMBO_SUPPLIER_CODE.SelectedValue)))
        End If
    End Sub

End Class
