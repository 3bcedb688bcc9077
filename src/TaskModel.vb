''' <summary>
''' Reminder task record with recurrence fields; LAST_TRIGGERED_DATE is its only nullable date, so
''' it can stay unset.
''' </summary>
Public Class TaskModel
    Public Property TASK_CODE As Integer
    Public Property TITLE As String
    Public Property DESCRIPTION As String
    Public Property REMINDER_DATE As DateTime
    Public Property IS_REPEATED As Boolean
    Public Property REPEAT_TYPE As Integer
    Public Property LAST_TRIGGERED_DATE As DateTime?
    Public Property IS_ACTIVE As Boolean
End Class
