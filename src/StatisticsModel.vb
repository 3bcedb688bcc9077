Public Class StatisticsModel

    Public Property TotalIncome As Decimal
    Public Property TotalOutgoing As Decimal
    Public Property NetBalance As Decimal
    Public Property TotalProfit As Decimal
    Public Property TotalExpenses As Decimal
    Public Property NetProfit As Decimal
    Public Property TotalNegativeCustomerBalance As Decimal
    Public Property TotalPositiveCustomerBalance As Decimal
    Public Property TotalSupplierMoney As Decimal
    Public Property TotalRenewAccount As Integer
    Public Property TotalCash As Decimal
    Public Property TotalGard As Decimal
    Public Property TotalCustomersWithPositiveBalance As Integer
    Public Property TotalCustomersWithNegativeBalance As Integer
    Public Property AccountTypes As List(Of AccountTypeSummary)
End Class
