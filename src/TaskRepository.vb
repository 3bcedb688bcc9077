' Data access for the TASKS table. Each public method builds a parameterized SQL statement and
' passes it to DatabaseManager. Some methods change rows: insert, full update, delete,
' reminder-date advance and active flag. The others return a DataTable for display. Both queries
' join TASK_REPEAT_TYPES to bring in the repeat name, and ConvertRowToTask maps a row back into a
' TaskModel.
Imports System.Data.SqlClient
Public Class TaskRepository

    Public Sub InsertTask(task As TaskModel)
        ' TASK_CODE is not in the column list, so any code value the model holds is ignored on
        ' insert.
        Dim sql = "
            INSERT INTO TASKS 
            (TITLE, DESCRIPTION, REMINDER_DATE, IS_REPEATED, REPEAT_TYPE, LAST_TRIGGERED_DATE, IS_ACTIVE)
            VALUES 
            (@TITLE, @DESCRIPTION, @REMINDER_DATE, @IS_REPEATED, @REPEAT_TYPE, @LAST_TRIGGERED_DATE, @IS_ACTIVE)
        "
        ' An empty last-triggered date is sent as DBNull.Value. Both branches are typed Object so
        ' the If operator has a single result type that can carry either a date or DBNull.
        Dim parameters = New List(Of SqlParameter) From {
            DatabaseManager.CreateParam("@TITLE", task.TITLE),
            DatabaseManager.CreateParam("@DESCRIPTION", task.DESCRIPTION),
            DatabaseManager.CreateParam("@REMINDER_DATE", task.REMINDER_DATE),
            DatabaseManager.CreateParam("@IS_REPEATED", task.IS_REPEATED),
            DatabaseManager.CreateParam("@REPEAT_TYPE", task.REPEAT_TYPE),
            DatabaseManager.CreateParam("@LAST_TRIGGERED_DATE", If(task.LAST_TRIGGERED_DATE.HasValue, CType(task.LAST_TRIGGERED_DATE.Value, Object), DBNull.Value)),
            DatabaseManager.CreateParam("@IS_ACTIVE", task.IS_ACTIVE)
        }
        DatabaseManager.ExecuteNonQuery(sql, parameters)
    End Sub


    Public Sub UpdateTask(task As TaskModel)
        ' Overwrites every editable column of the row whose TASK_CODE matches. A code that matches
        ' no row leaves the table unchanged, and the statement itself does not fail.
        Dim sql = "
            UPDATE TASKS SET 
                TITLE = @TITLE,
                DESCRIPTION = @DESCRIPTION,
                REMINDER_DATE = @REMINDER_DATE,
                IS_REPEATED = @IS_REPEATED,
                REPEAT_TYPE = @REPEAT_TYPE,
                LAST_TRIGGERED_DATE = @LAST_TRIGGERED_DATE,
                IS_ACTIVE = @IS_ACTIVE
            WHERE TASK_CODE = @TASK_CODE
        "
        Dim parameters = New List(Of SqlParameter) From {
            DatabaseManager.CreateParam("@TASK_CODE", task.TASK_CODE),
            DatabaseManager.CreateParam("@TITLE", task.TITLE),
            DatabaseManager.CreateParam("@DESCRIPTION", task.DESCRIPTION),
            DatabaseManager.CreateParam("@REMINDER_DATE", task.REMINDER_DATE),
            DatabaseManager.CreateParam("@IS_REPEATED", task.IS_REPEATED),
            DatabaseManager.CreateParam("@REPEAT_TYPE", task.REPEAT_TYPE),
            DatabaseManager.CreateParam("@LAST_TRIGGERED_DATE", If(task.LAST_TRIGGERED_DATE.HasValue, CType(task.LAST_TRIGGERED_DATE.Value, Object), DBNull.Value)),
            DatabaseManager.CreateParam("@IS_ACTIVE", task.IS_ACTIVE)
        }
        DatabaseManager.ExecuteNonQuery(sql, parameters)
    End Sub


    Public Sub DeleteTask(taskCode As Integer)
        Dim sql = "DELETE FROM TASKS WHERE TASK_CODE = @CODE"
        DatabaseManager.ExecuteNonQuery(sql, New SqlParameter() {
            DatabaseManager.CreateParam("@CODE", taskCode)
        })
    End Sub


    Public Function GetAllTasksAsTable() As DataTable
        ' The LEFT JOIN keeps tasks whose REPEAT_TYPE has no match in TASK_REPEAT_TYPES, giving
        ' them a NULL name. The REPEAT_TYPE column returned here is that name, not the numeric
        ' code stored in TASKS.
        Dim sql As String = "
    SELECT 
        T.TASK_CODE,
        T.TITLE,
        T.DESCRIPTION,
        T.REMINDER_DATE,
        T.IS_REPEATED,
        R.REPEAT_TYPE_NAME AS REPEAT_TYPE,
        T.IS_ACTIVE
    FROM TASKS T
    LEFT JOIN TASK_REPEAT_TYPES R ON T.REPEAT_TYPE = R.REPEAT_TYPE_CODE
    ORDER BY T.REMINDER_DATE ASC
    "
        Return DatabaseManager.ExecuteDataTable(sql, Nothing)
    End Function
    Public Function GetDueTasksAsTable(checkDate As Date) As DataTable
        ' Returns active tasks whose reminder is at or before checkDate, so an overdue reminder
        ' keeps being returned until its date is moved past the check. The repeat code and repeat
        ' name come back as separate columns.
        Dim sql As String = "
        SELECT 
            T.TASK_CODE,
            T.TITLE,
            T.DESCRIPTION,
            T.REMINDER_DATE,
            T.IS_REPEATED,
            R.REPEAT_TYPE_CODE,
            R.REPEAT_TYPE_NAME
        FROM TASKS T
        LEFT JOIN TASK_REPEAT_TYPES R ON T.REPEAT_TYPE = R.REPEAT_TYPE_CODE
        WHERE T.IS_ACTIVE = 1 AND T.REMINDER_DATE <= @DATE
        ORDER BY T.REMINDER_DATE ASC
    "

        Return DatabaseManager.ExecuteDataTable(sql, New SqlParameter() {
        DatabaseManager.CreateParam("@DATE", checkDate)
    })
    End Function

    Public Sub UpdateReminderDate(taskCode As Integer, newDate As Date)
        ' LAST_TRIGGERED_DATE takes the local clock time of this call, not newDate, so it records
        ' when the reminder fired rather than when it is next due.
        Dim sql As String = "
            UPDATE TASKS 
            SET REMINDER_DATE = @NEW_DATE, LAST_TRIGGERED_DATE = @NOW
            WHERE TASK_CODE = @CODE
        "
        DatabaseManager.ExecuteNonQuery(sql, New SqlParameter() {
        DatabaseManager.CreateParam("@NEW_DATE", newDate),
        DatabaseManager.CreateParam("@NOW", Date.Now),
        DatabaseManager.CreateParam("@CODE", taskCode)
    })
    End Sub


    ''' <summary>
    ''' Field(Of T) throws on NULL for the non-nullable value columns, so only LAST_TRIGGERED_DATE
    ''' is checked with IsNull first. The row must carry all eight columns under these names.
    ''' </summary>
    Private Function ConvertRowToTask(row As DataRow) As TaskModel
        Return New TaskModel With {
            .TASK_CODE = row.Field(Of Integer)("TASK_CODE"),
            .TITLE = row.Field(Of String)("TITLE"),
            .DESCRIPTION = row.Field(Of String)("DESCRIPTION"),
            .REMINDER_DATE = row.Field(Of Date)("REMINDER_DATE"),
            .IS_REPEATED = row.Field(Of Boolean)("IS_REPEATED"),
            .REPEAT_TYPE = row.Field(Of Integer)("REPEAT_TYPE"),
            .LAST_TRIGGERED_DATE = If(row.IsNull("LAST_TRIGGERED_DATE"), Nothing, CType(row("LAST_TRIGGERED_DATE"), Date?)),
            .IS_ACTIVE = row.Field(Of Boolean)("IS_ACTIVE")
        }
    End Function
    Public Sub UpdateTaskActiveOnly(task As TaskModel)
        ' Only IS_ACTIVE is written. The rest of the stored row keeps its values whatever else the
        ' model holds.
        Dim sql = "
        UPDATE TASKS 
        SET IS_ACTIVE = @ACTIVE
        WHERE TASK_CODE = @CODE
    "
        DatabaseManager.ExecuteNonQuery(sql, New SqlParameter() {
        DatabaseManager.CreateParam("@ACTIVE", task.IS_ACTIVE),
        DatabaseManager.CreateParam("@CODE", task.TASK_CODE)
    })
    End Sub

End Class
