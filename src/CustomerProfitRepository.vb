''' <summary>
''' Builds and runs the SQL for two profit reports, one grouped by customer name and one per
''' account, each optionally limited to a date window. Both public methods turn the same choice into
''' WHERE text plus SqlParameters and pass them to DatabaseManager.ExecuteDataTable. The choice is
''' today only, a start and/or end string, or nothing. GetCustomerProfits builds its clauses inline,
''' while GetAccountProfits calls BuildDateWhere twice, once per table alias.
''' </summary>
Public Class CustomerProfitRepository

    ' عرض أرباح العملاء
    Public Function GetCustomerProfits(startDate As String, endDate As String, isTodayOnly As Boolean) As DataTable
        Dim whereClauses As New List(Of String)
        Dim parameters As New List(Of SqlClient.SqlParameter)

        ' Today mode ignores startDate and endDate. With ActiveStartDayTime on, the day is the
        ' window from CustomDayHelper, matched with BETWEEN so both ends count. Otherwise a row
        ' must fall on the current calendar date of the server's GETDATE.
        If isTodayOnly Then
            If My.Settings.ActiveStartDayTime Then
                parameters.Add(DatabaseManager.CreateParam("@StartDate", CustomDayHelper.GetFormattedStart()))
                parameters.Add(DatabaseManager.CreateParam("@EndDate", CustomDayHelper.GetFormattedEnd()))

                whereClauses.Add("CREATED_AT BETWEEN @StartDate AND @EndDate")

            Else
                whereClauses.Add("CAST(CREATED_AT AS DATE) = CAST(GETDATE() AS DATE)")

            End If
        Else
            ' Both bounds give an inclusive range and one bound gives an open-ended range. Two
            ' empty strings add no clause, so every customer transaction is counted.
            If Not String.IsNullOrEmpty(startDate) AndAlso Not String.IsNullOrEmpty(endDate) Then
                parameters.Add(DatabaseManager.CreateParam("@StartDate", startDate))
                parameters.Add(DatabaseManager.CreateParam("@EndDate", endDate))

                whereClauses.Add("CREATED_AT BETWEEN @StartDate AND @EndDate")
            ElseIf Not String.IsNullOrEmpty(startDate) Then
                parameters.Add(DatabaseManager.CreateParam("@StartDate", startDate))

                whereClauses.Add("CREATED_AT >= @StartDate")
            ElseIf Not String.IsNullOrEmpty(endDate) Then
                parameters.Add(DatabaseManager.CreateParam("@EndDate", endDate))

                whereClauses.Add("CREATED_AT <= @EndDate")
            End If
        End If

        ' The marker appears twice, after the customer-code check inside the CTE and after the
        ' outer WHERE 1 = 1, so the date clauses land in both places and reuse the same
        ' parameters.
        Dim query As String = "
WITH FilteredTransactions AS (
    SELECT
        T.ID,
        T.PROFIT,
		T.PROFIT_ACCOUNT_IN,
        T.CREATED_AT,
        T.CUSTOMER_CODE,
        C.CUSTOMER_NAME
    FROM TRANSACTIONS T
    LEFT JOIN CUSTOMER_CODE C ON T.CUSTOMER_CODE = C.CUSTOMER_CODE
    WHERE T.CUSTOMER_CODE IS NOT NULL
    -- WHERE_PLACEHOLDER
)

SELECT
    CUSTOMER_NAME,
    COUNT(ID) AS TransactionCount,
    SUM(PROFIT + PROFIT_ACCOUNT_IN) AS TotalProfit
FROM FilteredTransactions
WHERE 1 = 1 -- WHERE_PLACEHOLDER
GROUP BY CUSTOMER_NAME
ORDER BY TotalProfit DESC
"


        ' String.Replace substitutes every occurrence, and the leading AND attaches the clauses to
        ' the existing WHERE. For example, a start date alone puts " AND CREATED_AT >= @StartDate"
        ' in both spots, while no clauses just blank out the markers.
        Dim whereSql As String = If(whereClauses.Any(), " AND " & String.Join(" AND ", whereClauses), "")
        query = query.Replace("-- WHERE_PLACEHOLDER", whereSql)

        Return DatabaseManager.ExecuteDataTable(query, parameters)
    End Function


    Private Function BuildDateWhere(aliasName As String,
                                    isTodayOnly As Boolean, startDate As String, endDate As String, ByRef parameters As List(Of SqlClient.SqlParameter), Optional paramSuffix As String = "") As String
        Dim whereClauses As New List(Of String)
        Dim sDate As String = "@StartDate" & paramSuffix
        Dim eDate As String = "@EndDate" & paramSuffix

        If isTodayOnly Then
            If My.Settings.ActiveStartDayTime Then
                parameters.Add(DatabaseManager.CreateParam(sDate, CustomDayHelper.GetFormattedStart()))
                parameters.Add(DatabaseManager.CreateParam(eDate, CustomDayHelper.GetFormattedEnd()))
                whereClauses.Add(String.Format("{0}.CREATED_AT BETWEEN {1} AND {2}", aliasName, sDate, eDate))
            Else
                whereClauses.Add(String.Format("CAST({0}.CREATED_AT AS DATE) = CAST(GETDATE() AS DATE)", aliasName))
            End If
        Else
            If Not String.IsNullOrEmpty(startDate) AndAlso Not String.IsNullOrEmpty(endDate) Then
                parameters.Add(DatabaseManager.CreateParam(sDate, startDate))
                parameters.Add(DatabaseManager.CreateParam(eDate, endDate))
                whereClauses.Add(String.Format("{0}.CREATED_AT BETWEEN {1} AND {2}", aliasName, sDate, eDate))
            ElseIf Not String.IsNullOrEmpty(startDate) Then
                parameters.Add(DatabaseManager.CreateParam(sDate, startDate))
                whereClauses.Add(String.Format("{0}.CREATED_AT >= {1}", aliasName, sDate))
            ElseIf Not String.IsNullOrEmpty(endDate) Then
                parameters.Add(DatabaseManager.CreateParam(eDate, endDate))
                whereClauses.Add(String.Format("{0}.CREATED_AT <= {1}", aliasName, eDate))
            End If
        End If

        ' An empty string means no date limit; otherwise the leading AND lets callers append the
        ' result after an existing condition.
        If whereClauses.Count = 0 Then Return ""
        Return " AND " & String.Join(" AND ", whereClauses)
    End Function


    Public Function GetAccountProfits(startDate As String, endDate As String, isTodayOnly As Boolean) As DataTable
        Dim parameters As New List(Of SqlClient.SqlParameter)

        ' 🔹 نبني شرطين منفصلين: واحد للجدول الرئيسي T وآخر للسي تي إي CP
        Dim whereTx As String = BuildDateWhere("T", isTodayOnly, startDate, endDate, parameters, "_T")
        ' Both calls add parameters holding the same dates to one list, and the suffixes keep
        ' their names distinct. A is the alias inside the cash-profit CTE.
        Dim whereCP As String = BuildDateWhere("A", isTodayOnly, startDate, endDate, parameters, "_A")

        ' The first CTE sums PROFIT over dated rows flagged IS_CASH_PROFIT, and the CROSS JOIN
        ' adds that same total to every cash account. Agg left joins each account to dated
        ' transactions on either side, so idle accounts still appear with a count of 0. Example:
        ' cash total 100, ProfitIn 20, ProfitOut 5 and OutFee 3 give 100+20-5-3 = 112. A non-cash
        ' account instead starts from the PROFIT of its incoming non-cash-profit transactions.
        Dim query As String = "
;WITH AllCashProfitsDateFiltered AS (
    SELECT SUM(COALESCE(A.PROFIT,0)) AS TotalCashProfit
    FROM TRANSACTIONS A
    WHERE A.IS_CASH_PROFIT = 1 " & whereCP & "
),
Tx AS (
    SELECT
        T.ID,
        T.ACCOUNT_IN_CODE,
        T.ACCOUNT_OUT_CODE,
        T.IS_CASH_PROFIT,
        T.PROFIT,
        T.PROFIT_ACCOUNT_IN,
        T.PROFIT_ACCOUNT_OUT,
        T.ACCOUNT_OUT_FEE
    FROM TRANSACTIONS T
    WHERE 1=1 " & whereTx & "
),
Agg AS (
    SELECT
        ac.ACCOUNT_CODE,
        ac.ACCOUNT_NAME,
        ac.IS_CASH_ACCOUNT,
        SUM(CASE WHEN Tx.ACCOUNT_IN_CODE  = ac.ACCOUNT_CODE THEN 1 ELSE 0 END) AS InTxCount,
        SUM(CASE WHEN Tx.ACCOUNT_OUT_CODE = ac.ACCOUNT_CODE THEN 1 ELSE 0 END) AS OutTxCount,
        SUM(CASE WHEN Tx.ACCOUNT_IN_CODE  = ac.ACCOUNT_CODE THEN COALESCE(Tx.PROFIT_ACCOUNT_IN,0)  ELSE 0 END) AS ProfitIn,
        SUM(CASE WHEN Tx.ACCOUNT_OUT_CODE = ac.ACCOUNT_CODE THEN COALESCE(Tx.PROFIT_ACCOUNT_OUT,0) ELSE 0 END) AS ProfitOut,
        SUM(CASE WHEN Tx.ACCOUNT_OUT_CODE = ac.ACCOUNT_CODE THEN COALESCE(Tx.ACCOUNT_OUT_FEE,0)  ELSE 0 END) AS OutFee,
        SUM(CASE WHEN ac.IS_CASH_ACCOUNT = 0 AND Tx.IS_CASH_PROFIT = 0 AND Tx.ACCOUNT_IN_CODE = ac.ACCOUNT_CODE
                 THEN COALESCE(Tx.PROFIT,0) ELSE 0 END) AS NonCashProfitForNonCashAcc
    FROM ACCOUNT_CODE ac
    LEFT JOIN Tx
        ON Tx.ACCOUNT_IN_CODE = ac.ACCOUNT_CODE OR Tx.ACCOUNT_OUT_CODE = ac.ACCOUNT_CODE
    GROUP BY ac.ACCOUNT_CODE, ac.ACCOUNT_NAME, ac.IS_CASH_ACCOUNT
)
SELECT
    A.ACCOUNT_NAME,
    (A.InTxCount + A.OutTxCount) AS TransactionCount,
    CASE 
        WHEN A.IS_CASH_ACCOUNT = 1 THEN 
            COALESCE(CP.TotalCashProfit,0)
          + COALESCE(A.ProfitIn,0)
          - COALESCE(A.ProfitOut,0)
          - COALESCE(A.OutFee,0)
        ELSE
            COALESCE(A.NonCashProfitForNonCashAcc,0)
          + COALESCE(A.ProfitIn,0)
          - COALESCE(A.ProfitOut,0)
          - COALESCE(A.OutFee,0)
    END AS TotalProfit
FROM Agg A
CROSS JOIN AllCashProfitsDateFiltered CP
ORDER BY TotalProfit DESC, ACCOUNT_NAME ASC;"

        Return DatabaseManager.ExecuteDataTable(query, parameters)
    End Function

End Class
