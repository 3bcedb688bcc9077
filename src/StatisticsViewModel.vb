' Forwards requests for financial, combined and product statistics to a repository it creates
' itself, passing the optional date strings through unchanged and returning the repository's
' models as they come.
Imports System

Public Class StatisticsViewModel
    Private _repository As StatisticsRepository

    Public Sub New()
        ' Each view model gets a new repository instance of its own.
        _repository = New StatisticsRepository()
    End Sub

    ''' <summary>
    ''' Omitted dates arrive as empty strings; the repository decides what they mean.
    ''' </summary>
    Public Function LoadStatistics(Optional startDate As String = "", Optional endDate As String = "") As StatisticsModel
        Dim statistics As StatisticsModel = _repository.GetFinancialStatistics(startDate, endDate)
        Return statistics
    End Function

    Public Function GetCombinedFinancialSummary(Optional startDate As String = "", Optional endDate As String = "") As StatisticsModel
        Dim summary As StatisticsModel = _repository.GetCombinedFinancialSummary(startDate, endDate)
        Return summary
    End Function

    Public Function LoadStatisticsProduct(Optional startDate As String = "", Optional endDate As String = "") As ProductStatisticsModel
        Dim statistics As ProductStatisticsModel = _repository.GetProductStatistics(startDate, endDate)
        Return statistics
    End Function
End Class
