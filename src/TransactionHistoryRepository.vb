Imports System.Data.SqlClient

''' <summary>
''' Records audit rows for transactions in TRANSACTIONS_HISTORY and reads them back with readable
''' names joined in. LogHistory writes one row per call. LogDeletedTransaction first reads the live
''' row from TRANSACTIONS and passes it to LogHistory with action code 3. It must therefore run
''' before that row is removed, or nothing is logged. GetHistory builds its query step by step from
''' optional criteria and returns the rows ordered by action time. All database work goes through
''' the DatabaseManager helpers.
''' </summary>
Public Class TransactionHistoryRepository

    Public Sub LogHistory(ByVal transaction As TransactionModel, ByVal actionType As Integer, ByVal actionBy As Integer)
        ' ACTION_AT comes from GETDATE(), so every timestamp follows the database server's clock
        ' rather than the client's.
        Dim query As String = "
            INSERT INTO TRANSACTIONS_HISTORY (
                TRANSACTION_ID, ACCOUNT_IN_CODE, ACCOUNT_OUT_CODE, CUSTOMER_CODE, AMOUNT,
                PROFIT, IS_CASH_PROFIT, NOTES, TRANSACTION_TYPE, ACCOUNT_OUT_FEE,
                ACTION_TYPE, ACTION_BY, ACTION_AT
            ) VALUES (
                @TransactionId, @AccountInCode, @AccountOutCode, @CustomerCode, @Amount,
                @Profit, @IsCashProfit, @Notes, @TransactionType, @AccountOutFee,
                @ActionType, @ActionBy, GETDATE()
            )"

        ' An empty nullable account code becomes DBNull.Value so the column receives SQL NULL. The
        ' other values are passed as they are.
        Dim params As New List(Of SqlParameter) From {
            DatabaseManager.CreateParam("@TransactionId", transaction.Id),
            DatabaseManager.CreateParam("@AccountInCode", If(transaction.AccountInCode.HasValue, transaction.AccountInCode, DBNull.Value)),
            DatabaseManager.CreateParam("@AccountOutCode", If(transaction.AccountOutCode.HasValue, transaction.AccountOutCode, DBNull.Value)),
            DatabaseManager.CreateParam("@CustomerCode", transaction.CustomerCode),
            DatabaseManager.CreateParam("@Amount", transaction.Amount),
            DatabaseManager.CreateParam("@Profit", transaction.ProfitAmount),
            DatabaseManager.CreateParam("@IsCashProfit", transaction.IsCashProfit),
            DatabaseManager.CreateParam("@Notes", transaction.Notes),
            DatabaseManager.CreateParam("@TransactionType", transaction.TransactionType),
            DatabaseManager.CreateParam("@AccountOutFee", transaction.AccountOutFee),
            DatabaseManager.CreateParam("@ActionType", actionType),
            DatabaseManager.CreateParam("@ActionBy", actionBy)
        }

        DatabaseManager.ExecuteNonQuery(query, params)
    End Sub

    ''' <summary>
    ''' With no criteria every history row is returned. The LEFT JOINs keep a history row even when
    ''' a code has no match in its lookup table; the matching name column then comes back null.
    ''' </summary>
    Public Function GetHistory(Optional ByVal searchCriteria As HistorySearchCriteria = Nothing) As DataTable
        Dim query As String = "
            SELECT
                H.ID,
                H.TRANSACTION_ID,
                C.CUSTOMER_NAME,
                AI.ACCOUNT_NAME AS ACCOUNT_IN_NAME,
                AO.ACCOUNT_NAME AS ACCOUNT_OUT_NAME,
                H.AMOUNT,
                H.PROFIT,
                H.ACCOUNT_OUT_FEE,
                H.IS_CASH_PROFIT,
                TT.TRANSACTION_TYPE_NAME,
                H.NOTES,
                H.ACTION_BY,
                A.ACTION_TYPE_NAME,
                U.USER_NAME,
                H.ACTION_AT,
                H.CUSTOMER_CODE,
                H.ACCOUNT_IN_CODE,
                H.ACCOUNT_OUT_CODE
            FROM TRANSACTIONS_HISTORY H
            LEFT JOIN ACCOUNT_CODE AI ON H.ACCOUNT_IN_CODE = AI.ACCOUNT_CODE
            LEFT JOIN ACCOUNT_CODE AO ON H.ACCOUNT_OUT_CODE = AO.ACCOUNT_CODE
            LEFT JOIN CUSTOMER_CODE C ON H.CUSTOMER_CODE = C.CUSTOMER_CODE
            LEFT JOIN TRANSACTION_TYPE_CODE TT ON H.TRANSACTION_TYPE = TT.TRANSACTION_TYPE_CODE
            LEFT JOIN TB_USER U ON H.ACTION_BY = U.USER_ID
            LEFT JOIN ACTION_TYPE A ON H.ACTION_TYPE = A.ACTION_TYPE_CODE
            WHERE 1 = 1"


        ' The list is filled only by filters that take a parameter, so it can stay empty and the
        ' query still runs.
        Dim param As List(Of SqlParameter) = New List(Of SqlParameter)()

        ' WHERE 1 = 1 above lets each filter be appended with AND without tracking whether it is
        ' the first one.
        If searchCriteria IsNot Nothing Then
            ' Add filters based on searchCriteria
            If Not String.IsNullOrEmpty(searchCriteria.TransactionId) Then
                ' An empty TransactionId string counts as no filter, the same as Nothing.
                query += " AND H.TRANSACTION_ID = @TransactionId"
                param.Add(DatabaseManager.CreateParam("@TransactionId", searchCriteria.TransactionId))
            End If

            If Not String.IsNullOrEmpty(searchCriteria.ActionByCode) Then
                query += " AND H.ACTION_BY " + searchCriteria.ActionByCode
            End If

            If Not String.IsNullOrEmpty(searchCriteria.ActionTypeCode) Then
                query += " AND H.ACTION_TYPE " + searchCriteria.ActionTypeCode
            End If


            ' The date range is applied only when both ends are given; a start or end date on its
            ' own is ignored. BETWEEN includes both ends.
            If (searchCriteria.StartDate <> "" AndAlso searchCriteria.EndDate <> "") Then
                query += " AND H.ACTION_AT BETWEEN @StartDate AND @EndDate"
                param.Add(DatabaseManager.CreateParam("@StartDate", searchCriteria.StartDate))
                param.Add(DatabaseManager.CreateParam("@EndDate", searchCriteria.EndDate))
            End If
        End If

        ' Ascending order puts the oldest action first.
        query += " ORDER BY H.ACTION_AT"
        Return DatabaseManager.ExecuteDataTable(query, param)
    End Function


    ''' <summary>
    ''' If no TRANSACTIONS row has this ID, the method returns without logging anything and without
    ''' an error.
    ''' </summary>
    Public Sub LogDeletedTransaction(transactionId As Integer, deletedBy As Integer)
        ' Step 1: Fetch the transaction
        Dim fetchQuery As String = "SELECT * FROM TRANSACTIONS WHERE ID = @TransactionId"
        Dim txn As TransactionModel = Nothing

        Using reader = DatabaseManager.ExecuteReader(fetchQuery,
        New SqlParameter() {
            DatabaseManager.CreateParam("@TransactionId", transactionId)
        })
            If reader.Read() Then
                ' Id is taken from the argument rather than read from the row. Only the two
                ' account codes and NOTES are checked for NULL. A NULL in any other column makes
                ' Convert throw, and nothing is logged.
                txn = New TransactionModel() With {
                .Id = transactionId,
                .AccountInCode = If(IsDBNull(reader("ACCOUNT_IN_CODE")), CType(Nothing, Integer?), Convert.ToInt32(reader("ACCOUNT_IN_CODE"))),
                .AccountOutCode = If(IsDBNull(reader("ACCOUNT_OUT_CODE")), CType(Nothing, Integer?), Convert.ToInt32(reader("ACCOUNT_OUT_CODE"))),
                .CustomerCode = Convert.ToInt32(reader("CUSTOMER_CODE")),
                .Amount = Convert.ToDecimal(reader("AMOUNT")),
                .ProfitAmount = Convert.ToDecimal(reader("PROFIT")),
                .IsCashProfit = Convert.ToBoolean(reader("IS_CASH_PROFIT")),
                .Notes = If(IsDBNull(reader("NOTES")), Nothing, reader("NOTES").ToString()),
                .TransactionType = Convert.ToInt32(reader("TRANSACTION_TYPE")),
                .AccountOutFee = Convert.ToDecimal(reader("ACCOUNT_OUT_FEE"))
            }
            End If
        End Using

        ' Step 2: If found, log to history with action type 3 (delete)
        If txn IsNot Nothing Then
            ' This runs after the Using block has disposed the reader, so the insert is not issued
            ' while the fetch is still open.
            LogHistory(txn, 3, deletedBy)
        End If

    End Sub
End Class
