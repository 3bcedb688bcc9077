' Reads up to 50 of a product's most recent invoice prices, newest first, as a DataTable that
' holds the party name, the price and the invoice time. GetPreviousPrices runs one query over the
' shared invoice tables. It picks the party table from the invoice type. The other two functions
' query separate sales and purchase tables. Each function uses its own data-access helper.
Imports System.Data.SqlClient

Public Class PreviousPricesRepository

    ''' <summary>
    ''' الحصول على أسعار المنتج السابقة حسب نوع الفاتورة والجهة
    ''' </summary>
    ''' <param name="productCode">كود المنتج</param>
    ''' <param name="invoiceType">نوع الفاتورة (مبيعات، مشتريات، مرتجع)</param>
    ''' <param name="customerCode">كود العميل (اختياري، للمبيعات)</param>
    Public Function GetPreviousPrices(productCode As Integer, invoiceType As InvoiceTypeEnum, Optional customerCode As Integer = 0) As DataTable
        Dim tableName As String
        Dim columnNumber As String
        Dim customerNameColumn As String
        Dim partyCondition As String = ""
        ' Sales and SalesReturn join CUSTOMER_CODE and filter by party. Purchase types join
        ' SUPPLIER_CODE with no party filter, so customerCode is ignored; for example, Purchase
        ' with customerCode 7 returns every supplier's prices.
        If invoiceType = InvoiceTypeEnum.Sales Or invoiceType = InvoiceTypeEnum.SalesReturn Then
            tableName = "CUSTOMER_CODE"
            columnNumber = "CUSTOMER_CODE"
            customerNameColumn = "C.CUSTOMER_NAME"
            ' customerCode defaults to 0, and this filter is still added in that case, so only
            ' rows whose PARTY_CODE is 0 match.
            partyCondition = "AND I.PARTY_CODE = @PartyCode"

        ElseIf invoiceType = InvoiceTypeEnum.Purchase Or invoiceType = InvoiceTypeEnum.PurchaseReturn Then
            tableName = "SUPPLIER_CODE"
            columnNumber = "SUPPLIER_CODE"
            customerNameColumn = "S.SUPPLIER_NAME"
        Else
            ' Any other enum value throws here, before any SQL is built.
            Throw New ArgumentException("نوع الفاتورة غير مدعوم")
        End If

        ' The alias is C for customers and S for suppliers, which matches the prefix already
        ' chosen in customerNameColumn.
        Dim tableKey As String = If(tableName = "CUSTOMER_CODE", "C", "S")

        ' Only the fixed literals chosen above are spliced into the text, while the product, type
        ' and party values are passed as parameters.
        Dim sql As String = $"
        SELECT TOP 50 
            {customerNameColumn} AS PARTY_NAME,
            D.UNIT_PRICE,
            I.CREATED_AT
        FROM PRODUCT_INVOICE_DETAILS D
        INNER JOIN PRODUCT_INVOICES I ON D.INVOICE_ID = I.INVOICE_ID
        INNER JOIN {tableName} {tableKey} ON I.PARTY_CODE = {tableKey}.{columnNumber}
        WHERE 
            D.PRODUCT_CODE = @ProductCode 
            AND I.INVOICE_TYPE_CODE = @InvoiceType
            {partyCondition}
        ORDER BY I.CREATED_AT DESC
    "

        Dim params As New List(Of SqlParameter) From {
        New SqlParameter("@ProductCode", productCode),
        New SqlParameter("@InvoiceType", invoiceType)
    }

        ' @PartyCode is added only when the placeholder is present, so the parameters always match
        ' the SQL.
        If Not String.IsNullOrEmpty(partyCondition) Then
            params.Add(New SqlParameter("@PartyCode", customerCode))
        End If

        Return DatabaseManager.ExecuteDataTable(sql, params.ToArray())
    End Function

    Public Function GetPreviousSalesPrices(productCode As Integer, customerCode As Integer) As DataTable
        Dim sql As String = "
        SELECT TOP 50 
            C.CUSTOMER_NAME ,
            SD.SELL_PRICE ,
            SI.CREATED_AT 
        FROM PRODUCT_SALES_DETAILS SD
        INNER JOIN PRODUCT_SALES_INVOICES SI ON SD.INVOICE_ID = SI.INVOICE_ID
        INNER JOIN CUSTOMER_CODE C ON SI.CUSTOMER_CODE = C.CUSTOMER_CODE
        WHERE SD.PRODUCT_CODE = @ProductCode AND SI.CUSTOMER_CODE = @CustomerCode
        ORDER BY SI.CREATED_AT DESC
    "

        ' Only the command is disposed here. The connection comes from GetInstance, and Fill opens
        ' and closes it only when it was closed.
        Using command As New SqlCommand(sql, DatabaseConnection.GetInstance())
            command.Parameters.AddWithValue("@ProductCode", productCode)
            command.Parameters.AddWithValue("@CustomerCode", customerCode)

            Dim dt As New DataTable()
            Using adapter As New SqlDataAdapter(command)
                adapter.Fill(dt)
            End Using

            Return dt
        End Using
    End Function

    ''' <summary>
    ''' الحصول على أسعار المشتريات السابقة للمنتج
    ''' </summary>
    ''' <param name="productCode">كود المنتج</param>
    ''' <returns>DataTable يحتوي على أسعار المشتريات السابقة</returns>
    Public Function GetPreviousPurchasePrices(productCode As Integer) As DataTable
        ' There is no supplier filter, so every supplier's purchases of the product are returned.
        Dim sql As String = "
            SELECT TOP 50 
                S.SUPPLIER_NAME ,
                PD.UNIT_PRICE ,
                PI.CREATED_AT 
            FROM PRODUCT_PURCHASE_DETAILS PD
            INNER JOIN PRODUCT_PURCHASE_INVOICES PI ON PD.INVOICE_ID = PI.INVOICE_ID
            INNER JOIN SUPPLIER_CODE S ON PI.SUPPLIER_CODE = S.SUPPLIER_CODE
            WHERE PD.PRODUCT_CODE = @ProductCode
            ORDER BY PI.CREATED_AT DESC
        "

        Dim param As New SqlParameter("@ProductCode", productCode)
        Return DatabaseHelper.ExecuteDataTable(sql, param)
    End Function

End Class
