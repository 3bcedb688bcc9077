''' <summary>
''' Bundles filter values for a sales invoice search. Every filter is kept as text, including the
''' dates, so callers must parse them. Every constructor argument is optional.
''' </summary>
Public Class SalesInvoiceSearchCriteria
    Public Property InvoiceId As String
    Public Property PartyCode As String
    Public Property AccountCode As String
    Public Property CreatedByCode As String
    Public Property StartDate() As String
    Public Property EndDate() As String
    Public Property PaymentTypeCode As String
    Public Property SaleTypeCode As String
    Public Property Notes As String
    Public Property InvoiceTypeCode As List(Of Integer)
    ''' <summary>
    ''' Text filters default to empty strings. Each string property therefore starts non-null unless
    ''' a caller passes Nothing explicitly.
    ''' </summary>
    Public Sub New(Optional invoiceId As String = "", Optional partyCode As String = "", Optional accountCode As String = "", Optional paymentTypeCode As String = "", Optional saleTypeCode As String = "", Optional startDate As String = "", Optional endDate As String = "", Optional createdByCode As String = "", Optional notes As String = "", Optional invoiceTypeCode As List(Of Integer) = Nothing)
        Me.InvoiceId = invoiceId
        Me.PartyCode = partyCode
        Me.AccountCode = accountCode
        Me.PaymentTypeCode = paymentTypeCode
        Me.SaleTypeCode = saleTypeCode
        Me.StartDate = startDate
        Me.EndDate = endDate
        Me.CreatedByCode = createdByCode
        Me.Notes = notes
        ' A missing list becomes a new empty one, so callers can test Count instead of checking
        ' for Nothing. A supplied list is stored by reference, so later changes to it show through
        ' here.
        Me.InvoiceTypeCode = If(invoiceTypeCode Is Nothing, New List(Of Integer)(), invoiceTypeCode)
    End Sub
End Class
