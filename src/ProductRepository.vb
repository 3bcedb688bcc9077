''' <summary>
''' Reads and writes product rows and works out stock levels from the transaction table, all through
''' the one connection taken from DatabaseConnection.GetInstance. Several queries share one stock
''' rule: each transaction row contributes QUANTITY times BASE_QUANTITY, added when its reason has
''' TYPE_CODE 1, subtracted when it has TYPE_CODE 2, and zero for any other type. GetStockQuantity
''' uses a STOCK_QUANTITY column instead. Stock methods differ in how they filter (barcode or name,
''' one store or all) and in what they return (a scalar, a per-store dictionary or a DataTable).
''' Some queries go through DatabaseHelper, while others build SqlCommand or SqlDataAdapter objects
''' on the shared connection. GenerateUniqueBarcode relies on IsBarcodeExists to reject codes
''' already stored.
''' </summary>
Public Class ProductRepository
    ''' <summary>
    ''' Every command in the class runs on this connection. ExecuteScalar, ExecuteNonQuery and
    ''' ExecuteReader need it to be open already. SqlDataAdapter.Fill opens a closed connection
    ''' itself and closes it again afterwards.
    ''' </summary>
    Private ReadOnly conn As SqlClient.SqlConnection

    Public Sub New()
        conn = DatabaseConnection.GetInstance()
    End Sub

    Public Function GetNextProductCode() As Integer
        ' MAX over an empty table is NULL, so ISNULL turns it into 0 and the first code is 1. If
        ' the highest code is 41, this returns 42. The query only reads the table and reserves
        ' nothing.
        Dim cmd As New SqlClient.SqlCommand("SELECT ISNULL(MAX(PRODUCT_CODE), 0) + 1 FROM PRODUCTS", conn)

        Return Convert.ToInt32(cmd.ExecuteScalar())
    End Function
    Public Function GetAllProducts() As DataTable
        ' LEFT JOINs keep a product even when a lookup code is missing or has no match, and the
        ' looked-up name column is then NULL. Newest codes come first.
        Dim sql As String = "
        SELECT 
            P.PRODUCT_CODE, 
            P.BARCODE, 
            P.PRODUCT_NAME, 
            C.CATEGORY_NAME, 
            U.UNIT_NAME, 
            P.BUY_PRICE, 
            P.RETAIL_PRICE, 
            P.WHOLESALE_PRICE, 
            P.ALT_PRICE, 
            PS.STORE_NAME,
            P.MIN_QTY, 
            P.MAX_QTY, 
            B.BRAND_NAME, 
            CO.COUNTRY_NAME, 
            CL.COLOR_NAME, 
            M.MATERIAL_NAME, 
            S.SIZE_NAME, 
            P.MODEL, 
            P.PROFIT_MARGIN, 
            P.YEAR, 
            P.DESCRIPTION, 
            P.IS_ACTIVE
        FROM PRODUCTS P
        LEFT JOIN PRODUCT_CATEGORIES C ON C.CATEGORY_CODE = P.CATEGORY_CODE
        LEFT JOIN PRODUCT_UNITS U ON U.UNIT_CODE = P.UNIT_CODE
        LEFT JOIN PRODUCT_BRANDS B ON B.BRAND_CODE = P.BRAND_CODE
        LEFT JOIN PRODUCT_COUNTRIES CO ON CO.COUNTRY_CODE = P.COUNTRY_CODE
        LEFT JOIN PRODUCT_COLORS CL ON CL.COLOR_CODE = P.COLOR_CODE
        LEFT JOIN PRODUCT_MATERIALS M ON M.MATERIAL_CODE = P.MATERIAL_CODE
        LEFT JOIN PRODUCT_SIZES S ON S.SIZE_CODE = P.SIZE_CODE
        LEFT JOIN PRODUCT_STORE PS ON PS.STORE_CODE = P.STORE_CODE
        ORDER BY P.PRODUCT_CODE DESC"

        Dim dt As New DataTable()
        Using da As New SqlClient.SqlDataAdapter(sql, conn)
            da.Fill(dt)
        End Using
        Return dt
    End Function
    ''' <summary>
    ''' The insert and SCOPE_IDENTITY run as one batch, and the code the identity gave is written
    ''' back to product.PRODUCT_CODE, so the caller reads the new product's own code from it.
    ''' </summary>
    Public Sub InsertProduct(product As ProductModel)
        Dim cmdText As String = "
        INSERT INTO PRODUCTS (
             BARCODE, PRODUCT_NAME, CATEGORY_CODE, UNIT_CODE,
            BUY_PRICE, RETAIL_PRICE, WHOLESALE_PRICE, ALT_PRICE,
            MIN_QTY, MAX_QTY, BRAND_CODE, COUNTRY_CODE, COLOR_CODE,
            MODEL, MATERIAL_CODE, SIZE_CODE, YEAR, PROFIT_MARGIN,
            DESCRIPTION, IS_ACTIVE , STORE_CODE
        ) VALUES (
            @BARCODE, @PRODUCT_NAME, @CATEGORY_CODE, @UNIT_CODE,
            @BUY_PRICE, @RETAIL_PRICE, @WHOLESALE_PRICE, @ALT_PRICE,
            @MIN_QTY, @MAX_QTY, @BRAND_CODE, @COUNTRY_CODE, @COLOR_CODE,
            @MODEL, @MATERIAL_CODE, @SIZE_CODE, @YEAR, @PROFIT_MARGIN,
            @DESCRIPTION, @IS_ACTIVE , @STORE_CODE
        );
        SELECT SCOPE_IDENTITY();"

        Using cmd As New SqlClient.SqlCommand(cmdText, conn)
            cmd.Parameters.AddWithValue("@BARCODE", product.BARCODE)
            cmd.Parameters.AddWithValue("@PRODUCT_NAME", product.PRODUCT_NAME)
            cmd.Parameters.AddWithValue("@CATEGORY_CODE", product.CATEGORY_CODE)
            cmd.Parameters.AddWithValue("@UNIT_CODE", product.UNIT_CODE)

            cmd.Parameters.AddWithValue("@BUY_PRICE", product.BUY_PRICE)
            cmd.Parameters.AddWithValue("@RETAIL_PRICE", product.RETAIL_PRICE)
            cmd.Parameters.AddWithValue("@WHOLESALE_PRICE", product.WHOLESALE_PRICE)
            cmd.Parameters.AddWithValue("@ALT_PRICE", product.ALT_PRICE)

            cmd.Parameters.AddWithValue("@MIN_QTY", product.MIN_QTY)
            cmd.Parameters.AddWithValue("@MAX_QTY", product.MAX_QTY)
            cmd.Parameters.AddWithValue("@BRAND_CODE", product.BRAND_CODE)
            cmd.Parameters.AddWithValue("@COUNTRY_CODE", product.COUNTRY_CODE)

            cmd.Parameters.AddWithValue("@COLOR_CODE", product.COLOR_CODE)
            cmd.Parameters.AddWithValue("@MODEL", product.MODEL)
            cmd.Parameters.AddWithValue("@MATERIAL_CODE", product.MATERIAL_CODE)
            cmd.Parameters.AddWithValue("@SIZE_CODE", product.SIZE_CODE)

            cmd.Parameters.AddWithValue("@YEAR", product.YEAR)
            cmd.Parameters.AddWithValue("@PROFIT_MARGIN", product.PROFIT_MARGIN)
            cmd.Parameters.AddWithValue("@DESCRIPTION", product.DESCRIPTION)
            cmd.Parameters.AddWithValue("@IS_ACTIVE", product.IS_ACTIVE)
            cmd.Parameters.AddWithValue("@STORE_CODE", product.STORE_CODE)
            ' If the INSERT fails, the exception is raised before this assignment, so PRODUCT_CODE
            ' keeps its earlier value. SCOPE_IDENTITY comes back as a numeric value, which
            ' Convert.ToInt32 narrows to the integer code.
            product.PRODUCT_CODE = Convert.ToInt32(cmd.ExecuteScalar())
        End Using
    End Sub
    Public Sub UpdateProduct(product As ProductModel)
        ' Every column is overwritten from the model, so the caller must pass a fully loaded
        ' product and not just the changed fields. A PRODUCT_CODE that matches no row changes
        ' nothing and raises no error, because the row count from ExecuteNonQuery is not read.
        Dim Sql As String = "UPDATE PRODUCTS SET BARCODE=@BARCODE, PRODUCT_NAME=@PRODUCT_NAME, CATEGORY_CODE=@CATEGORY_CODE, UNIT_CODE=@UNIT_CODE, BUY_PRICE=@BUY_PRICE, RETAIL_PRICE=@RETAIL_PRICE, WHOLESALE_PRICE=@WHOLESALE_PRICE, ALT_PRICE=@ALT_PRICE, MIN_QTY=@MIN_QTY, MAX_QTY=@MAX_QTY, BRAND_CODE=@BRAND_CODE, COUNTRY_CODE=@COUNTRY_CODE, COLOR_CODE=@COLOR_CODE, MODEL=@MODEL, MATERIAL_CODE=@MATERIAL_CODE, SIZE_CODE=@SIZE_CODE, YEAR=@YEAR, PROFIT_MARGIN=@PROFIT_MARGIN, DESCRIPTION=@DESCRIPTION, IS_ACTIVE=@IS_ACTIVE , STORE_CODE=@STORE_CODE WHERE PRODUCT_CODE=@PRODUCT_CODE"
        Using cmd As New SqlClient.SqlCommand(Sql, conn)
            With cmd.Parameters
                .AddWithValue("@PRODUCT_CODE", product.PRODUCT_CODE)
                .AddWithValue("@BARCODE", product.BARCODE)
                .AddWithValue("@PRODUCT_NAME", product.PRODUCT_NAME)
                .AddWithValue("@CATEGORY_CODE", product.CATEGORY_CODE)
                .AddWithValue("@UNIT_CODE", product.UNIT_CODE)
                .AddWithValue("@BUY_PRICE", product.BUY_PRICE)
                .AddWithValue("@RETAIL_PRICE", product.RETAIL_PRICE)
                .AddWithValue("@WHOLESALE_PRICE", product.WHOLESALE_PRICE)
                .AddWithValue("@ALT_PRICE", product.ALT_PRICE)
                .AddWithValue("@MIN_QTY", product.MIN_QTY)
                .AddWithValue("@MAX_QTY", product.MAX_QTY)
                .AddWithValue("@BRAND_CODE", product.BRAND_CODE)
                .AddWithValue("@COUNTRY_CODE", product.COUNTRY_CODE)
                .AddWithValue("@COLOR_CODE", product.COLOR_CODE)
                .AddWithValue("@MODEL", product.MODEL)
                .AddWithValue("@MATERIAL_CODE", product.MATERIAL_CODE)
                .AddWithValue("@SIZE_CODE", product.SIZE_CODE)
                .AddWithValue("@YEAR", product.YEAR)
                .AddWithValue("@PROFIT_MARGIN", product.PROFIT_MARGIN)
                .AddWithValue("@DESCRIPTION", product.DESCRIPTION)
                .AddWithValue("@IS_ACTIVE", product.IS_ACTIVE)
                cmd.Parameters.AddWithValue("@STORE_CODE", product.STORE_CODE)
            End With
            cmd.ExecuteNonQuery()
        End Using

    End Sub

    Public Sub DeleteProduct(productCode As Integer)
        ' Deletes only the PRODUCTS row. Nothing here touches transaction or invoice rows that
        ' carry the same code.
        Dim cmd As New SqlClient.SqlCommand("DELETE FROM PRODUCTS WHERE PRODUCT_CODE = @PRODUCT_CODE", conn)
        cmd.Parameters.AddWithValue("@PRODUCT_CODE", productCode)
        cmd.ExecuteNonQuery()
    End Sub

    Public Function IsBarcodeExists(barcode As String) As Boolean
        ' COUNT always returns exactly one row, so ExecuteScalar never yields Nothing here. A
        ' count of 0 means the barcode is free.
        Dim sql As String = "SELECT COUNT(1) FROM PRODUCTS WHERE BARCODE = @BARCODE"
        Using cmd As New SqlClient.SqlCommand(sql, conn)
            cmd.Parameters.AddWithValue("@BARCODE", barcode)
            Dim count As Integer = Convert.ToInt32(cmd.ExecuteScalar())
            Return count > 0
        End Using
    End Function

    ''' <summary>
    ''' The random draw and the database check repeat until a barcode no product holds is found. The
    ''' loop has no attempt limit and returns only after a free code turns up. The value is not
    ''' reserved, so it is stored only when the caller inserts a product with it.
    ''' </summary>
    Public Function GenerateUniqueBarcode() As String
        Dim rnd As New Random()
        Dim barcode As String = ""
        Do
            ' Random.Next excludes its upper bound, so results run from 100000000 to 999999998 and
            ' always have nine digits.
            barcode = rnd.Next(100000000, 999999999).ToString() ' 9-digit barcode
        Loop While IsBarcodeExists(barcode)

        Return barcode
    End Function

    Public Function GetProductDetails(productCode As Integer) As DataRow
        Dim query As String = "
            SELECT PRODUCT_CODE, PRODUCT_NAME, BARCODE, RETAIL_PRICE, WHOLESALE_PRICE, ALT_PRICE
            FROM PRODUCTS
            WHERE PRODUCT_CODE = @ProductCode
        "

        Dim param = New SqlClient.SqlParameter("@ProductCode", productCode)
        ' The query selects by code, so at most one product row matches, and ExecuteSingleRow
        ' receives the parameter built above.
        Return DatabaseHelper.ExecuteSingleRow(query, param)
    End Function

    Public Function GetAvailableStock(productIdentifier As String, Optional storeCode As Integer? = Nothing) As Decimal
        ' The identifier is tried as a barcode or as an exact product name. If several products
        ' share that name, their stock is summed into one figure. For example, a type 1 row of 3 ×
        ' 12 adds 36 and a type 2 row of 2 × 12 subtracts 24, which leaves 12.
        Dim query As String = "
        SELECT SUM(
            CASE 
                WHEN R.TYPE_CODE = 1 THEN (T.QUANTITY * T.BASE_QUANTITY)
                WHEN R.TYPE_CODE = 2 THEN -(T.QUANTITY * T.BASE_QUANTITY)
                ELSE 0
            END
        ) AS STOCK
        FROM PRODUCT_TRANSACTIONS T
        INNER JOIN PRODUCT_TRANSACTION_REASONS R ON T.REASON_CODE = R.REASON_CODE
        WHERE T.PRODUCT_CODE IN (
            SELECT PRODUCT_CODE
            FROM PRODUCTS
            WHERE BARCODE = @VAL OR PRODUCT_NAME = @VAL
        )
    "

        If storeCode.HasValue Then
            ' The text is appended after the closing parenthesis of the IN subquery, so the store
            ' filter applies to T rather than to the PRODUCTS lookup.
            query &= " AND T.STORE_CODE = @STORE_CODE"
        End If

        Dim dt As New DataTable()

        Using cmd As New SqlClient.SqlCommand(query, conn)
            cmd.Parameters.AddWithValue("@VAL", productIdentifier)
            If storeCode.HasValue Then
                cmd.Parameters.AddWithValue("@STORE_CODE", storeCode.Value)
            End If

            Using da As New SqlClient.SqlDataAdapter(cmd)
                da.Fill(dt)
            End Using
        End Using

        ' SUM over no matching rows gives one row holding NULL, and this check turns that case
        ' into 0 instead of a conversion error.
        If dt.Rows.Count > 0 AndAlso dt.Rows(0)("STOCK") IsNot DBNull.Value Then
            Return Convert.ToDecimal(dt.Rows(0)("STOCK"))
        Else
            Return 0
        End If
    End Function


    Public Function GetStockByStore(productCode As Integer) As Dictionary(Of Integer, Decimal)
        Dim result As New Dictionary(Of Integer, Decimal)

        ' GROUP BY gives one row per store code, so no key repeats and Dictionary.Add cannot
        ' collide below. Stores with no transactions for the product do not appear in the result
        ' at all.
        Dim sql = "
        SELECT 
            T.STORE_CODE, 
            SUM(
                CASE 
                    WHEN R.TYPE_CODE = 1 THEN (T.QUANTITY * T.BASE_QUANTITY)
                    WHEN R.TYPE_CODE = 2 THEN -(T.QUANTITY * T.BASE_QUANTITY)
                    ELSE 0
                END
            ) AS QTY
        FROM PRODUCT_TRANSACTIONS T
        INNER JOIN PRODUCT_TRANSACTION_REASONS R ON T.REASON_CODE = R.REASON_CODE
        WHERE T.PRODUCT_CODE = @CODE
        GROUP BY T.STORE_CODE
    "

        ' DatabaseHelper.ExecuteDataTable receives the SQL and the single @CODE parameter, and the
        ' rows it returns are copied into the dictionary.
        Dim dt = DatabaseHelper.ExecuteDataTable(sql, New SqlClient.SqlParameter("@CODE", productCode))
        For Each row As DataRow In dt.Rows
            result.Add(Convert.ToInt32(row("STORE_CODE")), Convert.ToDecimal(row("QTY")))
        Next

        Return result
    End Function

    Public Function GetTotalStockByProductCode(productCode As Integer) As Decimal
        ' Stock is totalled across all stores. A product with no transactions gives a NULL sum,
        ' which the check below maps to 0.
        Dim sql As String = "
        SELECT 
            SUM(
                CASE 
                    WHEN R.TYPE_CODE = 1 THEN (T.QUANTITY * T.BASE_QUANTITY)
                    WHEN R.TYPE_CODE = 2 THEN -(T.QUANTITY * T.BASE_QUANTITY)
                    ELSE 0
                END
            ) AS TOTAL_QTY
        FROM PRODUCT_TRANSACTIONS T
        INNER JOIN PRODUCT_TRANSACTION_REASONS R ON T.REASON_CODE = R.REASON_CODE
        WHERE T.PRODUCT_CODE = @CODE
    "

        Using cmd As New SqlClient.SqlCommand(sql, conn)
            cmd.Parameters.AddWithValue("@CODE", productCode)
            Dim result = cmd.ExecuteScalar()
            If result IsNot Nothing AndAlso Not IsDBNull(result) Then
                Return Convert.ToDecimal(result)
            Else
                Return 0
            End If
        End Using
    End Function

    Public Function GetStockQuantity(productCode As Integer, storeCode As Integer) As Decimal
        ' Uses STOCK_QUANTITY rather than QUANTITY times BASE_QUANTITY. The IIF clamps a negative
        ' balance to 0 and ISNULL covers the no-rows case, so the result is never negative. For
        ' example, 5 in and 8 out gives −3, which is reported as 0.
        Dim query As String = "
        SELECT 
            ISNULL(
                IIF(SUM(
                    CASE 
                        WHEN R.TYPE_CODE = 1 THEN T.STOCK_QUANTITY
                        WHEN R.TYPE_CODE = 2 THEN -T.STOCK_QUANTITY
                        ELSE 0
                    END
                ) < 0, 0,
                SUM(
                    CASE 
                        WHEN R.TYPE_CODE = 1 THEN T.STOCK_QUANTITY
                        WHEN R.TYPE_CODE = 2 THEN -T.STOCK_QUANTITY
                        ELSE 0
                    END)
                ), 0
            ) AS STOCK_QTY
        FROM PRODUCT_TRANSACTIONS T
        INNER JOIN PRODUCT_TRANSACTION_REASONS R ON T.REASON_CODE = R.REASON_CODE
        WHERE T.PRODUCT_CODE = @PRODUCT_CODE AND T.STORE_CODE = @STORE_CODE
    "

        Using cmd As New SqlClient.SqlCommand(query, DatabaseConnection.GetInstance())
            cmd.Parameters.AddWithValue("@PRODUCT_CODE", productCode)
            cmd.Parameters.AddWithValue("@STORE_CODE", storeCode)

            Dim result = cmd.ExecuteScalar()
            ' The aggregate always returns a row that ISNULL has already made non-null, so the
            ' Else branch is a guard only.
            If result IsNot Nothing Then
                Return Convert.ToDecimal(result)
            Else
                Return 0
            End If
        End Using
    End Function


    Public Function GetInvoiceQuantityOfProduct(invoiceId As Integer, productCode As Integer, storeCode As Integer) As Decimal
        ' Several detail lines for the same product and store on one invoice are added together.
        ' ISNULL returns 0 when there are none, so Convert.ToDecimal never receives DBNull.
        Dim sql As String = "
        SELECT ISNULL(SUM(QUANTITY), 0) 
        FROM PRODUCT_INVOICE_DETAILS 
        WHERE INVOICE_ID = @INVOICE_ID AND PRODUCT_CODE = @PRODUCT_CODE AND STORE_CODE = @STORE_CODE"

        Using cmd As New SqlClient.SqlCommand(sql, conn)
            cmd.Parameters.AddWithValue("@INVOICE_ID", invoiceId)
            cmd.Parameters.AddWithValue("@PRODUCT_CODE", productCode)
            cmd.Parameters.AddWithValue("@STORE_CODE", storeCode)

            Return Convert.ToDecimal(cmd.ExecuteScalar())
        End Using
    End Function

    Public Function GetProductsWithStock() As DataTable
        ' The derived STOCK table totals in and out movements per product once, and the LEFT JOIN
        ' keeps products that have no transactions, showing zeros. TOTAL_PRICE_BUY is the
        ' available quantity valued at the current buy price. For example, 10 in, 4 out and a buy
        ' price of 2.5 give 6 available and 15 in value.
        Dim sql As String = "
        SELECT 
            P.PRODUCT_CODE,
            P.BARCODE,
            P.PRODUCT_NAME,
            P.BUY_PRICE,
            P.RETAIL_PRICE,
            P.WHOLESALE_PRICE,
            P.ALT_PRICE,
            P.MIN_QTY,
            P.MAX_QTY,
            ISNULL(STOCK.QTY_IN, 0) AS QTY_IN,
            ISNULL(STOCK.QTY_OUT, 0) AS QTY_OUT,
            ISNULL(STOCK.QTY_IN, 0) - ISNULL(STOCK.QTY_OUT, 0) AS QTY_AVAILABLE,
            (ISNULL(STOCK.QTY_IN, 0) * P.BUY_PRICE) - (ISNULL(STOCK.QTY_OUT, 0) * P.BUY_PRICE) AS TOTAL_PRICE_BUY
        FROM PRODUCTS P
        LEFT JOIN (
            SELECT 
                T.PRODUCT_CODE,
                SUM(CASE WHEN R.TYPE_CODE = 1 THEN T.QUANTITY * T.BASE_QUANTITY ELSE 0 END) AS QTY_IN,
                SUM(CASE WHEN R.TYPE_CODE = 2 THEN T.QUANTITY * T.BASE_QUANTITY ELSE 0 END) AS QTY_OUT
            FROM PRODUCT_TRANSACTIONS T
            INNER JOIN PRODUCT_TRANSACTION_REASONS R ON T.REASON_CODE = R.REASON_CODE
            GROUP BY T.PRODUCT_CODE
        ) STOCK ON STOCK.PRODUCT_CODE = P.PRODUCT_CODE
        ORDER BY P.PRODUCT_CODE DESC
    "

        Dim dt As New DataTable
        Using da As New SqlClient.SqlDataAdapter(sql, conn)
            da.Fill(dt)
        End Using
        Return dt
    End Function

    Public Function GetStockTableByStore(productCode As Integer) As DataTable
        ' The INNER JOIN to PRODUCT_STORE drops transactions whose store code has no store row.
        ' Grouping is by name, so two stores with the same name are merged into one line.
        Dim query As String = "
        SELECT 
            S.STORE_NAME,
            ISNULL(SUM(
                CASE 
                    WHEN R.TYPE_CODE = 1 THEN T.QUANTITY * T.BASE_QUANTITY
                    WHEN R.TYPE_CODE = 2 THEN -(T.QUANTITY * T.BASE_QUANTITY)
                    ELSE 0
                END
            ), 0) AS QUANTITY
        FROM PRODUCT_TRANSACTIONS T
        INNER JOIN PRODUCT_STORE S ON S.STORE_CODE = T.STORE_CODE
        INNER JOIN PRODUCT_TRANSACTION_REASONS R ON R.REASON_CODE = T.REASON_CODE
        WHERE T.PRODUCT_CODE = @PRODUCT_CODE
        GROUP BY S.STORE_NAME
        ORDER BY S.STORE_NAME
    "

        Dim param = New SqlClient.SqlParameter("@PRODUCT_CODE", productCode)
        ' The stock rule is the same as in GetStockByStore, but rows are keyed by store name and
        ' ordered by it, and the DataTable is returned directly.
        Return DatabaseHelper.ExecuteDataTable(query, param)
    End Function

    Public Function GetProductWithLastPrice(value As String, isBarCode As Boolean, invoiceType As InvoiceTypeEnum, saleType As String, Optional partyCode As Integer = 0) As DataTable
        ' The column name is placed into the SQL text, so it is limited to these two fixed
        ' strings, and the searched value itself goes in as the @VAL parameter.
        Dim column As String = If(isBarCode, "P.BARCODE", "P.PRODUCT_NAME")

        ' تحديد هل نخصص بالزبون
        Dim partyCondition As String = ""
        ' For Sales and SalesReturn the last price is taken only from invoices of the given party,
        ' and for all other types it comes from invoices of any party.
        If invoiceType = InvoiceTypeEnum.Sales Or invoiceType = InvoiceTypeEnum.SalesReturn Then
            partyCondition = "AND H.PARTY_CODE = @PARTY_CODE"
        End If

        ' تحديد سعر البيع حسب نوع العملية
        Dim unitPriceColumn As String = "
        CASE 
            WHEN @INVOICE_TYPE IN (1, 4) THEN 
                CASE 
                    WHEN @SALE_TYPE = 'RETAIL' THEN P.RETAIL_PRICE
                    WHEN @SALE_TYPE = 'WHOLESALE' THEN P.WHOLESALE_PRICE
                    WHEN @SALE_TYPE = 'ALT' THEN P.ALT_PRICE
                    ELSE P.RETAIL_PRICE
                END
            ELSE 
                P.BUY_PRICE
        END AS UNIT_PRICE
    "

        ' استعلام رئيسي
        Dim sql As String = $"
        SELECT 
            P.PRODUCT_CODE,
            P.BARCODE,
            P.PRODUCT_NAME,
            P.UNIT_CODE,
            U.UNIT_NAME,
            S.STORE_NAME,
            P.BUY_PRICE,
            P.WHOLESALE_PRICE,
            P.RETAIL_PRICE,
            P.ALT_PRICE,
            {unitPriceColumn},
            ISNULL((
                SELECT TOP 1 D.UNIT_PRICE
                FROM PRODUCT_INVOICE_DETAILS D
                INNER JOIN PRODUCT_INVOICES H ON D.INVOICE_ID = H.INVOICE_ID
                WHERE 
                    D.PRODUCT_CODE = P.PRODUCT_CODE
                    AND H.INVOICE_TYPE_CODE = @INVOICE_TYPE
                    {partyCondition}
                ORDER BY H.CREATED_AT DESC
            ), 0) AS LAST_PRICE
        FROM PRODUCTS P
        LEFT JOIN PRODUCT_UNITS U ON P.UNIT_CODE = U.UNIT_CODE
        LEFT JOIN PRODUCT_STORE S ON P.STORE_CODE = S.STORE_CODE
        WHERE {column} = @VAL
    "

        Dim dt As New DataTable()

        Using cmd As New SqlClient.SqlCommand(sql, DatabaseConnection.GetInstance())
            cmd.Parameters.AddWithValue("@VAL", value)
            cmd.Parameters.AddWithValue("@INVOICE_TYPE", invoiceType)
            cmd.Parameters.AddWithValue("@SALE_TYPE", saleType)

            ' @PARTY_CODE is added only when the party filter was put into the SQL, so without the
            ' filter the command carries no parameter the text does not use. The default partyCode
            ' of 0 is sent as given.
            If partyCondition <> "" Then
                cmd.Parameters.AddWithValue("@PARTY_CODE", partyCode)
            End If

            Using da As New SqlClient.SqlDataAdapter(cmd)
                da.Fill(dt)
            End Using
        End Using

        Return dt
    End Function

    Public Function SearchProductsLikeName(namePart As String) As DataTable
        ' @VAL is wrapped in % on both sides, so any substring matches and an empty string matches
        ' every name. A % or _ inside the value still acts as a LIKE wildcard. Duplicate names are
        ' returned as separate rows.
        Dim sql As String = "
            SELECT PRODUCT_NAME 
            FROM PRODUCTS
            WHERE PRODUCT_NAME LIKE '%' + @VAL + '%'"

        Return DatabaseHelper.ExecuteDataTable(sql, New SqlClient.SqlParameter("@VAL", namePart))
    End Function

    Public Function GetProductNamesLike(value As String) As List(Of String)
        ' DISTINCT collapses repeated names, so each matching name appears once in the list,
        ' unlike SearchProductsLikeName.
        Dim sql As String = "
            SELECT DISTINCT PRODUCT_NAME 
            FROM PRODUCTS 
            WHERE PRODUCT_NAME LIKE '%' + @VAL + '%'"

        Dim result As New List(Of String)

        Using cmd As New Data.SqlClient.SqlCommand(sql, conn)
            cmd.Parameters.AddWithValue("@VAL", value)
            Using reader As Data.SqlClient.SqlDataReader = cmd.ExecuteReader()
                While reader.Read()
                    ' ToString turns a NULL name read as DBNull into an empty entry rather than
                    ' throwing.
                    result.Add(reader("PRODUCT_NAME").ToString())
                End While
            End Using
        End Using
        Return result
    End Function

End Class
