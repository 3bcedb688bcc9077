Imports System.ComponentModel
''' <summary>
''' Audit history form. When built with a transaction id, it shows that transaction's history on
''' load; otherwise it waits for a search.
''' </summary>
Public Class frmTransactionHistory
    Private ReadOnly _historyViewModel As New TransactionHistoryViewModel()
    Private selectedStartDate As String
    Private selectedEndDate As String
    ''' <summary>
    ''' Set only by the constructor that takes an id, and stays Nothing with the parameterless one.
    ''' </summary>
    Private ReadOnly _transactionId As Integer?

    ' Constructor
    Public Sub New()
        ' Mandatory for Windows Forms projects: required by the framework
        InitializeComponent()
    End Sub
    Public Sub New(transactionId As Integer)
        ' Mandatory for Windows Forms projects: required by the framework
        InitializeComponent()
        _transactionId = transactionId
    End Sub

#Region "1. Page Load and Initialization"

    Private Sub frmTransactionHistory_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' Must run before the preset search. It fills the combos, resets the inputs and attaches
        ' the formatting handler, so the first rows bound are formatted too.
        LoadHistory()
        If _transactionId.HasValue Then
            ' Only the id is given. The other filters get the same empty strings the search button
            ' sends for unused filters.
            Dim searchCriteria As New HistorySearchCriteria(CStr(_transactionId.Value), "", "", "", "")
            Dim dataTable As DataTable = _historyViewModel.GetTransactionHistory(searchCriteria)
            DataGridResult.DataSource = dataTable
            UpdateGridHeaders()
        End If

    End Sub
    ''' <summary>
    ''' Call once per form. Each call adds another CellFormatting handler, so a second call would
    ''' run the formatting twice for every cell.
    ''' </summary>
    Private Sub LoadHistory(Optional transactionId As Integer? = Nothing)
        FillComboBox(COMBO_USER_CODE, "TB_USER", "USER_NAME", "USER_ID", "")
        FillComboBox(COMBO_ACTION_TYPE_CODE, "ACTION_TYPE", "ACTION_TYPE_NAME", "ACTION_TYPE_CODE", "")

        ClearInputs()

        ' Attach CellFormatting event handler
        AddHandler DataGridResult.CellFormatting, AddressOf HandleHistoryGridFormatting
    End Sub
    ''' <summary>
    ''' Method to update the header names and add styles
    ''' </summary>
    Private Sub UpdateGridHeaders()
        ' Must run after DataSource is set. The named columns exist only once the bound table has
        ' generated them, and a missing name fails here.
        With DataGridResult
            .AutoGenerateColumns = False
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.None
            .ScrollBars = ScrollBars.Both

            .Columns("TRANSACTION_ID").HeaderText = "كود المعاملة"
            .Columns("CUSTOMER_NAME").HeaderText = "اسم العميل"
            .Columns("ACCOUNT_IN_NAME").HeaderText = "الحساب الداخل"
            .Columns("ACCOUNT_OUT_NAME").HeaderText = "الحساب الخارج"
            .Columns("AMOUNT").HeaderText = "المبلغ"
            .Columns("PROFIT").HeaderText = "الربح"
            .Columns("ACCOUNT_OUT_FEE").HeaderText = "التكاليف"
            .Columns("NOTES").HeaderText = "ملاحظات"
            .Columns("TRANSACTION_TYPE_NAME").HeaderText = "نوع المعاملة"
            .Columns("IS_CASH_PROFIT").HeaderText = "ربح نقدي"
            .Columns("USER_NAME").HeaderText = "بواسطة"
            .Columns("ACTION_AT").HeaderText = "تاريخ الإجراء"
            .Columns("ACTION_TYPE_NAME").HeaderText = "نوع الإجراء"

            ' Set column widths
            .Columns("TRANSACTION_ID").Width = 70
            .Columns("CUSTOMER_NAME").Width = 150
            .Columns("ACCOUNT_IN_NAME").Width = 120
            .Columns("ACCOUNT_OUT_NAME").Width = 120
            .Columns("AMOUNT").Width = 100
            .Columns("PROFIT").Width = 50
            .Columns("ACCOUNT_OUT_FEE").Width = 50
            .Columns("NOTES").Width = 100
            .Columns("TRANSACTION_TYPE_NAME").Width = 70
            .Columns("IS_CASH_PROFIT").Width = 50
            .Columns("USER_NAME").Width = 70
            .Columns("ACTION_AT").Width = 150
            .Columns("ACTION_TYPE_NAME").Width = 60

            .CellBorderStyle = DataGridViewCellBorderStyle.Single
            .RowTemplate.Height = 35
            .GridColor = Color.Black
            .EnableHeadersVisualStyles = False

            .DefaultCellStyle.Font = New Font("Arial", 10, FontStyle.Bold)
            .ColumnHeadersDefaultCellStyle.Font = New Font("Arial", 11, FontStyle.Bold)
            .ColumnHeadersDefaultCellStyle.ForeColor = Color.White

            .DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        End With

        ' Hide unnecessary columns
        Dim columnsToHide As String() = {"ID", "CUSTOMER_CODE", "ACCOUNT_IN_CODE", "ACCOUNT_OUT_CODE", "ACTION_BY"}
        ' These are checked with Contains, so columns absent from the result are skipped, unlike
        ' the lookups above.
        For Each column In columnsToHide
            If DataGridResult.Columns.Contains(column) Then
                DataGridResult.Columns(column).Visible = False
            End If
        Next
    End Sub

#End Region

#Region "2.   Buttons Handle"

    Private Sub BTN_CLOSE_Click(sender As Object, e As EventArgs) Handles BTN_CLOSE.Click
        Me.Close()
    End Sub
    ''' <summary>
    ''' Button to search based on selected criteria.
    ''' </summary>
    Private Sub BTN_SEARCH_Click(sender As Object, e As EventArgs) Handles BTN_SEARCH.Click
        ' Dates are sent without time as "yyyy-MM-dd", and as empty strings when the toggle is
        ' off, whatever the pickers hold.
        selectedStartDate = If(ToggleSwitch.Checked, START_DATE.Value.ToString("yyyy-MM-dd"), "")
        selectedEndDate = If(ToggleSwitch.Checked, END_DATE.Value.ToString("yyyy-MM-dd"), "")

        Dim searchCriteria As New HistorySearchCriteria(
            TXT_TRANSACTION_ID.Text,
            CStr(ChkLike(COMBO_USER_CODE)),
            CStr(ChkLike(COMBO_ACTION_TYPE_CODE)),
            selectedStartDate,
            selectedEndDate
        )

        Dim dataTable As DataTable = _historyViewModel.GetTransactionHistory(searchCriteria)
        DataGridResult.DataSource = dataTable
        UpdateGridHeaders()
    End Sub
    ''' <summary>
    ''' Handles the Escape key press event to close the form.
    ''' </summary>
    ''' <param name="sender">The source of the event.</param>
    ''' <param name="e">An KeyEventArgs that contains the event data, including the key pressed.</param>
    Private Sub frmTransactionHistory_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then
            Me.Close() ' Close the form when the Escape key is pressed
        End If
    End Sub
    ''' <summary>
    ''' Handles the FormClosing event to perform necessary cleanup and release resources.
    ''' This method is triggered when the form is about to close and is responsible for safely disposing of the form's resources.
    ''' </summary>
    ''' <param name="sender">The source of the event that triggered the FormClosing event.
    ''' This typically refers to the form itself.</param>
    ''' <param name="e">The arguments for the FormClosing event, which may contain information
    ''' about the close reason and allow the user to cancel the form closure if necessary.</param>
    Private Sub frmTransactionHistory_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        MyBase.Dispose()
    End Sub
    Private Sub ToggleSwitch_CheckedChanged(sender As Object, e As EventArgs) Handles ToggleSwitch.CheckedChanged
        ToggleSwitchEnableDate(ToggleSwitch.Checked)
    End Sub
    Private Sub ClearInputs()
        ' An index of -1 leaves the combo with no selection.
        COMBO_USER_CODE.SelectedIndex = -1
        COMBO_ACTION_TYPE_CODE.SelectedIndex = -1
        TXT_TRANSACTION_ID.Clear()
        START_DATE.Value = DateTime.Now
        END_DATE.Value = DateTime.Now
        ToggleSwitch.Checked = False
        ToggleSwitchEnableDate(False)
    End Sub
    Private Sub BTN_CLEAN_Click(sender As Object, e As EventArgs) Handles BTN_CLEAN.Click
        ClearInputs()
    End Sub
    Private Sub ToggleSwitchEnableDate(isEnable As Boolean)
        GroupBoxDate.Enabled = isEnable
    End Sub
#End Region

#Region "3.   Data Grid Handle"

    ''' <summary>
    ''' This is Shared and uses only the sender and the event args, so it works for any grid with
    ''' these column names. It runs for every visible cell, including repaints.
    ''' </summary>
    Public Shared Sub HandleHistoryGridFormatting(sender As Object, e As DataGridViewCellFormattingEventArgs)
        Dim grid = DirectCast(sender, DataGridView)
        ' A negative row index is the header row, which has no data cells.
        If e.RowIndex < 0 Then Return

        ' ●──────────────────────────────────────────Format ACTION_AT column to 'yyyy-MM-dd hh:mm tt'
        If grid.Columns(e.ColumnIndex).Name = "ACTION_AT" AndAlso e.Value IsNot Nothing Then
            Dim actionAtDate As DateTime
            If DateTime.TryParse(e.Value.ToString(), actionAtDate) Then
                ' "hh" with "tt" gives 12-hour time. For example, 14:05 shows as "02:05" plus the
                ' current culture's PM designator.
                e.Value = actionAtDate.ToString("yyyy-MM-dd hh:mm tt")
                ' If parsing fails, FormattingApplied stays unset and the raw value is shown.
                e.FormattingApplied = True
            End If
        End If

        ' ●──────────────────────────────────────────Format currency columns with commas (AMOUNT, PROFIT, ACCOUNT_OUT_FEE)
        Dim columnsToFormat As String() = {"AMOUNT", "PROFIT", "ACCOUNT_OUT_FEE"}
        If columnsToFormat.Contains(grid.Columns(e.ColumnIndex).Name) AndAlso e.Value IsNot Nothing Then
            Dim value As Decimal
            If Decimal.TryParse(e.Value.ToString(), value) Then
                ' For example, 1234567.5 shows as "1,234,567.50" in a culture that uses a comma
                ' for grouping and a dot for decimals.
                e.Value = value.ToString("#,##0.00")
                e.FormattingApplied = True
            End If
        End If

        ' ●──────────────────────────────────────────Apply conditional formatting to rows based on ACTION_TYPE_NAME
        Dim actionTypeName = grid.Rows(e.RowIndex).Cells("ACTION_TYPE_NAME").Value.ToString()
        ' Names not listed here keep the row's existing colour. A DBNull value becomes an empty
        ' string and matches no case.
        Select Case actionTypeName
            Case "إنشاء"
                grid.Rows(e.RowIndex).DefaultCellStyle.BackColor = Color.LightGreen
            Case "تعديل"
                grid.Rows(e.RowIndex).DefaultCellStyle.BackColor = Color.LightBlue
            Case "حذف"
                grid.Rows(e.RowIndex).DefaultCellStyle.BackColor = Color.LightCoral
        End Select
    End Sub
#End Region

End Class
