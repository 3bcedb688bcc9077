''' <summary>
''' Thin layer that lets callers log, list and search transaction history. Each method hands its
''' arguments straight to the one repository instance created in the constructor.
''' </summary>
Public Class TransactionHistoryViewModel
    Private ReadOnly _historyRepository As TransactionHistoryRepository

    Public Sub New()
        _historyRepository = New TransactionHistoryRepository()
    End Sub

    Public Sub Log(ByVal transaction As TransactionModel, ByVal actionType As Integer, ByVal actionBy As Integer)
        _historyRepository.LogHistory(transaction, actionType, actionBy)
    End Sub

    ''' <summary>
    ''' Same result as GetTransactionHistory called without criteria: every history row, oldest
    ''' action first.
    ''' </summary>
    Function GetAllHistory() As DataTable
        Return _historyRepository.GetHistory()
    End Function

    Function GetTransactionHistory(Optional criteria As HistorySearchCriteria = Nothing) As DataTable
        Return _historyRepository.GetHistory(criteria)
    End Function

    Public Sub LogDeleted(ByVal transactionId As Integer, ByVal deletedBy As Integer)
        _historyRepository.LogDeletedTransaction(transactionId, deletedBy)
    End Sub
End Class
