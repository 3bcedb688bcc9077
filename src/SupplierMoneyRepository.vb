Imports System.Data.SqlClient

''' <summary>
''' Reads go through DatabaseManager and let database and parsing errors reach the caller.
''' AddNewSupplierMoney and UpdateSupplierPayment catch every exception and return it as a Failure
''' result.
''' </summary>
Public Class SupplierMoneyRepository
    Public Function GetSupplierMoney() As DataTable
        ' The inner JOIN leaves out entries whose SUPPLIER_CODE has no supplier row. Descending ID
        ' order puts the newest inserts first, which the view model matches when it adds rows at
        ' index 0.
        Dim query As String = "
            SELECT 
                m.SUPPLIER_MONEY_ID,
                m.SUPPLIER_CODE,
                s.SUPPLIER_NAME,
                m.AMOUNT,
                m.CREATED_DATE,
                m.UPDATED_DATE,
                m.NOTES
            FROM SUPPLIER_MONEY m
            JOIN SUPPLIER_CODE s ON m.SUPPLIER_CODE = s.SUPPLIER_CODE
            ORDER BY m.SUPPLIER_MONEY_ID DESC"
        Return DatabaseManager.ExecuteDataTable(query, Nothing)
    End Function


    ''' <summary>
    ''' Inserts the entry and writes the generated key back into the passed model, so after a
    ''' success the caller's object carries its new SupplierMoneyId.
    ''' </summary>
    Public Function AddNewSupplierMoney(supplierMoney As SupplierMoneyModel) As OperationResult
        Try
            ' The INSERT and SCOPE_IDENTITY run as one batch, so the identity read back is the one
            ' this insert produced in this scope.
            Dim query As String = "
                INSERT INTO SUPPLIER_MONEY (SUPPLIER_CODE, AMOUNT, CREATED_DATE, UPDATED_DATE, NOTES)
                VALUES (@SupplierCode, @Amount, @CreatedDate, @UpdatedDate, @Notes);
                SELECT SCOPE_IDENTITY();"

            Dim parameters As New List(Of SqlParameter) From {
                DatabaseManager.CreateParam("@SupplierCode", supplierMoney.SupplierCode),
                DatabaseManager.CreateParam("@Amount", supplierMoney.Amount),
                DatabaseManager.CreateParam("@CreatedDate", supplierMoney.CreatedDate),
                DatabaseManager.CreateParam("@UpdatedDate", supplierMoney.UpdatedDate),
                DatabaseManager.CreateParam("@Notes", supplierMoney.Notes)
            }

            ' SCOPE_IDENTITY returns a numeric value rather than an Integer, hence
            ' Convert.ToInt32; a returned 42 becomes 42 on the model.
            Dim newSupplierMoneyId As Integer = Convert.ToInt32(DatabaseManager.ExecuteScalar(query, parameters))
            supplierMoney.SupplierMoneyId = newSupplierMoneyId

            Return OperationResult.Success("تم إضافة البيانات بنجاح.", supplierMoney)
        Catch ex As Exception
            Return OperationResult.Failure("حدث خطأ أثناء إضافة البيانات: " & ex.Message)
        End Try
    End Function

    ''' <summary>
    ''' Returns the same columns as GetSupplierMoney, filtered by supplier and an optional inclusive
    ''' CREATED_DATE range. No ORDER BY is given, so the server decides row order.
    ''' </summary>
    Public Function GetSupplierPayments(supplierCode As String, startDate As String, endDate As String) As DataTable
        ' supplierCode is inserted as SQL text directly after the column name, so the caller must
        ' pass the whole comparison, operator and value included; only the dates are real
        ' parameters.
        Dim query As String = $"
            SELECT 
                sm.SUPPLIER_MONEY_ID,
                sm.SUPPLIER_CODE,
                s.SUPPLIER_NAME,
                sm.AMOUNT,
                sm.NOTES,
                sm.CREATED_DATE,
                sm.UPDATED_DATE
            FROM SUPPLIER_MONEY sm
            JOIN SUPPLIER_CODE s ON sm.SUPPLIER_CODE = s.SUPPLIER_CODE
            WHERE sm.SUPPLIER_CODE {supplierCode}
                AND (@StartDate IS NULL OR sm.CREATED_DATE >= @StartDate) AND (@EndDate IS NULL OR sm.CREATED_DATE <= @EndDate)"

        ' An empty or Nothing date becomes DBNull, which makes its IS NULL test true and turns
        ' that bound off. Other text goes through DateTime.Parse, which throws on unparseable
        ' input. A date without a time parses to midnight, so an endDate of a given day excludes
        ' rows created later that day.
        Dim parameters As New List(Of SqlParameter) From {
            DatabaseManager.CreateParam("@StartDate", If(Not String.IsNullOrEmpty(startDate), CObj(DateTime.Parse(startDate)), DBNull.Value)),
            DatabaseManager.CreateParam("@EndDate", If(Not String.IsNullOrEmpty(endDate), CObj(DateTime.Parse(endDate)), DBNull.Value))
        }

        Return DatabaseManager.ExecuteDataTable(query, parameters)
    End Function

    ''' <summary>
    ''' Sums AMOUNT per supplier name under the same filters as GetSupplierPayments and returns only
    ''' SUPPLIER_NAME and AMOUNT. Suppliers that share a name fall into one group, and a supplier
    ''' with no rows in range yields no row.
    ''' </summary>
    Public Function GetSupplierPaymentsTotals(supplierCode As String, startDate As String, endDate As String) As DataTable
        Dim query As String = $"
            SELECT 
                s.SUPPLIER_NAME, 
                SUM(sm.AMOUNT) AS AMOUNT
            FROM SUPPLIER_MONEY sm
            JOIN SUPPLIER_CODE s ON sm.SUPPLIER_CODE = s.SUPPLIER_CODE
            WHERE sm.SUPPLIER_CODE {supplierCode}
                AND (@StartDate IS NULL OR sm.CREATED_DATE >= @StartDate) AND (@EndDate IS NULL OR sm.CREATED_DATE <= @EndDate)
            GROUP BY s.SUPPLIER_NAME"

        ' With startDate empty and endDate set, for example, this gives totals of everything
        ' created up to that end date.
        Dim parameters As New List(Of SqlParameter) From {
            DatabaseManager.CreateParam("@StartDate", If(Not String.IsNullOrEmpty(startDate), CObj(DateTime.Parse(startDate)), DBNull.Value)),
            DatabaseManager.CreateParam("@EndDate", If(Not String.IsNullOrEmpty(endDate), CObj(DateTime.Parse(endDate)), DBNull.Value))
        }

        Return DatabaseManager.ExecuteDataTable(query, parameters)
    End Function

    ''' <summary>
    ''' Overwrites every column of the row matching SupplierMoneyId, CREATED_DATE included, so the
    ''' model must hold the intended creation date.
    ''' </summary>
    Public Function UpdateSupplierPayment(payment As SupplierMoneyModel) As OperationResult
        Try
            Dim query As String = "
                UPDATE SUPPLIER_MONEY
                SET SUPPLIER_CODE = @SupplierCode,
                    AMOUNT = @Amount,
                    NOTES = @Notes,
                    CREATED_DATE = @CreatedDate,
                    UPDATED_DATE = @UpdatedDate
                WHERE SUPPLIER_MONEY_ID = @SupplierMoneyId"

            Dim parameters As New List(Of SqlParameter) From {
                DatabaseManager.CreateParam("@SupplierCode", payment.SupplierCode),
                DatabaseManager.CreateParam("@Amount", payment.Amount),
                DatabaseManager.CreateParam("@Notes", payment.Notes),
                DatabaseManager.CreateParam("@CreatedDate", payment.CreatedDate),
                DatabaseManager.CreateParam("@UpdatedDate", payment.UpdatedDate),
                DatabaseManager.CreateParam("@SupplierMoneyId", payment.SupplierMoneyId)
            }

            ' Zero affected rows means no row has that ID; this is reported as a Failure, not an
            ' exception.
            Dim rowsAffected As Integer = DatabaseManager.ExecuteNonQuery(query, parameters)

            If rowsAffected > 0 Then
                Return OperationResult.Success("تم تعديل بيانات المورد بنجاح.", payment)
            Else
                Return OperationResult.Failure("لم يتم العثور على المورد المطلوب.")
            End If
        Catch ex As Exception
            Return OperationResult.Failure("حدث خطأ أثناء تعديل بيانات المورد: " & ex.Message)
        End Try
    End Function

    ''' <summary>
    ''' Deletes on its own connection inside an explicit transaction and commits only when a row was
    ''' removed. Opening the connection sits outside the Try, so a connection failure propagates as
    ''' an exception.
    ''' </summary>
    Public Function DeleteSupplierPayment(supplierMoneyId As Integer) As OperationResult
        Dim query As String = "DELETE FROM SUPPLIER_MONEY WHERE SUPPLIER_MONEY_ID = @SupplierMoneyId"

        Using connection As SqlConnection = DatabaseManager.GetNewConnection()
            connection.Open()
            Using transaction As SqlTransaction = connection.BeginTransaction()
                Try
                    Using command As New SqlCommand(query, connection, transaction)
                        command.Parameters.AddWithValue("@SupplierMoneyId", supplierMoneyId)
                        Dim rowsAffected As Integer = command.ExecuteNonQuery()

                        ' A missing ID affects zero rows, so the transaction is rolled back.
                        ' Deleting ID 999 twice, for example, succeeds once and then fails.
                        If rowsAffected > 0 Then
                            transaction.Commit()
                            Return OperationResult.Success("تم حذف بيانات المورد بنجاح.", Nothing)
                        Else
                            transaction.Rollback()
                            Return OperationResult.Failure("لم يتم العثور على المورد المطلوب للحذف.")
                        End If
                    End Using
                Catch ex As Exception
                    transaction.Rollback()
                    Return OperationResult.Failure("حدث خطأ أثناء الحذف: " & ex.Message)
                End Try
            End Using
        End Using
    End Function

End Class
