' Lets the user choose and save an automatic backup type and folder in the application settings,
' take a manual backup to a chosen file, restore the database from a chosen backup file, and view
' the backup log in a grid. The form's single BackupViewModel instance performs every backup,
' restore and log query. After a successful backup or restore, the log grid is reloaded. Grid
' styling is applied once on load, and date formatting runs per cell through the CellFormatting
' event.
Imports System.Data.SqlClient
Imports CashManager.BackupViewModel

Public Class frmBackupRestore
    Private ReadOnly _backupViewModel As New BackupViewModel()

    Private Sub frmBackupRestore_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The combo box is filled before its SelectedValue is set from settings, so the saved code
        ' has an item to match.
        Mcontrol.FillComboBox(COMBO_BACKUP_TYPE, "BACKUP_TYPE", "BACKUP_TYPE_NAME", "BACKUP_TYPE_CODE", "")
        COMBO_BACKUP_TYPE.SelectedValue = My.Settings.BACKUP_TYPE
        TXT_AUTO_BACKUP_PATH.Text = My.Settings.BACKUP_PATH
        ApplyGridFormatting(DataGridResult)
        LoadBackupLogs()
    End Sub

    Private Sub btnBrowseBackupPath_Click(sender As Object, e As EventArgs) Handles btnBrowseBackupPath.Click
        Dim fbd As New FolderBrowserDialog
        fbd.Description = "اختر مجلد لحفظ النسخ الاحتياطية التلقائية"
        If fbd.ShowDialog() = DialogResult.OK Then
            TXT_AUTO_BACKUP_PATH.Text = fbd.SelectedPath
        End If
    End Sub


    Private Sub btnSaveAutoBackupSetting_Click(sender As Object, e As EventArgs) Handles btnSaveAutoBackupSetting.Click
        ' If nothing is selected, Convert.ToInt32(Nothing) gives 0, which counts as a non-manual
        ' type and so requires a path.
        Dim backupType As Integer = Convert.ToInt32(COMBO_BACKUP_TYPE.SelectedValue)
        ' Only type 1 may be saved with an empty path. Any other type is rejected until a folder
        ' is given.
        If backupType <> 1 AndAlso TXT_AUTO_BACKUP_PATH.Text.Trim() = "" Then
            MessageBox.Show("يرجى تحديد مسار لحفظ النسخة الاحتياطية التلقائية.", "تنبيه", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If
        My.Settings.BACKUP_TYPE = backupType
        My.Settings.BACKUP_PATH = TXT_AUTO_BACKUP_PATH.Text.Trim()
        '1: يدويا
        My.Settings.BACKUP_AUTO_ENABLED = (backupType <> 1)
        My.Settings.Save()

        MessageBox.Show("تم حفظ إعدادات النسخ الاحتياطي بنجاح.", "تم", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub
    Private Sub BTN_CLOSE_Click(sender As Object, e As EventArgs) Handles BTN_CLOSE.Click
        Me.Close()
    End Sub

    Private Sub btnBackup_Click(sender As Object, e As EventArgs) Handles btnBackup.Click
        Dim saveFileDialog As New SaveFileDialog()
        saveFileDialog.Filter = "Backup Files (*.bak)|*.bak"
        saveFileDialog.Title = "حفظ النسخة الاحتياطية"
        ' The timestamp in the default name keeps repeated backups from overwriting each other.
        ' The dialog's filter supplies the .bak extension.
        saveFileDialog.FileName = $"CashManagerDB_Backup_{DateTime.Now:yyyy_MM_dd_HHmmss}"

        If saveFileDialog.ShowDialog() = DialogResult.OK Then
            Dim backupPath As String = saveFileDialog.FileName
            Dim backupNotes As String = TXT_MANUAL_NOTES.Text.Trim()
            ' Type code 1 is passed here, the same code the settings handler treats as manual.
            Dim success As Boolean = _backupViewModel.Backup(backupPath, 1, backupNotes)
            If success Then
                MessageHelper.ShowSuccess("تم أخذ النسخة الاحتياطية بنجاح", "عملية ناجحه")
                LoadBackupLogs()
                ' Notes are cleared only on success, so a failed attempt can be retried with the
                ' same text.
                TXT_MANUAL_NOTES.Text = ""
            Else
                MessageHelper.ShowError("فشل في أخذ النسخة الاحتياطية", "خطأ")
            End If
        End If
    End Sub
    Private Sub btnRestore_Click(sender As Object, e As EventArgs) Handles btnRestore.Click
        Dim openFileDialog As New OpenFileDialog()
        openFileDialog.Filter = "Backup Files (*.bak)|*.bak"
        openFileDialog.Title = "اختيار ملف النسخة الاحتياطية"

        If openFileDialog.ShowDialog() = DialogResult.OK Then
            Dim restorePath As String = openFileDialog.FileName
            ' The restore runs only after an explicit Yes, because it replaces the current data.
            Dim confirm = MessageBox.Show("هل أنت متأكد من استعادة النسخة الاحتياطية؟ سيتم فقد البيانات الحالية!", "تأكيد", MessageBoxButtons.YesNo, MessageBoxIcon.Warning)
            If confirm = DialogResult.Yes Then
                Dim success As Boolean = _backupViewModel.Restore(restorePath)
                If success Then
                    MessageHelper.ShowSuccess("تم استعادة النسخة الاحتياطية بنجاح", "عملية ناجحه")
                    ' The log is reloaded after restore so the grid shows what the restored
                    ' database now holds.
                    LoadBackupLogs()
                Else
                    MessageHelper.ShowError("فشل في استعادة النسخة الاحتياطية", "خطأ")
                End If
            End If
        End If
    End Sub

    Private Sub LoadBackupLogs()
        Dim dt = _backupViewModel.GetBackupLogs(Nothing)
        DataGridResult.DataSource = dt

        ' Columns are renamed only when the data source produced columns. Each of these names must
        ' exist, and only BACKUP_TYPE is checked before use.
        If DataGridResult.Columns.Count > 0 Then
            DataGridResult.Columns("ID").HeaderText = "م"
            DataGridResult.Columns("FILE_PATH").HeaderText = "مسار النسخة"
            DataGridResult.Columns("NOTES").HeaderText = "ملاحظات"
            DataGridResult.Columns("CREATED_AT").HeaderText = "تاريخ النسخ"
            DataGridResult.Columns("BACKUP_TYPE_NAME").HeaderText = "نوع النسخة"
            If DataGridResult.Columns.Contains("BACKUP_TYPE") Then
                DataGridResult.Columns("BACKUP_TYPE").Visible = False
            End If
        End If
    End Sub
    Private Sub DataGridBackupLogs_CellFormatting(sender As Object, e As DataGridViewCellFormattingEventArgs) Handles DataGridResult.CellFormatting
        ' A RowIndex of -1 is the header row, which is skipped.
        If e.RowIndex >= 0 AndAlso DataGridResult.Columns(e.ColumnIndex).Name = "CREATED_AT" Then
            If e.Value IsNot Nothing AndAlso Not IsDBNull(e.Value) Then
                Dim parsedDate As DateTime
                ' تحقق إذا كانت القيمة يمكن تحويلها إلى تاريخ
                If DateTime.TryParse(e.Value.ToString(), parsedDate) Then
                    ' إذا كانت صحيحة، عدل التنسيق
                    e.Value = parsedDate.ToString("yyyy-MM-dd hh:mm tt")
                    e.FormattingApplied = True
                End If
            End If
        End If
    End Sub

    Private Sub ApplyGridFormatting(grid As DataGridView)
        With grid
            .CellBorderStyle = DataGridViewCellBorderStyle.[Single]
            .Font = New Font("Arial", 10, FontStyle.Bold)
            .RowTemplate.Height = 35
            .GridColor = Color.Black
            ' Header visual styles are disabled so the grid's own styling takes effect instead of
            ' the system theme.
            .EnableHeadersVisualStyles = False
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
        End With
    End Sub

End Class
