' Records, edits, deletes and reads financial transaction rows for a party (a party type plus a
' party code), and derives a party's balance from them. Every statement goes through
' DatabaseManager as parameterized SQL. Write methods report success as a nonzero affected-row
' count, while read methods return a DataTable or a scalar. InsertOrUpdateTransactionByRefId runs
' a count query and then either updates in place or falls back to Insert, so one invoice and party
' pair is kept current. The customer and supplier balance methods only fix the party type before
' calling the shared balance query.
Imports System.Data.SqlClient

Public Class FinancialTransactionRepository
    ''' <summary>
    ''' Only the interpolated queries in Insert, Update, Delete and the two DataTable readers use
    ''' this name; the balance and ref-id queries spell the table out, so a rename must touch both.
    ''' </summary>
    Private ReadOnly tableName As String = "PRODUCT_FINANCIAL_TRANSACTIONS"

    ''' <summary>
    ''' Nullable model values become DBNull.Value so their columns get SQL NULL, and a missing
    ''' CreatedAt falls back to the current local time. TRANSACTION_ID is not in the column list.
    ''' Returns True when a row was written.
    ''' </summary>
    Public Function Insert(model As ProductFinancialTransactionModel) As Boolean
        Dim query As String = $"
            INSERT INTO {tableName}
            (PARTY_TYPE, PARTY_CODE, REF_INVOICE_ID, AMOUNT, PAID_AMOUNT, PAYMENT_TYPE_CODE, NOTES, ACCOUNT_CODE, CREATED_BY, CREATED_AT)
            VALUES
            (@PartyType, @PartyCode, @RefInvoiceId, @Amount, @PaidAmount, @PaymentTypeCode, @Notes, @AccountCode, @CreatedBy, @CreatedAt);"
        Dim params As New List(Of SqlParameter) From {
            New SqlParameter("@PartyType", model.PartyType),
            New SqlParameter("@PartyCode", model.PartyCode),
            New SqlParameter("@RefInvoiceId", If(model.RefInvoiceId, DBNull.Value)),
            New SqlParameter("@Amount", model.Amount),
            New SqlParameter("@PaidAmount", model.PaidAmount),
            New SqlParameter("@PaymentTypeCode", model.PaymentTypeCode),
            New SqlParameter("@Notes", If(model.Notes, DBNull.Value)),
            New SqlParameter("@AccountCode", If(model.AccountCode, DBNull.Value)),
            New SqlParameter("@CreatedBy", If(model.CreatedBy, DBNull.Value)),
            New SqlParameter("@CreatedAt", If(model.CreatedAt, Now))
        }
        Return DatabaseManager.ExecuteNonQuery(query, params) <> 0
    End Function

    ''' <summary>
    ''' Rewrites every editable column of the row whose TRANSACTION_ID matches and leaves CREATED_BY
    ''' and CREATED_AT alone. A missing UpdatedAt becomes the current time. Returns False when no
    ''' row has that id.
    ''' </summary>
    Public Function Update(model As ProductFinancialTransactionModel) As Boolean
        Dim query As String = $"
            UPDATE {tableName} SET
                PARTY_TYPE = @PartyType,
                PARTY_CODE = @PartyCode,
                REF_INVOICE_ID = @RefInvoiceId,
                AMOUNT = @Amount,
                PAID_AMOUNT = @PaidAmount,
                PAYMENT_TYPE_CODE = @PaymentTypeCode,
                NOTES = @Notes,
                ACCOUNT_CODE = @AccountCode,
                UPDATED_BY = @UpdatedBy,
                UPDATED_AT = @UpdatedAt
            WHERE TRANSACTION_ID = @TransactionId;"
        Dim params As New List(Of SqlParameter) From {
            New SqlParameter("@TransactionId", model.TransactionId),
            New SqlParameter("@PartyType", model.PartyType),
            New SqlParameter("@PartyCode", model.PartyCode),
            New SqlParameter("@RefInvoiceId", If(model.RefInvoiceId, DBNull.Value)),
            New SqlParameter("@Amount", model.Amount),
            New SqlParameter("@PaidAmount", model.PaidAmount),
            New SqlParameter("@PaymentTypeCode", model.PaymentTypeCode),
            New SqlParameter("@Notes", If(model.Notes, DBNull.Value)),
            New SqlParameter("@AccountCode", If(model.AccountCode, DBNull.Value)),
            New SqlParameter("@UpdatedBy", If(model.UpdatedBy, DBNull.Value)),
            New SqlParameter("@UpdatedAt", If(model.UpdatedAt, Now))
        }
        Return DatabaseManager.ExecuteNonQuery(query, params) <> 0
    End Function

    ''' <summary>
    ''' Returns True only if a row with this id existed and was removed.
    ''' </summary>
    Public Function Delete(transactionId As Integer) As Boolean
        Dim query As String = $"DELETE FROM {tableName} WHERE TRANSACTION_ID = @TransactionId;"
        Dim params As New List(Of SqlParameter) From {
            New SqlParameter("@TransactionId", transactionId)
        }
        Return DatabaseManager.ExecuteNonQuery(query, params) <> 0
    End Function

    Public Function GetByIdDataTable(transactionId As Integer) As DataTable
        Dim query As String = $"SELECT * FROM {tableName} WHERE TRANSACTION_ID = @TransactionId;"
        Dim params As New List(Of SqlParameter) From {
            New SqlParameter("@TransactionId", transactionId)
        }
        Return DatabaseManager.ExecuteDataTable(query, params)
    End Function

    ''' <summary>
    ''' Passes Nothing as the parameter list because the query has no placeholders. Rows come back
    ''' with the newest TRANSACTION_DATE first.
    ''' </summary>
    Public Function GetAllDataTable() As DataTable
        Dim query As String = $"SELECT * FROM {tableName} ORDER BY TRANSACTION_DATE DESC;"
        Return DatabaseManager.ExecuteDataTable(query, Nothing)
    End Function

    ''' <summary>
    ''' Nullable columns read through Field(Of T?) come back as Nothing for DBNull, while the
    ''' non-nullable reads throw if their column holds NULL.
    ''' </summary>
    Private Function Map(row As DataRow) As ProductFinancialTransactionModel
        Return New ProductFinancialTransactionModel With {
            .TransactionId = row.Field(Of Integer)("TRANSACTION_ID"),
            .PartyType = row.Field(Of Integer)("PARTY_TYPE"),
            .PartyCode = row.Field(Of Integer)("PARTY_CODE"),
            .RefInvoiceId = row.Field(Of Integer?)("REF_INVOICE_ID"),
            .Amount = row.Field(Of Decimal)("AMOUNT"),
            .PaidAmount = row.Field(Of Decimal)("PAID_AMOUNT"),
            .PaymentTypeCode = row.Field(Of Integer)("PAYMENT_TYPE_CODE"),
            .Notes = row.Field(Of String)("NOTES"),
            .AccountCode = row.Field(Of Integer?)("ACCOUNT_CODE"),
            .CreatedBy = row.Field(Of Integer?)("CREATED_BY"),
            .CreatedAt = row.Field(Of DateTime?)("CREATED_AT"),
            .UpdatedBy = row.Field(Of Integer?)("UPDATED_BY"),
            .UpdatedAt = row.Field(Of DateTime?)("UPDATED_AT")
        }
    End Function

    ''' <summary>
    ''' Each row adds PAID_AMOUNT minus AMOUNT. A party billed 100 and paid 60 on one row, and
    ''' billed 50 and paid 50 on another, gets (60-100)+(50-50) = -40, so a negative result means
    ''' less was paid than billed. ISNULL turns the NULL sum of a party with no rows into 0, which
    ''' Convert.ToDecimal can then convert.
    ''' </summary>
    Public Function GetBalanceByParty(partyType As Integer, partyCode As Integer) As Decimal
        Dim query As String = "
        SELECT ISNULL(SUM(PAID_AMOUNT-AMOUNT), 0) AS Balance
        FROM PRODUCT_FINANCIAL_TRANSACTIONS
        WHERE PARTY_TYPE = @PartyType AND PARTY_CODE = @PartyCode;"
        Dim params As New List(Of SqlClient.SqlParameter) From {
            New SqlClient.SqlParameter("@PartyType", partyType),
            New SqlClient.SqlParameter("@PartyCode", partyCode)
        }
        Dim result = DatabaseManager.ExecuteScalar(query, params)
        Return Convert.ToDecimal(result)
    End Function

    ''' <summary>
    ''' Customers are party type 1 in the shared balance query.
    ''' </summary>
    Public Function GetCustomerBalance(customerId As Integer) As Decimal
        Return GetBalanceByParty(1, customerId)
    End Function

    ''' <summary>
    ''' Suppliers are party type 2 in the shared balance query.
    ''' </summary>
    Public Function GetSupplierBalance(supplierId As Integer) As Decimal
        Return GetBalanceByParty(2, supplierId)
    End Function

    ''' <summary>
    ''' Treats the reference invoice together with party type and party code as the key. If any row
    ''' already matches, every matching row is overwritten; otherwise the model is inserted as a new
    ''' row. Returns True when the chosen statement affected a row.
    ''' </summary>
    Public Function InsertOrUpdateTransactionByRefId(model As ProductFinancialTransactionModel) As Boolean
        Dim checkQuery As String = "
        SELECT COUNT(*) FROM PRODUCT_FINANCIAL_TRANSACTIONS
        WHERE REF_INVOICE_ID = @RefInvoiceId AND PARTY_TYPE = @PartyType AND PARTY_CODE = @PartyCode
    "
        Dim checkParams As New List(Of SqlClient.SqlParameter) From {
        New SqlClient.SqlParameter("@RefInvoiceId", model.RefInvoiceId),
        New SqlClient.SqlParameter("@PartyType", model.PartyType),
        New SqlClient.SqlParameter("@PartyCode", model.PartyCode)
    }
        Dim count As Integer = Convert.ToInt32(DatabaseManager.ExecuteScalar(checkQuery, checkParams))
        ' The key columns appear only in WHERE, so this update never moves a row to another
        ' invoice or party.
        If count > 0 Then
            ' Update
            Dim updateQuery As String = "
            UPDATE PRODUCT_FINANCIAL_TRANSACTIONS
            SET AMOUNT = @Amount,
                PAID_AMOUNT = @PaidAmount,
                PAYMENT_TYPE_CODE = @PaymentTypeCode,
                ACCOUNT_CODE = @AccountCode,
                NOTES = @Notes,
                UPDATED_BY = @UpdatedBy,
                UPDATED_AT = @UpdatedAt
            WHERE REF_INVOICE_ID = @RefInvoiceId AND PARTY_TYPE = @PartyType AND PARTY_CODE = @PartyCode
        "
            ' UPDATED_BY and UPDATED_AT are taken from currentUser.UserId and the current time,
            ' and the model's own update values are ignored.
            Dim updateParams As New List(Of SqlClient.SqlParameter) From {
            New SqlClient.SqlParameter("@Amount", model.Amount),
            New SqlClient.SqlParameter("@PaidAmount", model.PaidAmount),
            New SqlClient.SqlParameter("@PaymentTypeCode", model.PaymentTypeCode),
            New SqlClient.SqlParameter("@AccountCode", If(model.AccountCode, DBNull.Value)),
            New SqlClient.SqlParameter("@Notes", If(model.Notes, DBNull.Value)),
            New SqlClient.SqlParameter("@UpdatedBy", currentUser.UserId),
            New SqlClient.SqlParameter("@UpdatedAt", Now),
            New SqlClient.SqlParameter("@RefInvoiceId", model.RefInvoiceId),
            New SqlClient.SqlParameter("@PartyType", model.PartyType),
            New SqlClient.SqlParameter("@PartyCode", model.PartyCode)
        }
            Dim updated = DatabaseManager.ExecuteNonQuery(updateQuery, updateParams) <> 0
            Return updated
        Else
            ' Insert
            Return New FinancialTransactionRepository().Insert(model)
        End If
    End Function
End Class
