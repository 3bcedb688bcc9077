' Carries one invoice header as plain properties with no logic; the invoice type uses
' InvoiceTypeEnum while other codes stay raw integers.
Imports System

Public Class ProductInvoiceModel
    Public Property INVOICE_ID As Integer
    Public Property INVOICE_TYPE_CODE As InvoiceTypeEnum
    Public Property PARTY_CODE As Integer
    ''' <summary>
    ''' Nullable fields such as this one default to Nothing, so an unset value stays distinct from
    ''' zero.
    ''' </summary>
    Public Property ACCOUNT_CODE As Integer?
    Public Property ORIGINAL_INVOICE_ID As Integer?
    Public Property TOTAL_AMOUNT As Decimal
    Public Property DISCOUNT_AMOUNT As Decimal
    Public Property PAID_AMOUNT As Decimal?
    Public Property PAYMENT_TYPE_CODE As Integer?
    Public Property SALE_TYPE_CODE As Integer?
    Public Property NOTES As String
    Public Property CREATED_BY As Integer
    Public Property CREATED_AT As DateTime
    Public Property UPDATED_BY As Integer?
    Public Property UPDATED_AT As DateTime?
End Class
