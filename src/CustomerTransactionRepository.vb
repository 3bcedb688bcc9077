' Runs parameterized SQL against PRODUCT_CUSTOMER_TRANSACTIONS: it inserts rows, updates and
' deletes them by REF_ID, lists a customer's rows and sums a customer's balance. Each method
' builds and disposes its own SqlCommand on the shared conn. REF_ID is the key that later updates
' and deletes use to find inserted rows.
Imports System.Data.SqlClient

Public Class CustomerTransactionRepository
    ''' <summary>
    ''' Taken once per repository instance from DatabaseConnection.GetInstance(); no method here
    ''' opens or closes it, and ExecuteNonQuery and ExecuteScalar need it already open.
    ''' </summary>
    ReadOnly conn As SqlConnection = DatabaseConnection.GetInstance()

    Public Sub InsertTransaction(model As CustomerTransactionModel)

        ' The server sets CREATED_AT through GETDATE(), so the model's CREATED_AT is not sent, and
        ' the UPDATED_* columns are left out.
        Dim sql = "
            INSERT INTO PRODUCT_CUSTOMER_TRANSACTIONS 
            (CUSTOMER_CODE, REF_ID, AMOUNT, PAID_AMOUNT, PAYMENT_TYPE_CODE, ACCOUNT_CODE, NOTES , CREATED_AT , CREATED_BY) 
            VALUES 
            (@CUSTOMER_CODE, @REF_ID, @AMOUNT, @PAID_AMOUNT, @PAYMENT_TYPE_CODE, @ACCOUNT_CODE, @NOTES , GETDATE() , @CREATED_BY)
        "

        Using cmd As New SqlCommand(sql, conn)
            cmd.Parameters.AddWithValue("@CUSTOMER_CODE", model.CustomerCode)
            ' A parameter whose value is Nothing counts as not supplied, so optional fields are
            ' coalesced to DBNull.Value to store NULL. CustomerCode, PaidAmount and
            ' PaymentTypeCode are bound without that fallback and need values.
            cmd.Parameters.AddWithValue("@REF_ID", If(model.RefId.HasValue, model.RefId.Value, DBNull.Value))
            cmd.Parameters.AddWithValue("@AMOUNT", If(CObj(model.Amount), DBNull.Value))
            cmd.Parameters.AddWithValue("@PAID_AMOUNT", model.PaidAmount)
            cmd.Parameters.AddWithValue("@PAYMENT_TYPE_CODE", model.PaymentTypeCode)
            cmd.Parameters.AddWithValue("@ACCOUNT_CODE", If(CObj(model.AccountCode), DBNull.Value))
            cmd.Parameters.AddWithValue("@NOTES", If(CObj(model.Notes), DBNull.Value))
            cmd.Parameters.AddWithValue("@CREATED_BY", If(CObj(model.CREATED_BY), DBNull.Value))

            cmd.ExecuteNonQuery()
        End Using
    End Sub

    Public Sub UpdateTransactionByRefId(model As CustomerTransactionModel)
        ' Every row sharing REF_ID receives the same values; REF_ID and the CREATED_* columns stay
        ' as they were.
        Dim sql = "
            UPDATE PRODUCT_CUSTOMER_TRANSACTIONS 
            SET AMOUNT = @AMOUNT, 
                CUSTOMER_CODE = @CUSTOMER_CODE, 
                PAID_AMOUNT = @PAID_AMOUNT, 
                PAYMENT_TYPE_CODE = @PAYMENT_TYPE_CODE, 
                ACCOUNT_CODE = @ACCOUNT_CODE,
                NOTES = @NOTES
            WHERE REF_ID = @REF_ID
        "

        Using cmd As New SqlCommand(sql, conn)
            cmd.Parameters.AddWithValue("@CUSTOMER_CODE", model.CustomerCode)
            cmd.Parameters.AddWithValue("@AMOUNT", model.Amount)
            cmd.Parameters.AddWithValue("@PAID_AMOUNT", model.PaidAmount)
            cmd.Parameters.AddWithValue("@PAYMENT_TYPE_CODE", model.PaymentTypeCode)
            cmd.Parameters.AddWithValue("@ACCOUNT_CODE", If(CObj(model.AccountCode), DBNull.Value))
            cmd.Parameters.AddWithValue("@NOTES", If(CObj(model.Notes), DBNull.Value))
            cmd.Parameters.AddWithValue("@REF_ID", model.RefId)
            cmd.ExecuteNonQuery()
        End Using
    End Sub


    ''' <summary>
    ''' Removes every row with this REF_ID; when none match, nothing is deleted and no error is
    ''' raised.
    ''' </summary>
    Public Sub DeleteTransactionByRefId(refId As Integer)
        Dim sql = "DELETE FROM PRODUCT_CUSTOMER_TRANSACTIONS WHERE REF_ID = @REF_ID"

        Using cmd As New SqlCommand(sql, conn)
            cmd.Parameters.AddWithValue("@REF_ID", refId)
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    Public Function GetCustomerTransactions(customerCode As Integer) As DataTable


        ' Returns all columns, newest first; the DataTable stays usable after the command is
        ' disposed.
        Dim sql = "SELECT * FROM PRODUCT_CUSTOMER_TRANSACTIONS WHERE CUSTOMER_CODE = @CODE ORDER BY TRANSACTION_DATE DESC"

        Using cmd As New SqlCommand(sql, conn)
            cmd.Parameters.AddWithValue("@CODE", customerCode)
            Dim dt As New DataTable()
            Using adapter As New SqlDataAdapter(cmd)
                adapter.Fill(dt)
            End Using
            Return dt
        End Using
    End Function

    Public Function GetCustomerBalance(customerCode As Integer) As Decimal
        ' The balance is the sum of PAID_AMOUNT minus AMOUNT. For example, rows (AMOUNT 100, PAID
        ' 60) and (50, 50) give -40, which is negative when amounts exceed payments. ISNULL turns
        ' the empty-set NULL into 0, and rows with a NULL in either column add nothing.
        Dim sql = "SELECT ISNULL(SUM(PAID_AMOUNT - AMOUNT), 0) FROM PRODUCT_CUSTOMER_TRANSACTIONS WHERE CUSTOMER_CODE = @CODE"
        Using cmd As New SqlCommand(sql, conn)
            cmd.Parameters.AddWithValue("@CODE", customerCode)
            Return Convert.ToDecimal(cmd.ExecuteScalar())
        End Using
    End Function

End Class
