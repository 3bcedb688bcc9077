' Keeps an in-memory DataTable of expense types in step with the database by calling
' ExpenseTypeRepository first and then applying the same change to the table only when the result
' succeeds. LoadExpenseTypes must run before add, update or delete, because those methods use
' ExpenseTypeTable directly. Only replacing the whole table raises PropertyChanged; row additions,
' edits and removals do not.
Imports System.ComponentModel

Public Class ExpenseTypeViewModel
    Implements INotifyPropertyChanged

    Private ReadOnly _repository As ExpenseTypeRepository
    Private _expenseTypeTable As DataTable

    ' Properties
    Public Property ExpenseTypeTable As DataTable
        Get
            Return _expenseTypeTable
        End Get
        Private Set(value As DataTable)
            ' The setter is private, so only LoadExpenseTypes replaces the table and triggers the
            ' notification.
            _expenseTypeTable = value
            OnPropertyChanged(NameOf(ExpenseTypeTable))
        End Set
    End Property

    Public Sub New()
        _repository = New ExpenseTypeRepository()
    End Sub

    ' Methods
    Public Sub LoadExpenseTypes()
        ExpenseTypeTable = _repository.GetExpenseTypes()
    End Sub

    Public Function AddNewExpenseType(expenseType As ExpenseTypeModel) As OperationResult
        ' On success the repository has already set expenseType.ExpenseTypeCode, so the new row
        ' gets the database key.
        Dim result = _repository.AddNewExpenseType(expenseType)
        If result.IsSuccess Then
            ' تحديث الـ DataTable
            Dim newRow = ExpenseTypeTable.NewRow()
            newRow("EXPENSE_TYPE_CODE") = expenseType.ExpenseTypeCode
            newRow("EXPENSE_TYPE_NAME") = expenseType.ExpenseTypeName
            ExpenseTypeTable.Rows.Add(newRow)
        End If
        Return result
    End Function

    Public Function UpdateExpenseType(expenseType As ExpenseTypeModel) As OperationResult
        Dim result = _repository.UpdateExpenseTypeInDatabase(expenseType)
        If result.IsSuccess Then
            ' تحديث الـ DataTable إذا تم التعديل بنجاح
            Dim rowToUpdate = ExpenseTypeTable.AsEnumerable().
                FirstOrDefault(Function(row) row.Field(Of Integer)("EXPENSE_TYPE_CODE") = expenseType.ExpenseTypeCode)
            ' If the table holds no row with that code, the database is still updated but the
            ' table is left unchanged, and the result still reports success.
            If rowToUpdate IsNot Nothing Then
                rowToUpdate("EXPENSE_TYPE_NAME") = expenseType.ExpenseTypeName
            End If
        End If
        Return result
    End Function

    Public Function DeleteExpenseType(expenseTypeCode As Integer) As OperationResult
        Dim result = _repository.DeleteExpenseType(expenseTypeCode)

        If result.IsSuccess Then
            ' Update the UI if deletion was successful
            Dim rowToRemove = ExpenseTypeTable.AsEnumerable().
                FirstOrDefault(Function(row) row.Field(Of Integer)("EXPENSE_TYPE_CODE") = expenseTypeCode)

            If rowToRemove IsNot Nothing Then
                ' Removal happens only after the database delete succeeded, so a failed delete
                ' leaves the row visible.
                ExpenseTypeTable.Rows.Remove(rowToRemove)
            End If
        End If

        Return result
    End Function

    ' INotifyPropertyChanged implementation
    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
    ''' <summary>
    ''' Raised from the ExpenseTypeTable setter with the property name taken by NameOf.
    ''' </summary>
    Protected Sub OnPropertyChanged(propertyName As String)
        RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
    End Sub
End Class
