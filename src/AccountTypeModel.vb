''' <summary>
''' Plain data holder for an account type: a code, a name and three decimal or integer settings.
''' </summary>
Public Class AccountTypeModel
    Public Property AccountTypeCode As Integer
    Public Property AccountTypeName As String
    Public Property ProfitPercentage As Decimal
    Public Property ProfitTypeCode As Integer
    Public Property AccountOutFee As Decimal
End Class
