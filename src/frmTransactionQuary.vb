Public Class frmTransactionQuary


    ''' <summary>
    ''' The grid, the totals, printing and WhatsApp all share this view model's TransactionTable.
    ''' </summary>
    Private _viewModel As New TransactionViewModel()
    Private selectedStartDate As String
    Private selectedEndDate As String
    Private selectedRow As DataGridViewRow
    Public Property Source As ScreenTransitions = ScreenTransitions.HomeToGetCustomer

    Public Sub New()

        InitializeComponent()
        Call FormHelper.ApplyStandardStyle(Me, "إستعلامات المعاملات", Nothing, Nothing)

    End Sub


    Private Sub frmTransactionQuary_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        DataGridResult.ContextMenuStrip = ContextMenuStrip 'Associate the ContextMenuStrip with the DataGridView
        ComboBoxLoader.LoadCustomers(COMBO_CUSTOMER)
        ComboBoxLoader.LoadAccounts(COMBO_ACCOUNT)
        ComboBoxLoader.LoadTransactionTypes(COMBO_TRANSACTION_TYPE)
        ComboBoxLoader.LoadUsers(COMBO_USER_CODE)
        ComboBoxLoader.LoadAccountTypes(COMBO_ACCOUNT_TYPE_CODE)
        ComboBoxLoader.LoadStores(COMBO_STORE_CODE) ' Populate the COMBO_STORE_CODE
        ' Bind events for numeric TextBoxes
        Call BindNumberTextBoxEvents(TXT_TOTAL_IN)
        Call BindNumberTextBoxEvents(TXT_TOTAL_OUT)
        Call BindNumberTextBoxEvents(TXT_TOTAL_PROFIT)
        Call BindNumberTextBoxEvents(TXT_TOTAL_IN_DRAWER)
        Call BindNumberTextBoxEvents(TXT_TOTAL_ALL)
        DateRangeComboHelper.InitCombo(COMBO_DATE_RANGE, START_DATE, END_DATE)
        ' This runs after every combo is filled, so each one starts with no selection. It also
        ' overwrites both pickers with the current time.
        Call ClearInputs()

        ' Center the form with 90% relative to the screen
        FormHelper.SetFormSizeAndCenter(Me, 0.9, 0.9)


        ' Attach the CellFormatting event handler for color formatting
        AddHandler DataGridResult.CellFormatting, AddressOf DataGridTransactionHelper.HandleCellFormatting
        ' Calling the helper method in Form_Load
        NumberTextBoxHelper.BindNumberValidation(TXT_AMOUNT)

    End Sub

    Private Sub frmTransactionQuary_KeyDown(sender As Object, e As KeyEventArgs) Handles MyBase.KeyDown
        If e.KeyCode = Keys.Escape Then
            Me.Close() ' Close the form when the user presses the Escape key
        End If
    End Sub

    Private Sub frmTransactionQuary_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        ' Release resources if necessary
        MyBase.Dispose()
    End Sub


    Private Sub ToggleSwitch_CheckedChanged(sender As Object, e As EventArgs) Handles ToggleSwitch.CheckedChanged
        Call ToggleSwitchEnableDate(ToggleSwitch.Checked) ' Call your toggle function with the current state

    End Sub
    Private Sub RefreshDataGrid()
        ' The table is cleared and rebound before the inputs are reset, so the grid empties along
        ' with the filters.
        _viewModel.TransactionTable.Clear()
        DataGridResult.DataSource = _viewModel.TransactionTable ' Rebind DataGridView

        ' Clear user inputs
        ClearInputs()
    End Sub

    Private Sub ClearInputs()
        COMBO_TRANSACTION_TYPE.SelectedIndex = -1
        COMBO_ACCOUNT.SelectedIndex = -1
        COMBO_CUSTOMER.SelectedIndex = -1
        COMBO_USER_CODE.SelectedIndex = -1
        COMBO_ACCOUNT_TYPE_CODE.SelectedIndex = -1
        COMBO_STORE_CODE.SelectedIndex = -1 ' Clear COMBO_STORE_CODE
        TXT_NOTES.Clear()
        START_DATE.Value = DateTime.Now
        END_DATE.Value = DateTime.Now

        ' If ActiveStartDayTime is true, update START_DATE to DayStartTime but allow the user to change it later.
        If My.Settings.ActiveStartDayTime Then
            ' The start of day replaces START_DATE only when the setting is on and parses as
            ' "hh:mm tt" in the invariant culture. For example, "01:30 PM" gives today at
            ' 13:30:00. On a parse failure START_DATE stays at the current time.
            Dim currentDate As DateTime = DateTime.Now
            Dim startTimeString As String = My.Settings.StartDayTime
            ' Parse the DayStartTime string into a DateTime object
            Dim dayStartTime As DateTime

            ' Assuming StartDayTime is in "hh:mm tt" format (e.g., "01:30 PM")
            If DateTime.TryParseExact(startTimeString, "hh:mm tt", Globalization.CultureInfo.InvariantCulture, Globalization.DateTimeStyles.None, dayStartTime) Then
                ' Set START_DATE to today's date with the time from DayStartTime
                START_DATE.Value = New DateTime(currentDate.Year, currentDate.Month, currentDate.Day, dayStartTime.Hour, dayStartTime.Minute, 0)
            End If
        End If

        ' The toggle is turned off and the date group disabled, so dates are not searched.
        ToggleSwitch.Checked = False
        ToggleSwitchEnableDate(False)
        TXT_AMOUNT.Text = ""

    End Sub
    Private Sub ToggleSwitchEnableDate(ByVal isEnable As Boolean)
        GroupBoxDate.Enabled = isEnable
    End Sub


    Private Sub UpdateCalculations()
        Dim calculations = _viewModel.CalculateTransactions(False)

        TXT_TOTAL_IN.Text = calculations.TotalIn.ToString("F2")
        TXT_TOTAL_OUT.Text = calculations.TotalOut.ToString("F2")
        TXT_TOTAL_PROFIT.Text = calculations.Profit.ToString("F2")
        ' Drawer is money in minus money out, for example 500.00 - 200.00 = 300.00. The hidden
        ' overall total adds profit: 300.00 + 50.00 = 350.00.
        TXT_TOTAL_IN_DRAWER.Text = (calculations.TotalIn - calculations.TotalOut).ToString("F2")
        TXT_TOTAL_ALL.Text = ((calculations.TotalIn - calculations.TotalOut) + calculations.Profit).ToString("F2")

        TXT_TOTAL.Text = calculations.TotalCount.ToString()
    End Sub


    Private Sub BTN_SEARCH_Click(sender As Object, e As EventArgs) Handles BTN_SEARCH.Click
        ' Dates go to the search only while the toggle is on. Otherwise both are empty strings,
        ' which means no date filter. The 24-hour "yyyy-MM-dd HH:mm:ss" text differs from the
        ' pickers' "hh:mm tt" display, so 01:30 PM is sent as 13:30:00.
        selectedStartDate = If(ToggleSwitch.Checked, START_DATE.Value.ToString("yyyy-MM-dd HH:mm:ss"), "")
        selectedEndDate = If(ToggleSwitch.Checked, END_DATE.Value.ToString("yyyy-MM-dd HH:mm:ss"), "")
        ' Filter the transactions based on input criteria
        Dim criteria As New TransactionSearchCriteria(
      If(String.IsNullOrEmpty(COMBO_CUSTOMER.Text), "", "= " & COMBO_CUSTOMER.SelectedValue),
      If(String.IsNullOrEmpty(COMBO_ACCOUNT.Text), "", "= " & COMBO_ACCOUNT.SelectedValue),
      If(String.IsNullOrEmpty(COMBO_TRANSACTION_TYPE.Text), "", "= " & COMBO_TRANSACTION_TYPE.SelectedValue),
      selectedStartDate,
      selectedEndDate,
      If(String.IsNullOrEmpty(COMBO_USER_CODE.Text), "", "= " & COMBO_USER_CODE.SelectedValue),
      "",
      If(String.IsNullOrEmpty(COMBO_ACCOUNT_TYPE_CODE.Text), "", "= " & COMBO_ACCOUNT_TYPE_CODE.SelectedValue),
      If(String.IsNullOrEmpty(COMBO_STORE_CODE.Text), "", "= " & COMBO_STORE_CODE.SelectedValue), ' STORE_CODE
      TXT_NOTES.Text, ' NOTES
      False, ' DELETED not used
      TXT_AMOUNT.Text
  )
        ' Each combo filter is sent as "= " plus the selected value, or "" when the combo text is
        ' empty. The third empty argument is always sent blank.
        _viewModel.LoadFilteredTransactions(criteria)
        DataGridResult.DataSource = _viewModel.TransactionTable

        ' Update the grid headers with translations using DataGridTransactionHelper
        DataGridTransactionHelper.UpdateGridHeaders(DataGridResult)
        UpdateCalculations()

    End Sub

    Private Sub BTN_CLEAN_Click(sender As Object, e As EventArgs) Handles BTN_CLEAN.Click
        ClearInputs()
    End Sub


    Private Sub BTN_CLOSE_Click(sender As Object, e As EventArgs)
        Me.Close()

    End Sub


    Private Sub BTN_GET_ACCOUNT_Click(sender As Object, e As EventArgs) Handles BTN_GET_ACCOUNT.Click

        TEMP_GET_ACCOUNT = 3
        frmGetAccount.ShowDialog()
    End Sub


    Private Sub BTN_GET_CUSTOMER_Click(sender As Object, e As EventArgs) Handles BTN_GET_CUSTOMER.Click

        TEMP_GET_CUSTOMER = 3

        frmGetCustomer.ShowDialog()
    End Sub


    Private Sub DataGridResult_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridResult.CellDoubleClick
        If e.RowIndex >= 0 Then
            ' This local hides the field of the same name. A double-click leaves the row used by
            ' the context menu unchanged.
            Dim selectedRow As DataGridViewRow = DataGridResult.Rows(e.RowIndex)
            LoadTransactionDataToScreen(selectedRow)
        End If
    End Sub

    Private Sub LoadTransactionDataToScreen(row As DataGridViewRow)

        ' Source defaults to HomeToGetCustomer. Only TransactionToCustomer also hides this screen
        ' after opening the transaction.
        Select Case Source
            Case ScreenTransitions.TransactionToCustomer

                Dim transactionForm = FormManager.ShowSingleton(Of frmTransaction)()
                transactionForm.LoadTransactionDataFromGrid(row, True)
                Me.Hide()
            Case ScreenTransitions.HomeToGetCustomer

                Dim transactionForm = FormManager.ShowSingleton(Of frmTransaction)()
                transactionForm.LoadTransactionDataFromGrid(row, True)

            Case Else
                MessageBox.Show("غير معروف")
        End Select

    End Sub
    ' Handle MENU_VIEW_TRANSACTION click
    Private Sub MENU_VIEW_TRANSACTION_Click(sender As Object, e As EventArgs) Handles MENU_VIEW_TRANSACTION.Click
        ' Open the Transaction Details form for the selected row
        DataGridTransactionHelper.ShowTransactionDetails(selectedRow)

    End Sub

    ''' <summary>
    ''' selectedRow is set only by a right-click on a real cell. Both context menu handlers read it,
    ''' so it stays Nothing until such a click happens.
    ''' </summary>
    Private Sub DataGridResult_CellMouseClick(sender As Object, e As DataGridViewCellMouseEventArgs) Handles DataGridResult.CellMouseClick
        If e.Button = MouseButtons.Right Then
            Dim rowIndex As Integer = e.RowIndex
            Dim columnIndex As Integer = e.ColumnIndex
            ' Check if the row and column indices are valid
            If rowIndex >= 0 AndAlso columnIndex >= 0 Then
                ' Select the clicked row
                selectedRow = DataGridResult.Rows(rowIndex)

                ' Clear existing selection and select the clicked row
                DataGridResult.ClearSelection()
                DataGridResult.Rows(rowIndex).Selected = True
            End If
        End If
    End Sub

    ' Handle MENU_HISTORY_TRANSACTIONS click
    Private Sub MENU_HISTORY_TRANSACTIONS_Click(sender As Object, e As EventArgs) Handles MENU_HISTORY_TRANSACTIONS.Click
        ' A Nothing selectedRow or a missing "ID" column fails inside this Try and ends as a
        ' warning.
        Try
            ' Convert the ID to a string
            Dim ID As String = Convert.ToString(selectedRow.Cells("ID").Value)
            Dim ID1 As Object = selectedRow.Cells("ID").Value

            ' Open the Transaction History form for the selected row
            Using detailsForm As New frmTransactionHistory(ID1) ' Pass the ID as the argument
                detailsForm.ShowDialog()
            End Using
        Catch ex As Exception
            MessageHelper.ShowWarning("خطأ اثناء تحديد العملية التي تريد حذفها " & ex.Message, "تنبيه")
        End Try
    End Sub
    Private Sub BTN_PRINT_Click(sender As Object, e As EventArgs) Handles BTN_PRINT.Click
        ' The report receives the whole TransactionTable from the last search. It is not limited
        ' to the rows that are visible or selected.
        If DataGridResult.RowCount > 0 Then
            ' Define the report name
            Dim reportName As String = "rptTransactions"
            Dim reportPath As String = ReportConstants.GetReportPath(reportName)

            ' Pass parameters to the report
            Dim reportParameters As New Dictionary(Of String, String) From {
                {"HideAmountColumn", "false"}
            }

            ' Initialize the report viewer form
            Dim reportViewer As New frmReportViewer()

            ' Call the helper method to prepare and show the report
            reportViewer.ShowReport(reportPath, "DataSetTransaction", _viewModel.TransactionTable, reportParameters)

            ' Show the report viewer dialog
            reportViewer.ShowDialog() ' Modal dialog (wait)
        Else
            MessageHelper.ShowWarning("لا يوجد بيانات لطباعتها!", "تنبيه")
        End If
    End Sub

    ' Handle the sorting event
    Private Sub DataGridResult_Sorted(sender As Object, e As EventArgs) Handles DataGridResult.Sorted
        ' Call the method to sort the table and set the DataGridView
        _viewModel.SortAndSetTable(DataGridResult)
    End Sub

    ''' <summary>
    ''' The print report passes HideAmountColumn "false", while this statement passes "True".
    ''' </summary>
    Private Async Sub BTN_SEND_WHATSAPP_Click(sender As Object, e As EventArgs) Handles BTN_SEND_WHATSAPP.Click
        ' Validate customer selection
        Dim selectedRowView As DataRowView = TryCast(COMBO_CUSTOMER.SelectedItem, DataRowView)
        ' The customer combo supplies the name and phone. The statement holds the rows of the last
        ' search that belong to this customer.
        If selectedRowView Is Nothing Then
            MessageHelper.ShowWarning("يرجى اختيار عميل أولاً!", "تنبيه")
            Return
        End If

        ' Extract customer details
        Dim customerName As String = selectedRowView("CUSTOMER_NAME").ToString()
        Dim customerPhone As String = selectedRowView("CUSTOMER_PHONE_NUMBER").ToString()

        ' Delegate the rest to the helper
        Await WhatsAppReportExecutor.SendReportViaWhatsAppAsync(
        LOADER,
        BTN_SEND_WHATSAPP,
        "rptTransactions",
        customerName,
        customerPhone,
        New Dictionary(Of String, String) From {
            {"HideAmountColumn", "True"} ' Additional filter for the transaction report
        },
         New DataView(_viewModel.TransactionTable, "CUSTOMER_CODE = " & COMBO_CUSTOMER.SelectedValue, "", DataViewRowState.CurrentRows).ToTable(), 'datatable
        "DataSetTransaction", 'data set name
        "كشف حساب")

        ' This is reached whenever the awaited send returns without throwing.
        MessageHelper.ShowSuccess("تم ارسال الملف بنجاح", "عملية ناجحه")

    End Sub


End Class
