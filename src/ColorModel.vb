' Color record whose code is hidden from bound views and whose name is shown under an Arabic
' display name.
Imports System.ComponentModel

Public Class ColorModel
    <DisplayName("كود اللون")>
    <Browsable(False)>
    Public Property ColorCode As Integer

    <DisplayName("اسم اللون")>
    Public Property ColorName As String
End Class
