''' <summary>
''' Plain data holders for products, stock movements, purchase invoices with their lines, and sales
''' lines, made only of auto-implemented properties with no methods, validation or shared state.
''' Values are read and written directly, so no call order applies. Non-nullable fields start at 0,
''' False or Nothing, so an unset field cannot be told apart from a stored zero.
''' </summary>
Public Class ProductModel
    Public Property PRODUCT_CODE As Integer
    Public Property BARCODE As String
    Public Property PRODUCT_NAME As String
    Public Property CATEGORY_CODE As Integer
    Public Property UNIT_CODE As Integer
    Public Property STORE_CODE As Integer
    Public Property BUY_PRICE As Decimal
    Public Property RETAIL_PRICE As Decimal
    Public Property WHOLESALE_PRICE As Decimal
    Public Property ALT_PRICE As Decimal
    Public Property MIN_QTY As Integer
    Public Property MAX_QTY As Integer
    Public Property BRAND_CODE As Integer
    Public Property COUNTRY_CODE As Integer
    Public Property COLOR_CODE As Integer
    Public Property MODEL As String
    Public Property MATERIAL_CODE As Integer
    Public Property SIZE_CODE As Integer
    Public Property YEAR As Integer
    Public Property PROFIT_MARGIN As Decimal
    Public Property DESCRIPTION As String
    Public Property IS_ACTIVE As Boolean
End Class

''' <summary>
''' Every value-type property here is nullable, so a movement can leave product, unit, store,
''' quantity or date unset as Nothing rather than 0.
''' </summary>
Public Class ProductTransactionModel
    Public Property ID As Integer?
    Public Property PRODUCT_CODE As Integer?
    Public Property UNIT_CODE As Integer?
    Public Property STORE_CODE As Integer?
    ''' <summary>
    ''' Both a base quantity and a quantity are kept, and the class does not derive either from the
    ''' other or from UNIT_CODE.
    ''' </summary>
    Public Property BASE_QUANTITY As Decimal?
    Public Property QUANTITY As Decimal?
    Public Property REF_ID As Integer?
    Public Property REASON_CODE As Integer?
    Public Property CREATED_AT As Date?
    Public Property NOTES As String
End Class

Public Class PurchaseDetailModel
    Public Property DETAIL_ID As Integer
    Public Property PRODUCT_CODE As Integer
    Public Property UNIT_CODE As Integer
    Public Property UNIT_PRICE As Decimal
    Public Property QUANTITY As Decimal
    Public Property BASE_QUANTITY As Decimal
    ''' <summary>
    ''' The NEW_ price fields sit beside UNIT_PRICE, and nothing in the class ties them to it or to
    ''' each other.
    ''' </summary>
    Public Property NEW_BUY_PRICE As Decimal
    Public Property NEW_WHOLESALE_PRICE As Decimal
    Public Property NEW_RETAIL_PRICE As Decimal
    Public Property NEW_ALT_PRICE As Decimal
    Public Property STORE_CODE As Integer
End Class

Public Class PurchaseInvoiceModel
    Public Property INVOICE_ID As Integer
    Public Property SUPPLIER_CODE As Integer
    Public Property ACCOUNT_CODE As Integer
    Public Property TOTAL_AMOUNT As Decimal
    Public Property DISCOUNT_AMOUNT As Decimal
    Public Property PAID_AMOUNT As Decimal
    Public Property PAYMENT_TYPE_CODE As Integer
    Public Property NOTES As String
    ''' <summary>
    ''' Audit fields are nullable, while the amounts and codes above default to 0 when unset.
    ''' </summary>
    Public Property CREATED_AT As Date?
    Public Property CREATED_BY As Integer?
    Public Property UPDATED_BY As Integer?
    Public Property UPDATED_AT As Date?
End Class

Public Class SalesDetailModel
    Public Property DETAIL_ID As Integer
    Public Property PRODUCT_CODE As Integer
    Public Property UNIT_CODE As Integer
    Public Property STORE_CODE As Integer
    Public Property BASE_QUANTITY As Decimal
    Public Property SELL_PRICE As Decimal
    ''' <summary>
    ''' Each sales line stores its own buy and sell price, and DISCOUNT carries no fixed meaning as
    ''' an amount or a rate.
    ''' </summary>
    Public Property BUY_PRICE As Decimal
    Public Property DISCOUNT As Decimal
    Public Property QUANTITY As Decimal
End Class
