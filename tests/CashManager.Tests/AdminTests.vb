''' <summary>
''' Drives the administration screens through their real forms: tasks and due reminders, backup and
''' restore, automatic-backup settings, application and label settings, the WhatsApp default group,
''' users with limited permissions, and stores. Each test opens a screen through MainMenu.Open and
''' works its controls, either with PerformClick or by calling protected grid handlers through
''' reflection. It then checks the outcome against fresh reads from view models, repositories or
''' saved settings rather than against what the form shows. Test data carries an eight-character tag
''' cut from a new GUID, so names stay apart from rows left by other runs. Tests that change
''' persisted settings run inside KeepingSettings, which restores and saves the named values even
''' when an assertion fails.
''' </summary>
<Collection("App")>
Public Class AdminTests

    ''' <summary>
    ''' Reads the whole task table again through a new TaskViewModel and returns the first row whose
    ''' TITLE matches, or Nothing when no row does. Because every call is a fresh read, tests can
    ''' use Nothing to prove that a rename or delete reached the database.
    ''' </summary>
    Private Shared Function Task(title As String) As DataRow
        Return New TaskViewModel().GetTasksTable().AsEnumerable().FirstOrDefault(Function(r) r("TITLE").ToString() = title)
    End Function

    ''' <summary>
    ''' Calls the named non-public instance method with args as its only argument. Here it calls
    ''' DataGridView's protected OnCellClick and OnCellMouseClick, so the grid raises its events and
    ''' the form's handlers run as they would for a real click. A wrong name makes GetMethod return
    ''' Nothing, and the Invoke call on it then throws.
    ''' </summary>
    Private Shared Sub Raise(target As Object, method As String, args As EventArgs)
        target.GetType().GetMethod(method, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(target, {args})
    End Sub

    ''' <summary>Runs work, then puts the named settings back (the screens save them to disk).</summary>
    Private Shared Sub KeepingSettings(names As String(), work As Action)
        ' The snapshot is taken before work runs, so the values written back are exactly the ones
        ' that were there, whatever the screens save meanwhile.
        Dim settings = Global.CashManager.My.MySettings.Default
        Dim old = names.ToDictionary(Function(n) n, Function(n) settings(n))
        Try
            work()
        Finally
            ' Restoring in Finally leaves the settings as they were even when an assertion inside
            ' work fails. Save is needed because the screens already wrote the changed values to
            ' disk.
            For Each n In names : settings(n) = old(n) : Next
            settings.Save()
        End Try
    End Sub

    <Fact>
    Public Sub TaskAddedEditedSwitchedOffAndDeleted()
        Ui.LogInAsAdmin()
        ' Eight hex characters of a new GUID make the title unique, so Task() can only find this
        ' run's row.
        Dim tag = Guid.NewGuid().ToString("N").Substring(0, 8)
        MainMenu.Open(Function() MainMenu.Main().BTN_TASK,
                      Sub(f)
                          Dim t = DirectCast(f, frmTask)
                          ' Saving with an empty title must be refused with the validation
                          ' message, before any task exists.
                          t.BTN_SAVE.PerformClick()
                          Assert.Equal("يرجى إدخال عنوان المهمة", Ui.LastMessage())
                          t.TXT_TITLE.Text = "Pay rent " & tag
                          ' A reminder dated yesterday makes the task due. Repeat value 3 is
                          ' expected to read back as the name Monthly.
                          t.TXT_REMINDER_DATE.Value = Date.Today.AddDays(-1)
                          t.CHK_IS_REPEATED.Checked = True
                          t.COMBO_REPEAT_TYPE.SelectedValue = 3
                          t.BTN_SAVE.PerformClick()
                          ' The code comes from the database. Clicking its grid row then loads the
                          ' task into the form, so the next save edits it instead of adding
                          ' another.
                          Dim code = CInt(Task("Pay rent " & tag)("TASK_CODE"))
                          Dim row = MainMenu.RowOf(t.DataGridResult, "TASK_CODE", code)
                          Raise(t.DataGridResult, "OnCellClick", New DataGridViewCellEventArgs(0, row.Index))
                          t.TXT_TITLE.Text = "Pay the rent " & tag
                          t.BTN_SAVE.PerformClick()
                          ' The old title is gone and the new one is present, which shows the save
                          ' updated the same task rather than inserting a second one.
                          Assert.Null(Task("Pay rent " & tag))
                          Assert.True(CBool(Task("Pay the rent " & tag)("IS_REPEATED")))
                          Assert.Equal("Monthly", Task("Pay the rent " & tag)("REPEAT_TYPE"))
                          Assert.Contains(New TaskViewModel().GetDueTasksAsTable().AsEnumerable(), Function(r) CInt(r("TASK_CODE")) = code)
                          row = MainMenu.RowOf(t.DataGridResult, "TASK_CODE", code)
                          ' Only the grid cell is changed here. The due list read next is fresh,
                          ' so for the task to drop out, the edit must reach the database straight
                          ' from the cell.
                          row.Cells("IS_ACTIVE").Value = False
                          Assert.DoesNotContain(New TaskViewModel().GetDueTasksAsTable().AsEnumerable(), Function(r) CInt(r("TASK_CODE")) = code)
                          ' A right-click on the row comes before the context-menu delete, as a
                          ' user would do it.
                          Raise(t.DataGridResult, "OnCellMouseClick", New DataGridViewCellMouseEventArgs(0, row.Index, 1, 1, New MouseEventArgs(MouseButtons.Right, 1, 1, 1, 0)))
                          t.CTX_DELETE_TASK.PerformClick()
                      End Sub)
        ' This is checked after Open returns, once the screen has closed.
        Assert.Equal("تم حذف المهمة بنجاح.", Ui.LastMessage())
        Assert.Null(Task("Pay the rent " & tag))
    End Sub

    <Fact>
    Public Sub DueTasksShownAtStartAndDoneMovesTheNextDate()
        Ui.LogInAsAdmin()
        Dim tag = Guid.NewGuid().ToString("N").Substring(0, 8)
        ' The task is added directly through TaskViewModel, with repeat type 2 and a date two days
        ' past, so it is due when the start-up notice runs.
        Call New TaskViewModel().AddTask(New TaskModel With {.TITLE = "Weekly " & tag, .DESCRIPTION = "", .REMINDER_DATE = Date.Today.AddDays(-2), .IS_REPEATED = True, .REPEAT_TYPE = 2, .IS_ACTIVE = True})
        Dim code = CInt(Task("Weekly " & tag)("TASK_CODE"))
        Ui.Run(Sub()
                   ' The main form must be showing before its private start-up notification method
                   ' is called by reflection.
                   If Not MainMenu.Main().Visible Then MainMenu.Main().Show()
                   MainMenu.Main().GetType().GetMethod("ShowDueTasksNotification", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(MainMenu.Main(), Nothing)
                   Assert.Contains("مهمة مستحقة اليوم", Ui.LastMessage())
                   MainMenu.Click(MainMenu.Main().BTN_NOTIFICATION)
                   Dim reminders = Global.CashManager.My.MyProject.Forms.frmTaskReminders
                   Dim row = MainMenu.RowOf(reminders.DataGridResult, "TASK_CODE", code)
                   ' The click goes to the Execute column cell of this task's row, which runs the
                   ' done action.
                   Raise(reminders.DataGridResult, "OnCellClick", New DataGridViewCellEventArgs(reminders.DataGridResult.Columns("Execute").Index, row.Index))
                   Assert.Equal("تم تنفيذ المهمة وتحديث تاريخ التذكير القادم.", Ui.LastMessage())
                   reminders.Close()
               End Sub)
        ' The new date counts from today, not from the old date: the reminder was today − 2, and
        ' the expected date is today + 7 rather than today + 5.
        Assert.Equal(Date.Today.AddDays(7), CDate(Task("Weekly " & tag)("REMINDER_DATE")))
        Assert.DoesNotContain(New TaskViewModel().GetDueTasksAsTable().AsEnumerable(), Function(r) CInt(r("TASK_CODE")) = code)
    End Sub

    ''' <summary>Types the file name into the file dialog and confirms it, as a user would.</summary>
    Private Shared Sub ChooseFile(dialog As Form, file As String)
        Dim all = New List(Of Control)
        ' Walks the dialog's whole control tree depth first, because the file-name box and the
        ' buttons sit inside nested containers.
        Dim walk As Action(Of Control) = Sub(c)
                                             all.Add(c)
                                             For Each child As Control In c.Controls : walk(child) : Next
                                         End Sub
        walk(dialog)
        ' The first editable (DropDown style) combo box is taken as the file-name field. First
        ' throws when the dialog has none.
        all.OfType(Of ComboBox)().First(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown).Text = file
        ' Mnemonic ampersands are removed before comparing, so "&Save" matches "Save". Save covers
        ' the backup dialog and Open covers the restore dialog.
        all.OfType(Of Button)().First(Function(b) b.Text.Replace("&", "") = "Save" OrElse b.Text.Replace("&", "") = "Open").PerformClick()
    End Sub

    <Fact>
    Public Sub BackupThenRestoreBringsTheDataBackAndLogsIt()
        Ui.LogInAsAdmin()
        Dim tag = Guid.NewGuid().ToString("N").Substring(0, 8)
        ' The backup goes to a tag-named file in the temp folder, so the restore below reads
        ' exactly this run's backup.
        Dim file = Path.Combine(Path.GetTempPath(), "CashManagerDB_Backup_" & tag & ".bak")
        Dim stores As New StoreViewModel()
        stores.LoadStores()
        ' "Kept" is added before the backup and "Later" after it. After the restore, only "Kept"
        ' should remain.
        Ui.Run(Sub() stores.AddNewStore(New StoreModel With {.StoreName = "Kept " & tag}))
        MainMenu.Open(Function() MainMenu.Main().BTN_BACKUP,
                      Sub(f)
                          Dim b = DirectCast(f, frmBackupRestore)
                          b.TXT_MANUAL_NOTES.Text = "before " & tag
                          b.btnBackup.PerformClick()
                          Assert.NotNull(MainMenu.RowOf(b.DataGridResult, "NOTES", "before " & tag))
                      End Sub,
                      Sub(d) ChooseFile(d, file))
        ' A non-empty file plus a log row pairing the notes with this exact path show that the
        ' backup was both written and logged.
        Assert.True(New FileInfo(file).Length > 0)
        Assert.Contains(New BackupViewModel().GetBackupLogs().AsEnumerable(), Function(r) r("NOTES").ToString() = "before " & tag AndAlso r("FILE_PATH").ToString() = file)
        Ui.Run(Sub() stores.AddNewStore(New StoreModel With {.StoreName = "Later " & tag}))
        ' Restoring from the same file should roll the stores back to their state at backup time.
        MainMenu.Open(Function() MainMenu.Main().BTN_BACKUP, Sub(f) DirectCast(f, frmBackupRestore).btnRestore.PerformClick(), Sub(d) ChooseFile(d, file))
        Assert.Equal("تم استعادة النسخة الاحتياطية بنجاح", Ui.LastMessage())
        Dim names = New StoreRepository().GetStores().AsEnumerable().Select(Function(r) r("STORE_NAME").ToString()).ToList()
        Assert.Contains("Kept " & tag, names)
        Assert.DoesNotContain("Later " & tag, names)
    End Sub

    <Fact>
    Public Sub AutomaticBackupSettingsSavedAndShownAgain()
        ' A new folder that really exists, so the path given to the screen is valid.
        Dim folder = Path.Combine(Path.GetTempPath(), "auto-" & Guid.NewGuid().ToString("N").Substring(0, 8))
        Directory.CreateDirectory(folder)
        ' All three settings the screen saves are restored afterwards.
        KeepingSettings({"BACKUP_TYPE", "BACKUP_PATH", "BACKUP_AUTO_ENABLED"},
                        Sub()
                            MainMenu.Open(Function() MainMenu.Main().BTN_BACKUP,
                                          Sub(f)
                                              Dim b = DirectCast(f, frmBackupRestore)
                                              ' Type 2 with an empty path must be refused before
                                              ' anything is saved.
                                              b.COMBO_BACKUP_TYPE.SelectedValue = 2
                                              b.TXT_AUTO_BACKUP_PATH.Text = ""
                                              b.btnSaveAutoBackupSetting.PerformClick()
                                              Assert.Equal("يرجى تحديد مسار لحفظ النسخة الاحتياطية التلقائية.", Ui.LastMessage())
                                              b.TXT_AUTO_BACKUP_PATH.Text = folder
                                              b.btnSaveAutoBackupSetting.PerformClick()
                                          End Sub)
                            ' The enabled flag is read from the settings after the screen has
                            ' closed.
                            Assert.True(Global.CashManager.My.MySettings.Default.BACKUP_AUTO_ENABLED)
                            ' Reopening the screen shows that it loads the saved path and type
                            ' back into its controls.
                            MainMenu.Open(Function() MainMenu.Main().BTN_BACKUP,
                                          Sub(f)
                                              Dim b = DirectCast(f, frmBackupRestore)
                                              Assert.Equal(folder, b.TXT_AUTO_BACKUP_PATH.Text)
                                              Assert.Equal(2, CInt(b.COMBO_BACKUP_TYPE.SelectedValue))
                                          End Sub)
                        End Sub)
    End Sub

    <Fact>
    Public Sub AppSettingsAndLabelTemplateSavedAndShownOnReopening()
        Dim tag = Guid.NewGuid().ToString("N").Substring(0, 8)
        ' The label template is saved through SettingsService and not through KeepingSettings, so
        ' it is captured here and written back at the end.
        Dim oldLabels = SettingsService.LoadSettings()
        KeepingSettings({"SystemMessage"},
                        Sub()
                            MainMenu.Open(Function() MainMenu.Main().BTN_CONFIG,
                                          Sub(f)
                                              Dim c = DirectCast(f, frmConfigurationApp)
                                              c.TXT_REPORT_MESSAGE.Text = "Thanks " & tag
                                              c.numW.Value = 50D
                                              ' With width 50 set, the preview image is expected
                                              ' to be 400 pixels wide, and the same again on
                                              ' reopening.
                                              Assert.Equal(400, c.picPreview.Image.Width)
                                              c.cmbKind.SelectedItem = "QrCode"
                                              c.btnSave.PerformClick()
                                          End Sub)
                            Assert.Equal("تم حفظ الاعدادات بنجاح", Ui.LastMessage())
                            ' Reload drops the in-memory values, so what follows reads what was
                            ' actually saved.
                            Global.CashManager.My.MySettings.Default.Reload()
                            Assert.Equal(BcKind.QrCode, SettingsService.LoadSettings().DefaultTemplate.Kind)
                            MainMenu.Open(Function() MainMenu.Main().BTN_CONFIG,
                                          Sub(f)
                                              Dim c = DirectCast(f, frmConfigurationApp)
                                              Assert.Equal("Thanks " & tag, c.TXT_REPORT_MESSAGE.Text)
                                              Assert.Equal(50D, c.numW.Value)
                                              Assert.Equal("QrCode", c.cmbKind.SelectedItem)
                                              Assert.Equal(400, c.picPreview.Image.Width)
                                          End Sub)
                            SettingsService.SaveSettings(oldLabels)
                        End Sub)
    End Sub

    <Fact>
    Public Sub WhatsAppGroupChosenAsTheDefault()
        ' A random six-digit number inside a fixed group-id pattern keeps each run's group
        ' distinct.
        Dim group = "120363" & New Random().Next(100000, 999999) & "@g.us"
        KeepingSettings({"DefaultGroupId"},
                        Sub()
                            Try
                                Ui.Run(Sub()
                                           Ui.LogInAsAdmin()
                                           If Not MainMenu.Main().Visible Then MainMenu.Main().Show()
                                           MainMenu.Click(MainMenu.Main().BTN_WHATSAPP)
                                       End Sub)
                                ' A script run through the session's driver sends a message to the
                                ' group with createChat, so the group exists before the
                                ' configuration screen loads its group list.
                                DirectCast(WhatsAppSession.DriverField.GetValue(Nothing), OpenQA.Selenium.IJavaScriptExecutor).ExecuteScript("await WPP.chat.sendTextMessage(arguments[0], 'hi', {createChat: true});", group)
                                MainMenu.Open(Function() MainMenu.Main().BTN_CONFIG,
                                              Sub(f)
                                                  Dim c = DirectCast(f, frmConfigurationApp)
                                                  MainMenu.Click(c.BTN_LOAD_GROUPS)
                                                  c.COMBO_GROUPS.SelectedValue = group
                                                  ' Picking a group in the combo is expected to copy
                                                  ' its id into TXT_GROUP_ID.
                                                  Assert.Equal(group, c.TXT_GROUP_ID.Text)
                                                  c.btnSave.PerformClick()
                                              End Sub)
                            Finally
                                ' Quit runs in Finally, so the browser session ends even when a
                                ' step fails.
                                WhatsAppSession.Quit()
                            End Try
                            ' This is checked before KeepingSettings puts the old value back.
                            Assert.Equal(group, Global.CashManager.My.MySettings.Default.DefaultGroupId)
                        End Sub)
    End Sub

    <Fact>
    Public Sub UserWithLimitedPermissionsSeesOnlyWhatItIsAllowed()
        Dim tag = Guid.NewGuid().ToString("N").Substring(0, 8)
        ' Two new accounts are made; only the first is granted to the clerk, and the second must
        ' stay out of its lists.
        Dim allowed = CustomerAccountTests.NewAccount("Allowed " & tag)
        CustomerAccountTests.NewAccount("Hidden " & tag)
        MainMenu.Open(Function() MainMenu.Main().BTN_USERS,
                      Sub(f)
                          Dim u = DirectCast(f, frmUsers)
                          u.TXT_USER_NAME.Text = "clerk" & tag
                          u.TXT_PASSWORD_WORD.Text = "pw1"
                          u.TXT_PASSWORD_WORD_AGAIN.Text = "pw2"
                          u.COMBO_STORE_DEFAULT.SelectedValue = 1
                          u.BTN_ADD.PerformClick()
                          ' Mismatched passwords must be refused before any user is saved.
                          Assert.Equal("كلمات المرور غير متطابقة.", Ui.LastMessage())
                          u.TXT_PASSWORD_WORD_AGAIN.Text = "pw1"
                          ' Two navigation rights are removed, expense add is granted, and the
                          ' allowed account is added to the user's account list.
                          u.ChkNavCashSuppliers.Checked = False
                          u.ChkNavCashSettings.Checked = False
                          u.ChkExpenseAdd.Checked = True
                          u.COMBO_ACCOUNT.SelectedValue = allowed
                          MainMenu.Click(u.BtnAddAccount)
                          u.BTN_ADD.PerformClick()
                      End Sub)
        ' Validating with the saved password returns the stored user, whose rights are then
        ' checked.
        Dim clerk = New AuthService().ValidateUser("clerk" & tag, "pw1")
        Assert.False(clerk.IsAdmin)
        Assert.Equal({allowed}, clerk.UserPermissions.global_Permissions.allowedAccounts)
        ' A ComboBox that is not on a form has no BindingContext, so one is given here for
        ' LoadAccounts' DataSource binding to fill its items.
        Dim accounts As New ComboBox With {.BindingContext = New BindingContext()}
        Ui.Run(Sub()
                   ' The clerk becomes the current user with role CashOnly, and the main form
                   ' reapplies permissions from it.
                   clerk.Role = ProgramRoleEnum.CashOnly
                   Mcontrol.currentUser = clerk
                   MainMenu.Main().ApplyPermissions()
                   Assert.True(MainMenu.Main().BTN_ADD_EXPENS.Enabled)
                   Assert.False(MainMenu.Main().BTN_SUPPLIER.Enabled)
                   Assert.False(MainMenu.Main().BTN_SETTING.Enabled)
                   Assert.False(MainMenu.Main().BTN_SHOP.Visible)
                   ' Filled while the clerk is current, so only allowed accounts are expected.
                   ComboBoxLoader.LoadAccounts(accounts)
                   ' The admin is restored inside the same call, so the main form goes back to
                   ' full rights before anything else runs.
                   Ui.LogInAsAdmin()
                   MainMenu.Main().ApplyPermissions()
               End Sub)
        Assert.Equal({allowed}, DirectCast(accounts.DataSource, DataTable).AsEnumerable().Select(Function(r) CInt(r("ACCOUNT_CODE"))))
        MainMenu.Open(Function() MainMenu.Main().BTN_USERS,
                      Sub(f)
                          Dim u = DirectCast(f, frmUsers)
                          ' Double-clicking the clerk's row loads its rights and accounts back
                          ' into the form.
                          MainMenu.DoubleClick(u, u.DataGridResult, MainMenu.RowOf(u.DataGridResult, "USER_NAME", "clerk" & tag))
                          Assert.True(u.ChkExpenseAdd.Checked)
                          ' One control in the panel for the one allowed account.
                          Assert.Equal(1, u.FlowLayoutPanelAccounts.Controls.Count)
                          u.TXT_PASSWORD_WORD.Text = "pw3"
                          u.TXT_PASSWORD_WORD_AGAIN.Text = "pw3"
                          u.BTN_UPDATE.PerformClick()
                          Assert.NotNull(New AuthService().ValidateUser("clerk" & tag, "pw3"))
                          MainMenu.DoubleClick(u, u.DataGridResult, MainMenu.RowOf(u.DataGridResult, "USER_NAME", "clerk" & tag))
                          ' The row is loaded again before deleting, so BTN_DELETE acts on the
                          ' clerk.
                          u.BTN_DELETE.PerformClick()
                      End Sub)
        ' The login with the newest password now fails, which shows the user is gone.
        Assert.Null(New AuthService().ValidateUser("clerk" & tag, "pw3"))
    End Sub

    <Fact>
    Public Sub StoresAddedRenamedAndDeleted()
        Ui.LogInAsAdmin()
        Dim tag = Guid.NewGuid().ToString("N").Substring(0, 8)
        MainMenu.Open(Function() MainMenu.Main().BTN_STORES,
                      Sub(f)
                          Dim s = DirectCast(f, frmStore)
                          s.BTN_ADD.PerformClick()
                          ' An empty name must be refused first.
                          Assert.Equal("يرجى إدخال اسم المخزن.", Ui.LastMessage())
                          s.TXT_STORE_NAME.Text = "Store " & tag
                          s.BTN_ADD.PerformClick()
                          ' Column 0 of the grid holds the store name.
                          MainMenu.DoubleClick(s, s.DataGridResult, MainMenu.RowOf(s.DataGridResult, s.DataGridResult.Columns(0).Name, "Store " & tag))
                          s.TXT_STORE_NAME.Text = "Depot " & tag
                          s.BTN_UPDATE.PerformClick()
                          Assert.Contains(s.DataGridResult.Rows.Cast(Of DataGridViewRow)(), Function(r) r.Cells(0).Value.ToString() = "Depot " & tag)
                          MainMenu.DoubleClick(s, s.DataGridResult, MainMenu.RowOf(s.DataGridResult, s.DataGridResult.Columns(0).Name, "Depot " & tag))
                          s.BTN_DELETE.PerformClick()
                      End Sub)
        ' EndsWith(tag) covers both names the store had, "Store" and "Depot".
        Assert.DoesNotContain(New StoreRepository().GetStores().AsEnumerable(), Function(r) r("STORE_NAME").ToString().EndsWith(tag))
    End Sub
End Class
