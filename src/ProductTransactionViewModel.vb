' Forwards each product transaction insert, full listing, update and delete to one repository,
' returning its DataTable or Boolean result unchanged.
Imports System.Data
Public Class ProductTransactionViewModel
    ''' <summary>
    ''' Each view model builds its own repository instance when created.
    ''' </summary>
    Private repo As New ProductTransactionRepository

    Public Sub AddTransaction(transaction As ProductTransactionModel)
        repo.InsertTransaction(transaction)
    End Sub
    Public Function LoadAll() As DataTable
        Return repo.GetAll()
    End Function

    Public Function Update(model As ProductTransactionModel) As Boolean
        Return repo.Update(model)
    End Function

    Public Function Delete(transId As Integer) As Boolean
        Return repo.Delete(transId)
    End Function
End Class
