''' <summary>
''' Holds one sales invoice's header values: customer and account codes, total, discount and paid
''' amounts, payment and sale type codes, notes and audit fields, of which creator, updater and
''' update time may be left unset.
''' </summary>
Public Class SalesInvoiceModel
    Public Property INVOICE_ID As Integer
    Public Property CUSTOMER_CODE As Integer
    Public Property ACCOUNT_CODE As Integer
    Public Property TOTAL_AMOUNT As Decimal
    Public Property DISCOUNT_AMOUNT As Decimal
    Public Property PAID_AMOUNT As Decimal
    Public Property PAYMENT_TYPE_CODE As Integer

    Public Property NOTES As String
    Public Property SALE_TYPE_CODE As Integer

    Public Property CREATED_AT As DateTime
    Public Property CREATED_BY As Integer?

    Public Property UPDATED_BY As Integer?
    Public Property UPDATED_AT As DateTime?

End Class
