' Brand record whose code is hidden from bound views and whose name is shown under an Arabic
' display name.
Imports System.ComponentModel

Public Class BrandModel
    <DisplayName("كود البراند")>
    <Browsable(False)>
    Public Property BrandCode As Integer

    <DisplayName("اسم البراند")>
    Public Property BrandName As String
End Class
