''' <summary>
''' One scheduled payment row, linked to its plan by InstallmentPlanId, with nullable PaidDate and
''' RefTransactionId that may stay unset.
''' </summary>
Public Class InstallmentPaymentModel

    Public Property InstallmentId As Integer
    Public Property InstallmentPlanId As Integer
    Public Property DueDate As Date
    Public Property Amount As Decimal
    Public Property IsPaid As Boolean
    Public Property PaidDate As Date?
    Public Property RefTransactionId As Integer?
    Public Property Notes As String

End Class
