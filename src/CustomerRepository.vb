Imports System.Data.SqlClient

''' <summary>
''' Reads and writes customer rows in CUSTOMER_CODE and derives their money totals from
''' TRANSACTIONS, sending every statement through DatabaseManager. Transaction types 1 and 3 add to
''' the incoming total and types 2 and 3 add to the outgoing total. When
''' My.Settings.MergeProfitInBalanceCustomer is on, cash profit is taken off type 1 amounts and
''' added to type 2 amounts. GetCustomers and GetCustomerStats each carry their own copy of these
''' rules, so a change to one should be mirrored in the other, and both report zero in, out and
''' balance for external customers. AddNewCustomer and UpdateCustomerInDatabase report failures as
''' OperationResult values, while the reads and DeleteCustomerAndTransactions let exceptions escape
''' to the caller.
''' </summary>
Public Class CustomerRepository
    ''' <summary>
    ''' The filter text is inserted verbatim right after the JOIN's ON condition and before GROUP
    ''' BY, using aliases c and t. Text starting with "AND" extends the join, so it only narrows
    ''' which transactions are summed. Text starting with "WHERE" removes rows, and a condition on t
    ''' there drops customers that have no matching transactions. An empty filter returns every
    ''' customer.
    ''' </summary>
    Public Function GetCustomers(Optional filter As String = "") As DataTable
        ' The profit adjustment is decided while the string is built, not inside SQL. With the
        ' setting on, a type 1 row of 1000 with cash profit 50 adds 950 to TOTAL_IN_COME, and a
        ' type 2 row of 1000 with profit 50 adds 1050 to TOTAL_OUT_COME. Type 3 amounts go to both
        ' sides, so they leave BALANCE unchanged. A customer without transactions gets NULL sums,
        ' which the outer ISNULL turns into 0. Active customers sort first, then by name.
        Dim query As String = "

SELECT 
    main.CUSTOMER_CODE,
    main.CUSTOMER_NAME,
    main.CUSTOMER_PHONE_NUMBER,
    
    -- تصفية الداخل إذا كان IS_EXTERNAL = 1
    CASE 
        WHEN main.IS_EXTERNAL = 1 THEN 0 
        ELSE ISNULL(main.TOTAL_IN_COME, 0) 
    END AS TOTAL_IN_COME,

    -- تصفية الخارج إذا كان IS_EXTERNAL = 1
    CASE 
        WHEN main.IS_EXTERNAL = 1 THEN 0 
        ELSE ISNULL(main.TOTAL_OUT_COME, 0) 
    END AS TOTAL_OUT_COME,

    -- تصفية الرصيد النهائي إذا كان IS_EXTERNAL = 1
    CASE 
        WHEN main.IS_EXTERNAL = 1 THEN 0 
        ELSE ISNULL(main.TOTAL_IN_COME, 0) - ISNULL(main.TOTAL_OUT_COME, 0) 
    END AS BALANCE,

    main.IS_EXTERNAL,
    main.DEFAULT_SELL_RATIO,
    main.DEFAULT_BUY_RATIO,
    main.IS_ACTIVE,
    main.NOTES
FROM (
    SELECT 
        c.CUSTOMER_CODE,
        c.CUSTOMER_NAME,
        c.CUSTOMER_PHONE_NUMBER,

-- خد بالك انا وقفت ربط الربح مع العميل 

        -- إجمالي الإيداعات (TransactionType = 1 أو 3)
        SUM(CASE 
            When t.TRANSACTION_TYPE = 1 Then t.AMOUNT" & If(My.Settings.MergeProfitInBalanceCustomer, " - CASE WHEN t.IS_CASH_PROFIT = 1 THEN t.PROFIT ELSE 0 END", "") & "
            WHEN t.TRANSACTION_TYPE = 3 THEN t.AMOUNT  
            ELSE 0 
        END) AS TOTAL_IN_COME,

        -- إجمالي السحوبات (TransactionType = 2 أو 3)
        SUM(CASE 
            When t.TRANSACTION_TYPE = 2 Then t.AMOUNT" & If(My.Settings.MergeProfitInBalanceCustomer, " + CASE WHEN t.IS_CASH_PROFIT = 1 THEN t.PROFIT ELSE 0 END", "") & "
            WHEN t.TRANSACTION_TYPE = 3 THEN t.AMOUNT  
            ELSE 0 
        END) AS TOTAL_OUT_COME,

        c.IS_EXTERNAL,
        c.DEFAULT_SELL_RATIO,
        c.DEFAULT_BUY_RATIO,
        c.IS_ACTIVE,
        c.NOTES
    FROM 
        CUSTOMER_CODE c
    LEFT JOIN 
        TRANSACTIONS t
        ON c.CUSTOMER_CODE = t.CUSTOMER_CODE 
        AND t.TRANSACTION_TYPE IN (1, 2, 3)  -- إضافة الحالة 3 إلى الـ JOIN
       " & filter & "
    GROUP BY 
        c.CUSTOMER_CODE, c.CUSTOMER_NAME, c.CUSTOMER_PHONE_NUMBER, c.IS_EXTERNAL , c.DEFAULT_SELL_RATIO , c.DEFAULT_BUY_RATIO,c.IS_ACTIVE,c.NOTES
) AS main

ORDER BY main.IS_ACTIVE DESC, main.CUSTOMER_NAME ASC;
"


        ' No parameters are passed because the query has no placeholders; the filter is already
        ' part of the text.
        Return DatabaseManager.ExecuteDataTable(query, Nothing)
    End Function

    Public Function AddNewCustomer(customer As CustomerModel) As OperationResult
        Try
            ' Step 1: Check if the customer already exists
            If IsCustomerNameExists(customer.CustomerName) Then
                ' The duplicate check matches the exact name with a separate query before the
                ' insert runs.
                Return OperationResult.Failure("اسم العميل موجود بالفعل.")
            End If

            ' Step 2: Insert new customer and get the ID
            Dim query As String = "
            INSERT INTO CUSTOMER_CODE (CUSTOMER_NAME, CUSTOMER_PHONE_NUMBER , IS_EXTERNAL , DEFAULT_SELL_RATIO , DEFAULT_BUY_RATIO , IS_ACTIVE ,NOTES)
            VALUES (@CustomerName, @CustomerPhoneNumber , @IsExternal , @DEFAULT_SELL_RATIO , @DEFAULT_BUY_RATIO , @IS_ACTIVE ,@NOTES);
            SELECT SCOPE_IDENTITY();"
            Dim parameters As New List(Of SqlParameter) From {
            DatabaseManager.CreateParam("@CustomerName", customer.CustomerName),
            DatabaseManager.CreateParam("@CustomerPhoneNumber", customer.CustomerPhoneNumber),
            DatabaseManager.CreateParam("@IsExternal", customer.IsExternal),
            DatabaseManager.CreateParam("@DEFAULT_SELL_RATIO", customer.DEFAULT_SELL_RATIO),
            DatabaseManager.CreateParam("@DEFAULT_BUY_RATIO", customer.DEFAULT_BUY_RATIO),
            DatabaseManager.CreateParam("@IS_ACTIVE", customer.isActive),
            DatabaseManager.CreateParam("@NOTES", customer.notes)
        }

            ' SCOPE_IDENTITY returns the identity created by the INSERT in this same batch, as a
            ' numeric value, which is why it is converted to Int32.
            Dim newCustomerCode As Integer = Convert.ToInt32(DatabaseManager.ExecuteScalar(query, parameters))

            ' Step 3: Assign new ID to customer model and return success
            customer.CustomerCode = newCustomerCode
            ' The caller's model is changed in place to carry the new code and is returned as the
            ' result payload.
            Return OperationResult.Success("تم إضافة العميل بنجاح.", customer)

        Catch ex As Exception
            ' Every exception ends up here, including the one rethrown by IsCustomerNameExists, so
            ' the caller always gets a result and never an exception.
            Return OperationResult.Failure("حدث خطأ أثناء إضافة العميل: " & ex.Message)
        End Try
    End Function
    ''' <summary>
    ''' The row to change is found by CustomerCode. Unlike AddNewCustomer, nothing checks whether
    ''' the new name is already used by another customer.
    ''' </summary>
    Public Function UpdateCustomerInDatabase(customer As CustomerModel) As OperationResult
        Try
            ' Step 1: Prepare the SQL query for updating the customer record
            Dim query As String = "
            UPDATE CUSTOMER_CODE
            SET CUSTOMER_NAME = @CustomerName,
                CUSTOMER_PHONE_NUMBER = @CustomerPhoneNumber,
                IS_EXTERNAL = @IsExternal,
                DEFAULT_SELL_RATIO = @DEFAULT_SELL_RATIO,
                DEFAULT_BUY_RATIO = @DEFAULT_BUY_RATIO,
                IS_ACTIVE = @IS_ACTIVE,
                NOTES = @NOTES
            WHERE CUSTOMER_CODE = @CustomerCode"

            ' Step 2: Define the parameters for the update query
            Dim parameters As New List(Of SqlParameter) From {
            DatabaseManager.CreateParam("@CustomerCode", customer.CustomerCode),
            DatabaseManager.CreateParam("@CustomerName", customer.CustomerName),
            DatabaseManager.CreateParam("@CustomerPhoneNumber", customer.CustomerPhoneNumber),
            DatabaseManager.CreateParam("@IsExternal", customer.IsExternal),
            DatabaseManager.CreateParam("@DEFAULT_SELL_RATIO", customer.DEFAULT_SELL_RATIO),
            DatabaseManager.CreateParam("@DEFAULT_BUY_RATIO", customer.DEFAULT_BUY_RATIO),
            DatabaseManager.CreateParam("@IS_ACTIVE", customer.isActive),
            DatabaseManager.CreateParam("@NOTES", customer.notes)
        }

            ' Step 3: Execute the query and get the number of affected rows
            Dim result As Integer = DatabaseManager.ExecuteNonQuery(query, parameters)

            ' Step 4: Return the result based on the number of affected rows
            If result > 0 Then
                ' The same model that was passed in is returned; nothing is read back from the
                ' database.
                Return OperationResult.Success("تم تعديل بيانات العميل بنجاح.", customer)
            Else
                ' Zero affected rows means no customer has this code, and that is reported as a
                ' failure rather than an exception.
                Return OperationResult.Failure("لم يتم العثور على العميل المطلوب.")
            End If
        Catch ex As Exception
            Return OperationResult.Failure("حدث خطأ أثناء تعديل العميل: " & ex.Message)
        End Try
    End Function
    Public Function IsCustomerNameExists(customerName As String) As Boolean
        Try
            Dim query As String = "SELECT COUNT(*) FROM CUSTOMER_CODE WHERE CUSTOMER_NAME = @CustomerName"
            Dim param As SqlParameter = DatabaseManager.CreateParam("@CustomerName", customerName)
            ' COUNT(*) always returns one row, so the scalar is never empty.
            Dim count As Integer = Convert.ToInt32(DatabaseManager.ExecuteScalar(query, New SqlParameter() {param}))
            Return count > 0
        Catch ex As Exception
            ' The original exception is wrapped in a plain Exception that keeps only its message.
            ' AddNewCustomer catches it and turns it into a failure result.
            Throw New Exception("Error checking customer name: " & ex.Message)
        End Try
    End Function


    Public Function DeleteCustomerAndTransactions(customerCode As Integer) As Boolean
        Dim deleteTransactionsQuery As String = "DELETE FROM TRANSACTIONS WHERE CUSTOMER_CODE = @CustomerCode"
        Dim deleteCustomerQuery As String = "DELETE FROM CUSTOMER_CODE WHERE CUSTOMER_CODE = @CustomerCode"

        ' A dedicated connection is opened here instead of going through the DatabaseManager
        ' helpers, because both deletes must share one connection and one SqlTransaction.
        Using connection As SqlConnection = DatabaseManager.GetNewConnection()
            connection.Open()

            Using transaction As SqlTransaction = connection.BeginTransaction()
                Try
                    ' حذف معاملات العميل أولاً
                    Using commandTransactions As New SqlCommand(deleteTransactionsQuery, connection, transaction)
                        commandTransactions.Parameters.AddWithValue("@CustomerCode", customerCode)
                        ' Transactions are deleted before the customer, so no TRANSACTIONS row
                        ' still points at the customer code when that row is removed.
                        commandTransactions.ExecuteNonQuery()
                    End Using

                    ' حذف العميل من جدول CUSTOMER_CODE
                    Using commandCustomer As New SqlCommand(deleteCustomerQuery, connection, transaction)
                        commandCustomer.Parameters.AddWithValue("@CustomerCode", customerCode)
                        ' This count covers customer rows only; the number of transactions removed
                        ' is not reported.
                        Dim result As Integer = commandCustomer.ExecuteNonQuery()

                        ' تأكيد العملية
                        transaction.Commit()
                        ' Commit runs before the return. The method returns False when no customer
                        ' row had this code, even though the transaction delete is still
                        ' committed.
                        Return result > 0
                    End Using
                Catch ex As Exception
                    ' التراجع في حالة حدوث خطأ
                    transaction.Rollback()
                    ' The rollback also undoes the transaction delete, and the error is rethrown
                    ' with only its message kept.
                    Throw New Exception("حدث خطأ أثناء الحذف: " & ex.Message)
                End Try
            End Using
        End Using
    End Function

    ''' <summary>
    ''' Returns in/out/balance, profit totals and a transaction count for one customer within a date
    ''' window. The end date is exclusive.
    ''' </summary>
    Public Function GetCustomerStats(customerCode As Integer,
                                 Optional startDate As Date? = Nothing,
                                 Optional endDate As Date? = Nothing) As CustomerStatsModel

        ' ===== تحديد النوافذ الافتراضية (اليوم) مع دعم Custom_Day =====
        Dim defStart As Date, defEnd As Date
        ' With the custom day setting on, CustomDayHelper supplies the window; otherwise the
        ' window runs from midnight today to midnight tomorrow.
        If My.Settings.ActiveStartDayTime Then
            defStart = CustomDayHelper.GetStartOfDay()
            defEnd = CustomDayHelper.GetEndOfDay()
        Else
            defStart = Date.Today
            defEnd = defStart.AddDays(1)
        End If

        ' السلوك:
        ' 1) لو لم يُمرر تواريخ => اليوم المخصص.
        ' 2) لو عند اليوم  (من اليوم ولليوم) => اليوم المخصص.
        ' 3) غير هذا: نفس السلوك القديم.
        If startDate Is Nothing AndAlso endDate Is Nothing Then
            ' When no dates are given, the default window is used, so the result covers today only
            ' and not all of time.
            startDate = defStart
            endDate = defEnd
        ElseIf startDate IsNot Nothing AndAlso endDate IsNot Nothing Then
            Dim s = startDate.Value.Date
            Dim e = endDate.Value.Date
            ' This only applies with the setting on. A range starting on today's date and ending
            ' no later than midnight tomorrow, such as today 00:00 to tomorrow 00:00, is replaced
            ' by the custom day. Any other pair of dates is used exactly as given.
            If s = Date.Today AndAlso endDate.Value <= s.AddDays(1) AndAlso My.Settings.ActiveStartDayTime Then
                startDate = defStart
                endDate = defEnd
            End If
        ElseIf (startDate IsNot Nothing) Xor (endDate IsNot Nothing) Then
            ' When only one bound is given, the missing bound is taken from the default window.
            If startDate Is Nothing Then startDate = defStart
            If endDate Is Nothing Then endDate = defEnd
        End If

        ' ===== SQL واحد =====
        Dim query As String = "
DECLARE @CustomerCode INT      = @P_CustomerCode;
DECLARE @StartDate   DATETIME  = @P_StartDate;     -- قد تكون NULL
DECLARE @EndDate     DATETIME  = @P_EndDate;       -- قد تكون NULL (نستخدم < @EndDate)
DECLARE @MergeProfit BIT       = @P_MergeProfit;

;WITH BASE AS (
    SELECT
        T.ID,
        T.CUSTOMER_CODE,
        T.TRANSACTION_TYPE,
        T.AMOUNT,
        T.PROFIT,
        T.IS_CASH_PROFIT,
        T.CREATED_AT
    FROM TRANSACTIONS T
    WHERE T.CUSTOMER_CODE = @CustomerCode
      AND (@StartDate IS NULL OR T.CREATED_AT >= @StartDate)
      AND (@EndDate   IS NULL OR T.CREATED_AT <  @EndDate)
),
AGG AS (
    SELECT
        -- إجمالي الداخل (1) + (3)
        SUM(
            CASE 
                WHEN TRANSACTION_TYPE = 1 THEN 
                     AMOUNT - CASE WHEN @MergeProfit = 1 AND IS_CASH_PROFIT = 1 THEN PROFIT ELSE 0 END
                WHEN TRANSACTION_TYPE = 3 THEN AMOUNT
                ELSE 0
            END
        ) AS TOTAL_IN_COME,

        -- إجمالي الخارج (2) + (3)
        SUM(
            CASE 
                WHEN TRANSACTION_TYPE = 2 THEN 
                     AMOUNT + CASE WHEN @MergeProfit = 1 AND IS_CASH_PROFIT = 1 THEN PROFIT ELSE 0 END
                WHEN TRANSACTION_TYPE = 3 THEN AMOUNT
                ELSE 0
            END
        ) AS TOTAL_OUT_COME,

        -- أرباح
        SUM(PROFIT)                                              AS TOTAL_PROFIT,
        SUM(CASE WHEN IS_CASH_PROFIT = 1 THEN PROFIT ELSE 0 END) AS TOTAL_CASH_PROFIT,
        SUM(CASE WHEN IS_CASH_PROFIT = 0 THEN PROFIT ELSE 0 END) AS TOTAL_NONCASH_PROFIT,

        -- عدد المعاملات
        COUNT(*) AS TX_COUNT
    FROM BASE
),
CX AS (
    SELECT IS_EXTERNAL
    FROM CUSTOMER_CODE
    WHERE CUSTOMER_CODE = @CustomerCode
)
SELECT
    CASE WHEN CX.IS_EXTERNAL = 1 THEN 0 ELSE ISNULL(AGG.TOTAL_IN_COME, 0)  END AS TOTAL_IN_COME,
    CASE WHEN CX.IS_EXTERNAL = 1 THEN 0 ELSE ISNULL(AGG.TOTAL_OUT_COME, 0) END AS TOTAL_OUT_COME,
    CASE WHEN CX.IS_EXTERNAL = 1 THEN 0 ELSE ISNULL(AGG.TOTAL_IN_COME, 0) - ISNULL(AGG.TOTAL_OUT_COME, 0) END AS BALANCE,
    ISNULL(AGG.TOTAL_PROFIT, 0)         AS TOTAL_PROFIT,
    ISNULL(AGG.TOTAL_CASH_PROFIT, 0)    AS TOTAL_CASH_PROFIT,
    ISNULL(AGG.TOTAL_NONCASH_PROFIT, 0) AS TOTAL_NONCASH_PROFIT,
    ISNULL(AGG.TX_COUNT, 0)             AS TX_COUNT
FROM AGG
CROSS JOIN CX;
"

        ' ===== Parameters =====
        Dim params As New List(Of SqlClient.SqlParameter) From {
        New SqlClient.SqlParameter("@P_CustomerCode", customerCode),
        New SqlClient.SqlParameter("@P_StartDate", If(startDate, DBNull.Value)),
        New SqlClient.SqlParameter("@P_EndDate", If(endDate, DBNull.Value)),
        New SqlClient.SqlParameter("@P_MergeProfit", If(My.Settings.MergeProfitInBalanceCustomer, 1, 0))
    }

        ' The SQL filters rows with CREATED_AT >= start and < end. AGG always produces one row,
        ' even when no transactions match. CROSS JOIN with CX gives one row only if the customer
        ' exists, so an unknown code returns zero rows. Profit totals are not zeroed for external
        ' customers, unlike in, out and balance. The merge setting is passed as a BIT parameter
        ' instead of being spliced into the text.
        Dim dt As DataTable = DatabaseManager.ExecuteDataTable(query, params)

        ' When no row comes back, the model is returned just as it was constructed.
        Dim result As New CustomerStatsModel()
        If dt.Rows.Count > 0 Then
            Dim cx = dt.Rows(0)
            ' Every column passes through ISNULL in the SQL, so none of these conversions ever
            ' sees DBNull.
            result.TotalIn = CDec(cx("TOTAL_IN_COME"))
            result.TotalOut = CDec(cx("TOTAL_OUT_COME"))
            result.Balance = CDec(cx("BALANCE"))
            result.TotalProfit = CDec(cx("TOTAL_PROFIT"))
            result.TotalCashProfit = CDec(cx("TOTAL_CASH_PROFIT"))
            result.TotalNonCashProfit = CDec(cx("TOTAL_NONCASH_PROFIT"))
            result.TransactionsCount = CInt(cx("TX_COUNT"))
        End If

        Return result
    End Function


End Class
