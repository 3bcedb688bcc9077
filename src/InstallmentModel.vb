''' <summary>
''' Data holder for one installment plan, tying an invoice and customer to a total, the amount paid
''' so far, a month count and a start date.
''' </summary>
Public Class InstallmentModel

    Public Property InstallmentPlanId As Integer
    Public Property InvoiceId As Integer
    Public Property CustomerCode As Integer
    Public Property CustomerName As String
    Public Property TotalAmount As Decimal
    Public Property PaidAmount As Decimal
    Public Property MonthsCount As Integer
    Public Property StartDate As Date
    Public Property StatusCode As Integer
    Public Property Notes As String

End Class
