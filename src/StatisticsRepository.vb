' Builds dashboard figures for a finance side and a product side by running one-row aggregate SQL
' queries through DatabaseManager and copying the columns into StatisticsModel or
' ProductStatisticsModel. The dated methods turn their string bounds into optional @StartDate and
' @EndDate parameters, where an empty string means no bound. GetCombinedFinancialSummary calls
' GetFinancialStatistics, then GetAccountTypeSelectedDate, and merges both into a fresh model. The
' account-type totals ignore the date bounds. No state is kept between calls, and every figure is
' read from the database again on each call.
Imports System.Data.SqlClient

''' <summary>
''' Holds no fields, so an instance carries no state and its methods can be called in any order.
''' </summary>
Public Class StatisticsRepository

    ''' <summary>
    ''' The outer query aggregates TRANSACTIONS within the bounds, and every other figure is a
    ''' scalar subquery. Only transaction types 2 and 3 out of real accounts add their amount and
    ''' out fee to outgoing. A customer's balance is the amounts with only an in account, less cash
    ''' profit on non-type-3 rows, less the amounts with only an out account. When a bound is set, a
    ''' customer with no transactions in range drops out, because the filter on its NULL CREATED_AT
    ''' fails. TotalCash adds amounts into cash accounts, subtracts amounts and out fees leaving
    ''' them, and adds cash profit.
    ''' </summary>
    Public Function GetFinancialStatistics(startDate As String, endDate As String) As StatisticsModel
        ' Each date bound filters on its own, and with neither the totals cover all time. Profit
        ' and expenses instead fall back bound by bound to the current calendar month. Income and outgoing leave out virtual accounts through the left joins,
        ' and profit is split by sign between them: 100 into a real account with PROFIT of -5 adds
        ' 100 to income and 5 to outgoing. Customer balances treat external customers as 0, and a
        ' balance of exactly 0 lands in neither the positive nor the negative sum or count. The
        ' renewal count takes accounts whose RENEW_DATE is 60 or more days before now.
        Dim sql As String = "
DECLARE @ProfitExpenseStart DATE = COALESCE(@StartDate, DATEFROMPARTS(YEAR(GETDATE()), MONTH(GETDATE()), 1));
DECLARE @ProfitExpenseEnd   DATETIME2 = COALESCE(@EndDate,   DATEADD(NANOSECOND, -100, CAST(DATEADD(DAY, 1, EOMONTH(GETDATE())) AS DATETIME2)));

WITH NonVirtualAccounts AS (
    SELECT ACCOUNT_CODE
    FROM ACCOUNT_CODE
    WHERE IS_VIRTUAL = 0
),
CashAccounts AS (
    SELECT ACCOUNT_CODE
    FROM ACCOUNT_CODE
    WHERE IS_CASH_ACCOUNT = 1 AND IS_VIRTUAL = 0
)

SELECT 
    /* إجمالي الدخل (يستبعد الوهمي) */
    (
        ISNULL(SUM(CASE WHEN nva_in.ACCOUNT_CODE IS NOT NULL THEN t.AMOUNT ELSE 0 END),0)
        + ISNULL(SUM(CASE WHEN t.PROFIT > 0 THEN t.PROFIT ELSE 0 END),0)
        + ISNULL(SUM(CASE WHEN t.PROFIT_ACCOUNT_IN  > 0 THEN t.PROFIT_ACCOUNT_IN  ELSE 0 END),0)
        + ISNULL(SUM(CASE WHEN t.PROFIT_ACCOUNT_OUT > 0 THEN t.PROFIT_ACCOUNT_OUT ELSE 0 END),0)   -- ✅ جديد
    ) AS TotalIncome,

    /* إجمالي الخروج (يستبعد الوهمي) */
    (
        ISNULL(SUM(CASE WHEN t.TRANSACTION_TYPE IN (2,3) AND nva_out.ACCOUNT_CODE IS NOT NULL 
                        THEN t.AMOUNT ELSE 0 END),0)
        + ISNULL(SUM(CASE WHEN t.TRANSACTION_TYPE IN (2,3) AND nva_out.ACCOUNT_CODE IS NOT NULL 
                        THEN t.ACCOUNT_OUT_FEE ELSE 0 END),0)
        + ISNULL(SUM(CASE WHEN t.PROFIT < 0 THEN ABS(t.PROFIT) ELSE 0 END),0)
        + ISNULL(SUM(CASE WHEN t.PROFIT_ACCOUNT_IN  < 0 THEN ABS(t.PROFIT_ACCOUNT_IN)  ELSE 0 END),0)
        + ISNULL(SUM(CASE WHEN t.PROFIT_ACCOUNT_OUT < 0 THEN ABS(t.PROFIT_ACCOUNT_OUT) ELSE 0 END),0) -- ✅ جديد
    ) AS TotalOutgoing,

    /* إجمالي الأرباح (صافـي الربح بكل أنواعه) */
/* إجمالي الأرباح (صافي الربح بكل أنواعه) — يعتمد افتراضيًا على الشهر الحالي */
(
    ISNULL(SUM(CASE WHEN t.CREATED_AT BETWEEN @ProfitExpenseStart AND @ProfitExpenseEnd THEN t.PROFIT            ELSE 0 END),0)
  + ISNULL(SUM(CASE WHEN t.CREATED_AT BETWEEN @ProfitExpenseStart AND @ProfitExpenseEnd THEN t.PROFIT_ACCOUNT_IN  ELSE 0 END),0)
  + ISNULL(SUM(CASE WHEN t.CREATED_AT BETWEEN @ProfitExpenseStart AND @ProfitExpenseEnd THEN t.PROFIT_ACCOUNT_OUT ELSE 0 END),0)
) AS TotalProfit,


    /* إجمالي المصروفات */
/* إجمالي المصروفات — يعتمد افتراضيًا على الشهر الحالي */
(
    SELECT ISNULL(SUM(e.AMOUNT),0)
    FROM EXPENSE_DATA e
    WHERE e.CREATED_DATE BETWEEN @ProfitExpenseStart AND @ProfitExpenseEnd
) AS TotalExpenses,


    /* الرصيد الموجب للعملاء (لا يستبعد الوهمي) */
    (
        SELECT ISNULL(SUM(BALANCE),0)
        FROM (
            SELECT 
                CASE 
                    WHEN main.IS_EXTERNAL = 1 THEN 0
                    ELSE (main.TOTAL_INCOME - main.TOTAL_PROFIT - main.TOTAL_OUTGOING)
                END AS BALANCE
            FROM (
                SELECT 
                    c.CUSTOMER_CODE,
                    ISNULL(SUM(CASE 
                        WHEN t.ACCOUNT_IN_CODE IS NOT NULL AND t.ACCOUNT_OUT_CODE IS NULL THEN t.AMOUNT ELSE 0 END),0) AS TOTAL_INCOME,

                    ISNULL(SUM(CASE 
                        WHEN t.TRANSACTION_TYPE <> 3 AND t.IS_CASH_PROFIT = 1 THEN t.PROFIT ELSE 0 END),0) AS TOTAL_PROFIT,

                    ISNULL(SUM(CASE 
                        WHEN t.ACCOUNT_OUT_CODE IS NOT NULL AND t.ACCOUNT_IN_CODE IS NULL THEN t.AMOUNT ELSE 0 END),0) AS TOTAL_OUTGOING,

                    c.IS_EXTERNAL
                FROM CUSTOMER_CODE c
                LEFT JOIN TRANSACTIONS t ON c.CUSTOMER_CODE = t.CUSTOMER_CODE
                WHERE (@StartDate IS NULL OR t.CREATED_AT >= @StartDate) AND (@EndDate IS NULL OR t.CREATED_AT <= @EndDate)
                GROUP BY c.CUSTOMER_CODE, c.IS_EXTERNAL
            ) AS main
        ) AS CustomerBalances
        WHERE BALANCE > 0
    ) AS TotalPositiveCustomerBalance,

    /* الرصيد السالب للعملاء (لا يستبعد الوهمي) */
    (
        SELECT ISNULL(SUM(BALANCE),0)
        FROM (
            SELECT 
                CASE 
                    WHEN main.IS_EXTERNAL = 1 THEN 0
                    ELSE (main.TOTAL_INCOME - main.TOTAL_PROFIT - main.TOTAL_OUTGOING)
                END AS BALANCE
            FROM (
                SELECT 
                    c.CUSTOMER_CODE,
                    ISNULL(SUM(CASE 
                        WHEN t.ACCOUNT_IN_CODE IS NOT NULL AND t.ACCOUNT_OUT_CODE IS NULL THEN t.AMOUNT ELSE 0 END),0) AS TOTAL_INCOME,

                    ISNULL(SUM(CASE 
                        WHEN t.TRANSACTION_TYPE <> 3 AND t.IS_CASH_PROFIT = 1 THEN t.PROFIT ELSE 0 END),0) AS TOTAL_PROFIT,

                    ISNULL(SUM(CASE 
                        WHEN t.ACCOUNT_OUT_CODE IS NOT NULL AND t.ACCOUNT_IN_CODE IS NULL THEN t.AMOUNT ELSE 0 END),0) AS TOTAL_OUTGOING,

                    c.IS_EXTERNAL
                FROM CUSTOMER_CODE c
                LEFT JOIN TRANSACTIONS t ON c.CUSTOMER_CODE = t.CUSTOMER_CODE
                WHERE (@StartDate IS NULL OR t.CREATED_AT >= @StartDate) AND (@EndDate IS NULL OR t.CREATED_AT <= @EndDate)
                GROUP BY c.CUSTOMER_CODE, c.IS_EXTERNAL
            ) AS main
        ) AS CustomerBalances
        WHERE BALANCE < 0
    ) AS TotalNegativeCustomerBalance,

    /* إجمالي المبالغ المستحقة للموردين */
    (
        SELECT ISNULL(SUM(m.AMOUNT),0)
        FROM SUPPLIER_MONEY m
        WHERE (@StartDate IS NULL OR m.CREATED_DATE >= @StartDate) AND (@EndDate IS NULL OR m.CREATED_DATE <= @EndDate)
    ) AS TotalSupplierMoney,

    /* إجمالي النقدية (يستبعد الوهمي) — لم أغيره */
    (
        SELECT 
            ISNULL(SUM(CASE WHEN ca_in.ACCOUNT_CODE IS NOT NULL THEN t2.AMOUNT ELSE 0 END),0)
            - ISNULL(SUM(CASE WHEN ca_out.ACCOUNT_CODE IS NOT NULL THEN t2.AMOUNT ELSE 0 END),0)
            + ISNULL(SUM(CASE WHEN t2.IS_CASH_PROFIT = 1 THEN t2.PROFIT ELSE 0 END),0)
            - ISNULL(SUM(CASE WHEN ca_out.ACCOUNT_CODE = t2.ACCOUNT_OUT_CODE THEN t2.ACCOUNT_OUT_FEE ELSE 0 END),0)
        FROM TRANSACTIONS t2
        LEFT JOIN CashAccounts ca_in  ON t2.ACCOUNT_IN_CODE  = ca_in.ACCOUNT_CODE
        LEFT JOIN CashAccounts ca_out ON t2.ACCOUNT_OUT_CODE = ca_out.ACCOUNT_CODE
        WHERE (@StartDate IS NULL OR t2.CREATED_AT >= @StartDate) AND (@EndDate IS NULL OR t2.CREATED_AT <= @EndDate)
    ) AS TotalCash,

    /* عدد الحسابات التي تحتاج تجديد */
    (
        SELECT COUNT(*)
        FROM ACCOUNT_CODE c
        WHERE c.RENEW_DATE IS NOT NULL
          AND LTRIM(RTRIM(c.RENEW_DATE)) <> ''
          AND DATEADD(DAY, 60, c.RENEW_DATE) <= GETDATE()
    ) AS TotalRenewAccount,

    /* عدد العملاء برصيد موجب (لا يستبعد الوهمي) */
    (
        SELECT COUNT(*)
        FROM (
            SELECT 
                CASE 
                    WHEN main.IS_EXTERNAL = 1 THEN 0
                    ELSE (main.TOTAL_INCOME - main.TOTAL_PROFIT - main.TOTAL_OUTGOING)
                END AS BALANCE
            FROM (
                SELECT 
                    c.CUSTOMER_CODE,
                    ISNULL(SUM(CASE 
                        WHEN t.ACCOUNT_IN_CODE IS NOT NULL AND t.ACCOUNT_OUT_CODE IS NULL THEN t.AMOUNT ELSE 0 END),0) AS TOTAL_INCOME,

                    ISNULL(SUM(CASE 
                        WHEN t.TRANSACTION_TYPE <> 3 AND t.IS_CASH_PROFIT = 1 THEN t.PROFIT ELSE 0 END),0) AS TOTAL_PROFIT,

                    ISNULL(SUM(CASE 
                        WHEN t.ACCOUNT_OUT_CODE IS NOT NULL AND t.ACCOUNT_IN_CODE IS NULL THEN t.AMOUNT ELSE 0 END),0) AS TOTAL_OUTGOING,

                    c.IS_EXTERNAL
                FROM CUSTOMER_CODE c
                LEFT JOIN TRANSACTIONS t ON c.CUSTOMER_CODE = t.CUSTOMER_CODE
                WHERE (@StartDate IS NULL OR t.CREATED_AT >= @StartDate) AND (@EndDate IS NULL OR t.CREATED_AT <= @EndDate)
                GROUP BY c.CUSTOMER_CODE, c.IS_EXTERNAL
            ) AS main
        ) AS CustomerBalances
        WHERE BALANCE > 0
    ) AS TotalCustomersWithPositiveBalance,

    /* عدد العملاء برصيد سالب (لا يستبعد الوهمي) */
    (
        SELECT COUNT(*)
        FROM (
            SELECT 
                CASE 
                    WHEN main.IS_EXTERNAL = 1 THEN 0
                    ELSE (main.TOTAL_INCOME - main.TOTAL_PROFIT - main.TOTAL_OUTGOING)
                END AS BALANCE
            FROM (
                SELECT 
                    c.CUSTOMER_CODE,
                    ISNULL(SUM(CASE 
                        WHEN t.ACCOUNT_IN_CODE IS NOT NULL AND t.ACCOUNT_OUT_CODE IS NULL THEN t.AMOUNT ELSE 0 END),0) AS TOTAL_INCOME,

                    ISNULL(SUM(CASE 
                        WHEN t.TRANSACTION_TYPE <> 3 AND t.IS_CASH_PROFIT = 1 THEN t.PROFIT ELSE 0 END),0) AS TOTAL_PROFIT,

                    ISNULL(SUM(CASE 
                        WHEN t.ACCOUNT_OUT_CODE IS NOT NULL AND t.ACCOUNT_IN_CODE IS NULL THEN t.AMOUNT ELSE 0 END),0) AS TOTAL_OUTGOING,

                    c.IS_EXTERNAL
                FROM CUSTOMER_CODE c
                LEFT JOIN TRANSACTIONS t ON c.CUSTOMER_CODE = t.CUSTOMER_CODE
                WHERE (@StartDate IS NULL OR t.CREATED_AT >= @StartDate) AND (@EndDate IS NULL OR t.CREATED_AT <= @EndDate)
                GROUP BY c.CUSTOMER_CODE, c.IS_EXTERNAL
            ) AS main
        ) AS CustomerBalances
        WHERE BALANCE < 0
    ) AS TotalCustomersWithNegativeBalance

FROM TRANSACTIONS t
LEFT JOIN NonVirtualAccounts nva_in  ON t.ACCOUNT_IN_CODE  = nva_in.ACCOUNT_CODE
LEFT JOIN NonVirtualAccounts nva_out ON t.ACCOUNT_OUT_CODE = nva_out.ACCOUNT_CODE
WHERE (@StartDate IS NULL OR t.CREATED_AT >= @StartDate) AND (@EndDate IS NULL OR t.CREATED_AT <= @EndDate);



    "


        ' Each bound becomes a DateTime through DateTime.Parse, which follows the current culture
        ' and throws FormatException on text it cannot read. Nothing or an empty string sends
        ' DBNull, so the SQL sees NULL and drops that bound. A time part on startDate is kept by
        ' the range filters but cut off by the DATE profit variable, so expenses from earlier that
        ' same day still count.
        Dim params As New List(Of SqlParameter) From {
            DatabaseManager.CreateParam("@StartDate",
                If(Not String.IsNullOrEmpty(startDate),
                   DateTime.Parse(startDate),
                   DBNull.Value)),
            DatabaseManager.CreateParam("@EndDate",
                If(Not String.IsNullOrEmpty(endDate),
                   DateTime.Parse(endDate),
                   DBNull.Value))
        }

        Dim model As New StatisticsModel()
        ' Using closes the reader when the block ends, also when a conversion throws.
        Using reader = DatabaseManager.ExecuteReader(sql, params)
            ' A SELECT with aggregates and no GROUP BY returns exactly one row, so this branch
            ' runs whenever the query succeeds, even with no matching transactions.
            If reader.Read() Then
                ' Every column is wrapped in ISNULL or is a COUNT, so none arrives as DBNull;
                ' counts convert to Int32 and money to Decimal.
                model.TotalIncome = Convert.ToDecimal(reader("TotalIncome"))
                model.TotalOutgoing = Convert.ToDecimal(reader("TotalOutgoing"))
                model.TotalProfit = Convert.ToDecimal(reader("TotalProfit"))
                model.TotalExpenses = Convert.ToDecimal(reader("TotalExpenses"))
                model.TotalNegativeCustomerBalance = Convert.ToDecimal(reader("TotalNegativeCustomerBalance"))
                model.TotalPositiveCustomerBalance = Convert.ToDecimal(reader("TotalPositiveCustomerBalance"))
                model.TotalSupplierMoney = Convert.ToDecimal(reader("TotalSupplierMoney"))
                model.TotalRenewAccount = Convert.ToInt32(reader("TotalRenewAccount"))
                model.TotalCash = Convert.ToDecimal(reader("TotalCash"))
                model.TotalCustomersWithPositiveBalance = Convert.ToInt32(reader("TotalCustomersWithPositiveBalance"))
                model.TotalCustomersWithNegativeBalance = Convert.ToInt32(reader("TotalCustomersWithNegativeBalance"))

                ' Income and outgoing share the same date bounds. Example: income 1500 and
                ' outgoing 400 give a net balance of 1100.
                model.NetBalance = model.TotalIncome - model.TotalOutgoing
                ' With no bounds, TotalProfit and TotalExpenses cover only the current month while
                ' NetBalance covers all time, so the two nets can describe different periods.
                ' Example: profit 800 and expenses 300 give 500.
                model.NetProfit = model.TotalProfit - model.TotalExpenses
                ' TotalNegativeCustomerBalance is a sum of negative balances, so Math.Abs turns it
                ' positive before it is added. Example: net balance 1000, negative balances -200
                ' and positive balances 300 give 1000 + 200 - 300 = 900.
                model.TotalGard = (model.NetBalance + Math.Abs(model.TotalNegativeCustomerBalance)) - model.TotalPositiveCustomerBalance
            End If
        End Using

        Return model
    End Function


    ''' <summary>
    ''' Makes two separate database round trips: the dated statistics first, then the undated
    ''' account-type totals. It then copies every computed field, including the derived nets and
    ''' TotalGard, into a new model with AccountTypes attached.
    ''' </summary>
    Public Function GetCombinedFinancialSummary(startDate As String, endDate As String) As StatisticsModel
        Dim mainStats = GetFinancialStatistics(startDate, endDate)
        ' No dates are passed here, so AccountTypes holds all-time totals whatever range the other
        ' figures use.
        Dim accountTypes = GetAccountTypeSelectedDate()

        ' Only the fields named in this initializer are carried over from mainStats, so a field
        ' added to StatisticsModel reaches the caller only if it is also copied here.
        Dim model As New StatisticsModel() With {
            .TotalIncome = mainStats.TotalIncome,
            .TotalOutgoing = mainStats.TotalOutgoing,
            .NetBalance = mainStats.NetBalance,
            .TotalProfit = mainStats.TotalProfit,
            .TotalExpenses = mainStats.TotalExpenses,
            .NetProfit = mainStats.NetProfit,
            .TotalNegativeCustomerBalance = mainStats.TotalNegativeCustomerBalance,
            .TotalPositiveCustomerBalance = mainStats.TotalPositiveCustomerBalance,
            .TotalSupplierMoney = mainStats.TotalSupplierMoney,
            .TotalRenewAccount = mainStats.TotalRenewAccount,
            .TotalCash = mainStats.TotalCash,
            .TotalGard = mainStats.TotalGard,
            .TotalCustomersWithPositiveBalance = mainStats.TotalCustomersWithPositiveBalance,
            .TotalCustomersWithNegativeBalance = mainStats.TotalCustomersWithNegativeBalance,
            .AccountTypes = accountTypes
        }

        Return model
    End Function

    ''' <summary>
    ''' Sums what every transaction does to each account of a type, over all time, and returns one
    ''' entry per type whose net is not zero, largest total first. The list is empty when every
    ''' total is zero.
    ''' </summary>
    Public Function GetAccountTypeSelectedDate() As List(Of AccountTypeSummary)
        Dim listOfAllAccountTypes As New List(Of AccountTypeSummary)

        ' TransactionEffects splits each transaction into signed rows per account. The in account
        ' gains the amount, plus the profit when that profit is not cash and the account is not a
        ' cash account. The out account loses amount plus out fee, and gains that non-cash profit
        ' only when there is no in account. Cash profit goes to a single cash account of the
        ' transaction's store, the lowest ACCOUNT_CODE, with a NULL store matched as 0, so it is
        ' never counted twice. PROFIT_ACCOUNT_IN and PROFIT_ACCOUNT_OUT go to their own accounts.
        Dim sql As String = "
WITH TransactionEffects AS (
    -- 1) الداخل: المبلغ + الربح غير النقدي للحسابات غير النقدية فقط
    SELECT 
        t.ACCOUNT_IN_CODE AS ACCOUNT_CODE,
        (ISNULL(t.AMOUNT,0) + 
            CASE 
                WHEN t.IS_CASH_PROFIT = 0 AND ac_in.IS_CASH_ACCOUNT = 0 
                THEN ISNULL(t.PROFIT,0)
                ELSE 0 
            END) AS AMOUNT,
        t.CREATED_AT
    FROM dbo.TRANSACTIONS t
    JOIN dbo.ACCOUNT_CODE ac_in 
      ON t.ACCOUNT_IN_CODE = ac_in.ACCOUNT_CODE
    WHERE t.ACCOUNT_IN_CODE IS NOT NULL

    UNION ALL

    -- 2) الخارج: خصم المبلغ + الرسوم + (السيناريو الخاص كما هو)
    SELECT
        t.ACCOUNT_OUT_CODE AS ACCOUNT_CODE,
        -(ISNULL(t.AMOUNT,0) + ISNULL(t.ACCOUNT_OUT_FEE,0)) 
        + CASE 
            WHEN t.ACCOUNT_IN_CODE IS NULL 
             AND t.IS_CASH_PROFIT = 0 
             AND ac_out.IS_CASH_ACCOUNT = 0 
            THEN ISNULL(t.PROFIT,0)
            ELSE 0 
          END AS AMOUNT,
        t.CREATED_AT
    FROM dbo.TRANSACTIONS t
    JOIN dbo.ACCOUNT_CODE ac_out 
      ON t.ACCOUNT_OUT_CODE = ac_out.ACCOUNT_CODE
    WHERE t.ACCOUNT_OUT_CODE IS NOT NULL

    UNION ALL

    /* 3) الأرباح النقدية: تُنسب لحساب كاش الفرع نفسه فقط
       - لو STORE_CODE = NULL نعتبره 0 (نفس منطق استعلامك التاني)
       - CROSS APPLY يختار حساب كاش واحد لكل فرع لتجنّب التكرار */
    SELECT
        ca.ACCOUNT_CODE,
        ISNULL(t.PROFIT,0) AS AMOUNT,
        t.CREATED_AT
    FROM dbo.TRANSACTIONS t
    CROSS APPLY (
        SELECT TOP (1) ac_cash.ACCOUNT_CODE
        FROM dbo.ACCOUNT_CODE ac_cash
        WHERE ac_cash.IS_CASH_ACCOUNT = 1
          AND COALESCE(ac_cash.STORE_CODE, 0) = COALESCE(t.STORE_CODE, 0)
        ORDER BY ac_cash.ACCOUNT_CODE
    ) ca
    WHERE t.IS_CASH_PROFIT = 1

    UNION ALL

    -- 4) ربح الحساب الداخل: يُضاف دائمًا للحساب الداخل
    SELECT 
        t.ACCOUNT_IN_CODE AS ACCOUNT_CODE,
        ISNULL(t.PROFIT_ACCOUNT_IN,0) AS AMOUNT,
        t.CREATED_AT
    FROM dbo.TRANSACTIONS t
    WHERE t.ACCOUNT_IN_CODE IS NOT NULL
      AND ISNULL(t.PROFIT_ACCOUNT_IN,0) <> 0

    UNION ALL

    -- 5) ربح الحساب الخارج: يُضاف دائمًا للحساب الخارج
    SELECT 
        t.ACCOUNT_OUT_CODE AS ACCOUNT_CODE,
        ISNULL(t.PROFIT_ACCOUNT_OUT,0) AS AMOUNT,
        t.CREATED_AT
    FROM dbo.TRANSACTIONS t
    WHERE t.ACCOUNT_OUT_CODE IS NOT NULL
      AND ISNULL(t.PROFIT_ACCOUNT_OUT,0) <> 0
)

SELECT 
    atc.ACCOUNT_TYPE_CODE,
    atc.ACCOUNT_TYPE_NAME,
    ISNULL(SUM(te.AMOUNT), 0) AS CURRENT_TOTAL
FROM dbo.ACCOUNT_TYPE_CODE atc
LEFT JOIN dbo.ACCOUNT_CODE ac 
  ON ac.ACCOUNT_TYPE_CODE = atc.ACCOUNT_TYPE_CODE
LEFT JOIN TransactionEffects te 
  ON te.ACCOUNT_CODE = ac.ACCOUNT_CODE
GROUP BY atc.ACCOUNT_TYPE_NAME, atc.ACCOUNT_TYPE_CODE
HAVING ISNULL(SUM(te.AMOUNT), 0) <> 0
ORDER BY CURRENT_TOTAL DESC;


"

        ' Passes Nothing because the query takes no parameters. The LEFT JOINs keep types that
        ' have no accounts or no effects, but HAVING then drops any type whose net is zero.
        ' Example: 500 moved from non-cash account A to non-cash account B, with out fee 10 and
        ' non-cash profit 20, gives B +520 and A -510. A type holding both accounts nets +10.
        Using dt As DataTable = DatabaseManager.ExecuteDataTable(sql, Nothing)
            For Each row As DataRow In dt.Rows
                ' Id takes the raw column value, the name is turned into text and the total into a
                ' Decimal. CURRENT_TOTAL is never NULL because of its ISNULL.
                listOfAllAccountTypes.Add(New AccountTypeSummary() With {
                .Id = row("ACCOUNT_TYPE_CODE"),
                .AccountTypeName = row("ACCOUNT_TYPE_NAME").ToString(),
                .CurrentTotal = Convert.ToDecimal(row("CURRENT_TOTAL"))
            })
            Next
        End Using

        Return listOfAllAccountTypes
    End Function





    ''' <summary>
    ''' Returns product, debt, cash and installment figures in one row. The date bounds limit
    ''' profit, loss, debts and cash, while stock figures and installment counts always reflect the
    ''' current data.
    ''' </summary>
    Public Function GetProductStatistics(startDate As String, endDate As String) As ProductStatisticsModel
        ' StockData derives each product's stock from its history: reasons of type 1 add QUANTITY
        ' × BASE_QUANTITY and reasons of type 2 subtract it, and a product with no transactions
        ' gets NULL, read as 0 later. Profit counts sales-invoice lines priced above buy price as
        ' (unit - buy - discount) × quantity × base; unit 12, buy 10, discount 1, quantity 3 and
        ' base 1 give 3. Lines below buy price go to loss as (buy - unit + discount) × quantity ×
        ' base, together with reasons 6 and 7 valued at buy price. Lines at exactly buy price
        ' count in neither.
        Dim sql As String = "
                    WITH StockData AS (
                        SELECT P.PRODUCT_CODE, P.BUY_PRICE, P.MIN_QTY, P.RETAIL_PRICE, P.WHOLESALE_PRICE, P.ALT_PRICE,
                               (SELECT SUM(CASE WHEN R.TYPE_CODE = 1 THEN T.QUANTITY * T.BASE_QUANTITY WHEN R.TYPE_CODE = 2 THEN -T.QUANTITY * T.BASE_QUANTITY ELSE 0 END)
                                FROM PRODUCT_TRANSACTIONS T
                                INNER JOIN PRODUCT_TRANSACTION_REASONS R ON T.REASON_CODE = R.REASON_CODE
                                WHERE T.PRODUCT_CODE = P.PRODUCT_CODE) AS STOCK_QTY
                        FROM PRODUCTS P
                    ),
                    CashAccounts AS (
                        SELECT ACCOUNT_CODE FROM ACCOUNT_CODE WHERE IS_CASH_ACCOUNT = 1
                    )
                    SELECT 

                    -- إجمالي الأرباح (من فواتير البيع فقط)
                    CAST(ISNULL((
                        SELECT SUM(
                            CASE 
                                WHEN D.UNIT_PRICE > D.BUY_PRICE 
                                THEN (D.UNIT_PRICE - D.BUY_PRICE - D.DISCOUNT) * D.QUANTITY * D.BASE_QUANTITY
                                ELSE 0
                            END)
                        FROM PRODUCT_INVOICE_DETAILS D
                        INNER JOIN PRODUCT_INVOICES I ON D.INVOICE_ID = I.INVOICE_ID
                        WHERE D.INVOICE_TYPE_CODE = 1  -- فقط فواتير المبيعات
                        AND (@StartDate IS NULL OR I.CREATED_AT >= @StartDate)
                        AND (@EndDate IS NULL OR I.CREATED_AT <= @EndDate)
                    ), 0) AS DECIMAL(18,2)) AS TotalProfit,

                    -- الخسائر من التالف والهدايا + فرق الخسارة في فواتير البيع
                    CAST(ISNULL((
                        SELECT SUM(T.QUANTITY * T.BASE_QUANTITY * ISNULL(P.BUY_PRICE, 0))
                        FROM PRODUCT_TRANSACTIONS T
                        INNER JOIN PRODUCTS P ON P.PRODUCT_CODE = T.PRODUCT_CODE
                        WHERE T.REASON_CODE IN (6,7)
                        AND (@StartDate IS NULL OR T.CREATED_AT >= @StartDate)
                        AND (@EndDate IS NULL OR T.CREATED_AT <= @EndDate)
                    ), 0) +
                    ISNULL((
                        SELECT SUM(
                            CASE 
                                WHEN D.UNIT_PRICE < D.BUY_PRICE 
                                THEN (D.BUY_PRICE - D.UNIT_PRICE + D.DISCOUNT) * D.QUANTITY * D.BASE_QUANTITY
                                ELSE 0
                            END)
                        FROM PRODUCT_INVOICE_DETAILS D
                        INNER JOIN PRODUCT_INVOICES I ON D.INVOICE_ID = I.INVOICE_ID
                        WHERE D.INVOICE_TYPE_CODE = 1  -- فقط فواتير المبيعات
                        AND (@StartDate IS NULL OR I.CREATED_AT >= @StartDate)
                        AND (@EndDate IS NULL OR I.CREATED_AT <= @EndDate)
                    ), 0) AS DECIMAL(18,2)) AS TotalLoss,

                    -- إجمالي ديون العملاء
                    CAST(ISNULL((SELECT SUM(AMOUNT - PAID_AMOUNT) FROM PRODUCT_CUSTOMER_TRANSACTIONS
                            WHERE (@StartDate IS NULL OR CREATED_AT >= @StartDate) AND (@EndDate IS NULL OR CREATED_AT <= @EndDate)), 0) AS DECIMAL(18,2)) AS TotalCustomerDebts,

                    -- عدد المنتجات منخفضة المخزون
                    ISNULL((SELECT COUNT(*) FROM StockData WHERE ISNULL(STOCK_QTY, 0) <= ISNULL(MIN_QTY, 0)), 0) AS LowStockProducts,

                    -- عدد المنتجات المتاحة
                    ISNULL((SELECT COUNT(*) FROM StockData WHERE ISNULL(STOCK_QTY, 0) > 0), 0) AS AvailableProducts,

                    -- عدد القطع الفعلية المتاحة
                    --CAST(ISNULL((SELECT SUM(STOCK_QTY) FROM StockData ), 0) AS DECIMAL(18,2)) AS AvailableUnits,

                    -- قيمة المخزون الحالي
                    CAST(ISNULL((SELECT SUM(ISNULL(STOCK_QTY, 0) * BUY_PRICE) FROM StockData), 0) AS DECIMAL(18,2)) AS StockValue,

                    -- متوسط سعر البيع للمخزون الحالي
                    CAST(ISNULL((SELECT(SUM(STOCK_QTY * RETAIL_PRICE) + SUM(STOCK_QTY * WHOLESALE_PRICE)) / 2 FROM StockData), 0) AS DECIMAL(18,2)) AS AvgSellingPrice,

                    -- ديون الموردين
                    CAST(ISNULL((SELECT SUM(AMOUNT - PAID_AMOUNT) FROM PRODUCT_SUPPLIER_TRANSACTIONS
                            WHERE (@StartDate IS NULL OR CREATED_AT >= @StartDate) AND (@EndDate IS NULL OR CREATED_AT <= @EndDate)), 0) AS DECIMAL(18,2)) AS TotalSupplierDebts,

                    -- إجمالي النقدية الحالية (الفلوس اللي معايا)
                    CAST(ISNULL((
                        SELECT 
                            SUM(CASE WHEN ca_in.ACCOUNT_CODE IS NOT NULL THEN t2.AMOUNT ELSE 0 END) -
                            SUM(CASE WHEN ca_out.ACCOUNT_CODE IS NOT NULL THEN t2.AMOUNT ELSE 0 END) +
                            SUM(t2.PROFIT)
                        FROM TRANSACTIONS t2
                        LEFT JOIN CashAccounts ca_in  ON t2.ACCOUNT_IN_CODE  = ca_in.ACCOUNT_CODE
                        LEFT JOIN CashAccounts ca_out ON t2.ACCOUNT_OUT_CODE = ca_out.ACCOUNT_CODE
                        WHERE (@StartDate IS NULL OR t2.CREATED_AT >= @StartDate) AND (@EndDate IS NULL OR t2.CREATED_AT <= @EndDate)
                    ), 0) AS DECIMAL(18,2)) AS TotalCash,

                    -- الأقساط المتأخرة
                    ISNULL((SELECT COUNT(*) FROM PRODUCT_SALES_INSTALLMENTS WHERE IS_PAID = 0 AND DUE_DATE < GETDATE()), 0) AS OverdueInstallments,

                    -- الأقساط الجارية
                    ISNULL((SELECT COUNT(*) FROM PRODUCT_SALES_INSTALLMENT_PLANS WHERE IS_COMPLETED = 0 AND STATUS_CODE = 1), 0) AS OngoingInstallments,

                    -- الأقساط القريبة من ميعادها
                    ISNULL((SELECT COUNT(*) FROM PRODUCT_SALES_INSTALLMENTS WHERE IS_PAID = 0 AND DUE_DATE BETWEEN GETDATE() AND DATEADD(DAY, 7, GETDATE())), 0) AS UpcomingInstallments

"

        Dim parameters As New List(Of SqlParameter)

        ' Built as in GetFinancialStatistics: Nothing or empty means no bound, and DateTime.Parse
        ' throws on text it cannot read.
        parameters.Add(DatabaseManager.CreateParam("@StartDate",
        If(Not String.IsNullOrEmpty(startDate),
           DateTime.Parse(startDate),
           DBNull.Value)))

        parameters.Add(DatabaseManager.CreateParam("@EndDate",
        If(Not String.IsNullOrEmpty(endDate),
           DateTime.Parse(endDate),
           DBNull.Value)))

        Dim model As New ProductStatisticsModel

        ' The SELECT has no FROM, so it yields exactly one row and Read succeeds whenever the
        ' query runs.
        Using reader = DatabaseManager.ExecuteReader(sql, parameters)
            If reader.Read() Then
                ' الأرقام الأساسية
                model.TotalProfit = Convert.ToDecimal(reader("TotalProfit"))
                ' Profit and loss split sales lines by comparing unit price with buy price, so a
                ' line feeds at most one of the two.
                model.TotalLoss = Convert.ToDecimal(reader("TotalLoss"))
                ' Debts are AMOUNT minus PAID_AMOUNT over records created in the range, so an
                ' overpaid record lowers the total.
                model.TotalCustomerDebts = Convert.ToDecimal(reader("TotalCustomerDebts"))

                ' المخزون
                model.LowStockProducts = Convert.ToInt32(reader("LowStockProducts"))
                ' LowStockProducts counts stock at or below MIN_QTY with NULLs as 0, so a product
                ' with no stock and no minimum counts as low. AvailableProducts needs stock above
                ' 0, so a product can be in both counts.
                model.AvailableProducts = Convert.ToInt32(reader("AvailableProducts"))
                ' قيمة المخزون
                model.StockValue = Convert.ToDecimal(reader("StockValue"))
                ' StockValue is stock times buy price. AvgSellingPrice is half of stock valued at
                ' retail plus stock valued at wholesale, which is a total value and not a per-unit
                ' price: 10 units at retail 5 and wholesale 3 give (50 + 30) / 2 = 40. A NULL on
                ' either side makes the whole sum NULL, which then reads as 0.
                model.AvgSellingPrice = Convert.ToDecimal(reader("AvgSellingPrice"))

                ' الفلوس
                model.TotalSupplierDebts = Convert.ToDecimal(reader("TotalSupplierDebts"))

                ' الأقساط
                model.OverdueInstallments = Convert.ToInt32(reader("OverdueInstallments"))
                model.OngoingInstallments = Convert.ToInt32(reader("OngoingInstallments"))
                ' The installment counts compare against GETDATE(): overdue means unpaid and due
                ' before now, upcoming means due from now to seven days ahead, so no installment
                ' falls in both. TotalCash adds every PROFIT, not only cash profit, and its cash
                ' accounts include virtual ones. Convert.ToInt32 rounds the decimal to the nearest
                ' whole number with halves to even, so 12.5 becomes 12.
                model.UpcomingInstallments = Convert.ToInt32(reader("UpcomingInstallments"))
                ' تحويل أي قيمة صافية إلى قيمة صحيحة
                model.TotalCash = Convert.ToInt32(Convert.ToDecimal(reader("TotalCash")))

            End If
        End Using

        Return model
    End Function


End Class
