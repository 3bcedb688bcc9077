' Shows the due task reminders from TaskViewModel in a grid, relabels or hides its data columns,
' and adds a button column for executing a task. Clicking that button works out the next reminder
' date from today and the row's repeat code, saves it through the view model, and then reloads the
' grid. While the grid paints, REMINDER_DATE cells are reformatted as yyyy-MM-dd.
Imports System.Windows.Forms

Public Class frmTaskReminders
    ''' <summary>
    ''' One view model instance serves both loading the grid and saving new dates from the execute
    ''' click.
    ''' </summary>
    Private taskViewModel As New TaskViewModel()
    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Call FormHelper.ApplyStandardStyle(Me, "الإشعارات", Nothing, Nothing)
    End Sub
    Private Sub frmDueTasks_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        LoadDueTasks()
        ' Styling runs after LoadDueTasks, so the bound data columns already exist when the style
        ' is applied.
        Call DataGridHelper.ApplyDefaultStyle(DataGridResult, DataGridViewAutoSizeColumnsMode.Fill, Nothing, Nothing, Nothing, Nothing, 35, False)
    End Sub

    Private Sub LoadDueTasks()
        ' The returned table must contain every column named below, because indexing a column name
        ' that is not in the grid throws.
        Dim dt As DataTable = taskViewModel.GetDueTasksAsTable(Nothing)
        DataGridResult.DataSource = dt

        With DataGridResult
            .Columns("TITLE").HeaderText = "العنوان"
            .Columns("DESCRIPTION").HeaderText = "الوصف"
            .Columns("REMINDER_DATE").HeaderText = "تاريخ التذكير"
            .Columns("IS_REPEATED").HeaderText = "متكررة؟"
            .Columns("REPEAT_TYPE_NAME").HeaderText = "نوع التكرار"
            .Columns("REPEAT_TYPE_CODE").Visible = False
        End With

        ' LoadDueTasks runs again after each execute click, so this check stops the button column
        ' from being added a second time.
        If Not DataGridResult.Columns.Contains("Execute") Then
            Dim btn As New DataGridViewButtonColumn()
            btn.Name = "Execute"
            btn.HeaderText = "تنفيذ"
            btn.Text = "✅"
            btn.UseColumnTextForButtonValue = True
            btn.AutoSizeMode = DataGridViewAutoSizeColumnMode.AllCells
            DataGridResult.Columns.Add(btn)
        End If

        If DataGridResult.Columns.Contains("TASK_CODE") Then
            DataGridResult.Columns("TASK_CODE").Visible = False
        End If
    End Sub

    Private Sub DataGridDueTasks_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridResult.CellClick
        ' A RowIndex of -1 means the header row. This test ignores header clicks and clicks in any
        ' other column.
        If e.RowIndex >= 0 AndAlso DataGridResult.Columns(e.ColumnIndex).Name = "Execute" Then
            Dim row As DataGridViewRow = DataGridResult.Rows(e.RowIndex)
            Dim taskCode As Integer = CInt(row.Cells("TASK_CODE").Value)
            Dim repeatTypeTitle As String = row.Cells("REPEAT_TYPE_CODE").Value.ToString()
            Dim repeatTypeCode As Integer = CInt(row.Cells("REPEAT_TYPE_CODE").Value)

            Dim today As Date = Date.Today
            ' The next date counts from today, not from the stored reminder date. For example, a
            ' weekly task executed on the 10th gets the 17th, even if it was due on the 3rd.
            Dim nextDate As Date = GetNextReminderDate(today, repeatTypeCode)

            taskViewModel.UpdateReminderDate(taskCode, nextDate)

            MessageBox.Show("تم تنفيذ المهمة وتحديث تاريخ التذكير القادم.", "تم", MessageBoxButtons.OK, MessageBoxIcon.Information)

            ' إعادة تحميل الجدول
            LoadDueTasks()
        End If
    End Sub
    Private Sub DataGridResult_CellFormatting(sender As Object, e As DataGridViewCellFormattingEventArgs) Handles DataGridResult.CellFormatting
        Dim dgv As DataGridView = CType(sender, DataGridView)
        Dim columnName As String = dgv.Columns(e.ColumnIndex).Name

        ' أسماء الأعمدة التاريخية اللي محتاجة تنسيق
        Dim dateColumns As List(Of String) = New List(Of String) From {"REMINDER_DATE"}

        If dateColumns.Contains(columnName) AndAlso e.Value IsNot Nothing AndAlso Not DBNull.Value.Equals(e.Value) Then
            Dim parsedDate As DateTime
            ' If the text cannot be parsed as a date, FormattingApplied stays unset and the grid
            ' falls back to its default formatting.
            If DateTime.TryParse(e.Value.ToString(), parsedDate) Then
                e.Value = parsedDate.ToString("yyyy-MM-dd")
                e.FormattingApplied = True
            End If
        End If
    End Sub
    ''' <summary>
    ''' Any code that does not match one of the four enum cases falls to Case Else and advances one
    ''' day, the same as daily. AddMonths clamps to the end of the month, so Jan 31 becomes Feb 28
    ''' or 29.
    ''' </summary>
    Private Function GetNextReminderDate(currentDate As DateTime, repeatTypeCode As Integer) As DateTime
        Select Case CType(repeatTypeCode, TaskRepeatTypeEnum)
            Case TaskRepeatTypeEnum.Daily
                Return currentDate.AddDays(1)
            Case TaskRepeatTypeEnum.Weekly
                Return currentDate.AddDays(7)
            Case TaskRepeatTypeEnum.Monthly
                Return currentDate.AddMonths(1)
            Case TaskRepeatTypeEnum.Yearly
                Return currentDate.AddYears(1)
            Case Else
                Return currentDate.AddDays(1)
        End Select
    End Function

    Private Sub BTN_CLOSE_Click(sender As Object, e As EventArgs) Handles BTN_CLOSE.Click
        Me.Close()
    End Sub
    Private Sub frmDueTasks_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        MyBase.Dispose() ' Disposes the form instance
    End Sub
End Class
