''' <summary>
''' Holds the history search filters, all as strings, including the dates. Any filter left out of
''' the constructor becomes an empty string rather than Nothing.
''' </summary>
Public Class HistorySearchCriteria
    Public Property TransactionId As String
    Public Property ActionByCode As String
    Public Property ActionTypeCode As String
    Public Property StartDate As String
    Public Property EndDate As String

    ' Constructor with optional parameters
    Public Sub New(Optional TransactionId As String = "", Optional ActionByCode As String = "", Optional ActionTypeCode As String = "", Optional startDate As String = "", Optional endDate As String = "")
        ' The parameters have the same names as the properties, so Me is needed to assign the
        ' properties and not the parameters.
        Me.TransactionId = TransactionId
        Me.ActionByCode = ActionByCode
        Me.ActionTypeCode = ActionTypeCode
        Me.StartDate = startDate
        Me.EndDate = endDate
    End Sub
End Class
