' Drives WhatsApp Web in Chrome through Selenium to send a text message and an optional file to a
' phone number. The first button starts or restarts the browser and keeps it in the form's driver
' field, which the other handlers reuse. Sending injects the wppconnect script, waits for its WPP
' object, then calls WPP chat functions through ExecuteScript with the values passed as script
' arguments. Closing the form quits the browser and ends chromedriver processes.
Imports OpenQA.Selenium
Imports OpenQA.Selenium.Chrome

Public Class frmWhatesapp2

    ''' <summary>
    ''' Nothing until Button1 runs; if a send happens first, the script calls throw inside their Try
    ''' blocks and show an error box.
    ''' </summary>
    Dim driver As IWebDriver

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim chromeDriverService As ChromeDriverService = ChromeDriverService.CreateDefaultService()
        chromeDriverService.HideCommandPromptWindow = True

        Dim chromeOptions As New ChromeOptions()
        chromeOptions.AddArgument("--disable-features=PermissionsPolicy")
        chromeOptions.AddArgument("--start-maximized")
        chromeOptions.AddArgument("--disable-notifications")
        chromeOptions.AddArgument("--disable-infobars")
        chromeOptions.AddArgument("--disable-extensions")

        Dim profilePath = IO.Path.Combine(Application.StartupPath, "wa-profile")

        ' لو الفولدر مش موجود، نعمله
        IO.Directory.CreateDirectory(profilePath)

        ' Pointing Chrome at this folder keeps its profile, including a WhatsApp Web login,
        ' between runs of the program.
        chromeOptions.AddArgument("user-data-dir=" & profilePath)

        ' A second click closes the earlier browser first, so the form holds at most one driver.
        If driver IsNot Nothing Then
            driver.Quit()
            driver.Dispose()
        End If
        driver = New ChromeDriver(chromeDriverService, chromeOptions)
        driver.Navigate().GoToUrl("https://web.whatsapp.com/")
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles BTN_SEND.Click

        ' Must run before either send, since both call WPP functions that exist only once the
        ' script is loaded.
        InjectWapi(driver)

        Dim number = TextBox1.Text.Trim().Replace("+", "").Replace(" ", "")
        ' The text goes out before the file is read, so a file error still leaves the text message
        ' sent.
        SendMessage(driver, number, TextBox2.Text)

        If TextBox3.Text <> "" Then
            Dim filePath = TextBox3.Text ' ده اللي اختير من الـ OpenFileDialog
            Dim fileBytes As Byte()
            Try
                fileBytes = IO.File.ReadAllBytes(filePath)
            Catch ex As Exception
                MessageBox.Show("File Error: " & ex.Message)
                Return
            End Try
            Dim base64String = Convert.ToBase64String(fileBytes)

            ' The type follows the extension of the picked file.
            Dim fileBase64 = $"data:{GetMimeType(filePath)};base64,{base64String}"

            ' TextBox2's text is also the caption, e.g. "Report.PDF" goes as
            ' "data:application/pdf;base64,..." under the name "Report.PDF".
            SendAttachment(driver, number, fileBase64, IO.Path.GetFileName(filePath), TextBox2.Text)
        End If


    End Sub


    Public Shared Sub SendAttachment(driver As IWebDriver, number As String, fileBase64 As String, fileName As String, caption As String)
        Dim phoneWithSuffix As String = number & "@c.us"
        Dim jsCode As String = "await WPP.chat.sendFileMessage(" &
                           "arguments[0], arguments[1], arguments[2], { caption: arguments[3] });"
        Try
            Dim js As IJavaScriptExecutor = DirectCast(driver, IJavaScriptExecutor)
            ' The four values fill arguments[0] to arguments[3] in this order, so the order must
            ' match the script.
            js.ExecuteScript(jsCode, phoneWithSuffix, fileBase64, fileName, caption)
        Catch ex As Exception
            MessageBox.Show("Attachment Error: " & ex.Message)
        End Try
    End Sub
    Public Shared Sub InjectWapi(driver As IWebDriver)
        Try
            ' 1. حمّل السكربت
            Dim wapiScript As String = System.IO.File.ReadAllText("wppconnect-wa.js")

            ' 2. شغّله في الصفحة
            Dim js As IJavaScriptExecutor = DirectCast(driver, IJavaScriptExecutor)
            js.ExecuteScript(wapiScript)

            ' 3. انتظر WPP يبقى جاهز (مع حد أقصى للانتظار)
            Dim wppReadyScript As String = "return typeof WPP !== 'undefined' && WPP?.chat?.sendTextMessage != undefined;"
            Dim waited As Integer = 0
            Dim maxWait As Integer = 5000 ' بالميللي ثانية
            Dim interval As Integer = 500

            ' Checks at waited = 0, 500, ... 4500, so at most ten checks and about five seconds of
            ' sleep on the UI thread; if WPP never becomes ready the loop just ends and sending
            ' goes ahead.
            While waited < maxWait

                Dim wppReady As Boolean = Convert.ToBoolean(js.ExecuteScript(wppReadyScript))

                If wppReady Then
                    Exit While
                End If

                Threading.Thread.Sleep(interval)
                waited += interval
            End While
        Catch ex As Exception
            MessageBox.Show("Inject Error: " & ex.Message)
        End Try
    End Sub

    Public Shared Sub SendMessage(driver As IWebDriver, number As String, message As String, Optional isGroup As Boolean = False)
        ' Group ids are passed as given; anything else gets "@c.us" appended.
        Dim phoneWithSuffix As String = If(isGroup, number, number & "@c.us")
        Dim jsCode As String = "await WPP.chat.sendTextMessage(arguments[0], arguments[1]);"
        Try
            Dim js As IJavaScriptExecutor = DirectCast(driver, IJavaScriptExecutor)

            ' تجربة دالة بسيطة أولًا (تأكد فقط من وجود الكائن)
            Dim testResult = js.ExecuteScript("return typeof WPP !== 'undefined';")
            MessageBox.Show("WPP موجود؟: " & testResult.ToString())

            ' Values go in as script arguments rather than being joined into the script text, so
            ' quotes in the message do not change the script.
            js.ExecuteScript(jsCode, phoneWithSuffix, message)
        Catch ex As Exception
            MessageBox.Show("Message Error: " & ex.Message)
        End Try
    End Sub


    Private Sub FrmMain_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        If driver IsNot Nothing Then
            driver.Quit()
            driver.Dispose()
        End If
        ' Ends every process named chromedriver on the machine, including ones this form did not
        ' start; any failure is ignored by the empty Catch.
        KillAllChromeDrivers()

    End Sub

    Private Sub KillAllChromeDrivers()
        Try
            Dim processes = Process.GetProcessesByName("chromedriver")
            For Each p In processes
                p.Kill()
            Next
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        ' Create an instance of OpenFileDialog
        Dim openFileDialog As New OpenFileDialog()

        ' Set properties for the OpenFileDialog
        openFileDialog.Title = "Select a File"
        openFileDialog.Filter = "All Files|*.*|Text Files|*.txt|Image Files|*.png;*.jpg|Excel Files|*.xls;*.xlsx"
        openFileDialog.Multiselect = False ' Set to True if you want to allow multiple file selection

        ' Show the OpenFileDialog
        If openFileDialog.ShowDialog() = DialogResult.OK Then
            ' Get the selected file
            Dim selectedFile As String = openFileDialog.FileName

            TextBox3.Text = selectedFile
        End If
    End Sub

    ''' <summary>
    ''' Same check as UIHelper.IsElementPresent with the parameters swapped, plus False for a
    ''' Nothing driver.
    ''' </summary>
    Public Shared Function IsElementPresent(ByVal [by] As By, driver As IWebDriver) As Boolean
        If driver Is Nothing Then
            Return False
        End If
        Try
            driver.FindElement([by])
            Return True
        Catch ex As NoSuchElementException
            Return False
        End Try
    End Function

    Private Shared Function GetMimeType(filePath As String) As String
        ' Decides by extension only, ignoring case: "photo.JPEG" gives "image/jpeg", and unknown
        ' or missing extensions give "application/octet-stream".
        Select Case IO.Path.GetExtension(filePath).ToLowerInvariant()
            Case ".pdf" : Return "application/pdf"
            Case ".txt" : Return "text/plain"
            Case ".png" : Return "image/png"
            Case ".jpg", ".jpeg" : Return "image/jpeg"
            Case ".xls" : Return "application/vnd.ms-excel"
            Case ".xlsx" : Return "application/vnd.openxmlformats-officedocument.spreadsheetml.sheet"
            Case Else : Return "application/octet-stream"
        End Select
    End Function

End Class
