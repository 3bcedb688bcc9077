' Reads and maintains account types in SQL Server through DatabaseManager. The lookup and report
' methods return DataTables, while add, update and delete return OperationResult values that carry
' an Arabic message. The two date-based balance reports share one five-part union of per-account
' transaction effects: one groups it by account type, the other by the accounts of a single type,
' and both split it into totals up to and before the chosen day. The daily summary instead builds
' one signed total per calendar day and keeps a running sum across all days. Every value reaches
' SQL as a parameter made by DatabaseManager.CreateParam, and the class keeps no state between
' calls.
Imports System.Data.SqlClient

Public Class AccountTypeRepository



    ''' <summary>
    ''' The inner join on PROFIT_TYPE_CODE drops any account type whose profit type code has no
    ''' match in PROFIT_TYPE_CODE, rather than showing it with an empty profit type name.
    ''' </summary>
    Public Function GetAccountTypes() As DataTable
        Dim query As String = "
                SELECT 
                    atc.ACCOUNT_TYPE_CODE,
                    atc.ACCOUNT_TYPE_NAME,
                    atc.PROFIT_PERCENTAGE,
                    atc.PROFIT_TYPE_CODE,
                    ptc.PROFIT_TYPE_NAME,
                    atc.ACCOUNT_OUT_FEE
                FROM 
                    ACCOUNT_TYPE_CODE atc
                JOIN 
                    PROFIT_TYPE_CODE ptc ON atc.PROFIT_TYPE_CODE = ptc.PROFIT_TYPE_CODE;
"
        Return DatabaseManager.ExecuteDataTable(query)
    End Function

    ''' <summary>
    ''' Returns one row per calendar day that has transactions, newest first. The window sum runs
    ''' over every day before the date filter is applied, so PREVIOUS_TOTAL on the earliest shown
    ''' day still includes the days before the range. Example: daily totals of 100 on day one and
    ''' -30 on day two give day two a CURRENT_TOTAL of 70, a PREVIOUS_TOTAL of 100 and a DIFFERENCE
    ''' of -30.
    ''' </summary>
    Public Function GetTransactionSummary(startDate As String, endDate As String) As DataTable
        ' AMOUNT counts only for type 1 into a non-virtual account (added) and for type 2 out of a
        ' non-virtual account (subtracted together with ACCOUNT_OUT_FEE). The LEFT JOINs keep rows
        ' for virtual accounts so that their profit columns still count. Example: a type 2 row
        ' with AMOUNT 500, fee 5 and profits summing to 10 adds 10 - 505 = -495 to its day. A NULL
        ' in any profit column makes that row's profit sum NULL, which SUM skips.
        Dim query As String = "
WITH NonVirtualAccounts AS (
    SELECT ACCOUNT_CODE
    FROM ACCOUNT_CODE
    WHERE IS_VIRTUAL = 0
),
TransactionsAggregated AS (
    SELECT 
        CONVERT(DATE, t.CREATED_AT) AS TRANSACTION_DATE,
        SUM(
            -- الربح يتحسب دايمًا سواء الحساب وهمي أو لا
            t.PROFIT + t.PROFIT_ACCOUNT_IN + t.PROFIT_ACCOUNT_OUT
        ) +
        SUM(
            CASE 
                WHEN t.TRANSACTION_TYPE = 1 AND nva_in.ACCOUNT_CODE IS NOT NULL
                    THEN t.AMOUNT  -- الداخل: AMOUNT فقط لو الحساب مش وهمي
                WHEN t.TRANSACTION_TYPE = 2 AND nva_out.ACCOUNT_CODE IS NOT NULL
                    THEN -(t.AMOUNT + t.ACCOUNT_OUT_FEE)  -- الخارج: خصم AMOUNT + المصاريف لو الحساب مش وهمي
                WHEN t.TRANSACTION_TYPE = 3 
                    THEN 0  -- الداخلي: ملوش تأثير على AMOUNT
                ELSE 0
            END
        ) AS DAILY_TOTAL
    FROM TRANSACTIONS t
    LEFT JOIN NonVirtualAccounts nva_in
        ON t.ACCOUNT_IN_CODE = nva_in.ACCOUNT_CODE
    LEFT JOIN NonVirtualAccounts nva_out
        ON t.ACCOUNT_OUT_CODE = nva_out.ACCOUNT_CODE
    GROUP BY CONVERT(DATE, t.CREATED_AT)
),

RunningTotals AS (
    SELECT 
        TRANSACTION_DATE,
        DAILY_TOTAL,
        SUM(DAILY_TOTAL) OVER (
            ORDER BY TRANSACTION_DATE 
            ROWS BETWEEN UNBOUNDED PRECEDING AND CURRENT ROW
        ) AS CURRENT_TOTAL
    FROM TransactionsAggregated
)

SELECT 
    TRANSACTION_DATE,
    CURRENT_TOTAL,
    CURRENT_TOTAL - DAILY_TOTAL AS PREVIOUS_TOTAL,
    DAILY_TOTAL AS DIFFERENCE
FROM RunningTotals
WHERE (@StartDate IS NULL OR TRANSACTION_DATE >= @StartDate) AND (@EndDate IS NULL OR TRANSACTION_DATE <= @EndDate)
ORDER BY TRANSACTION_DATE DESC;


"
        ' Empty strings become DBNull, which leaves that side of the range open. DateTime.Parse
        ' uses the current culture and throws on text it cannot read.
        Dim parameters As SqlParameter() = {
        DatabaseManager.CreateParam("@StartDate", If(Not String.IsNullOrEmpty(startDate), DateTime.Parse(startDate), DBNull.Value)),
        DatabaseManager.CreateParam("@EndDate", If(Not String.IsNullOrEmpty(endDate), DateTime.Parse(endDate), DBNull.Value))
    }
        Return DatabaseManager.ExecuteDataTable(query, parameters)
    End Function


    ''' <summary>
    ''' Computes the balance per account type as of selectedDate. The LEFT JOINs from
    ''' ACCOUNT_TYPE_CODE through ACCOUNT_CODE keep types that have no accounts or no effects, and
    ''' ISNULL turns their sums into 0. CURRENT_TOTAL includes the selected day, PREVIOUS_TOTAL
    ''' stops at the day before, and effects dated after selectedDate count in neither. Example:
    ''' effects of 200 the day before, 50 on the day and 30 after give 250, 200 and 50.
    ''' </summary>
    Public Function GetAccountTypeSelectedDate(selectedDate As String) As DataTable
        ' Part 3 gives cash profit to one cash account per transaction. That account is the lowest
        ' ACCOUNT_CODE among cash accounts with the same STORE_CODE, where a NULL store code on
        ' either side matches as 0. If no such account exists, CROSS APPLY yields no row and the
        ' profit is not counted. Parts 4 and 5 join no account table, so per-account profits also
        ' reach virtual accounts, which parts 1 and 2 exclude.
        Dim query As String = "
WITH TransactionEffects AS (
    -- 1) الداخل: المبلغ + الربح غير النقدي للحسابات غير النقدية فقط
    SELECT 
        t.ACCOUNT_IN_CODE AS ACCOUNT_CODE,
        (COALESCE(t.AMOUNT,0) + 
            CASE 
                WHEN t.IS_CASH_PROFIT = 0 
                 AND ac_in.IS_CASH_ACCOUNT = 0 
                THEN COALESCE(t.PROFIT,0)
                ELSE 0 
            END) AS AMOUNT,
        t.CREATED_AT
    FROM dbo.TRANSACTIONS t
    JOIN dbo.ACCOUNT_CODE ac_in 
        ON t.ACCOUNT_IN_CODE = ac_in.ACCOUNT_CODE
       AND ac_in.IS_VIRTUAL = 0
    WHERE t.ACCOUNT_IN_CODE IS NOT NULL

    UNION ALL

    -- 2) الخارج: خصم المبلغ + الرسوم (+ السيناريو الخاص كما هو)
    SELECT
        t.ACCOUNT_OUT_CODE AS ACCOUNT_CODE,
        -(COALESCE(t.AMOUNT,0) + COALESCE(t.ACCOUNT_OUT_FEE,0)) 
        + CASE 
            WHEN t.ACCOUNT_IN_CODE IS NULL 
             AND t.IS_CASH_PROFIT = 0 
             AND ac_out.IS_CASH_ACCOUNT = 0 
            THEN COALESCE(t.PROFIT,0)
            ELSE 0 
          END AS AMOUNT,
        t.CREATED_AT
    FROM dbo.TRANSACTIONS t
    JOIN dbo.ACCOUNT_CODE ac_out 
        ON t.ACCOUNT_OUT_CODE = ac_out.ACCOUNT_CODE
       AND ac_out.IS_VIRTUAL = 0
    WHERE t.ACCOUNT_OUT_CODE IS NOT NULL

    UNION ALL

    -- 3) الأرباح النقدية: تُنسب لخزنة نفس الفرع فقط (بدون تكرار)
    SELECT
        ca.ACCOUNT_CODE,
        COALESCE(t.PROFIT,0) AS AMOUNT,
        t.CREATED_AT
    FROM dbo.TRANSACTIONS t
    CROSS APPLY (
        SELECT TOP (1) ac_cash.ACCOUNT_CODE
        FROM dbo.ACCOUNT_CODE ac_cash
        WHERE ac_cash.IS_CASH_ACCOUNT = 1
          AND COALESCE(ac_cash.STORE_CODE, 0) = COALESCE(t.STORE_CODE, 0)
        ORDER BY ac_cash.ACCOUNT_CODE  -- لو عندك DEFAULT_CASH استخدم: ORDER BY ac_cash.DEFAULT_CASH DESC, ac_cash.ACCOUNT_CODE
    ) ca
    WHERE t.IS_CASH_PROFIT = 1

    UNION ALL

    -- 4) ربح الحساب الداخل: يُضاف دائمًا
    SELECT 
        t.ACCOUNT_IN_CODE AS ACCOUNT_CODE,
        COALESCE(t.PROFIT_ACCOUNT_IN,0) AS AMOUNT,
        t.CREATED_AT
    FROM dbo.TRANSACTIONS t
    WHERE t.ACCOUNT_IN_CODE IS NOT NULL 
      AND COALESCE(t.PROFIT_ACCOUNT_IN,0) <> 0

    UNION ALL

    -- 5) ربح الحساب الخارج: يُضاف دائمًا للحساب الخارج
    SELECT 
        t.ACCOUNT_OUT_CODE AS ACCOUNT_CODE,
        COALESCE(t.PROFIT_ACCOUNT_OUT,0) AS AMOUNT,
        t.CREATED_AT
    FROM dbo.TRANSACTIONS t
    WHERE t.ACCOUNT_OUT_CODE IS NOT NULL
      AND COALESCE(t.PROFIT_ACCOUNT_OUT,0) <> 0
)

SELECT 
    atc.ACCOUNT_TYPE_NAME,
    atc.ACCOUNT_TYPE_CODE,

    ISNULL(SUM(
        CASE WHEN CONVERT(DATE, te.CREATED_AT) <= @selectedDate THEN te.AMOUNT ELSE 0 END
    ), 0) AS CURRENT_TOTAL,
    
    ISNULL(SUM(
        CASE WHEN CONVERT(DATE, te.CREATED_AT) < @selectedDate THEN te.AMOUNT ELSE 0 END
    ), 0) AS PREVIOUS_TOTAL,
    
    ISNULL(SUM(
        CASE WHEN CONVERT(DATE, te.CREATED_AT) <= @selectedDate THEN te.AMOUNT ELSE 0 END
    ), 0)
    - ISNULL(SUM(
        CASE WHEN CONVERT(DATE, te.CREATED_AT) < @selectedDate THEN te.AMOUNT ELSE 0 END
    ), 0) AS DIFFERENCE

FROM dbo.ACCOUNT_TYPE_CODE atc
LEFT JOIN dbo.ACCOUNT_CODE ac 
    ON ac.ACCOUNT_TYPE_CODE = atc.ACCOUNT_TYPE_CODE
LEFT JOIN TransactionEffects te 
    ON te.ACCOUNT_CODE = ac.ACCOUNT_CODE
GROUP BY atc.ACCOUNT_TYPE_NAME, atc.ACCOUNT_TYPE_CODE
ORDER BY CURRENT_TOTAL DESC;



"
        ' Unlike GetTransactionSummary, this method hands selectedDate to CreateParam as the raw
        ' string, with no parsing and no handling of empty strings here.
        Dim parameters As SqlParameter() = {
            DatabaseManager.CreateParam("@selectedDate", selectedDate)
        }
        Return DatabaseManager.ExecuteDataTable(query, parameters)
    End Function

    ''' <summary>
    ''' Uses the same effect union as GetAccountTypeSelectedDate, but grouped per account of one
    ''' type. The type filter applies to ACCOUNT_CODE itself, so every account of that type appears,
    ''' with zeros through ISNULL when it has no effects. An unknown type code gives an empty table.
    ''' </summary>
    Public Function GetAccountsUnderType(accountTypeCode As Integer, selectedDate As String) As DataTable
        ' Part 2 also credits PROFIT to the outgoing account when three conditions hold: the
        ' transaction has no incoming account, the profit is not cash profit, and that account is
        ' not a cash account. Example: AMOUNT 100, fee 2 and PROFIT 5 give an outgoing effect of
        ' -102 + 5 = -97.
        Dim query As String = "
WITH TransactionEffects AS (
    -- 1) الداخل: المبلغ + الربح غير النقدي للحسابات غير النقدية فقط
    SELECT 
        t.ACCOUNT_IN_CODE AS ACCOUNT_CODE,
        (COALESCE(t.AMOUNT,0) + 
            CASE 
                WHEN t.IS_CASH_PROFIT = 0 
                 AND ac_in.IS_CASH_ACCOUNT = 0 
                THEN COALESCE(t.PROFIT,0)
                ELSE 0 
            END) AS AMOUNT,
        t.CREATED_AT
    FROM dbo.TRANSACTIONS t
    JOIN dbo.ACCOUNT_CODE ac_in 
        ON t.ACCOUNT_IN_CODE = ac_in.ACCOUNT_CODE
       AND ac_in.IS_VIRTUAL = 0
    WHERE t.ACCOUNT_IN_CODE IS NOT NULL

    UNION ALL

    -- 2) الخارج: خصم المبلغ + الرسوم + السيناريو الخاص كما هو
    SELECT
        t.ACCOUNT_OUT_CODE AS ACCOUNT_CODE,
        -(COALESCE(t.AMOUNT,0) + COALESCE(t.ACCOUNT_OUT_FEE,0)) 
        + CASE 
            WHEN t.ACCOUNT_IN_CODE IS NULL 
             AND t.IS_CASH_PROFIT = 0 
             AND ac_out.IS_CASH_ACCOUNT = 0 
            THEN COALESCE(t.PROFIT,0)
            ELSE 0 
          END AS AMOUNT,
        t.CREATED_AT
    FROM dbo.TRANSACTIONS t
    JOIN dbo.ACCOUNT_CODE ac_out 
        ON t.ACCOUNT_OUT_CODE = ac_out.ACCOUNT_CODE
       AND ac_out.IS_VIRTUAL = 0
    WHERE t.ACCOUNT_OUT_CODE IS NOT NULL

    UNION ALL

    -- 3) أرباح الكاش: تُنسب لخزنة نفس الفرع فقط (بدون تكرار)
    SELECT
        ca.ACCOUNT_CODE,
        COALESCE(t.PROFIT,0) AS AMOUNT,
        t.CREATED_AT
    FROM dbo.TRANSACTIONS t
    CROSS APPLY (
        SELECT TOP (1) ac_cash.ACCOUNT_CODE
        FROM dbo.ACCOUNT_CODE ac_cash
        WHERE ac_cash.IS_CASH_ACCOUNT = 1
          AND COALESCE(ac_cash.STORE_CODE, 0) = COALESCE(t.STORE_CODE, 0)  -- نفس الفرع
        ORDER BY ac_cash.ACCOUNT_CODE
        -- لو عندك خزنة افتراضية للفرع:
        -- ORDER BY ac_cash.DEFAULT_CASH DESC, ac_cash.ACCOUNT_CODE
    ) ca
    WHERE t.IS_CASH_PROFIT = 1

    UNION ALL

    -- 4) ربح الحساب الداخل: يُضاف دائمًا
    SELECT 
        t.ACCOUNT_IN_CODE AS ACCOUNT_CODE,
        COALESCE(t.PROFIT_ACCOUNT_IN,0) AS AMOUNT,
        t.CREATED_AT
    FROM dbo.TRANSACTIONS t
    WHERE t.ACCOUNT_IN_CODE IS NOT NULL 
      AND COALESCE(t.PROFIT_ACCOUNT_IN,0) <> 0

    UNION ALL

    -- 5) ربح الحساب الخارج: يُضاف دائمًا للحساب الخارج
    SELECT 
        t.ACCOUNT_OUT_CODE AS ACCOUNT_CODE,
        COALESCE(t.PROFIT_ACCOUNT_OUT,0) AS AMOUNT,
        t.CREATED_AT
    FROM dbo.TRANSACTIONS t
    WHERE t.ACCOUNT_OUT_CODE IS NOT NULL
      AND COALESCE(t.PROFIT_ACCOUNT_OUT,0) <> 0
)

SELECT 
    ac.ACCOUNT_NAME,
    ac.ACCOUNT_CODE,
    
    -- إجمالي الحالي حتى @selectedDate
    ISNULL(SUM(
        CASE WHEN CONVERT(DATE, te.CREATED_AT) <= @selectedDate THEN te.AMOUNT ELSE 0 END
    ), 0) AS CURRENT_TOTAL,

    -- إجمالي السابق قبل @selectedDate
    ISNULL(SUM(
        CASE WHEN CONVERT(DATE, te.CREATED_AT) < @selectedDate THEN te.AMOUNT ELSE 0 END
    ), 0) AS PREVIOUS_TOTAL,

    -- الفرق (الحركة في يوم @selectedDate)
    ISNULL(SUM(
        CASE WHEN CONVERT(DATE, te.CREATED_AT) <= @selectedDate THEN te.AMOUNT ELSE 0 END
    ), 0) 
  - ISNULL(SUM(
        CASE WHEN CONVERT(DATE, te.CREATED_AT) < @selectedDate THEN te.AMOUNT ELSE 0 END
    ), 0) AS DIFFERENCE

FROM dbo.ACCOUNT_CODE ac
LEFT JOIN TransactionEffects te 
       ON te.ACCOUNT_CODE = ac.ACCOUNT_CODE
WHERE ac.ACCOUNT_TYPE_CODE = @accountTypeCode
GROUP BY ac.ACCOUNT_NAME, ac.ACCOUNT_CODE
ORDER BY CURRENT_TOTAL DESC;

"
        Dim parameters As SqlParameter() = {
        DatabaseManager.CreateParam("@accountTypeCode", accountTypeCode),
        DatabaseManager.CreateParam("@selectedDate", selectedDate)
    }

        Return DatabaseManager.ExecuteDataTable(query, parameters)
    End Function
    ''' <summary>
    ''' Inserts the row and reads back its identity in the same batch. SCOPE_IDENTITY returns a
    ''' decimal, which is why Convert.ToInt32 is applied. The new code is written onto the passed
    ''' model, and that same model is returned in the success result. Any exception, whether from
    ''' the database or from the conversion, becomes a Failure whose text ends with the exception
    ''' message.
    ''' </summary>
    Public Function AddNewAccountType(accountType As AccountTypeModel) As OperationResult
        Try
            Dim query As String = "
                INSERT INTO ACCOUNT_TYPE_CODE (ACCOUNT_TYPE_NAME, PROFIT_PERCENTAGE , PROFIT_TYPE_CODE , ACCOUNT_OUT_FEE )
                VALUES (@AccountTypeName, @ProfitPercentage, @ProfitTypeCode , @AccountOutFee);
                SELECT SCOPE_IDENTITY();
            "

            Dim parameters As SqlParameter() = {
                DatabaseManager.CreateParam("@AccountTypeName", accountType.AccountTypeName),
                DatabaseManager.CreateParam("@ProfitPercentage", accountType.ProfitPercentage),
                DatabaseManager.CreateParam("@ProfitTypeCode", accountType.ProfitTypeCode),
                DatabaseManager.CreateParam("@AccountOutFee", accountType.AccountOutFee)
            }

            Dim newId As Integer = Convert.ToInt32(DatabaseManager.ExecuteScalar(query, parameters))
            accountType.AccountTypeCode = newId

            Return OperationResult.Success("تم إضافة نوع الحساب بنجاح.", accountType)
        Catch ex As Exception
            Return OperationResult.Failure("حدث خطأ أثناء إضافة نوع الحساب: " & ex.Message)
        End Try
    End Function
    ''' <summary>
    ''' Overwrites all four editable columns of the row matching AccountTypeCode. If no row matches,
    ''' zero rows are affected and the method returns a Failure, not an exception.
    ''' </summary>
    Public Function UpdateAccountTypeInDatabase(accountType As AccountTypeModel) As OperationResult
        Try
            Dim query As String = "
                UPDATE ACCOUNT_TYPE_CODE
                SET ACCOUNT_TYPE_NAME = @AccountTypeName,
                    PROFIT_PERCENTAGE = @ProfitPercentage,
                    PROFIT_TYPE_CODE = @ProfitTypeCode,
                    ACCOUNT_OUT_FEE = @AccountOutFee
                WHERE ACCOUNT_TYPE_CODE = @AccountTypeCode
            "

            Dim parameters As SqlParameter() = {
            DatabaseManager.CreateParam("@AccountTypeName", accountType.AccountTypeName),
            DatabaseManager.CreateParam("@ProfitPercentage", accountType.ProfitPercentage),
            DatabaseManager.CreateParam("@ProfitTypeCode", accountType.ProfitTypeCode),
            DatabaseManager.CreateParam("@AccountOutFee", accountType.AccountOutFee),
            DatabaseManager.CreateParam("@AccountTypeCode", accountType.AccountTypeCode)
        }

            Dim rowsAffected As Integer = DatabaseManager.ExecuteNonQuery(query, parameters)

            If rowsAffected > 0 Then
                Return OperationResult.Success("تم تعديل نوع الحساب بنجاح.", accountType)
            Else
                Return OperationResult.Failure("لم يتم العثور على نوع الحساب.")
            End If

        Catch ex As Exception
            Return OperationResult.Failure("حدث خطأ أثناء تعديل نوع الحساب: " & ex.Message)
        End Try
    End Function
    ''' <summary>
    ''' The query and parameters are built outside the Try, so only errors raised while executing
    ''' the delete are turned into a Failure. Zero affected rows means the code was not found.
    ''' </summary>
    Public Function DeleteAccountType(accountTypeCode As Integer) As OperationResult
        Dim query As String = "DELETE FROM ACCOUNT_TYPE_CODE WHERE ACCOUNT_TYPE_CODE = @AccountTypeCode"

        Dim parameters As SqlParameter() = {
            DatabaseManager.CreateParam("@AccountTypeCode", accountTypeCode)
        }

        Try
            Dim rowsAffected As Integer = DatabaseManager.ExecuteNonQuery(query, parameters)

            If rowsAffected > 0 Then
                Return OperationResult.Success("تم حذف نوع الحساب بنجاح.", Nothing)
            Else
                Return OperationResult.Failure("لم يتم العثور على نوع الحساب المطلوب للحذف.")
            End If
        Catch ex As Exception
            Return OperationResult.Failure("حدث خطأ أثناء الحذف: " & ex.Message)
        End Try
    End Function
End Class
