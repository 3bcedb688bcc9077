''' <summary>
''' Carries one customer transaction between view model and repository; every property is nullable,
''' so fields can stay unset and the repository writes several of them as NULL.
''' </summary>
Public Class CustomerTransactionModel
    Public Property TransactionId As Integer?
    Public Property CustomerCode As Integer?
    Public Property RefId As Integer?
    Public Property Amount As Decimal?
    Public Property PaidAmount As Decimal?
    Public Property PaymentTypeCode As Integer?
    Public Property AccountCode As Integer?
    Public Property Notes As String
    Public Property CREATED_AT As DateTime?
    Public Property CREATED_BY As Integer?
    Public Property UPDATED_BY As Integer?
    Public Property UPDATED_AT As DateTime?
End Class
