Imports System.ComponentModel
Imports System.Net
Imports System.Threading.Tasks
Imports Newtonsoft.Json

Public Class UpdateService
    ''' <summary>
    ''' The shared config service supplies the client that reads the "appInfo/" node.
    ''' </summary>
    Private ReadOnly FirebaseService As FirebaseConfigService = FirebaseConfigService.GetInstance() ' Use Singleton instance

    ''' <summary>
    ''' The progress and completion handlers only log to the console. The awaited task in
    ''' DownloadAndUpdate decides what happens next.
    ''' </summary>
    Private Sub DownloadProgressChanged(sender As Object, e As DownloadProgressChangedEventArgs)
        Console.WriteLine($"Downloaded {e.ProgressPercentage}% of the file.")
    End Sub

    Private Sub DownloadCompleted(sender As Object, e As AsyncCompletedEventArgs)
        If e.Error Is Nothing Then
            Console.WriteLine("Download completed successfully. Please restart the program.")
        Else
            Console.WriteLine($"An error occurred during download: {e.Error.Message}")
        End If
    End Sub

    ''' <summary>
    ''' Returns True only after a newer version is downloaded and the update script is started. Bad
    ''' JSON, missing keys, unparsable versions and download failures are all caught inside the Try
    ''' and give False. The Get call itself sits outside the Try.
    ''' </summary>
    Public Async Function CheckForUpdates(currentVersion As String) As Task(Of Boolean)
        ' Fetch update info from Firebase
        Dim response = FirebaseService.GetClient().Get("appInfo/")
        ' A Body of "null" means the node holds no data, so the method skips straight to False.
        If Not (response.Body = "null") Then
            Try
                Dim appInfo = JsonConvert.DeserializeObject(Of Dictionary(Of String, Object))(response.Body)
                ' Versions are compared as Version objects. So "1.2.10" counts as newer than
                ' "1.2.9", where a string comparison would say the opposite.
                Dim newVersion As String = appInfo("version").ToString()
                Dim downloadUrl As String = appInfo("downloadUrl").ToString()

                ' Compare versions
                If New Version(newVersion) > New Version(currentVersion) Then
                    Console.WriteLine($"A new update is available: {newVersion}. Downloading...")
                    Await DownloadAndUpdate(downloadUrl)
                    Return True ' Indicate successful update
                End If
            Catch ex As Exception
                Console.WriteLine($"Conversion error: {ex.Message}")
            End Try
        End If
        Return False ' No update available
    End Function

    Private Async Function DownloadAndUpdate(downloadUrl As String) As Task
        ' Both files go in the application folder. Their names must match the ones hard-coded in
        ' the script below.
        Dim zipFilePath As String = $"{System.Windows.Forms.Application.StartupPath}\CashManagerUpdated-main.zip"
        Dim updateScriptPath As String = $"{System.Windows.Forms.Application.StartupPath}\UpdateScript.bat"

        ' Download the file
        Using client As New WebClient()
            AddHandler client.DownloadProgressChanged, AddressOf DownloadProgressChanged
            AddHandler client.DownloadFileCompleted, AddressOf DownloadCompleted
            ' Awaiting the download means the script is written only once the zip is fully on
            ' disk. A failed download throws here, and the update is skipped.
            Await client.DownloadFileTaskAsync(New Uri(downloadUrl), zipFilePath)
        End Using

        ' Create and run the update script
        ' This batch script should close the current instance of the program, extract the update, and start the new instance
        Dim scriptContent As String =
            "
@echo off
cd /d ""%~dp0""
timeout /t 2 >nul
taskkill /IM ""CashManager.exe"" /F
powershell -Command ""Expand-Archive -Path CashManagerUpdated-main.zip -DestinationPath UpdateTemp -Force""
xcopy /s /y /e ""UpdateTemp\CashManagerUpdated-main\*"" ""%~dp0""
rmdir /s /q ""UpdateTemp""
del ""CashManagerUpdated-main.zip""
start """" ""%~dp0CashManager.exe""
del ""%~f0""
"
        ' The script moves to its own folder and waits two seconds. It then force-ends the running
        ' executable, extracts the zip into a temp folder and copies the archive's top folder over
        ' the install. Finally it cleans up, restarts the program and deletes itself.
        System.IO.File.WriteAllText(updateScriptPath, scriptContent)
        Dim processInfo As New ProcessStartInfo() With {
            .FileName = updateScriptPath,
            .UseShellExecute = True,
            .WindowStyle = ProcessWindowStyle.Hidden
        }
        ' The script starts before this process exits. The hidden window and the two-second wait
        ' give the app time to close so its files can be overwritten.
        Process.Start(processInfo)

        ' Close the current application instance
        Windows.Forms.Application.Exit()
    End Function

End Class
