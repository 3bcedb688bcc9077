''' <summary>
''' Pairs a unit code with BaseQuantity, a Decimal so that fractional quantities are kept.
''' </summary>
Public Class UnitData
    Public Property UnitCode As Integer
    Public Property BaseQuantity As Decimal
End Class
