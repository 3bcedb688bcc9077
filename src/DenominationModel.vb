''' <summary>
''' Plain data holder for one denomination count; no values are checked here.
''' </summary>
Public Class DenominationModel
    Public Property TransactionId As Integer
    Public Property Direction As Integer
    Public Property DenominationValue As Integer
    Public Property Quantity As Integer
End Class
