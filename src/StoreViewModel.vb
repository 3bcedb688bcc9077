''' <summary>
''' ViewModel for the product stores: the bound list for frmStore and the raw table for the
''' invoice and product screens.
''' </summary>
Public Class StoreViewModel
    Implements INotifyPropertyChanged

    ''' <summary>
    ''' Each view model has its own repository.
    ''' </summary>
    Private ReadOnly _repository As New StoreRepository

    ''' <summary>
    ''' The setter is private, so only LoadStores replaces the list and raises the Stores change.
    ''' </summary>
    Private _stores As BindingList(Of StoreModel)
    Public Property Stores As BindingList(Of StoreModel)
        Get
            Return _stores
        End Get
        Private Set(value As BindingList(Of StoreModel))
            _stores = value
            OnPropertyChanged("Stores")
        End Set
    End Property

    ''' <summary>
    ''' This must run before AddNewStore, UpdateStore or DeleteStore, because Stores is Nothing
    ''' until then and they call into it.
    ''' </summary>
    Public Sub LoadStores()
        Dim storeList = New BindingList(Of StoreModel)()
        For Each row As DataRow In _repository.GetStores().Rows
            storeList.Add(New StoreModel With {
                .StoreCode = Convert.ToInt32(row("STORE_CODE")),
                .StoreName = row("STORE_NAME").ToString()
            })
        Next
        ' The list is filled first and then assigned once, so bindings see a single Stores change.
        Stores = storeList
    End Sub

    ''' <summary>
    ''' This returns the raw table and leaves Stores untouched.
    ''' </summary>
    Public Function LoadAllStores() As DataTable
        Return _repository.GetStores()
    End Function

    Public Function AddNewStore(store As StoreModel) As OperationResult
        Dim result = _repository.AddNewStore(store)
        ' The list changes only after the database write succeeds. At that point the repository
        ' has already set the object's StoreCode.
        If result.IsSuccess Then
            Stores.Add(store)
        End If
        Return result
    End Function

    Public Function UpdateStore(store As StoreModel) As OperationResult
        Dim result = _repository.UpdateStore(store)
        If result.IsSuccess Then
            ' If the store is not in the loaded list, the database is still updated but the list
            ' is left as it was.
            Dim current = Stores.FirstOrDefault(Function(s) s.StoreCode = store.StoreCode)
            If current IsNot Nothing Then
                current.StoreName = store.StoreName
                ' The existing item is edited in place, so a Stores change is raised to prompt
                ' bindings to refresh.
                OnPropertyChanged("Stores")
            End If
        End If
        Return result
    End Function

    Public Function DeleteStore(storeCode As Integer) As OperationResult
        Dim result = _repository.DeleteStore(storeCode)
        If result.IsSuccess Then
            Dim current = Stores.FirstOrDefault(Function(s) s.StoreCode = storeCode)
            If current IsNot Nothing Then
                ' Removing from the BindingList notifies bound controls directly.
                Stores.Remove(current)
            End If
        End If
        Return result
    End Function

    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

    Protected Sub OnPropertyChanged(propertyName As String)
        RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
    End Sub
End Class
