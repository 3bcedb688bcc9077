' Sits between the forms and TaskRepository, and most methods pass calls straight through.
' Reminder handling shows a modal message and then, for repeating tasks, moves the stored reminder
' date forward by one period computed by GetNextReminderDate.
Imports System.Windows.Forms
Public Class TaskViewModel
    Private ReadOnly repo As New TaskRepository()


    Public Function GetTasksTable() As DataTable
        Return repo.GetAllTasksAsTable()
    End Function
    Public Function GetDueTasksAsTable(Optional untilDate As Date? = Nothing) As DataTable
        ' With no argument the check date is Date.Today, which is midnight, so a reminder set for
        ' 09:00 today is not yet returned.
        Dim checkDate As Date = If(untilDate Is Nothing, Date.Today, untilDate.Value)
        Return repo.GetDueTasksAsTable(checkDate)
    End Function
    Public Sub HandleTaskReminder(task As TaskModel)
        MessageBox.Show($"🔔 {task.TITLE}{Environment.NewLine}{task.DESCRIPTION}",
                        "تذكير مهمة",
                        MessageBoxButtons.OK,
                        MessageBoxIcon.Information)

        If task.IS_REPEATED Then


            ' The next date is counted from the stored reminder date, not from now. A daily task
            ' three days overdue moves to two days overdue and is still due on the next check.
            Dim nextDate = GetNextReminderDate(task.REMINDER_DATE, task.REPEAT_TYPE)
            repo.UpdateReminderDate(task.TASK_CODE, nextDate)
        End If
    End Sub
    Public Sub AddTask(task As TaskModel)
        repo.InsertTask(task)
    End Sub

    Public Sub UpdateTask(task As TaskModel)
        repo.UpdateTask(task)
    End Sub

    Public Sub DeleteTask(taskCode As Integer)
        repo.DeleteTask(taskCode)
    End Sub

    ''' <summary>
    ''' Codes 1 to 4 step by a day, a week, a month or a year, and any other code returns the date
    ''' unchanged. AddMonths clamps to the end of the month, so 31 January becomes the last day of
    ''' February.
    ''' </summary>
    Public Function GetNextReminderDate(currentDate As Date, repeatType As Integer) As Date
        Select Case repeatType
            Case 1 ' يومي
                Return currentDate.AddDays(1)
            Case 2 ' أسبوعي
                Return currentDate.AddDays(7)
            Case 3 ' شهري
                Return currentDate.AddMonths(1)
            Case 4 ' سنوي
                Return currentDate.AddYears(1)
            Case Else
                Return currentDate
        End Select
    End Function

    Public Sub UpdateTaskActiveOnly(task As TaskModel)
        repo.UpdateTaskActiveOnly(task)
    End Sub

    Public Sub UpdateReminderDate(taskCode As Integer, newDate As Date)
        repo.UpdateReminderDate(taskCode, newDate)
    End Sub
End Class
