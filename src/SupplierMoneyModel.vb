''' <summary>
''' Holds one supplier money entry: the SUPPLIER_MONEY columns plus the joined supplier name.
''' </summary>
Public Class SupplierMoneyModel
    Property SupplierMoneyId As Integer
    Property SupplierCode As String
    Property SupplierName As String
    Property Amount As Decimal
    Property Notes As String
    Property CreatedDate As DateTime
    Property UpdatedDate As DateTime

End Class
