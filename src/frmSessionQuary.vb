''' <summary>
''' Queries session records for a selected user, optionally limited to a date range, and shows them
''' in a grid. On load it fills the user combo box from TB_USER, resets the inputs and sizes the
''' form. The search button turns the toggle state into either date strings or empty strings and
''' asks the shared SessionViewModel instance to load matching rows into its SessionTable. It then
''' binds that table to the grid and relabels and styles its columns, while cell formatting renders
''' the balance, cash and profit columns as money.
''' </summary>
Public Class frmSessionQuary

    ''' <summary>
    ''' Typed as Object because the search handler first stores DateTime values here and then
    ''' replaces them with strings.
    ''' </summary>
    Private selectedStartDate, selectedEndDate As Object
    Private Sub frmSessionQuary_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        FillComboBox(COMBO_USER, "TB_USER", "USER_NAME", "USER_ID", "")
        ClearInputs()
        FormHelper.SetFormSizeAndCenter(Me, 0.9, 0.9)
    End Sub

    Private Sub frmSessionQuary_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then
            Me.Close()
        End If
    End Sub

    Private Sub RefreshDataGrid()
        SessionViewModel.Instance.SessionTable.Clear()
        DataGridResult.DataSource = SessionViewModel.Instance.SessionTable
        ClearInputs()
    End Sub
    Private Sub ClearInputs()
        COMBO_USER.SelectedIndex = -1
        START_DATE.Value = DateTime.Now
        END_DATE.Value = DateTime.Now
        ToggleSwitch.Checked = False
        ' Called directly because CheckedChanged does not fire when the toggle is already
        ' unchecked, so without this the date group could stay enabled.
        ToggleSwitchEnableDate(False)
    End Sub
    Private Sub ToggleSwitchEnableDate(isEnable As Boolean)
        GroupBoxDate.Enabled = isEnable
    End Sub
    Private Sub frmSession_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        Me.Dispose()
    End Sub
    ''' <summary>
    ''' Must run after the DataSource is set, since columns are looked up by name and a name missing
    ''' from SessionTable gives Nothing, so setting its HeaderText throws.
    ''' </summary>
    Private Sub UpdateGridHeaders()
        With DataGridResult
            .Columns("SESSION_ID").HeaderText = "رقم الجلسة"
            .Columns("USER_NAME").HeaderText = "اسم المستخدم"
            .Columns("START_DATE_TIME").HeaderText = "تاريخ البدء"
            .Columns("END_DATE_TIME").HeaderText = "تاريخ الانتهاء"
            .Columns("SESSION_DURATION").HeaderText = "مدة الجلسة"
            .Columns("TRANSACTIONS_COUNT").HeaderText = "عدد المعاملات"
            .Columns("PREVIOUS_BALANCE").HeaderText = "الرصيد السابق"
            .Columns("FINAL_BALANCE").HeaderText = "الرصيد النهائي"
            .Columns("TOTAL_PROFIT").HeaderText = "إجمالي الربح"
            .Columns("PREVIOUS_CASH").HeaderText = "رصيد نقدي سابق"
            .Columns("FINAL_CASH").HeaderText = "رصيد نقدي نهائي"
            .Columns("FINAL_TOTAL").HeaderText = "الإجمالي"

            ' Hide SESSION_ID column
            .Columns("SESSION_ID").Visible = False


            ' Set borders and formatting
            .CellBorderStyle = DataGridViewCellBorderStyle.Single

            ' Set font and header style
            .Font = New Font("Arial", 10, FontStyle.Bold)
            .RowTemplate.Height = 35
            .GridColor = Color.Black
            .EnableHeadersVisualStyles = False
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
        End With
    End Sub
    Private Sub BTN_SEARCH_Click(sender As Object, e As EventArgs) Handles BTN_SEARCH.Click
        selectedStartDate = START_DATE.Value
        selectedEndDate = END_DATE.Value
        ' Both branches overwrite the DateTime values assigned just above, so the load call only
        ' ever receives ten-character year-month-day strings or empty strings.
        If ToggleSwitch.Checked Then
            'Load sessions within the selected date range
            selectedStartDate = START_DATE.Value.ToString("yyyy-MM-dd")
            selectedEndDate = END_DATE.Value.ToString("yyyy-MM-dd")
        Else
            'Load sessions for only user_name
            selectedStartDate = ""
            selectedEndDate = ""
        End If

        SessionViewModel.Instance.LoadFilteredExpenses(ChkLike(COMBO_USER), selectedStartDate, selectedEndDate)
        ' Rebinding after the load makes the grid show the reloaded table before the headers are
        ' renamed.
        DataGridResult.DataSource = SessionViewModel.Instance.SessionTable
        UpdateGridHeaders()
    End Sub
    Private Sub BTN_CLOSE_Click(sender As Object, e As EventArgs) Handles BTN_CLOSE.Click
        Me.Close()
    End Sub
    Private Sub ToggleSwitch_CheckedChanged(sender As Object, e As EventArgs) Handles ToggleSwitch.CheckedChanged
        ToggleSwitchEnableDate(ToggleSwitch.Checked)
    End Sub
    Private Sub BTN_CLEAN_Click(sender As Object, e As EventArgs) Handles BTN_CLEAN.Click
        ClearInputs()
    End Sub
    Private Sub DataGridResult_CellFormatting(sender As Object, e As DataGridViewCellFormattingEventArgs) Handles DataGridResult.CellFormatting
        Dim currencyColumns As New List(Of String) From {
        "PREVIOUS_BALANCE",
        "FINAL_BALANCE",
        "TOTAL_PROFIT",
        "PREVIOUS_CASH",
        "FINAL_CASH"
    }

        ' FINAL_TOTAL is not in the list, so it keeps default formatting. Non-numeric values pass
        ' through untouched. For example, 1234567.5 is shown as "1,234,567.50", and
        ' FormattingApplied stops the grid from formatting it again.
        If currencyColumns.Contains(DataGridResult.Columns(e.ColumnIndex).Name) AndAlso e.Value IsNot Nothing Then
            If IsNumeric(e.Value) Then
                e.Value = Convert.ToDecimal(e.Value).ToString("#,##0.00") ' Format with thousands separator
                e.FormattingApplied = True
            End If
        End If
    End Sub
End Class
