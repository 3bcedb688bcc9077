''' <summary>
''' Runs the program's forms on one long-lived UI thread (as the program has one), answers its
''' message boxes as a user would, and logs in behind the licence step as DESIGN.md says.
''' </summary>
Public Module Ui
    ''' <summary>Texts of the message boxes answered so far.</summary>
    Public ReadOnly Messages As New List(Of String)
    ''' <summary>Answers for the next message boxes; OK/Yes when empty.</summary>
    Public ReadOnly Answers As New Queue(Of DialogResult)
    ''' <summary>Called for any other modal form that opens; it should close it.</summary>
    Public OnDialog As Action(Of Form)

    Private host As Form
    Private WithEvents watch As Windows.Forms.Timer

    Private Sub EnsureStarted()
        If host IsNot Nothing Then Return
        Dim ready As New ManualResetEvent(False)
        Dim t As New Thread(Sub()
                                host = New Form With {.ShowInTaskbar = False}
                                Dim h = host.Handle
                                watch = New Windows.Forms.Timer With {.Interval = 100}
                                watch.Start()
                                ready.Set()
                                ' Mono's X11 driver can throw from inside its own message queue (an expose
                                ' for a window already gone); the loop then goes on, as nothing of a test's is lost.
                                Do
                                    Try
                                        Application.Run()
                                        Exit Do
                                    Catch ex As NullReferenceException
                                    End Try
                                Loop
                            End Sub)
        t.SetApartmentState(ApartmentState.STA)
        t.IsBackground = True
        t.Start()
        ready.WaitOne()
    End Sub

    Private abandon As Boolean

    ''' <summary>
    ''' Runs the action on the UI thread; its exception reaches the test. A run that doesn't return
    ''' within three minutes has its open dialogs cancelled and fails, so no test hangs the suite.
    ''' </summary>
    Public Sub Run(action As Action)
        EnsureStarted()
        Dim failure As Exception = Nothing
        Dim pending = host.BeginInvoke(Sub()
                                           Try
                                               action()
                                           Catch ex As Exception
                                               failure = ex
                                           End Try
                                       End Sub)
        If Not pending.AsyncWaitHandle.WaitOne(TimeSpan.FromMinutes(3)) Then
            abandon = True
            pending.AsyncWaitHandle.WaitOne(TimeSpan.FromSeconds(30))
            abandon = False
            Throw New TimeoutException("The UI did not return within three minutes; its dialogs were cancelled.")
        End If
        If failure IsNot Nothing Then Throw New Exception(failure.Message, failure)
    End Sub

    ''' <summary>Lets queued UI work (BeginInvoke, awaits, timers) run for a while.</summary>
    Public Sub Pump(milliseconds As Integer)
        Dim stopAt = DateTime.Now.AddMilliseconds(milliseconds)
        While DateTime.Now < stopAt
            Application.DoEvents()
            Thread.Sleep(10)
        End While
    End Sub

    Private Sub watch_Tick(sender As Object, e As EventArgs) Handles watch.Tick
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            If Not f.Modal OrElse f Is host Then Continue For
            If abandon Then
                f.DialogResult = DialogResult.Cancel
                f.Close()
                Continue For
            End If
            If f.GetType().Name = "MessageBoxForm" Then
                Dim field = f.GetType().GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic)
                SyncLock Messages
                    Messages.Add(If(field IsNot Nothing, CStr(field.GetValue(f)), f.Text))
                End SyncLock
                Dim answer = If(Answers.Count > 0, Answers.Dequeue(), DialogResult.OK)
                f.DialogResult = If(answer = DialogResult.OK AndAlso AsksYesNo(f), DialogResult.Yes, answer)
                f.Close()
            ElseIf OnDialog IsNot Nothing Then
                OnDialog(f)
            End If
        Next
    End Sub

    Private Function AsksYesNo(f As Form) As Boolean
        Dim field = f.GetType().GetField("msgbox_buttons", BindingFlags.Instance Or BindingFlags.NonPublic)
        Dim buttons = If(field Is Nothing, MessageBoxButtons.OK, CType(field.GetValue(f), MessageBoxButtons))
        Return buttons = MessageBoxButtons.YesNo OrElse buttons = MessageBoxButtons.YesNoCancel
    End Function

    ''' <summary>The last message box text, or "".</summary>
    Public Function LastMessage() As String
        SyncLock Messages
            Return If(Messages.Count = 0, "", Messages(Messages.Count - 1))
        End SyncLock
    End Function

    ''' <summary>
    ''' Behind the login: the database user (the seeded administrator) becomes the current user
    ''' with the role a licence without a role gives, as frmLogin would set it.
    ''' </summary>
    Public Function LogInAsAdmin() As UserModel
        Dim user = New AuthService().ValidateUser(AdminName, AdminPassword)
        user.Role = ProgramRoleEnum.FullAccess
        Mcontrol.currentUser = user
        Return user
    End Function

    Public Const AdminName As String = "admin"
    Public Const AdminPassword As String = "admin"
End Module

''' <summary>
''' Every test class joins this collection, so the program's server setting points at the SQL Server
''' stand-in before any test reaches the database.
''' </summary>
<CollectionDefinition("App")>
Public Class AppCollection
    Implements ICollectionFixture(Of AppFixture)
End Class

Public Class AppFixture
    Public Sub New()
        Global.CashManager.My.MySettings.Default.ServerName = If(Environment.GetEnvironmentVariable("CM_SERVER"), "127.0.0.1,1433")
    End Sub
End Class
