' Reads and writes supplier rows of the SUPPLIER_CODE table through DatabaseManager, passing user
' values as SQL parameters. The add, update and delete methods catch exceptions and return an
' OperationResult with a message, plus the supplier model on add or update success. The two read
' methods let database errors reach the caller. AddNewSupplier writes the generated key back into
' the model it receives, so the caller's object carries the new code afterwards.
Option Strict On
Option Explicit On

Public Class SupplierRepository

    ' ======================================================
    ' جلب جميع الموردين من قاعدة البيانات
    ' ======================================================
    Public Function GetSuppliers() As DataTable
        Dim sql As String = "
            SELECT 
                SUPPLIER_CODE,
                SUPPLIER_NAME,
                SUPPLIER_PHONE
            FROM SUPPLIER_CODE"
        ' The query takes no parameters and has no WHERE or ORDER BY, so every supplier is
        ' returned in whatever order the database gives.
        Return DatabaseManager.ExecuteDataTable(sql, Nothing)
    End Function

    ' ==========================
    ' إضافة مورد جديد
    ' ==========================
    ' المنطق: البيانات → Insert → استرجاع الكود (SCOPE_IDENTITY)
    Public Function AddNewSupplier(supplier As SupplierModel) As OperationResult
        ' The INSERT and SELECT SCOPE_IDENTITY run as one batch, so the scalar returned is the
        ' identity generated by this insert. SCOPE_IDENTITY yields a decimal, which
        ' Convert.ToInt32 narrows to the new code stored in the model.
        Try
            ' ==========================
            ' SQL إضافة مورد جديد
            ' ==========================
            Dim sql As String = "
                INSERT INTO SUPPLIER_CODE (SUPPLIER_NAME, SUPPLIER_PHONE)
                VALUES (@SupplierName, @SupplierPhone);
                SELECT SCOPE_IDENTITY();"

            ' ==========================
            ' تجهيز المعاملات
            ' ==========================
            Dim params(1) As SqlClient.SqlParameter
            params(0) = DatabaseManager.CreateParam("@SupplierName", supplier.SupplierName)
            params(1) = DatabaseManager.CreateParam("@SupplierPhone", supplier.SupplierPhone)

            ' ==========================
            ' تنفيذ الاستعلام
            ' ==========================
            Dim newCode As Integer = Convert.ToInt32(DatabaseManager.ExecuteScalar(sql, params))

            ' تعيين الكود الجديد للمورد
            supplier.SupplierCode = newCode

            ' ==========================
            ' إرجاع نتيجة نجاح العملية
            ' ==========================
            Return OperationResult.Success("تم إضافة المورد بنجاح.", supplier)

        Catch ex As Exception
            ' ==========================
            ' إرجاع نتيجة فشل العملية
            ' ==========================
            Return OperationResult.Failure("حدث خطأ أثناء إضافة المورد: " & ex.Message)
        End Try
    End Function

    ' ==========================
    ' تعديل بيانات المورد في قاعدة البيانات
    ' ==========================
    Public Function UpdateSupplierInDatabase(ByVal supplier As SupplierModel) As OperationResult
        ' Matches on SupplierCode only, so that one row's name and phone are overwritten with the
        ' model's values.
        Try
            ' SQL لتحديث بيانات المورد بناءً على كود المورد
            Dim sql As String = "
                UPDATE SUPPLIER_CODE
                SET SUPPLIER_NAME = @SupplierName,
                    SUPPLIER_PHONE = @SupplierPhone
                WHERE SUPPLIER_CODE = @SupplierCode"

            ' تجهيز المعاملات
            Dim params(2) As SqlClient.SqlParameter
            params(0) = DatabaseManager.CreateParam("@SupplierName", supplier.SupplierName)
            params(1) = DatabaseManager.CreateParam("@SupplierPhone", supplier.SupplierPhone)
            params(2) = DatabaseManager.CreateParam("@SupplierCode", supplier.SupplierCode)

            ' تنفيذ الاستعلام
            Dim rowsAffected As Integer = DatabaseManager.ExecuteNonQuery(sql, params)

            ' Zero affected rows means no supplier has that code, which is reported as a failure
            ' result rather than an exception.
            If rowsAffected > 0 Then
                Return OperationResult.Success("تم تعديل بيانات المورد بنجاح.", supplier)
            Else
                Return OperationResult.Failure("لم يتم العثور على المورد المطلوب.")
            End If

        Catch ex As Exception
            Return OperationResult.Failure("حدث خطأ أثناء تعديل بيانات المورد: " & ex.Message)
        End Try
    End Function

    ' ==========================
    ' حذف مورد
    ' ==========================
    ' حذف مورد من قاعدة البيانات مع منع حذف المورد ذو الكود 0
    Public Function DeleteSupplier(supplierId As Integer) As OperationResult
        ' ==========================
        ' منع حذف المورد ذو الكود 0 (المورد النقدي)
        ' ==========================
        If supplierId = 0 Then
            ' Code 0 is refused before any database call, so this method can never delete it.
            Return OperationResult.Failure("لا يمكن حذف المورد النقدي (كود 0).")
        End If

        Dim sql As String = "DELETE FROM SUPPLIER_CODE WHERE SUPPLIER_CODE = @SupplierId"
        Dim params(0) As SqlClient.SqlParameter
        params(0) = DatabaseManager.CreateParam("@SupplierId", supplierId)

        Try
            ' Any database error raised by the delete is turned into a failure result carrying its
            ' message.
            Dim rowsAffected As Integer = DatabaseManager.ExecuteNonQuery(sql, params)
            If rowsAffected > 0 Then
                Return OperationResult.Success("تم حذف المورد بنجاح.", Nothing)
            Else
                Return OperationResult.Failure("لم يتم العثور على المورد المطلوب للحذف.")
            End If
        Catch ex As Exception
            Return OperationResult.Failure("حدث خطأ أثناء الحذف: " & ex.Message)
        End Try
    End Function


    ' ======================================================
    ' جلب المورد الخارجي من جدول SUPPLIER_CODE
    ' ======================================================
    Public Function GetExternalSupplier() As Integer?
        ' TOP 1 without ORDER BY returns a single flagged supplier; if several rows have
        ' IS_EXTERNAL = 1, the query does not fix which one comes back.
        Dim sql As String = "SELECT TOP 1 SUPPLIER_CODE FROM SUPPLIER_CODE WHERE IS_EXTERNAL = 1"
        Dim dt As DataTable = DatabaseManager.ExecuteDataTable(sql, Nothing)
        ' When no supplier is flagged the result is Nothing, so callers must check HasValue.
        If dt.Rows.Count > 0 Then
            Return Convert.ToInt32(dt.Rows(0)("SUPPLIER_CODE"))
        Else
            Return Nothing
        End If
    End Function


End Class
