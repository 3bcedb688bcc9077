''' <summary>
''' Lists the columns and rules ApplyStyling formats; each may be Nothing.
''' </summary>
Public Class GridStyleOptions
    Public Property NumericColumns As List(Of String)
    Public Property DateColumns As List(Of String)
    Public Property ConditionalFormats As List(Of ConditionalFormatRule)
End Class
