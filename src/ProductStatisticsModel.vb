''' <summary>
''' Aggregate figures for products, debts, stock and installments, all set from outside except
''' NetProfit, which is recomputed on each read as TotalProfit minus TotalLoss: a profit of 500 and
''' a loss of 120 give 380. TotalCash is an Integer.
''' </summary>
Public Class ProductStatisticsModel
    Public Property TotalProfit As Decimal
    Public Property TotalLoss As Decimal
    Public ReadOnly Property NetProfit As Decimal
        Get
            Return TotalProfit - TotalLoss
        End Get
    End Property
    Public Property TotalCustomerDebts As Decimal
    Public Property LowStockProducts As Integer
    Public Property AvailableProducts As Integer
    Public Property StockValue As Decimal
    Public Property AvgSellingPrice As Decimal
    Public Property TotalSupplierDebts As Decimal
    Public Property OverdueInstallments As Integer
    Public Property OngoingInstallments As Integer
    Public Property UpcomingInstallments As Integer
    Public Property TotalCash As Integer

End Class
