Imports System.Data
Imports System.Data.SqlClient

''' <summary>
''' Reads and writes rows of the ACCOUNT_CODE table through DatabaseManager. DeleteAccount is the
''' exception: it opens its own connection so it can run two deletes in one transaction. Error
''' handling differs by method. AddAccount, AccountExists and DeleteAccount catch exceptions and
''' show a message. GetAccounts, UpdateAccount and GetAccountBalance let exceptions reach the
''' caller.
''' </summary>
Public Class AccountRepository


    ' Account repository handles account-related database operations
    Public Function AddAccount(account As Account) As Integer
        ' Returns the new ACCOUNT_CODE from SCOPE_IDENTITY(), which is limited to this insert. On
        ' any error a message is shown and -1 is returned.
        Try
            ' The column list pairs with the VALUES list by position, so both lists must keep the
            ' same ten entries in the same order. The trailing SELECT runs in the same batch,
            ' which makes its value the one ExecuteScalar reads back.
            Dim query As String = "
                INSERT INTO ACCOUNT_CODE 
                (ACCOUNT_NAME, ACCOUNT_TYPE_CODE, MONTHLY_LIMIT, IS_CASH_ACCOUNT, RENEW_DATE,NOTES,IS_VIRTUAL,IS_ACTIVE , DAILY_LIMIT , STORE_CODE) 
                VALUES 
                (@AccountName, @AccountType, @MonthlyLimit, @isCashAccount, @renewDate , @notes , @isVirtual ,@isActive , @dailyLimit , @STORE_CODE);
                SELECT SCOPE_IDENTITY();"
            ' SqlClient binds these by name, so their order in the list does not matter. Each name
            ' must still match a placeholder in the query text exactly.
            Dim parameters As List(Of SqlParameter) = New List(Of SqlParameter) From {
                DatabaseManager.CreateParam("@AccountName", account.accountName),
                DatabaseManager.CreateParam("@AccountType", account.accountTypeCode),
                DatabaseManager.CreateParam("@MonthlyLimit", account.monthlyLimit),
                DatabaseManager.CreateParam("@isCashAccount", account.isCashAccount),
                DatabaseManager.CreateParam("@renewDate", account.renewDate),
                DatabaseManager.CreateParam("@notes", account.notes),
                DatabaseManager.CreateParam("@isVirtual", account.isVirtual),
                DatabaseManager.CreateParam("@isActive", account.isActive),
                DatabaseManager.CreateParam("@dailyLimit", account.dailyLimit),
                DatabaseManager.CreateParam("@STORE_CODE", account.storeCode)
            }
            ' SCOPE_IDENTITY() comes back as a decimal, so Convert.ToInt32 is needed. If the value
            ' is DBNull, the conversion throws and the catch below turns that into -1.
            Dim newAccountId As Integer = Convert.ToInt32(DatabaseManager.ExecuteScalar(query, parameters))
            Return newAccountId
        Catch ex As Exception
            MessageHelper.ShowError("حدث خطأ أثناء إضافة الحساب:  " & ex.Message, "خطأ")
            ' Callers must check for -1 before using the result as an account code, because -1
            ' signals that the insert failed.
            Return -1
        End Try
    End Function
    ''' <summary>
    ''' The name must match exactly. On a database error this reports False, the same as "not
    ''' found".
    ''' </summary>
    Public Function AccountExists(accountName As String) As Boolean
        Try
            ' COUNT(*) always yields exactly one row, so ExecuteScalar returns a number even when
            ' no account has this name.
            Dim query As String = "SELECT COUNT(*) FROM ACCOUNT_CODE WHERE ACCOUNT_NAME = @AccountName"
            Dim parameters As List(Of SqlParameter) = New List(Of SqlParameter) From {
                DatabaseManager.CreateParam("@AccountName", accountName)
            }
            Dim count As Integer = Convert.ToInt32(DatabaseManager.ExecuteScalar(query, parameters))
            ' This is also True when several accounts share the name, since only the count is
            ' tested.
            Return count > 0
        Catch ex As Exception
            MessageHelper.ShowError("حدث خطأ أثناء التحقق من الحساب: " & ex.Message, "خطأ")
            Return False
        End Try
    End Function

    ''' <summary>
    ''' An empty condition returns every account, with active ones first and then sorted by name.
    ''' </summary>
    Public Function GetAccounts(Optional condition As String = "") As DataTable
        ' In the returned table, MONTHLY_LIMIT and DAILY_LIMIT hold the amounts still available,
        ' floored at 0. The stored limits come back as BASIC_MONTHLY_LIMIT and BASIC_DAILY_LIMIT.
        ' For example, with a monthly limit of 5000, previous incoming 3000, previous outgoing
        ' 1000, current incoming 1500 and non-cash profit 200, MONTHLY_LIMIT is
        ' 5000-3000+1000-1500-200 = 1300. A negative non-cash profit is counted as 0.
        Dim query As String = getQueryStringAccount(condition)
        ' Nothing is passed for parameters because the query has no placeholders. Any values must
        ' already be written into the condition text.
        Return DatabaseManager.ExecuteDataTable(query, Nothing)
    End Function
    ''' <summary>
    ''' Every editable column is overwritten, so fields left unset on the Account object are written
    ''' as they are. The affected row count is not checked: an accountCode that matches no row
    ''' changes nothing and raises no error.
    ''' </summary>
    Public Sub UpdateAccount(account As Account)
        Dim query As String = "
            UPDATE ACCOUNT_CODE 
            SET 
                ACCOUNT_NAME = @AccountName, 
                IS_CASH_ACCOUNT = @isCashAccount, 
                ACCOUNT_TYPE_CODE = @AccountType, 
                MONTHLY_LIMIT = @MonthlyLimit, 
                RENEW_DATE = @renewDate,
                NOTES = @notes ,
                IS_VIRTUAL = @isVirtual ,
                IS_ACTIVE = @isActive ,
                DAILY_LIMIT = @dailyLimit ,
                STORE_CODE= @STORE_CODE
            WHERE ACCOUNT_CODE = @AccountID"
        ' @AccountID is listed among the other parameters. Binding by name makes its position
        ' irrelevant; it is used only in the WHERE clause.
        Dim parameters As List(Of SqlParameter) = New List(Of SqlParameter) From {
                DatabaseManager.CreateParam("@AccountName", account.accountName),
                DatabaseManager.CreateParam("@AccountType", account.accountTypeCode),
                DatabaseManager.CreateParam("@MonthlyLimit", account.monthlyLimit),
                DatabaseManager.CreateParam("@isCashAccount", account.isCashAccount),
                DatabaseManager.CreateParam("@renewDate", account.renewDate),
                DatabaseManager.CreateParam("@AccountID", account.accountCode),
                DatabaseManager.CreateParam("@notes", account.notes),
                DatabaseManager.CreateParam("@isVirtual", account.isVirtual),
                DatabaseManager.CreateParam("@isActive", account.isActive),
                DatabaseManager.CreateParam("@dailyLimit", account.dailyLimit),
                DatabaseManager.CreateParam("@STORE_CODE", account.storeCode)
            }
        DatabaseManager.ExecuteNonQuery(query, parameters)
    End Sub

    ''' <summary>
    ''' The transaction rows go first so that no TRANSACTIONS row is left pointing at a removed
    ''' account code. Both deletes share one transaction: on any error the rollback undoes both, and
    ''' only a message is shown.
    ''' </summary>
    Public Sub DeleteAccount(accountId As Integer)
        ' The OR removes rows where the account is either the source or the target of a transfer.
        Dim deleteTransactionsQuery As String = "DELETE FROM TRANSACTIONS WHERE ACCOUNT_IN_CODE = @AccountID OR ACCOUNT_OUT_CODE = @AccountID"
        Dim deleteAccountQuery As String = "DELETE FROM ACCOUNT_CODE WHERE ACCOUNT_CODE = @AccountID"

        ' Both commands use this one connection so that they can be enlisted in the same
        ' SqlTransaction.
        Using conn As SqlConnection = DatabaseManager.GetNewConnection()
            conn.Open()
            Using transaction As SqlTransaction = conn.BeginTransaction()
                Try
                    ' The transaction must be passed to each SqlCommand. A command on a connection
                    ' with a pending transaction that is not enlisted in it throws when executed.
                    Using cmd As New SqlCommand(deleteTransactionsQuery, conn, transaction)
                        cmd.Parameters.AddWithValue("@AccountID", accountId)
                        cmd.ExecuteNonQuery()
                    End Using

                    Using cmd As New SqlCommand(deleteAccountQuery, conn, transaction)
                        cmd.Parameters.AddWithValue("@AccountID", accountId)
                        cmd.ExecuteNonQuery()
                    End Using

                    ' Commit is reached only after both deletes have succeeded.
                    transaction.Commit()
                Catch ex As Exception
                    ' The rollback runs before the message is shown, so nothing has been deleted
                    ' when the user sees the error. Because the exception is caught here, the
                    ' caller cannot tell success from failure.
                    transaction.Rollback()
                    MessageHelper.ShowError("فشل حذف الحساب: " & ex.Message, "خطأ")
                End Try
            End Using
        End Using
    End Sub
    ''' <summary>
    ''' AllCashProfitsByStore sums cash profit per store, and a NULL store is grouped as 0. Accounts
    ''' without a store therefore share the cash profit of transactions without a store.
    ''' TransactionSums joins each account to every transaction where it is in or out, then splits
    ''' the amounts with CASE. The month start is DATEADD(MONTH, DATEDIFF(MONTH, 0, GETDATE()), 0),
    ''' which is midnight on the first of the current month. The day window runs from today's
    ''' midnight up to, but not including, tomorrow's midnight. The outer LEFT JOINs keep accounts
    ''' that have no type, no store or no transactions. A missing store shows a fixed label.
    ''' </summary>
    Public Function getQueryStringAccount(condition As String) As String
        ' The caller's condition is pasted in as-is after the last join and before ORDER BY. It
        ' must be empty or a complete clause starting with WHERE. It may refer to the aliases ac,
        ' ts, acps, atc and ps.
        Dim query As String = "
WITH AllCashProfitsByStore AS (
    /* أرباح الكاش مجمعة لكل متجر */
    SELECT 
        COALESCE(t.STORE_CODE, 0) AS STORE_CODE,
        SUM(t.PROFIT) AS TotalCashProfit
    FROM dbo.TRANSACTIONS t
    WHERE t.IS_CASH_PROFIT = 1
    GROUP BY COALESCE(t.STORE_CODE, 0)
),
TransactionSums AS (
    SELECT
        ac.ACCOUNT_CODE,

        -- إجمالي داخل/خارج والرسوم (لكل الفترات)
        SUM(CASE WHEN t.ACCOUNT_IN_CODE  = ac.ACCOUNT_CODE THEN t.AMOUNT          ELSE 0 END) AS TotalIncoming,
        SUM(CASE WHEN t.ACCOUNT_OUT_CODE = ac.ACCOUNT_CODE THEN t.AMOUNT          ELSE 0 END) AS TotalOutgoing,
        SUM(CASE WHEN t.ACCOUNT_OUT_CODE = ac.ACCOUNT_CODE THEN t.ACCOUNT_OUT_FEE ELSE 0 END) AS TotalAccountOutFee,

        -- شهري: فترات سابقة/حالياً (كما هي)
        SUM(CASE WHEN t.ACCOUNT_IN_CODE  = ac.ACCOUNT_CODE 
                  AND t.CREATED_AT < DATEADD(MONTH, DATEDIFF(MONTH, 0, GETDATE()), 0) 
                 THEN t.AMOUNT ELSE 0 END) AS PreviousIncoming,

        SUM(CASE WHEN t.ACCOUNT_OUT_CODE = ac.ACCOUNT_CODE 
                  AND t.CREATED_AT < DATEADD(MONTH, DATEDIFF(MONTH, 0, GETDATE()), 0) 
                 THEN t.AMOUNT ELSE 0 END) AS PreviousOutgoing,

        SUM(CASE WHEN t.ACCOUNT_IN_CODE  = ac.ACCOUNT_CODE 
                  AND t.CREATED_AT >= DATEADD(MONTH, DATEDIFF(MONTH, 0, GETDATE()), 0) 
                 THEN t.AMOUNT ELSE 0 END) AS CurrentIncoming,

        -- أرباح غير نقدية إجمالي (منسوبة للحساب داخلًا فقط)
        SUM(CASE WHEN (t.ACCOUNT_IN_CODE = ac.ACCOUNT_CODE) AND t.IS_CASH_PROFIT = 0 THEN t.PROFIT ELSE 0 END) AS NonCashProfitTotal,

        -- أرباح منسوبة للحساب (داخل/خارج)
        SUM(CASE WHEN t.ACCOUNT_IN_CODE  = ac.ACCOUNT_CODE THEN t.PROFIT_ACCOUNT_IN  ELSE 0 END) AS ProfitAccountTotal,
        SUM(CASE WHEN t.ACCOUNT_IN_CODE  = ac.ACCOUNT_CODE AND t.IS_CASH_PROFIT = 1 THEN t.PROFIT_ACCOUNT_IN ELSE 0 END) AS CashProfitAccountTotal,
        SUM(CASE WHEN t.ACCOUNT_OUT_CODE = ac.ACCOUNT_CODE THEN t.PROFIT_ACCOUNT_OUT ELSE 0 END) AS ProfitAccountOutTotal,

        /* ======================
           تجميعات اليوم فقط
           ====================== */
        -- بداية اليوم: 00:00 اليوم / نهاية اليوم: 00:00 الغد
        SUM(CASE WHEN t.ACCOUNT_IN_CODE = ac.ACCOUNT_CODE
                  AND t.CREATED_AT >= CONVERT(DATETIME, CONVERT(DATE, GETDATE()))
                  AND t.CREATED_AT <  DATEADD(DAY, 1, CONVERT(DATETIME, CONVERT(DATE, GETDATE())))
                 THEN t.AMOUNT ELSE 0 END) AS CurrentDayIncoming,

        SUM(CASE WHEN t.ACCOUNT_IN_CODE = ac.ACCOUNT_CODE
                  AND t.IS_CASH_PROFIT = 0
                  AND t.CREATED_AT >= CONVERT(DATETIME, CONVERT(DATE, GETDATE()))
                  AND t.CREATED_AT <  DATEADD(DAY, 1, CONVERT(DATETIME, CONVERT(DATE, GETDATE())))
                 THEN t.PROFIT ELSE 0 END) AS NonCashProfitToday

    FROM dbo.ACCOUNT_CODE ac
    LEFT JOIN dbo.TRANSACTIONS t
           ON t.ACCOUNT_IN_CODE = ac.ACCOUNT_CODE
           OR t.ACCOUNT_OUT_CODE = ac.ACCOUNT_CODE
    GROUP BY ac.ACCOUNT_CODE
)
SELECT
    ac.ACCOUNT_CODE,
    ac.ACCOUNT_NAME,
    ac.ACCOUNT_TYPE_CODE,
    atc.PROFIT_PERCENTAGE,
    atc.PROFIT_TYPE_CODE,
    atc.ACCOUNT_OUT_FEE,

    CASE 
        WHEN ac.IS_CASH_ACCOUNT = 1 THEN 
            COALESCE(ts.TotalIncoming, 0)
          - COALESCE(ts.TotalOutgoing, 0)
          + COALESCE(acps.TotalCashProfit, 0)   -- أرباح كاش المتجر نفسه فقط
          + COALESCE(ts.CashProfitAccountTotal, 0)
          - COALESCE(ts.TotalAccountOutFee, 0)
          - COALESCE(ts.ProfitAccountOutTotal, 0)
        ELSE 
            COALESCE(ts.TotalIncoming, 0)
          - COALESCE(ts.TotalOutgoing, 0)
          + COALESCE(ts.NonCashProfitTotal, 0)
          - COALESCE(ts.TotalAccountOutFee, 0)
          + COALESCE(ts.ProfitAccountTotal, 0)
          + COALESCE(ts.ProfitAccountOutTotal, 0)
    END AS CURRENT_BALANCE,

    ac.IS_CASH_ACCOUNT,

    -- الشهري (كما هو)
    CASE 
        WHEN (ac.MONTHLY_LIMIT 
              - COALESCE(ts.PreviousIncoming, 0) 
              + COALESCE(ts.PreviousOutgoing, 0) 
              - COALESCE(ts.CurrentIncoming, 0) 
              - CASE WHEN COALESCE(ts.NonCashProfitTotal, 0) < 0 THEN 0 ELSE COALESCE(ts.NonCashProfitTotal, 0) END) < 0 
        THEN 0
        ELSE ac.MONTHLY_LIMIT 
             - COALESCE(ts.PreviousIncoming, 0) 
             + COALESCE(ts.PreviousOutgoing, 0) 
             - COALESCE(ts.CurrentIncoming, 0) 
             - CASE WHEN COALESCE(ts.NonCashProfitTotal, 0) < 0 THEN 0 ELSE COALESCE(ts.NonCashProfitTotal, 0) END
    END AS MONTHLY_LIMIT,

    ac.MONTHLY_LIMIT AS BASIC_MONTHLY_LIMIT,

    -- اليومي (يعتمد على معاملات اليوم فقط)
    CASE 
        WHEN (ac.DAILY_LIMIT
              - COALESCE(ts.CurrentDayIncoming, 0)
              - CASE WHEN COALESCE(ts.NonCashProfitToday, 0) < 0 THEN 0 ELSE COALESCE(ts.NonCashProfitToday, 0) END) < 0
        THEN 0
        ELSE ac.DAILY_LIMIT
             - COALESCE(ts.CurrentDayIncoming, 0)
             - CASE WHEN COALESCE(ts.NonCashProfitToday, 0) < 0 THEN 0 ELSE COALESCE(ts.NonCashProfitToday, 0) END
    END AS DAILY_LIMIT,

    ac.DAILY_LIMIT AS BASIC_DAILY_LIMIT,

    ac.RENEW_DATE,
    ac.NOTES,
    ac.IS_VIRTUAL,
    ac.IS_ACTIVE,
    ac.STORE_CODE,
COALESCE(ps.STORE_NAME, N'بدون متجر') AS STORE_NAME
FROM dbo.ACCOUNT_CODE ac
LEFT JOIN TransactionSums         ts   ON ac.ACCOUNT_CODE = ts.ACCOUNT_CODE
LEFT JOIN AllCashProfitsByStore   acps ON COALESCE(ac.STORE_CODE, 0) = acps.STORE_CODE
LEFT JOIN dbo.ACCOUNT_TYPE_CODE   atc  ON ac.ACCOUNT_TYPE_CODE = atc.ACCOUNT_TYPE_CODE
LEFT JOIN dbo.PRODUCT_STORE       ps   ON ps.STORE_CODE = ac.STORE_CODE 
/* شرطك الديناميكي من VB.NET */
" & condition & "
ORDER BY ac.IS_ACTIVE DESC, ac.ACCOUNT_NAME ASC;

"
        ' CURRENT_BALANCE for a cash account is TotalIncoming - TotalOutgoing + store cash profit
        ' + CashProfitAccountTotal - TotalAccountOutFee - ProfitAccountOutTotal. For example,
        ' 1000-400+50+20-10-5 = 655. A non-cash account instead adds NonCashProfitTotal,
        ' ProfitAccountTotal and ProfitAccountOutTotal and subtracts the fee. For example,
        ' 1000-400+30-10+20+5 = 645. ProfitAccountOutTotal is subtracted for cash accounts but
        ' added for non-cash ones.
        Return query
    End Function

    ''' <summary>
    ''' This formula differs from CURRENT_BALANCE in getQueryStringAccount. Cash accounts add the
    ''' cash profit of their own store only, as there, but the PROFIT_ACCOUNT_IN/OUT columns are
    ''' left out, and non-cash profit counts both in and out rows. The two results can therefore
    ''' disagree.
    ''' </summary>
    Public Function GetAccountBalance(accountCode As String) As Decimal
        ' The WHERE clause limits the CTE to a single account. The correlated subquery sums cash
        ' profit over all transactions of that account's store, using the same NULL-to-0 store
        ' matching as the list query. NonCashProfit tests IS_CASH_ACCOUNT = 0 inside the CASE, so
        ' it is always 0 for cash accounts. For example, a cash account with incoming 1000,
        ' outgoing 400, store cash profit 50 and fees 10 gives 1000-400+50-10 = 640.
        Dim query As String = "
        WITH AccountData AS (
            SELECT 
                ac.ACCOUNT_CODE,
                ac.IS_CASH_ACCOUNT,

                SUM(CASE WHEN t.ACCOUNT_IN_CODE = ac.ACCOUNT_CODE THEN t.AMOUNT ELSE 0 END) AS TotalIncoming,
                SUM(CASE WHEN t.ACCOUNT_OUT_CODE = ac.ACCOUNT_CODE THEN t.AMOUNT ELSE 0 END) AS TotalOutgoing,
                SUM(CASE WHEN t.ACCOUNT_OUT_CODE = ac.ACCOUNT_CODE THEN t.ACCOUNT_OUT_FEE ELSE 0 END) AS TotalAccountOutFee,
                
                SUM(CASE 
                        WHEN ac.IS_CASH_ACCOUNT = 0 
                             AND (t.ACCOUNT_IN_CODE = ac.ACCOUNT_CODE OR t.ACCOUNT_OUT_CODE = ac.ACCOUNT_CODE) 
                             AND t.IS_CASH_PROFIT = 0 
                        THEN t.PROFIT 
                        ELSE 0 
                    END) AS NonCashProfit,

                (
                    SELECT SUM(PROFIT) 
                    FROM TRANSACTIONS 
                    WHERE IS_CASH_PROFIT = 1 AND COALESCE(STORE_CODE, 0) = COALESCE(ac.STORE_CODE, 0)
                ) AS TotalCashProfit

            FROM ACCOUNT_CODE ac
            LEFT JOIN TRANSACTIONS t ON t.ACCOUNT_IN_CODE = ac.ACCOUNT_CODE OR t.ACCOUNT_OUT_CODE = ac.ACCOUNT_CODE
            WHERE ac.ACCOUNT_CODE = @AccountCode
            GROUP BY ac.ACCOUNT_CODE, ac.IS_CASH_ACCOUNT, ac.STORE_CODE
        )

        SELECT 
            CASE 
                WHEN IS_CASH_ACCOUNT = 1 THEN 
                    ISNULL(TotalIncoming, 0) 
                    - ISNULL(TotalOutgoing, 0) 
                    + ISNULL(TotalCashProfit, 0) 
                    - ISNULL(TotalAccountOutFee, 0)
                ELSE 
                    ISNULL(TotalIncoming, 0) 
                    - ISNULL(TotalOutgoing, 0) 
                    + ISNULL(NonCashProfit, 0) 
                    - ISNULL(TotalAccountOutFee, 0)
            END AS BALANCE
        FROM AccountData
    "

        ' accountCode is passed as a string, and the server converts it when comparing it with
        ' ACCOUNT_CODE.
        Dim parameters As List(Of SqlParameter) = New List(Of SqlParameter) From {
            DatabaseManager.CreateParam("@AccountCode", accountCode)
        }

        ' ExecuteScalar reads the first column of the first row, which is the BALANCE of the
        ' single row grouped for this account.
        Dim result = DatabaseManager.ExecuteScalar(query, parameters)
        ' An unknown account code gives no row, and the result is 0 rather than an error.
        If result IsNot Nothing AndAlso Not IsDBNull(result) Then
            Return Convert.ToDecimal(result)
        Else
            Return 0D
        End If
    End Function


End Class
