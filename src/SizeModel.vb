' Size record whose attributes give Arabic display names and hide SizeCode from browsing controls.
Imports System.ComponentModel

Public Class SizeModel
    <DisplayName("كود المقاس")>
    <Browsable(False)>
    Public Property SizeCode As Integer

    <DisplayName("اسم المقاس")>
    Public Property SizeName As String
End Class
