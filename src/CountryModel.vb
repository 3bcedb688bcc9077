' Country record whose code is hidden from bound views and whose name is shown under an Arabic
' display name.
Imports System.ComponentModel

Public Class CountryModel
    <DisplayName("كود الدولة")>
    <Browsable(False)>
    Public Property CountryCode As Integer

    <DisplayName("اسم الدولة")>
    Public Property CountryName As String
End Class
