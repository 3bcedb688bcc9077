' Opens and checks the Chrome session that the other WhatsAppManager calls use through _driver.
' OpenWhatsApp reuses a browser that still answers and otherwise starts Chrome on the saved
' profile, loads WhatsApp Web, waits, then injects the WPP script. IsDriverReady guards every page
' call, and InjectWapi polls until the script's send function exists.
Imports OpenQA.Selenium
Imports System.Threading
Imports OpenQA.Selenium.Chrome

Partial Public Class WhatsAppManager
    ''' <summary>
    ''' Synchronous version of OpenWhatsAppAsync that blocks the calling thread for at least seven
    ''' seconds.
    ''' </summary>
    Public Shared Sub OpenWhatsApp()
        Try
            ' ✅ جلسة جديدة فقط لو مفيش Driver اتقري قبل كده
            If _driver IsNot Nothing Then
                Try
                    ' A browser closed by hand no longer answers: its session is ended and a new one opens.
                    Dim openWindows = _driver.WindowHandles
                    MessageHelper.ShowWarning("الواتس مفتوح فعلاً", "تنبيه")
                    Exit Sub
                Catch ex As WebDriverException
                    ' If Quit itself throws here, the outer Catch shows the error and _driver is
                    ' left as it was.
                    _driver.Quit()
                    _driver = Nothing
                End Try
            End If
            Dim service = ChromeDriverService.CreateDefaultService()
            service.HideCommandPromptWindow = True
            Dim options As New ChromeOptions()

            IO.Directory.CreateDirectory(userProfilePath)

            options.AddArgument("--start-maximized")
            options.AddArgument("--disable-notifications")
            options.AddArgument("--disable-infobars") 'علشان يخفي رسالة الاداة المتحمكه
            options.AddArgument("--disable-extensions")

            options.AddArgument("--disable-features=PermissionsPolicy")
            options.AddArgument("user-data-dir=" & userProfilePath)

            _driver = New ChromeDriver(service, options)
            _driver.Navigate().GoToUrl("https://web.whatsapp.com/")
            ' Fixed wait for the page to load before the script is injected.
            Thread.Sleep(7000)
            ' حقن الـ WAPI
            InjectWapi()
        Catch ex As Exception
            MessageHelper.ShowError(" برجاء غلق جلسه جوجل كروم القديمه اولاً قبل فتح جلسه جديده " & ex.Message, "خطأ")
        End Try

    End Sub


    ''' <summary>
    ''' Reports whether a Chrome using the wa-profile folder seems to be running. The process scan
    ''' looks for that folder name in each process's start arguments. If reading any process throws,
    ''' the rest of the scan is skipped, and the DevToolsActivePort file in the profile's Default
    ''' folder decides.
    ''' </summary>
    Private Shared Function IsWhatsAppSessionRunning() As Boolean
        Try
            Dim chromeProcesses = Process.GetProcessesByName("chrome")
            For Each proc In chromeProcesses
                If Not String.IsNullOrEmpty(proc.MainModule.FileName) AndAlso proc.StartInfo.Arguments?.Contains("wa-profile") = True Then
                    Return True
                End If
            Next
        Catch
            ' إذا لم نتمكن من قراءة العمليات نكمل إلى الفحص الثاني
        End Try

        Dim portFile As String = IO.Path.Combine(userProfilePath, "Default", "DevToolsActivePort")
        Return IO.File.Exists(portFile)
    End Function

    Private Shared Sub InjectWapi()
        Try
            ' The path is relative, so the file is read from the process's current working
            ' directory.
            Dim js As String = IO.File.ReadAllText("javascript.js")
            Dim executor As IJavaScriptExecutor = DirectCast(_driver, IJavaScriptExecutor)
            executor.ExecuteScript(js)

            ' نتأكد أن WPP اتحمل
            Dim testScript As String = "return typeof WPP !== 'undefined' && WPP?.chat?.sendTextMessage != undefined;"
            ' i runs 0, 500, ... 4500, giving up to ten checks 500 ms apart, about five seconds in
            ' all; if WPP never becomes ready the loop ends without any message.
            For i = 0 To 4500 Step 500 ' كل 500ms لمدة 5 ثواني
                Dim isReady As Boolean = Convert.ToBoolean(executor.ExecuteScript(testScript))
                If isReady Then Exit For
                Thread.Sleep(500)
            Next

        Catch ex As Exception
            MessageBox.Show("Injection error: " & ex.Message)
        End Try
    End Sub


    ''' <summary>
    ''' Only checks that _driver is set, not that the browser still answers; a null driver shows a
    ''' warning and returns False.
    ''' </summary>
    Private Shared Function IsDriverReady() As Boolean
        If _driver Is Nothing Then
            MessageHelper.ShowWarning("من فضلك افتح الواتس ويب أولا", "تنبيه")
            Return False
        End If
        Return True
    End Function
End Class
