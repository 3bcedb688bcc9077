Imports System.IO
Imports System.Reflection

<Collection("App")>
Public Class AdminTests

    Private Shared Function Task(title As String) As DataRow
        Return New TaskViewModel().GetTasksTable().AsEnumerable().FirstOrDefault(Function(r) r("TITLE").ToString() = title)
    End Function

    Private Shared Sub Raise(target As Object, method As String, args As EventArgs)
        target.GetType().GetMethod(method, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(target, {args})
    End Sub

    <Fact>
    Public Sub TaskAddedEditedSwitchedOffAndDeleted()
        Ui.LogInAsAdmin()
        Dim tag = Guid.NewGuid().ToString("N").Substring(0, 8)
        MainMenu.Open(Function() MainMenu.Main().BTN_TASK,
                       Sub(f)
                           Dim t = DirectCast(f, frmTask)
                           t.BTN_SAVE.PerformClick()
                           Assert.Equal("يرجى إدخال عنوان المهمة", Ui.LastMessage())
                           t.TXT_TITLE.Text = "Pay rent " & tag
                           t.TXT_REMINDER_DATE.Value = Date.Today.AddDays(-1)
                           t.CHK_IS_REPEATED.Checked = True
                           t.COMBO_REPEAT_TYPE.SelectedValue = 3
                           t.BTN_SAVE.PerformClick()
                           Dim code = CInt(Task("Pay rent " & tag)("TASK_CODE"))
                           Dim row = t.DataGridResult.Rows.Cast(Of DataGridViewRow)().First(Function(r) CInt(r.Cells("TASK_CODE").Value) = code)
                           Raise(t.DataGridResult, "OnCellClick", New DataGridViewCellEventArgs(0, row.Index))
                           t.TXT_TITLE.Text = "Pay the rent " & tag
                           t.BTN_SAVE.PerformClick()
                           Assert.Null(Task("Pay rent " & tag))
                           Assert.Contains(New TaskViewModel().GetDueTasksAsTable().AsEnumerable(), Function(r) CInt(r("TASK_CODE")) = code)
                           row = t.DataGridResult.Rows.Cast(Of DataGridViewRow)().First(Function(r) CInt(r.Cells("TASK_CODE").Value) = code)
                           row.Cells("IS_ACTIVE").Value = False
                           Assert.DoesNotContain(New TaskViewModel().GetDueTasksAsTable().AsEnumerable(), Function(r) CInt(r("TASK_CODE")) = code)
                           Raise(t.DataGridResult, "OnCellMouseClick", New DataGridViewCellMouseEventArgs(0, row.Index, 1, 1, New MouseEventArgs(MouseButtons.Right, 1, 1, 1, 0)))
                           t.CTX_DELETE_TASK.PerformClick()
                       End Sub)
        Assert.Equal("تم حذف المهمة بنجاح.", Ui.LastMessage())
        Assert.Null(Task("Pay the rent " & tag))
    End Sub

    <Fact>
    Public Sub DueTasksShownAtStartAndDoneMovesTheNextDate()
        Ui.LogInAsAdmin()
        Dim tag = Guid.NewGuid().ToString("N").Substring(0, 8)
        Call New TaskViewModel().AddTask(New TaskModel With {.TITLE = "Weekly " & tag, .DESCRIPTION = "", .REMINDER_DATE = Date.Today.AddDays(-2), .IS_REPEATED = True, .REPEAT_TYPE = 2, .IS_ACTIVE = True})
        Dim code = CInt(Task("Weekly " & tag)("TASK_CODE"))
        Ui.Run(Sub()
                   If Not MainMenu.Main().Visible Then MainMenu.Main().Show()
                   MainMenu.Main().GetType().GetMethod("ShowDueTasksNotification", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(MainMenu.Main(), Nothing)
                   Assert.Contains("مهمة مستحقة اليوم", Ui.LastMessage())
                   MainMenu.Click(MainMenu.Main().BTN_NOTIFICATION)
                   Dim reminders = Global.CashManager.My.MyProject.Forms.frmTaskReminders
                   Dim row = reminders.DataGridResult.Rows.Cast(Of DataGridViewRow)().First(Function(r) CInt(r.Cells("TASK_CODE").Value) = code)
                   Raise(reminders.DataGridResult, "OnCellClick", New DataGridViewCellEventArgs(reminders.DataGridResult.Columns("Execute").Index, row.Index))
                   Assert.Equal("تم تنفيذ المهمة وتحديث تاريخ التذكير القادم.", Ui.LastMessage())
                   reminders.Close()
               End Sub)
        Assert.Equal(Date.Today.AddDays(7), CDate(Task("Weekly " & tag)("REMINDER_DATE")))
        Assert.DoesNotContain(New TaskViewModel().GetDueTasksAsTable().AsEnumerable(), Function(r) CInt(r("TASK_CODE")) = code)
    End Sub

    <Fact>
    Public Sub BackupThenRestoreBringsTheDataBackAndLogsIt()
        Ui.LogInAsAdmin()
        Dim tag = Guid.NewGuid().ToString("N").Substring(0, 8)
        Dim file = Path.Combine(Path.GetTempPath(), "CashManagerDB_Backup_" & tag & ".bak")
        Dim stores As New StoreViewModel()
        stores.LoadStores()
        Ui.Run(Sub() stores.AddNewStore(New StoreModel With {.StoreName = "Kept " & tag}))
        MainMenu.Open(Function() MainMenu.Main().BTN_BACKUP,
                       Sub(f)
                           Dim b = DirectCast(f, frmBackupRestore)
                           b.TXT_MANUAL_NOTES.Text = "before " & tag
                           ' What btnBackup_Click does once the save dialog returns the file.
                           Assert.True(New BackupViewModel().Backup(file, 1, b.TXT_MANUAL_NOTES.Text))
                       End Sub)
        Assert.True(New FileInfo(file).Length > 0)
        Assert.Contains(New BackupViewModel().GetBackupLogs().AsEnumerable(), Function(r) r("NOTES").ToString() = "before " & tag AndAlso r("FILE_PATH").ToString() = file)
        Ui.Run(Sub() stores.AddNewStore(New StoreModel With {.StoreName = "Later " & tag}))
        Dim restored As Boolean
        Ui.Run(Sub() restored = New BackupViewModel().Restore(file))
        Assert.True(restored)
        Dim names = New StoreRepository().GetStores().AsEnumerable().Select(Function(r) r("STORE_NAME").ToString()).ToList()
        Assert.Contains("Kept " & tag, names)
        Assert.DoesNotContain("Later " & tag, names)
    End Sub

    <Fact>
    Public Sub AutomaticBackupSettingsSavedAndTheLogShown()
        Ui.LogInAsAdmin()
        Dim tag = Guid.NewGuid().ToString("N").Substring(0, 8)
        Dim folder = Path.Combine(Path.GetTempPath(), "auto-" & tag)
        Directory.CreateDirectory(folder)
        MainMenu.Open(Function() MainMenu.Main().BTN_BACKUP,
                       Sub(f)
                           Dim b = DirectCast(f, frmBackupRestore)
                           b.COMBO_BACKUP_TYPE.SelectedValue = 2
                           b.TXT_AUTO_BACKUP_PATH.Text = ""
                           b.btnSaveAutoBackupSetting.PerformClick()
                           Assert.Equal("يرجى تحديد مسار لحفظ النسخة الاحتياطية التلقائية.", Ui.LastMessage())
                           b.TXT_AUTO_BACKUP_PATH.Text = folder
                           b.btnSaveAutoBackupSetting.PerformClick()
                       End Sub)
        Assert.True(Global.CashManager.My.MySettings.Default.BACKUP_AUTO_ENABLED)
        MainMenu.Open(Function() MainMenu.Main().BTN_BACKUP,
                       Sub(f)
                           Dim b = DirectCast(f, frmBackupRestore)
                           Assert.Equal(folder, b.TXT_AUTO_BACKUP_PATH.Text)
                           Assert.Equal(2, CInt(b.COMBO_BACKUP_TYPE.SelectedValue))
                       End Sub)
    End Sub

    <Fact>
    Public Sub AppSettingsAndLabelTemplateSavedAndShownOnReopening()
        Dim tag = Guid.NewGuid().ToString("N").Substring(0, 8)
        MainMenu.Open(Function() MainMenu.Main().BTN_CONFIG,
                      Sub(f)
                          Dim c = DirectCast(f, frmConfigurationApp)
                          c.TXT_SAHB_CASH.Text = "7"
                          c.TXT_SYSTEM_NAME.Text = "Shop " & tag
                          c.numW.Value = 50D
                          Assert.Equal(400, c.picPreview.Image.Width)
                          c.cmbKind.SelectedItem = "QrCode"
                          c.btnSave.PerformClick()
                      End Sub)
        Assert.Equal("تم حفظ الاعدادات بنجاح", Ui.LastMessage())
        Global.CashManager.My.MySettings.Default.Reload()
        Assert.Equal(BcKind.QrCode, SettingsService.LoadSettings().DefaultTemplate.Kind)
        MainMenu.Open(Function() MainMenu.Main().BTN_CONFIG,
                      Sub(f)
                          Dim c = DirectCast(f, frmConfigurationApp)
                          Assert.Equal("7", c.TXT_SAHB_CASH.Text)
                          Assert.Equal("Shop " & tag, c.TXT_SYSTEM_NAME.Text)
                          Assert.Equal(50D, c.numW.Value)
                          Assert.Equal("QrCode", c.cmbKind.SelectedItem)
                          Assert.Equal(400, c.picPreview.Image.Width)
                      End Sub)
    End Sub

    <Fact>
    Public Sub WhatsAppGroupChosenAsTheDefault()
        Dim group = "120363" & New Random().Next(100000, 999999) & "@g.us"
        Try
            Ui.Run(Sub()
                       Ui.LogInAsAdmin()
                       If Not MainMenu.Main().Visible Then MainMenu.Main().Show()
                       MainMenu.Click(MainMenu.Main().BTN_WHATSAPP)
                   End Sub)
            DirectCast(WhatsAppSession.DriverField.GetValue(Nothing), OpenQA.Selenium.IJavaScriptExecutor).ExecuteScript("await WPP.chat.sendTextMessage(arguments[0], 'hi', {createChat: true});", group)
            MainMenu.Open(Function() MainMenu.Main().BTN_CONFIG,
                          Sub(f)
                              Dim c = DirectCast(f, frmConfigurationApp)
                              MainMenu.Click(c.BTN_LOAD_GROUPS)
                              c.COMBO_GROUPS.SelectedValue = group
                              Assert.Equal(group, c.TXT_GROUP_ID.Text)
                              c.btnSave.PerformClick()
                          End Sub)
        Finally
            WhatsAppSession.Quit()
        End Try
        Assert.Equal(group, Global.CashManager.My.MySettings.Default.DefaultGroupId)
    End Sub

    <Fact>
    Public Sub StoresAddedRenamedAndDeleted()
        Ui.LogInAsAdmin()
        Dim tag = Guid.NewGuid().ToString("N").Substring(0, 8)
        MainMenu.Open(Function() MainMenu.Main().BTN_STORES,
                       Sub(f)
                           Dim s = DirectCast(f, frmStore)
                           s.BTN_ADD.PerformClick()
                           Assert.Equal("يرجى إدخال اسم المخزن.", Ui.LastMessage())
                           s.TXT_STORE_NAME.Text = "Store " & tag
                           s.BTN_ADD.PerformClick()
                           MainMenu.DoubleClick(s, s.DataGridResult, MainMenu.RowOf(s.DataGridResult, s.DataGridResult.Columns(0).Name, "Store " & tag))
                           s.TXT_STORE_NAME.Text = "Depot " & tag
                           s.BTN_UPDATE.PerformClick()
                           Assert.Contains(s.DataGridResult.Rows.Cast(Of DataGridViewRow)(), Function(r) r.Cells(0).Value.ToString() = "Depot " & tag)
                           MainMenu.DoubleClick(s, s.DataGridResult, MainMenu.RowOf(s.DataGridResult, s.DataGridResult.Columns(0).Name, "Depot " & tag))
                           s.BTN_DELETE.PerformClick()
                       End Sub)
        Assert.DoesNotContain(New StoreRepository().GetStores().AsEnumerable(), Function(r) r("STORE_NAME").ToString().EndsWith(tag))
    End Sub
End Class
