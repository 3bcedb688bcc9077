''' <summary>
''' Plain data holder for one financial transaction tied to a party: amount, paid amount, payment
''' type and notes, plus a nullable invoice reference, account and created/updated audit fields.
''' </summary>
Public Class ProductFinancialTransactionModel
    Public Property TransactionId As Integer
    Public Property PartyType As Integer
    Public Property PartyCode As Integer
    Public Property RefInvoiceId As Integer?
    Public Property Amount As Decimal
    Public Property PaidAmount As Decimal
    Public Property PaymentTypeCode As Integer
    Public Property Notes As String
    Public Property AccountCode As Integer?
    Public Property CreatedBy As Integer?
    Public Property CreatedAt As DateTime?
    Public Property UpdatedBy As Integer?
    Public Property UpdatedAt As DateTime?
End Class
