''' <summary>
''' Thin layer over BackupRepository in which Backup adds a log row only after the backup succeeds,
''' so failed backups are not logged here, while restore and listing pass straight through.
''' </summary>
Public Class BackupViewModel
    Private ReadOnly _repo As New BackupRepository()

    Public Function Backup(filePath As String, Optional backupType As Integer = 1, Optional notes As String = Nothing) As Boolean
        Dim success = _repo.CreateBackup(filePath)
        If success Then _repo.LogBackup(filePath, backupType, notes)
        Return success
    End Function

    Public Function Restore(filePath As String) As Boolean
        Return _repo.RestoreBackup(filePath)
    End Function

    Public Function GetBackupLogs(Optional topCount As Integer? = Nothing) As DataTable
        Return _repo.GetAllBackupLogs(topCount)
    End Function
End Class
