''' <summary>
''' Lets the user view a summary of denominations, optionally filtered by a date range. On load, the
''' date inputs are reset, the total box gets numeric-textbox events, and a search runs with the
''' date filter off. Each search passes the dates to the view model as yyyy-MM-dd strings when the
''' toggle is on, or as empty strings when it is off. The view model then fills its table and
''' computes a total, the total is shown to two decimals, and the grid is rebound and styled.
''' Flipping the toggle only enables or disables the date group box and never starts a search.
''' </summary>
Public Class frmDenominationsQuary
    ''' <summary>
    ''' One instance is shared by the search, the total calculation and the grid binding for the
    ''' form's lifetime.
    ''' </summary>
    Dim _viewModel As New DenominationsViewModel
    ''' <summary>
    ''' Held as Object so they can hold either a Date or a string, and StartSearch overwrites them
    ''' before each use.
    ''' </summary>
    Private selectedStartDate, selectedEndDate As Object

    Private Sub frmDenominationsQuary_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ClearInputs()
        Mcontrol.BindNumberTextBoxEvents(TXT_TOTAL_BALANCE)
        StartSearch()
    End Sub

    Private Sub frmExpenseQuary_KeyDown(sender As Object, e As KeyEventArgs) Handles MyBase.KeyDown
        If e.KeyCode = Keys.Escape Then
            Me.Close()
        End If
    End Sub

    Private Sub ToggleSwitch_CheckedChanged(sender As Object, e As EventArgs) Handles ToggleSwitch.CheckedChanged
        ToggleSwitchEnableDate(ToggleSwitch.Checked)

    End Sub

    Private Sub RefreshDataGrid()
        ' Clearing the shared table also empties the grid that is bound to it.
        _viewModel.AccountTypeTable.Clear()
        DataGridResult.DataSource = _viewModel.AccountTypeTable
        ClearInputs()
    End Sub

    Private Sub ClearInputs()
        START_DATE.Value = DateTime.Now
        END_DATE.Value = DateTime.Now
        ToggleSwitch.Checked = False
        ' Called directly because setting Checked to False raises CheckedChanged only if the value
        ' actually changes.
        ToggleSwitchEnableDate(False)
    End Sub

    Private Sub ToggleSwitchEnableDate(isEnable As Boolean)
        GroupBoxDate.Enabled = isEnable
    End Sub

    Private Sub frmExpenseQuary_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        Me.Dispose()
    End Sub

    Private Sub UpdateGridHeaders()
        With DataGridResult
            .Columns("DENOMINATION").HeaderText = "الفئه"
            .Columns("TOTAL_QUANTITY").HeaderText = "اجمالي العدد"
            .Columns("TOTAL_AMOUNT").HeaderText = "اجمالي المبلغ"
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

        If ToggleSwitch.Checked = True Then
            selectedStartDate = START_DATE.Value.ToString("yyyy-MM-dd")
            selectedEndDate = END_DATE.Value.ToString("yyyy-MM-dd")
        Else
            selectedStartDate = ""
            selectedEndDate = ""
        End If

        _viewModel.GetTransactionDenominationsSummary(CStr(selectedStartDate), CStr(selectedEndDate))
        ' Runs after the fetch so the total reflects the newly filled table.
        UpdateCalculations()

        DataGridResult.DataSource = _viewModel.AccountTypeTable

        ' Runs after binding because the named columns exist only once DataSource is set.
        UpdateGridHeaders()

    End Sub


    Private Sub UpdateCalculations()
        _viewModel.CalculateTotal()

        ' F2 formats with two decimals in the current culture, so 1250.5 shows as 1250.50.
        TXT_TOTAL_BALANCE.Text = _viewModel.totalAmount.ToString("F2")
    End Sub

    Private Sub BTN_CLOSE_Click(sender As Object, e As EventArgs) Handles BTN_CLOSE.Click
        Me.Close()
    End Sub

    Private Sub BTN_CLEAN_Click(sender As Object, e As EventArgs) Handles BTN_CLEAN.Click
        ' Resets only the dates and the toggle, so the grid and total keep the last results.
        ClearInputs()
    End Sub

End Class
