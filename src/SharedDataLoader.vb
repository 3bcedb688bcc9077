''' <summary>
''' Turns unit and store tables into dictionaries keyed by their name columns so names can be looked
''' up as codes. Each loader asks its view model for all rows and walks them in order. When a name
''' appears more than once, the first row wins and later rows with that name are skipped.
''' </summary>
Public Class SharedDataLoader
    Public Shared Function LoadUnitData(unitViewModel As UnitViewModel) As Dictionary(Of String, UnitData)
        Dim unitDict As New Dictionary(Of String, UnitData)
        Dim dataTable = unitViewModel.LoadAllUnits()
        For Each row As DataRow In dataTable.Rows
            Dim name = row("UNIT_NAME").ToString()
            ' Duplicate names are skipped rather than passed to Add, which would throw on a
            ' repeated key.
            If Not unitDict.ContainsKey(name) Then
                unitDict.Add(name, New UnitData With {
                    .UnitCode = Convert.ToInt32(row("UNIT_CODE")),
                    .BaseQuantity = Convert.ToDecimal(row("BASE_QUANTITY"))
                })
            End If
        Next
        Return unitDict
    End Function

    Public Shared Function LoadStoreData(storeViewModel As StoreViewModel) As Dictionary(Of String, StoreData)
        Dim storeDict As New Dictionary(Of String, StoreData)
        Dim dataTable = storeViewModel.LoadAllStores()
        For Each row As DataRow In dataTable.Rows
            ' The key is the name text, so names that differ only in case or spacing become
            ' separate entries.
            Dim name = row("STORE_NAME").ToString()
            If Not storeDict.ContainsKey(name) Then
                storeDict.Add(name, New StoreData With {
                .StoreCode = Convert.ToInt32(row("STORE_CODE")),
                .StoreName = name
            })
            End If
        Next
        Return storeDict
    End Function
End Class
