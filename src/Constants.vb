''' <summary>
''' Holds product column names, plus a DELETE name, as shared string constants, and each constant's
''' value is the same as its own identifier. Code that refers to these constants instead of typing
''' the text turns a misspelt name into a compile error rather than a wrong string at run time.
''' </summary>
Public NotInheritable Class Constants

    ' أعمدة خاصة بالمنتجات
    Public Const PRODUCT_CODE As String = "PRODUCT_CODE"
    Public Const BARCODE As String = "BARCODE"
    Public Const PRODUCT_NAME As String = "PRODUCT_NAME"
    Public Const UNIT_NAME As String = "UNIT_NAME"
    Public Const STORE_NAME As String = "STORE_NAME"
    Public Const QUANTITY As String = "QUANTITY"
    Public Const LAST_SALE_PRICE As String = "LAST_SALE_PRICE"
    Public Const UNIT_PRICE As String = "UNIT_PRICE"
    Public Const DISCOUNT As String = "DISCOUNT"
    Public Const FINAL_UNIT_PRICE As String = "FINAL_UNIT_PRICE"
    Public Const TOTAL As String = "TOTAL"
    Public Const BUY_PRICE As String = "BUY_PRICE"
    Public Const WHOLESALE_PRICE As String = "WHOLESALE_PRICE"
    Public Const RETAIL_PRICE As String = "RETAIL_PRICE"
    Public Const ALT_PRICE As String = "ALT_PRICE"

    Public Const DELETE As String = "DELETE"

End Class
