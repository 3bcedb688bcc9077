''' <summary>
''' Minimal store record pairing a numeric StoreCode with its name, without display attributes.
''' </summary>
Public Class StoreData
    Public Property StoreCode As Integer
    Public Property StoreName As String
End Class
