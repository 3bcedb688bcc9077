''' <summary>
''' Edits reminder tasks in a grid-backed form. LoadTasks binds the grid to the view model's task
''' table. Clicking a row copies its values into the inputs and stores its code in selectedTaskCode,
''' which makes the save button add or update. Ticking IS_ACTIVE in the grid is committed at once
''' and saved alone through UpdateTaskActiveOnly, while isLoadingGrid keeps rebinding from
''' triggering that save. A right-click marks a row for the context-menu delete.
''' </summary>
Public Class frmTask
    Private taskViewModel As New TaskViewModel()
    ''' <summary>
    ''' Zero means no grid row is being edited. BTN_SAVE_Click adds when it is zero and updates
    ''' otherwise, and ClearForm sets it back to zero.
    ''' </summary>
    Private selectedTaskCode As Integer = 0
    ''' <summary>
    ''' Set only while LoadTasks replaces the data source, and checked first in CellValueChanged, so
    ''' that binding never writes IS_ACTIVE back.
    ''' </summary>
    Private isLoadingGrid As Boolean = False  ' متغير جديد لمنع تداخل الأحداث عند تحميل البيانات
    ''' <summary>
    ''' Set only by a right-click on a data cell and read by the context-menu delete, so it keeps
    ''' the last right-clicked row.
    ''' </summary>
    Private selectedRow As DataGridViewRow

    Public Sub New()
        InitializeComponent()
        FormHelper.ApplyStandardStyle(Me, "اضافة تذكير", Nothing, Nothing)
    End Sub

    Private Sub frmTasks_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ComboBoxLoader.LoadTaskRepeatTypes(COMBO_REPEAT_TYPE)
        ' Index zero is also what GetRepeatTypeIndex returns for an unknown repeat name, so it
        ' acts as the default choice.
        COMBO_REPEAT_TYPE.SelectedIndex = 0
        LoadTasks()
        DataGridHelper.ApplyDefaultStyle(DataGridResult, DataGridViewAutoSizeColumnsMode.Fill, Nothing, Nothing, Nothing, Nothing, 35, False)
        ClearForm()
    End Sub

    ' تحميل المهام من خلال الـ ViewModel
    Private Sub LoadTasks()
        isLoadingGrid = True
        DataGridResult.DataSource = taskViewModel.GetTasksTable()
        ' Headers are set again after every binding. The Contains checks let a missing column be
        ' skipped.
        SetGridColumnHeaders()
        isLoadingGrid = False
    End Sub

    Private Sub BTN_SAVE_Click(sender As Object, e As EventArgs) Handles BTN_SAVE.Click
        ' A blank or whitespace-only title stops the save before any model is built.
        If String.IsNullOrWhiteSpace(TXT_TITLE.Text) Then
            MessageBox.Show("يرجى إدخال عنوان المهمة")
            Return
        End If

        ' إنشاء نموذج المهمة من المدخلات
        Dim taskModel As New TaskModel With {
        .TASK_CODE = selectedTaskCode,
        .TITLE = TXT_TITLE.Text.Trim(),
        .DESCRIPTION = TXT_DESCRIPTION.Text.Trim(),
        .REMINDER_DATE = TXT_REMINDER_DATE.Value,
        .IS_REPEATED = CHK_IS_REPEATED.Checked,
        .REPEAT_TYPE = CInt(COMBO_REPEAT_TYPE.SelectedValue),
        .IS_ACTIVE = True
    }

        ' For example, clicking a row with TASK_CODE 7 sets selectedTaskCode to 7, so Save calls
        ' UpdateTask. After ClearForm it is 0, so Save calls AddTask.
        If selectedTaskCode = 0 Then
            ' إضافة مهمة جديدة
            taskViewModel.AddTask(taskModel)
        Else
            ' تحديث مهمة موجودة
            taskViewModel.UpdateTask(taskModel)
        End If

        ' Clearing before reloading resets selectedTaskCode, so the next save creates a new task.
        ClearForm()
        LoadTasks()
    End Sub
    Private Sub BTN_CANCEL_SELECTION_Click(sender As Object, e As EventArgs) Handles BTN_CANCEL_SELECTION.Click
        ClearForm()
    End Sub

    ' دالة لإعادة تعيين المدخلات
    Private Sub ClearForm()
        TXT_TITLE.Clear()
        TXT_DESCRIPTION.Clear()
        TXT_REMINDER_DATE.Value = Date.Today
        CHK_IS_REPEATED.Checked = False
        COMBO_REPEAT_TYPE.SelectedIndex = 0
        selectedTaskCode = 0
    End Sub
    Private Sub DataGridResult_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridResult.CellClick
        ' Header clicks report row index -1 and are ignored.
        If e.RowIndex >= 0 Then
            Dim clickedRow As DataGridViewRow = DataGridResult.Rows(e.RowIndex)
            ' تعيين القيم إلى المدخلات
            selectedTaskCode = CInt(clickedRow.Cells("TASK_CODE").Value)
            TXT_TITLE.Text = clickedRow.Cells("TITLE").Value.ToString()
            TXT_DESCRIPTION.Text = clickedRow.Cells("DESCRIPTION").Value.ToString()
            TXT_REMINDER_DATE.Value = DateTime.Parse(clickedRow.Cells("REMINDER_DATE").Value.ToString())
            CHK_IS_REPEATED.Checked = CBool(clickedRow.Cells("IS_REPEATED").Value)
            Dim repeatTypeText As String = clickedRow.Cells("REPEAT_TYPE").Value.ToString()

            ' The grid shows the repeat type as text, so it is mapped back to a combo index. For
            ' example, "Weekly" gives 2.
            COMBO_REPEAT_TYPE.SelectedIndex = GetRepeatTypeIndex(repeatTypeText)

        End If
    End Sub
    Private Sub DataGridResult_CurrentCellDirtyStateChanged(sender As Object, e As EventArgs) Handles DataGridResult.CurrentCellDirtyStateChanged
        ' Committing the checkbox edit right away makes CellValueChanged fire on the click itself
        ' rather than when the cell loses focus.
        If DataGridResult.IsCurrentCellDirty Then
            DataGridResult.CommitEdit(DataGridViewDataErrorContexts.Commit)
        End If
    End Sub
    Private Sub DataGridResult_CellValueChanged(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridResult.CellValueChanged
        ' Skips changes raised during rebinding and changes to the header row.
        If isLoadingGrid OrElse e.RowIndex < 0 Then Return

        Dim columnName = DataGridResult.Columns(e.ColumnIndex).Name

        If columnName = "IS_ACTIVE" Then
            Dim row = DataGridResult.Rows(e.RowIndex)

            Dim taskCode = CInt(row.Cells("TASK_CODE").Value)
            Dim isActive = CBool(row.Cells("IS_ACTIVE").Value)

            ' Only the code and active flag are filled in. The other fields keep their default
            ' values, and UpdateTaskActiveOnly receives them that way.
            Dim taskModel As New TaskModel() With {
                .TASK_CODE = taskCode,
                .IS_ACTIVE = isActive
            }

            taskViewModel.UpdateTaskActiveOnly(taskModel)
        End If
    End Sub
    Private Sub DataGridResult_CellMouseClick(sender As Object, e As DataGridViewCellMouseEventArgs) Handles DataGridResult.CellMouseClick
        ' Left clicks are handled by CellClick. A right-click only selects the row so the context
        ' menu knows which task to delete.
        If e.Button = MouseButtons.Right Then
            If e.RowIndex >= 0 AndAlso e.ColumnIndex >= 0 Then
                selectedRow = DataGridResult.Rows(e.RowIndex)
                DataGridResult.ClearSelection()
                selectedRow.Selected = True
            End If
        End If
    End Sub
    Private Sub DataGridResult_CellFormatting(ByVal sender As Object, ByVal e As DataGridViewCellFormattingEventArgs) Handles DataGridResult.CellFormatting
        Dim dgv = CType(sender, DataGridView)
        Dim columnName = dgv.Columns(e.ColumnIndex).Name
        Dim dateColumns = New List(Of String) From {"REMINDER_DATE"}

        ' Only REMINDER_DATE is reformatted. Null and DBNull values are left untouched.
        If dateColumns.Contains(columnName) AndAlso e.Value IsNot Nothing AndAlso Not DBNull.Value.Equals(e.Value) Then
            Dim dt As DateTime
            If DateTime.TryParse(e.Value.ToString(), dt) Then
                ' Any time part is dropped from the display, which shows year-month-day only.
                e.Value = dt.ToString("yyyy-MM-dd")
                e.FormattingApplied = True
            End If
        End If
    End Sub
    Private Sub CTX_DELETE_TASK_Click(sender As Object, e As EventArgs) Handles CTX_DELETE_TASK.Click
        ' Does nothing until a row has been right-clicked.
        If selectedRow Is Nothing Then Exit Sub

        Try
            Dim taskCode As Integer = CInt(selectedRow.Cells("TASK_CODE").Value)
            Dim title As String = selectedRow.Cells("TITLE").Value.ToString()

            Dim confirm = MessageBox.Show($"هل أنت متأكد من حذف المهمة: {title}؟", "تأكيد الحذف", MessageBoxButtons.YesNo, MessageBoxIcon.Warning)
            If confirm = DialogResult.Yes Then
                taskViewModel.DeleteTask(taskCode)
                ' Reloading after the delete removes the task from the grid.
                LoadTasks()
                MessageBox.Show("تم حذف المهمة بنجاح.", "تم", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        Catch ex As Exception
            ' A failure while reading the cells or deleting the task is shown to the user instead
            ' of being thrown.
            MessageBox.Show("حدث خطأ أثناء حذف المهمة: " & ex.Message, "خطأ", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Maps Daily, Weekly, Monthly and Yearly to 1 through 4, and any other text to 0. These
    ''' indices must match the order in which LoadTaskRepeatTypes fills the combo.
    ''' </summary>
    Private Function GetRepeatTypeIndex(name As String) As Integer
        Select Case name
            Case "Daily"
                Return 1
            Case "Weekly"
                Return 2
            Case "Monthly"
                Return 3
            Case "Yearly"
                Return 4
            Case Else
                Return 0
        End Select
    End Function
    Private Sub SetGridColumnHeaders()

        With DataGridResult
            ' Hide the column by setting its Visible property to false.
            If .Columns.Contains("TASK_CODE") Then
                ' The code column stays in the grid so that click, delete and active-flag handlers
                ' can read it, but it is hidden from view.
                .Columns("TASK_CODE").Visible = False
            End If

            ' Change the headers according to your needs.
            If .Columns.Contains("TITLE") Then
                .Columns("TITLE").HeaderText = "العنوان"
            End If
            If .Columns.Contains("DESCRIPTION") Then
                .Columns("DESCRIPTION").HeaderText = "الوصف"
            End If
            If .Columns.Contains("REMINDER_DATE") Then
                .Columns("REMINDER_DATE").HeaderText = "تاريخ التذكير"
            End If
            If .Columns.Contains("IS_REPEATED") Then
                .Columns("IS_REPEATED").HeaderText = "متكررة؟"
            End If
            If .Columns.Contains("REPEAT_TYPE") Then
                .Columns("REPEAT_TYPE").HeaderText = "نوع التكرار"
            End If
            If .Columns.Contains("IS_ACTIVE") Then
                .Columns("IS_ACTIVE").HeaderText = "مفعّلة؟"
            End If

        End With
    End Sub
    Private Sub BTN_CLOSE_Click(sender As Object, e As EventArgs) Handles BTN_CLOSE.Click
        Me.Close()
    End Sub

    Private Sub frmTasks_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        MyBase.Dispose()
    End Sub
End Class
