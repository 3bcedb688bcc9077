''' <summary>
''' Plain data holder for one customer record, with a phone number, two decimal default ratios,
''' notes, and external and active flags.
''' </summary>
Public Class CustomerModel
    Public Property CustomerCode As Integer
    Public Property CustomerName As String
    Public Property CustomerPhoneNumber As String
    Public Property IsExternal As Boolean
    Public Property DEFAULT_SELL_RATIO As Decimal
    Public Property DEFAULT_BUY_RATIO As Decimal
    Public Property notes As String
    Public Property isActive As Boolean
End Class
