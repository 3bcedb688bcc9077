''' <summary>
''' Starts the real program entry point on its own STA thread. A timer on that thread's message loop
''' finds the visible login form, records its version label and whether it is the default My.Forms
''' instance, then closes it so Main returns.
''' </summary>
<Collection("App")>
Public Class StartTests
    <Fact>
    Public Sub ProgramStartOpensTheLoginFormWithItsVersion()
        Dim shown As frmLogin = Nothing, version As String = Nothing, isDefault As Boolean
        Dim t As New Thread(Sub()
                                ' A Windows Forms timer ticks on the thread that created it, here
                                ' only once Program.Main's message loop runs, every 200 ms.
                                Dim probe As New Windows.Forms.Timer With {.Interval = 200}
                                AddHandler probe.Tick, Sub()
                                                           shown = Application.OpenForms.OfType(Of frmLogin)().FirstOrDefault()
                                                           If shown Is Nothing OrElse Not shown.Visible Then Return
                                                           probe.Stop()
                                                           isDefault = shown Is Global.CashManager.My.MyProject.Forms.frmLogin
                                                           version = shown.LAB_VER_APP.Text
                                                           shown.Close()
                                                       End Sub
                                probe.Start()
                                Program.Main()
                            End Sub)
        ' Forms need a single-threaded apartment, and it must be set before Start.
        t.SetApartmentState(ApartmentState.STA)
        t.Start()
        ' Join waits at most 60 seconds; False means Main never returned because the form was not
        ' closed.
        Assert.True(t.Join(60000), "the login form did not close")
        Assert.True(isDefault)
        Assert.Equal("Version " & AppHelper.GetCurrentVersion(), version)
    End Sub
End Class
