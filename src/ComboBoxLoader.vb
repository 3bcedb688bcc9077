''' <summary>
''' Fills Windows Forms combo boxes with lookup rows read through DatabaseManager.ExecuteDataTable,
''' binding a name column for display and a code column as the selected value. Most public loaders
''' are one-line wrappers that hand a table and its two column names to FillComboBox, which builds a
''' SELECT * query and shows any failure in a message box. Customers and accounts use their own
''' queries instead. Those queries keep only active rows, narrow them to the current user's allowed
''' codes when such a list is present, and put the most-used entries first.
''' </summary>
Public Module ComboBoxLoader


    ''' <summary>
    ''' Text in condition is appended verbatim after the table name, so it must be a whole clause
    ''' such as "ORDER BY SUPPLIER_NAME"; an empty value selects every row in the database's own
    ''' order. On failure the error is shown and the method returns normally, and if the query
    ''' itself failed, dt is still the empty table and the combo's binding is left untouched.
    ''' </summary>
    Private Function FillComboBox(combo As ComboBox, tableName As String, displayMember As String, valueMember As String, Optional condition As String = "") As DataTable
        Dim dt As New DataTable
        Try
            Dim query As String = $"SELECT * FROM {tableName} {condition}"
            dt = DatabaseManager.ExecuteDataTable(query, Nothing)
            combo.DataSource = dt
            combo.DisplayMember = displayMember
            combo.ValueMember = valueMember
        Catch ex As Exception
            MessageBox.Show("Error: " & ex.Message, "خطأ", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
        Return dt
    End Function
    ''' <summary>
    ''' combo is declared Object but goes to a ComboBox parameter, so it is converted at this call
    ''' and any other control type throws here before a query runs.
    ''' </summary>
    Public Sub LoadCustomers(combo As Object)
        LoadCustomersByTransactionCount(combo)
    End Sub
    ''' <summary>
    ''' Unlike FillComboBox there is no error handling here, so a failing query reaches the caller
    ''' and the combo keeps its previous binding.
    ''' </summary>
    Public Sub LoadCustomersByTransactionCount(combo As ComboBox)
        Dim conditionClause As String = ""

        Dim allowed As List(Of Integer) = Nothing

        If currentUser IsNot Nothing AndAlso currentUser.UserPermissions IsNot Nothing AndAlso currentUser.UserPermissions.global_Permissions IsNot Nothing Then
            allowed = currentUser.UserPermissions.global_Permissions.allowedCustomers
        End If

        ' A null or empty allowed list means no restriction, so every active customer is listed.
        ' For allowed = {3, 7} the clause is " AND C.CUSTOMER_CODE IN (3,7)", which extends the
        ' IS_ACTIVE test in the WHERE below.
        If allowed IsNot Nothing AndAlso allowed.Count > 0 Then
            Dim list = String.Join(",", allowed)
            conditionClause = $" AND C.CUSTOMER_CODE IN ({list})"
        End If

        ' The LEFT JOIN gives one row per customer and transaction, and GROUP BY folds these back
        ' to one row per customer. COUNT(T.ID) skips the NULL ID of a customer with no
        ' transactions, so that customer counts 0 and sorts after any used customer, with ties in
        ' name order. The count only orders the rows and is not returned as a column.
        Dim query As String = $"
        SELECT 
            C.CUSTOMER_CODE, 
            C.CUSTOMER_NAME, 
            C.CUSTOMER_PHONE_NUMBER, 
            C.IS_EXTERNAL, 
            C.DEFAULT_SELL_RATIO, 
            C.DEFAULT_BUY_RATIO
        FROM CUSTOMER_CODE C
        LEFT JOIN TRANSACTIONS T 
            ON C.CUSTOMER_CODE = T.CUSTOMER_CODE
        WHERE C.IS_ACTIVE = 1 {conditionClause}
        GROUP BY 
            C.CUSTOMER_CODE, 
            C.CUSTOMER_NAME, 
            C.CUSTOMER_PHONE_NUMBER,
            C.IS_EXTERNAL, 
            C.DEFAULT_SELL_RATIO, 
            C.DEFAULT_BUY_RATIO
        ORDER BY COUNT(T.ID) DESC, C.CUSTOMER_NAME
    "

        Dim data As DataTable = DatabaseManager.ExecuteDataTable(query, Nothing)

        combo.DataSource = data
        combo.DisplayMember = "CUSTOMER_NAME"
        combo.ValueMember = "CUSTOMER_CODE"
    End Sub
    ''' <summary>
    ''' The conversion of combo to ComboBox happens before FillComboBox's Try, so a wrong control
    ''' type in this or any wrapper below is not caught there and reaches the caller.
    ''' </summary>
    Public Sub LoadPymentType(combo As Object)
        FillComboBox(combo, "PRODUCT_PAYMENT_TYPES", "PAYMENT_TYPE_NAME", "PAYMENT_TYPE_CODE")
    End Sub
    ''' <summary>
    ''' The ORDER BY goes in through the condition slot, giving an alphabetical supplier list.
    ''' </summary>
    Public Sub LoadSuppliers(combo As Object)
        FillComboBox(combo, "SUPPLIER_CODE", "SUPPLIER_NAME", "SUPPLIER_CODE", "ORDER BY SUPPLIER_NAME")
    End Sub

    Public Sub LoadAccounts(combo As Object)
        LoadAccountsByTransactionCount(combo)
    End Sub
    Public Sub LoadAccountsByTransactionCount(combo As ComboBox)
        Dim extraCondition As String = ""

        Dim allowed As List(Of Integer) = Nothing

        If currentUser IsNot Nothing AndAlso currentUser.UserPermissions IsNot Nothing AndAlso currentUser.UserPermissions.global_Permissions IsNot Nothing Then
            allowed = currentUser.UserPermissions.global_Permissions.allowedAccounts
        End If

        ' Null or empty means all active accounts; otherwise {2, 5} becomes " AND A.ACCOUNT_CODE
        ' IN (2,5)".
        If allowed IsNot Nothing AndAlso allowed.Count > 0 Then
            Dim list = String.Join(",", allowed)
            extraCondition = $" AND A.ACCOUNT_CODE IN ({list})"
        End If

        ' Each transaction is counted once for its in-account and once for its out-account.
        ' COUNT(T.ACCOUNT_CODE) ignores the NULL row from the LEFT JOIN, so an account with no
        ' transactions gets 0 and sorts after an account used once.
        Dim query As String = $"
        SELECT 
            A.ACCOUNT_CODE, 
            A.ACCOUNT_NAME, 
            A.IS_CASH_ACCOUNT,
            COUNT(T.ACCOUNT_CODE) AS TransactionCount,
            A.IS_VIRTUAL
        FROM ACCOUNT_CODE A
        LEFT JOIN (
            SELECT ACCOUNT_IN_CODE AS ACCOUNT_CODE FROM TRANSACTIONS
            UNION ALL
            SELECT ACCOUNT_OUT_CODE AS ACCOUNT_CODE FROM TRANSACTIONS
        ) T ON A.ACCOUNT_CODE = T.ACCOUNT_CODE
        WHERE A.IS_ACTIVE = 1 {extraCondition}
        GROUP BY A.ACCOUNT_CODE, A.ACCOUNT_NAME , A.IS_CASH_ACCOUNT , A.IS_VIRTUAL
        ORDER BY COUNT(T.ACCOUNT_CODE) DESC, A.ACCOUNT_NAME
    "

        ' TransactionCount is a column of dt even though only name and code are bound. Because
        ' UNION ALL keeps both halves, a transaction whose in and out accounts are both 4 adds 2
        ' to account 4.
        Dim dt As DataTable = DatabaseManager.ExecuteDataTable(query, Nothing)
        combo.DataSource = dt
        combo.DisplayMember = "ACCOUNT_NAME"
        combo.ValueMember = "ACCOUNT_CODE"
    End Sub

    ''' <summary>
    ''' Returns the same filtered, usage-ordered list as LoadAccounts.
    ''' </summary>
    Public Sub LoadAccountFromOut(combo As Object)
        LoadAccounts(combo)
    End Sub

    Public Sub LoadUsers(combo As Object)
        FillComboBox(combo, "TB_USER", "USER_NAME", "USER_ID", "ORDER BY USER_NAME")
    End Sub
    Public Sub LoadTransactionTypes(combo As Object)
        FillComboBox(combo, "TRANSACTION_TYPE_CODE", "TRANSACTION_TYPE_NAME", "TRANSACTION_TYPE_CODE")
    End Sub
    Public Sub LoadProfitTypes(combo As Object)
        FillComboBox(combo, "PROFIT_TYPE_CODE", "PROFIT_TYPE_NAME", "PROFIT_TYPE_CODE")
    End Sub

    Public Sub LoadBackupTypes(combo As Object)
        FillComboBox(combo, "BACKUP_TYPE", "BACKUP_TYPE_NAME", "BACKUP_TYPE_CODE")
    End Sub

    Public Sub LoadAccountTypes(combo As Object)
        FillComboBox(combo, "ACCOUNT_TYPE_CODE", "ACCOUNT_TYPE_NAME", "ACCOUNT_TYPE_CODE")
    End Sub
    Public Sub LoadExpenseTypes(combo As Object)
        FillComboBox(combo, "EXPENSE_TYPE_CODE", "EXPENSE_TYPE_NAME", "EXPENSE_TYPE_CODE")
    End Sub
    Public Sub LoadActionTypes(combo As Object)
        FillComboBox(combo, "ACTION_TYPE", "ACTION_TYPE_NAME", "ACTION_TYPE_CODE")
    End Sub
    Public Sub LoadPaymentTypes(combo As Object)
        FillComboBox(combo, "PRODUCT_PAYMENT_TYPES", "PAYMENT_TYPE_NAME", "PAYMENT_TYPE_CODE")
    End Sub
    Public Sub LoadProducts(combo As Object)
        FillComboBox(combo, "PRODUCTS", "PRODUCT_NAME", "PRODUCT_CODE")
    End Sub
    Public Sub LoadSources(combo As Object)
        FillComboBox(combo, "TRANSACTION_SOURCES", "SOURCE_NAME", "SOURCE_CODE")
    End Sub
    Public Sub LoadTransactionReasons(combo As Object)
        FillComboBox(combo, "PRODUCT_TRANSACTION_REASONS", "REASON_NAME", "REASON_CODE")
    End Sub
    Public Sub LoadProductTransactionTypes(combo As Object)
        FillComboBox(combo, "PRODUCT_TRANSACTION_TYPES", "TRANS_TYPE_NAME", "TRANS_TYPE_CODE")
    End Sub
    Public Sub LoadCategories(combo As Object)
        FillComboBox(combo, "PRODUCT_CATEGORIES", "CATEGORY_NAME", "CATEGORY_CODE")
    End Sub
    Public Sub LoadUnits(combo As Object)
        FillComboBox(combo, "PRODUCT_UNITS", "UNIT_NAME", "UNIT_CODE")
    End Sub
    Public Sub LoadBrands(combo As Object)
        FillComboBox(combo, "PRODUCT_BRANDS", "BRAND_NAME", "BRAND_CODE")
    End Sub
    Public Sub LoadCountries(combo As Object)
        FillComboBox(combo, "PRODUCT_COUNTRIES", "COUNTRY_NAME", "COUNTRY_CODE")
    End Sub
    Public Sub LoadColors(combo As Object)
        FillComboBox(combo, "PRODUCT_COLORS", "COLOR_NAME", "COLOR_CODE")
    End Sub
    Public Sub LoadMaterials(combo As Object)
        FillComboBox(combo, "PRODUCT_MATERIALS", "MATERIAL_NAME", "MATERIAL_CODE")
    End Sub
    Public Sub LoadSizes(combo As Object)
        FillComboBox(combo, "PRODUCT_SIZES", "SIZE_NAME", "SIZE_CODE")
    End Sub
    Public Sub LoadStores(combo As Object)
        FillComboBox(combo, "PRODUCT_STORE", "STORE_NAME", "STORE_CODE")
    End Sub
    Public Sub LoadInstallMentStatus(combo As Object)
        FillComboBox(combo, "PRODUCT_INSTALLMENT_STATUS", "STATUS_NAME", "STATUS_CODE")
    End Sub
    Public Sub LoadSaleTypes(combo As Object)
        FillComboBox(combo, "PRODUCT_SALE_TYPES", "SALE_TYPE_NAME", "SALE_TYPE_CODE")
    End Sub
    Public Sub LoadInvoiceType(combo As Object)
        FillComboBox(combo, "PRODUCT_INVOICE_TYPE_CODE", "INVOICE_TYPE_NAME", "INVOICE_TYPE_CODE")
    End Sub
    Public Sub LoadTaskRepeatTypes(combo As Object)
        FillComboBox(combo, "TASK_REPEAT_TYPES", "REPEAT_TYPE_NAME", "REPEAT_TYPE_CODE")
    End Sub
End Module
