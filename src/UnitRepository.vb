''' <summary>
''' Repository for the product units (PRODUCT_UNITS).
''' </summary>
Public Class UnitRepository
    Public Function GetUnits() As DataTable
        Dim query As String = "
            SELECT UNIT_CODE, UNIT_NAME, BASE_QUANTITY
            FROM PRODUCT_UNITS
            ORDER BY UNIT_CODE"
        Return DatabaseManager.ExecuteDataTable(query, Nothing)
    End Function
End Class
