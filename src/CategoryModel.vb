' Category record whose code is hidden from bound views and whose name is shown under an Arabic
' display name.
Imports System.ComponentModel

Public Class CategoryModel
    <DisplayName("كود القسم")>
    <Browsable(False)>
    Public Property CategoryCode As Integer

    <DisplayName("اسم القسم")>
    Public Property CategoryName As String
End Class
