''' <summary>
''' Holds the customer and account profit tables for a view and fills them through one repository.
''' The today loaders pass empty dates with the today flag set, and the filtered loaders pass the
''' caller's date strings unchanged.
''' </summary>
Public Class CustomerProfitViewModel
    Private ReadOnly _repository As New CustomerProfitRepository()

    Public Property ProfitTable As DataTable
    Public Property ProfitTableAccount As DataTable

    Public Sub LoadTodayProfits()
        ProfitTable = _repository.GetCustomerProfits("", "", True)
    End Sub

    Public Sub LoadFilteredProfits(startDate As String, endDate As String)
        ProfitTable = _repository.GetCustomerProfits(startDate, endDate, False)
    End Sub

    Public Sub LoadAccountTodayProfits()
        ProfitTableAccount = _repository.GetAccountProfits("", "", True)
    End Sub

    Public Sub LoadAccountFilteredProfits(startDate As String, endDate As String)
        ProfitTableAccount = _repository.GetAccountProfits(startDate, endDate, False)
    End Sub
End Class
