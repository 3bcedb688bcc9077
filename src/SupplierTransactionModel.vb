''' <summary>
''' Holds one supplier transaction; codes and amounts are non-nullable and read 0 when unset, while
''' REF_ID, NOTES and the audit fields may stay empty.
''' </summary>
Public Class SupplierTransactionModel
    Public Property TRANSACTION_ID As Integer
    Public Property SUPPLIER_CODE As Integer
    Public Property ACCOUNT_CODE As Integer

    Public Property REF_ID As Integer?
    Public Property AMOUNT As Decimal
    Public Property PAID_AMOUNT As Decimal
    Public Property PAYMENT_TYPE_CODE As Integer
    Public Property NOTES As String
    Public Property CREATED_AT As DateTime?
    Public Property CREATED_BY As Integer?
    Public Property UPDATED_BY As Integer?
    Public Property UPDATED_AT As DateTime?
End Class
