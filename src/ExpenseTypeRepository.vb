' Reads, inserts, renames and deletes rows of the EXPENSE_TYPE_CODE table through DatabaseManager,
' passing values as SqlParameter arrays built with CreateParam. The write methods wrap their work
' in Try and turn any exception into OperationResult.Failure carrying the exception message, so
' callers check IsSuccess rather than catching. GetExpenseTypes has no Try, so its exceptions
' reach the caller directly.
Imports System.Data.SqlClient

Public Class ExpenseTypeRepository
    ' دالة لاسترجاع جميع أنواع المصروفات
    Public Function GetExpenseTypes() As DataTable
        Dim query As String = "
            SELECT 
                EXPENSE_TYPE_CODE,
                EXPENSE_TYPE_NAME
            FROM EXPENSE_TYPE_CODE"
        ' Passes Nothing because the query takes no parameters, and returns both columns for every
        ' row so the view model can hold the full list.
        Return DatabaseManager.ExecuteDataTable(query, Nothing)
    End Function

    ' دالة لإضافة نوع مصروفات جديد
    Public Function AddNewExpenseType(expenseType As ExpenseTypeModel) As OperationResult
        Try
            ' The INSERT and SELECT SCOPE_IDENTITY() run as one batch, so the scalar returned is
            ' the identity generated by this insert in this scope.
            Dim query As String = "
                INSERT INTO EXPENSE_TYPE_CODE (EXPENSE_TYPE_NAME)
                VALUES (@ExpenseTypeName);
                SELECT SCOPE_IDENTITY();"
            Dim parameters As SqlParameter() = {
                DatabaseManager.CreateParam("@ExpenseTypeName", expenseType.ExpenseTypeName)
            }

            ' A conversion failure here is caught below and reported as a Failure like any
            ' database error.
            Dim newId As Integer = Convert.ToInt32(DatabaseManager.ExecuteScalar(query, parameters))
            ' Writes the generated key back into the caller's model, which the view model then
            ' uses when adding its row.
            expenseType.ExpenseTypeCode = newId
            Return OperationResult.Success("تم إضافة نوع المصروف بنجاح.", expenseType)
        Catch ex As Exception
            Return OperationResult.Failure("حدث خطأ أثناء إضافة نوع المصروف: " & ex.Message)
        End Try
    End Function

    ' دالة لتعديل نوع المصروف
    Public Function UpdateExpenseTypeInDatabase(expenseType As ExpenseTypeModel) As OperationResult
        Try
            Dim query As String = "
                UPDATE EXPENSE_TYPE_CODE
                SET EXPENSE_TYPE_NAME = @ExpenseTypeName
                WHERE EXPENSE_TYPE_CODE = @ExpenseTypeCode"
            Dim parameters As SqlParameter() = {
                DatabaseManager.CreateParam("@ExpenseTypeName", expenseType.ExpenseTypeName),
                DatabaseManager.CreateParam("@ExpenseTypeCode", expenseType.ExpenseTypeCode)
            }

            Dim result As Integer = DatabaseManager.ExecuteNonQuery(query, parameters)
            ' Zero affected rows means no row has that code; this is reported as a Failure without
            ' any exception.
            If result > 0 Then
                Return OperationResult.Success("تم تعديل نوع المصروف بنجاح.", expenseType)
            Else
                Return OperationResult.Failure("لم يتم العثور على نوع المصروف.")
            End If
        Catch ex As Exception
            Return OperationResult.Failure("حدث خطأ أثناء تعديل نوع المصروف: " & ex.Message)
        End Try
    End Function

    ' دالة للحذف
    Public Function DeleteExpenseType(expenseTypeCode As Integer) As OperationResult
        ' The query and parameters are built before the Try, so an exception from CreateParam is
        ' not converted into a Failure result.
        Dim query As String = "DELETE FROM EXPENSE_TYPE_CODE WHERE EXPENSE_TYPE_CODE = @ExpenseTypeCode"
        Dim parameters() As SqlParameter = {DatabaseManager.CreateParam("@ExpenseTypeCode", expenseTypeCode)}

        Try
            Dim rowsAffected As Integer = DatabaseManager.ExecuteNonQuery(query, parameters)
            ' Success carries Nothing as its data, since the deleted row has no object to return.
            If rowsAffected > 0 Then
                Return OperationResult.Success("تم حذف نوع المصروف بنجاح.", Nothing)
            Else
                Return OperationResult.Failure("لم يتم العثور على نوع المصروف المطلوب للحذف.")
            End If
        Catch ex As Exception
            Return OperationResult.Failure("حدث خطأ أثناء الحذف: " & ex.Message)
        End Try
    End Function
End Class
