' Reads and writes sales invoices and their detail lines in SQL Server, and builds one listing
' that also covers purchase invoices and both kinds of return. Inserting detail lines also records
' one product movement per line through ProductTransactionRepository, with reason code 2 and the
' invoice id as its reference. UpdateInvoice and DeleteInvoice remove movements by that same
' reason and reference, so the two sides must stay in step. Two helpers build the header and
' detail parameter lists, and their parameter names must match the placeholders in the SQL.
Imports System.Data.SqlClient
Public Class SalesRepository
    ''' <summary>
    ''' InsertProductTransaction is the only place this instance is used, to write stock movements.
    ''' </summary>
    Private transRepo As New ProductTransactionRepository
    Public Function GetSalesInvoices(Optional searchCriteria As SalesInvoiceSearchCriteria = Nothing) As DataTable
        ' Each branch of the UNION ALL projects the same fourteen columns in the same order,
        ' filling NULL or constants where a table has no value, and INVOICE_TYPE_CODE 1 to 4 tells
        ' the kinds apart. Wrapping the union in a derived table lets the WHERE and ORDER BY
        ' appended below use the projected column names.
        Dim query As String = "
                    SELECT * FROM (
                        -- 1. فواتير المبيعات
                        SELECT 
                            1 AS INVOICE_TYPE_CODE,
                            I.INVOICE_ID,
                            NULL AS ORIGINAL_INVOICE_ID, -- ← مهم
                            I.CUSTOMER_CODE AS PARTY_CODE,
                            C.CUSTOMER_NAME AS PARTY_NAME,
                            A.ACCOUNT_NAME,
                            I.TOTAL_AMOUNT,
                            I.DISCOUNT_AMOUNT,
                            I.PAID_AMOUNT,
                            PT.PAYMENT_TYPE_NAME,
                            ST.SALE_TYPE_NAME,
                            I.CREATED_AT,
                            U.USER_NAME,
                            I.NOTES
                        FROM PRODUCT_SALES_INVOICES I
                        LEFT JOIN CUSTOMER_CODE C ON I.CUSTOMER_CODE = C.CUSTOMER_CODE
                        LEFT JOIN ACCOUNT_CODE A ON I.ACCOUNT_CODE = A.ACCOUNT_CODE
                        LEFT JOIN PRODUCT_PAYMENT_TYPES PT ON I.PAYMENT_TYPE_CODE = PT.PAYMENT_TYPE_CODE
                        LEFT JOIN PRODUCT_SALE_TYPES ST ON I.SALE_TYPE_CODE = ST.SALE_TYPE_CODE
                        LEFT JOIN TB_USER U ON I.CREATED_BY = U.USER_ID

                        UNION ALL

                        -- 2. فواتير الشراء
                        SELECT 
                            2 AS INVOICE_TYPE_CODE,
                            I.INVOICE_ID,
                            NULL AS ORIGINAL_INVOICE_ID,
                            I.SUPPLIER_CODE AS PARTY_CODE,
                            S.SUPPLIER_NAME AS PARTY_NAME,
                            A.ACCOUNT_NAME,
                            I.TOTAL_AMOUNT,
                            I.DISCOUNT_AMOUNT,
                            I.PAID_AMOUNT,
                            PT.PAYMENT_TYPE_NAME,
                            N'مورد' AS SALE_TYPE_NAME,
                            I.CREATED_AT,
                            U.USER_NAME,
                            I.NOTES
                        FROM PRODUCT_PURCHASE_INVOICES I
                        LEFT JOIN SUPPLIER_CODE S ON I.SUPPLIER_CODE = S.SUPPLIER_CODE
                        LEFT JOIN ACCOUNT_CODE A ON I.ACCOUNT_CODE = A.ACCOUNT_CODE
                        LEFT JOIN PRODUCT_PAYMENT_TYPES PT ON I.PAYMENT_TYPE_CODE = PT.PAYMENT_TYPE_CODE
                        LEFT JOIN TB_USER U ON I.CREATED_BY = U.USER_ID

                        UNION ALL

                        -- 3. مرتجع المبيعات
                        SELECT 
                            3 AS INVOICE_TYPE_CODE,
                            I.INVOICE_ID,
                            I.ORIGINAL_INVOICE_ID,
                            I.CUSTOMER_CODE AS PARTY_CODE,
                            C.CUSTOMER_NAME AS PARTY_NAME,
                            A.ACCOUNT_NAME,
                            I.TOTAL_AMOUNT,
                            I.DISCOUNT_AMOUNT,
                            0 AS PAID_AMOUNT,
                            NULL AS PAYMENT_TYPE_NAME,
                            ST.SALE_TYPE_NAME,
                            I.CREATED_AT,
                            U.USER_NAME,
                            I.NOTES
                        FROM PRODUCT_SALES_RETURN_INVOICES I
                        LEFT JOIN CUSTOMER_CODE C ON I.CUSTOMER_CODE = C.CUSTOMER_CODE
                        LEFT JOIN ACCOUNT_CODE A ON I.ACCOUNT_CODE = A.ACCOUNT_CODE
                        LEFT JOIN PRODUCT_SALE_TYPES ST ON I.SALE_TYPE_CODE = ST.SALE_TYPE_CODE
                        LEFT JOIN TB_USER U ON I.CREATED_BY = U.USER_ID

                        UNION ALL

                        -- 4. مرتجع الشراء
                        SELECT 
                            4 AS INVOICE_TYPE_CODE,
                            I.INVOICE_ID,
                            I.ORIGINAL_INVOICE_ID,
                            I.SUPPLIER_CODE AS PARTY_CODE,
                            S.SUPPLIER_NAME AS PARTY_NAME,
                            NULL AS ACCOUNT_NAME,
                            I.TOTAL_AMOUNT,
                            I.DISCOUNT_AMOUNT,
                            0 AS PAID_AMOUNT,
                            NULL AS PAYMENT_TYPE_NAME,
                            N'مورد' AS SALE_TYPE_NAME,
                            I.CREATED_AT,
                            U.USER_NAME,
                            I.NOTES
                        FROM PRODUCT_PURCHASE_RETURN_INVOICES I
                        LEFT JOIN SUPPLIER_CODE S ON I.SUPPLIER_CODE = S.SUPPLIER_CODE
                        LEFT JOIN TB_USER U ON I.CREATED_BY = U.USER_ID

                    ) AS UnifiedInvoices

    "
        ' Each non-empty criterion adds one condition and its parameters to these two lists; the
        ' conditions are joined with AND, so several criteria narrow the result together.
        Dim conditions As New List(Of String)
        Dim parameters As New List(Of SqlParameter)

        If searchCriteria IsNot Nothing Then
            If Not String.IsNullOrEmpty(searchCriteria.InvoiceId) Then
                ' The id is matched against every branch, so one value can return a sale, a
                ' purchase and return rows that happen to share that number.
                conditions.Add("INVOICE_ID = @InvoiceId")
                parameters.Add(New SqlParameter("@InvoiceId", searchCriteria.InvoiceId))
            End If

            If Not String.IsNullOrEmpty(searchCriteria.AccountCode) Then
                ' The combined rows hold names rather than codes, so the code is resolved to a
                ' name by a subquery; any other account with the same name matches as well.
                conditions.Add("ACCOUNT_NAME IN (SELECT ACCOUNT_NAME FROM ACCOUNT_CODE WHERE ACCOUNT_CODE = @AccountCode)")
                parameters.Add(New SqlParameter("@AccountCode", searchCriteria.AccountCode))
            End If

            If Not String.IsNullOrEmpty(searchCriteria.CreatedByCode) Then
                conditions.Add("USER_NAME IN (SELECT USER_NAME FROM TB_USER WHERE USER_ID = @CreatedByCode)")
                parameters.Add(New SqlParameter("@CreatedByCode", searchCriteria.CreatedByCode))
            End If

            If Not String.IsNullOrEmpty(searchCriteria.PaymentTypeCode) Then
                ' Return rows carry a NULL payment type name, and IN never matches NULL, so this
                ' filter excludes every return.
                conditions.Add("PAYMENT_TYPE_NAME IN (SELECT PAYMENT_TYPE_NAME FROM PRODUCT_PAYMENT_TYPES WHERE PAYMENT_TYPE_CODE = @PaymentTypeCode)")
                parameters.Add(New SqlParameter("@PaymentTypeCode", searchCriteria.PaymentTypeCode))
            End If

            If Not String.IsNullOrEmpty(searchCriteria.SaleTypeCode) Then
                ' Purchase and purchase-return rows carry a fixed literal here, so they match only
                ' if PRODUCT_SALE_TYPES holds a name equal to that literal.
                conditions.Add("SALE_TYPE_NAME IN (SELECT SALE_TYPE_NAME FROM PRODUCT_SALE_TYPES WHERE SALE_TYPE_CODE = @SaleTypeCode)")
                parameters.Add(New SqlParameter("@SaleTypeCode", searchCriteria.SaleTypeCode))
            End If

            ' The range applies only when both ends are given, so a single bound is ignored;
            ' BETWEEN includes both ends.
            If Not String.IsNullOrEmpty(searchCriteria.StartDate) AndAlso Not String.IsNullOrEmpty(searchCriteria.EndDate) Then
                conditions.Add("CREATED_AT BETWEEN @StartDate AND @EndDate")
                parameters.Add(New SqlParameter("@StartDate", searchCriteria.StartDate))
                parameters.Add(New SqlParameter("@EndDate", searchCriteria.EndDate))
            End If

            If Not String.IsNullOrEmpty(searchCriteria.Notes) Then
                ' The wildcards are concatenated in SQL around the parameter, so the search text
                ' stays a value, but any % or _ inside it still acts as a wildcard.
                conditions.Add("NOTES LIKE '%' + @Notes + '%'")
                parameters.Add(New SqlParameter("@Notes", searchCriteria.Notes))
            End If

        End If

        Dim finalQuery As String = query
        If conditions.Count > 0 Then
            finalQuery += " WHERE " & String.Join(" AND ", conditions)
        End If

        ' Newest ids come first; rows of different kinds that share an id have no fixed order
        ' among themselves.
        finalQuery += " ORDER BY INVOICE_ID DESC"

        Return DatabaseManager.ExecuteDataTable(finalQuery, parameters)
    End Function


    Public Function GetNextInvoiceId() As Integer
        ' ISNULL makes an empty table yield 1; otherwise the result is the highest id plus one,
        ' for example 41 when the largest is 40. The value is only read and nothing is reserved.
        Return DatabaseHelper.ExecuteScalarInt("SELECT ISNULL(MAX(INVOICE_ID), 0) + 1 FROM PRODUCT_SALES_INVOICES", Nothing)
    End Function

    Public Function GetInvoiceHeader(invoiceId As Integer) As DataRow
        Return DatabaseHelper.ExecuteSingleRow("SELECT * FROM PRODUCT_SALES_INVOICES WHERE INVOICE_ID = @ID",
            New SqlParameter("@ID", invoiceId))
    End Function

    Public Function GetInvoiceDetails(invoiceId As Integer) As DataTable
        ' LAST_SALE_PRICE is the sell price of the same product on the most recent sales invoice
        ' created strictly before this one, or 0 when there is none, so the current invoice's own
        ' lines never feed it. The INNER JOIN on PRODUCTS drops any detail line whose product row
        ' is missing.
        Dim query As String = "
        SELECT 
            D.*,
            P.PRODUCT_NAME,
            P.BARCODE,
            U.UNIT_NAME,
            S.STORE_NAME,
            P.WHOLESALE_PRICE,
            P.RETAIL_PRICE,
            P.ALT_PRICE,
            P.BUY_PRICE,
            ISNULL((
                SELECT TOP 1 D2.SELL_PRICE
                FROM PRODUCT_SALES_DETAILS D2
                INNER JOIN PRODUCT_SALES_INVOICES H2 ON D2.INVOICE_ID = H2.INVOICE_ID
                WHERE D2.PRODUCT_CODE = D.PRODUCT_CODE
                AND H2.CREATED_AT < (SELECT H.CREATED_AT FROM PRODUCT_SALES_INVOICES H WHERE H.INVOICE_ID = @ID)
                ORDER BY H2.CREATED_AT DESC
            ), 0) AS LAST_SALE_PRICE
        FROM PRODUCT_SALES_DETAILS D
        INNER JOIN PRODUCTS P ON D.PRODUCT_CODE = P.PRODUCT_CODE
        LEFT JOIN PRODUCT_UNITS U ON D.UNIT_CODE = U.UNIT_CODE
        LEFT JOIN PRODUCT_STORE S ON D.STORE_CODE = S.STORE_CODE
        WHERE D.INVOICE_ID = @ID
        "
        Return DatabaseHelper.ExecuteDataTable(query, New SqlParameter("@ID", invoiceId))
    End Function

    Public Sub InsertInvoiceHeader(invoice As SalesInvoiceModel)
        Dim query As String = "
            INSERT INTO PRODUCT_SALES_INVOICES
            (CUSTOMER_CODE, ACCOUNT_CODE, TOTAL_AMOUNT, DISCOUNT_AMOUNT, PAID_AMOUNT, PAYMENT_TYPE_CODE, NOTES, SALE_TYPE_CODE , CREATED_AT , CREATED_BY ) 
            VALUES 
            (@CUSTOMER, @ACCOUNT, @TOTAL, @DISCOUNT, @PAID, @PAYMENT, @NOTES, @SALE_TYPE , @CREATED_AT , @CREATED_BY)"

        ' GetInvoiceParams is called without includeId, which supplies @CREATED_BY and omits the
        ' update-only parameters. The generated INVOICE_ID is not returned, so a caller must
        ' obtain it separately before inserting details.
        DatabaseHelper.ExecuteNonQuery(query, GetInvoiceParams(invoice))
    End Sub

    Public Sub InsertInvoiceDetails(invoiceId As Integer, details As List(Of SalesDetailModel), Optional createdAt As Date? = Nothing)
        ' Each detail row is written and then its movement, one pair at a time, so a failure
        ' partway leaves the earlier pairs in place unless the caller has opened a transaction, as
        ' UpdateInvoice does.
        For Each item In details
            Dim query As String = "
                INSERT INTO PRODUCT_SALES_DETAILS
                (INVOICE_ID, PRODUCT_CODE, UNIT_CODE, STORE_CODE, BASE_QUANTITY, SELL_PRICE , BUY_PRICE, DISCOUNT, QUANTITY) 
                VALUES
                (@INVOICE_ID, @PRODUCT_CODE, @UNIT_CODE, @STORE_CODE, @BASE_QTY, @SELL_PRICE , @BUY_PRICE, @DISCOUNT, @QUANTITY)"

            DatabaseHelper.ExecuteNonQuery(query, GetDetailParams(invoiceId, item))

            InsertProductTransaction(invoiceId, item, createdAt)
        Next
    End Sub


    Private Sub InsertProductTransaction(invoiceId As Integer, item As SalesDetailModel, createdAt As Date?)

        ' Reason code 2 together with REF_ID is the key that UpdateInvoice and DeleteInvoice use
        ' to find and remove these movements, so it must change together with them. When createdAt
        ' is Nothing, the movement is stamped with the current time.
        Dim transaction As New ProductTransactionModel With {
            .PRODUCT_CODE = item.PRODUCT_CODE,
            .REASON_CODE = 2,
            .UNIT_CODE = item.UNIT_CODE,
            .STORE_CODE = item.STORE_CODE,
            .BASE_QUANTITY = item.BASE_QUANTITY,
            .QUANTITY = item.QUANTITY,
            .REF_ID = invoiceId,
            .CREATED_AT = If(createdAt, DateTime.Now),
            .NOTES = "فاتوره مبيعات"
            }
        transRepo.InsertTransaction(transaction)


    End Sub

    ''' <summary>
    ''' The header is updated in place, then the details and movements are replaced wholesale, all
    ''' in one transaction on the shared connection, so a failing statement leaves the invoice as
    ''' it was. CREATED_AT is rewritten from the model, so the caller must pass the original value
    ''' to keep it.
    ''' </summary>
    Public Sub UpdateInvoice(invoice As SalesInvoiceModel, details As List(Of SalesDetailModel))
        ' GetInvoiceParams with includeId True supplies @ID, @UPDATED_AT and @UPDATED_BY, and
        ' writes an unset update value as NULL.
        Dim query As String = "
        UPDATE PRODUCT_SALES_INVOICES
        SET 
            CUSTOMER_CODE = @CUSTOMER, 
            ACCOUNT_CODE = @ACCOUNT, 
            TOTAL_AMOUNT = @TOTAL, 
            DISCOUNT_AMOUNT = @DISCOUNT, 
            PAID_AMOUNT = @PAID, 
            PAYMENT_TYPE_CODE = @PAYMENT, 
            NOTES = @NOTES, 
            SALE_TYPE_CODE = @SALE_TYPE,
            CREATED_AT = @CREATED_AT,          -- مهم لدعم الثبات
            UPDATED_AT = @UPDATED_AT,          -- جديد
            UPDATED_BY = @UPDATED_BY           -- جديد
        WHERE INVOICE_ID = @ID"

        ' Every statement up to COMMIT, including the movement inserts made inside
        ' InsertInvoiceDetails, must run on the connection that opened this transaction for the
        ' rollback to cover it.
        DatabaseHelper.ExecuteNonQuery("BEGIN TRANSACTION", New SqlParameter() {})
        Try
            DatabaseHelper.ExecuteNonQuery(query, GetInvoiceParams(invoice, True))
            ' Details and movements are deleted before they are inserted again, so lines removed
            ' on the form disappear and no movement is counted twice.
            DatabaseHelper.ExecuteNonQuery("DELETE FROM PRODUCT_SALES_DETAILS WHERE INVOICE_ID = @ID",
                New SqlParameter("@ID", invoice.INVOICE_ID))

            DatabaseHelper.ExecuteNonQuery("DELETE FROM PRODUCT_TRANSACTIONS WHERE REF_ID = @ID AND REASON_CODE = " & 2, New SqlParameter("@ID", invoice.INVOICE_ID))

            ' Line order on the form drives insert order, and this re-creates every movement with the
            ' invoice's CREATED_AT.
            InsertInvoiceDetails(invoice.INVOICE_ID, details, invoice.CREATED_AT)
            DatabaseHelper.ExecuteNonQuery("COMMIT TRANSACTION", New SqlParameter() {})
        Catch
            ' The check issues ROLLBACK only while a transaction is still open, and the bare Throw
            ' then rethrows the original exception unchanged.
            DatabaseHelper.ExecuteNonQuery("IF @@TRANCOUNT > 0 ROLLBACK TRANSACTION", New SqlParameter() {})
            Throw
        End Try
    End Sub


    Public Sub DeleteInvoice(invoiceId As Integer)
        ' The three deletes run as separate statements with no transaction here, so if a later one
        ' fails, the earlier deletions stay. Movements are matched by REF_ID and reason code 2,
        ' the pair that InsertProductTransaction writes.
        DatabaseHelper.ExecuteNonQuery("DELETE FROM PRODUCT_SALES_DETAILS WHERE INVOICE_ID = @ID",
        New SqlParameter("@ID", invoiceId))

        DatabaseHelper.ExecuteNonQuery("DELETE FROM PRODUCT_SALES_INVOICES WHERE INVOICE_ID = @ID",
        New SqlParameter("@ID", invoiceId))
        DatabaseHelper.ExecuteNonQuery("DELETE FROM PRODUCT_TRANSACTIONS WHERE REF_ID = @ID AND REASON_CODE = " & 2, New SqlParameter("@ID", invoiceId))
    End Sub

    ''' <summary>
    ''' This overload differs from the parameterless GetNextInvoiceId: it finds the nearest existing
    ''' id above currentId and skips missing ids, for example returning 12 after 10 when 11 is
    ''' absent, and returns Nothing past the last invoice.
    ''' </summary>
    Public Function GetNextInvoiceId(currentId As Integer) As Integer?
        Dim query As String = "
            SELECT TOP 1 INVOICE_ID
            FROM PRODUCT_SALES_INVOICES
            WHERE INVOICE_ID > @CURRENT_ID
            ORDER BY INVOICE_ID ASC"

        Dim result = DatabaseHelper.ExecuteDataTable(query, New SqlParameter("@CURRENT_ID", currentId))
        ' In a function returning Integer?, Return Nothing gives an empty nullable, not 0.
        If result.Rows.Count = 0 Then Return Nothing

        Return CInt(result.Rows(0)("INVOICE_ID"))
    End Function

    ''' <summary>
    ''' Mirrors the next-id lookup: it returns the nearest existing id below currentId, or Nothing
    ''' when no smaller id exists.
    ''' </summary>
    Public Function GetPreviousInvoiceId(currentId As Integer) As Integer?
        Dim query As String = "
            SELECT TOP 1 INVOICE_ID
            FROM PRODUCT_SALES_INVOICES
            WHERE INVOICE_ID < @CURRENT_ID
            ORDER BY INVOICE_ID DESC"

        Dim result = DatabaseHelper.ExecuteDataTable(query, New SqlParameter("@CURRENT_ID", currentId))
        If result.Rows.Count = 0 Then Return Nothing

        Return CInt(result.Rows(0)("INVOICE_ID"))
    End Function

    Private Function GetInvoiceParams(invoice As SalesInvoiceModel, Optional includeId As Boolean = False) As List(Of SqlClient.SqlParameter)
        Dim params As New List(Of SqlClient.SqlParameter) From {
        New SqlClient.SqlParameter("@CUSTOMER", invoice.CUSTOMER_CODE),
        New SqlClient.SqlParameter("@ACCOUNT", invoice.ACCOUNT_CODE),
        New SqlClient.SqlParameter("@TOTAL", invoice.TOTAL_AMOUNT),
        New SqlClient.SqlParameter("@DISCOUNT", invoice.DISCOUNT_AMOUNT),
        New SqlClient.SqlParameter("@PAID", invoice.PAID_AMOUNT),
        New SqlClient.SqlParameter("@PAYMENT", invoice.PAYMENT_TYPE_CODE),
        New SqlClient.SqlParameter("@NOTES", invoice.NOTES),
        New SqlClient.SqlParameter("@SALE_TYPE", invoice.SALE_TYPE_CODE),
        New SqlClient.SqlParameter("@CREATED_AT", invoice.CREATED_AT)
    }

        If includeId Then
            params.Add(New SqlClient.SqlParameter("@ID", invoice.INVOICE_ID))
            ' Unset values are mapped to DBNull.Value because SqlClient does not send a parameter
            ' whose value is Nothing as NULL.
            params.Add(New SqlClient.SqlParameter("@UPDATED_AT", If(invoice.UPDATED_AT, DBNull.Value)))
            params.Add(New SqlClient.SqlParameter("@UPDATED_BY", If(invoice.UPDATED_BY, DBNull.Value)))
        Else
            params.Add(New SqlClient.SqlParameter("@CREATED_BY", If(invoice.CREATED_BY, DBNull.Value)))
        End If

        Return params
    End Function


    Private Function GetDetailParams(invoiceId As Integer, item As SalesDetailModel) As List(Of SqlClient.SqlParameter)
        ' Names must match the placeholders in the INSERT of InsertInvoiceDetails. Each line gets
        ' a fresh list because a SqlParameter cannot belong to two commands at once.
        Dim params As New List(Of SqlClient.SqlParameter) From {
            New SqlClient.SqlParameter("@INVOICE_ID", invoiceId),
            New SqlClient.SqlParameter("@PRODUCT_CODE", item.PRODUCT_CODE),
            New SqlClient.SqlParameter("@UNIT_CODE", item.UNIT_CODE),
            New SqlClient.SqlParameter("@STORE_CODE", item.STORE_CODE),
            New SqlClient.SqlParameter("@BASE_QTY", item.BASE_QUANTITY),
            New SqlClient.SqlParameter("@SELL_PRICE", item.SELL_PRICE),
            New SqlClient.SqlParameter("@BUY_PRICE", item.BUY_PRICE),
            New SqlClient.SqlParameter("@DISCOUNT", item.DISCOUNT),
            New SqlClient.SqlParameter("@QUANTITY", item.QUANTITY)
        }
        Return params
    End Function

End Class
