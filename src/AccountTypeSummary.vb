Public Class AccountTypeSummary
    Public Property Id As Integer
    Public Property Index As Integer
    Public Property AccountTypeName As String
    Public Property CurrentTotal As Decimal

End Class
