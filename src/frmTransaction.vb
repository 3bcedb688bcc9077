Partial Public Class frmTransaction
#Region "Fields"

    Private ProfitPercentage As Decimal
    ''' <summary>
    ''' Both names share the trailing As Boolean, so each is a Boolean that starts False.
    ''' </summary>
    Private IS_CASH_ACCOUNT_1, IS_CASH_ACCOUNT_2 As Boolean
    Private selectedIdTransaction As Integer
    ''' <summary>
    ''' Holds a reference to a grid row and is Nothing until one is assigned.
    ''' </summary>
    Private selectedRow As DataGridViewRow
    Private Amount As Decimal
    Private searchCriteria As TransactionSearchCriteria
#End Region


End Class
