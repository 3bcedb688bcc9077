' Windows Forms screen that queries account-type summaries through AccountTypeViewModel, shows the
' view model's AccountTypeTable in a grid and puts three totals in text boxes. On load it either
' lists the accounts under a preset AccountTypeId or runs a summary search. Double-clicking a row
' drills from a date row or an account-type row into a new table from the view model, and the back
' button asks the view model to restore its original table. After every data change the grid is
' rebound, headers are restyled and totals are recalculated. selectedDate carries the day chosen
' at the date level into the later account-type drill-down.
Imports System.Windows.Forms.VisualStyles.VisualStyleElement.Button

Public Class frmAccountTypeQuary
    Public viewModel As New AccountTypeViewModel
    Public selectedStartDate, selectedEndDate
    Property AccountTypeId As Integer
    Public selectedDate As String

    Private Sub frmAccountTypeQuary_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ClearInputs()

        ' For an Integer, comparing with Nothing means comparing with 0, so an id of 0 counts as
        ' unset and the form runs a full search.
        If AccountTypeId <> Nothing Then

            ' selectedDate is still Nothing here unless the caller set it before the form loaded.
            viewModel.GetAccountsUnderType(AccountTypeId, selectedDate)
            UpdateCalculations()
            DataGridResult.DataSource = viewModel.AccountTypeTable
            UpdateGridHeaders()

        Else
            StartSearch()
        End If


    End Sub
    Private Sub frmExpenseQuary_KeyDown(sender As Object, e As KeyEventArgs) Handles MyBase.KeyDown
        If e.KeyCode = Keys.Escape Then

            Me.Close()

        End If
    End Sub
    Private Sub ToggleSwitch_CheckedChanged(sender As Object, e As EventArgs) Handles ToggleSwitch.CheckedChanged
        ' Enable or disable date selection based on ToggleSwitch state
        ToggleSwitchEnableDate(ToggleSwitch.Checked)

    End Sub
    Private Sub RefreshDataGrid()
        viewModel.AccountTypeTable.Clear()
        DataGridResult.DataSource = viewModel.AccountTypeTable
        ClearInputs()

    End Sub


    ''' <summary>
    ''' Sets both pickers to today and disables the date group, but leaves the toggle's checked
    ''' state unchanged.
    ''' </summary>
    Private Sub ClearInputs()

        START_DATE.Value = DateTime.Now
        END_DATE.Value = DateTime.Now
        ToggleSwitchEnableDate(False)
    End Sub
    Private Sub ToggleSwitchEnableDate(isEnable As Boolean)
        GroupBoxDate.Enabled = isEnable

    End Sub

    Private Sub frmExpenseQuary_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        Dispose()
    End Sub

    ''' <summary>
    ''' The label set depends on which key column exists, checked in this order: TRANSACTION_DATE,
    ''' then ACCOUNT_TYPE_CODE, then ACCOUNT_NAME. Every table bound here must also have the three
    ''' total columns.
    ''' </summary>
    Private Sub UpdateGridHeaders()

        With DataGridResult

            If DataGridResult.Columns.Contains("TRANSACTION_DATE") Then

                .Columns("TRANSACTION_DATE").HeaderText = "اليوم"

            ElseIf DataGridResult.Columns.Contains("ACCOUNT_TYPE_CODE") Then
                .Columns("ACCOUNT_TYPE_NAME").HeaderText = "نوع الحساب"
                .Columns("ACCOUNT_TYPE_CODE").Visible = False
            ElseIf DataGridResult.Columns.Contains("ACCOUNT_NAME") Then
                .Columns("ACCOUNT_NAME").HeaderText = "الحساب"
                .Columns("ACCOUNT_CODE").Visible = False

            End If

            .Columns("CURRENT_TOTAL").HeaderText = "الحالي"
            .Columns("PREVIOUS_TOTAL").HeaderText = "الافتتاحي"
            .Columns("DIFFERENCE").HeaderText = "الفرق"


            .CellBorderStyle = DataGridViewCellBorderStyle.[Single]
            .Font = New Font("Arial", 10, FontStyle.Bold)
            .RowTemplate.Height = 35
            .GridColor = Color.Black
            .EnableHeadersVisualStyles = False

            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill

        End With
    End Sub
    Private Sub BTN_SEARCH_Click(sender As Object, e As EventArgs) Handles BTN_SEARCH.Click
        StartSearch()
    End Sub
    Private Sub StartSearch()

        selectedStartDate = START_DATE.Value
        selectedEndDate = END_DATE.Value

        ' Dates are sent as yyyy-MM-dd strings only when the toggle is on. For example, 5 March
        ' 2024 becomes "2024-03-05". When the toggle is off, both dates are empty strings.
        If ToggleSwitch.Checked = True Then
            selectedStartDate = START_DATE.Value.ToString("yyyy-MM-dd")
            selectedEndDate = END_DATE.Value.ToString("yyyy-MM-dd")

        Else
            selectedStartDate = ""
            selectedEndDate = ""

        End If

        viewModel.GetTransactionSummary(CStr(selectedStartDate), CStr(selectedEndDate))
        UpdateCalculations()
        DataGridResult.DataSource = viewModel.AccountTypeTable
        UpdateGridHeaders()
    End Sub
    ''' <summary>
    ''' CalculateAccountType must run before the totals are read. Each total is shown with two
    ''' decimals, so 1234.5 becomes "1234.50".
    ''' </summary>
    Private Sub UpdateCalculations()

        viewModel.CalculateAccountType()
        TXT_TOTAL_CURRENT.Text = viewModel.totalAmountPresent.ToString("F2")
        TXT_TOTAL_OPENING.Text = viewModel.totalAmountOpening.ToString("F2")
        TXT_TOTAL_DIFFERENCE.Text = viewModel.totalAmountDifference.ToString("F2")

    End Sub

    Private Sub BTN_CLOSE_Click(sender As Object, e As EventArgs) Handles BTN_CLOSE.Click
        Me.Close()

    End Sub

    Private Sub BTN_BACK_Click(sender As Object, e As EventArgs) Handles BTN_BACK.Click

        ' Back only acts when the view model holds a saved table. It re-enables the search button
        ' that a date drill-down disabled.
        If viewModel.OriginalDataTable IsNot Nothing Then

            viewModel.BackOriginalDataTable()

            DataGridResult.DataSource = viewModel.AccountTypeTable
            BTN_SEARCH.Enabled = True
            BTN_BACK.Visible = False

            UpdateGridHeaders()
            UpdateCalculations()


        End If
    End Sub

    Private Sub DataGridResult_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridResult.CellDoubleClick

        ' Row index -1 is the header row. Tables with neither key column, such as the account
        ' list, do nothing on double-click.
        If e.RowIndex >= 0 And (DataGridResult.Columns.Contains("ACCOUNT_TYPE_CODE") Or DataGridResult.Columns.Contains("TRANSACTION_DATE")) Then

            Dim selectedRow As DataGridViewRow = DataGridResult.Rows(e.RowIndex)

            If DataGridResult.Columns.Contains("TRANSACTION_DATE") Then

                ' The invariant culture keeps the date text in the same form whatever the user's
                ' locale. Search stays disabled while the grid is showing a single day.
                selectedDate = Convert.ToDateTime(selectedRow.Cells("TRANSACTION_DATE").Value).ToString("yyyy-MM-dd", Globalization.CultureInfo.InvariantCulture)
                BTN_SEARCH.Enabled = False

                viewModel.GetAccountTypeSelectedDate(selectedDate)
            ElseIf DataGridResult.Columns.Contains("ACCOUNT_TYPE_CODE") Then
                Dim accountTypeCode As Integer = Convert.ToInt32(selectedRow.Cells("ACCOUNT_TYPE_CODE").Value)

                ' Passes the day chosen at the date level, if there was one, so the account list
                ' stays limited to that day.
                viewModel.GetAccountsUnderType(accountTypeCode, selectedDate)

            End If

            DataGridResult.DataSource = viewModel.AccountTypeTable
            UpdateGridHeaders()
            UpdateCalculations()
            BTN_BACK.Visible = True
        End If

    End Sub

    Private Sub DataGridResult_CellFormatting(sender As Object, e As DataGridViewCellFormattingEventArgs) Handles DataGridResult.CellFormatting

        ' Formatting for each cell is left entirely to the view model, which receives the event
        ' args and the grid.
        viewModel.FormatCell(e, DataGridResult)


    End Sub


End Class
