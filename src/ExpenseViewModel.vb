Imports System.ComponentModel

''' <summary>
''' Wraps ExpenseRepository for a bindable UI. Load methods replace ExpenseTable and raise
''' PropertyChanged. Add, update and delete call the repository first and change the loaded table
''' only if that call succeeded.
''' </summary>
Public Class ExpenseViewModel
    Implements INotifyPropertyChanged
    ''' <summary>
    ''' Set by CalculateExpenses to the summed AMOUNT of live rows; totalResult receives their
    ''' count.
    ''' </summary>
    Public totalAmount As Double
    ''' <summary>
    ''' Holds a lazy query over the table, evaluated again by both Sum and Count.
    ''' </summary>
    Dim validRows As IEnumerable(Of DataRow)
    Public totalResult As Integer


    Private ReadOnly _repository As ExpenseRepository
    Public Sub New()
        _repository = New ExpenseRepository()
    End Sub


    Private _expenseTable As DataTable
    ''' <summary>
    ''' The setter is private and is the only place PropertyChanged is raised, so only whole-table
    ''' reloads notify. The row edits below change the DataTable in place.
    ''' </summary>
    Public Property ExpenseTable As DataTable
        Get
            Return _expenseTable
        End Get
        Private Set(value As DataTable)
            _expenseTable = value
            OnPropertyChanged(NameOf(ExpenseTable))
        End Set
    End Property

    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

    Public Sub LoadExpenses()
        ExpenseTable = _repository.GetExpenses()
    End Sub
    Public Sub LoadFilteredExpenses(expenseCode As String, startDate As String, endDate As String)
        ExpenseTable = _repository.GetQuaryExpenses(expenseCode, startDate, endDate)
    End Sub
    ''' <summary>
    ''' Replaces ExpenseTable with the two-column totals table. The add, update and delete methods
    ''' below need the EXPENSE_ID columns, so a list load must run before them again.
    ''' </summary>
    Public Sub GetQuaryExpensesTotals(expenseCode As String, startDate As String, endDate As String)
        ExpenseTable = _repository.GetQuaryExpensesTotals(expenseCode, startDate, endDate)
    End Sub
    ' Add new Expense
    Public Function AddNewExpense(expense As ExpenseModel) As OperationResult
        Dim result = _repository.AddNewExpense(expense)

        If result.IsSuccess Then
            ' ExpenseTable must already be loaded. The id comes from the model because the
            ' repository wrote it there. CREATED_DATE, UPDATED_DATE and ACCOUNT_CODE are not set
            ' in the new row.
            Dim newRow = ExpenseTable.NewRow()
            newRow("EXPENSE_ID") = expense.ExpenseId
            newRow("EXPENSE_TYPE_CODE") = expense.ExpenseTypeCode
            newRow("EXPENSE_TYPE_NAME") = expense.ExpenseTypeName
            newRow("AMOUNT") = expense.Amount
            newRow("NOTES") = expense.Notes
            ExpenseTable.Rows.Add(newRow)
        End If

        Return result
    End Function

    Public Function UpdateExpense(expense As ExpenseModel) As OperationResult
        Dim result = _repository.UpdateExpenseInDatabase(expense)

        If result.IsSuccess Then

            ' If the expense is not in the loaded table, for example after a filtered load, the
            ' database is still updated and success is returned with no row changed.
            Dim existingRow = ExpenseTable.AsEnumerable().FirstOrDefault(Function(row) row.Field(Of Integer)("EXPENSE_ID") = expense.ExpenseId)

            If existingRow IsNot Nothing Then
                existingRow("EXPENSE_TYPE_CODE") = expense.ExpenseTypeCode
                existingRow("EXPENSE_TYPE_NAME") = expense.ExpenseTypeName
                existingRow("AMOUNT") = expense.Amount
                existingRow("NOTES") = expense.Notes
                existingRow("CREATED_DATE") = expense.CreatedDate
                existingRow("UPDATED_DATE") = expense.UpdatedDate
            End If
        End If

        Return result
    End Function
    Public Function DeleteExpense(expenseId As Integer) As OperationResult
        Dim result = _repository.DeleteExpense(expenseId)

        If result.IsSuccess Then

            ' Rows.Remove detaches the row outright instead of marking it Deleted.
            Dim expenseRow = ExpenseTable.AsEnumerable().FirstOrDefault(Function(row) row.Field(Of Integer)("EXPENSE_ID") = expenseId)

            If expenseRow IsNot Nothing Then
                ExpenseTable.Rows.Remove(expenseRow)
            End If
        End If

        Return result
    End Function
    Public Function CalculateExpenses()
        ' Deleted rows are excluded because reading a column of a deleted row throws, and Detached
        ' rows are excluded too. Example: AMOUNT values of 10.5 and 4.5 give totalAmount 15 and
        ' totalResult 2. A DBNull AMOUNT makes Convert.ToDecimal throw.
        validRows = _expenseTable.AsEnumerable() _
                                 .Where(Function(row) row.RowState <> DataRowState.Deleted AndAlso row.RowState <> DataRowState.Detached)

        totalAmount = validRows.Sum(Function(row) Convert.ToDecimal(row("AMOUNT")))
        totalResult = validRows.Count
    End Function
    Protected Sub OnPropertyChanged(propertyName As String)
        RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
    End Sub

    ''' <summary>
    ''' Delegates straight to the repository and adds nothing to ExpenseTable, so a reload is needed
    ''' to show the new row.
    ''' </summary>
    Public Function AddExpenseWithTransaction(expense As ExpenseModel, transaction As TransactionModel) As OperationResult
        Return _repository.AddExpenseWithTransaction(expense, transaction)
    End Function
End Class
