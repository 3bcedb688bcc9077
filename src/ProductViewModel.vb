''' <summary>
''' Sits between the product screens and ProductRepository, with most methods forwarding their
''' arguments unchanged. Adding or updating a product first runs ValidateProduct, which throws on
''' the first broken rule, so nothing is written. A few methods adapt arguments: GetStockQuantity
''' converts the code text to Integer. The two last-price lookups choose the sales or purchase
''' invoice type and pass the party code as text plus a fixed 0.
''' </summary>
Public Class ProductViewModel

    ''' <summary>
    ''' Created once in the constructor and shared by every method of this instance.
    ''' </summary>
    Private repo As ProductRepository

    Public Sub New()
        repo = New ProductRepository()
    End Sub

    ' ------------------ Get next available product code ------------------
    Public Function GetNextProductCode() As Integer
        Return repo.GetNextProductCode()
    End Function

    ' ------------------ Load all products ------------------
    Public Function LoadAllProducts() As DataTable
        Return repo.GetAllProducts()
    End Function

    ' ------------------ Add new product ------------------
    Public Sub AddNewProduct(model As ProductModel)
        ' If validation throws, the exception propagates and InsertProduct is never reached.
        ValidateProduct(model)
        repo.InsertProduct(model)
    End Sub


    Public Function IsBarcodeExists(barcode As String) As Boolean
        Return repo.IsBarcodeExists(barcode)
    End Function

    Public Function GenerateUniqueBarcode() As String
        Return repo.GenerateUniqueBarcode()
    End Function

    ' ------------------ Update existing product ------------------
    Public Sub UpdateProduct(model As ProductModel)
        ' Same guard as for adding: an invalid model never reaches UpdateProduct.
        ValidateProduct(model)
        repo.UpdateProduct(model)
    End Sub

    ' ------------------ Delete product ------------------
    Public Sub DeleteProduct(productCode As Integer)
        repo.DeleteProduct(productCode)
    End Sub

    ' ------------------ Validation logic ------------------
    Private Sub ValidateProduct(model As ProductModel)
        ' Checks run in order and stop at the first failure, so the caller sees a single message
        ' even when several fields are invalid.
        If String.IsNullOrWhiteSpace(model.PRODUCT_NAME) Then
            Throw New Exception("اسم المنتج مطلوب")
        End If
        ' Only negative prices are rejected; zero passes.
        If model.BUY_PRICE < 0 Then
            Throw New Exception("سعر الشراء غير صالح")
        End If
        If model.RETAIL_PRICE < 0 Then
            Throw New Exception("سعر التجزئة غير صالح")
        End If
        If model.WHOLESALE_PRICE < 0 Then
            Throw New Exception("سعر الجملة غير صالح")
        End If
        If model.ALT_PRICE < 0 Then
            Throw New Exception("السعر البديل غير صالح")
        End If
        ' Each quantity bound is checked only for sign, and MIN_QTY and MAX_QTY are not compared
        ' with each other.
        If model.MIN_QTY < 0 Then
            Throw New Exception("الحد الأدنى غير صالح")
        End If
        If model.MAX_QTY < 0 Then
            Throw New Exception("الحد الأقصى غير صالح")
        End If
        ' The upper bound moves with the clock: if the current year is 2025, years 2000 through
        ' 2026 pass, and 1999 or 2027 throw.
        If model.YEAR < 2000 OrElse model.YEAR > DateTime.Now.Year + 1 Then
            Throw New Exception("سنة الصنع غير منطقية")
        End If
        ' Both ends are inclusive, so 0 and 100 pass while 100.5 throws.
        If model.PROFIT_MARGIN < 0 OrElse model.PROFIT_MARGIN > 100 Then
            Throw New Exception("هامش الربح غير صالح")
        End If
    End Sub

    'ProductDetailsForm
    Public Function GetProductDetails(productCode As Integer) As DataRow
        Return repo.GetProductDetails(productCode)
    End Function

    Public Function GetTotalStockByProductCode(productCode As Integer) As Decimal
        Return repo.GetTotalStockByProductCode(productCode)
    End Function

    ''' <summary>
    ''' A missing storeCode is forwarded as Nothing, and the repository decides what that means.
    ''' </summary>
    Public Function GetAvailableStock(productIdentifier As String, Optional storeCode As Integer? = Nothing) As Decimal
        Return repo.GetAvailableStock(productIdentifier, storeCode)
    End Function



    Public Function GetStockQuantity(productCode As String, storeCode As Integer) As Decimal
        ' productCode must be numeric text, or CInt throws.
        Return repo.GetStockQuantity(CInt(productCode), storeCode)
    End Function

    Public Function GetInvoiceQuantityOfProduct(invoiceId As Integer, productCode As Integer, storeCode As Integer) As Decimal
        Return repo.GetInvoiceQuantityOfProduct(invoiceId, productCode, storeCode)
    End Function

    ''' <summary>
    ''' The dictionary comes back from the repository's GetStockByStore unchanged.
    ''' </summary>
    Public Function GetAvailableStockByStores(productCode As Integer) As Dictionary(Of Integer, Decimal)
        Return repo.GetStockByStore(productCode)
    End Function

    Public Function GetProductsWithStock() As DataTable
        Return repo.GetProductsWithStock()
    End Function

    Public Function GetStockTableByStore(productCode As Integer) As DataTable
        Return repo.GetStockTableByStore(productCode)
    End Function
    Public Function GetProductByBarcodeOrNameWithLastSalePrice(value As String, customerCode As Integer, Optional isBarCode As Boolean = True) As DataTable
        ' The customer code is converted to text with CStr, InvoiceTypeEnum.Sales selects sales
        ' invoices, and the last argument is always 0. isBarCode defaults to True and is forwarded
        ' as given.
        Return repo.GetProductWithLastPrice(value, isBarCode, InvoiceTypeEnum.Sales, CStr(customerCode), 0)
    End Function

    Public Function GetProductByBarcodeOrNameWithLastBuyPrice(value As String, supplierCode As Integer, Optional isBarCode As Boolean = True) As DataTable
        ' Mirrors the sales lookup, but passes InvoiceTypeEnum.Purchase and the supplier code as
        ' text.
        Return repo.GetProductWithLastPrice(value, isBarCode, InvoiceTypeEnum.Purchase, CStr(supplierCode), 0)
    End Function

    Public Function SearchProductsLikeName(namePart As String) As DataTable
        Return repo.SearchProductsLikeName(namePart)
    End Function

    ' --------------------------------------------
    ' جلب قائمة بأسماء المنتجات التي تحتوي على القيمة
    ' --------------------------------------------
    Public Function GetProductNamesLike(value As String) As List(Of String)
        ' Returns the repository's list as is, with no filtering or sorting added here.
        Return repo.GetProductNamesLike(value)
    End Function

End Class
