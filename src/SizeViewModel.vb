' Keeps an in-memory list of sizes in step with a repository. LoadSizes builds the list from a
' DataTable. Add, update and delete each call the repository first and change the list only if the
' returned result reports success. LoadSizes must run first, because the other methods use Sizes,
' which is Nothing until it does.
Imports System.ComponentModel

Public Class SizeViewModel
    Implements INotifyPropertyChanged
    Private ReadOnly _repository As New SizeRepository()

    Private _sizes As BindingList(Of SizeModel)
    Public Property Sizes As BindingList(Of SizeModel)
        Get
            Return _sizes
        End Get
        Private Set(value As BindingList(Of SizeModel))
            _sizes = value
            ' Raised so that bindings to Sizes pick up the new list object after each reload.
            OnPropertyChanged(NameOf(Sizes))
        End Set
    End Property

    Public Sub LoadSizes()
        Dim rawData As DataTable = _repository.GetSizes()
        Dim list As New BindingList(Of SizeModel)

        For Each row As DataRow In rawData.Rows
            Dim size As New SizeModel With {
                .SizeCode = Convert.ToInt32(row("SIZE_CODE")),
                .SizeName = row("SIZE_NAME").ToString()
            }
            list.Add(size)
        Next

        Me.Sizes = list
    End Sub

    Public Function AddNewSize(size As SizeModel) As OperationResult
        Dim result = _repository.AddNewSize(size)
        If result.IsSuccess Then
            Me.Sizes.Add(size)
        End If
        Return result
    End Function

    Public Function UpdateSize(size As SizeModel) As OperationResult
        Dim result = _repository.UpdateSize(size)
        If result.IsSuccess Then
            ' The first item with a matching code is edited in place. If no item matches, the list
            ' stays unchanged but the success result is still returned.
            Dim existing = Me.Sizes.FirstOrDefault(Function(s) s.SizeCode = size.SizeCode)
            If existing IsNot Nothing Then
                existing.SizeName = size.SizeName
                OnPropertyChanged(NameOf(Sizes))
            End If
        End If
        Return result
    End Function

    Public Function DeleteSize(sizeCode As Integer) As OperationResult
        Dim result = _repository.DeleteSize(sizeCode)
        If result.IsSuccess Then
            ' Only the first item with this code is removed, and BindingList reports the removal
            ' itself.
            Dim index = Me.Sizes.FirstOrDefault(Function(s) s.SizeCode = sizeCode)
            If index IsNot Nothing Then
                Me.Sizes.Remove(index)
            End If
        End If
        Return result
    End Function

    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
    Protected Sub OnPropertyChanged(propertyName As String)
        RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
    End Sub
End Class
