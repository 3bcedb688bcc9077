' Backs up the CashManagerDB database to a disk file, restores it from one, and records and lists
' backups in the BACKUP_LOG table. Every command runs on the one connection taken in the
' constructor, mostly through RunNonQuery, which attaches any parameters and executes. Backup and
' restore show a message box and return False on error, while logging and listing let exceptions
' reach the caller.
Imports System.Data.SqlClient
Imports System.IO

Public Class BackupRepository
    Private ReadOnly conn As SqlConnection

    Public Sub New()
        conn = DatabaseConnection.GetInstanceServer()
    End Sub

    '-----------------------------------
    ' BACKUP database
    '-------------------------------------
    Public Function CreateBackup(filePath As String) As Boolean
        ' SQL Server resolves the parameterized path on the server machine, not the client.
        Dim query As String = "BACKUP DATABASE [CashManagerDB] TO DISK = @BackupPath"
        Try
            Using cmd As New SqlCommand(query, conn)
                cmd.Parameters.Add(DatabaseManager.CreateParam("@BackupPath", filePath))
                cmd.ExecuteNonQuery()
            End Using
            Return True
        Catch ex As Exception
            ' Errors are shown to the user and reported as False instead of being thrown.
            MessageBox.Show("Backup failed: " & ex.Message)
            Return False
        End Try
    End Function

    '------------------------------
    ' RESTORE database
    '------------------------------
    Public Function RestoreBackup(filePath As String) As Boolean
        Try
            'restore
            RunNonQuery("ALTER DATABASE [CashManagerDB] SET SINGLE_USER WITH ROLLBACK IMMEDIATE;")
            ' Switching to master first stops this connection from holding the database being
            ' replaced, and REPLACE overwrites the existing database.
            RunNonQuery("USE master; RESTORE DATABASE [CashManagerDB] FROM DISK = @BackupPath WITH FILE = 1, REPLACE;",
                        {DatabaseManager.CreateParam("@BackupPath", filePath)})
            RunNonQuery("ALTER DATABASE [CashManagerDB] SET MULTI_USER;")

            ' Reset roles và user sau restore
            RunNonQuery("ALTER AUTHORIZATION ON DATABASE::[CashManagerDB] TO [sa];")
            ' Points the connection back at the restored database, so later commands on it run
            ' there.
            RunNonQuery("USE [CashManagerDB];")
            Return True
        Catch ex As Exception
            Try
                ' Tries to reopen the database to other users; an error here is ignored so that
                ' the message shows the original error.
                RunNonQuery("ALTER DATABASE [CashManagerDB] SET MULTI_USER;")
            Catch
            End Try
            MessageBox.Show("Restore failed: " & ex.Message)
            Return False
        End Try
    End Function

    ''-----------------------------------------------------------------------------
    '' - FILE_PATH varchar(500) 
    '' - BACKUP_TYPE int(FULL,DIFFERENTIAL,LOG)
    '' - NOTES nvarchar(255)
    ''-----------------------------------------------------------------------------
    Public Sub LogBackup(filePath As String, backupType As Integer, notes As String)
        Dim query As String = "
            INSERT INTO BACKUP_LOG (FILE_PATH, BACKUP_TYPE, NOTES, CREATED_AT)
            VALUES (@Path, @Type, @Note, GETDATE())"

        RunNonQuery(query, {
            DatabaseManager.CreateParam("@Path", filePath),
            DatabaseManager.CreateParam("@Type", backupType),
            DatabaseManager.CreateParam("@Note", If(String.IsNullOrEmpty(notes), DBNull.Value, CType(notes, Object)))
        })
    End Sub

    '-----------------------------------------------------------------------------
    ' reload cho combobox backup (Top số mới nhất sẽ ở trên)
    '-----------------------------------------------------------------------------
    Public Function GetAllBackupLogs(Optional topCount As Integer? = Nothing) As DataTable
        Dim query As String
        If topCount.HasValue Then
            ' topCount is an Integer, so only digits enter the SQL text; for example, 5 returns
            ' the five newest rows. The LEFT JOIN keeps rows whose type code has no name, leaving
            ' BACKUP_TYPE_NAME NULL.
            query = String.Format("SELECT TOP {0} B.ID, B.FILE_PATH, B.NOTES, B.CREATED_AT, B.BACKUP_TYPE, T.BACKUP_TYPE_NAME ", topCount.Value) &
                    "FROM BACKUP_LOG B LEFT JOIN BACKUP_TYPE T ON B.BACKUP_TYPE = T.BACKUP_TYPE_CODE ORDER BY B.CREATED_AT DESC"
        Else
            query = "SELECT B.ID, B.FILE_PATH, B.NOTES, B.CREATED_AT, B.BACKUP_TYPE, T.BACKUP_TYPE_NAME FROM BACKUP_LOG B LEFT JOIN BACKUP_TYPE T ON B.BACKUP_TYPE = T.BACKUP_TYPE_CODE ORDER BY B.CREATED_AT DESC"
        End If

        Using cmd As New SqlCommand(query, conn)
            Dim da As New SqlDataAdapter(cmd)
            Dim dt As New DataTable()
            da.Fill(dt)
            Return dt
        End Using
    End Function

    Private Sub RunNonQuery(query As String, Optional parameters As IEnumerable(Of SqlParameter) = Nothing)
        Using cmd As New SqlCommand(query, conn)
            If parameters IsNot Nothing Then cmd.Parameters.AddRange(parameters.ToArray())
            cmd.ExecuteNonQuery()
        End Using
    End Sub
End Class
