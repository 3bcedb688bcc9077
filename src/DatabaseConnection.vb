''' <summary>
''' Shared connections, built from DatabaseManager's connection string and handed out already open.
''' The callers keep them and never open or close them, so a connection found closed (for example
''' after a restore dropped it) is opened again on the next request.
''' </summary>
Public Class DatabaseConnection
    Private Shared instance As SqlClient.SqlConnection
    Private Shared serverInstance As SqlClient.SqlConnection
    Private Shared ReadOnly lockObject As New Object()

    ''' <summary>
    ''' The one connection the repositories, DatabaseHelper and the forms share.
    ''' </summary>
    Public Shared Function GetInstance() As SqlClient.SqlConnection
        Return OpenShared(instance)
    End Function

    ''' <summary>
    ''' A second connection for BackupRepository. RESTORE puts the database in single-user mode,
    ''' which drops every other session, so it runs apart from the shared one.
    ''' </summary>
    Public Shared Function GetInstanceServer() As SqlClient.SqlConnection
        Return OpenShared(serverInstance)
    End Function

    Private Shared Function OpenShared(ByRef conn As SqlClient.SqlConnection) As SqlClient.SqlConnection
        SyncLock lockObject
            If conn Is Nothing Then conn = DatabaseManager.GetNewConnection()
            If conn.State <> ConnectionState.Open Then
                conn.Close()
                conn.Open()
            End If
            Return conn
        End SyncLock
    End Function
End Class
