' Keeps the last schema version applied to each database in a small JSON file. Each entry is keyed
' by a SHA-256 hash of the database's connection string, so the string itself is never written to
' the file. The constructor picks a writable folder and loads the file once into memory.
' SetLastApplied updates that copy and rewrites the whole file, while GetLastApplied reads memory
' only.
Imports System
Imports System.IO
Imports System.Text
Imports System.Security.Cryptography
Imports Newtonsoft.Json

Public Class LocalStateStore
    Private ReadOnly _path As String
    Private _data As Dictionary(Of String, String)

    ' Constructor (يقبل appName هنا)
    Public Sub New(appName As String)
        Dim baseDir As String = AppDomain.CurrentDomain.BaseDirectory
        ' نكتب جوّه الفولدر (أبسط وكويس كحل مؤقت)
        Dim preferred As String = Path.Combine(baseDir, "state")
        Try
            Directory.CreateDirectory(preferred)
            ' اختبار كتابة سريع
            Dim tmp = Path.Combine(preferred, ".write_test")
            File.WriteAllText(tmp, "ok")
            File.Delete(tmp)
        Catch
            ' Fallback لو الفولدر محمي بالكتابة
            preferred = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData), appName)
            Directory.CreateDirectory(preferred)
        End Try

        _path = Path.Combine(preferred, "db_schema_state.json")
        _data = Load()
    End Sub

    Private Function Load() As Dictionary(Of String, String)
        If Not File.Exists(_path) Then Return New Dictionary(Of String, String)()
        Dim txt = File.ReadAllText(_path, Encoding.UTF8)
        Dim d = JsonConvert.DeserializeObject(Of Dictionary(Of String, String))(txt)
        If d Is Nothing Then d = New Dictionary(Of String, String)()
        Return d
    End Function

    Private Sub Save()
        Dim txt = JsonConvert.SerializeObject(_data, Formatting.Indented)
        Dim tmp = _path & ".tmp"
        File.WriteAllText(tmp, txt, Encoding.UTF8)
        ' Writing a temp file first and then replacing the real one means an interrupted save
        ' leaves the previous file intact.
        If File.Exists(_path) Then File.Replace(tmp, _path, Nothing) Else File.Move(tmp, _path)
    End Sub

    Public Shared Function HashConnStr(connStr As String) As String
        Using sha = SHA256.Create()
            Dim h = sha.ComputeHash(Encoding.UTF8.GetBytes(connStr))
            ' Produces 64 lowercase hex digits. Any difference in the connection string, even
            ' spacing, produces another key and so a fresh "0.0.0".
            Return BitConverter.ToString(h).Replace("-", "").ToLowerInvariant()
        End Using
    End Function

    Public Function GetLastApplied(connStr As String) As String
        Dim key = HashConnStr(connStr)
        If _data.ContainsKey(key) Then Return _data(key)
        Return "0.0.0"
    End Function

    Public Sub SetLastApplied(connStr As String, version As String)
        Dim key = HashConnStr(connStr)
        _data(key) = version
        Save()
    End Sub
End Class
