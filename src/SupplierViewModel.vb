Option Strict On
Option Explicit On

Imports System.ComponentModel

''' <summary>
''' Keeps SuppliersTable in step with the database. Each successful repository change is applied to
''' the loaded rows, so the grid needs no reload.
''' </summary>
Public Class SupplierViewModel
    Implements INotifyPropertyChanged

    Private ReadOnly _repository As New SupplierRepository()
    Private _suppliersTable As DataTable
    ' ==========================
    ' جدول الموردين
    ' ==========================
    ' جدول الموردين المستخدم في الـ DataGrid
    Public Property SuppliersTable As DataTable
        Get
            Return _suppliersTable
        End Get
        Private Set(value As DataTable)
            _suppliersTable = value
            ' Raised only when the whole table is replaced. Row edits reach a bound grid through
            ' the DataTable's own change events.
            OnPropertyChanged("SuppliersTable")
        End Set
    End Property

    ' تحميل الموردين من قاعدة البيانات
    Public Sub LoadSuppliers()
        SuppliersTable = _repository.GetSuppliers()

    End Sub

    ' إضافة مورد
    Public Function AddSupplier(supplier As SupplierModel) As OperationResult
        Dim result As OperationResult = _repository.AddNewSupplier(supplier)

        ' LoadSuppliers must have run first. Otherwise SuppliersTable is Nothing and NewRow throws
        ' outside the repository's error handling.
        If result.IsSuccess Then
            ' إضافة المورد إلى الـ DataTable المستخدم في الـ DataGrid
            Dim row = SuppliersTable.NewRow()
            row("SUPPLIER_CODE") = supplier.SupplierCode
            row("SUPPLIER_NAME") = supplier.SupplierName
            row("SUPPLIER_PHONE") = supplier.SupplierPhone
            SuppliersTable.Rows.Add(row)
        End If

        Return result
    End Function

    Public Function UpdateSupplier(ByVal supplier As SupplierModel) As OperationResult
        ' تعديل المورد في قاعدة البيانات
        Dim result As OperationResult = _repository.UpdateSupplierInDatabase(supplier)

        If result.IsSuccess Then
            ' تعديل بيانات المورد داخل الـ DataTable المستخدم في الـ DataGrid
            Dim row = SuppliersTable.AsEnumerable().FirstOrDefault(Function(r) r.Field(Of Integer)("SUPPLIER_CODE") = supplier.SupplierCode)
            If row IsNot Nothing Then
                row("SUPPLIER_NAME") = supplier.SupplierName
                row("SUPPLIER_PHONE") = supplier.SupplierPhone
            End If
        End If

        Return result
    End Function

    ' حذف مورد
    ' ==========================
    ' حذف مورد والتحقق من نجاح العملية
    ' ==========================
    Public Function DeleteSupplier(supplierId As Integer) As OperationResult
        Dim result As OperationResult = _repository.DeleteSupplier(supplierId)

        ' في حال كانت العملية ناجحة، نقوم بحذف المورد من الجدول
        If result.IsSuccess Then
            ' البحث عن المورد وحذفه من الجدول
            Dim row = SuppliersTable.AsEnumerable().FirstOrDefault(Function(r) r.Field(Of Integer)("SUPPLIER_CODE") = supplierId)
            If row IsNot Nothing Then
                ' Rows.Remove drops the row outright rather than marking it deleted, so no deleted
                ' row stays in the table.
                SuppliersTable.Rows.Remove(row)
            End If
        End If

        Return result
    End Function

    ' جلب معلومات المورد الخارجي
    ' ==========================
    ' جلب معلومات المورد الخارجي من قاعدة البيانات
    Public Function GetExternalSupplier() As Integer?
        Return _repository.GetExternalSupplier()
    End Function


    ' ======================================================
    ' تنفيذ INotifyPropertyChanged
    ' ======================================================
    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
    Protected Sub OnPropertyChanged(propertyName As String)
        RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
    End Sub

End Class
