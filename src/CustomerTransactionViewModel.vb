' Forwards each call unchanged to one CustomerTransactionRepository and builds customer
' transaction models from invoice values for it.
Imports System.Data.SqlClient

Public Class CustomerTransactionViewModel

    ReadOnly repo As New CustomerTransactionRepository()


    Public Sub AddTransaction(model As CustomerTransactionModel)
        repo.InsertTransaction(model)
    End Sub

    Public Sub UpdateTransactionByRefId(model As CustomerTransactionModel)
        repo.UpdateTransactionByRefId(model)
    End Sub

    Public Sub DeleteTransactionByRefId(refId As Integer)
        repo.DeleteTransactionByRefId(refId)
    End Sub

    Public Function GetTransactionsByCustomer(customerCode As Integer) As DataTable
        Return repo.GetCustomerTransactions(customerCode)
    End Function

    ''' <summary>
    ''' Positive means payments exceed amounts, following the repository's PAID_AMOUNT minus AMOUNT
    ''' sum.
    ''' </summary>
    Public Function GetCustomerBalance(customerCode As Integer) As Decimal
        Return repo.GetCustomerBalance(customerCode)
    End Function


    ''' <summary>
    ''' Uses invoiceId as RefId, the key that UpdateTransactionByRefId and DeleteTransactionByRefId
    ''' match on. CREATED_BY is read from Mcontrol.currentUser.UserId at build time. CREATED_AT is
    ''' set here but is not sent on insert, where the server time is stored.
    ''' </summary>
    Public Function BuildCustomerTransactionModel(invoiceId As Integer,
                                         customerCode As Integer,
                                         accountCode As Integer,
                                         totalAmount As Decimal,
                                         paidAmount As Decimal,
                                         paymentType As Integer,
                                         notes As String) As CustomerTransactionModel
        Return New CustomerTransactionModel() With {
            .RefId = invoiceId,
            .AccountCode = accountCode,
            .CustomerCode = customerCode,
            .Amount = totalAmount,
            .PaidAmount = paidAmount,
            .PaymentTypeCode = paymentType,
            .Notes = notes,
            .CREATED_AT = System.DateTime.Now,
            .CREATED_BY = Mcontrol.currentUser.UserId
        }
    End Function
End Class
