Imports System.Data.SqlClient

''' <summary>
''' Reads and writes TB_USER rows through DatabaseManager using parameterized SQL. The write methods
''' turn any exception into an OperationResult failure with an Arabic message instead of throwing,
''' so callers branch on IsSuccess. IsUserNameExists rethrows instead. UpdateUser calls it inside
''' its own Try, so a failed check still becomes a failure result. UpdateUser checks name uniqueness
''' before writing, and AddNewUser performs no such check.
''' </summary>
Public Class UserRepository
    ''' <summary>
    ''' Selects id, name, admin flag and permissions JSON for every user, leaving out the password
    ''' column. Nothing is passed as parameters because the query has no placeholders.
    ''' </summary>
    Public Function GetUsers() As DataTable
        Dim query As String = "
            SELECT 
                USER_ID,
                USER_NAME,
                IS_ADMIN,
                PERMISSIONS_JSON
            FROM TB_USER"
        Return DatabaseManager.ExecuteDataTable(query, Nothing)
    End Function

    Public Function AddNewUser(user As UserModel) As OperationResult

        Try
            ' The INSERT and SELECT SCOPE_IDENTITY() run as one batch, so the scalar returned is
            ' the identity created by this insert and not one from another scope.
            Dim insertQuery As String = "
                INSERT INTO TB_USER (USER_NAME, PASSWORD_WORD, IS_ADMIN , PERMISSIONS_JSON)
                VALUES (@UserName, @Password, @IsAdmin , @PremissonsJson);
                SELECT SCOPE_IDENTITY();"

            ' Parameter names must match the placeholders exactly, including the spelling
            ' @PremissonsJson used in both places.
            Dim parameters As SqlParameter() = {
                DatabaseManager.CreateParam("@UserName", user.UserName),
                DatabaseManager.CreateParam("@Password", user.Password),
                DatabaseManager.CreateParam("@IsAdmin", user.IsAdmin),
                DatabaseManager.CreateParam("@PremissonsJson", user.PremissonsJson)
            }

            ' SCOPE_IDENTITY comes back as a decimal and is converted to Integer. The new id is
            ' written back into the passed model, and UserViewModel.AddNewUser reads it from there
            ' to build its table row.
            Dim newUserId As Integer = Convert.ToInt32(DatabaseManager.ExecuteScalar(insertQuery, parameters))
            user.UserId = newUserId

            Return OperationResult.Success("تم إضافة المستخدم بنجاح.", user)

        Catch ex As Exception
            Return OperationResult.Failure("حدث خطأ أثناء إضافة المستخدم: " & ex.Message)
        End Try
    End Function

    Public Function UpdateUser(user As UserModel) As OperationResult

        Try
            ' Passing the user's own id excludes that row, so saving a user under an unchanged
            ' name is not a conflict. An exception from the check is caught below and becomes a
            ' failure result.
            If IsUserNameExists(user.UserName, user.UserId) Then
                Return OperationResult.Failure("اسم المستخدم موجود بالفعل، يرجى اختيار اسم آخر.")
            End If

            Dim query As String = "
                UPDATE TB_USER
                SET PASSWORD_WORD = @Password,
                    IS_ADMIN = @IsAdmin,
                    USER_NAME = @UserName,
                    PERMISSIONS_JSON = @PremissonsJson
                WHERE USER_ID = @USER_ID"

            Dim parameters As SqlParameter() = {
                DatabaseManager.CreateParam("@USER_ID", user.UserId),
                DatabaseManager.CreateParam("@Password", user.Password),
                DatabaseManager.CreateParam("@IsAdmin", user.IsAdmin),
                DatabaseManager.CreateParam("@UserName", user.UserName),
                DatabaseManager.CreateParam("@PremissonsJson", user.PremissonsJson)
            }

            ' Zero affected rows means no row had that USER_ID, which is reported as not found
            ' rather than as success.
            Dim rowsAffected As Integer = DatabaseManager.ExecuteNonQuery(query, parameters)

            If rowsAffected > 0 Then
                Return OperationResult.Success("تم تعديل بيانات المستخدم بنجاح.", user)
            Else
                Return OperationResult.Failure("لم يتم العثور على المستخدم.")
            End If

        Catch ex As Exception
            Return OperationResult.Failure("حدث خطأ أثناء تعديل بيانات المستخدم: " & ex.Message)
        End Try
    End Function

    Public Function DeleteUser(userId As Integer) As OperationResult

        Try
            Dim query As String = "DELETE FROM TB_USER WHERE USER_ID = @USER_ID"

            Dim parameters As SqlParameter() = {
                DatabaseManager.CreateParam("@USER_ID", userId)
            }

            ' As in UpdateUser, zero affected rows means the id matched nothing, and that returns
            ' a failure.
            Dim rowsAffected As Integer = DatabaseManager.ExecuteNonQuery(query, parameters)

            If rowsAffected > 0 Then
                Return OperationResult.Success("تم حذف المستخدم بنجاح.", Nothing)
            Else
                Return OperationResult.Failure("لم يتم العثور على المستخدم المطلوب للحذف.")
            End If

        Catch ex As Exception
            Return OperationResult.Failure("حدث خطأ أثناء الحذف: " & ex.Message)
        End Try
    End Function

    Public Function IsUserNameExists(userName As String, userId As Integer) As Boolean

        Try
            ' The USER_ID <> @USER_ID clause ignores the row being edited. Any other row with the
            ' same name gives a count above zero.
            Dim Query As String = "SELECT COUNT(*) FROM TB_USER WHERE USER_NAME = @UserName AND USER_ID <> @USER_ID"
            Dim Params As SqlParameter() = {
                DatabaseManager.CreateParam("@UserName", userName),
                DatabaseManager.CreateParam("@USER_ID", userId)
            }

            Dim count As Integer = Convert.ToInt32(DatabaseManager.ExecuteScalar(Query, Params))
            Return count > 0

        Catch ex As Exception
            ' Only the original message is kept, prefixed with Arabic text. The caught exception
            ' is not attached as InnerException.
            Throw New Exception("خطأ أثناء التحقق من اسم المستخدم: " & ex.Message)
        End Try
    End Function
End Class
