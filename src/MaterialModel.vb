Imports System.ComponentModel

''' <summary>
''' Holds a material's code and name; Browsable(False) keeps the code out of property grids.
''' </summary>
Public Class MaterialModel
    <DisplayName("كود الخامة")>
    <Browsable(False)>
    Public Property MaterialCode As Integer
    <DisplayName("اسم الخامة")>
    Public Property MaterialName As String
End Class
