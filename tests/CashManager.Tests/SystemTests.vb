''' <summary>Start, login, system and dashboard jobs and the program's database access.</summary>
<Collection("App")>
Public Class SystemTests

    ''' <summary>
    ''' Shared handle on the program's settings; tests that change a value put the old one back in
    ''' Finally.
    ''' </summary>
    Private Shared ReadOnly Settings As Global.CashManager.My.MySettings = Global.CashManager.My.MySettings.Default

    ''' <summary>Raises a control's Click as a mouse click would (labels and picture buttons have no PerformClick).</summary>
    Private Shared Sub ClickOn(control As Control)
        ' OnClick is protected on Control, so it is reached through reflection; it runs the Click
        ' handlers directly, with no real input.
        GetType(Control).GetMethod("OnClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(control, {EventArgs.Empty})
    End Sub

    Private Shared Sub CallPrivate(target As Object, name As String, ParamArray args As Object())
        ' Passing a Type calls a static method with no instance, while passing an object uses its
        ' runtime type. Only non-public methods are looked up, so a public name or a wrong one
        ' makes Invoke fail.
        Dim t = If(TypeOf target Is Type, DirectCast(target, Type), target.GetType())
        t.GetMethod(name, BindingFlags.Instance Or BindingFlags.Static Or BindingFlags.NonPublic).Invoke(If(TypeOf target Is Type, Nothing, target), args)
    End Sub

    ''' <summary>Shows the login form and waits for its schema update step to finish.</summary>
    Private Shared Function ShowLogin() As frmLogin
        ' App.Forms.frmLogin is the default instance, so repeated calls show the same form until
        ' it is closed and a new one is created.
        Dim login = App.Forms.frmLogin
        login.Show()
        Dim stopAt = DateTime.Now.AddSeconds(60)
        ' The status label turns ForestGreen on success or IndianRed on failure. Messages are
        ' pumped until one of these colours appears or 60 seconds pass.
        While login.LBL_DB_STATUS.ForeColor <> Color.ForestGreen AndAlso login.LBL_DB_STATUS.ForeColor <> Color.IndianRed AndAlso DateTime.Now < stopAt
            Ui.Pump(50)
        End While
        ' A short extra pump after the colour change, before the caller reads the form.
        Ui.Pump(100)
        Return login
    End Function

    Private Shared Function ShowMain() As frmMain
        ' Logs in as admin first. The tests then read the session that showing main opens from
        ' SessionViewModel.
        Ui.LogInAsAdmin()
        App.Forms.frmMain.Show()
        Ui.Pump(300)
        Return App.Forms.frmMain
    End Function

    ''' <summary>Closes the main form as a user would, waits for its session to end and the login to come back, then closes every login form.</summary>
    Private Shared Sub CloseMain(main As frmMain)
        ' Closes main only if it is still shown, since a session expiry may already have hidden
        ' it.
        If main.Visible Then main.Close()
        ' Session id -1 means no open session; both the session end and a visible login form are
        ' awaited before the login forms are closed.
        WaitFor(Function() SessionViewModel.Instance.CurrentSessionId = -1 AndAlso Application.OpenForms.OfType(Of frmLogin)().Any(Function(f) f.Visible))
        Ui.Pump(500)
        For Each login In Application.OpenForms.OfType(Of frmLogin)().ToList()
            login.Close()
        Next
    End Sub

    ''' <summary>
    ''' Pumps for up to 20 seconds and returns silently on time-out, leaving it to the later asserts
    ''' to report.
    ''' </summary>
    Private Shared Sub WaitFor(condition As Func(Of Boolean))
        Dim stopAt = DateTime.Now.AddSeconds(20)
        While Not condition() AndAlso DateTime.Now < stopAt
            Ui.Pump(50)
        End While
    End Sub

    Private Shared Function SessionEnd(id As Integer) As Object
        ' Tests assert a DateTime here to show that the session was ended.
        Return DatabaseManager.ExecuteScalar("SELECT END_DATE_TIME FROM SESSIONS WHERE SESSION_ID = @Id", DatabaseManager.CreateParam("@Id", id))
    End Function

    <Fact>
    Public Sub LoginChecksTheUserThenTheLicenceRefusesEverySerial()
        ' The remembered serial is saved here and put back in Finally, so other tests see it
        ' unchanged.
        Dim savedSerial = Settings.SavedSerial
        Dim messages As New List(Of String)
        Try
            ' The first recorded value shows the login form loading this serial into its box, with
            ' Remember checked.
            Settings.SavedSerial = "REMEMBERED-1"
            Ui.Run(Sub()
                       Dim login = ShowLogin()
                       messages.Add(login.TXT_SERIAL.Text & " " & login.chkRemember.Checked)
                       login.TXT_USER_NAME.Text = Ui.AdminName
                       login.TXT_PASSWORD.Text = Ui.AdminPassword
                       ' A fresh random serial with the right admin password. The expected second
                       ' message comes from the serial check, so the user check has passed.
                       login.TXT_SERIAL.Text = "SERIAL-" & Guid.NewGuid().ToString("N")
                       login.btnLogIn.PerformClick()
                       messages.Add(Ui.LastMessage())
                       ' The wrong password is expected to give a different message, recorded
                       ' third.
                       login.TXT_PASSWORD.Text = "wrong"
                       login.btnLogIn.PerformClick()
                       messages.Add(Ui.LastMessage())
                       ' "TrueFalse": after both refusals, the login stays visible and the main
                       ' form is not shown.
                       messages.Add(login.Visible.ToString() & App.Forms.frmMain.Visible.ToString())
                       login.Close()
                   End Sub)
            ' A refused login keeps the remembered serial as it was.
            messages.Add(Settings.SavedSerial)
        Finally
            Settings.SavedSerial = savedSerial
        End Try
        Assert.Equal({"REMEMBERED-1 True", "الرقم التسلسلي غير صالح أو غير مصرح به.", "تأكد من اسم المستخدم أو كلمة المرور.", "TrueFalse", "REMEMBERED-1"}, messages)
    End Sub

    <Fact>
    Public Sub LoginScreenAppliesTheMigrationPackagesAndEnablesTheFields()
        ' Deleting the local state file means the file checked below is the one this login's
        ' update step writes.
        Dim stateFile = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "state", "db_schema_state.json")
        If File.Exists(stateFile) Then File.Delete(stateFile)
        Dim enabled As Boolean(), status As String = Nothing
        Ui.Run(Sub()
                   Dim login = ShowLogin()
                   status = login.LBL_DB_STATUS.Text
                   enabled = {login.TXT_USER_NAME.Enabled, login.TXT_PASSWORD.Enabled, login.TXT_SERIAL.Enabled, login.btnLogIn.Enabled, login.BTN_SETTING.Enabled}
                   login.Close()
               End Sub)
        Assert.Equal("قاعدة البيانات محدّثة وجاهزة.", status)
        Assert.All(enabled, Sub(e) Assert.True(e))
        ' Versions are ordered with Semver.Cmp rather than as text, where "10.0.0" would sort
        ' before "9.0.0". The state file must then hold the newest one in quotes.
        Dim newest = MigrationsCatalog.All.Select(Function(m) m.TargetVersion).OrderBy(Function(v) v, Comparer(Of String).Create(AddressOf Semver.Cmp)).Last()
        Assert.Contains("""" & newest & """", File.ReadAllText(stateFile))
    End Sub

    <Fact>
    Public Sub ServerNameSetAtTheLoginScreenIsTheOneTheProgramReaches()
        Dim standIn = Settings.ServerName
        Dim failed As String = Nothing, loginEnabled As Boolean, settingEnabled As Boolean, status As String = Nothing
        ' Opens the settings dialog from the login form's settings button; once the dialog
        ' appears, the given server name is typed and saved.
        Dim typeServer = Sub(name As String)
                             Dim typed = False
                             ' Typed from the dialog's own loop, so the save message box gets answered too.
                             Ui.OnDialog = Sub(f)
                                               Dim s = TryCast(f, frmSettingConntiction)
                                               ' Only the first settings dialog per call is filled;
                                               ' any other dialog passes through untouched.
                                               If s Is Nothing OrElse typed Then Return
                                               typed = True
                                               s.BeginInvoke(Sub()
                                                                 s.TXT_SERVER_NAME.Text = name
                                                                 s.btnSave.PerformClick()
                                                                 s.Close()
                                                             End Sub)
                                           End Sub
                             ClickOn(App.Forms.frmLogin.BTN_SETTING)
                         End Sub
        Try
            Ui.Run(Sub()
                       ' Nothing listens on port 1: the update step fails and only the settings button stays usable.
                       typeServer("127.0.0.1,1")
                       ' The login is closed so that ShowLogin creates a new one, which runs the
                       ' update step against the server just saved.
                       App.Forms.frmLogin.Close()
                       Dim login = ShowLogin()
                       failed = Ui.LastMessage()
                       loginEnabled = login.btnLogIn.Enabled
                       settingEnabled = login.BTN_SETTING.Enabled
                       ' The original server name is typed back through the same dialog, then
                       ' checked with a fresh login.
                       typeServer(standIn)
                       login.Close()
                       status = ShowLogin().LBL_DB_STATUS.Text
                       App.Forms.frmLogin.Close()
                   End Sub)
        Finally
            Ui.OnDialog = Nothing
            ' Put back and saved in Finally, so a run that stops midway does not leave the
            ' unreachable server configured.
            Settings.ServerName = standIn
            Settings.Save()
        End Try
        Assert.StartsWith("حدث خطأ أثناء تحديث قاعدة البيانات:", failed)
        Assert.False(loginEnabled)
        Assert.True(settingEnabled)
        Assert.Equal("قاعدة البيانات محدّثة وجاهزة.", status)
        Assert.Equal(standIn, Settings.ServerName)
    End Sub

    <Fact>
    Public Sub SqlConsoleBehindItsPasswordRunsEveryBatch()
        ' A short random suffix keeps this run's inserted expense type name distinct; the row is
        ' not removed afterwards.
        Dim name = "جهاز " & Guid.NewGuid().ToString("N").Substring(0, 8)
        Dim results As New List(Of String)
        ' Settings is indexed by name here; the old console password is put back in Finally.
        Dim consolePassword = Settings("LoginDatabaseManagerPassword")
        Try
            Ui.Run(Sub()
                       Dim login = ShowLogin()
                       Dim password = "wrong"
                       ' Each dialog gets the current value of password typed into its first
                       ' TextBox, and its accept button is pressed. The lambda reads password when
                       ' the dialog opens, so changing it between clicks changes what is typed.
                       Ui.OnDialog = Sub(f)
                                         f.Controls.OfType(Of TextBox)().First().Text = password
                                         f.AcceptButton.PerformClick()
                                     End Sub
                       ' Clicking Label1 on the login form asks for the console password.
                       ClickOn(login.Label1)
                       results.Add(Ui.LastMessage())
                       password = "CHANGE_ME_ADMIN_PASSWORD"
                       ClickOn(login.Label1)
                       results.Add(Ui.LastMessage())
                       Dim console = App.Forms.frmDatabaseManager
                       ' An empty query box gives a prompt instead of running anything; this is
                       ' the third result.
                       console.btnExecuteQuery.PerformClick()
                       results.Add(console.lblStatus.Text)
                       ' GO splits this into three batches, and only the two SELECTs return rows,
                       ' so the status is expected to report 2. The grid shows the first result,
                       ' the inserted name.
                       console.txtQueryBox.Text = String.Join(Environment.NewLine, {
                           "INSERT INTO EXPENSE_TYPE_CODE (EXPENSE_TYPE_NAME) VALUES (N'" & name & "')", "GO",
                           "SELECT EXPENSE_TYPE_NAME FROM EXPENSE_TYPE_CODE WHERE EXPENSE_TYPE_NAME = N'" & name & "'", "GO",
                           "SELECT 1 AS ONE"})
                       console.btnExecuteQuery.PerformClick()
                       results.Add(console.lblStatus.Text)
                       results.Add(CStr(DirectCast(console.DataGridResult.DataSource, DataTable).Rows(0)(0)))
                       console.txtQueryBox.Text = "SELECT * FROM NO_SUCH_TABLE"
                       console.btnExecuteQuery.PerformClick()
                       results.Add(console.lblStatus.Text)
                       ' Semicolons do not split batches, yet the one batch returns three result
                       ' sets, so the count is 3.
                       console.txtQueryBox.Text = "SELECT 1; SELECT 2; SELECT 3"
                       console.btnExecuteQuery.PerformClick()
                       results.Add(console.lblStatus.Text)
                       console.Close()
                       ' The password is the LoginDatabaseManagerPassword setting, so a changed setting decides.
                       Settings("LoginDatabaseManagerPassword") = "console-2"
                       ' With the setting changed, the old password is refused (results 7) and the
                       ' new one accepted (results 8).
                       password = "CHANGE_ME_ADMIN_PASSWORD"
                       ClickOn(login.Label1)
                       results.Add(Ui.LastMessage())
                       password = "console-2"
                       ClickOn(login.Label1)
                       results.Add(Ui.LastMessage())
                       ' The accepted password opened the console again, so it is closed before
                       ' the login.
                       App.Forms.frmDatabaseManager.Close()
                       login.Close()
                   End Sub)
        Finally
            Ui.OnDialog = Nothing
            Settings("LoginDatabaseManagerPassword") = consolePassword
        End Try
        Assert.Equal("كلمة المرور غير صحيحة. حاول مرة أخرى.", results(0))
        Assert.Equal("تم التحقق من كلمة المرور بنجاح.", results(1))
        Assert.Equal("يرجى إدخال استعلام SQL.", results(2))
        Assert.Equal("تم تنفيذ الاستعلام بنجاح. عدد النتائج: 2", results(3))
        Assert.Equal(name, results(4))
        Assert.StartsWith("خطأ: ", results(5))
        Assert.Equal("تم تنفيذ الاستعلام بنجاح. عدد النتائج: 3", results(6))
        Assert.Equal("كلمة المرور غير صحيحة. حاول مرة أخرى.", results(7))
        Assert.Equal("تم التحقق من كلمة المرور بنجاح.", results(8))
    End Sub

    <Fact>
    Public Sub MainOpensASessionAndLogoutClosesItAndShowsTheLogin()
        Dim sessionId As Integer, userId As Object = Nothing, loginShown As Boolean
        Ui.Run(Sub()
                   Dim main = ShowMain()
                   ' The id is read while main is shown; the query below confirms the session is
                   ' still open and tied to a user.
                   sessionId = SessionViewModel.Instance.CurrentSessionId
                   userId = DatabaseManager.ExecuteScalar("SELECT USER_ID FROM SESSIONS WHERE SESSION_ID = @Id AND END_DATE_TIME IS NULL", DatabaseManager.CreateParam("@Id", sessionId))
                   ' Clicking Guna2Button5 is expected to end the session, setting the id back to
                   ' -1, and to show the login form.
                   main.Guna2Button5.PerformClick()
                   WaitFor(Function() SessionViewModel.Instance.CurrentSessionId = -1 AndAlso App.Forms.frmLogin.Visible)
                   loginShown = App.Forms.frmLogin.Visible
                   ' CloseMain still runs, to close the login forms left open.
                   CloseMain(main)
               End Sub)
        Assert.True(sessionId > 0)
        Assert.NotNull(userId)
        Assert.IsType(Of DateTime)(SessionEnd(sessionId))
        Assert.True(loginShown)
    End Sub

    <Fact>
    Public Sub CrashHandlerClosesTheOpenSession()
        Dim sessionId As Integer, message As String = Nothing
        Ui.Run(Sub()
                   Dim main = ShowMain()
                   sessionId = SessionViewModel.Instance.CurrentSessionId
                   ' Calls the private handler directly with a sender of Nothing. The exception's
                   ' message "boom" is expected inside the shown text.
                   CallPrivate(GetType(Program), "Application_ThreadException", Nothing, New Threading.ThreadExceptionEventArgs(New InvalidOperationException("boom")))
                   message = Ui.LastMessage()
                   CloseMain(main)
               End Sub)
        Assert.Equal("An unexpected error occurred: boom", message)
        Assert.IsType(Of DateTime)(SessionEnd(sessionId))
    End Sub

    <Fact>
    Public Sub HourlyTickLogsOutAfter48Hours()
        ' LoginTime is restored in Finally because the test moves it back in time.
        Dim loginTime = Settings.LoginTime
        Dim before As Boolean, after As Boolean, sessionId As Integer, message As String = Nothing
        Try
            Ui.Run(Sub()
                       Dim main = ShowMain()
                       sessionId = SessionViewModel.Instance.CurrentSessionId
                       ' 47 hours ago is under the 48-hour limit, so this tick must leave main
                       ' shown and add no message.
                       Settings.LoginTime = DateTime.Now.AddHours(-47)
                       Dim count = Ui.Messages.Count
                       CallPrivate(main, "sessionTimer_Tick", main, EventArgs.Empty)
                       before = main.Visible AndAlso Ui.Messages.Count = count
                       ' 48.5 hours is past the limit, so this tick expires the session.
                       Settings.LoginTime = DateTime.Now.AddHours(-48.5)
                       ' The expiry closes every open form; the test's own (the UI host, earlier toasts) stay.
                       Dim keep As FormClosingEventHandler = Sub(f, e) e.Cancel = True
                       Dim others = Application.OpenForms.Cast(Of Form)().Where(Function(f) f IsNot main).ToList()
                       ' Cancelling FormClosing on every other form keeps them open through the
                       ' expiry. The handler is removed right after, so they can close later.
                       others.ForEach(Sub(f) AddHandler f.FormClosing, keep)
                       CallPrivate(main, "sessionTimer_Tick", main, EventArgs.Empty)
                       others.ForEach(Sub(f) RemoveHandler f.FormClosing, keep)
                       message = Ui.LastMessage()
                       after = main.Visible
                       CloseMain(main)
                   End Sub)
        Finally
            Settings.LoginTime = loginTime
        End Try
        Assert.True(before)
        Assert.Equal("انتهت صلاحية الجلسة. يرجى تسجيل الدخول مجددًا.", message)
        Assert.False(after)
        Assert.IsType(Of DateTime)(SessionEnd(sessionId))
    End Sub

    <Fact>
    Public Sub HourlyTickMakesTheDailyBackupOnce()
        ' A new GUID-named temp folder means the single-file check below sees only this test's
        ' backup.
        Dim folder = Path.Combine(Path.GetTempPath(), "cm-backup-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(folder)
        ' Five settings are kept as Objects and cast back in Finally.
        Dim saved = {Settings.BACKUP_AUTO_ENABLED, Settings.BACKUP_TYPE, Settings.BACKUP_PATH, Settings.BACKUP_LAST_DATE, Settings.LoginTime}
        Dim failure As String = Nothing
        Try
            Settings.BACKUP_AUTO_ENABLED = True
            Settings.BACKUP_TYPE = 2
            ' DateTime.MinValue as the last backup date makes a backup due today.
            Settings.BACKUP_LAST_DATE = DateTime.MinValue
            Settings.LoginTime = DateTime.Now
            Ui.Run(Sub()
                       Dim main = ShowMain()
                       ' A folder that does not exist: the backup fails, says so, and is tried again on the next tick.
                       Settings.BACKUP_PATH = Path.Combine(folder, "missing")
                       ' There are three ticks in all. The first meets the missing folder, the
                       ' second writes the backup and marks today as done, and the third finds
                       ' today done. So the folder ends with exactly one file.
                       CallPrivate(main, "sessionTimer_Tick", main, EventArgs.Empty)
                       failure = Ui.LastMessage()
                       Settings.BACKUP_PATH = folder
                       CallPrivate(main, "sessionTimer_Tick", main, EventArgs.Empty)
                       CallPrivate(main, "sessionTimer_Tick", main, EventArgs.Empty)
                       CloseMain(main)
                   End Sub)
            Assert.StartsWith("Backup failed: ", failure)
            Dim files = Directory.GetFiles(folder)
            Assert.Single(files)
            Assert.True(New FileInfo(files(0)).Length > 0)
            ' The backup is looked up in BACKUP_LOG by its file path; its type must match the
            ' BACKUP_TYPE setting of 2.
            Dim logged = DatabaseManager.ExecuteSingleRow("SELECT BACKUP_TYPE, NOTES FROM BACKUP_LOG WHERE FILE_PATH = @P", DatabaseManager.CreateParam("@P", files(0)))
            Assert.Equal(2, logged("BACKUP_TYPE"))
            Assert.Equal("نسخة تلقائية", logged("NOTES"))
            Assert.Equal(DateTime.Today, Settings.BACKUP_LAST_DATE.Date)
        Finally
            Settings.BACKUP_AUTO_ENABLED = CBool(saved(0))
            Settings.BACKUP_TYPE = CInt(saved(1))
            Settings.BACKUP_PATH = CStr(saved(2))
            Settings.BACKUP_LAST_DATE = CDate(saved(3))
            Settings.LoginTime = CDate(saved(4))
            ' The backup saved the settings, so the restored ones are saved too.
            Settings.Save()
            ' Deleted recursively, so the backup file goes with the folder.
            Directory.Delete(folder, True)
        End Try
    End Sub

    <Fact>
    Public Sub UpdateCheckFindsNoUpdate()
        Dim indicator As Boolean = True, stillOpen As Boolean
        Ui.Run(Sub()
                   Dim main = ShowMain()
                   ' Pumping after the click lets the check end. The progress indicator must then
                   ' be hidden and main still open.
                   main.BTN_CHEAK_UPDATE.PerformClick()
                   Ui.Pump(300)
                   indicator = main.ProgressIndicatorUpdate.Visible
                   stillOpen = main.Visible
                   CloseMain(main)
               End Sub)
        Assert.False(indicator)
        Assert.True(stillOpen)
        ' No update script may be left in the program folder. A direct check from a very low
        ' version must also report no update; .Result blocks on the task.
        Assert.False(File.Exists(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "UpdateScript.bat")))
        Assert.False(New UpdateService().CheckForUpdates("0.0.0.1").Result)
    End Sub

    <Fact>
    Public Sub MainShowsAZikrToastThatAClickDismisses()
        Dim shown As String = Nothing, opacity As Double, hidden As Boolean
        Ui.Run(Sub()
                   Dim main = ShowMain()
                   ' The toast is the last open form with a single child whose labels include the
                   ' title text; Last throws if no such form exists.
                   Dim toast = Application.OpenForms.Cast(Of Form)().Last(Function(f) f.Controls.Count = 1 AndAlso f.Controls(0).Controls.OfType(Of Label)().Any(Function(l) l.Text = "ذكر اليوم"))
                   ' A second of pumping before the reads, so the opacity is expected at 1.0,
                   ' compared to one decimal place.
                   Ui.Pump(1000)
                   shown = toast.Controls(0).Controls.OfType(Of Label)().First(Function(l) l.Text <> "ذكر اليوم").Text
                   opacity = toast.Opacity
                   ClickOn(toast.Controls(0))
                   ' After the click, 1.2 seconds of pumping are given for the toast to hide.
                   Ui.Pump(1200)
                   hidden = Not toast.Visible
                   CloseMain(main)
               End Sub)
        Assert.Contains("لله", shown)
        Assert.Equal(1.0, opacity, 1)
        Assert.True(hidden)
    End Sub

    <Fact>
    Public Sub DashboardShowsTheTotalsOfTheChosenRange()
        ' Two expenses on a day long past that no other test uses.
        Dim day = New DateTime(1950, 1, 1).AddDays(New Random().Next(18000))
        Dim expenses As New ExpenseViewModel()
        expenses.LoadExpenses()
        For Each amount In {125.5D, 74.25D}
            ' CreatedDate is offset by amount / 10 hours, e.g. 125.5 gives 12.55 hours, so both
            ' expenses stay inside the day. The in-range total is then 125.5 + 74.25 = 199.75.
            Assert.True(expenses.AddNewExpense(New ExpenseModel With {.ExpenseTypeCode = 1, .Amount = amount, .Notes = "Dashboard", .CreatedDate = day.AddHours(amount / 10), .UpdatedDate = day}).IsSuccess)
        Next
        Dim inRange As String = Nothing, allTime As String = Nothing, datesEnabled As Boolean, datesDisabled As Boolean
        Ui.Run(Sub()
                   Dim main = ShowMain()
                   main.BTN_DASHBOARD.PerformClick()
                   ' Switching the toggle on enables both date pickers, which is checked before
                   ' the dates are set.
                   main.ToggleSwitch.Checked = True
                   datesEnabled = main.START_DATE.Enabled AndAlso main.END_DATE.Enabled
                   main.START_DATE.Value = day
                   ' The range ends a day later, covering the whole day the two expenses were
                   ' written.
                   main.END_DATE.Value = day.AddDays(1)
                   main.BTN_VIEW.PerformClick()
                   ' Cards reads the private card dictionary. StatValue holds the formatted total,
                   ' compared below with FormatNumber to two decimals.
                   inRange = Cards(main)("TotalExpenses").StatValue
                   main.ToggleSwitch.Checked = False
                   datesDisabled = Not main.START_DATE.Enabled AndAlso Not main.END_DATE.Enabled
                   main.BTN_VIEW.PerformClick()
                   allTime = Cards(main)("TotalExpenses").StatValue
                   CloseMain(main)
               End Sub)
        Assert.True(datesEnabled)
        Assert.True(datesDisabled)
        Assert.Equal(FormatNumber(199.75D, 2), inRange)
        ' Without a range, expenses count from this month only.
        Assert.NotEqual(inRange, allTime)
    End Sub

    <Fact>
    Public Sub DashboardWithoutRangeCountsTheLastDayOfTheMonth()
        ' The last calendar day of the current month, e.g. day 31 in a 31-day month. An expense at
        ' noon on it must count in the default range.
        Dim lastDay = New DateTime(Date.Today.Year, Date.Today.Month, Date.DaysInMonth(Date.Today.Year, Date.Today.Month))
        Dim expenses As New ExpenseViewModel()
        expenses.LoadExpenses()
        ' Totals are compared before and after, so other expenses already in the month do not
        ' affect the result.
        Dim before = New StatisticsViewModel().LoadStatistics().TotalExpenses
        Assert.True(expenses.AddNewExpense(New ExpenseModel With {.ExpenseTypeCode = 1, .Amount = 33.5D, .Notes = "Dashboard", .CreatedDate = lastDay.AddHours(12), .UpdatedDate = lastDay}).IsSuccess)
        Assert.Equal(before + 33.5D, New StatisticsViewModel().LoadStatistics().TotalExpenses)
    End Sub

    Private Shared Function Cards(main As frmMain) As Dictionary(Of String, StatisticCard)
        ' currentCards is a private field of frmMain, read through reflection; its keys are the
        ' statistic names used by the tests.
        Return DirectCast(GetType(frmMain).GetField("currentCards", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(main), Dictionary(Of String, StatisticCard))
    End Function

    <Fact>
    Public Sub EachDashboardCardOpensItsScreen()
        Dim opened As New List(Of String), editable As Boolean
        Try
            Ui.Run(Sub()
                       ' An account type gets its own card once an account of it holds money.
                       Ui.LogInAsAdmin()
                       ' A random type name makes the card title unique, so First below finds this
                       ' test's card.
                       Dim accountType = New AccountTypeModel With {.AccountTypeName = "نوع " & Guid.NewGuid().ToString("N").Substring(0, 6), .ProfitTypeCode = 1}
                       Assert.True(New AccountTypeViewModel().AddNewAccountType(accountType).IsSuccess)
                       Dim account = New AccountViewModel().AddAccount(New Account With {.accountName = accountType.AccountTypeName, .accountTypeCode = accountType.AccountTypeCode, .isActive = True})
                       ' An incoming transaction puts money into the new account through the
                       ' transaction view model.
                       Assert.True(New TransactionViewModel().AddNewTransaction(New TransactionModel With {.AccountInCode = account, .Amount = 1000000D, .TransactionType = TransactionTypeEnum.IN_COMING,
                                                                                                           .CreatedBy = 1, .CreatedAt = New DateTime(1949, 1, 1), .Notes = "Dashboard"}).IsSuccess)
                       Dim main = ShowMain()
                       main.BTN_VIEW.PerformClick()
                       ' Each dialog a card opens is recorded by type name and closed at once, so
                       ' the clicks run one after another. editable ends up coming from the last
                       ' frmGetAccount, the one opened by the account type card.
                       Ui.OnDialog = Sub(f)
                                         opened.Add(f.GetType().Name)
                                         If TypeOf f Is frmGetAccount Then editable = DirectCast(f, frmGetAccount).PANAL_ADD.Visible
                                         f.Close()
                                     End Sub
                       ' Six fixed cards are clicked in this order; the positive and negative
                       ' customer balance cards both open frmGetCustomer.
                       For Each key In {"NetBalance", "TotalPositiveCustomerBalance", "TotalNegativeCustomerBalance", "TotalProfit", "TotalExpenses", "TotalGard"}
                           ClickOn(Cards(main)(key).LAB_VALUE)
                       Next
                       ' As the transaction screen's account picker leaves it.
                       Mcontrol.TEMP_GET_ACCOUNT = 1
                       ClickOn(main.FlowLayoutPanel1.Controls.OfType(Of StatisticCard)().First(Function(c) c.Title = accountType.AccountTypeName))
                       Ui.OnDialog = Nothing
                       CloseMain(main)
                   End Sub)
        Finally
            ' OnDialog is cleared again here in case the UI steps throw before the clearing inside
            ' them.
            Ui.OnDialog = Nothing
        End Try
        Assert.Equal({"frmGetAccount", "frmGetCustomer", "frmGetCustomer", "frmCustomerProfit", "frmExpenseQuary", "frmAccountTypeQuary", "frmGetAccount"}, opened)
        Assert.True(editable)
    End Sub

    <Fact>
    Public Sub DatabaseManagerKeepsTypesTransactionsAndServerErrors()
        Dim notes = "dbm-" & Guid.NewGuid().ToString("N")
        Dim created = New DateTime(2001, 2, 3, 4, 5, 6)
        ' One batch inserts and returns SCOPE_IDENTITY, which comes back as a decimal, hence
        ' Convert.ToInt32 below.
        Dim insert = "INSERT INTO TRANSACTIONS (AMOUNT, IS_CASH_PROFIT, TRANSACTION_TYPE, NOTES, CREATED_AT) VALUES (@A, @C, @T, @N, @D); SELECT SCOPE_IDENTITY();"
        ' A function rather than a list, because a SqlParameter can belong to only one command;
        ' each use builds fresh ones.
        Dim values = Function() New List(Of SqlParameter) From {DatabaseManager.CreateParam("@A", 12.34D), DatabaseManager.CreateParam("@C", True),
            DatabaseManager.CreateParam("@T", 1), DatabaseManager.CreateParam("@N", notes), DatabaseManager.CreateParam("@D", created)}
        Dim id = Convert.ToInt32(DatabaseManager.ExecuteScalar(insert, values()))
        Dim row = DatabaseManager.ExecuteSingleRow("SELECT ID, AMOUNT, IS_CASH_PROFIT, CREATED_AT, NOTES FROM TRANSACTIONS WHERE ID = @Id", DatabaseManager.CreateParam("@Id", id))
        Assert.Equal(id, row("ID"))
        ' Round-tripped values keep their types: decimal, Boolean for the bit, and DateTime to the
        ' second.
        Assert.Equal(12.34D, row("AMOUNT"))
        Assert.Equal(True, row("IS_CASH_PROFIT"))
        Assert.Equal(created, row("CREATED_AT"))
        Assert.Equal(notes, row("NOTES"))
        ' ExecuteNonQuery returns the rows affected: 1 for the deleted row.
        Assert.Equal(1, DatabaseManager.ExecuteNonQuery("DELETE FROM TRANSACTIONS WHERE ID = @Id", DatabaseManager.CreateParam("@Id", id)))

        Dim rolledBack As Integer
        Using conn = DatabaseManager.GetNewConnection()
            conn.Open()
            Using tx = conn.BeginTransaction()
                Using cmd As New SqlCommand(insert, conn, tx)
                    cmd.Parameters.AddRange(values().ToArray())
                    ' The new identity is read inside the transaction; Rollback then removes the
                    ' row, so the lookup below must return Nothing.
                    rolledBack = Convert.ToInt32(cmd.ExecuteScalar())
                End Using
                tx.Rollback()
            End Using
        End Using
        Assert.Null(DatabaseManager.ExecuteSingleRow("SELECT ID FROM TRANSACTIONS WHERE ID = @Id", DatabaseManager.CreateParam("@Id", rolledBack)))

        ' A server error must reach the caller as a SqlException.
        Assert.Throws(Of SqlException)(Sub() DatabaseManager.ExecuteNonQuery("INSERT INTO NO_SUCH_TABLE (X) VALUES (1)"))
    End Sub
End Class
