Public Class frmSupplierMoneyQuary
    Private _viewModel As New SupplierMoneyViewModel()
    Private selectedStartDate As String
    Private selectedEndDate As String

    Private Sub frmSupplierMoneyQuary_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        FillComboBox(COMBO_SUPPLIER_CODE, "SUPPLIER_CODE", "SUPPLIER_NAME", "SUPPLIER_CODE", "")
        ClearInputs()
    End Sub
    'CHICK RETURN
    Private Sub frmSupplierMoneyQuary_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then Close()
    End Sub


    Private Sub ToggleSwitch_CheckedChanged(sender As Object, e As EventArgs) Handles ToggleSwitch.CheckedChanged
        ToggleSwitchEnableDate(ToggleSwitch.Checked)
    End Sub
    'METHODS
    Private Sub RefreshDataGrid()
        ' Refresh the DataGridView with the data
        _viewModel.SupplierMoneyTable.Clear()
        DataGridResult.DataSource = _viewModel.SupplierMoneyTable
        ClearInputs()
    End Sub
    Private Sub ClearInputs()
        COMBO_SUPPLIER_CODE.SelectedIndex = -1
        START_DATE.Value = DateTime.Now
        END_DATE.Value = DateTime.Now
        ' Turns the date-range switch off and disables the date group.
        ToggleSwitch.Checked = False
        ToggleSwitchEnableDate(False)

    End Sub

    Private Sub ToggleSwitchEnableDate(isEnable As Boolean)
        GroupBoxDate.Enabled = isEnable
    End Sub

    Private Sub frmSupplierMoneyQuary_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        MyBase.Dispose()
    End Sub

    Private Sub UpdateGridHeaders()
        With DataGridResult
            ' Reset column headers
            .Columns("SUPPLIER_NAME").HeaderText = "المورد"
            .Columns("AMOUNT").HeaderText = "المبلغ"

            ' These columns exist only in the per-payment result. In totals mode a name lookup
            ' here would return Nothing and setting HeaderText would throw.
            If Not ToggleSwitchTotal.Checked Then
                ' Set headers for pay-in case
                .Columns("SUPPLIER_MONEY_ID").HeaderText = "كود العملية"

                .Columns("SUPPLIER_CODE").HeaderText = "كود المورد"
                .Columns("NOTES").HeaderText = "الملاحظات"
                .Columns("CREATED_DATE").HeaderText = "تاريخ الإنشاء"
                .Columns("UPDATED_DATE").HeaderText = "تاريخ التحديث"
            End If

            ' Set additional properties (unchanged)
            .CellBorderStyle = DataGridViewCellBorderStyle.Single
            .Font = New Drawing.Font("Arial", 10, FontStyle.Bold)
            .RowTemplate.Height = 35
            .GridColor = Color.Black
            .EnableHeadersVisualStyles = False
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill

        End With
    End Sub

    'EVENTS
    Private Sub BTN_SEARCH_Click(sender As Object, e As EventArgs) Handles BTN_SEARCH.Click
        ' Get selected date range only if the ToggleSwitch is checked
        selectedStartDate = If(ToggleSwitch.Checked, START_DATE.Value.ToString("yyyy-MM-dd"), "")
        ' When the date range is off, both bounds are passed as empty strings rather than today's
        ' date, whatever the pickers show.
        selectedEndDate = If(ToggleSwitch.Checked, END_DATE.Value.ToString("yyyy-MM-dd"), "")

        ' Check if ToggleSwitchTotal is true (indicating we want to load totals for all payments)
        If ToggleSwitchTotal.Checked Then
            ' Load totals for all payments if ToggleSwitchTotal is true
            _viewModel.LoadSupplierPaymentsTotals(ChkLike(COMBO_SUPPLIER_CODE), selectedStartDate, selectedEndDate)
        Else
            ' Otherwise, load all payments (or filtered ones by date range)
            _viewModel.LoadFilteredSupplierPayments(ChkLike(COMBO_SUPPLIER_CODE), selectedStartDate, selectedEndDate)
        End If

        ' Rebind after loading so the grid builds its columns from the table just filled.
        ' UpdateGridHeaders looks columns up by name and must run after this.
        DataGridResult.DataSource = _viewModel.SupplierMoneyTable
        UpdateGridHeaders()
        ' Reads the table that the grid is now bound to, so it must run after the rebinding and
        ' after the load above.
        UpdateCalculations()
    End Sub


    Private Sub UpdateCalculations()
        ' Calculate the total amount paid
        Dim totalAmount = _viewModel.SupplierMoneyTable.Compute("SUM(AMOUNT)", "")
        ' SUM over zero rows gives DBNull, so an empty result shows "0.00".
        If IsDBNull(totalAmount) OrElse String.IsNullOrEmpty(totalAmount.ToString) Then
            TXT_TOTAL_IN.Text = "0.00"
        Else
            ' Rounds to two places, e.g. amounts 150.5 and 20 give "170.50".
            TXT_TOTAL_IN.Text = Convert.ToDecimal(totalAmount).ToString("F2") ' Format to 2 decimal places
        End If

        ' Count the number of payments
        TXT_TOTAL.Text = DataGridResult.RowCount
    End Sub

    Private Sub BTN_CLOSE_Click(sender As Object, e As EventArgs) Handles BTN_CLOSE.Click
        Close()
    End Sub

    Private Sub BTN_CLEAN_Click(sender As Object, e As EventArgs) Handles BTN_CLEAN.Click
        ClearInputs()
    End Sub

    Private Sub DataGridResult_CellFormatting(sender As Object, e As DataGridViewCellFormattingEventArgs) Handles DataGridResult.CellFormatting
        _viewModel.FormatCell(e, DataGridResult)
    End Sub
End Class
