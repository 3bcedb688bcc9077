' Presentation-side wrapper around a DenominationsRepository that saves, edits, reads and deletes
' the note denominations recorded against a transaction, split by a numeric direction. The save
' and update methods decide which rows to write, and the read methods pass straight through to the
' repository. A date-range report is loaded into a DataTable whose replacement raises
' PropertyChanged so bound views refresh. CalculateTotal sums the TOTAL_AMOUNT column of that
' table into the public totalAmount field, so the report must be loaded first.
Imports System.ComponentModel
Imports System.Data

Public Class DenominationsViewModel
    Implements INotifyPropertyChanged

    ' Repository
    Private ReadOnly _repository As New DenominationsRepository()

    ' DataTable for Denominations Summary
    Private _denominationsTable As DataTable
    ''' <summary>
    ''' The private setter means only GetTransactionDenominationsSummary replaces the table, and
    ''' each replacement raises a change notice under this property's name.
    ''' </summary>
    Public Property AccountTypeTable As DataTable
        Get
            Return _denominationsTable
        End Get
        Private Set(value As DataTable)
            _denominationsTable = value
            OnPropertyChanged("AccountTypeTable") ' Notify UI of changes
        End Set
    End Property

    ' Define total amount
    Private validRows As IEnumerable(Of DataRow)
    ''' <summary>
    ''' Written only by CalculateTotal, which returns Nothing, so callers read the total from this
    ''' field.
    ''' </summary>
    Public totalAmount As Double

    ' INotifyPropertyChanged Implementation
    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' Input denominations are stored under direction 1 and output under direction 2. With
    ''' isUpdate, every stored row for the transaction is deleted first, so a Nothing or empty list
    ''' leaves that direction empty afterwards.
    ''' </summary>
    Public Sub SaveDenominations(transactionId As Integer,
                                       inputDenoms As List(Of DenominationModel),
                                       outputDenoms As List(Of DenominationModel),
                                       Optional isUpdate As Boolean = False)

        If isUpdate Then
            _repository.DeleteDenominations(transactionId)
        End If

        If inputDenoms IsNot Nothing AndAlso inputDenoms.Any() Then
            _repository.AddDenominations(transactionId, 1, inputDenoms)
        End If

        If outputDenoms IsNot Nothing AndAlso outputDenoms.Any() Then
            _repository.AddDenominations(transactionId, 2, outputDenoms)
        End If
    End Sub

    'Update Denominations
    Public Sub UpdateDenominationsSmart(transactionId As Integer, direction As Integer, newDenoms As List(Of DenominationModel))
        Dim existingDenoms = _repository.GetDenominations(transactionId, direction)

        Dim toUpdate As New List(Of DenominationModel)
        Dim toDelete As New List(Of Integer)

        For Each newDenom In newDenoms
            ' Rows are matched on DenominationValue alone, and only the first stored match is
            ' compared.
            Dim existing = existingDenoms.FirstOrDefault(Function(x) x.DenominationValue = newDenom.DenominationValue)

            ' Example: stored {100:3, 50:2} and new {100:3, 50:0, 20:4} give no write for 100, a
            ' delete for 50 and an upsert for 20. Values missing from newDenoms are left as
            ' stored, and a new zero quantity with no stored row is ignored.
            If existing Is Nothing AndAlso newDenom.Quantity > 0 Then
                toUpdate.Add(newDenom)

            ElseIf existing IsNot Nothing Then
                If newDenom.Quantity = 0 Then
                    toDelete.Add(newDenom.DenominationValue)

                ElseIf existing.Quantity <> newDenom.Quantity Then
                    toUpdate.Add(newDenom)
                End If
            End If
        Next

        ' Perform updates (add/update)
        For Each denom In toUpdate
            ' A value lands in at most one of the two lists, so running upserts before deletes
            ' cannot undo either.
            _repository.UpsertDenomination(transactionId, direction, denom)
        Next

        ' Perform deletes (quantity = 0)
        For Each denomValue In toDelete
            _repository.DeleteSingleDenomination(transactionId, direction, denomValue)
        Next
    End Sub

    'Denominations Summary table for a transaction
    Public Function GetDenominationSummaryTable(transactionId As Integer) As DataTable
        Return _repository.GetDenominationSummaryTable(transactionId)
    End Function

    ' Get denominations for a specific transaction and direction
    Public Function GetDenominations(transactionId As Integer, direction As Integer) As List(Of DenominationModel)
        Return _repository.GetDenominations(transactionId, direction)
    End Function

    ' Delete denominations of a transaction
    Public Sub DeleteDenominations(transactionId As Integer)
        _repository.DeleteDenominations(transactionId)
    End Sub

    ' Get denomination values for a transaction
    Public Function GetDenominationsByTransactionId(transactionId As Integer) As Dictionary(Of Integer, Integer)
        Return _repository.GetDenominationsByTransactionId(transactionId)
    End Function

    ' Total amount based on denominations
    Public Function GetTotalDenominationAmount() As Decimal
        Return _repository.GetTotalDenominationAmount()
    End Function

    ' Transaction Denominations Summary (Report)
    Public Sub GetTransactionDenominationsSummary(startDate As String, endDate As String)
        ' Fetch the DataTable from the repository, passing the date range
        AccountTypeTable = _repository.GetTransactionDenominationsSummary(startDate, endDate)
    End Sub

    'Retrieve all denominations for a specific transaction
    Public Function GetAllDenominations(transactionId As Integer) As List(Of DenominationModel)
        Return _repository.GetAllDenominations(transactionId)
    End Function

    'Calculate Total
    Public Function CalculateTotal() As Object
        ' Deleted and detached rows are filtered out before their fields are read.
        validRows = _denominationsTable.AsEnumerable().Where(Function(row) row.RowState <> DataRowState.Deleted AndAlso row.RowState <> DataRowState.Detached)
        ' Amounts are summed as Decimal and only the final total is converted to Double.
        totalAmount = Convert.ToDouble(validRows.Sum(Function(row) Convert.ToDecimal(row("TOTAL_AMOUNT"))))
        Return Nothing
    End Function

    Protected Sub OnPropertyChanged(propertyName As String)
        RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
    End Sub
End Class
