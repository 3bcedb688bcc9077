''' <summary>
''' Plain data holders with no validation. Money fields use Decimal so sums stay exact to the cent.
''' </summary>
Public Class TransactionCalculationsModel
    Public Property Profit As Decimal
    Public Property TotalIn As Decimal
    Public Property TotalOut As Decimal
    Public Property TotalInDrawer As Decimal
    Public Property TotalInCash As Decimal
    Public Property TotalInRaseed As Decimal
    Public Property TotalInAll As Decimal
    Public Property TotalCount As Integer
End Class
Public Class UserModel
    Public Property UserId As String
    Public Property UserName As String
    Public Property Serial As String
    Public Property Password As String
    Public Property IsAdmin As Boolean
    Public Property CustomerName As String
    Public Property SubscriptionEnd As String
    Public Property Role As ProgramRoleEnum
    ''' <summary>
    ''' Nothing here keeps PremissonsJson and UserPermissions in step; each is set on its own.
    ''' </summary>
    Public Property PremissonsJson As String
    Public Property UserPermissions As UserPermissionsModel
End Class
