''' <summary>
''' Sits between the invoice screens and InvoiceRepository and holds the current invoice type. It
''' passes that type to every call that depends on it: saves, updates, loading lines and paging.
''' Headers come back as ProductInvoiceModel, while invoice lists and lines stay as DataTables.
''' </summary>
Public Class InvoiceViewModel
    Private repo As New InvoiceRepository()
    Property InvoiceType As InvoiceTypeEnum = InvoiceTypeEnum.Sales

    Public Function GetNextInvoiceId() As Integer
        Return repo.GetNextInvoiceId()
    End Function

    Public Function LoadFilteredInvoices(criteria As SalesInvoiceSearchCriteria) As DataTable
        Return repo.GetUnifiedInvoices(criteria)
    End Function

    ''' <summary>
    ''' Nothing is returned only when no row is found. The id, type, date, total and discount are
    ''' cast without a DBNull check, so a NULL in any of them throws InvalidCastException.
    ''' </summary>
    Public Function LoadInvoiceHeader(invoiceId As Integer) As ProductInvoiceModel
        Dim row = repo.GetInvoiceHeader(invoiceId)
        If row Is Nothing Then Return Nothing

        ' Null codes load as 0 rather than Nothing, so a missing party, account, payment, sale
        ' type, original invoice or paid amount reads as 0.
        Dim invoice As New ProductInvoiceModel With {
            .INVOICE_ID = CType(row("INVOICE_ID"), Integer),
            .INVOICE_TYPE_CODE = CType(row("INVOICE_TYPE_CODE"), InvoiceTypeEnum),
            .PARTY_CODE = If(row("PARTY_CODE") IsNot DBNull.Value, CType(row("PARTY_CODE"), Integer), 0),
            .ACCOUNT_CODE = If(row("ACCOUNT_CODE") IsNot DBNull.Value, CType(row("ACCOUNT_CODE"), Integer?), 0),
            .CREATED_AT = CType(row("CREATED_AT"), DateTime),
            .TOTAL_AMOUNT = CType(row("TOTAL_AMOUNT"), Decimal),
            .DISCOUNT_AMOUNT = CType(row("DISCOUNT_AMOUNT"), Decimal),
            .PAID_AMOUNT = If(row("PAID_AMOUNT") IsNot DBNull.Value, CType(row("PAID_AMOUNT"), Decimal?), 0),
            .PAYMENT_TYPE_CODE = If(row("PAYMENT_TYPE_CODE") IsNot DBNull.Value, CType(row("PAYMENT_TYPE_CODE"), Integer?), 0),
            .SALE_TYPE_CODE = If(row("SALE_TYPE_CODE") IsNot DBNull.Value, CType(row("SALE_TYPE_CODE"), Integer?), 0),
            .ORIGINAL_INVOICE_ID = If(row("ORIGINAL_INVOICE_ID") IsNot DBNull.Value, CType(row("ORIGINAL_INVOICE_ID"), Integer?), 0),
            .NOTES = row("NOTES").ToString
        }

        Return invoice
    End Function

    Public Function LoadInvoiceDetails(invoiceId As Integer) As DataTable
        ' Uses this view model's InvoiceType rather than the stored header type, so LAST_PRICE
        ' looks at earlier invoices of the type set here.
        Return repo.GetInvoiceDetails(invoiceId, Me.InvoiceType)
    End Function

    Public Sub SaveNewInvoice(invoice As ProductInvoiceModel, details As List(Of ProductInvoiceDetailModel))
        ' The type is set before saving because the header, every detail row and every stock
        ' movement read it from the model. The header is inserted before its lines.
        invoice.INVOICE_TYPE_CODE = Me.InvoiceType

        ' 1. أدخل الهيدر
        repo.InsertInvoiceHeader(invoice)
        repo.InsertInvoiceDetails(invoice, details)
    End Sub

    Public Sub UpdateInvoice(invoice As ProductInvoiceModel, details As List(Of ProductInvoiceDetailModel))
        ' The header UPDATE does not change the stored type, but the rebuilt lines and movements
        ' take this type and the stock reason derived from it.
        invoice.INVOICE_TYPE_CODE = Me.InvoiceType
        repo.UpdateInvoice(invoice, details)
    End Sub


    Public Sub DeleteInvoice(invoiceId As Integer)
        repo.DeleteInvoice(invoiceId)
    End Sub

    Public Function GetNextInvoiceIdAfter(currentId As Integer) As Integer?
        Return repo.GetNextInvoiceId(currentId, Me.InvoiceType)
    End Function

    Public Function GetPreviousInvoiceIdBefore(currentId As Integer) As Integer?
        Return repo.GetPreviousInvoiceId(currentId, Me.InvoiceType)

    End Function

End Class
