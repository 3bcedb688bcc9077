''' <summary>
''' Reads, inserts, renames and deletes rows of PRODUCT_COLORS through DatabaseManager, passing
''' values as named parameters rather than in the SQL text. The three write methods catch every
''' exception and return an OperationResult failure carrying the exception message, so callers
''' branch on the result instead of catching. GetColors has no such guard, so its errors reach the
''' caller. Colour code 0 is refused by both update and delete before any database call is made.
''' </summary>
Public Class ColorRepository
    Public Function GetColors() As DataTable
        Dim query As String = "SELECT COLOR_CODE, COLOR_NAME FROM PRODUCT_COLORS"
        ' Nothing is passed because the query takes no parameters; ColorViewModel.LoadColors reads
        ' both columns by name.
        Return DatabaseManager.ExecuteDataTable(query, Nothing)
    End Function

    Public Function AddNewColor(color As ColorModel) As OperationResult
        Try
            ' Both statements run as one batch, so SCOPE_IDENTITY returns the identity generated
            ' by this INSERT, and that value becomes the scalar result.
            Dim query = "
                INSERT INTO PRODUCT_COLORS (COLOR_NAME)
                VALUES (@ColorName);
                SELECT SCOPE_IDENTITY();"

            Dim parameters = {
                DatabaseManager.CreateParam("@ColorName", color.ColorName)
            }

            Dim newId = Convert.ToInt32(DatabaseManager.ExecuteScalar(query, parameters))
            ' The generated key is written back into the caller's own model, so the object
            ' returned in the result, and later added to the list by the view model, carries its
            ' database code.
            color.ColorCode = newId
            Return OperationResult.Success("تمت إضافة اللون بنجاح.", color)
        Catch ex As Exception
            Return OperationResult.Failure("حدث خطأ أثناء الإضافة: " & ex.Message)
        End Try
    End Function

    Public Function UpdateColor(color As ColorModel) As OperationResult
        If color.ColorCode = 0 Then
            Return OperationResult.Failure("لا يمكن تعديل اللون الرئيسي (كود 0).")
        End If

        Try
            Dim query = "
                UPDATE PRODUCT_COLORS
                SET COLOR_NAME = @ColorName
                WHERE COLOR_CODE = @ColorCode"

            Dim parameters = {
                DatabaseManager.CreateParam("@ColorName", color.ColorName),
                DatabaseManager.CreateParam("@ColorCode", color.ColorCode)
            }

            Dim affected = DatabaseManager.ExecuteNonQuery(query, parameters)

            ' Zero affected rows means no row had that code, and this is reported as a failure
            ' rather than as success.
            If affected > 0 Then
                Return OperationResult.Success("تم تعديل اللون بنجاح.", color)
            Else
                Return OperationResult.Failure("لم يتم العثور على اللون.")
            End If

        Catch ex As Exception
            Return OperationResult.Failure("حدث خطأ أثناء التعديل: " & ex.Message)
        End Try
    End Function


    Public Function DeleteColor(colorCode As Integer) As OperationResult
        If colorCode = 0 Then
            Return OperationResult.Failure("لا يمكن حذف اللون الرئيسي (كود 0).")
        End If

        Try
            Dim query = "DELETE FROM PRODUCT_COLORS WHERE COLOR_CODE = @ColorCode"
            Dim parameters = {DatabaseManager.CreateParam("@ColorCode", colorCode)}
            Dim affected = DatabaseManager.ExecuteNonQuery(query, parameters)

            If affected > 0 Then
                Return OperationResult.Success("تم حذف اللون بنجاح.", Nothing)
            Else
                Return OperationResult.Failure("لم يتم العثور على اللون المطلوب حذفه.")
            End If

        Catch ex As Exception
            Return OperationResult.Failure("حدث خطأ أثناء الحذف: " & ex.Message)
        End Try
    End Function

End Class
