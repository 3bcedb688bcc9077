''' <summary>
''' Reads the file version string stored in the running executable's version resource.
''' </summary>
Module AppHelper

    ' جلب إصدار البرنامج الحالي
    Public Function GetCurrentVersion() As String
        Dim versionInfo = FileVersionInfo.GetVersionInfo(Application.ExecutablePath)
        Return versionInfo.FileVersion
    End Function

End Module
