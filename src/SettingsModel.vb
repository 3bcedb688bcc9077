' Label settings whose members all start non-Nothing: a new template, an empty printer name and an
' empty preset list.
Imports System.Collections.Generic

Public Class SettingsModel
    Public Property DefaultTemplate As LabelTemplate = New LabelTemplate()
    Public Property DefaultPrinterName As String = ""
    Public Property Presets As List(Of LabelTemplate) = New List(Of LabelTemplate)
End Class
