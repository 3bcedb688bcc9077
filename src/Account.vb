''' <summary>
''' One ACCOUNT_CODE row as AccountRepository.AddAccount and UpdateAccount write it. A Nothing
''' account type or store is stored as NULL.
''' </summary>
Public Class Account
    Public Property accountCode As Integer
    Public Property accountName As String
    Public Property accountTypeCode As Integer?
    Public Property monthlyLimit As Decimal
    Public Property isCashAccount As Boolean
    Public Property renewDate As String
    Public Property notes As String
    Public Property isVirtual As Boolean
    Public Property isActive As Boolean
    Public Property dailyLimit As Integer
    Public Property storeCode As Integer?
End Class
