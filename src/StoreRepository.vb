''' <summary>
''' Repository for the product stores (PRODUCT_STORE).
''' </summary>
Public Class StoreRepository
    ''' <summary>
    ''' Unlike the write methods below, this has no Try, so a database error reaches the caller as
    ''' an exception instead of an OperationResult.
    ''' </summary>
    Public Function GetStores() As DataTable
        Dim query As String = "
            SELECT STORE_CODE, STORE_NAME
            FROM PRODUCT_STORE
            ORDER BY STORE_CODE"
        Return DatabaseManager.ExecuteDataTable(query, Nothing)
    End Function

    Public Function AddNewStore(store As StoreModel) As OperationResult
        Try
            ' STORE_CODE is not supplied. The INSERT and SCOPE_IDENTITY run in one batch, so the
            ' scalar returned is the key generated by this insert.
            Dim query As String = "
                INSERT INTO PRODUCT_STORE (STORE_NAME)
                VALUES (@StoreName);
                SELECT SCOPE_IDENTITY();"

            Dim parameters As SqlParameter() = {
                DatabaseManager.CreateParam("@StoreName", store.StoreName)
            }

            ' The caller's model is changed in place. It gets the new key before being returned in
            ' the result, and StoreViewModel.AddNewStore relies on this when it appends the same
            ' object to its list.
            store.StoreCode = Convert.ToInt32(DatabaseManager.ExecuteScalar(query, parameters))
            Return OperationResult.Success("تمت إضافة المخزن بنجاح.", store)
        Catch ex As Exception
            ' Any exception, including a failed conversion of the returned key, becomes a failure
            ' with the exception text appended.
            Return OperationResult.Failure("حدث خطأ أثناء الإضافة: " & ex.Message)
        End Try
    End Function

    Public Function UpdateStore(store As StoreModel) As OperationResult
        Try
            Dim query As String = "
                UPDATE PRODUCT_STORE
                SET STORE_NAME = @StoreName
                WHERE STORE_CODE = @StoreCode"

            Dim parameters As SqlParameter() = {
                DatabaseManager.CreateParam("@StoreName", store.StoreName),
                DatabaseManager.CreateParam("@StoreCode", store.StoreCode)
            }

            ' Zero affected rows means no store has that code. This is reported as a failure, not
            ' as an exception.
            If DatabaseManager.ExecuteNonQuery(query, parameters) > 0 Then
                Return OperationResult.Success("تم تعديل المخزن بنجاح.", store)
            Else
                Return OperationResult.Failure("لم يتم العثور على المخزن.")
            End If
        Catch ex As Exception
            Return OperationResult.Failure("حدث خطأ أثناء التعديل: " & ex.Message)
        End Try
    End Function

    Public Function DeleteStore(storeCode As Integer) As OperationResult
        Try
            Dim query As String = "DELETE FROM PRODUCT_STORE WHERE STORE_CODE = @StoreCode"

            Dim parameters As SqlParameter() = {
                DatabaseManager.CreateParam("@StoreCode", storeCode)
            }

            ' A code that matches no row gives zero affected rows and a failure result, so
            ' deleting twice fails the second time.
            If DatabaseManager.ExecuteNonQuery(query, parameters) > 0 Then
                Return OperationResult.Success("تم حذف المخزن بنجاح.", Nothing)
            Else
                Return OperationResult.Failure("لم يتم العثور على المخزن المطلوب حذفه.")
            End If
        Catch ex As Exception
            Return OperationResult.Failure("حدث خطأ أثناء الحذف: " & ex.Message)
        End Try
    End Function
End Class
