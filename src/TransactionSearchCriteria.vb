''' <summary>
''' Holds transaction search filters, nearly all as strings, including the dates and the amount.
''' Every constructor parameter is optional, so callers can pass only the filters they need by name.
''' </summary>
Public Class TransactionSearchCriteria
    Public Property CustomerCode As String
    Public Property AccountCode As String
    Public Property TransactionTypeCode As String
    Public Property StartDate As String
    Public Property EndDate As String
    Public Property CreatedByCode As String
    Public Property AccountTypeCode As String
    Public Property storeCode As String
    Public Property Notes As String
    Public Property ReferenceId As String
    ''' <summary>
    ''' The only filter that is not a string; it defaults to False.
    ''' </summary>
    Public Property isSingle As Boolean
    Public Property Amount As String


    ''' <summary>
    ''' referenceId comes before accountTypeCode here, unlike the property order, so positional
    ''' callers must follow this signature; named arguments avoid mixing them up.
    ''' </summary>
    Public Sub New(Optional ByVal customerCode As String = "", Optional ByVal accountCode As String = "",
                   Optional ByVal transactionTypeCode As String = "", Optional ByVal startDate As String = "",
                   Optional ByVal endDate As String = "", Optional ByVal createdByCode As String = "", Optional ByVal referenceId As String = "", Optional ByVal accountTypeCode As String = "", Optional ByVal storeCode As String = "", Optional ByVal Notes As String = "", Optional ByVal isSingle As Boolean = False, Optional ByVal Amount As String = "")
        ' Visual Basic ignores case, so each parameter hides the property of the same name, and
        ' Me. is needed on every assignment to reach the property.
        Me.CustomerCode = customerCode
        Me.AccountCode = accountCode
        Me.TransactionTypeCode = transactionTypeCode
        Me.StartDate = startDate
        Me.EndDate = endDate
        Me.CreatedByCode = createdByCode
        Me.AccountTypeCode = accountTypeCode
        Me.storeCode = storeCode
        Me.ReferenceId = referenceId
        Me.Notes = Notes
        Me.isSingle = isSingle
        Me.Amount = Amount
    End Sub
End Class
