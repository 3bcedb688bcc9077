''' <summary>
''' Gives callers one object over FinancialTransactionRepository. Load calls store their result in
''' DataTableResult, and write calls stamp a timestamp before forwarding the model. Balance and
''' ref-id calls pass straight through, and BuildFinancialTransactionModel prepares models for the
''' ref-id path.
''' </summary>
Public Class FinancialTransactionViewModel
    Private ReadOnly repo As New FinancialTransactionRepository()

    ''' <summary>
    ''' Holds the table that LoadAll or LoadById produced last, and stays Nothing until one of them
    ''' runs.
    ''' </summary>
    Public Property DataTableResult As DataTable

    Public Sub LoadAll()
        DataTableResult = repo.GetAllDataTable()
    End Sub

    Public Sub LoadById(transactionId As Integer)
        DataTableResult = repo.GetByIdDataTable(transactionId)
    End Sub

    ''' <summary>
    ''' Overwrites any CreatedAt already on the model, so the repository's fallback to Now is never
    ''' reached through this path.
    ''' </summary>
    Public Function Add(model As ProductFinancialTransactionModel) As Boolean
        model.CreatedAt = Now
        Return repo.Insert(model)
    End Function

    ''' <summary>
    ''' Overwrites any UpdatedAt on the model in the same way before saving.
    ''' </summary>
    Public Function Update(model As ProductFinancialTransactionModel) As Boolean
        model.UpdatedAt = Now
        Return repo.Update(model)
    End Function

    Public Function Delete(transactionId As Integer) As Boolean
        Return repo.Delete(transactionId)
    End Function

    Public Function GetCustomerBalance(customerId As Integer) As Decimal
        Return repo.GetCustomerBalance(customerId)
    End Function

    Public Function GetSupplierBalance(supplierId As Integer) As Decimal
        Return repo.GetSupplierBalance(supplierId)
    End Function

    Public Function InsertOrUpdateTransactionByRefId(model As ProductFinancialTransactionModel) As Boolean
        Return repo.InsertOrUpdateTransactionByRefId(model)
    End Function

    ' Helper to build a financial transaction model
    Public Function BuildFinancialTransactionModel(
    partyType As Integer,
    invoiceId As Integer,
    partyCode As Integer,
    accountCode As Integer,
    totalAmount As Decimal,
    paidAmount As Decimal,
    paymentType As Integer,
    notes As String) As ProductFinancialTransactionModel

        ' invoiceId becomes RefInvoiceId, the key used by InsertOrUpdateTransactionByRefId. The
        ' creator comes from currentUser.UserId and the creation time from Now, while
        ' TransactionId and the update fields stay unset.
        Return New ProductFinancialTransactionModel With {
        .PartyType = partyType,
        .PartyCode = partyCode,
        .RefInvoiceId = invoiceId,
        .AccountCode = accountCode,
        .Amount = totalAmount,
        .PaidAmount = paidAmount,
        .PaymentTypeCode = paymentType,
        .Notes = notes,
        .CreatedAt = Now,
        .CreatedBy = currentUser.UserId
    }
    End Function


End Class
