' Runs the main window's session lifetime, its side-menu navigation and its statistics dashboard.
' An hourly timer checks a stored login time and, after 48 hours, closes every form except the
' login form and returns the user to login. Menu buttons move a shared indicator panel, recolour
' the buttons and switch the hidden-tab control to the matching page. The view button fetches one
' combined financial summary, rebuilds the statistic cards from it and then pushes the values into
' those cards. Closing the form ends the session on a background worker and shows the login form
' when that work completes.
Imports System.ComponentModel
Imports System.Threading
Imports Guna.UI2.WinForms

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

#Region "-------------session management--------------------------"

    ''' <summary>
    ''' The timer fires once an hour (60 × 60 × 1000 = 3,600,000 ms), so an expired session is
    ''' noticed up to an hour after the 48-hour limit is passed.
    ''' </summary>
    Private Sub StartSessionTimer()
        sessionTimer.Interval = 60 * 60 * 1000
        sessionTimer.Start()
    End Sub

    ''' <summary>
    ''' Each tick runs the backup check first, so a backup is still attempted on the tick that ends
    ''' the session.
    ''' </summary>
    Private Sub sessionTimer_Tick(sender As Object, e As EventArgs) Handles sessionTimer.Tick
        ' Age is measured from the login time stored in user settings, not from when this form
        ' opened. A login 50 hours ago gives TotalHours = 50, which is at least 48 and ends the
        ' session.
        Dim lastLogin As Date = My.Settings.LoginTime
        Dim now As Date = Date.Now

        ' Run daily backup if needed
        BackupHelper.CheckAndRunAutoBackup()

        ' Check if session expired
        If (now - lastLogin).TotalHours >= 48 Then
            ' The timer is stopped before the modal warning so that another tick cannot raise a
            ' second expiry while the warning is open.
            sessionTimer.Stop()

            MessageHelper.ShowWarning("انتهت صلاحية الجلسة. يرجى تسجيل الدخول مجددًا.", "جلسة منتهية")
            ' Logout and close all forms
            For Each openForm As Form In Application.OpenForms.Cast(Of Form)().ToList()
                If TypeOf openForm IsNot frmLogin Then
                    openForm.Close()
                End If
            Next

            ' Redirect to login
            frmLogin.Show()

        End If
    End Sub
#End Region

    ''' <summary>
    ''' Setup order matters: the session timer and session resume run first. The buttons list must
    ''' be filled before MoveIndicator, because SetButtonActive recolours only the buttons in that
    ''' list.
    ''' </summary>
    Private Sub frmMain_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        StartSessionTimer()
        SessionViewModel.Instance.ResumeSession()
        ' add buttons to list
        buttons.Add(BTN_DASHBOARD)
        buttons.Add(BTN_TRANSACTION)
        buttons.Add(BTN_EXPENSE)
        buttons.Add(BTN_SUPPLIER)
        buttons.Add(BTN_SETTING)

        With indicatorPanel
            ' The indicator starts at the dashboard button's height and 5 pixels to the left of
            ' it. MoveIndicator later changes only its Top and Height, so this X position stays
            ' the same for every button.
            .Size = New Size(10, BTN_DASHBOARD.Height) ' Adjust size
            .BackColor = indicatorPanelFillColor
            .Location = New Point(BTN_DASHBOARD.Left - 5, BTN_DASHBOARD.Top)
        End With
        ' A tab height of 1 hides the tab strip, so pages change only through the side buttons
        ' setting SelectedIndex.
        Guna2TabControl1.ItemSize = New Size(0, 1) ' Reduce height of tabs
        ' MOVE INDICATOR
        If Mcontrol.currentUser.IsAdmin Then
            MoveIndicator(BTN_DASHBOARD)
        Else
            MoveIndicator(BTN_TRANSACTION)
        End If

        DateRangeComboHelper.InitCombo(COMBO_DATE_RANGE, START_DATE, END_DATE)
        ApplyPermissions()
        ' The reminder service is created last, after permissions have been applied to the
        ' controls.
        zikrService = New ReminderService()

    End Sub

    Private Sub frmMain_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        ShowDueTasksNotification()
    End Sub
    ''' <summary>
    ''' The due-task table is requested with Nothing as its argument, and a message box is shown
    ''' only when at least one row comes back. With no rows, nothing is shown.
    ''' </summary>
    Private Sub ShowDueTasksNotification()
        Dim dueTasks = taskViewModel.GetDueTasksAsTable(Nothing)

        If dueTasks.Rows.Count > 0 Then
            ' Create a message with task details
            Dim message As String = "لديك " & CStr(dueTasks.Rows.Count) & " مهمة مستحقة اليوم:" & vbCrLf & vbCrLf

            ' Show notification
            MessageBox.Show(message, "🔔 تذكير بالمهام",
                           MessageBoxButtons.OK, MessageBoxIcon.Information)
        Else
        End If
    End Sub

    ''' <summary>
    ''' The session is marked as crashed before the message box appears, so the offline state is
    ''' recorded even if the app is then closed from the dialog.
    ''' </summary>
    Private Sub Application_ThreadException(sender As Object, e As ThreadExceptionEventArgs)
        SessionViewModel.Instance.HandleCrash() ' force offline
        MessageBox.Show($"An unexpected error occurred: {e.Exception.Message}", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
    End Sub

    'NAVIGATION

    Private Sub MoveIndicator(selectedButton As Guna2Button)
        ' Move the indicator panel next to the selected button
        indicatorPanel.Top = selectedButton.Top
        indicatorPanel.Height = selectedButton.Height
        SetButtonActive(selectedButton)
        LAB_TITLE.Text = selectedButton.Text

        ' The tab page is chosen by the button's Name string, so renaming a button in the designer
        ' silently stops its page from being selected. The tab order must stay 0 dashboard, 1
        ' transactions, 2 expenses, 3 suppliers, 4 settings.
        Select Case selectedButton.Name
            Case "BTN_DASHBOARD"
                Guna2TabControl1.SelectedIndex = 0
                ' Opening the dashboard sets both date pickers to now and clears the labels, so
                ' earlier figures are not shown again until the view button is pressed.
                START_DATE.Value = DateTime.Now
                END_DATE.Value = DateTime.Now
                RestetStatisticsLabels()

            Case "BTN_TRANSACTION"
                Guna2TabControl1.SelectedIndex = 1
            Case "BTN_EXPENSE"
                Guna2TabControl1.SelectedIndex = 2
            Case "BTN_SUPPLIER"
                Guna2TabControl1.SelectedIndex = 3
            Case "BTN_SETTING"
                Guna2TabControl1.SelectedIndex = 4

        End Select
    End Sub

    ''' <summary>
    ''' One handler serves all five menu buttons. The sender is cast to Guna2Button, so only
    ''' Guna2Button controls can be attached to it.
    ''' </summary>
    Private Sub Guna2Button_Click(sender As Object, e As EventArgs) Handles BTN_SUPPLIER.Click, BTN_TRANSACTION.Click, BTN_EXPENSE.Click,
        BTN_DASHBOARD.Click, BTN_SETTING.Click

        ' Handle any specific logic when a button is clicked
        clickedButton = CType(sender, Guna2Button)
        MoveIndicator(clickedButton)
    End Sub

    ''' <summary>
    ''' Only buttons added to the buttons list in frmMain_Load are reset, so a menu button missing
    ''' from that list would keep its active colour.
    ''' </summary>
    Private Sub ResetButtonColors()
        ' Reset button colors to normal
        For Each button As Guna2Button In buttons
            button.FillColor = normalFillColor ' Normal fill color (assuming a default color)
            button.ForeColor = buttonForeColor ' Reset text color as well
        Next
    End Sub

    ''' <summary>
    ''' All buttons are reset first so that exactly one listed button shows the active fill colour
    ''' at a time.
    ''' </summary>
    Private Sub SetButtonActive(activeButton As Guna2Button)
        ' Check if the button is the active one and change its color
        ResetButtonColors()
        activeButton.FillColor = activeFillColor ' Change fill color for active button
        activeButton.ForeColor = buttonForeColor ' Change text color to indicate active
    End Sub

    Private Sub BTN_ADD_TRANSACTION_Click(sender As Object, e As EventArgs) Handles BTN_ADD_TRANSACTION.Click

        ' FormManager.ShowSingleton opens the transaction form through a single-instance helper,
        ' unlike the ShowDialog calls used elsewhere in this file.
        Dim frm = FormManager.ShowSingleton(Of frmTransaction)()

    End Sub

    Private Sub BTN_QUARY_TRANSACTION_Click(sender As Object, e As EventArgs) Handles BTN_QUARY_TRANSACTION.Click
        ' The shared flag is set to 0 and then passed to the query form as a ScreenTransitions
        ' value, so the form receives the mode for being opened from this button.
        TEMP_TRANSACTION_QUARY = 0
        Dim queryForm = FormManager.ShowSingleton(Of frmTransactionQuary)()
        queryForm.Source = CType(TEMP_TRANSACTION_QUARY, ScreenTransitions)
    End Sub


    Private Sub BTN_ADD_EXPENS_Click(sender As Object, e As EventArgs) Handles BTN_ADD_EXPENS.Click
        frmExpense.ShowDialog()
    End Sub

    Private Sub BTN_QUARY_EXPENS_Click(sender As Object, e As EventArgs) Handles BTN_QUARY_EXPENS.Click
        frmExpenseQuary.ShowDialog()
    End Sub

    Private Sub BTN_ADD_ACCOUNT_Click(sender As Object, e As EventArgs) Handles BTN_ADD_ACCOUNT.Click

        ' TEMP_GET_ACCOUNT is set to 0 before the dialog opens. The card click actions in
        ' LoadStatistics set the same flag in the same way before opening this form.
        TEMP_GET_ACCOUNT = 0
        frmGetAccount.ShowDialog()
    End Sub

    Private Sub BTN_ADD_CUSTOMER_Click(sender As Object, e As EventArgs) Handles BTN_ADD_CUSTOMER.Click
        TEMP_GET_CUSTOMER = 0
        frmGetCustomer.ShowDialog()
    End Sub

    Private Sub BTN_ADD_EXPENS_TYPE_Click(sender As Object, e As EventArgs) Handles BTN_ADD_EXPENS_TYPE.Click
        frmExpenseType.ShowDialog()
    End Sub
    Private Sub BTN_ADD_ACCOUNT_TYPE_Click(sender As Object, e As EventArgs) Handles BTN_ADD_ACCOUNT_TYPE.Click
        frmAccountTypevb.ShowDialog()
    End Sub

    ''' <summary>
    ''' Close starts FormClosing, whose background worker also shows the login form when it
    ''' finishes. This handler shows the login form right away as well.
    ''' </summary>
    Private Sub Guna2Button5_Click(sender As Object, e As EventArgs) Handles Guna2Button5.Click
        Me.Close()
        frmLogin.Show()
    End Sub


    Private Sub BTN_USERS_Click(sender As Object, e As EventArgs) Handles BTN_USERS.Click
        frmUsers.ShowDialog()
    End Sub

    Private Sub ToggleSwitch_CheckedChanged(sender As Object, e As EventArgs) Handles ToggleSwitch.CheckedChanged
        ToggleSwitchEnableDate(ToggleSwitch.Checked)
    End Sub

    ''' <summary>
    ''' The argument is typed Object and converted with CBool, so any value CBool accepts works
    ''' here. The toggle passes its Boolean Checked state.
    ''' </summary>
    Private Sub ToggleSwitchEnableDate(isEnable As Object)
        START_DATE.Enabled = CBool(isEnable)
        END_DATE.Enabled = CBool(isEnable)
    End Sub

    Private Sub BTN_VIEW_Click(sender As Object, e As EventArgs) Handles BTN_VIEW.Click
        ' --- Optional Date Range Filtering ---
        Dim startDateParam As String = Nothing
        Dim endDateParam As String = Nothing

        ' If the toggle is checked, use the selected dates for filtering.
        If ToggleSwitch.Checked Then
            ' Dates are passed as "yyyy-MM-dd HH:mm:ss" text and include the time of day. A picker
            ' set to 2:30 PM therefore gives a bound of 14:30:00, not midnight.
            startDateParam = START_DATE.Value.ToString("yyyy-MM-dd HH:mm:ss")
            endDateParam = END_DATE.Value.ToString("yyyy-MM-dd HH:mm:ss")
        End If

        Dim combinedFinancialSummary = viewModel.GetCombinedFinancialSummary(startDateParam, endDateParam)
        ' LoadStatistics throws away and rebuilds every card first. The SetValue calls below then
        ' write into those new cards, so the keys used here must match the keys LoadStatistics
        ' creates.
        LoadStatistics(combinedFinancialSummary, combinedFinancialSummary.AccountTypes) ' Update UI with the latest data
        ' Each card is given its value again through SetValue with True. Some values written here
        ' differ from the fields used to build the card; for example, the "NetBalance" card is
        ' built with NetProfit but set here to NetBalance.
        currentCards("TotalIncome").SetValue(combinedFinancialSummary.TotalIncome, True)
        currentCards("TotalOutgoing").SetValue(combinedFinancialSummary.TotalOutgoing, True)
        currentCards("NetBalance").SetValue(combinedFinancialSummary.NetBalance, True)

        currentCards("TotalNegativeCustomerBalance").SetValue(combinedFinancialSummary.TotalNegativeCustomerBalance, True)
        currentCards("TotalPositiveCustomerBalance").SetValue(combinedFinancialSummary.TotalPositiveCustomerBalance, True)
        currentCards("TotalProfit").SetValue(combinedFinancialSummary.TotalProfit, True)
        currentCards("TotalExpenses").SetValue(combinedFinancialSummary.TotalExpenses, True)
        currentCards("NetProfit").SetValue(combinedFinancialSummary.NetProfit, True)
        currentCards("TotalSupplierMoney").SetValue(combinedFinancialSummary.TotalSupplierMoney, True)
        currentCards("TotalGard").SetValue(combinedFinancialSummary.TotalGard, True)
    End Sub

    Private Sub LoadStatistics(fixedStats As StatisticsModel, accountStats As List(Of AccountTypeSummary))

        ' The existing controls are copied to a list before Clear, because Clear only removes
        ' controls from the panel without disposing them. The copy is then used to dispose each
        ' old card and free its resources.
        Dim oldCards = FlowLayoutPanel1.Controls.Cast(Of Control)().ToList()
        FlowLayoutPanel1.Controls.Clear()
        For Each oldCard In oldCards
            oldCard.Dispose()
        Next
        ' currentCards is emptied so that only cards created in this call are kept under their
        ' keys.
        currentCards.Clear()
        ' --- Section 1: Create fixed cards ---
        currentCards("TotalIncome") = New StatisticCard(AppIcons.Increase, "إجمالي الداخل", fixedStats.TotalIncome, AppColors.GreenLight)
        currentCards("TotalOutgoing") = New StatisticCard(AppIcons.Decrease, "إجمالي الخارج", fixedStats.TotalOutgoing, AppColors.RedLight)
        currentCards("NetBalance") = New StatisticCard(AppIcons.FinancialStatement, "اجمالي الحسابات", fixedStats.NetProfit, AppColors.PinkPurple)

        ' Set the click action
        currentCards("NetBalance").OnCardClick = Sub()
                                                     TEMP_GET_ACCOUNT = 0
                                                     frmGetAccount.ShowDialog()

                                                 End Sub

        ' The card titles include the customer counts in parentheses, so the counts are fixed into
        ' the title text when the cards are built.
        currentCards("TotalPositiveCustomerBalance") =
    New StatisticCard(AppIcons.Inward, "رصيد العملاء( " & fixedStats.TotalCustomersWithPositiveBalance & " ) ", fixedStats.TotalPositiveCustomerBalance, AppColors.BlueInventory)

        ' Set the click action
        currentCards("TotalPositiveCustomerBalance").OnCardClick = Sub()
                                                                       TEMP_GET_CUSTOMER = 0
                                                                       frmGetCustomer.ShowDialog()

                                                                   End Sub

        currentCards("TotalNegativeCustomerBalance") =
            New StatisticCard(AppIcons.Out, "ديون العملاء ( " & fixedStats.TotalCustomersWithNegativeBalance & " ) ", fixedStats.TotalNegativeCustomerBalance, AppColors.OrangeLight)

        currentCards("TotalNegativeCustomerBalance").OnCardClick = Sub()
                                                                       TEMP_GET_CUSTOMER = 0
                                                                       frmGetCustomer.ShowDialog()
                                                                   End Sub
        currentCards("TotalProfit") = New StatisticCard(AppIcons.Debt, "إجمالي الربح", fixedStats.TotalProfit, AppColors.CyanDark)

        currentCards("TotalProfit").OnCardClick = Sub()
                                                      frmCustomerProfit.ShowDialog()
                                                  End Sub
        currentCards("TotalExpenses") = New StatisticCard(AppIcons.Supplier, "إجمالي المصروفات", fixedStats.TotalExpenses, AppColors.BrownDebt)

        currentCards("TotalExpenses").OnCardClick = Sub()
                                                        frmExpenseQuary.ShowDialog()
                                                    End Sub

        currentCards("NetProfit") = New StatisticCard(AppIcons.Money, "صافي الربح", fixedStats.TotalCash, AppColors.GreenStrong)
        currentCards("TotalSupplierMoney") = New StatisticCard(AppIcons.Supplier, "حساب الموردين", fixedStats.TotalSupplierMoney, AppColors.GoldOrange)
        currentCards("TotalGard") = New StatisticCard(AppIcons.FinancialStatement, "الجرد الكلي", fixedStats.NetBalance, AppColors.Indigo)

        currentCards("TotalGard").OnCardClick = Sub()
                                                    frmAccountTypeQuary.ShowDialog()
                                                End Sub
        ' Add ALL cards to the FlowLayoutPanel
        For Each cardControl In currentCards.Values
            cardControl.Width = Convert.ToInt32(My.Settings.StatisticCardW)
            cardControl.Height = Convert.ToInt32(My.Settings.StatisticCardH)

            FlowLayoutPanel1.Controls.Add(cardControl)
        Next


        ' Now, loop through the dynamic data and add it to the panel
        Dim availableColors = New Tuple(Of Color, Color)() {
            AppColors.GreenLight, AppColors.BlueInventory, AppColors.PinkPurple, AppColors.OrangeLight,
            AppColors.CyanDark, AppColors.RedLight, AppColors.PurpleCyan, AppColors.GoldOrange, AppColors.Indigo
        }

        ' Only as many account-type cards are made as there are colours. With 12 account types,
        ' Math.Min(12, 9) = 9, so the last three are not shown. With no account types, the loop
        ' does not run.
        Dim colorCount = Math.Min(accountStats.Count, availableColors.Length)
        For i As Integer = 0 To colorCount - 1
            Dim summaryItem = accountStats(i)
            Dim colorPair = availableColors(i)

            ' Each account-type card takes its colour pair by its position in the list, so the
            ' same order of account types gives the same colours each time.
            Dim dynamicCard As New StatisticCard(AppIcons.Phone, summaryItem.AccountTypeName, summaryItem.CurrentTotal, colorPair)
            dynamicCard.Width = Convert.ToInt32(My.Settings.StatisticCardW)
            dynamicCard.Height = Convert.ToInt32(My.Settings.StatisticCardH)

            dynamicCard.OnCardClick = Sub()
                                          TEMP_GET_ACCOUNT = 0
                                          frmGetAccount.ShowDialog()
                                      End Sub

            FlowLayoutPanel1.Controls.Add(dynamicCard)
        Next
    End Sub


    ''' <summary>
    ''' Amounts use the "#,##0.00" format (1234.5 becomes "1,234.50"). TotalRenewAccount is printed
    ''' without formatting.
    ''' </summary>
    Public Sub UpdateStatisticsLabels(viewModel As StatisticsModel)
        LAB_TOTAL_INCOME.Text = viewModel.TotalIncome.ToString("#,##0.00")
        LAB_TOTAL_OUT_GOING.Text = viewModel.TotalOutgoing.ToString("#,##0.00")
        LAB_NET_BALANCE.Text = viewModel.NetBalance.ToString("#,##0.00")

        LAB_TOTAL_PROFIT.Text = viewModel.TotalProfit.ToString("#,##0.00")
        LAB_TOTAL_EXPENSES.Text = viewModel.TotalExpenses.ToString("#,##0.00")
        LAB_NET_PROFIT.Text = viewModel.NetProfit.ToString("#,##0.00")

        LAB_TotalNegativeCustomerBalance.Text = viewModel.TotalNegativeCustomerBalance.ToString("#,##0.00")
        LAB_TotalPositiveCustomerBalance.Text = viewModel.TotalPositiveCustomerBalance.ToString("#,##0.00")
        LAB_TotalSupplierMoney.Text = viewModel.TotalSupplierMoney.ToString("#,##0.00")
        LAB_TOTAL_RENEW_ACCOUNT.Text = viewModel.TotalRenewAccount.ToString()
        LAB_TOTAL_CASH.Text = viewModel.TotalCash.ToString("#,##0.00")
        LAB_TOTAL_GARD.Text = viewModel.TotalGard.ToString("#,##0.00")

        ' The counts are added to the end of the label's current text. RestetStatisticsLabels puts
        ' back the base captions these counts are added to.
        LAB_TotalCustomersWithPositiveBalance.Text &= " ( " & viewModel.TotalCustomersWithPositiveBalance.ToString() & " )"
        LAB_TotalCustomersWithNegativeBalance.Text &= " ( " & viewModel.TotalCustomersWithNegativeBalance.ToString() & " )"
    End Sub

    Public Sub UpdateProgressBars(statistics As List(Of StatisticsModel))
        ' The list must have at least two items: index 0 is used as the current month and index 1
        ' as the previous month.
        Dim currentMonth = statistics(0) ' Last month
        Dim previousMonth = statistics(1)  ' Previous month

        Dim calculatePercentageChange As Func(Of Decimal, Decimal, Decimal) =
            Function(current, previous)
                ' When the previous value is 0, the change is 100 if the current value is positive
                ' and 0 otherwise, which avoids dividing by zero. Otherwise, 150 against 100 gives
                ' (150 − 100) / 100 × 100 = 50.
                Return If(previous = 0, If(current > 0, 100, 0), ((current - previous) / previous * 100))
            End Function

        ' Calculate percentage changes and update progress bars
        UpdateGunaProgressBar(ProgressBarIncome, calculatePercentageChange.Invoke(currentMonth.TotalIncome, previousMonth.TotalIncome))
        UpdateGunaProgressBar(ProgressBarOutgoing, calculatePercentageChange.Invoke(currentMonth.TotalOutgoing, previousMonth.TotalOutgoing))
        UpdateGunaProgressBar(ProgressBarBalance, calculatePercentageChange.Invoke(currentMonth.NetBalance, previousMonth.NetBalance))
        UpdateGunaProgressBar(ProgressBarExpenses, calculatePercentageChange.Invoke(currentMonth.TotalExpenses, previousMonth.TotalExpenses))

        UpdateGunaProgressBar(ProgressBarPositiveCustomer, calculatePercentageChange.Invoke(currentMonth.TotalPositiveCustomerBalance, previousMonth.TotalPositiveCustomerBalance))
        UpdateGunaProgressBar(ProgressBarNegativeCustomer, calculatePercentageChange.Invoke(currentMonth.TotalNegativeCustomerBalance, previousMonth.TotalNegativeCustomerBalance))
        UpdateGunaProgressBar(ProgressBarSupplier, calculatePercentageChange.Invoke(currentMonth.TotalSupplierMoney, previousMonth.TotalSupplierMoney))
        UpdateGunaProgressBar(ProgressBarNetProfit, calculatePercentageChange.Invoke(currentMonth.NetProfit, previousMonth.NetProfit))

        UpdateGunaProgressBar(ProgressBarProfit, calculatePercentageChange.Invoke(currentMonth.TotalProfit, previousMonth.TotalProfit))


    End Sub

    ''' <summary>
    ''' The Decimal change is widened to Double. Values above 100 are capped to fill the bar, but
    ''' the colour check below still uses the uncapped percentage.
    ''' </summary>
    Public Sub UpdateGunaProgressBar(pb As Guna2ProgressBar, percentage As Double)
        pb.Value = CInt(Math.Min(percentage, 100)) ' Ensure the value does not exceed 100%
        ' Change color based on the value
        If percentage >= 50 Then
            pb.ProgressColor = Color.Green
            pb.ProgressColor2 = Color.LightGreen ' Change to a lighter shade for better visibility
        Else
            pb.ProgressColor = Color.Red
            pb.ProgressColor2 = Color.LightCoral ' Change to a lighter shade for better visibility
        End If

    End Sub

    Private Function CalculatePercentage(numerator As Decimal, denominator As Decimal) As Integer
        ' A zero denominator returns 0 instead of throwing. Otherwise the ratio is rounded to a
        ' whole percentage, so 1 out of 3 gives 33.
        Return If(denominator = 0, 0, Convert.ToInt32((numerator / denominator * 100)))
    End Function

    ''' <summary>
    ''' The labels are reset to "0", and only the income and negative-customer progress bars are
    ''' cleared. The two customer-count labels get their base captions back so that
    ''' UpdateStatisticsLabels can add counts to them again.
    ''' </summary>
    Public Sub RestetStatisticsLabels()

        LAB_TOTAL_INCOME.Text = CStr(0)
        LAB_TOTAL_OUT_GOING.Text = CStr(0)
        LAB_NET_BALANCE.Text = CStr(0)

        LAB_TOTAL_PROFIT.Text = CStr(0)
        LAB_TOTAL_EXPENSES.Text = CStr(0)
        LAB_NET_PROFIT.Text = CStr(0)
        LAB_TotalNegativeCustomerBalance.Text = CStr(0)
        LAB_TotalPositiveCustomerBalance.Text = CStr(0)
        LAB_TotalSupplierMoney.Text = CStr(0)
        LAB_TOTAL_CASH.Text = CStr(0)
        LAB_TOTAL_RENEW_ACCOUNT.Text = CStr(0)
        LAB_TOTAL_GARD.Text = CStr(0)
        ProgressBarIncome.Value = 0
        ProgressBarNegativeCustomer.Value = 0
        LAB_TotalCustomersWithPositiveBalance.Text = "رصيد العملاء"
        LAB_TotalCustomersWithNegativeBalance.Text = "ديون العملاء"
    End Sub


    Private Sub BTN_BACKUP_Click(sender As Object, e As EventArgs) Handles BTN_BACKUP.Click
        frmBackupRestore.ShowDialog()
    End Sub

    Private Sub frmMain_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' EndSession and SetOffline run on a worker thread so the UI stays responsive. Closing is
        ' not cancelled, so the form keeps closing while this work runs.
        Dim bw As New BackgroundWorker()
        AddHandler bw.DoWork, Sub(s, args)
                                  SessionViewModel.Instance.EndSession()
                                  authService.SetOffline(currentUser.Serial)
                              End Sub

        ' RunWorkerCompleted is raised on the thread that started the worker, here the UI thread,
        ' so showing the login form from it is done on the UI thread.
        AddHandler bw.RunWorkerCompleted, Sub(s, args)
                                              frmLogin.Show()
                                          End Sub

        bw.RunWorkerAsync()
        ' The loader is shown after the worker starts, to indicate that the sign-out work is still
        ' running while the form closes.
        LOADER.Visible = True
    End Sub


    Private Sub frmMain_Closed(sender As Object, e As EventArgs) Handles Me.Closed
        MyBase.Dispose()
    End Sub
End Class
