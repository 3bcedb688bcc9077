' Keeps an in-memory BindingList of countries in step with a CountryRepository for data binding.
' LoadCountries must run first, because the add, update and delete methods call the repository and
' then touch Countries, which is Nothing until loaded. Each change is applied to the list only
' when the repository reports success.
Imports System.ComponentModel

Public Class CountryViewModel
    Implements INotifyPropertyChanged

    Private ReadOnly _repository As New CountryRepository

    Private _countries As BindingList(Of CountryModel)
    Public Property Countries As BindingList(Of CountryModel)
        Get
            Return _countries
        End Get
        Private Set(value As BindingList(Of CountryModel))
            _countries = value
            ' Replacing the whole list raises PropertyChanged, so bound views switch to the new
            ' instance.
            OnPropertyChanged(NameOf(Countries))
        End Set
    End Property

    ' دالة لتحميل البيانات من قاعدة البيانات
    Public Sub LoadCountries()
        Dim dt As DataTable = _repository.GetCountries()
        Dim list As New BindingList(Of CountryModel)

        For Each row As DataRow In dt.Rows
            list.Add(New CountryModel With {
                .CountryCode = Convert.ToInt32(row("COUNTRY_CODE")),
                .CountryName = row("COUNTRY_NAME").ToString()
            })
        Next

        Countries = list
    End Sub

    ' دوال لتنفيذ عمليات CRUD
    Public Function AddNewCountry(country As CountryModel) As OperationResult
        Dim result = _repository.AddNewCountry(country)
        ' The list is left unchanged on failure, so it never shows rows the database rejected.
        If result.IsSuccess Then
            Countries.Add(country)
        End If
        Return result
    End Function

    Public Function UpdateCountry(country As CountryModel) As OperationResult
        Dim result = _repository.UpdateCountry(country)
        If result.IsSuccess Then
            ' If no item has this code, only the database is updated.
            Dim item = Countries.FirstOrDefault(Function(c) c.CountryCode = country.CountryCode)
            If item IsNot Nothing Then
                item.CountryName = country.CountryName
                ' The item is edited in place, so Countries is re-announced to prompt bound views
                ' to refresh.
                OnPropertyChanged(NameOf(Countries))
            End If
        End If
        Return result
    End Function

    Public Function DeleteCountry(countryCode As Integer) As OperationResult
        Dim result = _repository.DeleteCountry(countryCode)
        If result.IsSuccess Then
            Dim item = Countries.FirstOrDefault(Function(c) c.CountryCode = countryCode)
            If item IsNot Nothing Then
                ' Removing from the BindingList notifies bound controls directly.
                Countries.Remove(item)
            End If
        End If
        Return result
    End Function

    ' دالة المساعدة لتنبيه الواجهة بالتغييرات
    Public Event PropertyChanged(sender As Object, e As PropertyChangedEventArgs) Implements INotifyPropertyChanged.PropertyChanged
    Protected Sub OnPropertyChanged(propertyName As String)
        RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
    End Sub

End Class
