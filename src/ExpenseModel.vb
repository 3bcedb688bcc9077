''' <summary>
''' Plain data holder for one expense, keeping both its type code and type name beside amount, notes
''' and two timestamps.
''' </summary>
Public Class ExpenseModel
    Public Property ExpenseId As Integer
    Public Property ExpenseTypeCode As Integer
    Public Property AccountCode As Integer
    Public Property ExpenseTypeName As String
    Public Property Amount As Decimal
    Public Property Notes As String
    Public Property CreatedDate As DateTime
    Public Property UpdatedDate As DateTime
End Class
