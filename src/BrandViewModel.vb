Imports System.ComponentModel

''' <summary>
''' واجهة المستخدم لربط البيانات الخاصة ببراند المنتج (MVVM ViewModel).
''' </summary>
Public Class BrandViewModel
    Implements INotifyPropertyChanged

    ''' <summary>
    ''' Brands stays Nothing until LoadBrands runs. The add, update and delete methods touch it
    ''' after a database success, so it must be loaded by then.
    ''' </summary>
    Private ReadOnly _repository As New BrandRepository

    ''' <summary>
    ''' قائمة البراندات للربط مع واجهة المستخدم.
    ''' </summary>
    Private _brands As BindingList(Of BrandModel)
    Public Property Brands As BindingList(Of BrandModel)
        Get
            Return _brands
        End Get
        Private Set(value As BindingList(Of BrandModel))
            _brands = value
            ' Raised because LoadBrands swaps in a new list object. Bindings to the old list would
            ' otherwise keep showing it.
            OnPropertyChanged("Brands")
        End Set
    End Property

    ''' <summary>
    ''' تحميل جميع البراندات.
    ''' </summary>
    Public Sub LoadBrands()
        ' Errors from GetBrands are not caught here and reach the caller.
        Dim dt = _repository.GetBrands()
        Dim brandList = New BindingList(Of BrandModel)()

        ' A NULL BRAND_CODE makes Convert.ToInt32 throw. A NULL BRAND_NAME becomes an empty
        ' string.
        For Each row As DataRow In dt.Rows
            brandList.Add(New BrandModel With {
                .BrandCode = Convert.ToInt32(row("BRAND_CODE")),
                .BrandName = row("BRAND_NAME").ToString()
            })
        Next

        Brands = brandList
    End Sub

    ''' <summary>
    ''' إضافة براند جديد.
    ''' </summary>
    ''' <param name="brand">كائن البراند الجديد.</param>
    ''' <returns>نتيجة العملية (OperationResult)</returns>
    Public Function AddNewBrand(brand As BrandModel) As OperationResult
        Dim result = _repository.AddNewBrand(brand)
        If result.IsSuccess Then
            ' The repository has already written the new identity into BrandCode, so the added
            ' item carries its database code.
            Brands.Add(brand)
        End If
        Return result
    End Function


    ''' <summary>
    ''' تعديل براند موجود.
    ''' </summary>
    ''' <param name="brand">كائن البراند المحدث.</param>
    ''' <returns>نتيجة العملية (OperationResult)</returns>
    Public Function UpdateBrand(brand As BrandModel) As OperationResult
        Dim result = _repository.UpdateBrand(brand)
        If result.IsSuccess Then
            ' If no item matches, the database change still stands and Success is returned with
            ' the list untouched.
            Dim current = Brands.FirstOrDefault(Function(b) b.BrandCode = brand.BrandCode)
            If current IsNot Nothing Then
                current.BrandName = brand.BrandName
                ' The name was set on the existing item in place, so Brands is reported changed to
                ' refresh bindings.
                OnPropertyChanged("Brands")
            End If
        End If
        Return result
    End Function


    ''' <summary>
    ''' حذف البراند بناءً على الكود.
    ''' </summary>
    ''' <param name="brandCode">الكود الخاص بالبراند.</param>
    ''' <returns>نتيجة العملية (OperationResult)</returns>
    Public Function DeleteBrand(brandCode As Integer) As OperationResult
        Dim result = _repository.DeleteBrand(brandCode)
        If result.IsSuccess Then
            Dim current = Brands.FirstOrDefault(Function(b) b.BrandCode = brandCode)
            If current IsNot Nothing Then
                ' Removed only after the row was deleted, so a failed delete leaves the list as it
                ' was.
                Brands.Remove(current)
            End If
        End If
        Return result
    End Function

    ''' <summary>
    ''' English: Event raised when a property value changes.
    ''' </summary>
    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' English: Raises PropertyChanged event.
    ''' <para>العربية: يُشغّل الحدث PropertyChanged.</para>
    ''' </summary>
    Protected Sub OnPropertyChanged(propertyName As String)
        RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
    End Sub
End Class
