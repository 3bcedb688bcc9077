''' <summary>
''' Thin pass-through to one repository created with the view model. It adds no caching or checks.
''' </summary>
Public Class PreviousPricesViewModel

    Private repository As PreviousPricesRepository

    Public Sub New()
        repository = New PreviousPricesRepository()
    End Sub

    ''' <summary>
    ''' الحصول على أسعار المنتج السابقة حسب نوع الفاتورة والجهة
    ''' </summary>
    ''' <param name="productCode">كود المنتج</param>
    ''' <param name="invoiceType">نوع الفاتورة (مبيعات، مشتريات، مرتجع)</param>
    ''' <param name="customerCode">كود العميل (اختياري، للمبيعات)</param>
    ''' <returns>DataTable يحتوي على أسعار المنتج السابقة</returns>
    Public Function GetPreviousPrices(productCode As Integer, invoiceType As InvoiceTypeEnum, Optional customerCode As Integer = 0) As DataTable
        ' Unsupported invoice types raise the repository's ArgumentException here, and purchase
        ' types ignore customerCode.
        Return repository.GetPreviousPrices(productCode, invoiceType, customerCode)
    End Function

    ''' <summary>
    ''' الحصول على أسعار المشتريات السابقة للمنتج
    ''' </summary>
    ''' <param name="productCode">كود المنتج</param>
    ''' <returns>DataTable يحتوي على أسعار المشتريات السابقة</returns>
    Public Function GetPreviousPurchasePrices(productCode As Integer) As DataTable
        Return repository.GetPreviousPurchasePrices(productCode)
    End Function

    ''' <summary>
    ''' الحصول على أسعار المبيعات السابقة للمنتج
    ''' </summary>
    ''' <param name="productCode">كود المنتج</param>
    ''' <param name="customerCode">كود العميل</param>
    ''' <returns>DataTable يحتوي على أسعار المبيعات السابقة</returns>
    Public Function GetPreviousSalesPrices(productCode As Integer, customerCode As Integer) As DataTable
        ' Column names differ from GetPreviousPrices, so a grid bound to one needs adjusting for
        ' the other.
        Return repository.GetPreviousSalesPrices(productCode, customerCode)
    End Function

End Class
