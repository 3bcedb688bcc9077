''' <summary>
''' ViewModel for the product units, read by the invoice screens through SharedDataLoader.
''' </summary>
Public Class UnitViewModel
    Private ReadOnly _repository As New UnitRepository

    Public Function LoadAllUnits() As DataTable
        Return _repository.GetUnits()
    End Function
End Class
