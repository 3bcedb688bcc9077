' Runs parameterized SQL against PRODUCT_SUPPLIER_TRANSACTIONS to insert rows, list and total a
' supplier's rows, and update or delete rows by TRANSACTION_ID or by a shared REF_ID. Each method
' creates and disposes its own SqlCommand on the shared conn. Because the model's codes and
' amounts are non-nullable, unset values are written as 0 rather than NULL; only REF_ID, NOTES and
' CREATED_BY fall back to DBNull.
Imports System.Data.SqlClient
Public Class SupplierTransactionRepository
    ''' <summary>
    ''' Obtained from DatabaseConnection.GetInstance() once per instance; nothing here opens or
    ''' closes it explicitly.
    ''' </summary>
    ReadOnly conn As SqlConnection = DatabaseConnection.GetInstance()

    Public Sub InsertTransaction(model As SupplierTransactionModel)
        ' The server fills CREATED_AT with GETDATE(), so the model's CREATED_AT is not sent.
        Dim sql = "INSERT INTO PRODUCT_SUPPLIER_TRANSACTIONS (SUPPLIER_CODE , ACCOUNT_CODE , REF_ID, AMOUNT, PAID_AMOUNT, PAYMENT_TYPE_CODE, NOTES , CREATED_AT , CREATED_BY) VALUES (@SUPPLIER_CODE,@ACCOUNT_CODE , @REF_ID, @AMOUNT, @PAID_AMOUNT, @PAYMENT_TYPE_CODE, @NOTES ,GETDATE() , @CREATED_BY)"
        Using cmd As New SqlCommand(sql, conn)
            cmd.Parameters.AddWithValue("@SUPPLIER_CODE", model.SUPPLIER_CODE)
            cmd.Parameters.AddWithValue("@ACCOUNT_CODE ", model.ACCOUNT_CODE )
            ' Nothing-valued parameters count as not supplied, so an empty REF_ID is sent as
            ' DBNull.Value to store NULL.
            cmd.Parameters.AddWithValue("@REF_ID", If(model.REF_ID.HasValue, model.REF_ID.Value, DBNull.Value))
            cmd.Parameters.AddWithValue("@AMOUNT", model.AMOUNT)
            cmd.Parameters.AddWithValue("@PAID_AMOUNT", model.PAID_AMOUNT)
            cmd.Parameters.AddWithValue("@PAYMENT_TYPE_CODE", model.PAYMENT_TYPE_CODE)
            cmd.Parameters.AddWithValue("@NOTES", If(CObj(model.NOTES), DBNull.Value))
            cmd.Parameters.AddWithValue("@CREATED_BY", If(CObj(model.CREATED_BY), DBNull.Value))
            cmd.ExecuteNonQuery()
        End Using
    End Sub


    Public Function GetSupplierTransactions(supplierCode As Integer) As DataTable
        ' Rows come newest first by CREATED_AT; the DataTable outlives the disposed command and
        ' adapter.
        Dim sql = "SELECT * FROM PRODUCT_SUPPLIER_TRANSACTIONS WHERE SUPPLIER_CODE = @SUPPLIER_CODE ORDER BY CREATED_AT DESC"
        Dim dt As New DataTable()
        Using cmd As New SqlCommand(sql, conn)
            cmd.Parameters.AddWithValue("@SUPPLIER_CODE", supplierCode)
            Using adapter As New SqlDataAdapter(cmd)
                adapter.Fill(dt)
            End Using
        End Using
        Return dt
    End Function

    Public Function GetSupplierBalance(supplierCode As Integer) As Decimal
        ' Sums PAID_AMOUNT minus AMOUNT: AMOUNT 200 paid 150 plus AMOUNT 80 paid 100 gives -50 +
        ' 20 = -30. With no rows, ISNULL yields 0.
        Dim sql = "SELECT ISNULL(SUM(PAID_AMOUNT - AMOUNT ), 0) FROM PRODUCT_SUPPLIER_TRANSACTIONS WHERE SUPPLIER_CODE = @SUPPLIER_CODE"
        Using cmd As New SqlCommand(sql, conn)
            cmd.Parameters.AddWithValue("@SUPPLIER_CODE", supplierCode)
            Dim result = cmd.ExecuteScalar()
            ' Returns 0 if ExecuteScalar yields Nothing, which happens only when there is no
            ' result row.
            Return If(result IsNot Nothing, Convert.ToDecimal(result), 0)
        End Using
    End Function

    Public Sub UpdateTransactionById(model As SupplierTransactionModel)
        ' Rewrites every listed column of the row matching TRANSACTION_ID, including REF_ID, so an
        ' unset REF_ID clears the stored value to NULL.
        Dim sql = "UPDATE PRODUCT_SUPPLIER_TRANSACTIONS SET SUPPLIER_CODE = @SUPPLIER_CODE , ACCOUNT_CODE  = @ACCOUNT_CODE  , REF_ID = @REF_ID, AMOUNT = @AMOUNT, PAID_AMOUNT = @PAID_AMOUNT, PAYMENT_TYPE_CODE = @PAYMENT_TYPE_CODE, NOTES = @NOTES WHERE TRANSACTION_ID = @ID"
        Using cmd As New SqlCommand(sql, conn)
            cmd.Parameters.AddWithValue("@SUPPLIER_CODE", model.SUPPLIER_CODE)
            cmd.Parameters.AddWithValue("@ACCOUNT_CODE ", model.ACCOUNT_CODE )
            cmd.Parameters.AddWithValue("@REF_ID", If(model.REF_ID.HasValue, model.REF_ID.Value, DBNull.Value))
            cmd.Parameters.AddWithValue("@AMOUNT", model.AMOUNT)
            cmd.Parameters.AddWithValue("@PAID_AMOUNT", model.PAID_AMOUNT)
            cmd.Parameters.AddWithValue("@PAYMENT_TYPE_CODE", model.PAYMENT_TYPE_CODE)
            cmd.Parameters.AddWithValue("@NOTES", If(CObj(model.NOTES), DBNull.Value))
            cmd.Parameters.AddWithValue("@ID", model.TRANSACTION_ID)
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    Public Sub UpdateTransactionByRefId(model As SupplierTransactionModel)
        ' Applies the same values to every row sharing REF_ID and, unlike UpdateTransactionById,
        ' leaves REF_ID itself unchanged.
        Dim sql = "UPDATE PRODUCT_SUPPLIER_TRANSACTIONS SET SUPPLIER_CODE = @SUPPLIER_CODE , ACCOUNT_CODE  = @ACCOUNT_CODE  , AMOUNT = @AMOUNT, PAID_AMOUNT = @PAID_AMOUNT, PAYMENT_TYPE_CODE = @PAYMENT_TYPE_CODE, NOTES = @NOTES WHERE REF_ID = @REF_ID"
        Using cmd As New SqlCommand(sql, conn)
            cmd.Parameters.AddWithValue("@SUPPLIER_CODE", model.SUPPLIER_CODE)
            cmd.Parameters.AddWithValue("@ACCOUNT_CODE ", model.ACCOUNT_CODE )
            cmd.Parameters.AddWithValue("@REF_ID", model.REF_ID)
            cmd.Parameters.AddWithValue("@AMOUNT", model.AMOUNT)
            cmd.Parameters.AddWithValue("@PAID_AMOUNT", model.PAID_AMOUNT)
            cmd.Parameters.AddWithValue("@PAYMENT_TYPE_CODE", model.PAYMENT_TYPE_CODE)
            cmd.Parameters.AddWithValue("@NOTES", If(CObj(model.NOTES), DBNull.Value))
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    Public Sub DeleteTransactionById(transactionId As Integer)
        ' Removes rows by TRANSACTION_ID; a missing id deletes nothing and raises no error.
        Dim sql = "DELETE FROM PRODUCT_SUPPLIER_TRANSACTIONS WHERE TRANSACTION_ID = @ID"
        Using cmd As New SqlCommand(sql, conn)
            cmd.Parameters.AddWithValue("@ID", transactionId)

            cmd.ExecuteNonQuery()
        End Using
    End Sub

    Public Sub DeleteTransactionByRefId(refId As Integer)
        ' Removes every row sharing the REF_ID, such as all rows the view model's builder created
        ' for one invoiceId.
        Dim sql = "DELETE FROM PRODUCT_SUPPLIER_TRANSACTIONS WHERE REF_ID = @REF_ID"
        Using cmd As New SqlCommand(sql, conn)
            cmd.Parameters.AddWithValue("@REF_ID", refId)
            cmd.ExecuteNonQuery()
        End Using
    End Sub
End Class
