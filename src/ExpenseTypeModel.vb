''' <summary>
''' Pairs an expense type code with its name.
''' </summary>
Public Class ExpenseTypeModel
    Public Property ExpenseTypeCode As Integer
    Public Property ExpenseTypeName As String
End Class
