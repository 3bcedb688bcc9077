Imports System.Data.SqlClient

Public Class SessionRepository

    ''' <summary>
    ''' StartSession and EndSession each declare their own local conn, which hides this field inside
    ''' those methods.
    ''' </summary>
    Private conn As SqlConnection = DatabaseConnection.GetInstance()


    ''' <summary>
    ''' Builds a report with one row per session of the matched users, newest start first. The
    ''' userId text is pasted straight after S.USER_ID, so it must carry the comparison itself, such
    ''' as "= 7"; only the dates are parameters. Balances sum TransactionEffects over everything the
    ''' session's user ever created: PREVIOUS_* take rows before START_DATE_TIME, FINAL_* take rows
    ''' up to END_DATE_TIME, and FINAL_TOTAL is FINAL_CASH plus FINAL_BALANCE. For a session without
    ''' END_DATE_TIME the window tests are unknown, so the count is 0, TOTAL_PROFIT and duration are
    ''' NULL and the FINAL_* values fall back to 0.
    ''' </summary>
    Public Function GetSessionDetails(userId As String, startDate As String, endDate As String) As DataTable

        ' TransactionEffects turns each transaction into signed rows per account. With AMOUNT 100,
        ' ACCOUNT_OUT_FEE 5, PROFIT 10, IS_CASH_PROFIT 0 and both accounts non-cash, the in
        ' account gets 110 and the out account gets -105. The out row adds PROFIT only when there
        ' is no in account, so that profit is booked once. A cash profit becomes one row for each
        ' account flagged IS_CASH_ACCOUNT = 1. PROFIT_ACCOUNT_IN adds a further row to the in
        ' account unless it is negative; a NULL there gives a NULL amount, which SUM skips.
        Dim sql As String = "
-- الخطوة 1: توحيد تأثير كل معاملة على الحسابات
WITH TransactionEffects AS (
    -- الداخل
    SELECT 
        t.ACCOUNT_IN_CODE AS ACCOUNT_CODE,
        (t.AMOUNT + 
            CASE 
                WHEN t.IS_CASH_PROFIT = 0 AND ac_in.IS_CASH_ACCOUNT = 0 THEN t.PROFIT
                ELSE 0 
            END) AS AMOUNT,
        t.CREATED_AT,
        t.CREATED_BY,
        ac_in.IS_CASH_ACCOUNT
    FROM TRANSACTIONS t
    JOIN ACCOUNT_CODE ac_in ON t.ACCOUNT_IN_CODE = ac_in.ACCOUNT_CODE
    WHERE t.ACCOUNT_IN_CODE IS NOT NULL

    UNION ALL

    -- الخارج
    SELECT
        t.ACCOUNT_OUT_CODE,
        -(t.AMOUNT + t.ACCOUNT_OUT_FEE)
        + CASE 
            WHEN t.ACCOUNT_IN_CODE IS NULL AND t.IS_CASH_PROFIT = 0 AND ac_out.IS_CASH_ACCOUNT = 0 
            THEN t.PROFIT 
            ELSE 0 
          END,
        t.CREATED_AT ,
        t.CREATED_BY,
        ac_out.IS_CASH_ACCOUNT
    FROM TRANSACTIONS t
    JOIN ACCOUNT_CODE ac_out ON t.ACCOUNT_OUT_CODE = ac_out.ACCOUNT_CODE
    WHERE t.ACCOUNT_OUT_CODE IS NOT NULL

    UNION ALL

    -- الأرباح النقدية
    SELECT
        ac.ACCOUNT_CODE,
        t.PROFIT,
        t.CREATED_AT ,
        t.CREATED_BY,
        1 AS IS_CASH_ACCOUNT
    FROM TRANSACTIONS t
    JOIN ACCOUNT_CODE ac ON ac.IS_CASH_ACCOUNT = 1
    WHERE t.IS_CASH_PROFIT = 1

 UNION ALL
    -- ربح الحساب للحساب الداخل
    SELECT 
        t.ACCOUNT_IN_CODE AS ACCOUNT_CODE,
        t.PROFIT_ACCOUNT_IN AS AMOUNT,
        t.CREATED_AT,
        t.CREATED_BY,
        ac_in.IS_CASH_ACCOUNT
    FROM TRANSACTIONS t
    JOIN ACCOUNT_CODE ac_in ON t.ACCOUNT_IN_CODE = ac_in.ACCOUNT_CODE
    WHERE t.ACCOUNT_IN_CODE IS NOT NULL
      AND ISNULL(t.PROFIT_ACCOUNT_IN, 0) >= 0

),

SessionData AS (
    SELECT 
        S.SESSION_ID,
        S.USER_ID,
        S.START_DATE_TIME,
        S.END_DATE_TIME,
        U.USER_NAME
    FROM SESSIONS S
    JOIN TB_USER U ON U.USER_ID = S.USER_ID
      WHERE S.USER_ID " & userId & "
        AND (@StartDate IS NULL OR CAST(S.START_DATE_TIME AS DATE) >= CAST(@StartDate AS DATE))
        AND (@EndDate IS NULL OR CAST(S.START_DATE_TIME AS DATE) <= CAST(@EndDate AS DATE))
)

-- الاستعلام النهائي
SELECT 
    sd.SESSION_ID,
    sd.USER_NAME,
    sd.START_DATE_TIME,
    sd.END_DATE_TIME,

    -- مدة الجلسة
    FORMAT(DATEADD(SECOND, DATEDIFF(SECOND, sd.START_DATE_TIME, sd.END_DATE_TIME), '1900-01-01'), 'HH:mm:ss') AS SESSION_DURATION,

    -- عدد المعاملات
    (SELECT COUNT(*) FROM TRANSACTIONS T 
     WHERE T.CREATED_BY = sd.USER_ID AND T.CREATED_AT BETWEEN sd.START_DATE_TIME AND sd.END_DATE_TIME) AS TRANSACTIONS_COUNT,

    -- إجمالي الربح (من العمليات الداخلة فقط أو كفلتر إضافي)
    (SELECT SUM(T.PROFIT )
     FROM TRANSACTIONS T
     WHERE T.CREATED_BY = sd.USER_ID AND T.CREATED_AT BETWEEN sd.START_DATE_TIME AND sd.END_DATE_TIME) AS TOTAL_PROFIT,

    -- الرصيد السابق (غير نقدي)
    ISNULL((
        SELECT SUM(te.AMOUNT)
        FROM TransactionEffects te
        WHERE te.CREATED_BY = sd.USER_ID
          AND te.CREATED_AT < sd.START_DATE_TIME
          AND te.IS_CASH_ACCOUNT = 0
    ), 0) AS PREVIOUS_BALANCE,

    -- الرصيد النهائي (غير نقدي)
    ISNULL((
        SELECT SUM(te.AMOUNT)
        FROM TransactionEffects te
        WHERE te.CREATED_BY = sd.USER_ID
          AND te.CREATED_AT <= sd.END_DATE_TIME
          AND te.IS_CASH_ACCOUNT = 0
    ), 0) AS FINAL_BALANCE,

    -- النقدي السابق
    ISNULL((
        SELECT SUM(te.AMOUNT)
        FROM TransactionEffects te
        WHERE te.CREATED_BY = sd.USER_ID
          AND te.CREATED_AT < sd.START_DATE_TIME
          AND te.IS_CASH_ACCOUNT = 1
    ), 0) AS PREVIOUS_CASH,

    -- النقدي النهائي
    ISNULL((
        SELECT SUM(te.AMOUNT)
        FROM TransactionEffects te
        WHERE te.CREATED_BY = sd.USER_ID
          AND te.CREATED_AT <= sd.END_DATE_TIME
          AND te.IS_CASH_ACCOUNT = 1
    ), 0) AS FINAL_CASH ,

--الاجمالي بعد الجلسه النهائي
(
    ISNULL((
        SELECT SUM(te.AMOUNT)
        FROM TransactionEffects te
        WHERE te.CREATED_BY = sd.USER_ID
          AND te.CREATED_AT <= sd.END_DATE_TIME
          AND te.IS_CASH_ACCOUNT = 1
    ), 0)
    +
    ISNULL((
        SELECT SUM(te.AMOUNT)
        FROM TransactionEffects te
        WHERE te.CREATED_BY = sd.USER_ID
          AND te.CREATED_AT <= sd.END_DATE_TIME
          AND te.IS_CASH_ACCOUNT = 0
    ), 0)
) AS FINAL_TOTAL


FROM SessionData sd
ORDER BY sd.START_DATE_TIME DESC;

    "

        ' Empty or Nothing dates become DBNull, which the SQL treats as no bound; other text goes
        ' through DateTime.Parse with the current culture and throws FormatException if it cannot
        ' be read. Because the SQL casts both sides to DATE, an endDate includes sessions started
        ' at any time on that day.
        Dim params As New List(Of SqlParameter) From {
         DatabaseManager.CreateParam("@StartDate", If(Not String.IsNullOrEmpty(startDate), DateTime.Parse(startDate), DBNull.Value)),
        DatabaseManager.CreateParam("@EndDate", If(Not String.IsNullOrEmpty(endDate), DateTime.Parse(endDate), DBNull.Value))
}

        ' DatabaseManager runs the query with the two date parameters and returns the filled
        ' table.
        Return DatabaseManager.ExecuteDataTable(sql, params)
    End Function


    ''' <summary>
    ''' Inserts a session stamped with local DateTime.Now and returns the SESSION_ID that OUTPUT
    ''' INSERTED hands back, all inside its own connection and transaction.
    ''' </summary>
    Public Function StartSession(userId As String) As Integer

        Using conn = DatabaseManager.GetNewConnection()
            conn.Open()
            Using transaction = conn.BeginTransaction()
                Try
                    Dim insertSessionSql As String = "
                        INSERT INTO Sessions (USER_ID, START_DATE_TIME)
                        OUTPUT INSERTED.SESSION_ID
                        VALUES (@UserId, @StartDateTime)
                    "

                    Using cmd As New SqlCommand(insertSessionSql, conn, transaction)
                        cmd.Parameters.AddWithValue("@UserId", userId)
                        cmd.Parameters.AddWithValue("@StartDateTime", DateTime.Now)
                        ' ExecuteScalar reads the single OUTPUT column, and Convert.ToInt32 turns
                        ' that key into the Integer id.
                        Dim sessionId As Integer = Convert.ToInt32(cmd.ExecuteScalar())
                        ' Commit must come before Return, because leaving the Using blocks
                        ' disposes an uncommitted transaction and the insert is rolled back.
                        transaction.Commit()
                        Return sessionId
                    End Using

                Catch
                    ' On any failure the insert is undone and the original exception is rethrown
                    ' with its stack intact, so the caller sees the error and the view model's
                    ' CurrentSessionId is not assigned.
                    transaction.Rollback()
                    Throw
                End Try
            End Using
        End Using

    End Function

   
    ''' <summary>
    ''' Stamps END_DATE_TIME with local time even if the session already had one; an unknown
    ''' sessionId updates zero rows and raises no error.
    ''' </summary>
    Public Sub EndSession(sessionId As Integer)

        Using conn = DatabaseManager.GetNewConnection()
            conn.Open()
            Using transaction = conn.BeginTransaction()
                Try
                    Dim updateSql As String = "
                        UPDATE Sessions
                        SET END_DATE_TIME = @EndDateTime
                        WHERE SESSION_ID = @SessionId
                    "

                    Using cmd As New SqlCommand(updateSql, conn, transaction)
                        cmd.Parameters.AddWithValue("@EndDateTime", DateTime.Now)
                        cmd.Parameters.AddWithValue("@SessionId", sessionId)
                        cmd.ExecuteNonQuery()
                        transaction.Commit()
                    End Using

                Catch ex As Exception
                    transaction.Rollback()
                    Throw
                End Try
            End Using
        End Using
    End Sub


    ''' <summary>
    ''' Closes the session only while it is still open, so a session already ended keeps its
    ''' recorded end time. Unlike EndSession it runs as a single statement without an explicit
    ''' transaction.
    ''' </summary>
    Public Sub SaveSessionOnCrash(sessionId As Integer)

        Dim sql As String = "
            UPDATE Sessions
            SET END_DATE_TIME = @CrashTime
            WHERE SESSION_ID = @SessionId AND END_DATE_TIME IS NULL
        "
        Dim params As New List(Of SqlParameter) From {
             DatabaseManager.CreateParam("@CrashTime", DateTime.Now),
             DatabaseManager.CreateParam("@SessionId", sessionId)
         }

        DatabaseManager.ExecuteNonQuery(sql, params)

    End Sub
    ''' <summary>
    ''' Returns the id of a session with no END_DATE_TIME, or Nothing when none exists. The query
    ''' neither filters by user nor orders rows, so with several open sessions which one comes back
    ''' is not determined.
    ''' </summary>
    Public Function ResumeOpenSession() As Integer?


        Dim sql As String = "SELECT TOP 1 SESSION_ID FROM Sessions WHERE END_DATE_TIME IS NULL"
        Dim result = DatabaseManager.ExecuteScalar(sql, Nothing)
        ' ExecuteScalar gives Nothing when no row matches and DBNull for a NULL column, so both
        ' are checked before converting.
        If result IsNot Nothing AndAlso result IsNot DBNull.Value Then
            Return Convert.ToInt32(result)
        End If
        Return Nothing

    End Function

End Class
