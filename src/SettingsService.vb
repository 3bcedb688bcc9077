#Region "Imports"
Imports System.IO
Imports Newtonsoft.Json
#End Region

Public Module SettingsService
    ''' <summary>Gets the application folder in %AppData%.</summary>
    Private ReadOnly AppDir As String = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData), "CashManger")

    ''' <summary>Path to the settings JSON file.</summary>
    Private ReadOnly SettingsPath As String = Path.Combine(AppDir, "barcode.settings.json")
    ''' <summary>
    ''' يقرأ الإعدادات من الملف، أو يعيد نسخة افتراضية.
    ''' </summary>
    Public Function LoadSettings() As SettingsModel
        ' A missing file, any read or parse error, or JSON that deserializes to Nothing all fall
        ' back to default settings instead of throwing.
        Try
            If File.Exists(SettingsPath) Then
                Dim json = File.ReadAllText(SettingsPath)
                Dim loaded = JsonConvert.DeserializeObject(Of SettingsModel)(json)
                If loaded IsNot Nothing Then
                    Return loaded
                End If
            End If
        Catch ex As Exception
        End Try
        Return New SettingsModel()
    End Function

    ''' <summary>Saves settings to disk (creates directory if needed).</summary>
    Public Sub SaveSettings(s As SettingsModel)
        ' Creating the folder first lets the very first save succeed. Write errors are not caught
        ' here and reach the caller.
        Directory.CreateDirectory(AppDir)
        Dim json = JsonConvert.SerializeObject(s, Formatting.Indented)
        File.WriteAllText(SettingsPath, json)
    End Sub
End Module
