''' <summary>
''' Contracts for showing titled messages at four severities and for loading an invoice by id.
''' </summary>
Public Interface IMessageService
    Sub ShowError(ByVal title As String, ByVal body As String)
    Sub ShowSuccess(ByVal title As String, ByVal body As String)
    Sub ShowWarning(ByVal title As String, ByVal body As String)
    Sub ShowInfo(ByVal title As String, ByVal body As String)

End Interface

Public Interface IInvoiceControl
    ''' <summary>
    ''' originalInvoiceId is 0 when omitted.
    ''' </summary>
    Sub LoadInvoiceById(ByVal invoiceId As Integer, Optional originalInvoiceId As Integer = 0)
End Interface
