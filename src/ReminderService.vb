''' <summary>
''' Shows a randomly chosen remembrance phrase as an info toast once when constructed and then on
''' every tick of a one-minute WinForms timer. The phrases come from a fixed list that LoadAzkar
''' fills before the first display. Each display draws from one shared Random, so the same phrase
''' can appear twice in a row. When a form is open, the toast is raised through the first open
''' form's thread.
''' </summary>
Public Class ReminderService
    Private WithEvents reminderTimer As Timer

    Private messageService As GunaToastMessageService

    Private azkarList As List(Of String)
    Private rand As New Random()

    Public Sub New()
        messageService = New GunaToastMessageService()
        ' LoadAzkar must come before the first ShowRandomZikr; with no list yet, that call would
        ' exit without showing anything.
        LoadAzkar()
        ShowRandomZikr()

        ' The timer is started after the first toast, so the next phrase appears about one minute
        ' after construction.
        reminderTimer = New Timer()
        reminderTimer.Interval = 60000 ' كل دقيقة
        reminderTimer.Start()
    End Sub

    Private Sub LoadAzkar()
        azkarList = New List(Of String) From {
            "سبحان الله وبحمده",
            "سبحان الله العظيم",
            "لا إله إلا الله",
            "الحمد لله",
            "الله أكبر",
            "أستغفر الله",
            "لا حول ولا قوة إلا بالله",
            "اللهم صل وسلم على نبينا محمد",
            "سبحان الله وبحمده عدد خلقه ورضا نفسه وزنة عرشه ومداد كلماته",
            "لا إله إلا الله وحده لا شريك له، له الملك وله الحمد وهو على كل شيء قدير"
        }
    End Sub

    Private Sub reminderTimer_Tick(sender As Object, e As EventArgs) Handles reminderTimer.Tick
        ShowRandomZikr()
    End Sub

    Private Sub ShowRandomZikr()
        ' A missing or empty list ends the call quietly instead of letting rand.Next(0) give index
        ' 0 on an empty list.
        If azkarList Is Nothing OrElse azkarList.Count = 0 Then Exit Sub

        ' Next(Count) gives 0 to Count-1; with the ten loaded phrases the index is 0 through 9.
        Dim index As Integer = rand.Next(azkarList.Count)
        Dim zikr As String = azkarList(index)


        If Application.OpenForms.Count > 0 Then
            Dim mainForm = Application.OpenForms(0)
            ' Invoke runs the toast on the thread that owns the first open form whenever the
            ' caller is on another thread.
            If mainForm.InvokeRequired Then
                mainForm.Invoke(Sub() messageService.ShowInfo("ذكر اليوم", zikr))
            Else
                messageService.ShowInfo("ذكر اليوم", zikr)
            End If
        Else
            messageService.ShowInfo("ذكر اليوم", zikr)
        End If

    End Sub
End Class
