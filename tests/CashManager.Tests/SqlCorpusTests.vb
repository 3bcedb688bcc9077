''' <summary>
''' The program's SQL against the database server: every statement the source holds whole, sent with
''' sample parameters, and the statements the repositories put together at run time, through their
''' own code.
''' </summary>
<Collection("App")>
Public Class SqlCorpusTests
    ' Fails on SQL Server as well: there is no table ACCOUNTS (accounts live in ACCOUNT_CODE).
    Private Shared ReadOnly FailsOnSqlServerToo As String() = {"frmTransactionMover.vb:161"}

    <Fact>
    Public Sub EveryWholeStatementInTheSourceRuns()
        ' Failures are collected rather than thrown, so one run reports every statement the server
        ' rejects, each as file:line plus the server's message.
        Dim failures As New List(Of String)
        ' Maps file:line to each literal in src that reads as a complete SQL statement.
        Dim statements = WholeStatements()
        Using conn = DatabaseManager.GetNewConnection()
            conn.Open()
            For Each st In statements
                ' Each statement runs in its own transaction that is then rolled back, so writes
                ' leave no data behind and cannot change what the next statement sees.
                Using tx = conn.BeginTransaction()
                    Try
                        Using cmd As New SqlCommand(st.Value, conn, tx)
                            ' A name followed by a SQL type, as in "@Total DECIMAL", is a variable
                            ' the statement declares itself. These names are upper-cased so the
                            ' check below ignores case.
                            Dim declared = Regex.Matches(st.Value, "(@\w+)\s+(INT|BIT|DATE|DATETIME|NVARCHAR|DECIMAL)\b", RegexOptions.IgnoreCase).Cast(Of Match).Select(Function(m) m.Groups(1).Value.ToUpperInvariant()).ToList()
                            ' Every other distinct name is bound once, ignoring case, with a value
                            ' from Sample. For example, @CustomerId gets the integer 1.
                            For Each name In Regex.Matches(st.Value, "@\w+").Cast(Of Match).Select(Function(m) m.Value).Distinct(StringComparer.OrdinalIgnoreCase)
                                If Not declared.Contains(name.ToUpperInvariant()) Then cmd.Parameters.AddWithValue(name, Sample(name))
                            Next
                            ' ExecuteNonQuery also runs SELECTs; only whether the server accepts
                            ' the statement matters, not what it returns.
                            cmd.ExecuteNonQuery()
                        End Using
                    Catch ex As SqlException
                        ' Only SqlException is caught, so any other exception ends the test at
                        ' once.
                        If Not FailsOnSqlServerToo.Contains(st.Key) Then failures.Add(st.Key & ": " & ex.Message)
                    End Try
                    ' After some errors the server aborts the transaction itself, and
                    ' tx.Connection becomes Nothing. Rollback would then throw, so it is skipped.
                    If tx.Connection IsNot Nothing Then tx.Rollback()
                End Using
            Next
        End Using
        ' The count check makes sure the scanner found a real body of statements, since an empty
        ' scan would make the failure check pass with nothing run.
        Assert.True(statements.Count > 150, statements.Count & " statements found")
        Assert.True(failures.Count = 0, String.Join(vbLf, failures))
    End Sub

    <Fact>
    Public Sub VersionRunnerUpdatesTheDatabaseBuiltFromTheSchema()
        ' A connection string with no version recorded on this machine, so every package runs.
        Dim connStr = DatabaseManager.GetNewConnection().ConnectionString & "Application Name=" & Guid.NewGuid().ToString("N") & ";"
        ' Run is given a target far above the package versions so every package applies; the
        ' version is then read back under the same connection string.
        Call New VersionRunner(connStr, "CashManager").Run("99.0.0")
        ' This is the newest package version the test expects. A package with a higher version
        ' would change the value recorded here.
        Assert.Equal("2.1.7.2", New LocalStateStore("CashManager").GetLastApplied(connStr))
    End Sub

    <Fact>
    Public Sub RepositoriesRunTheStatementsTheyAssemble()
        Dim failures As New List(Of String)
        ' The range ends a day after now, so rows written today fall inside it; both ends are text
        ' in the form the repositories take.
        Dim fromDate = "2024-01-01 00:00:00", toDate = Date.Now.AddDays(1).ToString("yyyy-MM-dd HH:mm:ss")
        ' Each entry calls one repository method with fragments that the method splices into SQL,
        ' such as "LIKE '%'" or a WHERE clause. This way the statements assembled at run time
        ' reach the server.
        Dim calls As New Dictionary(Of String, Action) From {
            {"transactions", Sub() Call New TransactionRepository().GetTransactions(False)},
            {"today's transactions", Sub() Call New TransactionRepository().GetTransactions(True)},
            {"sessions", Sub() Call New SessionRepository().GetSessionDetails("LIKE '%'", fromDate, toDate)},
            {"customers", Sub() Call New CustomerRepository().GetCustomers(" WHERE t.CUSTOMER_CODE = 1")},
            {"customer stats", Sub() Call New CustomerRepository().GetCustomerStats(1)},
            {"customer profits", Sub() Call New CustomerProfitRepository().GetCustomerProfits(fromDate, toDate, False)},
            {"account profits", Sub() Call New CustomerProfitRepository().GetAccountProfits(fromDate, toDate, True)},
            {"expenses", Sub() Call New ExpenseRepository().GetQuaryExpenses("LIKE '%'", fromDate, toDate)},
            {"expense totals", Sub() Call New ExpenseRepository().GetQuaryExpensesTotals("= 1", fromDate, toDate)},
            {"supplier payments", Sub() Call New SupplierMoneyRepository().GetSupplierPayments("LIKE '%'", fromDate, toDate)},
            {"supplier totals", Sub() Call New SupplierMoneyRepository().GetSupplierPaymentsTotals("= 0", fromDate, toDate)},
            {"history", Sub() Call New TransactionHistoryRepository().GetHistory(New HistorySearchCriteria("", "LIKE '%'", "= 1", fromDate, toDate))},
            {"previous prices", Sub() Call New PreviousPricesRepository().GetPreviousPrices(1, InvoiceTypeEnum.Sales, 1)},
            {"invoices", Sub() Call New InvoiceRepository().GetUnifiedInvoices(New SalesInvoiceSearchCriteria With {.InvoiceId = "1", .PartyCode = "1", .StartDate = fromDate, .EndDate = toDate, .Notes = "x", .InvoiceTypeCode = New List(Of Integer) From {1, 3}})},
            {"invoice details", Sub() Call New InvoiceRepository().GetInvoiceDetails(1, InvoiceTypeEnum.Purchase)},
            {"product price", Sub() Call New ProductRepository().GetProductWithLastPrice("1", True, InvoiceTypeEnum.Sales, "RETAIL_PRICE", 1)},
            {"accounts", Sub() Call New AccountRepository().GetAccounts(" WHERE ac.ACCOUNT_CODE = 1")},
            {"statistics", Sub() Call New StatisticsRepository().GetFinancialStatistics(fromDate, toDate)},
            {"product statistics", Sub() Call New StatisticsRepository().GetProductStatistics(fromDate, toDate)},
            {"account types on a day", Sub() Call New AccountTypeRepository().GetAccountTypeSelectedDate(Date.Now.ToString("yyyy-MM-dd"))}
        }
        ' Logs in as admin on the UI thread before any call; every call below also runs through
        ' Ui.Run.
        Ui.Run(Sub() Ui.LogInAsAdmin())
        For Each c In calls
            ' A call counts as failed if it throws, or if it adds a message to Ui.Messages; in
            ' that case the message text is recorded.
            Dim shown = Ui.Messages.Count
            Try
                Ui.Run(c.Value)
            Catch ex As Exception
                failures.Add(c.Key & ": " & ex.Message)
            End Try
            If Ui.Messages.Count > shown Then failures.Add(c.Key & ": " & Ui.LastMessage())
        Next
        Assert.True(failures.Count = 0, String.Join(vbLf, failures))
    End Sub

    ''' <summary>
    ''' String literals of src/*.vb that hold a whole statement: not joined to other text with &amp;,
    ''' no interpolation, balanced parentheses. Keyed by file:line.
    ''' </summary>
    Private Shared Function WholeStatements(<CallerFilePath> Optional thisFile As String = "") As Dictionary(Of String, String)
        ' The caller path is this test file; two folders up from it is taken as the root whose src
        ' folder is scanned, top level only.
        Dim dir = Path.GetFullPath(Path.Combine(Path.GetDirectoryName(thisFile), "..", ".."))
        Dim result As New Dictionary(Of String, String)
        For Each file In Directory.GetFiles(Path.Combine(dir, "src"), "*.vb")
            Dim text = IO.File.ReadAllText(file)
            Dim i = 0
            While i < text.Length
                Dim ch = text(i)
                ' A single quote outside a string starts a VB comment, skipped to the line's end
                ' so quoted text in comments is never taken as SQL.
                If ch = "'"c Then
                    While i < text.Length AndAlso text(i) <> vbLf(0)
                        i += 1
                    End While
                ElseIf ch = """"c Then
                    ' start marks the opening quote. A doubled quote inside the literal becomes
                    ' one quote character, and the loop stops with i on the closing quote.
                    Dim start = i
                    Dim sb As New Text.StringBuilder()
                    i += 1
                    While i < text.Length
                        If text(i) = """"c Then
                            If i + 1 < text.Length AndAlso text(i + 1) = """"c Then
                                sb.Append(""""c)
                                i += 2
                                Continue While
                            End If
                            Exit While
                        End If
                        sb.Append(text(i))
                        i += 1
                    End While
                    Dim sql = sb.ToString()
                    ' The text around the literal, with spaces, line breaks and continuation
                    ' underscores trimmed, shows whether it is joined with &. A $ just before the
                    ' quote marks an interpolated string.
                    Dim before = text.Substring(0, start).TrimEnd(" "c, vbTab(0), vbCr(0), vbLf(0), "_"c)
                    Dim after = text.Substring(i + 1).TrimStart(" "c, vbTab(0), vbCr(0), vbLf(0), "_"c)
                    ' SQL comments and leading semicolons are dropped before the keyword test, so
                    ' a literal starting with a "--" line and then SELECT still counts.
                    Dim head = Regex.Replace(sql, "(--[^\n]*|/\*.*?\*/)", "", RegexOptions.Singleline).Trim().TrimStart(";"c).Trim()
                    ' The head must start like a full statement, e.g. "UPDATE X SET", and the
                    ' literal must be neither concatenated nor interpolated, with as many "(" as
                    ' ")". A literal ending in "IN (" is left out.
                    If Regex.IsMatch(head, "^(SELECT\b.*\bFROM\b|INSERT\s+INTO\b|UPDATE\s+\w+\s+SET\b|DELETE\s+FROM\b|WITH\s+\w+\s+AS\b|DECLARE\s+@|IF\s+(NOT\s+)?EXISTS\b)", RegexOptions.IgnoreCase Or RegexOptions.Singleline) AndAlso
                       Not before.EndsWith("&") AndAlso Not before.EndsWith("$") AndAlso Not after.StartsWith("&") AndAlso
                       sql.Count(Function(c) c = "("c) = sql.Count(Function(c) c = ")"c) Then
                        ' The key is the file name and the 1-based line of the opening quote: the
                        ' line feeds before it, plus one. A later literal on the same line
                        ' replaces an earlier one.
                        result(Path.GetFileName(file) & ":" & (text.Substring(0, start).Count(Function(c) c = vbLf(0)) + 1)) = sql
                    End If
                End If
                ' Steps past the closing quote, or past whatever other character was just
                ' examined.
                i += 1
            End While
        Next
        Return result
    End Function

    ''' <summary>A value of the kind the program binds to a parameter of that name.</summary>
    Private Shared Function Sample(name As String) As Object
        ' Patterns are tried in order and the first match decides, so @CustomerName hits "name"
        ' and gets the string "1", not an integer.
        Dim n = name.ToLowerInvariant().TrimStart("@"c)
        If Regex.IsMatch(n, "barcode|name|note|phone|title|desc|password|json|path|model|val$|search|^r$") Then Return "1"
        If Regex.IsMatch(n, "^to$|^from$|account|customer|supplier|store|product|invoice|plan|code|id$|by$|user|type$|count$|direction|year|qty$") Then Return 1
        ' For example, @TotalAmount matches none of the lists above and gets the decimal 1.5
        ' through "amount".
        If Regex.IsMatch(n, "amount|price|limit|profit|fee|ratio|percent|balance|quantity|discount|total|margin|value") Then Return 1.5D
        If Regex.IsMatch(n, "^is|active|external|virtual|repeated|merge") Then Return True
        ' Dates come late, so @FromAccount is already an integer through "account", while
        ' @FromDate and @CreatedAt only match here and get a fixed date and time.
        If Regex.IsMatch(n, "date|_at$|at$|from|^to|start|end|time|day|now") Then Return New DateTime(2024, 1, 15, 10, 30, 0)
        ' Anything unmatched is bound as the integer 1.
        Return 1
    End Function
End Class
