' Drives a Chrome browser through Selenium to open WhatsApp Web and send a text, or a file with a
' caption, to a phone number typed into the form. Button1 starts one ChromeDriver on a profile
' folder kept next to the program, so the login persists, and restarts it on later clicks. The
' send button passes the inputs to a background thread, which searches the number, opens the first
' chat under the Chats header and types into the message or caption box. The driver field is
' shared by the UI thread and that worker, and isSending keeps a second send from starting while
' one runs. The shared helpers run page scripts or keystrokes against whatever driver they are
' handed.
Imports OpenQA.Selenium
Imports OpenQA.Selenium.Chrome

Public Class frmWhatesapp
    ''' <summary>
    ''' Nothing until Button1 is clicked; each click replaces it, and the send worker reads it from
    ''' another thread.
    ''' </summary>
    Private driver As IWebDriver
    Private driverPath As String = "chromedriver.exe"
    Public PageLoadOK As Boolean = False
    ''' <summary>
    ''' 0 while idle, 1 while a send worker runs; an Integer so Interlocked can test and set it in
    ''' one step.
    ''' </summary>
    Private isSending As Integer = 0

    Private Sub FrmMain_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click

        ' Hides the console window that chromedriver would otherwise open.
        Dim chromeService = ChromeDriverService.CreateDefaultService()
        chromeService.HideCommandPromptWindow = True

        Dim chromeOption As New ChromeOptions()
        chromeOption.AddArgument("--disable-features=PermissionsPolicy")
        chromeOption.AddArgument("--start-maximized")
        chromeOption.AddArgument("--disable-notifications")
        chromeOption.AddArgument("--disable-infobars")
        chromeOption.AddArgument("--disable-extensions")
        ' session , cookies , local storage , cache
        Dim chromeProfilePath As String = IO.Path.Combine(Application.StartupPath, "wa-profile")
        ' CreateDirectory does nothing when the folder already exists, so this is safe on every
        ' click.
        IO.Directory.CreateDirectory(chromeProfilePath)

        ' Use existing user profile to persist login session
        chromeOption.AddArgument("user-data-dir=" & chromeProfilePath)

        ' Quits the earlier browser first, so two browsers never run on the same profile folder
        ' and the old one is not left open.
        If driver IsNot Nothing Then
            driver.Quit()
            driver.Dispose()
            driver = Nothing
        End If
        driver = New ChromeDriver(chromeService, chromeOption)

        driver.Navigate().GoToUrl("https://web.whatsapp.com/")


    End Sub

    ''' <summary>
    ''' Validates on the UI thread, then hands off to SendWhatsAppMessageAsync, which returns at
    ''' once.
    ''' </summary>
    Private Sub BTN_SEND_Click(sender As Object, e As EventArgs) Handles BTN_SEND.Click
        Try
            Dim phone As String = TextBox1.Text.Trim()
            Dim message As String = TextBox2.Text.Trim()

            If String.IsNullOrEmpty(phone) OrElse String.IsNullOrEmpty(message) Then
                MessageBox.Show("يرجى إدخال رقم الهاتف والرسالة")
                Exit Sub
            End If

            ' Nothing here means Button1 has not been clicked yet.
            If driver Is Nothing Then
                MessageBox.Show("يرجى فتح واتساب أولاً")
                Exit Sub
            End If

            ' 🟢 هنا بس: نرسل الرسالة بشكل غير متزامن
            SendWhatsAppMessageAsync(phone, message, TextBox3.Text.Trim())


        Catch ex As Exception
            ' Catches only errors raised before the worker starts; the worker reports its own
            ' failures.
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    Public Shared Sub SendAttachment(driver As IWebDriver, number As String, ImageBase64 As String, FileName As String, caption As String)
        Dim buttons = ""
        Dim buttons1 = ""
        ' buttons is empty, so buttons1 stays empty and the fifth script argument is ''.
        If buttons <> "" Then
            buttons1 = String.Format(",useTemplateButtons: false,buttons:[{0}]", buttons)
        End If
        Dim Exejs = CType(driver, IJavaScriptExecutor)
        Dim strscript As String = String.Format("await WAPI.sendImage('{0}','{1}@c.us','{2}',`{3}`,'{4}')", ImageBase64, number, FileName, caption, buttons1)
        Exejs.ExecuteScript(strscript)
    End Sub

    ' Injects the WhatssApp API into the current page
    Public Shared Sub InjectWapi(driver As IWebDriver)
        Try
            ' Reads wapi.js relative to the current working directory. Any error, such as a
            ' missing file, is caught and only kept in a local variable, so the method returns
            ' silently.
            Dim wapiScript As String = System.IO.File.ReadAllText("wapi.js")
            Dim StrObj = CType(driver, IJavaScriptExecutor)
            StrObj.ExecuteScript(wapiScript)
            ' Gives the injected script half a second before the caller goes on.
            System.Threading.Thread.Sleep(500)
        Catch ex As Exception
            Dim eMessage As String = ex.Message
        End Try
    End Sub

    ''' <summary>
    ''' Errors from the script are shown in a message box rather than thrown to the caller.
    ''' </summary>
    Public Shared Sub SendMessage(driver As IWebDriver, number As String, message As String, Optional isGroup As Boolean = False)
        Try

            Dim n As String
            ' A group ID is passed as given, while a phone number gets the "@c.us" suffix, as in
            ' SendAttachment.
            If isGroup = (True) Then
                n = number
            Else
                n = number + "@c.us"

            End If

            Dim StrObj As IJavaScriptExecutor = CType(driver, IJavaScriptExecutor)
            Dim strscript As String = String.Format("await WAPI.sendMessageToID('{0}',`{1}`,true)", n, message)
            StrObj.ExecuteScript(strscript)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub


    ''' <summary>
    ''' Quits this form's browser, then kills every process named chromedriver, including ones this
    ''' form did not start.
    ''' </summary>
    Private Sub FrmMain_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        If driver IsNot Nothing Then
            driver.Quit()
            driver.Dispose()
        End If
        KillAllChromeDrivers()
    End Sub

    Private Sub KillAllChromeDrivers()
        Try
            For Each p As Process In Process.GetProcessesByName("chromedriver")
                p.Kill()
            Next
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        ' Create a new OpenFileDialog instance
        Dim openFileDialog As New OpenFileDialog()

        ' Set the dialog's title
        openFileDialog.Title = "Select a File"

        ' Set the filter to specify allowed file types (optional)
        openFileDialog.Filter = "All Files|*.*|Text Files|*.txt|Image Files|*.png;*.jpg|Excel Files|*.xls;*.xlsx"

        ' Allow the user to select only one file (set to true for multiple selection)
        openFileDialog.Multiselect = False

        ' Show the dialog and check if the user selected a file
        If openFileDialog.ShowDialog() = DialogResult.OK Then
            ' Get the selected file path
            Dim selectedFilePath As String = openFileDialog.FileName


            ' Display the selected file path in a TextBox (or any control)
            TextBox3.Text = selectedFilePath
        End If
    End Sub

    ''' <summary>
    ''' Returns False for a Nothing driver or a missing element; any other exception from
    ''' FindElement reaches the caller.
    ''' </summary>
    Public Shared Function IsElementPresent(ByVal [by] As By, driver As IWebDriver) As Boolean
        If driver Is Nothing Then
            Return False
        Else
            Try
                driver.FindElement([by])
                Return True

            Catch ex As NoSuchElementException
                Return False
            End Try
        End If
    End Function


    ''' <summary>
    ''' Only the message is URL-escaped, and the phone number goes in as given. After a fixed
    ''' three-second wait, SendKeys presses Enter in whatever window has focus, so the browser must
    ''' be in front.
    ''' </summary>
    Sub SendViaWhatsAppWeb(driver As IWebDriver, phoneNumber As String, message As String)
        Dim js = TryCast(driver, IJavaScriptExecutor)
        js.ExecuteScript($"window.location.href='https://web.whatsapp.com/send?phone={phoneNumber}&text={Uri.EscapeDataString(message)}';")

        System.Threading.Thread.Sleep(3000) ' Wait for WhatsApp Web to open the chat
        SendKeys.SendWait("{ENTER}") ' Simulate pressing Enter key to send the message

        ' At this point, you should have the WhatsApp Web chat open with the phone number and message
    End Sub

    Private Sub SendWhatsAppMessageAsync(phone As String, message As String, Optional filePath As String = Nothing)
        ' Sets isSending to 1 only if it was 0. A click during a running send is ignored with no
        ' message.
        If Threading.Interlocked.CompareExchange(isSending, 1, 0) <> 0 Then Exit Sub
        Dim t As New Threading.Thread(
        Sub()
            Try
                ' This one wait, with a 15-second limit, serves the search box and the later
                ' message or caption box.
                Dim wait As New OpenQA.Selenium.Support.UI.WebDriverWait(driver, TimeSpan.FromSeconds(15))

                ' Takes the first element matching div[@role='textbox'] as the search box. Ctrl+A
                ' then Backspace clears any earlier search before the number is typed.
                Dim searchBox = wait.Until(Function(d) d.FindElement(By.XPath("//div[@role='textbox']")))
                searchBox.Click()
                System.Threading.Thread.Sleep(300)
                searchBox.SendKeys(Keys.Control & "a")
                System.Threading.Thread.Sleep(100)
                searchBox.SendKeys(Keys.Backspace)

                System.Threading.Thread.Sleep(300)
                searchBox.SendKeys(phone)
                System.Threading.Thread.Sleep(1000)
                searchBox.SendKeys(Keys.Enter)
                ' Fixed pauses let the results list render, since nothing waits for it explicitly.
                System.Threading.Thread.Sleep(3000)

                Dim listItems = driver.FindElements(By.XPath("//div[@role='grid']//div[@role='listitem']"))
                Dim chatButton As IWebElement = Nothing
                Dim foundChatsHeader As Boolean = False

                ' Rows before the one whose text starts with "chats" are skipped. After it, the
                ' first row holding a role=button div is taken, and a row without one throws from
                ' FindElement and is passed over.
                For Each item In listItems
                    If item.Text.Trim().ToLower().StartsWith("chats") Then
                        foundChatsHeader = True
                    ElseIf foundChatsHeader Then
                        Try
                            Dim btn = item.FindElement(By.XPath(".//div[@role='button']"))
                            If btn IsNot Nothing Then
                                chatButton = btn
                                Exit For
                            End If
                        Catch
                        End Try
                    End If
                Next

                ' Me.Invoke runs the notice on the UI thread. Exit Sub still runs Finally, so
                ' isSending is reset.
                If chatButton Is Nothing Then
                    Me.Invoke(
                        New Action(Sub() MessageHelper.ShowInfo("⚠️ لا توجد محادثة مباشرة في قسم Chats لهذا الرقم", "تنبيه")))
                    Exit Sub
                End If

                chatButton.Click()
                System.Threading.Thread.Sleep(2000)

                ' ✅ الجزء الخاص بإرسال الملف
                Dim captionInput As IWebElement = Nothing
                Dim sentPreview As Boolean = False

                ' A path that is blank or names no existing file falls to the text-only branch.
                If Not String.IsNullOrWhiteSpace(filePath) AndAlso IO.File.Exists(filePath) Then
                    Try
                        ' Typing a path into a file input attaches the file without opening a file
                        ' dialog.
                        Dim fileInput = driver.FindElements(By.CssSelector("input[type='file']")).FirstOrDefault()
                        If fileInput IsNot Nothing Then
                            fileInput.SendKeys(filePath)
                            System.Threading.Thread.Sleep(3000)
                            sentPreview = True

                            If Not String.IsNullOrWhiteSpace(message) Then
                                ' FirstOrDefault yields Nothing until the caption box appears, so
                                ' Until keeps polling. After 15 seconds it throws, and the outer
                                ' Catch reports the error.
                                captionInput = wait.Until(Function(d) d.FindElements(By.XPath("//div[@contenteditable='true' and @role='textbox' and @aria-label='Add a caption']")).FirstOrDefault())

                                If captionInput IsNot Nothing Then
                                    captionInput.Click()
                                    captionInput.SendKeys(message)
                                    System.Threading.Thread.Sleep(500)
                                    captionInput.SendKeys(Keys.Enter)
                                    System.Threading.Thread.Sleep(1000)
                                End If
                            End If
                        End If
                    Catch ex As Exception
                        ' Reports file-step errors here and ends the send, so the general handler
                        ' below never sees them.
                        Me.Invoke(
                            New Action(Sub() MessageHelper.ShowInfo("❌ فشل في اختيار الملف: " & ex.Message, "تنبيه")))
                        Exit Sub
                    End Try
                Else
                    ' ✅ إرسال رسالة نصية بدون ملف
                    If Not String.IsNullOrWhiteSpace(message) Then
                        captionInput = wait.Until(Function(d) d.FindElements(By.XPath("//div[@contenteditable='true' and @role='textbox' and @aria-label='Type a message']")).FirstOrDefault())

                        If captionInput IsNot Nothing Then
                            captionInput.Click()
                            captionInput.SendKeys(message)
                            System.Threading.Thread.Sleep(500)
                            captionInput.SendKeys(Keys.Enter)
                            System.Threading.Thread.Sleep(1000)
                        End If
                    End If
                End If

                Me.Invoke(
                    New Action(Sub() MessageHelper.ShowInfo("✅ تم إرسال الرسالة بنجاح إلى " & phone, "تنبيه")))

            Catch ex As Exception
                ' Invoke throws InvalidOperationException once the form's handle is gone, for
                ' example after closing; that case is ignored.
                Try
                    Me.Invoke(
                    New Action(Sub()
                                   MessageBox.Show("❌ خطأ عام أثناء الإرسال: " & ex.Message)
                               End Sub))
                Catch invokeEx As InvalidOperationException
                End Try
            Finally
                ' Runs on every exit path, so a failed or abandoned send never leaves sending
                ' blocked.
                Threading.Interlocked.Exchange(isSending, 0)
            End Try
        End Sub)

        ' A background thread does not keep the process alive after the form closes.
        t.IsBackground = True
        t.Start()
    End Sub
    ''' <summary>
    ''' Targets the editable div with data-tab='10' in the open chat; FindElement throws if it is
    ''' absent.
    ''' </summary>
    Public Sub SendMessageToChat(ByVal driver As IWebDriver, ByVal message As String)
        Dim ChatBox As IWebElement = driver.FindElement(By.XPath("//div[@contenteditable='true' and @data-tab='10']"))
        ChatBox.Click()
        ChatBox.SendKeys(message)
        System.Threading.Thread.Sleep(500)
        ChatBox.SendKeys(Keys.Enter)
        System.Threading.Thread.Sleep(1000)
    End Sub


End Class
