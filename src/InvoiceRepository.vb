''' <summary>
''' Reads and writes invoices for sales, purchases and their returns. It keeps three tables in step:
''' headers in PRODUCT_INVOICES, lines in PRODUCT_INVOICE_DETAILS, and stock movements in
''' PRODUCT_TRANSACTIONS, which point back to the invoice through REF_ID. A new invoice is saved
''' with two calls in order, InsertInvoiceHeader and then InsertInvoiceDetails, and the second call
''' writes one movement per line through the shared ProductTransactionRepository. UpdateInvoice
''' rewrites the header and then replaces every line and movement. The private helpers build the
''' parameter lists, so insert and update share one mapping from the model.
''' </summary>
Public Class InvoiceRepository
    ''' <summary>
    ''' InsertInvoiceDetails uses this to record the stock movement that goes with each detail row.
    ''' </summary>
    Private transRepo As New ProductTransactionRepository()

    ''' <summary>
    ''' Returns one row per invoice of any type, with party, account, payment type, sale type and
    ''' user names joined in, newest id first. Each criterion that is filled in adds one AND
    ''' condition, and Nothing criteria return every invoice.
    ''' </summary>
    Public Function GetUnifiedInvoices(Optional searchCriteria As SalesInvoiceSearchCriteria = Nothing) As DataTable
        ' Customers join only for type codes 1 and 3 and suppliers only for 2 and 4, so at most
        ' one of them matches and ISNULL picks that name. An invoice with no sale type gets a
        ' fixed label instead of NULL.
        Dim baseQuery As String = "
                        SELECT 
                            I.INVOICE_TYPE_CODE,
                            I.INVOICE_ID,
                            I.ORIGINAL_INVOICE_ID,
                            I.PARTY_CODE,
                            ISNULL(C.CUSTOMER_NAME, S.SUPPLIER_NAME) AS PARTY_NAME,
                            A.ACCOUNT_NAME,
                            I.TOTAL_AMOUNT,
                            I.DISCOUNT_AMOUNT,
                            I.PAID_AMOUNT,
                            PT.PAYMENT_TYPE_NAME,
                            ISNULL(ST.SALE_TYPE_NAME, N'مورد') AS SALE_TYPE_NAME,
                            I.CREATED_AT,
                            U.USER_NAME,
                            I.NOTES
                        FROM PRODUCT_INVOICES I
                        LEFT JOIN CUSTOMER_CODE C ON (I.INVOICE_TYPE_CODE IN (1,3) AND I.PARTY_CODE = C.CUSTOMER_CODE)
                        LEFT JOIN SUPPLIER_CODE S ON (I.INVOICE_TYPE_CODE IN (2,4) AND I.PARTY_CODE = S.SUPPLIER_CODE)
                        LEFT JOIN ACCOUNT_CODE A ON I.ACCOUNT_CODE = A.ACCOUNT_CODE
                        LEFT JOIN PRODUCT_PAYMENT_TYPES PT ON I.PAYMENT_TYPE_CODE = PT.PAYMENT_TYPE_CODE
                        LEFT JOIN PRODUCT_SALE_TYPES ST ON I.SALE_TYPE_CODE = ST.SALE_TYPE_CODE
                        LEFT JOIN TB_USER U ON I.CREATED_BY = U.USER_ID
    "
        ' Conditions and their parameters are collected side by side, and every user value goes
        ' into a parameter rather than into the SQL text.
        Dim whereClauses As New List(Of String)
        Dim parameters As New List(Of SqlClient.SqlParameter)
        ' Apply filters if search criteria are provided
        If searchCriteria IsNot Nothing Then
            If Not String.IsNullOrEmpty(searchCriteria.InvoiceId) Then
                whereClauses.Add("I.INVOICE_ID = @InvoiceId")
                parameters.Add(New SqlClient.SqlParameter("@InvoiceId", searchCriteria.InvoiceId))
            End If

            ' Builds one numbered parameter per type code, because one parameter cannot hold a
            ' list. For example, codes {1, 3} give @InvoiceTypeCode0 = 1, @InvoiceTypeCode1 = 3
            ' and the clause I.INVOICE_TYPE_CODE IN (@InvoiceTypeCode0,@InvoiceTypeCode1). An
            ' empty list adds no clause.
            If searchCriteria.InvoiceTypeCode IsNot Nothing AndAlso searchCriteria.InvoiceTypeCode.Count > 0 Then
                Dim typeParams As New List(Of String)
                For i As Integer = 0 To searchCriteria.InvoiceTypeCode.Count - 1
                    Dim paramName As String = $"@InvoiceTypeCode{i}"
                    typeParams.Add(paramName)
                    parameters.Add(New SqlClient.SqlParameter(paramName, searchCriteria.InvoiceTypeCode(i)))
                Next
                whereClauses.Add("I.INVOICE_TYPE_CODE IN (" & String.Join(",", typeParams) & ")")
            End If
            If Not String.IsNullOrEmpty(searchCriteria.PartyCode) Then
                whereClauses.Add("I.PARTY_CODE = @PartyCode")
                parameters.Add(New SqlClient.SqlParameter("@PartyCode", searchCriteria.PartyCode))
            End If
            If Not String.IsNullOrEmpty(searchCriteria.AccountCode) Then
                whereClauses.Add("I.ACCOUNT_CODE = @AccountCode")
                parameters.Add(New SqlClient.SqlParameter("@AccountCode", searchCriteria.AccountCode))
            End If
            If Not String.IsNullOrEmpty(searchCriteria.CreatedByCode) Then
                whereClauses.Add("I.CREATED_BY = @CreatedByCode")
                parameters.Add(New SqlClient.SqlParameter("@CreatedByCode", searchCriteria.CreatedByCode))
            End If
            If Not String.IsNullOrEmpty(searchCriteria.PaymentTypeCode) Then
                whereClauses.Add("I.PAYMENT_TYPE_CODE = @PaymentTypeCode")
                parameters.Add(New SqlClient.SqlParameter("@PaymentTypeCode", searchCriteria.PaymentTypeCode))
            End If
            If Not String.IsNullOrEmpty(searchCriteria.SaleTypeCode) Then
                whereClauses.Add("I.SALE_TYPE_CODE = @SaleTypeCode")
                parameters.Add(New SqlClient.SqlParameter("@SaleTypeCode", searchCriteria.SaleTypeCode))
            End If
            ' The date range applies only when both ends are given, so a start date or an end date
            ' on its own is ignored. BETWEEN includes both ends, and the values are sent as
            ' strings for the server to convert.
            If Not String.IsNullOrEmpty(searchCriteria.StartDate) AndAlso Not String.IsNullOrEmpty(searchCriteria.EndDate) Then
                whereClauses.Add("I.CREATED_AT BETWEEN @StartDate AND @EndDate")
                parameters.Add(New SqlClient.SqlParameter("@StartDate", searchCriteria.StartDate))
                parameters.Add(New SqlClient.SqlParameter("@EndDate", searchCriteria.EndDate))
            End If
            If Not String.IsNullOrEmpty(searchCriteria.Notes) Then
                ' The wildcards are added in SQL so the notes text stays a parameter. A % or _ in
                ' the text still acts as a LIKE wildcard. For example, 'paid' matches 'unpaid
                ' balance'.
                whereClauses.Add("I.NOTES LIKE '%' + @Notes + '%'")
                parameters.Add(New SqlClient.SqlParameter("@Notes", searchCriteria.Notes))
            End If
        End If
        ' Build the final query
        Dim finalQuery As String = baseQuery
        ' WHERE is added only when at least one filter exists, and ORDER BY has to come after it,
        ' so these two appends must stay in this order.
        If whereClauses.Count > 0 Then finalQuery &= " WHERE " & String.Join(" AND ", whereClauses)
        finalQuery &= " ORDER BY I.INVOICE_ID DESC"
        Return DatabaseManager.ExecuteDataTable(finalQuery, parameters)
    End Function
    ''' <summary>
    ''' Returns the raw header row with every column, and InvoiceViewModel.LoadInvoiceHeader turns
    ''' it into a model.
    ''' </summary>
    Public Function GetInvoiceHeader(invoiceId As Integer) As DataRow

        Return DatabaseManager.ExecuteSingleRow(
            "SELECT * FROM PRODUCT_INVOICES WHERE INVOICE_ID = @ID",
            DatabaseManager.CreateParam("@ID", invoiceId)
        )
    End Function

    ''' <summary>
    ''' Returns the lines of one invoice together with product, unit and store names, the product's
    ''' price columns, and LAST_PRICE, which is this product's unit price on the most recent earlier
    ''' invoice of the given type.
    ''' </summary>
    Public Function GetInvoiceDetails(invoiceId As Integer, invoiceType As InvoiceTypeEnum) As DataTable
        ' The column name is spliced into the SQL text because parameters can carry only values,
        ' not column names.
        Dim priceField As String = If(invoiceType = InvoiceTypeEnum.Purchase Or invoiceType = InvoiceTypeEnum.PurchaseReturn, "UNIT_PRICE", "UNIT_PRICE")

        ' For example, if the product is on invoices of type @TYPE created at 09:00 and 10:00, and
        ' invoice @ID was created at 11:00, LAST_PRICE uses the 10:00 price. With no earlier line,
        ' ISNULL gives 0. Only strictly earlier CREATED_AT values count, and @TYPE comes from the
        ' caller, not from the stored header.
        Dim query As String = $"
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
                    SELECT TOP 1 D2.{priceField}
                    FROM PRODUCT_INVOICE_DETAILS D2
                    INNER JOIN PRODUCT_INVOICES H2 ON D2.INVOICE_ID = H2.INVOICE_ID
                    WHERE D2.PRODUCT_CODE = D.PRODUCT_CODE
                    AND H2.INVOICE_TYPE_CODE = @TYPE
                    AND H2.CREATED_AT < (SELECT H.CREATED_AT FROM PRODUCT_INVOICES H WHERE H.INVOICE_ID = @ID)
                    ORDER BY H2.CREATED_AT DESC
                ), 0) AS LAST_PRICE
            FROM PRODUCT_INVOICE_DETAILS D
            INNER JOIN PRODUCTS P ON D.PRODUCT_CODE = P.PRODUCT_CODE
            LEFT JOIN PRODUCT_UNITS U ON D.UNIT_CODE = U.UNIT_CODE
            LEFT JOIN PRODUCT_STORE S ON D.STORE_CODE = S.STORE_CODE
            WHERE D.INVOICE_ID = @ID
        "

        Return DatabaseManager.ExecuteDataTable(query,
            DatabaseManager.CreateParam("@ID", invoiceId),
            DatabaseManager.CreateParam("@TYPE", invoiceType)
        )
    End Function

    Public Sub InsertInvoiceHeader(invoice As ProductInvoiceModel)
        Dim query As String =
            "
            INSERT INTO PRODUCT_INVOICES 
            (INVOICE_TYPE_CODE, PARTY_CODE, ACCOUNT_CODE, TOTAL_AMOUNT, DISCOUNT_AMOUNT, PAID_AMOUNT,
             PAYMENT_TYPE_CODE, SALE_TYPE_CODE, ORIGINAL_INVOICE_ID, NOTES, CREATED_AT, CREATED_BY)
            VALUES 
            (@TYPE, @PARTY, @ACCOUNT, @TOTAL, @DISCOUNT, @PAID,
             @PAYMENT, @SALE_TYPE, @ORIGINAL_ID, @NOTES, @CREATED_AT, @CREATED_BY)"


        ' The insert form of GetInvoiceParams supplies @CREATED_BY and no @ID, which matches the
        ' column list above.
        DatabaseManager.ExecuteNonQuery(query, GetInvoiceParams(invoice))

    End Sub

    ''' <summary>
    ''' Precondition: invoice.INVOICE_ID must already hold the id the header was stored under. The
    ''' header insert does not read an id back. Each detail row also writes one stock transaction
    ''' whose REF_ID is that id. Both go through the shared connection, so UpdateInvoice's
    ''' transaction covers them.
    ''' </summary>
    Public Sub InsertInvoiceDetails(invoice As ProductInvoiceModel, details As List(Of ProductInvoiceDetailModel))
        ' Each item makes two writes in turn, its detail row and then its stock movement, and an
        ' empty list writes nothing.
        For Each item In details
            Dim detailQuery As String = "
                INSERT INTO PRODUCT_INVOICE_DETAILS
                (INVOICE_ID, INVOICE_TYPE_CODE, PRODUCT_CODE, UNIT_CODE, STORE_CODE, BASE_QUANTITY, QUANTITY, UNIT_PRICE, DISCOUNT, BUY_PRICE)
                VALUES
                (@INVOICE_ID, @INVOICE_TYPE_CODE, @PRODUCT_CODE, @UNIT_CODE, @STORE_CODE, @BASE_QTY, @QUANTITY, @UNIT_PRICE, @DISCOUNT, @BUY_PRICE)"

            ' The header's id and type are written on every line.
            DatabaseHelper.ExecuteNonQuery(detailQuery, GetDetailParams(invoice.INVOICE_ID, invoice.INVOICE_TYPE_CODE, item))

            'تحديث جدول PRODUCT_TRANSACTIONS
            Dim reason As ProductTransactionReasonEnum = GetTransactionReason(invoice.INVOICE_TYPE_CODE)

            ' The movement copies the line's product, unit, store and both quantities. It takes
            ' the invoice's date rather than the current time, and it gets one fixed note for the
            ' two return types and another for all other types.
            Dim transaction As New ProductTransactionModel() With {
                .PRODUCT_CODE = item.PRODUCT_CODE,
                .REASON_CODE = reason,
                .UNIT_CODE = item.UNIT_CODE,
                .STORE_CODE = item.STORE_CODE,
                .BASE_QUANTITY = item.BASE_QUANTITY,
                .QUANTITY = item.QUANTITY,
                .REF_ID = invoice.INVOICE_ID,
                .CREATED_AT = invoice.CREATED_AT,
                .NOTES = If(invoice.INVOICE_TYPE_CODE = InvoiceTypeEnum.SalesReturn Or invoice.INVOICE_TYPE_CODE = InvoiceTypeEnum.PurchaseReturn, "فاتورة مرتجع", "فاتورة مباشرة")
            }
            transRepo.InsertTransaction(transaction)

        Next
    End Sub

    ''' <summary>
    ''' INVOICE_TYPE_CODE and CREATED_BY are not in the SET list, so an update keeps the stored type
    ''' and creator. Every statement runs on the shared connection, the one the stock movements use,
    ''' in one transaction, so a failing statement leaves the invoice as it was.
    ''' </summary>
    Public Sub UpdateInvoice(invoice As ProductInvoiceModel, details As List(Of ProductInvoiceDetailModel))
        ' Update header
        Dim updateQuery As String = "
            UPDATE PRODUCT_INVOICES
            SET PARTY_CODE = @PARTY, ACCOUNT_CODE = @ACCOUNT, 
                TOTAL_AMOUNT = @TOTAL, DISCOUNT_AMOUNT = @DISCOUNT, PAID_AMOUNT = @PAID,
                PAYMENT_TYPE_CODE = @PAYMENT, SALE_TYPE_CODE = @SALE_TYPE, ORIGINAL_INVOICE_ID = @ORIGINAL_ID,
                NOTES = @NOTES, CREATED_AT = @CREATED_AT,
                UPDATED_AT = @UPDATED_AT, UPDATED_BY = @UPDATED_BY
            WHERE INVOICE_ID = @ID"

        ' BEGIN, COMMIT and ROLLBACK are sent as plain SQL statements with empty parameter arrays,
        ' not through an ADO.NET transaction object.
        DatabaseHelper.ExecuteNonQuery("BEGIN TRANSACTION", New SqlClient.SqlParameter() {})
        Try
            ' The update form of GetInvoiceParams adds @ID, @UPDATED_AT and @UPDATED_BY and leaves
            ' out @CREATED_BY.
            DatabaseHelper.ExecuteNonQuery(updateQuery, GetInvoiceParams(invoice, True))


            ' Delete old details and transactions
            DatabaseHelper.ExecuteNonQuery("DELETE FROM PRODUCT_INVOICE_DETAILS WHERE INVOICE_ID = @ID", DatabaseManager.CreateParam("@ID", invoice.INVOICE_ID))
            ' Movements are matched by REF_ID alone, the id InsertInvoiceDetails writes on them.
            ' Both deletes must run before the reinsert, or the old and new lines and movements
            ' would both remain and the stock would be counted twice.
            DatabaseHelper.ExecuteNonQuery("DELETE FROM PRODUCT_TRANSACTIONS WHERE REF_ID = @ID", DatabaseManager.CreateParam("@ID", invoice.INVOICE_ID))

            ' Insert details and transactions again
            InsertInvoiceDetails(invoice, details)
            DatabaseHelper.ExecuteNonQuery("COMMIT TRANSACTION", New SqlClient.SqlParameter() {})
        Catch
            ' The @@TRANCOUNT check matters because a bare ROLLBACK with no open transaction
            ' raises its own error, which would hide the original one.
            DatabaseHelper.ExecuteNonQuery("IF @@TRANCOUNT > 0 ROLLBACK TRANSACTION", New SqlClient.SqlParameter() {})
            ' Throw with no argument rethrows the original exception with its stack trace, so
            ' callers still see the failure after the rollback.
            Throw
        End Try
    End Sub

    ''' <summary>
    ''' Deletes the lines, the header and the stock movements of one invoice, in that order, as
    ''' three separate calls with no transaction opened here.
    ''' </summary>
    Public Sub DeleteInvoice(invoiceId As Integer)
        DatabaseManager.ExecuteNonQuery("DELETE FROM PRODUCT_INVOICE_DETAILS WHERE INVOICE_ID = @ID", DatabaseManager.CreateParam("@ID", invoiceId))
        DatabaseManager.ExecuteNonQuery("DELETE FROM PRODUCT_INVOICES WHERE INVOICE_ID = @ID", DatabaseManager.CreateParam("@ID", invoiceId))
        DatabaseManager.ExecuteNonQuery("DELETE FROM PRODUCT_TRANSACTIONS WHERE REF_ID = @ID", DatabaseManager.CreateParam("@ID", invoiceId))
    End Sub



    ''' <summary>
    ''' Proposes the next id as one past the highest id of any type. For example, a highest id of 41
    ''' gives 42, and an empty table gives ISNULL(NULL, 0) + 1 = 1.
    ''' </summary>
    Public Function GetNextInvoiceId() As Integer
        Return DatabaseHelper.ExecuteScalarInt("SELECT ISNULL(MAX(INVOICE_ID), 0) + 1 FROM PRODUCT_INVOICES", Nothing)
    End Function

    ''' <summary>
    ''' Finds the nearest higher id of the same type, so paging skips invoices of other types. For
    ''' example, with sales ids 5, 8 and 12 and current id 8, it returns 12, and from 12 no row
    ''' matches.
    ''' </summary>
    Public Function GetNextInvoiceId(currentId As Integer, invoiceType As InvoiceTypeEnum) As Integer?
        Const query As String = "
            SELECT TOP 1 INVOICE_ID
            FROM PRODUCT_INVOICES
            WHERE INVOICE_TYPE_CODE = @TYPE AND INVOICE_ID > @CURRENT_ID
            ORDER BY INVOICE_ID ASC"

        Return DatabaseManager.ExecuteScalar(query,
        DatabaseManager.CreateParam("@TYPE", invoiceType),
        DatabaseManager.CreateParam("@CURRENT_ID", currentId))
    End Function

    ''' <summary>
    ''' Finds the nearest lower id of the same type. With ids 5, 8 and 12 and current id 8, it
    ''' returns 5.
    ''' </summary>
    Public Function GetPreviousInvoiceId(currentId As Integer, invoiceType As InvoiceTypeEnum) As Integer?
        Const query As String = "
            SELECT TOP 1 INVOICE_ID
            FROM PRODUCT_INVOICES
            WHERE INVOICE_TYPE_CODE = @TYPE AND INVOICE_ID < @CURRENT_ID
            ORDER BY INVOICE_ID DESC"

        Return DatabaseManager.ExecuteScalar(query,
        DatabaseManager.CreateParam("@TYPE", invoiceType),
        DatabaseManager.CreateParam("@CURRENT_ID", currentId))
    End Function


#Region "Helper Functions"
    Private Function GetInvoiceParams(invoice As ProductInvoiceModel, Optional includeId As Boolean = False) As List(Of SqlClient.SqlParameter)

        Dim params As New List(Of SqlClient.SqlParameter) From {
        DatabaseManager.CreateParam("@TYPE", invoice.INVOICE_TYPE_CODE),
        DatabaseManager.CreateParam("@PARTY", invoice.PARTY_CODE),
        DatabaseManager.CreateParam("@ACCOUNT", invoice.ACCOUNT_CODE),
        DatabaseManager.CreateParam("@TOTAL", invoice.TOTAL_AMOUNT),
        DatabaseManager.CreateParam("@DISCOUNT", invoice.DISCOUNT_AMOUNT),
        DatabaseManager.CreateParam("@PAID", invoice.PAID_AMOUNT),
        DatabaseManager.CreateParam("@PAYMENT", invoice.PAYMENT_TYPE_CODE),
        DatabaseManager.CreateParam("@SALE_TYPE", invoice.SALE_TYPE_CODE),
        DatabaseManager.CreateParam("@ORIGINAL_ID", invoice.ORIGINAL_INVOICE_ID),
        DatabaseManager.CreateParam("@NOTES", invoice.NOTES),
        DatabaseManager.CreateParam("@CREATED_AT", invoice.CREATED_AT)
    }

        If includeId Then
            params.Add(DatabaseManager.CreateParam("@ID", invoice.INVOICE_ID))
            params.Add(DatabaseManager.CreateParam("@UPDATED_AT", invoice.UPDATED_AT))
            params.Add(DatabaseManager.CreateParam("@UPDATED_BY", invoice.UPDATED_BY))
        Else
            params.Add(DatabaseManager.CreateParam("@CREATED_BY", invoice.CREATED_BY))
        End If

        Return params
    End Function

    ''' <summary>
    ''' The id and type come in as arguments rather than from item, so every line takes them from
    ''' its header.
    ''' </summary>
    Private Function GetDetailParams(invoiceId As Integer, invoiceTypeCode As Integer, item As ProductInvoiceDetailModel) As List(Of SqlClient.SqlParameter)
        Return New List(Of SqlClient.SqlParameter) From {
        DatabaseManager.CreateParam("@INVOICE_ID", invoiceId),
        DatabaseManager.CreateParam("@INVOICE_TYPE_CODE", invoiceTypeCode),
        DatabaseManager.CreateParam("@PRODUCT_CODE", item.PRODUCT_CODE),
        DatabaseManager.CreateParam("@UNIT_CODE", item.UNIT_CODE),
        DatabaseManager.CreateParam("@STORE_CODE", item.STORE_CODE),
        DatabaseManager.CreateParam("@BASE_QTY", item.BASE_QUANTITY),
        DatabaseManager.CreateParam("@QUANTITY", item.QUANTITY),
        DatabaseManager.CreateParam("@UNIT_PRICE", item.UNIT_PRICE),
        DatabaseManager.CreateParam("@DISCOUNT", item.DISCOUNT),
        DatabaseManager.CreateParam("@BUY_PRICE", item.BUY_PRICE)
    }
    End Function

    ''' <summary>
    ''' Maps each of the four invoice types to its stock movement reason. There is no Case Else, so
    ''' any other value leaves the Select and the function returns the enum's default value.
    ''' </summary>
    Private Function GetTransactionReason(type As InvoiceTypeEnum) As ProductTransactionReasonEnum
        Select Case type
            Case InvoiceTypeEnum.Sales
                Return ProductTransactionReasonEnum.SALE
            Case InvoiceTypeEnum.SalesReturn
                Return ProductTransactionReasonEnum.SALE_RETURN
            Case InvoiceTypeEnum.Purchase
                Return ProductTransactionReasonEnum.PURCHASE
            Case InvoiceTypeEnum.PurchaseReturn
                Return ProductTransactionReasonEnum.PURCHASE_RETURN
        End Select
    End Function

#End Region
End Class
