''' <summary>
''' Reads, filters, totals, inserts, updates and deletes rows of EXPENSE_DATA through
''' DatabaseManager, joining EXPENSE_TYPE_CODE on reads to supply the type name. Reads return a
''' DataTable. The write methods catch every exception and report it through OperationResult with an
''' Arabic message, so callers branch on IsSuccess instead of catching. AddNewExpense writes the new
''' identity back into the passed model and into the result data. AddExpenseWithTransaction relies
''' on that id to link a transaction record, and if the second insert fails it deletes the expense
''' again before returning the failure.
''' </summary>
Public Class ExpenseRepository
    ''' <summary>
    ''' Used only by AddExpenseWithTransaction to insert the linked transaction record.
    ''' </summary>
    Dim transactionViewModel As New TransactionViewModel

    ''' <summary>
    ''' Returns every expense, highest id first, with the type name and account code.
    ''' ExpenseViewModel's in-memory add, update and delete expect this column set.
    ''' </summary>
    Public Function GetExpenses() As DataTable
        Dim query As String = "
            SELECT 
                e.EXPENSE_ID,
                e.EXPENSE_TYPE_CODE,
                et.EXPENSE_TYPE_NAME, 
                e.AMOUNT,
                e.NOTES,
                e.CREATED_DATE,
                e.UPDATED_DATE,
                e.ACCOUNT_CODE
            FROM EXPENSE_DATA e
            JOIN EXPENSE_TYPE_CODE et ON e.EXPENSE_TYPE_CODE = et.EXPENSE_TYPE_CODE
            ORDER BY e.EXPENSE_ID DESC
                                    "
        Return DatabaseManager.ExecuteDataTable(query, Nothing)
    End Function
    Public Function GetQuaryExpenses(expensesCode As String, startDate As String, endDate As String) As DataTable
        Dim query As String = "
            SELECT 
                e.EXPENSE_ID,
                e.EXPENSE_TYPE_CODE,
                et.EXPENSE_TYPE_NAME,
                e.AMOUNT,
                e.NOTES,
                e.CREATED_DATE,
                e.UPDATED_DATE
            FROM EXPENSE_DATA e
            JOIN EXPENSE_TYPE_CODE et ON e.EXPENSE_TYPE_CODE = et.EXPENSE_TYPE_CODE
            WHERE e.EXPENSE_TYPE_CODE " & expensesCode & "
                AND (@StartDate IS NULL OR e.CREATED_DATE >= @StartDate) AND (@EndDate IS NULL OR e.CREATED_DATE <= @EndDate)"

        ' DateTime.Parse uses the current culture and throws FormatException on unreadable text.
        ' Nothing here catches it, so it reaches the caller. A date-only string parses to
        ' midnight, so the end bound is the start of that day.
        Dim parameters = New List(Of SqlClient.SqlParameter) From {
            DatabaseManager.CreateParam("@StartDate", If(Not String.IsNullOrEmpty(startDate), DateTime.Parse(startDate), DBNull.Value)),
            DatabaseManager.CreateParam("@EndDate", If(Not String.IsNullOrEmpty(endDate), DateTime.Parse(endDate), DBNull.Value))
        }
        Return DatabaseManager.ExecuteDataTable(query, parameters)
    End Function

    ''' <summary>
    ''' Uses the same filter contract as GetQuaryExpenses but returns one row per type name with the
    ''' summed AMOUNT. A type with no rows in range is absent from the result, not shown as zero.
    ''' </summary>
    Public Function GetQuaryExpensesTotals(expensesCode As String, startDate As String, endDate As String) As DataTable
        Dim query As String = "
            SELECT 
                et.EXPENSE_TYPE_NAME, 
                SUM(e.AMOUNT) AS AMOUNT
            FROM EXPENSE_DATA e
            JOIN EXPENSE_TYPE_CODE et ON e.EXPENSE_TYPE_CODE = et.EXPENSE_TYPE_CODE
            WHERE e.EXPENSE_TYPE_CODE " & expensesCode & "
                AND (@StartDate IS NULL OR e.CREATED_DATE >= @StartDate) AND (@EndDate IS NULL OR e.CREATED_DATE <= @EndDate)
            GROUP BY et.EXPENSE_TYPE_NAME"

        Dim parameters = New List(Of SqlClient.SqlParameter) From {
        DatabaseManager.CreateParam("@StartDate", If(Not String.IsNullOrEmpty(startDate), DateTime.Parse(startDate), DBNull.Value)),
        DatabaseManager.CreateParam("@EndDate", If(Not String.IsNullOrEmpty(endDate), DateTime.Parse(endDate), DBNull.Value))
    }

        ' تنفيذ الاستعلام
        Return DatabaseManager.ExecuteDataTable(query, parameters)
    End Function

    ''' <summary>
    ''' Inserts one expense and reads its new identity from the trailing SELECT SCOPE_IDENTITY(),
    ''' which returns the id generated in the same batch.
    ''' </summary>
    Public Function AddNewExpense(expense As ExpenseModel) As OperationResult
        Try
            Dim query As String =
                "
                INSERT INTO EXPENSE_DATA (EXPENSE_TYPE_CODE, AMOUNT, NOTES, CREATED_DATE, UPDATED_DATE , ACCOUNT_CODE)
                VALUES (@ExpenseTypeCode, @Amount, @Notes, @CreatedDate, @UpdatedDate , @ACCOUNT_CODE);
                SELECT SCOPE_IDENTITY();"

            Dim parameters = New List(Of SqlClient.SqlParameter) From {
            DatabaseManager.CreateParam("@ExpenseTypeCode", expense.ExpenseTypeCode),
            DatabaseManager.CreateParam("@Amount", expense.Amount),
            DatabaseManager.CreateParam("@Notes", expense.Notes),
            DatabaseManager.CreateParam("@CreatedDate", expense.CreatedDate),
            DatabaseManager.CreateParam("@UpdatedDate", expense.UpdatedDate),
             DatabaseManager.CreateParam("@ACCOUNT_CODE", expense.AccountCode)
        }
            ' SCOPE_IDENTITY returns a numeric value, hence the Convert.ToInt32. The id is stored
            ' on the model and also passed as result data, so callers can use either.
            Dim newId As Integer = Convert.ToInt32(DatabaseManager.ExecuteScalar(query, parameters))
            expense.ExpenseId = newId
            Return OperationResult.Success("تم إضافة المصروف بنجاح.", newId)
        Catch ex As Exception
            Return OperationResult.Failure("حدث خطأ أثناء إضافة المصروف: " & ex.Message)
        End Try
    End Function
    ''' <summary>
    ''' Overwrites every editable column of the row matching expense.ExpenseId, including
    ''' CREATED_DATE, so the model must carry the original creation date to keep it.
    ''' </summary>
    Public Function UpdateExpenseInDatabase(expense As ExpenseModel) As OperationResult
        Try
            Dim query As String =
        "
                UPDATE EXPENSE_DATA
                SET EXPENSE_TYPE_CODE = @ExpenseTypeCode,
                    AMOUNT = @Amount,
                    NOTES = @Notes,
                    ACCOUNT_CODE = @ACCOUNT_CODE,
                    CREATED_DATE = @CreatedDate,
                    UPDATED_DATE = @UpdatedDate
                WHERE EXPENSE_ID = @ExpenseId"

            Dim parameters = New List(Of SqlClient.SqlParameter) From {
            DatabaseManager.CreateParam("@ExpenseTypeCode", expense.ExpenseTypeCode),
            DatabaseManager.CreateParam("@Amount", expense.Amount),
            DatabaseManager.CreateParam("@Notes", expense.Notes),
            DatabaseManager.CreateParam("@CreatedDate", expense.CreatedDate),
            DatabaseManager.CreateParam("@UpdatedDate", expense.UpdatedDate),
            DatabaseManager.CreateParam("@ExpenseId", expense.ExpenseId),
            DatabaseManager.CreateParam("@ACCOUNT_CODE", expense.AccountCode)
        }

            Dim rowsAffected As Integer = DatabaseManager.ExecuteNonQuery(query, parameters)

            ' Zero affected rows means no expense has that id, and that case is reported as a
            ' failure rather than a silent success.
            If rowsAffected > 0 Then
                Return OperationResult.Success("تم تعديل المصروف بنجاح.", expense)
            Else
                Return OperationResult.Failure("لم يتم العثور على المصروف المطلوب.")
            End If
        Catch ex As Exception
            Return OperationResult.Failure("حدث خطأ أثناء تعديل المصروف: " & ex.Message)
        End Try
    End Function
    ''' <summary>
    ''' Removes one expense by id. A missing id yields a failure result, not an exception.
    ''' </summary>
    Public Function DeleteExpense(expenseId As Integer) As OperationResult
        Try
            Dim query As String =
            "
            DELETE FROM EXPENSE_DATA 
            WHERE EXPENSE_ID = @ExpenseId"
            Dim parameters = New List(Of SqlClient.SqlParameter) From {
            DatabaseManager.CreateParam("@ExpenseId", expenseId)
        }
            Dim rowsAffected As Integer = DatabaseManager.ExecuteNonQuery(query, parameters)
            If rowsAffected > 0 Then
                Return OperationResult.Success("تم حذف المصروف بنجاح.", Nothing)
            Else
                Return OperationResult.Failure("لم يتم العثور على المصروف المطلوب للحذف.")
            End If
        Catch ex As Exception
            Return OperationResult.Failure("حدث خطأ أثناء حذف المصروف: " & ex.Message)
        End Try
    End Function
    ''' <summary>
    ''' Inserts the expense, sets transaction.RefId to its new id, then inserts the transaction, in
    ''' that order because the transaction needs the id. These are two separate calls, not one
    ''' database transaction, so when the transaction insert fails the expense is deleted and the
    ''' transaction's own failure result is returned.
    ''' </summary>
    Public Function AddExpenseWithTransaction(expense As ExpenseModel, transaction As TransactionModel) As OperationResult
        Try
            Dim result = AddNewExpense(expense)
            If Not result.IsSuccess Then Return result
            Dim expenseId = CInt(result.Data)
            transaction.RefId = expenseId
            Dim transactionResult = transactionViewModel.AddNewTransaction(transaction)
            If Not transactionResult.IsSuccess Then
                DeleteExpense(expenseId)
                Return transactionResult
            End If
            ' AddNewTransaction must return the inserted TransactionModel as Data, and its Id is
            ' copied back to the caller's model. On success, Data is an anonymous object with
            ' Expense and Transaction members.
            Dim insertedTransaction As TransactionModel = DirectCast(transactionResult.Data, TransactionModel)
            transaction.Id = insertedTransaction.Id
            Return OperationResult.Success("تمت إضافة المصروف والحركة بنجاح.", New With {.Expense = expense, .Transaction = transaction})
        Catch ex As Exception
            Return OperationResult.Failure("حدث خطأ أثناء الإضافة: " & ex.Message)
        End Try
    End Function

End Class
