''' <summary>
''' Holds one supplier money entry: its id, the supplier's code and name, the amount, notes, and the
''' created and updated times.
''' </summary>
Public Class SupplierMoneyModel
    Public Property SupplierMoneyId As Integer     ' SupplierMoneyID
    Public Property SupplierCode As Integer      ' SupplierCode
    Public Property SupplierName As String          ' SupplierName
    ''' <summary>
    ''' Decimal keeps currency amounts exact, with no binary rounding.
    ''' </summary>
    Public Property Amount As Decimal              ' Amount
    Public Property Notes As String                 ' Notes
    Public Property CreatedDate As DateTime         ' CreatedDate
    Public Property UpdatedDate As DateTime         ' UpdatedDate
End Class
