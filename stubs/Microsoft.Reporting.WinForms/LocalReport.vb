' Stand-in for Microsoft.Reporting.WinForms.LocalReport and its small companion types (Microsoft Report Viewer,
' local processing): ReportDataSource, ReportParameter, Warning, LocalProcessingException, CreateStreamCallback.
' It reads the .rdlc at ReportPath and renders it with the given parameters and data rows: "PDF" to the bytes of a
' PDF file, "Image" to one page image per stream.

Namespace Microsoft.Reporting.WinForms

    Public Delegate Function CreateStreamCallback(name As String, extension As String, encoding As System.Text.Encoding, mimeType As String, willSeek As Boolean) As Stream

    Public Class ReportDataSource
        Public Sub New(name As String, value As Object)
            Me.Name = name
            Me.Value = value
        End Sub

        Public Property Name As String
        Public Property Value As Object
    End Class

    Public Class ReportParameter
        Public Sub New(name As String, value As String)
            Me.Name = name
            Values.Add(value)
        End Sub

        Public Property Name As String
        Public ReadOnly Property Values As New StringCollection()
    End Class

    Public Class Warning
    End Class

    Public Class LocalProcessingException
        Inherits Exception

        Public Sub New(message As String, innerException As Exception)
            MyBase.New(message, innerException)
        End Sub
    End Class

    Public Class LocalReport
        Implements IDisposable

        Private ReadOnly _parameters As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)

        Public Property ReportPath As String
        Public ReadOnly Property DataSources As New Collection(Of ReportDataSource)()

        ' The real LocalReport is disposable; this one holds nothing that needs releasing.
        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub

        Public Sub SetParameters(parameters As IEnumerable(Of ReportParameter))
            Dim definition = LoadDefinition()
            For Each p In parameters
                If Not definition.ParameterNames.Contains(p.Name) Then
                    Throw New LocalProcessingException("An error occurred during local report processing.",
                        New ArgumentException("An attempt was made to set a report parameter '" & p.Name & "' that is not defined in this report."))
                End If
                _parameters(p.Name) = If(p.Values.Count > 0, p.Values(0), Nothing)
            Next
        End Sub

        Public Function Render(format As String, deviceInfo As String, ByRef mimeType As String, ByRef encoding As String,
                               ByRef fileNameExtension As String, ByRef streams As String(), ByRef warnings As Warning()) As Byte()
            ' Only "PDF" gives bytes here; Report Viewer's local reports also render Excel, Word
            ' and images through this overload.
            If Not String.Equals(format, "PDF", StringComparison.OrdinalIgnoreCase) Then
                Throw New ArgumentOutOfRangeException(NameOf(format), format, "Only PDF renders to bytes here.")
            End If
            mimeType = "application/pdf"
            encoding = Nothing
            fileNameExtension = "pdf"
            streams = New String() {}
            ' Warnings are always empty here, while Report Viewer lists rendering warnings.
            warnings = New Warning() {}
            Return PageWriters.WritePdf(RenderPages(deviceInfo))
        End Function

        ' "Image" renders each page to its own stream. The pages are placeable Windows metafiles holding the page
        ' picture, because that is the metafile kind Mono's libgdiplus can play back from a stream.
        Public Sub Render(format As String, deviceInfo As String, createStream As CreateStreamCallback, ByRef warnings As Warning())
            If Not String.Equals(format, "Image", StringComparison.OrdinalIgnoreCase) Then
                Throw New ArgumentOutOfRangeException(NameOf(format), format, "Only Image renders to streams here.")
            End If
            Dim name = Path.GetFileNameWithoutExtension(ReportPath)
            Dim pages = RenderPages(deviceInfo)
            For i = 0 To pages.Count - 1
                Dim bytes = PageWriters.WriteWmf(pages(i))
                ' Pages always come out as WMF here; Report Viewer's Image format gives TIFF
                ' unless deviceInfo asks for another output format.
                Dim stream = createStream(name & "_" & (i + 1), "wmf", Nothing, "image/x-wmf", False)
                stream.Write(bytes, 0, bytes.Length)
            Next
            warnings = New Warning() {}
        End Sub

        Friend Function RenderPages(deviceInfo As String) As List(Of ReportPage)
            Dim definition = LoadDefinition()
            Dim data As New Dictionary(Of String, DataTable)(StringComparer.OrdinalIgnoreCase)
            For Each source In DataSources
                ' A value that is not a DataTable becomes Nothing, whereas Report Viewer also
                ' takes other sources such as an IEnumerable of objects.
                data(source.Name) = TryCast(source.Value, DataTable)
            Next
            Return New ReportLayout(definition, _parameters, data).Build(deviceInfo)
        End Function

        Private Function LoadDefinition() As ReportDefinition
            If String.IsNullOrEmpty(ReportPath) OrElse Not File.Exists(ReportPath) Then
                Throw New LocalProcessingException("An error occurred during local report processing.",
                    New FileNotFoundException("Could not find file '" & ReportPath & "'.", ReportPath))
            End If
            Return ReportDefinition.Load(ReportPath)
        End Function
    End Class
End Namespace
