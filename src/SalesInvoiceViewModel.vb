''' <summary>
''' Sits between the sales invoice form and SalesRepository, using one repository instance created
''' with the view model and shared by all calls. Every method except LoadInvoiceHeader hands its
''' arguments straight to a single repository call. LoadInvoiceHeader instead turns the returned
''' DataRow into a SalesInvoiceModel. Saving a new invoice writes the header and then its detail
''' lines, keyed by the header's INVOICE_ID, so that ID must already be set on the model.
''' </summary>
Public Class SalesInvoiceViewModel
    Private repo As New SalesRepository()

    Public Function GetNextInvoiceId() As Integer
        Return repo.GetNextInvoiceId()
    End Function

    Public Function LoadFilteredSalesInvoices(salesInvoiceSearchCriteria As SalesInvoiceSearchCriteria) As DataTable
        Return repo.GetSalesInvoices(salesInvoiceSearchCriteria)

    End Function

    ''' <summary>
    ''' Returns Nothing when the repository finds no row. Code columns holding DBNull become 0, but
    ''' CREATED_AT and the three amount columns are converted directly, so a DBNull in any of them
    ''' raises an exception.
    ''' </summary>
    Public Function LoadInvoiceHeader(invoiceId As Integer) As SalesInvoiceModel
        Dim row As DataRow = repo.GetInvoiceHeader(invoiceId)

        If row Is Nothing Then
            Return Nothing
        End If

        Dim invoice As New SalesInvoiceModel With {
            .INVOICE_ID = CInt(row("INVOICE_ID")),
            .CUSTOMER_CODE = CInt(If(row("CUSTOMER_CODE") IsNot DBNull.Value, row("CUSTOMER_CODE"), 0)),
            .ACCOUNT_CODE = CInt(If(row("ACCOUNT_CODE") IsNot DBNull.Value, row("ACCOUNT_CODE"), 0)),
            .CREATED_AT = CDate(row("CREATED_AT")),
            .TOTAL_AMOUNT = CDec(row("TOTAL_AMOUNT")),
            .DISCOUNT_AMOUNT = CDec(row("DISCOUNT_AMOUNT")),
            .PAID_AMOUNT = CDec(row("PAID_AMOUNT")),
            .PAYMENT_TYPE_CODE = CInt(If(row("PAYMENT_TYPE_CODE") IsNot DBNull.Value, row("PAYMENT_TYPE_CODE"), 0)),
            .NOTES = row("NOTES").ToString(),
            .SALE_TYPE_CODE = CInt(If(row("SALE_TYPE_CODE") IsNot DBNull.Value, row("SALE_TYPE_CODE"), 0))
        }
        Return invoice

    End Function

    Public Function LoadInvoiceDetails(invoiceId As Integer) As DataTable
        Return repo.GetInvoiceDetails(invoiceId)

    End Function

    ''' <summary>
    ''' The header is inserted before the details because the details are written against
    ''' invoice.INVOICE_ID.
    ''' </summary>
    Public Sub SaveNewInvoice(invoice As SalesInvoiceModel, details As List(Of SalesDetailModel))
        repo.InsertInvoiceHeader(invoice)
        repo.InsertInvoiceDetails(invoice.INVOICE_ID, details)

    End Sub

    Public Sub UpdateInvoice(invoice As SalesInvoiceModel, details As List(Of SalesDetailModel))
        repo.UpdateInvoice(invoice, details)

    End Sub

    Public Sub DeleteInvoice(invoiceId As Integer)
        repo.DeleteInvoice(invoiceId)

    End Sub

    ''' <summary>
    ''' The result is nullable, and the form loads nothing when it has no value.
    ''' </summary>
    Public Function GetNextInvoiceIdAfter(currentId As Integer) As Integer?
        Return repo.GetNextInvoiceId(currentId)

    End Function

    Public Function GetPreviousInvoiceIdBefore(currentId As Integer) As Integer?
        Return repo.GetPreviousInvoiceId(currentId)

    End Function

End Class
