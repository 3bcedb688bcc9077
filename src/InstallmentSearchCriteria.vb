''' <summary>
''' Filters for instalment plans. CustomerCode and StatusCode hold the WHERE fragments made by
''' Mcontrol.ChkLike; an empty field (or Nothing) means no filter. Dates are 'yyyy-MM-dd' text.
''' </summary>
Public Class InstallmentSearchCriteria
    Public Property CustomerCode As String
    Public Property FromDate As String
    Public Property ToDate As String
    Public Property StatusCode As String
    Public Property InvoiceId As String

    Public Sub New(Optional customerCode As String = "", Optional fromDate As String = "", Optional toDate As String = "", Optional statusCode As String = "", Optional invoiceId As String = "")
        Me.CustomerCode = customerCode
        Me.FromDate = fromDate
        Me.ToDate = toDate
        Me.StatusCode = statusCode
        Me.InvoiceId = invoiceId
    End Sub
End Class
