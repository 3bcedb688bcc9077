''' <summary>Quits the browser WhatsAppManager opened (the program offers no close) when the class is done.</summary>
Public Class WhatsAppSession
    Implements IDisposable

    ''' <summary>
    ''' WhatsAppManager keeps its browser session in this private shared field, so every helper
    ''' below reads or resets the session through this one FieldInfo rather than through the
    ''' program's own code.
    ''' </summary>
    Friend Shared ReadOnly DriverField As FieldInfo = GetType(WhatsAppManager).GetField("_driver", BindingFlags.Static Or BindingFlags.NonPublic)

    Public Shared Sub Quit()
        ' TryCast gives Nothing both when no session is open and when the field holds something
        ' that is not an IWebDriver, and in either case there is nothing to quit.
        Dim driver = TryCast(DriverField.GetValue(Nothing), OpenQA.Selenium.IWebDriver)
        If driver Is Nothing Then Return
        ' The field is cleared before Quit is called, so even if Quit throws, WhatsAppManager sees
        ' no session and the next button click opens a new browser.
        DriverField.SetValue(Nothing, Nothing)
        driver.Quit()
    End Sub

    ''' <summary>A class that uses WhatsApp starts and ends without a browser session left by another.</summary>
    Public Sub New()
        ' xUnit builds this fixture once before the class's first test, so a browser left by an
        ' earlier class is shut down first.
        Quit()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Runs after the class's last test, so the browser does not outlive the class.
        Quit()
    End Sub
End Class

''' <summary>
''' Joining the "App" collection gives the class AppFixture's server setting. It also keeps these
''' tests from running in parallel with the other members of the collection, which share the static
''' driver and the single UI thread.
''' </summary>
<Collection("App")>
Public Class WhatsAppTests
    Implements IClassFixture(Of WhatsAppSession)

    ''' <summary>What the WhatsApp Web stand-in recorded as sent (its WPP.sent()).</summary>
    Private Shared Function Sent() As List(Of Dictionary(Of String, Object))
        ' Needs an open session: with the field empty, DirectCast yields Nothing and ExecuteScript
        ' fails, so callers run EnsureOpen or a send first.
        Dim driver = DirectCast(WhatsAppSession.DriverField.GetValue(Nothing), OpenQA.Selenium.IJavaScriptExecutor)
        Return DirectCast(driver.ExecuteScript("return WPP.sent()"), IEnumerable).Cast(Of Dictionary(Of String, Object)).ToList()
    End Function

    ''' <summary>Opens a new WhatsApp Web session with frmMain's button.</summary>
    Private Shared Sub EnsureOpen()
        ' Quitting first makes the click below always open a new session instead of reporting one
        ' already open.
        WhatsAppSession.Quit()
        Ui.Run(Sub()
                   ' The current user is set before frmMain is shown, the same state the login
                   ' step would leave.
                   Ui.LogInAsAdmin()
                   If Not MainMenu.Main().Visible Then MainMenu.Main().Show()
                   MainMenu.Click(MainMenu.Main().BTN_WHATSAPP)
               End Sub)
    End Sub

    ''' <summary>A phone number of its own per test, in the local form the staff type.</summary>
    Private Shared Function NewPhone() As String
        Return "015" & New Random().Next(10000000, 99999999).ToString()
    End Function

    Private Shared Function PdfText(path As String) As String
        ' The "-" argument makes pdftotext write the text to standard output; ReadToEnd returns
        ' once the process closes that stream.
        Dim p = Process.Start(New ProcessStartInfo("pdftotext", """" & path & """ -") With {.UseShellExecute = False, .RedirectStandardOutput = True})
        Return p.StandardOutput.ReadToEnd()
    End Function

    <Fact>
    Public Sub OpenWhatsAppFromTheCustomersOrTheMainWindowLoadsWhatsAppWebWithItsScript()
        ' Both entry points are tried in turn, and each starts from no session.
        For Each fromCustomers In {True, False}
            WhatsAppSession.Quit()
            If fromCustomers Then
                MainMenu.Open(Function() MainMenu.Main().BTN_CUSTOMER, Sub(f) MainMenu.Click(DirectCast(f, frmGetCustomer).BTN_OPEN_WHATS))
            Else
                EnsureOpen()
            End If
            Dim driver = DirectCast(WhatsAppSession.DriverField.GetValue(Nothing), OpenQA.Selenium.IWebDriver)
            Assert.StartsWith("https://web.whatsapp.com/", driver.Url)
            ' The check is that the page is WhatsApp Web and that the program's script has been
            ' injected, shown by WPP.chat.sendFileMessage existing.
            Assert.True(CBool(DirectCast(driver, OpenQA.Selenium.IJavaScriptExecutor).ExecuteScript("return typeof WPP.chat.sendFileMessage === 'function'")))
        Next
    End Sub

    <Fact>
    Public Sub OpeningWhatsAppAgainKeepsTheOpenSessionAndReopensAClosedOne()
        EnsureOpen()
        Dim first = DirectCast(WhatsAppSession.DriverField.GetValue(Nothing), OpenQA.Selenium.IWebDriver)
        ' Clearing the list first makes LastMessage report only the box raised by the second
        ' click.
        Ui.Messages.Clear()
        Ui.Run(Sub() MainMenu.Click(MainMenu.Main().BTN_WHATSAPP))
        Assert.Equal("الواتس مفتوح فعلاً", Ui.LastMessage())
        Assert.Same(first, WhatsAppSession.DriverField.GetValue(Nothing))
        ' Closing the browser window while the field still holds the driver is the "closed
        ' session" case. The next click must notice it and start a new driver.
        first.Close()
        Ui.Run(Sub() MainMenu.Click(MainMenu.Main().BTN_WHATSAPP))
        Dim reopened = DirectCast(WhatsAppSession.DriverField.GetValue(Nothing), OpenQA.Selenium.IWebDriver)
        Assert.NotSame(first, reopened)
        Assert.True(CBool(DirectCast(reopened, OpenQA.Selenium.IJavaScriptExecutor).ExecuteScript("return typeof WPP.chat.sendTextMessage === 'function'")))
    End Sub

    ''' <summary>
    ''' Cases: separators and spaces are dropped, Arabic-Indic digits become ASCII, a leading "00"
    ''' becomes "+", and Egyptian forms gain "+20". For example, "0101 234-5678" becomes
    ''' "01012345678", loses its 0 and gains "+20", giving "+201012345678". Saudi "966…" numbers are
    ''' kept as they are, and input with no digits gives "".
    ''' </summary>
    <Theory>
    <InlineData("0101 234-5678", "+201012345678")>
    <InlineData("٠١٠١٢٣٤٥٦٧٨", "+201012345678")>
    <InlineData("00201012345678", "+201012345678")>
    <InlineData("201012345678", "+201012345678")>
    <InlineData("1512345678", "+201512345678")>
    <InlineData("+966 50 123 4567", "+966501234567")>
    <InlineData("966501234567", "+966501234567")>
    <InlineData(" - ", "")>
    Public Sub PhoneNumbersAreNormalizedToInternationalForm(typed As String, expected As String)
        Assert.Equal(expected, WhatsAppManager.NormalizePhoneNumber(typed))
    End Sub

    <Fact>
    Public Sub GroupsAreListedFromWhatsApp()
        EnsureOpen()
        Dim group = "120363" & New Random().Next(100000, 999999) & "@g.us"
        DirectCast(WhatsAppSession.DriverField.GetValue(Nothing), OpenQA.Selenium.IJavaScriptExecutor).ExecuteScript("await WPP.chat.sendTextMessage(arguments[0], 'hi', {createChat: true});", group)
        Dim groups = WhatsAppManager.GetAllGroups()
        Assert.Contains(Tuple.Create(group, group.Split("@"c)(0)), groups)
        ' Personal chats ("@c.us") must be filtered out of the group list.
        Assert.DoesNotContain(groups, Function(g) g.Item1.EndsWith("@c.us"))
    End Sub

    <Fact>
    Public Sub CustomerReportPdfIsSentToThePhoneNumber()
        EnsureOpen()
        Dim name = "Whats " & Guid.NewGuid().ToString("N").Substring(0, 8)
        CustomerAccountTests.NewCustomer(name, "01055555555")
        ' emptyPhone is filled inside the UI callback, and the assertions run only after Ui.Run
        ' returns.
        Dim phone = NewPhone(), emptyPhone As String = Nothing
        MainMenu.Open(Function() MainMenu.Main().BTN_CUSTOMER,
                      Sub(f)
                          Dim c = DirectCast(f, frmGetCustomer)
                          MainMenu.Click(c.BTN_ExpandCollapseSearchAndPrint)
                          ' An empty phone box is tried first; it must raise the "enter a number"
                          ' box without sending anything.
                          c.TXT_PHONE_SENDER_REPORT.Text = ""
                          Ui.Messages.Clear()
                          MainMenu.Click(c.BTN_SEND_WHATSAPP)
                          emptyPhone = Ui.LastMessage()
                          c.TXT_PHONE_SENDER_REPORT.Text = phone
                          Ui.Messages.Clear()
                          MainMenu.Click(c.BTN_SEND_WHATSAPP)
                          ' Sending runs asynchronously, so the callback pumps the UI until the
                          ' success box appears.
                          MainMenu.PumpUntilMessage("تم ارسال الملف بنجاح")
                      End Sub)
        Assert.Equal("يرجي ادخال رقم الارسال", emptyPhone)
        Assert.Equal("تم ارسال الملف بنجاح", Ui.LastMessage())
        ' Last picks the newest file record for this phone's chat, so records from earlier tests
        ' do not interfere.
        Dim file = Sent().Last(Function(m) CStr(m("chatId")) = "2" & phone & "@c.us" AndAlso m.ContainsKey("mimetype"))
        Assert.Equal("application/pdf", file("mimetype"))
        Assert.Equal("كشف حساب", file("caption"))
        Dim pdf = IO.Path.Combine(Application.StartupPath, "pdf", CStr(file("fileName")))
        ' Matching sizes show that the whole PDF on disk was sent, not just part of it.
        Assert.Equal(New IO.FileInfo(pdf).Length, CLng(file("size")))
        Assert.Contains(name, PdfText(pdf))
    End Sub

    <Fact>
    Public Sub AccountsReportPdfIsSentToThePhoneNumber()
        EnsureOpen()
        Dim name = "Whats account " & Guid.NewGuid().ToString("N").Substring(0, 8)
        CustomerAccountTests.NewAccount(name)
        Dim phone = NewPhone()
        MainMenu.Open(Function() MainMenu.Main().BTN_ADD_ACCOUNT,
                      Sub(f)
                          Dim a = DirectCast(f, frmGetAccount)
                          MainMenu.Click(a.BTN_ExpandCollapseSearchAndPrint)
                          a.TXT_PHONE_SENDER_REPORT.Text = phone
                          Ui.Messages.Clear()
                          MainMenu.Click(a.BTN_SEND_WHATSAPP)
                          MainMenu.PumpUntilMessage("تم ارسال الملف بنجاح")
                      End Sub)
        Dim file = Sent().Last(Function(m) CStr(m("chatId")) = "2" & phone & "@c.us" AndAlso m.ContainsKey("mimetype"))
        Assert.Equal("application/pdf", file("mimetype"))
        Assert.Contains(name, PdfText(IO.Path.Combine(Application.StartupPath, "pdf", CStr(file("fileName")))))
    End Sub

    ''' <summary>Two customers, one owed 350 and one owing 120; their names and phones.</summary>
    Private Shared Function TwoCustomers() As (Names As String(), Phones As String())
        ' One tag per call keeps both names unique across runs and also serves as the transaction
        ' note.
        Dim tag = Guid.NewGuid().ToString("N").Substring(0, 8)
        Dim names = {"Plus " & tag, "Minus " & tag}, phones = {NewPhone(), NewPhone()}
        Dim plus = CustomerAccountTests.NewCustomer(names(0), phones(0)), minus = CustomerAccountTests.NewCustomer(names(1), phones(1))
        ' The IN_COMING 350 shows as "350 جنيه (ليك)" and the OUT_GOING 120 as "120 جنيه (عليك)",
        ' as the bulk tests assert.
        CustomerAccountTests.AddTransaction(plus, 350D, TransactionTypeEnum.IN_COMING, tag)
        CustomerAccountTests.AddTransaction(minus, 120D, TransactionTypeEnum.OUT_GOING, tag)
        Return (names, phones)
    End Function

    ''' <summary>Opens the customers' WhatsApp panel, ticks the named customers, types the message and clicks send.</summary>
    Private Shared Sub SendToTicked(names As String(), send As Func(Of frmGetCustomer, Control), done As Func(Of frmGetCustomer, Boolean))
        MainMenu.Open(Function() MainMenu.Main().BTN_CUSTOMER,
                      Sub(f)
                          Dim c = DirectCast(f, frmGetCustomer)
                          MainMenu.Click(c.BTN_WHATS_APP)
                          For Each n In names
                              MainMenu.RowOf(c.DataGridResult, "CUSTOMER_NAME", n).Cells("chkbox").Value = True
                          Next
                          c.TXT_MESSAGE.Text = "Hello"
                          ' Answers the confirmation box the send raises. Ui's timer dequeues this
                          ' Yes for the next message box.
                          Ui.Answers.Enqueue(DialogResult.Yes)
                          Ui.Messages.Clear()
                          MainMenu.Click(send(c))
                          ' Polls for up to 60 seconds and does not fail on its own. A send that
                          ' never finishes shows up as a failed assertion afterwards.
                          Dim stopAt = DateTime.Now.AddSeconds(60)
                          While Not done(c) AndAlso DateTime.Now < stopAt
                              Ui.Pump(100)
                          End While
                      End Sub)
    End Sub

    <Fact>
    Public Sub BulkStatementsSendEachTickedCustomerTheirOwnPdf()
        EnsureOpen()
        Dim c = TwoCustomers()
        SendToTicked(c.Names, Function(f) f.BTN_SEND_MESSAGE_PDF, Function(f) Ui.LastMessage() = "تم ارسال الملف بنجاح")
        Dim records = Sent()
        For i = 0 To 1
            ' Each ticked customer must get a separate PDF carrying their own name, not one shared
            ' file.
            Dim file = records.Last(Function(m) CStr(m("chatId")) = "2" & c.Phones(i) & "@c.us" AndAlso m.ContainsKey("mimetype"))
            Assert.Equal("application/pdf", file("mimetype"))
            Assert.Equal("Hello" & Environment.NewLine & c.Names(i) & Environment.NewLine & "الرصيد: " & {"350 جنيه (ليك)", "120 جنيه (عليك)"}(i), file("caption"))
            Assert.Contains(c.Names(i), PdfText(IO.Path.Combine(Application.StartupPath, "pdf", CStr(file("fileName")))))
        Next
    End Sub

    <Fact>
    Public Sub BulkTextsSendEachTickedCustomerTheirBalance()
        EnsureOpen()
        Dim c = TwoCustomers()
        SendToTicked(c.Names, Function(f) f.BTN_SEND_MESSAGE_TEXT, Function(f) f.lab_ProgressBarSending.Text = "تم الإرسال")
        Dim texts = Sent().Where(Function(m) CStr(m("type")) = "chat").Select(Function(m) CStr(m("chatId")) & ":" & CStr(m("text"))).ToList()
        Assert.Contains("2" & c.Phones(0) & "@c.us:Hello" & Environment.NewLine & c.Names(0) & Environment.NewLine & "الرصيد: 350 جنيه (ليك)", texts)
        Assert.Contains("2" & c.Phones(1) & "@c.us:Hello" & Environment.NewLine & c.Names(1) & Environment.NewLine & "الرصيد: 120 جنيه (عليك)", texts)
    End Sub

    <Fact>
    Public Sub BalanceFilterTicksDebtorsOrCreditorsAndNoneTickedSendsNothing()
        Dim c = TwoCustomers()
        Dim ticked As New List(Of String), noneTicked As String = Nothing
        MainMenu.Open(Function() MainMenu.Main().BTN_CUSTOMER,
                      Sub(f)
                          Dim g = DirectCast(f, frmGetCustomer)
                          MainMenu.Click(g.BTN_WHATS_APP)
                          ' Clicking send with no customer ticked must only raise the "select
                          ' customers" box.
                          MainMenu.Click(g.BTN_SEND_MESSAGE_PDF)
                          noneTicked = Ui.LastMessage()
                          For Each index In {1, 2}
                              ' Only these two customers are checked. Filter 1 must tick just the
                              ' one owing 120 (Names(1)), and filter 2 just the one owed 350
                              ' (Names(0)).
                              g.COMBO_FILTER.SelectedIndex = index
                              ticked.Add(String.Join(",", c.Names.Where(Function(n) CBool(MainMenu.RowOf(g.DataGridResult, "CUSTOMER_NAME", n).Cells("chkbox").Value))))
                          Next
                      End Sub)
        Assert.Equal("يرجى تحديد عملاء.", noneTicked)
        Assert.Equal({c.Names(1), c.Names(0)}, ticked)
    End Sub
End Class
