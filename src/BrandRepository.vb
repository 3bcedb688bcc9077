' Reads, inserts, updates and deletes rows of PRODUCT_BRANDS with parameterised SQL run through
' DatabaseManager. GetBrands returns a DataTable, and the write methods return an OperationResult.
' Each write method catches any exception and returns a failure result with the exception message
' appended, so its callers check the result rather than handle errors; GetBrands has no such
' handler. Brand code 0 is refused for update and delete before any query runs.
Imports System.Data
Imports System.Data.SqlClient
''' <summary>
''' Repository for managing product brands.
''' </summary>
Public Class BrandRepository
    ''' <summary>
    ''' Retrieves the list of all brands.
    ''' </summary>
    ''' <returns>DataTable containing brand codes and names.</returns>
    Public Function GetBrands() As DataTable
        ' The query has no WHERE or ORDER BY, so it returns every brand in whatever order the
        ' database yields.
        Dim query As String = "
            SELECT BRAND_CODE, BRAND_NAME
            FROM PRODUCT_BRANDS"
        ' Nothing is passed for the parameters because the query has no placeholders.
        Return DatabaseManager.ExecuteDataTable(query, Nothing)
    End Function

    ''' <summary>
    ''' Adds a new brand and retrieves its auto-generated ID.
    ''' </summary>
    Public Function AddNewBrand(brand As BrandModel) As OperationResult
        Try
            ' Both statements run as one batch, and SCOPE_IDENTITY returns the last identity value
            ' generated in this scope, which is this INSERT's, as the batch's single scalar.
            Dim query As String = "
                INSERT INTO PRODUCT_BRANDS (BRAND_NAME)
                VALUES (@BrandName);
                SELECT SCOPE_IDENTITY();"

            Dim parameters As SqlParameter() = {
                DatabaseManager.CreateParam("@BrandName", brand.BrandName)
            }

            ' تنفيذ الإدخال والحصول على ID
            Dim newBrandCode As Integer = Convert.ToInt32(DatabaseManager.ExecuteScalar(query, parameters))
            ' The caller's BrandModel is changed in place and returned as the payload. If the
            ' insert or the conversion throws, this line is skipped and BrandCode keeps its old
            ' value.
            brand.BrandCode = newBrandCode

            Return OperationResult.Success("تمت إضافة البراند بنجاح.", brand)
        Catch ex As Exception
            Return OperationResult.Failure("حدث خطأ أثناء الإضافة: " & ex.Message)
        End Try
    End Function

    ''' <summary>
    ''' Updates an existing brand.
    ''' </summary>
    ''' <param name="brand">Brand object.</param>
    ''' <returns>OperationResult indicating success or failure.</returns>
    Public Function UpdateBrand(brand As BrandModel) As OperationResult
        ' Code 0 is reserved for the main brand, and this check sits outside the Try so that no
        ' query is sent for it.
        If brand.BrandCode = 0 Then
            Return OperationResult.Failure("لا يمكن تعديل البراند الرئيسي (كود 0).")
        End If

        Try
            Dim query As String = "
                UPDATE PRODUCT_BRANDS
                SET BRAND_NAME = @BrandName
                WHERE BRAND_CODE = @BrandCode"

            Dim parameters As SqlParameter() = {
                DatabaseManager.CreateParam("@BrandName", brand.BrandName),
                DatabaseManager.CreateParam("@BrandCode", brand.BrandCode)
            }

            Dim rows As Integer = DatabaseManager.ExecuteNonQuery(query, parameters)
            ' Zero affected rows means no row has that code, and this is reported as not found
            ' rather than as an error.
            If rows > 0 Then
                Return OperationResult.Success("تم تعديل البراند بنجاح.", brand)
            Else
                Return OperationResult.Failure("لم يتم العثور على البراند.")
            End If

        Catch ex As Exception
            Return OperationResult.Failure("حدث خطأ أثناء التعديل: " & ex.Message)
        End Try
    End Function

    ''' <summary>
    ''' Deletes a brand based on its code.
    ''' </summary>
    ''' <param name="brandCode">Brand code.</param>
    ''' <returns>OperationResult indicating success or failure.</returns>
    Public Function DeleteBrand(brandCode As Integer) As OperationResult
        ' As in UpdateBrand, code 0 is rejected before any database work.
        If brandCode = 0 Then
            Return OperationResult.Failure("لا يمكن حذف البراند الرئيسي (كود 0).")
        End If

        Try
            Dim query As String = "DELETE FROM PRODUCT_BRANDS WHERE BRAND_CODE = @BrandCode"

            Dim parameters As SqlParameter() = {
                DatabaseManager.CreateParam("@BrandCode", brandCode)
            }

            Dim rows As Integer = DatabaseManager.ExecuteNonQuery(query, parameters)
            If rows > 0 Then
                Return OperationResult.Success("تم حذف البراند بنجاح.", Nothing)
            Else
                Return OperationResult.Failure("لم يتم العثور على البراند المطلوب حذفه.")
            End If

        Catch ex As Exception
            Return OperationResult.Failure("حدث خطأ أثناء الحذف: " & ex.Message)
        End Try
    End Function
End Class
