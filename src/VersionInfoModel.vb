''' <summary>
''' Holds a version string and a download URL, both as plain strings.
''' </summary>
Public Class VersionInfoModel
    Public Property version As String
    Public Property downloadUrl As String
End Class
