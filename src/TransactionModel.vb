''' <summary>
''' Plain data holder for one transaction: optional in and out account codes, a customer, the amount
''' with three profit figures, audit fields, type and source enums, an optional reference id and a
''' batch identifier string.
''' </summary>
Public Class TransactionModel
    ''' <summary>
    ''' Nullable, so a record can exist without an Id.
    ''' </summary>
    Public Property Id As Integer?
    Public Property AccountInCode As Integer?
    Public Property AccountOutCode As Integer?
    Public Property CustomerCode As Integer
    Public Property Amount As Decimal
    Public Property ProfitAmount As Decimal
    Public Property ProfitAccountIn As Decimal
    Public Property ProfitAccountOut As Decimal
    Public Property Notes As String
    Public Property CreatedBy As Integer
    Public Property CreatedAt As DateTime
    ''' <summary>
    ''' Unlike CreatedBy and CreatedAt, both update fields are nullable and can stay empty.
    ''' </summary>
    Public Property UpdatedBy As Integer?
    Public Property UpdatedAt As DateTime?
    Public Property TransactionType As TransactionTypeEnum
    Public Property IsCashProfit As Boolean
    Public Property AccountOutFee As Decimal
    Public Property TransactionSourceEnum As TransactionSourceEnum
    Public Property RefId As Integer?
    Public Property BatchGuid As String
End Class
