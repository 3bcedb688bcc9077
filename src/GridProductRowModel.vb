''' <summary>
''' Holds one product row for a grid: identity, unit and store names, quantity, several price
''' figures and a total. It performs no calculation, so callers must keep FinalUnitPrice and Total
''' consistent themselves.
''' </summary>
Public Class GridProductRowModel
    Public Property ProductCode As Integer
    Public Property Barcode As String
    Public Property ProductName As String
    Public Property UnitName As String
    Public Property StoreName As String
    Public Property Quantity As Decimal
    Public Property UnitPrice As Decimal
    Public Property LastPurchasePrice As Decimal
    Public Property Discount As Decimal
    Public Property FinalUnitPrice As Decimal
    Public Property Total As Decimal
    Public Property WholesalePrice As Decimal
    Public Property RetailPrice As Decimal
    Public Property AltPrice As Decimal
    Public Sub New()
        Discount = 0
    End Sub
End Class
