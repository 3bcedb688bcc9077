' Stores purchase invoices as a header row in PRODUCT_PURCHASE_INVOICES, line rows in
' PRODUCT_PURCHASE_DETAILS, and one stock movement per line in PRODUCT_TRANSACTIONS with
' REASON_CODE 4 and REF_ID set to the invoice id. Saving a line also overwrites its product's buy,
' wholesale, retail and alt prices. UpdateInvoice rewrites the header, deletes the old lines and
' movements, then rebuilds them through InsertInvoiceDetails, while DeleteInvoice removes all
' three. Every statement runs through DatabaseHelper with parameters from the two private
' builders, whose names must match each query's placeholders.
Imports System.Data.SqlClient

Public Class PurchaseRepository

    Private transRepo As New ProductTransactionRepository()

    Public Function GetNextInvoiceId() As Integer
        ' Returns one more than the highest id, or 1 on an empty table because ISNULL turns the
        ' missing MAX into 0; with ids 3, 7 and 41 it gives 42 even though 4 to 6 are unused.
        Return DatabaseHelper.ExecuteScalarInt("SELECT ISNULL(MAX(INVOICE_ID), 0) + 1 FROM PRODUCT_PURCHASE_INVOICES", Nothing)
    End Function

    Public Function GetInvoiceHeader(invoiceId As Integer) As DataRow
        Dim query = "SELECT * FROM PRODUCT_PURCHASE_INVOICES WHERE INVOICE_ID = @ID"
        Dim p = New SqlParameter("@ID", invoiceId)
        ' Callers treat a Nothing result as no such invoice.
        Return DatabaseHelper.ExecuteSingleRow(query, p)
    End Function

    Public Function GetInvoiceDetails(invoiceId As Integer) As DataTable
        ' LAST_PURCHASE_PRICE is the same product's unit price on the latest invoice created
        ' strictly before this one, or 0 if there is none: bought at 10 on day 1 and 12 on day 5,
        ' an invoice of day 8 shows 12 and the day 1 invoice shows 0. The INNER JOIN drops lines
        ' whose product row is gone, while lines without a unit or store still appear with null
        ' names.
        Dim query = "
        SELECT 
            D.*,
            P.PRODUCT_NAME,
            P.BARCODE,
            U.UNIT_NAME,
            S.STORE_NAME,
            P.WHOLESALE_PRICE,
            P.RETAIL_PRICE,
            P.ALT_PRICE,
            ISNULL((
                SELECT TOP 1 D2.UNIT_PRICE
                FROM PRODUCT_PURCHASE_DETAILS D2
                INNER JOIN PRODUCT_PURCHASE_INVOICES H2 ON D2.INVOICE_ID = H2.INVOICE_ID
                WHERE D2.PRODUCT_CODE = D.PRODUCT_CODE
                AND H2.CREATED_AT < (SELECT H.CREATED_AT FROM PRODUCT_PURCHASE_INVOICES H WHERE H.INVOICE_ID = @ID)
                ORDER BY H2.CREATED_AT DESC
            ), 0) AS LAST_PURCHASE_PRICE
        FROM PRODUCT_PURCHASE_DETAILS D
        INNER JOIN PRODUCTS P ON D.PRODUCT_CODE = P.PRODUCT_CODE
        LEFT JOIN PRODUCT_UNITS U ON D.UNIT_CODE = U.UNIT_CODE
        LEFT JOIN PRODUCT_STORE S ON D.STORE_CODE = S.STORE_CODE
        WHERE D.INVOICE_ID = @ID
    "
        Dim p As New SqlParameter("@ID", invoiceId)
        Return DatabaseHelper.ExecuteDataTable(query, p)
    End Function


    Public Sub InsertInvoiceHeader(invoice As PurchaseInvoiceModel)
        Dim query = "
            INSERT INTO PRODUCT_PURCHASE_INVOICES 
            (SUPPLIER_CODE, ACCOUNT_CODE, TOTAL_AMOUNT, DISCOUNT_AMOUNT, PAID_AMOUNT, PAYMENT_TYPE_CODE, NOTES, CREATED_AT , CREATED_BY) 
            VALUES 
            (@SUPPLIER, @ACCOUNT_CODE, @TOTAL, @DISCOUNT, @PAID, @PAYMENT, @NOTES , @CREATED_AT , @CREATED_BY)"

        DatabaseHelper.ExecuteNonQuery(query, GetInvoiceParams(invoice))
    End Sub

    ''' <summary>
    ''' Each item writes, in order, a detail row, a price update of its product and a movement.
    ''' BUY_PRICE becomes the line's UNIT_PRICE and the other prices come from its NEW_ fields, so
    ''' when one product sits on two lines the later line's prices are kept. An empty list writes
    ''' nothing.
    ''' </summary>
    Public Sub InsertInvoiceDetails(invoiceId As Integer, details As List(Of PurchaseDetailModel), Optional createdAt As Date? = Nothing)
        For Each item In details
            Dim query = "
                INSERT INTO PRODUCT_PURCHASE_DETAILS 
                (INVOICE_ID, PRODUCT_CODE, UNIT_CODE , STORE_CODE, BASE_QUANTITY, UNIT_PRICE, QUANTITY) 
                VALUES 
                (@INVOICE_ID, @PRODUCT_CODE, @UNIT_CODE , @STORE_CODE, @BASE_QTY, @UNIT_PRICE, @QUANTITY)"

            DatabaseHelper.ExecuteNonQuery(query, GetDetailParams(invoiceId, item))

            Dim unitPrice = item.UNIT_PRICE
            Dim updatePriceQuery = "
                UPDATE PRODUCTS 
                SET BUY_PRICE = @BUY, WHOLESALE_PRICE = @WHOLE, RETAIL_PRICE = @RETAIL, ALT_PRICE = @ALT 
                WHERE PRODUCT_CODE = @PRODUCT_CODE"

            DatabaseHelper.ExecuteNonQuery(updatePriceQuery, {
                                    New SqlParameter("@BUY", unitPrice),
                                    New SqlParameter("@WHOLE", item.NEW_WHOLESALE_PRICE),
                                    New SqlParameter("@RETAIL", item.NEW_RETAIL_PRICE),
                                    New SqlParameter("@ALT", item.NEW_ALT_PRICE),
                                    New SqlParameter("@PRODUCT_CODE", item.PRODUCT_CODE)
                               })

            'insert product transactions

            Dim transaction As New ProductTransactionModel() With {
                .PRODUCT_CODE = item.PRODUCT_CODE,
                .REASON_CODE = 4, ' فاتورة مشتريات
                .UNIT_CODE = item.UNIT_CODE,
                .STORE_CODE = item.STORE_CODE,
                .BASE_QUANTITY = item.BASE_QUANTITY,
                .QUANTITY = item.QUANTITY,
                .REF_ID = invoiceId,
                .CREATED_AT = If(createdAt, DateTime.Now),
                .NOTES = "فاتوره مشتريات"
            }
            ' UpdateInvoice and DeleteInvoice find these movements by REF_ID and reason 4.
            ' Changing either value leaves old movements behind. A new movement is stamped with the
            ' current time; an update keeps the invoice date.
            transRepo.InsertTransaction(transaction)
        Next
    End Sub


    ''' <summary>
    ''' The old lines and reason 4 movements must be deleted before InsertInvoiceDetails runs, or
    ''' the invoice would hold both old and new lines with doubled movements. Product prices are not
    ''' restored, only overwritten again from the new lines.
    ''' </summary>
    Public Sub UpdateInvoice(invoice As PurchaseInvoiceModel, details As List(Of PurchaseDetailModel))
        Dim headerQuery = "
            UPDATE PRODUCT_PURCHASE_INVOICES
            SET SUPPLIER_CODE = @SUPPLIER, ACCOUNT_CODE = @ACCOUNT_CODE, 
                TOTAL_AMOUNT = @TOTAL, DISCOUNT_AMOUNT = @DISCOUNT, PAID_AMOUNT = @PAID,
                PAYMENT_TYPE_CODE = @PAYMENT, NOTES = @NOTES ,
                CREATED_AT = @CREATED_AT,          
                UPDATED_AT = @UPDATED_AT,          
                UPDATED_BY = @UPDATED_BY           
                WHERE INVOICE_ID = @ID"

        ' True adds @ID, @UPDATED_AT and @UPDATED_BY; CREATED_AT is rewritten from the model as
        ' well, so an update can change the invoice date.
        DatabaseHelper.ExecuteNonQuery(headerQuery, GetInvoiceParams(invoice, True))

        'حذف التفاصيل / الحركات القديمة 
        DatabaseHelper.ExecuteNonQuery("DELETE FROM PRODUCT_PURCHASE_DETAILS WHERE INVOICE_ID = @ID", New SqlParameter("@ID", invoice.INVOICE_ID))
        'حذف الحركات القديمة من جدول حركات المنتجات
        DatabaseHelper.ExecuteNonQuery("DELETE FROM PRODUCT_TRANSACTIONS WHERE REF_ID = @ID AND REASON_CODE = " & 4, New SqlParameter("@ID", invoice.INVOICE_ID))

        InsertInvoiceDetails(invoice.INVOICE_ID, details, invoice.CREATED_AT)
    End Sub

    ''' <summary>
    ''' Removes the lines, the header and the reason 4 movements; prices written to PRODUCTS by
    ''' earlier saves stay as they are.
    ''' </summary>
    Public Sub DeleteInvoice(invoiceId As Integer)
        ' حذف التفاصيل مرتبطة بالفاتورة
        DatabaseHelper.ExecuteNonQuery("DELETE FROM PRODUCT_PURCHASE_DETAILS WHERE INVOICE_ID = @ID", New SqlParameter("@ID", invoiceId))
        ' حذف الفاتورة
        DatabaseHelper.ExecuteNonQuery("DELETE FROM PRODUCT_PURCHASE_INVOICES WHERE INVOICE_ID = @ID", New SqlParameter("@ID", invoiceId))
        ' حذف الحركة من جدول حركات المنتجات
        DatabaseHelper.ExecuteNonQuery("DELETE FROM PRODUCT_TRANSACTIONS WHERE REF_ID = @ID AND REASON_CODE = " & 4, New SqlParameter("@ID", invoiceId))

    End Sub


    ''' <summary>
    ''' Steps to the next existing id, skipping gaps: with ids 3, 7 and 9, currentId 7 gives 9 and
    ''' currentId 9 gives Nothing. Unlike the parameterless overload, it never returns an unused id.
    ''' </summary>
    Public Function GetNextInvoiceId(currentId As Integer) As Integer?
        Dim query = "
            SELECT TOP 1 INVOICE_ID 
            FROM PRODUCT_PURCHASE_INVOICES 
            WHERE INVOICE_ID > @CURRENT_ID 
            ORDER BY INVOICE_ID ASC"
        Dim row = DatabaseHelper.ExecuteSingleRow(query, New SqlParameter("@CURRENT_ID", currentId))
        Return If(row Is Nothing, Nothing, CType(row("INVOICE_ID"), Integer?))
    End Function

    ''' <summary>
    ''' With ids 3, 7 and 9, currentId 7 gives 3 and currentId 3 gives Nothing.
    ''' </summary>
    Public Function GetPreviousInvoiceId(currentId As Integer) As Integer?
        Dim query = "
            SELECT TOP 1 INVOICE_ID 
            FROM PRODUCT_PURCHASE_INVOICES 
            WHERE INVOICE_ID < @CURRENT_ID 
            ORDER BY INVOICE_ID DESC"
        Dim row = DatabaseHelper.ExecuteSingleRow(query, New SqlParameter("@CURRENT_ID", currentId))
        Return If(row Is Nothing, Nothing, CType(row("INVOICE_ID"), Integer?))
    End Function

    ''' <summary>
    ''' With includeId the list fits the UPDATE query, otherwise the INSERT. Nullable UPDATED_AT,
    ''' UPDATED_BY and CREATED_BY fall back to DBNull.Value so an absent value is stored as NULL.
    ''' </summary>
    Private Function GetInvoiceParams(invoice As PurchaseInvoiceModel, Optional includeId As Boolean = False) As List(Of SqlParameter)
        Dim prms As New List(Of SqlParameter) From {
            New SqlParameter("@SUPPLIER", invoice.SUPPLIER_CODE),
            New SqlParameter("@ACCOUNT_CODE", invoice.ACCOUNT_CODE),
            New SqlParameter("@TOTAL", invoice.TOTAL_AMOUNT),
            New SqlParameter("@DISCOUNT", invoice.DISCOUNT_AMOUNT),
            New SqlParameter("@PAID", invoice.PAID_AMOUNT),
            New SqlParameter("@PAYMENT", invoice.PAYMENT_TYPE_CODE),
            New SqlParameter("@NOTES", invoice.NOTES),
            New SqlParameter("@CREATED_AT", invoice.CREATED_AT)
        }
        If includeId Then
            prms.Add(New SqlParameter("@ID", invoice.INVOICE_ID))
            prms.Add(New SqlParameter("@UPDATED_AT", If(invoice.UPDATED_AT, DBNull.Value)))
            prms.Add(New SqlParameter("@UPDATED_BY", If(invoice.UPDATED_BY, DBNull.Value)))

        Else
            prms.Add(New SqlParameter("@CREATED_BY", If(invoice.CREATED_BY, DBNull.Value)))

        End If
        Return prms
    End Function

    ''' <summary>
    ''' Names match the placeholders of the detail INSERT in InsertInvoiceDetails.
    ''' </summary>
    Private Function GetDetailParams(invoiceId As Integer, item As PurchaseDetailModel) As List(Of SqlParameter)
        Return New List(Of SqlParameter) From {
            New SqlParameter("@INVOICE_ID", invoiceId),
            New SqlParameter("@PRODUCT_CODE", item.PRODUCT_CODE),
            New SqlParameter("@UNIT_CODE", item.UNIT_CODE),
            New SqlParameter("@STORE_CODE", item.STORE_CODE),
            New SqlParameter("@BASE_QTY", item.BASE_QUANTITY),
            New SqlParameter("@UNIT_PRICE", item.UNIT_PRICE),
            New SqlParameter("@QUANTITY", item.QUANTITY)
        }
    End Function

End Class
