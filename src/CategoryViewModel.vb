Imports System.ComponentModel
Imports System.Runtime.CompilerServices

Public Class CategoryRepository

    ''' <summary>
    ''' الحصول على جميع الأقسام من القاعدة.
    ''' سيتم جلب الكود الحقيقي CATEGORY_CODE والاسم.
    ''' </summary>
    Public Function GetCategories() As DataTable
        ' There is no ORDER BY, so the rows come back in whatever order the database returns them.
        Dim query As String = "
            SELECT CATEGORY_CODE, CATEGORY_NAME
            FROM PRODUCT_CATEGORIES"
        Return DatabaseManager.ExecuteDataTable(query, Nothing)
    End Function

    ''' <summary>
    ''' إضافة قسم جديد وإرجاع النتيجة:
    ''' - يحوي category.CategoryCode بعد الإدراج (إذا نجح الأمر)
    ''' </summary>
    Public Function AddNewCategory(category As CategoryModel) As OperationResult
        Try
            ' 1) إدراج سجل جديد
            Dim insertQuery As String = "
                INSERT INTO PRODUCT_CATEGORIES (CATEGORY_NAME)
                VALUES (@CategoryName);
                SELECT SCOPE_IDENTITY();"

            ' The insert and SCOPE_IDENTITY() run as one batch, so the returned identity belongs
            ' to this insert and not to one made elsewhere on the table.
            Dim newCodeObj As Object = DatabaseManager.ExecuteScalar(insertQuery,
                DatabaseManager.CreateParam("@CategoryName", category.CategoryName)
            )

            ' 2) استخراج الكود الجديد (CATEGORY_CODE) من نتيجة SCOPE_IDENTITY()
            Dim newCode As Integer = Convert.ToInt32(newCodeObj)
            ' The caller's object is changed in place. The view model then adds this same instance
            ' to its list, with the new code already set.
            category.CategoryCode = newCode

            ' 3) إرجاع نتيجة ناجحة مع بيانات القسم الجديد
            Return OperationResult.Success("تمت إضافة القسم بنجاح.", category)
        Catch ex As Exception
            ' Database errors are not thrown. They come back as a failed result whose message
            ' includes the exception text.
            Return OperationResult.Failure("حدث خطأ أثناء الإضافة: " & ex.Message)
        End Try
    End Function

    ''' <summary>
    ''' تعديل القسم (تغيير إسمه). يُتوقَّع ألا نغيّر الكود بعد إنشائه.
    ''' لا يمكن تعديل الكود 0 (قسم رئيسي).
    ''' </summary>
    Public Function UpdateCategory(category As CategoryModel) As OperationResult
        ' منع تعديل القسم الرئيسي (ID=0)
        If category.CategoryCode = 0 Then
            ' Code 0 is rejected before any database call, so the main category is never sent to
            ' the UPDATE.
            Return OperationResult.Failure("لا يمكن تعديل القسم الرئيسي (كود 0).")
        End If

        Try
            Dim updateQuery As String = "
                UPDATE PRODUCT_CATEGORIES
                SET CATEGORY_NAME = @CategoryName
                WHERE CATEGORY_CODE = @CategoryCode"

            Dim rowsAffected As Integer = DatabaseManager.ExecuteNonQuery(updateQuery,
                DatabaseManager.CreateParam("@CategoryName", category.CategoryName),
                DatabaseManager.CreateParam("@CategoryCode", category.CategoryCode)
            )

            ' Zero rows affected means no category has this code. This is reported as a failure,
            ' and the list is left unchanged.
            If rowsAffected > 0 Then
                Return OperationResult.Success("تم تعديل القسم بنجاح.", category)
            Else
                Return OperationResult.Failure("لم يتم العثور على القسم.")
            End If
        Catch ex As Exception
            Return OperationResult.Failure("حدث خطأ أثناء التعديل: " & ex.Message)
        End Try
    End Function

    ''' <summary>
    ''' حذف قسم بناءً على كوده. لا يسمح بحذف القسم 0 (الرئيسي).
    ''' </summary>
    Public Function DeleteCategory(categoryCode As Integer) As OperationResult
        ' منع حذف القسم الرئيسي (ID=0)
        If categoryCode = 0 Then
            Return OperationResult.Failure("لا يمكن حذف القسم الرئيسي (كود 0).")
        End If

        Try
            Dim deleteQuery As String = "DELETE FROM PRODUCT_CATEGORIES WHERE CATEGORY_CODE = @CategoryCode"
            Dim rowsAffected As Integer = DatabaseManager.ExecuteNonQuery(deleteQuery,
                DatabaseManager.CreateParam("@CategoryCode", categoryCode)
            )

            If rowsAffected > 0 Then
                Return OperationResult.Success("تم حذف القسم بنجاح.", Nothing)
            Else
                Return OperationResult.Failure("لم يتم العثور على القسم المطلوب حذفه.")
            End If
        Catch ex As Exception
            Return OperationResult.Failure("حدث خطأ أثناء الحذف: " & ex.Message)
        End Try
    End Function

End Class


''' <summary>
''' ViewModel الخاص بالأقسام، يحتوي على قائمة الأقسام، ويدير عمليات الإضافة/التعديل/الحذف.
''' </summary>
Public Class CategoryViewModel
    Implements INotifyPropertyChanged

    Private ReadOnly _repository As New CategoryRepository()
    Private _categories As BindingList(Of CategoryModel)
    Public Property Categories As BindingList(Of CategoryModel)
        Get
            Return _categories
        End Get
        Private Set(value As BindingList(Of CategoryModel))
            _categories = value
            OnPropertyChanged("Categories")
        End Set
    End Property

    ''' <summary>
    ''' تحميل البيانات من الريبو وتعبئة قائمة الأقسام.
    ''' </summary>
    Public Sub LoadCategories()
        Dim dt As DataTable = _repository.GetCategories()
        Dim catList As New BindingList(Of CategoryModel)
        For Each row As DataRow In dt.Rows
            catList.Add(New CategoryModel With {
                .CategoryCode = Convert.ToInt32(row("CATEGORY_CODE")),
                .CategoryName = row("CATEGORY_NAME").ToString()
            })
        Next
        ' The whole list is replaced in a single assignment, so the setter raises PropertyChanged
        ' once and bound controls switch to the new list.
        Categories = catList
    End Sub

    ''' <summary>
    ''' إضافة قسم جديد.
    ''' </summary>
    Public Function AddNewCategory(category As CategoryModel) As OperationResult
        Dim result = _repository.AddNewCategory(category)
        ' Categories must already be loaded here, since it stays Nothing until LoadCategories
        ' runs. The list changes only after the database succeeds.
        If result.IsSuccess Then
            ' بما أن AddNewCategory يُرجع بيانات القسم الجديد مع الكود الحقيقي
            Categories.Add(category)
        End If
        Return result
    End Function

    ''' <summary>
    ''' تعديل القسم (CategoryCode لا يُغيّر غالباً، الاسم قد يتغيّر).
    ''' لن يُسمح بتعديل القسم الرئيسي (كود 0).
    ''' </summary>
    Public Function UpdateCategory(category As CategoryModel) As OperationResult
        Dim result = _repository.UpdateCategory(category)
        If result.IsSuccess Then
            ' العثور على العنصر الحالي في القائمة وتحديثه بدل أي فكرة حذف/إضافة
            Dim existing = Categories.FirstOrDefault(Function(c) c.CategoryCode = category.CategoryCode)
            If existing IsNot Nothing Then
                existing.CategoryName = category.CategoryName
                ' إشعار الواجهة بأن البيانات تغيّرت
                OnPropertyChanged("Categories")
            End If
        End If
        Return result
    End Function

    ''' <summary>
    ''' حذف القسم من القاعدة والـ Model.
    ''' لن يُسمح بحذف القسم الرئيسي (كود 0).
    ''' </summary>
    Public Function DeleteCategory(categoryCode As Integer) As OperationResult
        Dim result = _repository.DeleteCategory(categoryCode)
        If result.IsSuccess Then
            ' If the code is not in the list, nothing is removed, but the successful delete is
            ' still returned.
            Dim toRemove = Categories.FirstOrDefault(Function(c) c.CategoryCode = categoryCode)
            If toRemove IsNot Nothing Then
                Categories.Remove(toRemove)
            End If
        End If
        Return result
    End Function

    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
    Protected Sub OnPropertyChanged(propertyName As String)
        RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
    End Sub

End Class
