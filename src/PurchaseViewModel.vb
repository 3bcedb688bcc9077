''' <summary>
''' Gives the purchase screen a thin layer over PurchaseRepository: lookups and saves pass straight
''' through, and only the header is turned from a DataRow into a PurchaseInvoiceModel, while lines
''' stay a DataTable.
''' </summary>
Public Class PurchaseViewModel

    Private ReadOnly repo As New PurchaseRepository()

    Public Function GetNextInvoiceId() As Integer
        Return repo.GetNextInvoiceId()
    End Function
    Public Function GetNextInvoiceIdAfter(currentId As Integer) As Integer?
        Return repo.GetNextInvoiceId(currentId)
    End Function

    Public Function GetPreviousInvoiceIdBefore(currentId As Integer) As Integer?
        Return repo.GetPreviousInvoiceId(currentId)
    End Function

    Public Function LoadInvoiceHeader(invoiceId As Integer) As PurchaseInvoiceModel
        Dim row = repo.GetInvoiceHeader(invoiceId)
        If row Is Nothing Then Return Nothing
        Return MapRowToInvoiceModel(row)
    End Function

    Public Function LoadInvoiceDetails(invoiceId As Integer) As DataTable
        Return repo.GetInvoiceDetails(invoiceId)
    End Function

    ''' <summary>
    ''' The header is inserted before the lines, which use invoice.INVOICE_ID as the caller set it;
    ''' no date is passed, so their movements take the current time.
    ''' </summary>
    Public Sub SaveNewInvoice(invoice As PurchaseInvoiceModel, details As List(Of PurchaseDetailModel))
        repo.InsertInvoiceHeader(invoice)
        repo.InsertInvoiceDetails(invoice.INVOICE_ID, details)
    End Sub

    Public Sub UpdateInvoice(invoice As PurchaseInvoiceModel, details As List(Of PurchaseDetailModel))
        repo.UpdateInvoice(invoice, details)
    End Sub

    ''' <summary>
    ''' Convert fails on a DBNull numeric or date column, while a null NOTES becomes an empty
    ''' string; UPDATED_AT, UPDATED_BY and CREATED_BY are not copied into the model.
    ''' </summary>
    Private Function MapRowToInvoiceModel(row As DataRow) As PurchaseInvoiceModel
        Return New PurchaseInvoiceModel With {
            .INVOICE_ID = Convert.ToInt32(row("INVOICE_ID")),
            .SUPPLIER_CODE = Convert.ToInt32(row("SUPPLIER_CODE")),
            .ACCOUNT_CODE = Convert.ToInt32(row("ACCOUNT_CODE")),
            .CREATED_AT = Convert.ToDateTime(row("CREATED_AT")),
            .TOTAL_AMOUNT = Convert.ToDecimal(row("TOTAL_AMOUNT")),
            .DISCOUNT_AMOUNT = Convert.ToDecimal(row("DISCOUNT_AMOUNT")),
            .PAID_AMOUNT = Convert.ToDecimal(row("PAID_AMOUNT")),
            .PAYMENT_TYPE_CODE = Convert.ToInt32(row("PAYMENT_TYPE_CODE")),
            .NOTES = row("NOTES").ToString()
        }
    End Function

End Class
