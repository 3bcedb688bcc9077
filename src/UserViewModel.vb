Imports System.ComponentModel

''' <summary>
''' Keeps the user list in a DataTable for a bound UI and mirrors database changes into it without
''' reloading. Each add, update or delete goes to UserRepository first, and the table is edited only
''' when the result succeeds, so rejected changes never show. LoadUsers must run first, because the
''' other methods dereference UserTable. Only replacing the whole table raises PropertyChanged. Row
''' edits reach listeners through the DataTable's own events.
''' </summary>
Public Class UserViewModel
    Implements INotifyPropertyChanged

    Private ReadOnly _repository As New UserRepository
    Private _userTable As DataTable

    Public Property UserTable As DataTable
        Get
            Return _userTable
        End Get
        Private Set(value As DataTable)
            _userTable = value
            OnPropertyChanged(NameOf(UserTable))
        End Set
    End Property

    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

    Public Sub LoadUsers()
        ' Assigns through the private setter, which raises PropertyChanged so bindings switch to
        ' the new table.
        UserTable = _repository.GetUsers()
    End Sub

    Public Function AddNewUser(user As UserModel) As OperationResult
        Dim result = _repository.AddNewUser(user)
        If result.IsSuccess Then
            ' The new row sets only id, name and admin flag. PERMISSIONS_JSON keeps the column's
            ' default until LoadUsers reloads the table.
            Dim newRow As DataRow = UserTable.NewRow()
            newRow("USER_ID") = user.UserId
            newRow("USER_NAME") = user.UserName
            newRow("IS_ADMIN") = user.IsAdmin
            UserTable.Rows.Add(newRow)
        End If
        Return result
    End Function

    Public Function UpdateUser(user As UserModel) As OperationResult
        Dim result = _repository.UpdateUser(user)
        If result.IsSuccess Then
            ' Field(Of Integer) reads USER_ID as a non-null integer. Only the admin flag and name
            ' are copied back, and PERMISSIONS_JSON in the table is left as it was.
            Dim existingRow = UserTable.AsEnumerable().FirstOrDefault(Function(row) row.Field(Of Integer)("USER_ID") = user.UserId)
            If existingRow IsNot Nothing Then
                existingRow("IS_ADMIN") = user.IsAdmin
                existingRow("USER_NAME") = user.UserName
            End If
        End If
        Return result
    End Function

    Public Function DeleteUser(userID As Integer) As OperationResult
        Dim result = _repository.DeleteUser(userID)
        If result.IsSuccess Then
            Dim existingRow = UserTable.AsEnumerable().FirstOrDefault(Function(row) row.Field(Of Integer)("USER_ID") = userID)
            If existingRow IsNot Nothing Then
                ' Rows.Remove takes the row out of the table entirely instead of marking it
                ' deleted, which matches a delete that has already reached the database.
                UserTable.Rows.Remove(existingRow)
            End If
        End If
        Return result
    End Function

    Protected Sub OnPropertyChanged(propertyName As String)
        RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
    End Sub
End Class
