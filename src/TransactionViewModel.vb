' Wraps transaction, account and customer repositories in a bindable view model. It exposes loaded
' transactions as DataTables and derives drawer totals from them. Loading methods replace
' TransactionTable through its private setter, which raises PropertyChanged so bound views
' refresh. CalculateTransactions reads whichever table is current, so it should run after a load
' or sort. Most other members pass straight through to TransactionRepository, WhatsAppManager or
' DataGridHelper.
Imports System.ComponentModel
Imports System.Windows.Forms.VisualStyles.VisualStyleElement

Public Class TransactionViewModel
    Implements INotifyPropertyChanged

    Private ReadOnly _accountRepository As New AccountRepository()
    Private ReadOnly _customerRepository As New CustomerRepository()
    Private ReadOnly _repository As New TransactionRepository()

    Private _transactionTable As DataTable
    ''' <summary>
    ''' Only the loading and sorting methods below can replace this table, and each replacement
    ''' raises PropertyChanged with this property's name.
    ''' </summary>
    Public Property TransactionTable As DataTable
        Get
            Return _transactionTable
        End Get
        Private Set(value As DataTable)
            _transactionTable = value
            OnPropertyChanged(NameOf(TransactionTable))
        End Set
    End Property
    Private _currentCustomerTransactionTable As DataTable
    ''' <summary>
    ''' CalculateTransactions reads this table when called with isCurrentCustomer set to True.
    ''' </summary>
    Public Property CurrentCustomerTransaction As DataTable
        Get
            Return _currentCustomerTransactionTable
        End Get
        Private Set(value As DataTable)
            _currentCustomerTransactionTable = value
            OnPropertyChanged(NameOf(CurrentCustomerTransaction))
        End Set
    End Property
    Public totalIn As Double = 0
    Public totalOut As Double = 0
    Public totalProfit As Double = 0
    Public totalInDrawer As Double = 0
    Public profit As Double = 0
    Public CurrentTransactionID As String
    Private validRows As IEnumerable(Of DataRow)

    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' Asks the repository for the day's transactions by passing True and no criteria; the setter
    ''' then notifies bound views.
    ''' </summary>
    Public Sub GetTodayTransactions()
        TransactionTable = _repository.GetTransactions(True, Nothing)

    End Sub
    ''' <summary>
    ''' Passes False plus the caller's criteria, so the repository's filtered query decides which
    ''' rows appear.
    ''' </summary>
    Public Sub LoadFilteredTransactions(transactionSearchCriteria As TransactionSearchCriteria)
        TransactionTable = _repository.GetTransactions(False, transactionSearchCriteria)
    End Sub

    Public Function AddNewTransaction(transaction As TransactionModel) As OperationResult
        Dim result = _repository.AddNewTransaction(transaction)

        Return result
    End Function
    ''' <summary>
    ''' The repository does the saving; this wrapper always returns Nothing, so callers get no
    ''' success or failure result from it.
    ''' </summary>
    Public Function CreateAndSaveTransaction(
    amount As Decimal,
    refId As Integer,
    notes As String,
    transactionType As TransactionTypeEnum,
    source As TransactionSourceEnum,
    Optional accountInCode As Integer? = Nothing,
    Optional accountOutCode As Integer? = Nothing) As Object

        _repository.CreateAndSaveTransaction(amount, refId, notes, transactionType, source, accountInCode, accountOutCode)


        Return Nothing
    End Function
    Function UpdateTransaction(transaction As TransactionModel) As OperationResult
        Dim result = _repository.UpdateTransaction(transaction)
        If result.IsSuccess Then
        End If
        Return result
    End Function


    Public Function UpdateExpenseTransactionOnly(refExpenseId As Integer, updatedTransaction As TransactionModel) As OperationResult
        Return _repository.UpdateExpenseTransactionOnly(refExpenseId, updatedTransaction)
    End Function

    ''' <summary>
    ''' Injects the integer code into a WHERE clause for the account query; any failure is rethrown
    ''' as a new Exception whose message is prefixed with the original one.
    ''' </summary>
    Public Function FetchAccountData(AccountCode As Integer) As DataTable
        Try
            Dim AccountsTable = _accountRepository.GetAccounts($" WHERE ac.ACCOUNT_CODE = {AccountCode}")
            Return AccountsTable
        Catch ex As Exception
            Throw New Exception("Error mapping transactions: " & ex.Message)
        End Try
    End Function
    ''' <summary>
    ''' Unlike FetchAccountData, a failure here is shown to the user and not rethrown, so the
    ''' function then returns Nothing.
    ''' </summary>
    Public Function FetchCustomerData(CustomerCode As Integer) As DataTable
        Try
            Dim CustomersTable = _customerRepository.GetCustomers($" WHERE t.CUSTOMER_CODE = {CustomerCode}")
            Return CustomersTable
        Catch ex As Exception
            MessageHelper.ShowError("Error mapping transactions: " & ex.Message, "خطأ")

        End Try
    End Function

    Public Function DeleteTransaction(transactionId As Integer) As OperationResult
        Dim result = _repository.DeleteTransaction(transactionId)
        Return result
    End Function

    Public Function DeleteExpenseTransactionOnly(refExpenseId As Integer) As OperationResult
        Return _repository.DeleteExpenseTransactionOnly(refExpenseId)
    End Function

    Public Function GetExternalCustomerCode() As Integer?
        Return _repository.GetExternalCustomerCode()
    End Function

    Public Function GetTransactionCodeByRefId(refId As Integer) As Integer?
        Return _repository.GetTransactionCodeByRefId(refId)
    End Function

    ''' <summary>
    ''' Totals come only from rows that are not Deleted or Detached. Example row: PROFIT 10,
    ''' PROFIT_ACCOUNT_IN -3, PROFIT_ACCOUNT_OUT 2, ACCOUNT_OUT_FEE 1, AMOUNT 100, ACCOUNT_IN_CODE
    ''' 5, ACCOUNT_OUT_CODE null. That gives totalProfit 12, negativeProfit 3, fee 1, totalIn 100
    ''' and totalOut 0. The result is In 112, Out 4, drawer 108, Profit 9 and count 1.
    ''' </summary>
    Public Function CalculateTransactions(Optional isCurrentCustomer As Boolean = False) As TransactionCalculationsModel
        Dim source = If(isCurrentCustomer, CurrentCustomerTransaction, TransactionTable)

        Dim validRows = source.AsEnumerable().
        Where(Function(row) row.RowState <> DataRowState.Deleted AndAlso row.RowState <> DataRowState.Detached)

        ' Adds only the positive parts of the three profit columns and treats nulls as zero;
        ' negative parts are collected separately below.
        Dim totalProfit = validRows.Sum(Function(row) As Decimal
                                            Dim profit = If(row.IsNull("PROFIT"), 0D, Convert.ToDecimal(row("PROFIT")))
                                            Dim accountInFee = If(row.IsNull("PROFIT_ACCOUNT_IN"), 0D, Convert.ToDecimal(row("PROFIT_ACCOUNT_IN")))
                                            Dim accountOutFee = If(row.IsNull("PROFIT_ACCOUNT_OUT"), 0D, Convert.ToDecimal(row("PROFIT_ACCOUNT_OUT")))

                                            Return If(profit > 0, profit, 0) +
             If(accountInFee > 0, accountInFee, 0) +
             If(accountOutFee > 0, accountOutFee, 0)
                                        End Function)

        ' Adds the absolute value of each negative profit part, so losses count as money leaving
        ' the drawer and not as a smaller income.
        Dim negativeProfit = validRows.Sum(Function(row) As Decimal
                                               Dim profit = If(row.IsNull("PROFIT"), 0D, Convert.ToDecimal(row("PROFIT")))
                                               Dim accountInFee = If(row.IsNull("PROFIT_ACCOUNT_IN"), 0D, Convert.ToDecimal(row("PROFIT_ACCOUNT_IN")))
                                               Dim accountOutFee = If(row.IsNull("PROFIT_ACCOUNT_OUT"), 0D, Convert.ToDecimal(row("PROFIT_ACCOUNT_OUT")))

                                               Return If(profit < 0, Math.Abs(profit), 0) +
             If(accountInFee < 0, Math.Abs(accountInFee), 0) +
             If(accountOutFee < 0, Math.Abs(accountOutFee), 0)
                                           End Function)
        ' The outgoing-account fee is counted as money out, whatever its sign.
        Dim ProfitAccountOut = validRows.Sum(Function(row) If(row.IsNull("ACCOUNT_OUT_FEE"), 0D, Convert.ToDecimal(row("ACCOUNT_OUT_FEE"))))

        ' Sum AMOUNT where ACCOUNT_IN_CODE is valid and name doesn't contain "خارج"
        Dim totalIn = validRows.
        Where(Function(row) Not row.IsNull("ACCOUNT_IN_CODE") AndAlso row.Field(Of Integer)("ACCOUNT_IN_CODE") >= 0 AndAlso
                           (row.IsNull("ACCOUNT_IN_NAME") OrElse Not row.Field(Of String)("ACCOUNT_IN_NAME").Contains("خارج"))).
        Sum(Function(row) If(row.IsNull("AMOUNT"), 0D, Convert.ToDecimal(row("AMOUNT"))))

        ' Sum AMOUNT where ACCOUNT_OUT_CODE is valid and name doesn't contain "خارج"
        Dim totalOut = validRows.
        Where(Function(row) Not row.IsNull("ACCOUNT_OUT_CODE") AndAlso row.Field(Of Integer)("ACCOUNT_OUT_CODE") >= 0 AndAlso
                           (row.IsNull("ACCOUNT_OUT_NAME") OrElse Not row.Field(Of String)("ACCOUNT_OUT_NAME").Contains("خارج"))).
        Sum(Function(row) If(row.IsNull("AMOUNT"), 0D, Convert.ToDecimal(row("AMOUNT"))))


        ' The drawer balance is the gross money in minus the gross money out. Profit is reported
        ' as the net of positive and negative profit parts.
        Dim In_ = totalIn + totalProfit
        Dim Out_ = totalOut + ProfitAccountOut + negativeProfit
        Dim inDrawer_ = In_ - Out_
        Return New TransactionCalculationsModel With {
            .Profit = totalProfit - negativeProfit,
            .TotalIn = In_,
            .TotalOut = Out_,
            .TotalInDrawer = inDrawer_,
            .TotalCount = validRows.Count
        }
    End Function

    Protected Sub OnPropertyChanged(propertyName As String)
        RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
    End Sub

    ''' <summary>
    ''' Only builds the model and saves nothing. All profit and fee fields start at zero and
    ''' IsCashProfit is True. The creator comes from Mcontrol.currentUser, and CreatedAt is the
    ''' local time as a 24-hour "yyyy-MM-dd HH:mm:ss" string.
    ''' </summary>
    Public Function BuildTransactionModel(
        customerCode As Integer,
        amount As Decimal,
        refId As Integer,
        notes As String,
        transactionType As TransactionTypeEnum,
        source As TransactionSourceEnum,
        Optional accountInCode As Integer? = Nothing,
        Optional accountOutCode As Integer? = Nothing) As TransactionModel

        Return New TransactionModel With {
    .CustomerCode = customerCode,
    .AccountInCode = accountInCode,
    .AccountOutCode = accountOutCode,
    .Amount = amount,
    .ProfitAmount = 0D,
    .ProfitAccountIn = 0D,
    .ProfitAccountOut = 0D,
    .Notes = notes,
    .CreatedBy = Mcontrol.currentUser.UserId,
    .CreatedAt = DateTime.Now.ToString("yyyy-MM-dd HH:mm:ss"),
    .TransactionType = transactionType,
    .IsCashProfit = True,
    .AccountOutFee = 0D,
    .TransactionSourceEnum = source,
    .RefId = refId  ' ← تمرير RefId
}


    End Function

    ''' <summary>
    ''' Replaces the table with the sorted copy that DataGridHelper builds from the grid's sort,
    ''' which also raises PropertyChanged.
    ''' </summary>
    Public Sub SortAndSetTable(dgv As DataGridView)
        TransactionTable = DataGridHelper.GetSortedDataTable(TransactionTable, dgv)
    End Sub
    ''' <summary>
    ''' Reads only the first row of the repository's result. The ByRef outputs are set only when
    ''' that result has rows; otherwise they keep the caller's values and the function returns
    ''' False.
    ''' </summary>
    Public Function IsDuplicateToday(model As TransactionModel,
                                     Optional ByRef duplicateCount As Integer = Nothing,
                                     Optional ByRef duplicateIds As String = "") As Boolean
        Dim result = _repository.CheckDuplicateTransactionToday(model)
        If result.Rows.Count > 0 Then
            duplicateCount = Convert.ToInt32(result.Rows(0)("DUP_COUNT"))
            duplicateIds = result.Rows(0)("DUP_IDS").ToString()
            Return Convert.ToBoolean(result.Rows(0)("IS_DUPLICATE_TODAY"))
        Else
            Return False
        End If
    End Function

    ''' <summary>
    ''' Hands the phone and message directly to WhatsAppManager; nothing here checks the inputs or
    ''' catches errors.
    ''' </summary>
    Public Sub SendText(phone As String, message As String)
        WhatsAppManager.SendText(phone, message)
    End Sub
End Class
