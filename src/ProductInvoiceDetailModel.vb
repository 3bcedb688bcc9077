' Holds one invoice line as plain settable properties with no behavior of its own, leaving every
' check and calculation to calling code.
Imports System

Public Class ProductInvoiceDetailModel
    Public Property DETAIL_ID As Integer
    Public Property INVOICE_ID As Integer
    Public Property INVOICE_TYPE_CODE As Integer
    Public Property PRODUCT_CODE As Integer
    Public Property UNIT_CODE As Integer
    Public Property STORE_CODE As Integer
    Public Property BASE_QUANTITY As Decimal
    Public Property QUANTITY As Decimal
    Public Property UNIT_PRICE As Decimal
    Public Property DISCOUNT As Decimal
    ''' <summary>
    ''' This and the three price fields below are nullable, so Nothing marks a price that was not
    ''' given, which stays distinct from zero.
    ''' </summary>
    Public Property BUY_PRICE As Decimal?
    Public Property NEW_WHOLESALE_PRICE As Decimal?
    Public Property NEW_RETAIL_PRICE As Decimal?
    Public Property NEW_ALT_PRICE As Decimal?
End Class
