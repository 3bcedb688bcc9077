Imports System.IO
Imports OpenQA.Selenium
Imports OpenQA.Selenium.Chrome
Public Class WhatsAppDriverManager
    Private _profilePath As String
    Public Property Driver As IWebDriver

    Public Sub New(Optional profilePath As String = "")
        ' If no profile path is provided, set a default one
        If String.IsNullOrWhiteSpace(profilePath) Then
            _profilePath = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "wa-profile")
        Else
            _profilePath = profilePath
        End If

        ' Ensure the profile path exists
        Directory.CreateDirectory(_profilePath)
    End Sub

    ' Method to start WhatsApp Web session
    Public Sub StartWhatsAppSession()
        ' Set ChromeDriverService options
        Dim service As ChromeDriverService = ChromeDriverService.CreateDefaultService()
        service.HideCommandPromptWindow = True

        ' Configure ChromeOptions
        Dim options As New ChromeOptions()
        With options
            .AddArgument("--disable-features=PermissionsPolicy")
            .AddArgument("--start-maximized")
            .AddArgument("--disable-notifications")
            .AddArgument("--disable-infobars")
            .AddArgument("--disable-extensions")
            .AddArgument($"--user-data-dir={_profilePath}") ' WhatsApp Web session management
        End With

        ' Initialize ChromeDriver with the options
        Driver = New ChromeDriver(service, options)

        ' Navigate to WhatsApp Web
        Driver.Navigate().GoToUrl("https://web.whatsapp.com/")
    End Sub


    Public Sub Close()
        Try
            ' Close the Chrome browser
            Driver?.Quit()
            Driver?.Dispose()
        Catch
            ' Handle any exceptions silently
        End Try
    End Sub

    ' Method to kill any leftover ChromeDriver processes
    Public Sub KillAllDrivers()
        Try
            For Each proc As Process In Process.GetProcessesByName("chromedriver")
                proc.Kill()
            Next
        Catch
            ' Handle exceptions silently
        End Try
    End Sub
End Class
