' Holds a bindable colour list and sends each add, update and delete through ColorRepository. The
' in-memory list changes only after the repository reports success, so it mirrors what the
' database accepted. LoadColors must run before the edit methods, because Colors is Nothing until
' it is first assigned. Bound views are notified through PropertyChanged for Colors and through
' the BindingList's own list events.
Imports System.ComponentModel


Public Class ColorViewModel
    Implements INotifyPropertyChanged

    Private ReadOnly _repository As New ColorRepository
    Private _colors As BindingList(Of ColorModel)

    Public Property Colors As BindingList(Of ColorModel)
        Get
            Return _colors
        End Get
        Private Set(value As BindingList(Of ColorModel))
            _colors = value
            OnPropertyChanged(NameOf(Colors))
        End Set
    End Property

    Public Sub LoadColors()
        Dim dt = _repository.GetColors()
        Dim list As New BindingList(Of ColorModel)

        For Each row As DataRow In dt.Rows
            list.Add(New ColorModel With {
                .ColorCode = Convert.ToInt32(row("COLOR_CODE")),
                .ColorName = row("COLOR_NAME").ToString()
            })
        Next

        ' Assigning through the private setter raises PropertyChanged, so bound controls rebind to
        ' the new list instance.
        Colors = list
    End Sub

    ' إضافة لون جديد
    Public Function AddNewColor(color As ColorModel) As OperationResult
        Dim result = _repository.AddNewColor(color)
        If result.IsSuccess Then
            Colors.Add(color)
        End If
        Return result
    End Function

    ' تعديل لون
    Public Function UpdateColor(color As ColorModel) As OperationResult
        Dim result = _repository.UpdateColor(color)
        If result.IsSuccess Then
            ' The list's own instance is looked up by code because it may not be the object passed
            ' in; its name is overwritten, and then PropertyChanged for Colors is raised so
            ' bindings refresh.
            Dim colorInList = Colors.FirstOrDefault(Function(c) c.ColorCode = color.ColorCode)
            If colorInList IsNot Nothing Then
                colorInList.ColorName = color.ColorName
                OnPropertyChanged(NameOf(Colors))
            End If
        End If
        Return result
    End Function

    ' حذف لون
    Public Function DeleteColor(colorCode As Integer) As OperationResult
        Dim result = _repository.DeleteColor(colorCode)
        If result.IsSuccess Then
            Dim colorToRemove = Colors.FirstOrDefault(Function(c) c.ColorCode = colorCode)
            If colorToRemove IsNot Nothing Then
                ' An item missing from the list, for example one deleted before LoadColors ran
                ' again, is simply skipped while the database result is still returned.
                Colors.Remove(colorToRemove)
            End If
        End If
        Return result
    End Function


    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

    Protected Sub OnPropertyChanged(propertyName As String)
        RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
    End Sub

End Class
