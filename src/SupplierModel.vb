''' <summary>
''' Holds one supplier's numeric code, name and phone number.
''' </summary>
Public Class SupplierModel
    Public Property SupplierCode As Integer   ' SupplierCode
    Public Property SupplierName As String    ' SupplierName
    Public Property SupplierPhone As String    ' SupplierPhone
End Class
