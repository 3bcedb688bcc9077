' Queries expenses and shows them in a grid, either as detailed rows or as per-type totals,
' depending on ToggleSwitchTotal. The search button builds the filter from the expense-type combo
' and an optional date range, then asks the view model to load the matching rows. After loading,
' the grid is bound to the view model's ExpenseTable, its headers are relabelled and the summary
' boxes are refreshed. ClearInputs returns the filters to their defaults on load and on the clean
' button.
Imports System.Windows.Forms.VisualStyles.VisualStyleElement

Public Class frmExpenseQuary

    ''' <summary>
    ''' Holds ExpenseTable, which the grid binds to, and the totals read by UpdateCalculations.
    ''' </summary>
    Private _viewModel As New ExpenseViewModel()
    ''' <summary>
    ''' Declared as Object because each search sets them to either a formatted date string or an
    ''' empty string.
    ''' </summary>
    Private selectedStartDate, selectedEndDate As Object

    Private Sub frmExpenseQuary_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        FillComboBox(COMBO_EXPENSE_TYPE, "EXPENSE_TYPE_CODE", "EXPENSE_TYPE_NAME", "EXPENSE_TYPE_CODE", "")
        ClearInputs()
    End Sub

    Private Sub frmExpenseQuary_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then Me.Close()
    End Sub

    Private Sub ToggleSwitch_CheckedChanged(sender As Object, e As EventArgs) Handles ToggleSwitch.CheckedChanged
        ToggleSwitchEnableDate(ToggleSwitch.Checked)

    End Sub

    Private Sub RefreshDataGrid()
        _viewModel.ExpenseTable.Clear()
        DataGridResult.DataSource = _viewModel.ExpenseTable
        ClearInputs()
    End Sub

    Private Sub ClearInputs()
        ' شكل الواجهة الرئيسية 
        COMBO_EXPENSE_TYPE.SelectedIndex = -1
        START_DATE.Value = DateTime.Now
        END_DATE.Value = DateTime.Now

        ToggleSwitch.Checked = False
        ' Called directly because setting Checked to False when it is already False raises no
        ' CheckedChanged, so the date group would otherwise stay as it was.
        ToggleSwitchEnableDate(False)

    End Sub

    Private Sub ToggleSwitchEnableDate(ByVal isEnable As Boolean)
        GroupBoxDate.Enabled = isEnable
    End Sub

    Private Sub frmExpenseQuary_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        Me.Dispose()
    End Sub

    Private Sub UpdateGridHeaders()
        With DataGridResult
            .Columns("EXPENSE_TYPE_NAME").HeaderText = "المصروف"
            .Columns("AMOUNT").HeaderText = "المبلغ"

            ' In totals mode only the name and amount columns are relabelled; the detail columns
            ' are touched only for the detailed result.
            If ToggleSwitchTotal.Checked = False Then

                .Columns("EXPENSE_ID").HeaderText = "كود المصروف"
                .Columns("EXPENSE_TYPE_CODE").HeaderText = "نوع المصروف"
                .Columns("EXPENSE_TYPE_CODE").Visible = False
                .Columns("NOTES").HeaderText = "الملاحظات"
                .Columns("CREATED_DATE").HeaderText = "تاريخ الإنشاء"
                .Columns("UPDATED_DATE").HeaderText = "تاريخ التحديث"
            End If


            .CellBorderStyle = DataGridViewCellBorderStyle.Single
            .Font = New Font("Arial", 10, FontStyle.Bold)
            .RowTemplate.Height = 35
            .GridColor = Color.Black

            ' Without this, the system visual style would override custom header styling.
            .EnableHeadersVisualStyles = False

            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill

        End With
    End Sub
    Private Sub BTN_SEARCH_Click(sender As Object, e As EventArgs) Handles BTN_SEARCH.Click
        selectedStartDate = START_DATE.Value
        selectedEndDate = END_DATE.Value

        ' التأكد من ضبط القيم فقط إذا تم اختيار التاريخ
        If ToggleSwitch.Checked = True Then
            selectedStartDate = START_DATE.Value.ToString("yyyy-MM-dd")
            selectedEndDate = END_DATE.Value.ToString("yyyy-MM-dd")
        Else
            selectedStartDate = ""
            selectedEndDate = ""
        End If
        ' The totals switch chooses between the grouped query and the detailed query, both filling
        ' the same ExpenseTable.
        If ToggleSwitchTotal.Checked = True Then
            _viewModel.GetQuaryExpensesTotals(ChkLike(COMBO_EXPENSE_TYPE), selectedStartDate, selectedEndDate)
        Else
            _viewModel.LoadFilteredExpenses(ChkLike(COMBO_EXPENSE_TYPE), selectedStartDate, selectedEndDate)
        End If


        ' تحميل البيانات مباشرة في DataGridView
        DataGridResult.DataSource = _viewModel.ExpenseTable

        ' تعديل عناوين الأعمدة بعد التحميل
        UpdateGridHeaders()
        ' Must run after loading so the totals reflect the new ExpenseTable.
        UpdateCalculations()

    End Sub

    Private Sub UpdateCalculations()
        _viewModel.CalculateExpenses()
        ' Shown with two decimals, so an amount of 1250.5 appears as "1250.50".
        TXT_TOTAL_OUT.Text = _viewModel.totalAmount.ToString("F2")
        TXT_TOTAL.Text = _viewModel.totalResult.ToString()
    End Sub

    Private Sub BTN_CLOSE_Click(sender As Object, e As EventArgs) Handles BTN_CLOSE.Click
        Me.Close()
    End Sub

    Private Sub ToggleSwitchTotal_CheckedChanged(sender As Object, e As EventArgs) Handles ToggleSwitchTotal.CheckedChanged

    End Sub

    Private Sub BTN_CLEAN_Click(sender As Object, e As EventArgs) Handles BTN_CLEAN.Click
        ClearInputs()
    End Sub

End Class
