''' <summary>
''' Holds a customer's money totals, balance, profit split into cash and non-cash parts, and
''' transaction count.
''' </summary>
Public Class CustomerStatsModel
    Public Property TotalIn As Decimal
    Public Property TotalOut As Decimal
    Public Property Balance As Decimal
    Public Property TotalProfit As Decimal
    Public Property TotalCashProfit As Decimal
    Public Property TotalNonCashProfit As Decimal
    Public Property TransactionsCount As Integer
End Class
