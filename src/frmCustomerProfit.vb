''' <summary>
''' Shows profit summaries in two grids, one per customer and one per account, and keeps one shared
''' pair of total boxes in step with whichever tab is selected. The form reads rows from a view
''' model, binds its tables to the grids, relabels their columns and then sums them. On load and
''' after the back button it shows today's figures for both grids. The search button reloads only
''' the active tab's grid, either for the picked date range when the toggle is on or with empty
''' bounds when it is off.
''' </summary>
Public Class frmCustomerProfit

    ''' <summary>
    ''' Owns both result tables; every load method refills them here before the grids are rebound to
    ''' them.
    ''' </summary>
    Private ReadOnly _viewModel As New CustomerProfitViewModel

    ' ── Constructor ───────────────────────────────────────────────────────────
    Public Sub New()
        InitializeComponent()
        FormHelper.ApplyStandardStyle(Me, "ملخص الأرباح", Nothing, Nothing)
    End Sub

    ' ── Load ──────────────────────────────────────────────────────────────────
    Private Sub frmCustomerProfits_Load(sender As Object, e As EventArgs) _
        Handles MyBase.Load

        ' Fills both grids before styling so the header and format setup further down finds
        ' generated columns.
        LoadToday()

        DataGridHelper.ApplyDefaultStyle(DataGridResultCstomers, DataGridViewAutoSizeColumnsMode.Fill, Nothing, Nothing, Nothing, Nothing, 35, False)
        DataGridHelper.ApplyDefaultStyle(DataGridResultAccounts, DataGridViewAutoSizeColumnsMode.Fill, Nothing, Nothing, Nothing, Nothing, 35, False)

        DateRangeComboHelper.InitCombo(COMBO_DATE_RANGE, START_DATE, END_DATE)

        SetGridHeadersCustomers()
        SetGridHeadersAccounts()

        ' ✅ حساب الإجماليات
        CalculateTotals(ActiveTab = ProfitTab.Accounts)
    End Sub
    ''' <summary>
    ''' Refreshes both tables together, so either tab shows today's data without a second load.
    ''' </summary>
    Private Sub LoadToday()
        _viewModel.LoadTodayProfits()
        _viewModel.LoadAccountTodayProfits()
        ' The grids are rebound after each load so they show the tables the view model now holds.
        DataGridResultCstomers.DataSource = _viewModel.ProfitTable
        DataGridResultAccounts.DataSource = _viewModel.ProfitTableAccount

        ' Headers are set after binding because the grid only has columns once a DataSource is
        ' assigned.
        SetGridHeadersCustomers()
        SetGridHeadersAccounts()

        ' ✅ حساب الإجماليات
        CalculateTotals(ActiveTab = ProfitTab.Accounts)
    End Sub
    Private Sub LoadAllCustomers()
        ' Passes empty strings for both bounds instead of formatted dates, which is the path taken
        ' when the date toggle is off.
        _viewModel.LoadFilteredProfits("", "")
        DataGridResultCstomers.DataSource = _viewModel.ProfitTable
        SetGridHeadersCustomers()
        ' ✅ حساب الإجماليات
        CalculateTotals()
    End Sub
    Private Sub LoadAllAccounts()
        _viewModel.LoadAccountFilteredProfits("", "")
        DataGridResultAccounts.DataSource = _viewModel.ProfitTableAccount
        SetGridHeadersAccounts()
        ' ✅ حساب الإجماليات
        CalculateTotals(True)
    End Sub
    Private Sub LoadByDateCustomers()
        ' Invariant culture keeps the "yyyy-MM-dd HH:mm:ss" text free of the user's locale digits
        ' and calendar, so both bounds use the same fixed layout.
        Dim startDate As String = START_DATE.Value.ToString("yyyy-MM-dd HH:mm:ss", Globalization.CultureInfo.InvariantCulture)
        Dim endDate As String = END_DATE.Value.ToString("yyyy-MM-dd HH:mm:ss", Globalization.CultureInfo.InvariantCulture)
        _viewModel.LoadFilteredProfits(startDate, endDate)
        DataGridResultCstomers.DataSource = _viewModel.ProfitTable
        SetGridHeadersCustomers()
        ' ✅ حساب الإجماليات
        CalculateTotals()
    End Sub
    Private Sub LoadByDateAccounts()
        Dim startDate As String = START_DATE.Value.ToString("yyyy-MM-dd HH:mm:ss", Globalization.CultureInfo.InvariantCulture)
        Dim endDate As String = END_DATE.Value.ToString("yyyy-MM-dd HH:mm:ss", Globalization.CultureInfo.InvariantCulture)
        _viewModel.LoadAccountFilteredProfits(startDate, endDate)
        DataGridResultAccounts.DataSource = _viewModel.ProfitTableAccount
        SetGridHeadersAccounts()
        ' ✅ حساب الإجماليات
        CalculateTotals(True)
    End Sub
    Private Sub BTN_SEARCH_Click(sender As Object, e As EventArgs) Handles BTN_SEARCH.Click

        ' Disabling the button blocks repeated clicks while loading, and the Finally block turns
        ' it back on even when a load throws.
        BTN_SEARCH.Enabled = False
        Cursor.Current = Cursors.WaitCursor
        Try

            Dim IsEnable As Boolean = ToggleSwitch.Checked
            ' Any tab index other than Customers takes the accounts branch.
            If ActiveTab = ProfitTab.Customers Then
                If IsEnable Then
                    LoadByDateCustomers()
                Else
                    LoadAllCustomers()
                End If
            Else
                If IsEnable Then
                    LoadByDateAccounts()
                Else
                    LoadAllAccounts()
                End If
            End If
        Catch ex As Exception
            ' Also catches failures from CalculateTotals, such as a null count or profit cell that
            ' cannot be converted.
            MessageBox.Show("حدث خطأ أثناء البحث: " & ex.Message, "خطأ",
                        MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            Cursor.Current = Cursors.Default
            BTN_SEARCH.Enabled = True
        End Try

    End Sub
    Private Sub BTN_BACK_Click(sender As Object, e As EventArgs) Handles BTN_BACK.Click
        ' When the value changes, this raises ToggleSwitch_CheckedChanged, which disables the date
        ' group before today's data reloads.
        ToggleSwitch.Checked = False
        ' ✅ إعادة تحميل بيانات اليوم
        LoadToday()
    End Sub
    ' ── Tab Changed ──────────────────────────────────────────────────────────
    Private Sub Guna2TabControl1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Guna2TabControl1.SelectedIndexChanged
        ' Both tabs share one pair of total boxes, so the totals are recomputed for the newly
        ' selected tab.
        CalculateTotals(ActiveTab = ProfitTab.Accounts)
    End Sub
    Private Sub CalculateTotals(Optional forAccounts As Boolean = False)
        ' Reads the view model's current table, not the grid, so totals match the last load for
        ' that tab.
        Dim tableToCalculate As DataTable = If(forAccounts, _viewModel.ProfitTableAccount, _viewModel.ProfitTable)

        ' ✅ تحقق من وجود بيانات
        If tableToCalculate Is Nothing OrElse tableToCalculate.Rows.Count = 0 Then
            ' Gives fixed zero text for a missing or empty table, so the boxes never keep figures
            ' from a previous load.
            TXT_TOTAL_TRANSACTIONS.Text = "0"
            TXT_TOTAL_PROFIT.Text = "0.00"
            Return
        End If

        ' ── حساب الإجماليات ───────────────────────────────────────────────────

        Dim totalTransactions As Integer = 0
        Dim totalProfit As Decimal = 0

        For Each row As DataRow In tableToCalculate.Rows
            ' Example: rows with counts 3 and 5 and profits 10.5 and 2.25 give a total of 8 and a
            ' profit shown as 12.75, using the current culture's separators.
            totalTransactions += Convert.ToInt32(row("TransactionCount"))
            totalProfit += Convert.ToDecimal(row("TotalProfit"))
        Next

        ' ── عرض النتائج ───────────────────────────────────────────────────────
        TXT_TOTAL_TRANSACTIONS.Text = totalTransactions.ToString()
        TXT_TOTAL_PROFIT.Text = totalProfit.ToString("N2")
    End Sub

    ' ── Grid Headers ──────────────────────────────────────────────────────────
    Private Sub SetGridHeadersCustomers()
        ' Returns early while the grid is unbound, since there are no columns to relabel yet.
        If DataGridResultCstomers.Columns.Count = 0 Then Exit Sub

        With DataGridResultCstomers
            ' Each column is checked by name, so a table missing a column simply keeps its other
            ' headers.
            If .Columns.Contains("CUSTOMER_NAME") Then
                .Columns("CUSTOMER_NAME").HeaderText = "اسم العميل"
            End If
            If .Columns.Contains("TransactionCount") Then
                .Columns("TransactionCount").HeaderText = "عدد المعاملات"
            End If
            If .Columns.Contains("TotalProfit") Then
                .Columns("TotalProfit").HeaderText = "إجمالي الربح"
                ' N2 shows profit cells with two decimals, matching the total box.
                .Columns("TotalProfit").DefaultCellStyle.Format = "N2"
            End If
        End With
    End Sub

    Private Sub SetGridHeadersAccounts()
        ' The same early return covers the accounts grid before its first binding.
        If DataGridResultAccounts.Columns.Count = 0 Then Exit Sub

        With DataGridResultAccounts
            If .Columns.Contains("ACCOUNT_NAME") Then
                .Columns("ACCOUNT_NAME").HeaderText = "اسم الحساب"
            End If
            If .Columns.Contains("TransactionCount") Then
                .Columns("TransactionCount").HeaderText = "عدد المعاملات"
            End If
            If .Columns.Contains("TotalProfit") Then
                .Columns("TotalProfit").HeaderText = "إجمالي الربح"
                .Columns("TotalProfit").DefaultCellStyle.Format = "N2"
            End If
        End With
    End Sub

    ' ── Close / Keyboard ─────────────────────────────────────────────────────
    Private Sub BTN_CLOSE_Click(sender As Object, e As EventArgs) Handles BTN_CLOSE.Click
        Close()
    End Sub

    Private Sub frmBrand_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        ' Escape closes the form just as the close button does.
        If e.KeyCode = Keys.Escape Then
            Close()
        End If
    End Sub

    Private Sub ToggleSwitch_CheckedChanged(sender As Object, e As EventArgs) _
        Handles ToggleSwitch.CheckedChanged
        ToggleSwitchEnableDate(ToggleSwitch.Checked)
    End Sub

    Private Sub ToggleSwitchEnableDate(isEnable As Boolean)
        ' The date group is enabled only while the toggle is on, which is also when searches use
        ' the date range.
        GroupBoxDate.Enabled = isEnable
    End Sub

    Private Sub frmTransactionQuary_FormClosing(sender As Object,
                                                e As FormClosingEventArgs) _
        Handles Me.FormClosing
        MyBase.Dispose()
    End Sub

    ' ── Helpers ───────────────────────────────────────────────────────────────
    Private ReadOnly Property ActiveTab As ProfitTab
        Get
            ' Casts the selected tab index straight to the enum, so tab order must match Customers
            ' = 0 and Accounts = 1.
            Return CType(Guna2TabControl1.SelectedIndex, ProfitTab)
        End Get
    End Property
    Private Enum ProfitTab
        Customers = 0
        Accounts = 1
    End Enum
End Class
