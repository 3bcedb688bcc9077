' Forwards each call unchanged to one SupplierTransactionRepository and builds supplier
' transaction models from invoice values. Updates and deletes come in two forms: by
' TRANSACTION_ID, or by REF_ID for all rows sharing one reference.
Imports System.Data.SqlClient

Public Class SupplierTransactionViewModel
    ReadOnly repo As New SupplierTransactionRepository()

    Public Sub AddTransaction(model As SupplierTransactionModel)
        repo.InsertTransaction(model)
    End Sub
    Public Function LoadSupplierTransactions(supplierCode As Integer) As DataTable
        Return repo.GetSupplierTransactions(supplierCode)
    End Function

    ''' <summary>
    ''' Positive when payments exceed amounts, because the repository sums PAID_AMOUNT minus AMOUNT;
    ''' 0 when the supplier has no rows.
    ''' </summary>
    Public Function GetSupplierBalance(supplierCode As Integer) As Decimal
        Return repo.GetSupplierBalance(supplierCode)
    End Function

    Public Sub UpdateTransactionById(model As SupplierTransactionModel)
        repo.UpdateTransactionById(model)
    End Sub

    Public Sub UpdateTransactionByRefId(model As SupplierTransactionModel)
        repo.UpdateTransactionByRefId(model)
    End Sub

    Public Sub DeleteTransactionById(transactionId As Integer)
        repo.DeleteTransactionById(transactionId)
    End Sub
    Public Sub DeleteTransactionByRefId(refId As Integer)
        repo.DeleteTransactionByRefId(refId)
    End Sub
    ''' <summary>
    ''' Sets REF_ID to invoiceId so that UpdateTransactionByRefId and DeleteTransactionByRefId can
    ''' find the row later. CREATED_BY is read from Mcontrol.currentUser.UserId now. CREATED_AT is
    ''' ignored on insert in favour of server time.
    ''' </summary>
    Public Function BuildSupplierTransactionModel(invoiceId As Integer,
                                                  supplierCode As Integer,
                                                  accountCode As Integer,
                                                  totalAmount As Decimal,
                                                  paidAmount As Decimal,
                                                  paymentType As Integer,
                                                  notes As String) As SupplierTransactionModel
        Return New SupplierTransactionModel() With {
            .REF_ID = invoiceId,
            .SUPPLIER_CODE = supplierCode,
            .ACCOUNT_CODE = accountCode,
            .AMOUNT = totalAmount,
            .PAID_AMOUNT = paidAmount,
            .PAYMENT_TYPE_CODE = paymentType,
            .NOTES = notes,
            .CREATED_AT = DateTime.Now,
            .CREATED_BY = Mcontrol.currentUser.UserId
        }
    End Function

End Class
