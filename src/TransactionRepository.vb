Imports System.Data.SqlClient
''' <summary>
''' Data access for the TRANSACTIONS table: each public method builds one SQL statement with
''' parameters made by DatabaseManager.CreateParam and runs it through DatabaseManager. The write
''' methods report their outcome as an OperationResult instead of throwing, while the read methods
''' return their data and let exceptions pass to the caller.
''' </summary>
Public Class TransactionRepository


    ' دالة إضافة معاملة جديدة
    Public Function AddNewTransaction(ByVal transaction As TransactionModel) As OperationResult
        ' Inserts one row and reads back its identity in the same batch. The store code comes from
        ' the current user's default store, not from the model, and on success the caller's model
        ' is returned with its Id filled in.
        Try
            ' SCOPE_IDENTITY runs in the same batch as the INSERT, so it returns the id generated
            ' by this statement and not one from a trigger or another session; ExecuteScalar picks
            ' up that single value.
            Dim query As String = "
                INSERT INTO TRANSACTIONS 
                (ACCOUNT_IN_CODE, ACCOUNT_OUT_CODE, CUSTOMER_CODE, AMOUNT, PROFIT, NOTES, CREATED_BY, CREATED_AT, UPDATED_BY, UPDATED_AT, TRANSACTION_TYPE, IS_CASH_PROFIT, ACCOUNT_OUT_FEE, SOURCE_CODE, REF_ID, PROFIT_ACCOUNT_IN , PROFIT_ACCOUNT_OUT , STORE_CODE)
                VALUES
                (@AccountInCode, @AccountOutCode, @CustomerCode, @Amount, @Profit, @Notes, @CreatedBy, @CreatedAt, @UpdatedBy, @UpdatedAt, @TransactionType, @IsCashProfit, @AccountOutFee, @SOURCE_CODE, @REF_ID , @PROFIT_ACCOUNT_IN , @PROFIT_ACCOUNT_OUT , @STORE_CODE);
                SELECT SCOPE_IDENTITY();
            "

            ' إعداد المعاملات
            Dim parameters As New List(Of System.Data.SqlClient.SqlParameter) From {
                DatabaseManager.CreateParam("@AccountInCode", If(transaction.AccountInCode.HasValue, CObj(transaction.AccountInCode), DBNull.Value)),
                DatabaseManager.CreateParam("@AccountOutCode", If(transaction.AccountOutCode.HasValue, CObj(transaction.AccountOutCode), DBNull.Value)),
                DatabaseManager.CreateParam("@CustomerCode", transaction.CustomerCode),
                DatabaseManager.CreateParam("@Amount", transaction.Amount),
                DatabaseManager.CreateParam("@Profit", transaction.ProfitAmount),
                DatabaseManager.CreateParam("@PROFIT_ACCOUNT_IN", transaction.ProfitAccountIn),
                DatabaseManager.CreateParam("@PROFIT_ACCOUNT_OUT", transaction.ProfitAccountOut),
                DatabaseManager.CreateParam("@Notes", transaction.Notes),
                DatabaseManager.CreateParam("@CreatedBy", transaction.CreatedBy),
                DatabaseManager.CreateParam("@CreatedAt", transaction.CreatedAt),
                DatabaseManager.CreateParam("@UpdatedBy", If(transaction.UpdatedBy.HasValue, CObj(transaction.UpdatedBy), DBNull.Value)),
                DatabaseManager.CreateParam("@UpdatedAt", If(transaction.UpdatedAt.HasValue, CObj(transaction.UpdatedAt), DBNull.Value)),
                DatabaseManager.CreateParam("@TransactionType", transaction.TransactionType),
                DatabaseManager.CreateParam("@IsCashProfit", transaction.IsCashProfit),
                DatabaseManager.CreateParam("@AccountOutFee", transaction.AccountOutFee),
                DatabaseManager.CreateParam("@SOURCE_CODE", transaction.TransactionSourceEnum),
                DatabaseManager.CreateParam("@STORE_CODE", Mcontrol.currentUser.UserPermissions.global_Permissions.defaultStore),
                DatabaseManager.CreateParam("@REF_ID", transaction.RefId)
            }

            ' تنفيذ عملية الإدخال مع استرجاع ID الجديد
            Dim newId As Integer = Convert.ToInt32(DatabaseManager.ExecuteScalar(query, parameters))
            ' The passed-in model itself is changed, so the caller's reference also sees the new
            ' Id after a success.
            transaction.Id = newId

            Return OperationResult.Success("تمت إضافة المعاملة بنجاح.", transaction)
        Catch ex As Exception
            ' The error is shown to the user here as well as being returned in the failure result.
            MsgBox(ex.Message)
            Return OperationResult.Failure("حدث خطأ أثناء إضافة المعاملة: " & ex.Message)
        End Try
    End Function

    ' دالة تعديل معاملة
    Public Function UpdateTransaction(ByVal transaction As TransactionModel) As OperationResult
        ' Rewrites the editable columns of the row with the model's Id. SOURCE_CODE, REF_ID,
        ' STORE_CODE and CREATED_BY keep their stored values, and UPDATED_BY and UPDATED_AT come
        ' from the current user and the clock, not from the model.
        Try
            ' استعلام SQL لتحديث المعاملة
            Dim query As String = "
                UPDATE TRANSACTIONS
                SET CREATED_AT = @CreatedDate, 
                    UPDATED_AT = @UpdatedDate, 
                    ACCOUNT_IN_CODE = @AccountInCode, 
                    ACCOUNT_OUT_CODE = @AccountOutCode, 
                    CUSTOMER_CODE = @CustomerCode, 
                    AMOUNT = @Amount, 
                    PROFIT_ACCOUNT_IN = @PROFIT_ACCOUNT_IN, 
                    PROFIT_ACCOUNT_OUT = @PROFIT_ACCOUNT_OUT, 
                    PROFIT = @Profit, 
                    IS_CASH_PROFIT = @IsCashProfit, 
                    UPDATED_BY = @UpdatedBy, 
                    ACCOUNT_OUT_FEE = @AccountOutFee, 
                    TRANSACTION_TYPE = @TransactionType, 
                    NOTES = @Notes 
                WHERE ID = @TransactionID
            "

            ' CREATED_AT is written from the model, so the model must carry the row's creation
            ' time or the row's date changes. UpdatedDate is sent as formatted text, so the server
            ' converts it.
            Dim parameters As New List(Of System.Data.SqlClient.SqlParameter) From {
                DatabaseManager.CreateParam("@CreatedDate", transaction.CreatedAt),
                DatabaseManager.CreateParam("@UpdatedDate", DateTime.Now.ToString("yyyy-MM-dd HH:mm:ss")),
                DatabaseManager.CreateParam("@AccountInCode", If(transaction.AccountInCode.HasValue, CObj(transaction.AccountInCode), DBNull.Value)),
                DatabaseManager.CreateParam("@AccountOutCode", If(transaction.AccountOutCode.HasValue, CObj(transaction.AccountOutCode), DBNull.Value)),
                DatabaseManager.CreateParam("@CustomerCode", transaction.CustomerCode),
                DatabaseManager.CreateParam("@Amount", transaction.Amount),
                DatabaseManager.CreateParam("@Profit", transaction.ProfitAmount),
                DatabaseManager.CreateParam("@PROFIT_ACCOUNT_IN", transaction.ProfitAccountIn),
                DatabaseManager.CreateParam("@PROFIT_ACCOUNT_OUT", transaction.ProfitAccountOut),
                DatabaseManager.CreateParam("@IsCashProfit", transaction.IsCashProfit),
                DatabaseManager.CreateParam("@UpdatedBy", Mcontrol.currentUser.UserId),
                DatabaseManager.CreateParam("@AccountOutFee", transaction.AccountOutFee),
                DatabaseManager.CreateParam("@TransactionType", transaction.TransactionType),
                DatabaseManager.CreateParam("@Notes", transaction.Notes),
                DatabaseManager.CreateParam("@TransactionID", transaction.Id)
            }

            ' تنفيذ التحديث
            Dim affectedRows As Integer = DatabaseManager.ExecuteNonQuery(query, parameters)

            ' التحقق من نجاح العملية
            If affectedRows > 0 Then
                ' The returned model is the one passed in; its UpdatedBy and UpdatedAt are not
                ' refreshed with the values just written.
                Return OperationResult.Success("تم تعديل المعاملة بنجاح.", transaction)
            Else
                ' Zero affected rows means no row has that Id, and this is reported as a failure
                ' rather than an exception.
                Return OperationResult.Failure("لم يتم العثور على المعاملة المطلوبة.")
            End If
        Catch ex As Exception
            ' Exceptions here become a failure result only, without the message box that
            ' AddNewTransaction shows.
            Return OperationResult.Failure("حدث خطأ أثناء تعديل المعاملة: " & ex.Message)
        End Try
    End Function

    ''' <summary>
    ''' Changes only the account-out, amount, notes and audit columns of rows with SOURCE_CODE 9 and
    ''' the given REF_ID. Every such row is updated, and other model fields such as AccountInCode or
    ''' ProfitAmount are ignored.
    ''' </summary>
    Public Function UpdateExpenseTransactionOnly(refExpenseId As Integer, updatedTransaction As TransactionModel) As OperationResult
        Try
            ' تعديل فقط المعاملة ذات SOURCE_CODE = 9 و REF_ID = refExpenseId
            Dim query As String = "
            UPDATE TRANSACTIONS
            SET 
                ACCOUNT_OUT_CODE = @AccountOutCode,
                AMOUNT = @Amount,
                NOTES = @Notes,
                UPDATED_BY = @UpdatedBy,
                UPDATED_AT = @UpdatedAt
            WHERE 
                SOURCE_CODE = " & CStr(9) & " AND
                REF_ID = @RefId
        "

            ' An AccountOutCode without a value writes NULL. UpdatedAt is passed here as a
            ' DateTime, unlike the text timestamp used in UpdateTransaction.
            Dim parameters As New List(Of System.Data.SqlClient.SqlParameter) From {
                DatabaseManager.CreateParam("@AccountOutCode", If(updatedTransaction.AccountOutCode.HasValue, CObj(updatedTransaction.AccountOutCode), DBNull.Value)),
                DatabaseManager.CreateParam("@Amount", updatedTransaction.Amount),
                DatabaseManager.CreateParam("@Notes", updatedTransaction.Notes),
                DatabaseManager.CreateParam("@UpdatedBy", Mcontrol.currentUser.UserId),
                DatabaseManager.CreateParam("@UpdatedAt", DateTime.Now),
                DatabaseManager.CreateParam("@RefId", refExpenseId)
            }

            Dim affectedRows As Integer = DatabaseManager.ExecuteNonQuery(query, parameters)

            ' Any positive count is success, so several matching rows still give a single success
            ' result with no payload.
            If affectedRows > 0 Then
                Return OperationResult.Success("تم تعديل بيانات المعاملة المرتبطة بالمصروف بنجاح.", Nothing)
            Else
                Return OperationResult.Failure("لم يتم العثور على المعاملة المرتبطة بالمصروف.")
            End If
        Catch ex As Exception
            Return OperationResult.Failure("حدث خطأ أثناء تعديل المعاملة: " & ex.Message)
        End Try
    End Function


    ' دالة حذف معاملة
    Public Function DeleteTransaction(ByVal transactionID As Integer) As OperationResult
        ' Only the TRANSACTIONS row with that ID is targeted; a missing ID yields a failure
        ' result, not an exception.
        Try
            Dim query As String = "DELETE FROM TRANSACTIONS WHERE ID = @TransactionID"
            Dim parameters As New List(Of System.Data.SqlClient.SqlParameter) From {
                DatabaseManager.CreateParam("@TransactionID", transactionID)
            }

            ' تنفيذ الحذف
            Dim affectedRows As Integer = DatabaseManager.ExecuteNonQuery(query, parameters)

            ' التحقق من نتيجة الحذف
            If affectedRows > 0 Then
                Return OperationResult.Success("تم حذف المعاملة بنجاح.", Nothing)
            Else
                Return OperationResult.Failure("لم يتم العثور على المعاملة المطلوبة للحذف.")
            End If
        Catch ex As Exception
            Return OperationResult.Failure("حدث خطأ أثناء الحذف: " & ex.Message)
        End Try
    End Function

    ''' <summary>
    ''' Deletes every row with SOURCE_CODE 9 and the given REF_ID in one statement. Rows from other
    ''' sources that share the same REF_ID are kept.
    ''' </summary>
    Public Function DeleteExpenseTransactionOnly(refExpenseId As Integer) As OperationResult
        Try
            ' استعلام الحذف باستخدام SOURCE_CODE = 9 و REF_ID = refExpenseId
            Dim query As String = "
            DELETE FROM TRANSACTIONS
            WHERE 
                SOURCE_CODE = " & CStr(9) & " AND
                REF_ID = @RefId
        "

            Dim parameters As New List(Of System.Data.SqlClient.SqlParameter) From {
                DatabaseManager.CreateParam("@RefId", refExpenseId)
            }

            Dim affectedRows As Integer = DatabaseManager.ExecuteNonQuery(query, parameters)

            ' A count above one is possible here, because the WHERE is not on the key; any
            ' positive count is success.
            If affectedRows > 0 Then
                Return OperationResult.Success("تم حذف المعاملة المرتبطة بالمصروف بنجاح.", Nothing)
            Else
                Return OperationResult.Failure("لم يتم العثور على المعاملة المرتبطة بالمصروف.")
            End If
        Catch ex As Exception
            Return OperationResult.Failure("حدث خطأ أثناء حذف المعاملة: " & ex.Message)
        End Try
    End Function


    ' دالة جلب المعاملات
    Public Function GetTransactions(isTodayOnly As Boolean,
                                Optional searchCriteria As TransactionSearchCriteria = Nothing) As DataTable

        ' ================================
        ' 1) تحديد نوع الأرصدة المطلوبة
        ' ================================
        Dim showAfterEnabled = My.Settings.EnableCustomerBalanceAfter
        ' Builds the transaction list query in stages. Filters come from either the today window
        ' or the search criteria, a base CTE adds display names, and optional balance CTEs are
        ' switched on by user settings. The final SELECT's extra columns and joins follow the same
        ' settings.
        Dim showInBefore = My.Settings.EnableAccountInBalanceBefore
        Dim showInAfter = My.Settings.EnableAccountInBalanceAfter
        Dim showOutBefore = My.Settings.EnableAccountOutBalanceBefore
        Dim showOutAfter = My.Settings.EnableAccountOutBalanceAfter

        ' includeEffects is true when any of the four account-balance columns is enabled, so
        ' OrderedEffects is defined whenever a later IN_EFF or OUT_EFF join needs it.
        Dim includeEffects = showInBefore Or showInAfter Or showOutBefore Or showOutAfter
        ' The customer-balance CTEs and the CB join are keyed to the same setting, which keeps
        ' them in step.
        Dim includeCustomerBalance = showAfterEnabled

        ' ================================
        ' 2) بناء شروط WHERE للاستعلام
        ' ================================
        Dim filters As New List(Of String)
        ' Only the date and notes filters go through parameters; the other filters are written
        ' straight into the SQL text.
        Dim parameters As New List(Of SqlParameter)

        Dim storesPermission As List(Of Integer) = Nothing

        ' The null-conditional chain lets a missing user or permission object leave
        ' storesPermission as Nothing, and then no store filter is added.
        If Mcontrol.currentUser?.UserPermissions?.global_Permissions?.allowedStores IsNot Nothing Then
            storesPermission = Mcontrol.currentUser.UserPermissions.global_Permissions.allowedStores
        End If


        ' An empty allowed-store list is treated like no list, so all stores are returned. For
        ' example, stores 3 and 7 produce T.STORE_CODE IN (3,7).
        If storesPermission IsNot Nothing AndAlso storesPermission.Count > 0 Then
            Dim storeIdsString = String.Join(",", storesPermission)
            filters.Add($"T.STORE_CODE IN ({storeIdsString})") ' ✔ أسهل وأسرع من EXISTS
        End If

        ' In today mode the search criteria are ignored entirely, even when they are passed.
        If isTodayOnly Then
            ' With a custom start-of-day setting, the window comes from CustomDayHelper and
            ' BETWEEN includes both ends. Otherwise the window is the server's calendar day, from
            ' midnight up to but not including the next midnight.
            If My.Settings.ActiveStartDayTime Then
                parameters.Add(DatabaseManager.CreateParam("@StartDate", CustomDayHelper.GetFormattedStart()))
                parameters.Add(DatabaseManager.CreateParam("@EndDate", CustomDayHelper.GetFormattedEnd()))
                filters.Add("T.CREATED_AT BETWEEN @StartDate AND @EndDate")

            Else

                filters.Add("
                T.CREATED_AT >= CAST(GETDATE() AS DATE)
                AND T.CREATED_AT < DATEADD(DAY, 1, CAST(GETDATE() AS DATE))
            ")

            End If

        Else
            ' Each criteria string is appended right after the column name, so it must carry its
            ' own operator and value, such as "= 5" or "IN (1,2)". An empty or Nothing string
            ' skips the filter.
            If Not String.IsNullOrEmpty(searchCriteria?.CustomerCode) Then
                filters.Add("T.CUSTOMER_CODE " & searchCriteria.CustomerCode)
            End If

            If Not String.IsNullOrEmpty(searchCriteria?.AccountCode) Then

                ' One account criterion matches the transaction when either its in side or its out
                ' side uses the account.
                filters.Add("(T.ACCOUNT_IN_CODE " & searchCriteria.AccountCode & " OR T.ACCOUNT_OUT_CODE " & searchCriteria.AccountCode & ")")
            End If

            If Not String.IsNullOrEmpty(searchCriteria?.AccountTypeCode) Then

                ' AI and AO are the account joins inside FilteredTransactions, which is where this
                ' filter text ends up, so the aliases resolve there.
                filters.Add("(AO.ACCOUNT_TYPE_CODE " & searchCriteria.AccountTypeCode & " OR AI.ACCOUNT_TYPE_CODE " & searchCriteria.AccountTypeCode & ")")
            End If

            If Not String.IsNullOrEmpty(searchCriteria?.CreatedByCode) Then
                filters.Add("T.CREATED_BY " & searchCriteria.CreatedByCode)
            End If

            If Not String.IsNullOrEmpty(searchCriteria?.TransactionTypeCode) Then
                filters.Add("T.TRANSACTION_TYPE " & searchCriteria.TransactionTypeCode)
            End If

            If Not String.IsNullOrEmpty(searchCriteria?.storeCode) Then
                filters.Add("T.STORE_CODE " & searchCriteria.storeCode)
            End If


            ' Amount text that fails to parse with invariant culture is dropped rather than turned
            ' into a filter. A value like 1,250.5 parses and becomes T.AMOUNT = 1250.5.
            If Not String.IsNullOrEmpty(searchCriteria?.Amount) Then
                Dim parsedAmount As Decimal
                If Decimal.TryParse(searchCriteria.Amount, Globalization.NumberStyles.Any, Globalization.CultureInfo.InvariantCulture, parsedAmount) Then
                    filters.Add("T.AMOUNT = " & parsedAmount.ToString(Globalization.CultureInfo.InvariantCulture))
                End If
            End If

            ' The date range applies only when both ends are given; one end alone is ignored.
            If Not String.IsNullOrEmpty(searchCriteria?.StartDate) AndAlso Not String.IsNullOrEmpty(searchCriteria?.EndDate) Then
                filters.Add("T.CREATED_AT BETWEEN @StartDate AND @EndDate")
                parameters.Add(DatabaseManager.CreateParam("@StartDate", searchCriteria.StartDate))
                parameters.Add(DatabaseManager.CreateParam("@EndDate", searchCriteria.EndDate))
            End If

            If Not String.IsNullOrEmpty(searchCriteria?.Notes) Then
                ' The notes text is passed as a parameter and wrapped in % on the SQL side, so it
                ' matches anywhere inside NOTES; % or _ in the user's text still act as wildcards.
                filters.Add("T.NOTES LIKE '%' + @Notes + '%'")
                parameters.Add(DatabaseManager.CreateParam("@Notes", searchCriteria.Notes))
            End If
        End If


        ' The clause starts with " AND " because it follows WHERE 1=1. For example, filters
        ' "T.AMOUNT = 50" and "T.CREATED_BY = 2" give " AND T.AMOUNT = 50 AND T.CREATED_BY = 2",
        ' and no filters give an empty string.
        Dim whereClause = If(filters.Count > 0, " AND " & String.Join(" AND ", filters), "")

        ' ================================
        ' 3) الجزء المشترك (FilteredTransactions)
        ' ================================
        Dim commonPart As String = $"
WITH FilteredTransactions AS (
    SELECT
        T.ID,
        T.ACCOUNT_IN_CODE,
        T.ACCOUNT_OUT_CODE,
        T.AMOUNT,
        T.PROFIT,
        T.PROFIT_ACCOUNT_IN,
        T.PROFIT_ACCOUNT_OUT,
        T.ACCOUNT_OUT_FEE,
        T.IS_CASH_PROFIT,
        T.CREATED_AT,
        T.CUSTOMER_CODE,
        T.CREATED_BY,
        T.UPDATED_AT,
        T.UPDATED_BY,
        T.TRANSACTION_TYPE,
        T.SOURCE_CODE,
        AI.ACCOUNT_NAME AS ACCOUNT_IN_NAME,
        AO.ACCOUNT_NAME AS ACCOUNT_OUT_NAME,
        AI.IS_CASH_ACCOUNT AS IN_IS_CASH,
        AO.IS_CASH_ACCOUNT AS OUT_IS_CASH,
        C.CUSTOMER_NAME,
        C.IS_EXTERNAL,
        S.SOURCE_NAME,
        U.USER_NAME,
        U_UPDATED.USER_NAME AS UPDATED_BY_NAME,
        T.NOTES,
        PS.STORE_NAME
    FROM TRANSACTIONS T
    LEFT JOIN ACCOUNT_CODE AI ON T.ACCOUNT_IN_CODE = AI.ACCOUNT_CODE
    LEFT JOIN ACCOUNT_CODE AO ON T.ACCOUNT_OUT_CODE = AO.ACCOUNT_CODE
    LEFT JOIN CUSTOMER_CODE C ON T.CUSTOMER_CODE = C.CUSTOMER_CODE
    LEFT JOIN PRODUCT_STORE PS ON T.STORE_CODE = PS.STORE_CODE
    LEFT JOIN TRANSACTION_SOURCES S ON T.SOURCE_CODE = S.SOURCE_CODE
    LEFT JOIN TB_USER U ON T.CREATED_BY = U.USER_ID
    LEFT JOIN TB_USER U_UPDATED ON T.UPDATED_BY = U_UPDATED.USER_ID
    WHERE 1=1 -- WHERE_PLACEHOLDER
)
"

        ' ================================
        ' 4) الجزء الديناميكي (AccountEffects & CustomerBalance)
        ' ================================
        Dim dynamicCTEs As New List(Of String)

        ' Each AllAccountEffects row is one movement on one account. The in account gains AMOUNT
        ' and the out account loses it, and the per-side profit columns go to their own sides.
        ' Non-cash profit goes to the in account if it is non-cash, else to the out account if
        ' that is non-cash. Cash profit is added once to every cash account. The leading comma
        ' continues the WITH list opened by commonPart.
        If includeEffects Then
            ' These CTEs read all of TRANSACTIONS, not FilteredTransactions, so balances reflect
            ' full history whatever the filters. Grouping by ID and account nets one transaction's
            ' parts on the same account. The running SUM, ordered by CREATED_AT then ID, gives
            ' each account's balance after that transaction, with ID breaking ties between equal
            ' timestamps.
            dynamicCTEs.Add("
,AllAccountEffects AS (
    SELECT ID, ACCOUNT_IN_CODE AS AccountCode, CREATED_AT, AMOUNT AS Effect FROM TRANSACTIONS
    UNION ALL
    SELECT ID, ACCOUNT_OUT_CODE, CREATED_AT, -AMOUNT FROM TRANSACTIONS
    UNION ALL
    SELECT ID, ACCOUNT_IN_CODE, CREATED_AT, PROFIT_ACCOUNT_IN FROM TRANSACTIONS
    WHERE PROFIT_ACCOUNT_IN IS NOT NULL AND PROFIT_ACCOUNT_IN <> 0
    UNION ALL
    SELECT ID, ACCOUNT_OUT_CODE, CREATED_AT, PROFIT_ACCOUNT_OUT FROM TRANSACTIONS
    WHERE PROFIT_ACCOUNT_OUT IS NOT NULL AND PROFIT_ACCOUNT_OUT <> 0
    UNION ALL
    SELECT T.ID,
           CASE WHEN AI.IS_CASH_ACCOUNT = 0 THEN T.ACCOUNT_IN_CODE
                WHEN AO.IS_CASH_ACCOUNT = 0 THEN T.ACCOUNT_OUT_CODE
           END,
           T.CREATED_AT,
           T.PROFIT
    FROM TRANSACTIONS T
    LEFT JOIN ACCOUNT_CODE AI ON T.ACCOUNT_IN_CODE = AI.ACCOUNT_CODE
    LEFT JOIN ACCOUNT_CODE AO ON T.ACCOUNT_OUT_CODE = AO.ACCOUNT_CODE
    WHERE T.IS_CASH_PROFIT = 0
    UNION ALL
    SELECT T.ID, AC.ACCOUNT_CODE, T.CREATED_AT, T.PROFIT
    FROM TRANSACTIONS T
    INNER JOIN ACCOUNT_CODE AC ON AC.IS_CASH_ACCOUNT = 1
    WHERE T.IS_CASH_PROFIT = 1
),
AccountEffectGrouped AS (
    SELECT ID, AccountCode, CREATED_AT, SUM(Effect) AS NetEffect
    FROM AllAccountEffects
    WHERE AccountCode IS NOT NULL
    GROUP BY ID, AccountCode, CREATED_AT
),
OrderedEffects AS (
    SELECT 
        AccountCode,
        CREATED_AT,
        ID,
        NetEffect,
        SUM(NetEffect) OVER (PARTITION BY AccountCode ORDER BY CREATED_AT, ID) AS RunningBalance
    FROM AccountEffectGrouped
)")
        End If

        ' CustomerBalanceRaw covers every transaction that has a customer, so the balance after a
        ' row includes earlier rows hidden by the filters. External customers, and types other
        ' than 1 and 2, add nothing.
        If includeCustomerBalance Then
            ' For example, a type 1 row of 100 with cash profit 5 adds 95, then a type 2 row of 40
            ' with cash profit 2 adds -42, giving running balances of 95 and then 53. Rows whose
            ' profit is not cash add only plus or minus AMOUNT.
            dynamicCTEs.Add("
,CustomerBalanceRaw AS (
    SELECT 
        T.ID,
        T.CUSTOMER_CODE,
        T.CREATED_AT,
        ISNULL(SUM(
            CASE 
                WHEN C.IS_EXTERNAL = 1 THEN 0
                WHEN T.TRANSACTION_TYPE = 1 THEN T.AMOUNT - IIF(T.IS_CASH_PROFIT = 1, T.PROFIT, 0)
                WHEN T.TRANSACTION_TYPE = 2 THEN -T.AMOUNT - IIF(T.IS_CASH_PROFIT = 1, T.PROFIT, 0)
                ELSE 0
            END
        ) OVER (PARTITION BY T.CUSTOMER_CODE ORDER BY T.CREATED_AT, T.ID), 0) AS CustomerBalanceAfter
    FROM TRANSACTIONS T
    LEFT JOIN CUSTOMER_CODE C ON T.CUSTOMER_CODE = C.CUSTOMER_CODE
    WHERE T.CUSTOMER_CODE IS NOT NULL
),
CustomerBalances AS (
    SELECT T.ID, R.CustomerBalanceAfter
    FROM FilteredTransactions T
    LEFT JOIN CustomerBalanceRaw R ON T.ID = R.ID
)")
        End If

        ' دمج كل الجزئيات
        Dim fullCTE = commonPart & String.Join(vbCrLf, dynamicCTEs)

        ' ================================
        ' 5) الجزء المشترك (SELECT)
        ' ================================
        Dim selectBuilder As New Text.StringBuilder()
        selectBuilder.AppendLine("SELECT")
        selectBuilder.AppendLine("    T.ID,")
        selectBuilder.AppendLine("    T.CUSTOMER_CODE,")
        selectBuilder.AppendLine("    T.CUSTOMER_NAME,")
        selectBuilder.AppendLine("    T.ACCOUNT_IN_CODE,")
        selectBuilder.AppendLine("    T.ACCOUNT_IN_NAME,")
        selectBuilder.AppendLine("    T.ACCOUNT_OUT_CODE,")
        selectBuilder.AppendLine("    T.ACCOUNT_OUT_NAME,")
        selectBuilder.AppendLine("    T.AMOUNT,")
        selectBuilder.AppendLine("    T.PROFIT,")
        selectBuilder.AppendLine("    T.PROFIT_ACCOUNT_IN,")
        selectBuilder.AppendLine("    T.PROFIT_ACCOUNT_OUT,")
        selectBuilder.AppendLine("    T.ACCOUNT_OUT_FEE,")

        ' The optional balance columns go between ACCOUNT_OUT_FEE and NOTES, so the positions of
        ' the later columns depend on which settings are on.
        If showAfterEnabled Then
            selectBuilder.AppendLine("    ISNULL(CB.CustomerBalanceAfter, 0) AS CUSTOMER_BALANCE_AFTER,")
        End If
        If showInBefore Then
            ' Balance before is the running balance minus this transaction's net effect on the
            ' account. For example, a balance of 100 and an incoming 50 give IN_BALANCE_AFTER 150
            ' and IN_BALANCE_BEFORE 100.
            selectBuilder.AppendLine("    ISNULL(IN_EFF.RunningBalance, 0) - ISNULL(IN_EFF.NetEffect, 0) AS IN_BALANCE_BEFORE,")
        End If
        If showInAfter Then
            selectBuilder.AppendLine("    ISNULL(IN_EFF.RunningBalance, 0) AS IN_BALANCE_AFTER,")
        End If
        If showOutBefore Then
            selectBuilder.AppendLine("    ISNULL(OUT_EFF.RunningBalance, 0) - ISNULL(OUT_EFF.NetEffect, 0) AS OUT_BALANCE_BEFORE,")
        End If
        If showOutAfter Then
            ' ACCOUNT_OUT_FEE is not part of AllAccountEffects, so it is subtracted only in this
            ' column. It does not carry into later rows' running balance or into
            ' OUT_BALANCE_BEFORE.
            selectBuilder.AppendLine("    ISNULL(OUT_EFF.RunningBalance, 0) - ISNULL(T.ACCOUNT_OUT_FEE, 0) AS OUT_BALANCE_AFTER,")
        End If

        selectBuilder.AppendLine("    T.NOTES,")
        selectBuilder.AppendLine("    T.CREATED_AT,")
        selectBuilder.AppendLine("    T.USER_NAME,")
        selectBuilder.AppendLine("    T.CREATED_BY,")
        selectBuilder.AppendLine("    T.UPDATED_AT,")
        selectBuilder.AppendLine("    T.UPDATED_BY_NAME,")
        selectBuilder.AppendLine("    T.IS_CASH_PROFIT,")
        selectBuilder.AppendLine("    T.SOURCE_NAME,")
        selectBuilder.AppendLine("    T.TRANSACTION_TYPE,")
        selectBuilder.AppendLine("    T.STORE_NAME")
        selectBuilder.AppendLine("FROM FilteredTransactions T")

        If showInBefore Or showInAfter Then
            ' Joining on both account code and ID picks this transaction's single effect row for
            ' the in account. A row with no in account finds no match, and the ISNULLs above then
            ' give 0.
            selectBuilder.AppendLine("LEFT JOIN OrderedEffects IN_EFF ON T.ACCOUNT_IN_CODE = IN_EFF.AccountCode AND T.ID = IN_EFF.ID")
        End If
        If showOutBefore Or showOutAfter Then
            selectBuilder.AppendLine("LEFT JOIN OrderedEffects OUT_EFF ON T.ACCOUNT_OUT_CODE = OUT_EFF.AccountCode AND T.ID = OUT_EFF.ID")
        End If
        If showAfterEnabled Then
            ' A filtered row with no customer gets no CustomerBalanceAfter, which the select turns
            ' into 0.
            selectBuilder.AppendLine("LEFT JOIN CustomerBalances CB ON T.ID = CB.ID")
        End If

        ' همان شرط الترتيب القديم
        selectBuilder.AppendLine("ORDER BY T.ID DESC;")

        ' ================================
        ' 6) اندماج الجزء المشترك مع الديناميكي
        ' ================================
        Dim query As String = fullCTE & vbCrLf & selectBuilder.ToString()
        ' The replace happens after all parts are joined. Only the base CTE holds the marker, so
        ' the filters land inside FilteredTransactions and the balance CTEs stay unfiltered; with
        ' no filters the marker becomes empty.
        query = query.Replace("-- WHERE_PLACEHOLDER", whereClause)

        ' ================================
        ' 7) تنفيذ وإرجاع النتيجة
        ' ================================
        Return DatabaseManager.ExecuteDataTable(query, parameters)
    End Function



    ''' <summary>
    ''' Looks for rows in the current day window with the same customer, accounts, amount and
    ''' profit. Because the final SELECT aggregates without GROUP BY, it always returns exactly one
    ''' row: with no match it has IS_DUPLICATE_TODAY 0, DUP_COUNT 0, and NULL for DUP_IDS and both
    ''' times.
    ''' </summary>
    Public Function CheckDuplicateTransactionToday(ByVal model As TransactionModel) As DataTable
        ' ISNULL with -1 lets a NULL code match a NULL code. A NULL type or cash-profit parameter
        ' switches that test off, and a stored NULL PROFIT counts as 0.
        Dim sql = "
;WITH TodayTx AS (
    SELECT ID, CUSTOMER_CODE, ACCOUNT_IN_CODE, ACCOUNT_OUT_CODE,
           AMOUNT, PROFIT, TRANSACTION_TYPE, IS_CASH_PROFIT, CREATED_AT
    FROM TRANSACTIONS
    WHERE CREATED_AT >= @StartDate AND CREATED_AT < @EndDate
),
Matches AS (
    SELECT *
    FROM TodayTx T
    WHERE ISNULL(T.CUSTOMER_CODE,-1)    = ISNULL(@CustomerCode,-1)
      AND ISNULL(T.ACCOUNT_IN_CODE,-1)  = ISNULL(@AccountInCode,-1)
      AND ISNULL(T.ACCOUNT_OUT_CODE,-1) = ISNULL(@AccountOutCode,-1)
      AND T.AMOUNT = @Amount
      AND ISNULL(T.PROFIT,0) = @Profit
      AND (@TransactionType IS NULL OR T.TRANSACTION_TYPE = @TransactionType)
      AND (@IsCashProfit IS NULL OR T.IS_CASH_PROFIT = @IsCashProfit)
)
SELECT 
    CASE WHEN EXISTS (SELECT 1 FROM Matches) THEN 1 ELSE 0 END AS IS_DUPLICATE_TODAY,
    COUNT(*) AS DUP_COUNT,
    STRING_AGG(CAST(ID AS VARCHAR(20)), ',') AS DUP_IDS,
    MIN(CREATED_AT) AS FIRST_AT,
    MAX(CREATED_AT) AS LAST_AT
FROM Matches;
"
        Dim p As New List(Of SqlParameter)
        Dim startOfDay, endOfToday As DateTime
        ' The end bound here is exclusive in both modes, unlike the BETWEEN used by
        ' GetTransactions in custom-day mode.
        If My.Settings.ActiveStartDayTime Then
            p.Add(DatabaseManager.CreateParam("@StartDate", CustomDayHelper.GetFormattedStart()))
            p.Add(DatabaseManager.CreateParam("@EndDate", CustomDayHelper.GetFormattedEnd()))
        Else
            ' startOfDay and endOfToday are used only on this branch. Here the window is the local
            ' machine's calendar day, while GetTransactions' non-custom branch uses the server's
            ' GETDATE.
            startOfDay = Date.Today
            endOfToday = startOfDay.AddDays(1)
            p.Add(DatabaseManager.CreateParam("@StartDate", startOfDay))
            p.Add(DatabaseManager.CreateParam("@EndDate", endOfToday))

        End If

        p.Add(DatabaseManager.CreateParam("@CustomerCode", model.CustomerCode))
        ' The two-argument If returns the code when the nullable has a value and DBNull otherwise,
        ' so a missing account becomes SQL NULL and is matched through ISNULL.
        p.Add(DatabaseManager.CreateParam("@AccountInCode", If(model.AccountInCode, DBNull.Value)))
        p.Add(DatabaseManager.CreateParam("@AccountOutCode", If(model.AccountOutCode, DBNull.Value)))
        p.Add(DatabaseManager.CreateParam("@Amount", model.Amount))
        p.Add(DatabaseManager.CreateParam("@Profit", model.ProfitAmount))
        p.Add(DatabaseManager.CreateParam("@TransactionType", model.TransactionType))
        p.Add(DatabaseManager.CreateParam("@IsCashProfit", model.IsCashProfit))

        Return DatabaseManager.ExecuteDataTable(sql, p)
    End Function


    ''' <summary>
    ''' Matches on REF_ID alone, across every SOURCE_CODE. With no ORDER BY, any one of several
    ''' matching rows may be returned, and Nothing means no row has that REF_ID.
    ''' </summary>
    Public Function GetTransactionCodeByRefId(refId As Integer) As Integer?
        Dim query As String = "SELECT TOP 1 ID FROM TRANSACTIONS WHERE REF_ID = @REF_ID"
        Dim dt = DatabaseManager.ExecuteDataTable(query, New SqlParameter() {
        DatabaseManager.CreateParam("@REF_ID", refId)
    })
        If dt.Rows.Count > 0 Then
            Return Convert.ToInt32(dt.Rows(0)("ID"))
        Else
            Return Nothing
        End If
    End Function

    ''' <summary>
    ''' Returns the code of an IS_EXTERNAL customer, or Nothing when none exists; when there are
    ''' several, no ORDER BY decides which one comes back.
    ''' </summary>
    Public Function GetExternalCustomerCode() As Integer?
        Dim query As String = "SELECT TOP 1 CUSTOMER_CODE FROM CUSTOMER_CODE WHERE IS_EXTERNAL = 1"
        Dim dt = DatabaseManager.ExecuteDataTable(query, Nothing)
        If dt.Rows.Count > 0 Then
            Return Convert.ToInt32(dt.Rows(0)("CUSTOMER_CODE"))
        Else
            Return Nothing
        End If
    End Function

    ''' <summary>
    ''' Records a transaction for the external customer with zero profit and fee. If the insert
    ''' fails it throws InvalidOperationException with the result message, so callers get an
    ''' exception rather than an OperationResult.
    ''' </summary>
    Public Sub CreateAndSaveTransaction(amount As Decimal, refId As Integer, notes As String, transactionType As TransactionTypeEnum, source As TransactionSourceEnum, Optional accountInCode As Integer? = Nothing, Optional accountOutCode As Integer? = Nothing)
        ' If no external customer exists, the .Value below throws InvalidOperationException before
        ' anything is written.
        Dim externalCustomerCode = GetExternalCustomerCode()

        ' The round trip of CreatedAt through a formatted string drops sub-second precision. Zero
        ' ProfitAccountIn and ProfitAccountOut keep the row out of the per-side profit effects,
        ' and IsCashProfit True with ProfitAmount 0 adds only zero effects to cash accounts.
        Dim transaction As New TransactionModel With {
        .CustomerCode = externalCustomerCode.Value,
        .AccountInCode = accountInCode,
        .AccountOutCode = accountOutCode,
        .Amount = amount,
        .ProfitAmount = 0D,
        .ProfitAccountIn = 0D,
        .ProfitAccountOut = 0D,
        .Notes = notes,
        .CreatedBy = CInt(Mcontrol.currentUser.UserId),
        .CreatedAt = CDate(DateTime.Now.ToString("yyyy-MM-dd HH:mm:ss")),
        .TransactionType = transactionType,
        .IsCashProfit = True,
        .AccountOutFee = 0D,
        .TransactionSourceEnum = source,
        .RefId = refId
    }

        ' On an exception, AddNewTransaction shows its own message box before this throw happens.
        Dim result = AddNewTransaction(transaction)
        If Not result.IsSuccess Then Throw New InvalidOperationException(result.Message)
    End Sub


End Class
