' Store record whose attributes set display names and hide StoreCode when browsed.
Imports System.ComponentModel

Public Class StoreModel
    <DisplayName("كود المخزن")>
    <Browsable(False)>
    Public Property StoreCode As Integer
    <DisplayName("اسم المخزن")>
    Public Property StoreName As String
End Class
