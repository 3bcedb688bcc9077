''' <summary>
''' Keeps one shared session state for the application and forwards each action to a
''' SessionRepository. CurrentSessionId tracks the open session, with -1 meaning none: StartSession
''' or ResumeSession set it, EndSession closes the row and resets it to -1, and HandleCrash closes
''' the row but leaves the id in place. Report data loaded through LoadFilteredExpenses lands in
''' SessionTable, whose setter raises PropertyChanged so bound views refresh.
''' </summary>
Public Class SessionViewModel
    Implements System.ComponentModel.INotifyPropertyChanged
    Private Shared _instance As SessionViewModel
    Public Shared ReadOnly Property Instance As SessionViewModel
        Get
            ' Created on first access; the private constructor leaves Instance as the only way to
            ' obtain one.
            If _instance Is Nothing Then
                _instance = New SessionViewModel()
            End If
            Return _instance
        End Get

    End Property
    Private repository As New SessionRepository()

    Private _sessionTable As DataTable
    Public Property SessionTable As DataTable
        Get
            Return _sessionTable
        End Get
        Private Set(value As DataTable)
            _sessionTable = value
            OnPropertyChanged(NameOf(SessionTable))
        End Set
    End Property

    Public Property CurrentSessionId As Integer = -1

    Private Sub New()
    End Sub

    Public Sub LoadFilteredExpenses(userId As String, startDate As String, endDate As String)
        SessionTable = repository.GetSessionDetails(userId, startDate, endDate)

    End Sub


    Public Sub StartSession(userId As String)
        CurrentSessionId = repository.StartSession(userId)
    End Sub

    Public Sub EndSession()
        ' With no open session the database is not called, so a second EndSession in a row does
        ' nothing.
        If CurrentSessionId <> -1 Then
            repository.EndSession(CurrentSessionId)
            CurrentSessionId = -1
        End If
    End Sub


    Public Sub HandleCrash()
        If CurrentSessionId <> -1 Then
            repository.SaveSessionOnCrash(CurrentSessionId)
        End If
    End Sub

    ''' <summary>
    ''' Adopts an open session found in the database if there is one, otherwise starts a new one for
    ''' Mcontrol.currentUser.UserId.
    ''' </summary>
    Public Sub ResumeSession()
        Dim existingSessionId = repository.ResumeOpenSession()
        If existingSessionId.HasValue Then
            CurrentSessionId = existingSessionId.Value
        Else
            StartSession(Mcontrol.currentUser.UserId)
        End If
    End Sub

    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    Protected Sub OnPropertyChanged(propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub



End Class
