' Decides from saved settings whether an automatic backup is due and, if so, writes a timestamped
' .bak file into the configured folder through BackupViewModel. The last-backup time is saved only
' after a successful backup, so a failed run is retried on the next call. Errors go to a message
' box and are not passed to the caller.
Imports System.IO
Module BackupHelper

    ' ==========================
    ' التحقق من تنفيذ النسخ الاحتياطي التلقائي وتنفيذه عند الحاجة
    ' ==========================
    Public Sub CheckAndRunAutoBackup()
        Try
            If Not My.Settings.BACKUP_AUTO_ENABLED Then Exit Sub

            Dim backupType As Integer = My.Settings.BACKUP_TYPE
            Dim lastDate As DateTime = My.Settings.BACKUP_LAST_DATE
            Dim nowDate As DateTime = DateTime.Now.Date
            Dim shouldBackup As Boolean = False

            ' An unset date means no backup has been made yet, so one runs whatever the backup
            ' type.
            If lastDate = DateTime.MinValue Then
                ' أول مرة نقوم بعمل نسخة احتياطية
                shouldBackup = True
            Else
                ' Other type values, such as 1, never trigger a backup after the first one.
                Select Case backupType
                    Case 2 ' يومي
                        If lastDate.Date <> nowDate Then shouldBackup = True
                    Case 3 ' أسبوعي
                        ' A gap of 6 days waits; a gap of 7 or more days triggers.
                        If (nowDate - lastDate.Date).TotalDays >= 7 Then shouldBackup = True
                    Case 4 ' شهري
                        ' Compares calendar months, so the last day of one month followed by the
                        ' next day triggers.
                        If lastDate.Month <> nowDate.Month OrElse lastDate.Year <> nowDate.Year Then shouldBackup = True
                End Select
            End If

            If shouldBackup Then
                Dim backupName As String = $"CashManagerDB_AutoBackup_{Now:yyyy_MM_dd_HHmmss}.bak"
                Dim fullPath As String = Path.Combine(My.Settings.BACKUP_PATH, backupName)

                Dim vm As New BackupViewModel()
                If vm.Backup(fullPath, backupType, "نسخة تلقائية") Then
                    My.Settings.BACKUP_LAST_DATE = DateTime.Now
                    My.Settings.Save()
                End If
            End If

        Catch ex As Exception
            MessageBox.Show("حدث خطأ أثناء تنفيذ النسخ الاحتياطي التلقائي: " & ex.Message, "خطأ", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

End Module
