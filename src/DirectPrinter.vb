' Renders a local report into in-memory EMF page images and then sends them to a named printer,
' one image per printed page. Export must run before Print. Export fills the shared stream list
' through the CreateStream callback and rewinds each stream. Print then validates the printer, and
' PrintPage walks the list using the shared page index.
Imports System.Collections.Generic
Imports Microsoft.Reporting.WinForms
Imports System.Drawing.Printing
Imports System.Drawing.Imaging
Imports System.IO

Public Class DirectPrinter
    Private m_currentPageIndex As Integer
    Private m_streams As IList(Of Stream)
    Public Sub Export(report As LocalReport)
        ' Asks the Image renderer for EMF pages 7.6 cm wide and 20 cm tall with 0.2 cm margins.
        Dim deviceInfo As String = "<DeviceInfo>  <OutputFormat>EMF</OutputFormat>  <PageWidth>7.6cm</PageWidth>  <PageHeight>20cm</PageHeight>  <MarginTop>0.2cm</MarginTop>  <MarginLeft>0.2cm</MarginLeft>  <MarginRight>0.2cm</MarginRight>  <MarginBottom>0.2cm</MarginBottom></DeviceInfo>"
        m_streams = New List(Of Stream)()
        report.Render(
           "Image", deviceInfo, AddressOf CreateStream, Nothing)
        ' Rewinding makes PrintPage read each metafile from its start rather than from where
        ' rendering stopped.
        For Each stream As Stream In m_streams
            stream.Position = 0
        Next
    End Sub

    ''' <summary>
    ''' Render calls this once per stream, so m_streams holds the pages in render order.
    ''' </summary>
    Private Function CreateStream(name As String, fileNameExtension As String, encoding As System.Text.Encoding, mimeType As String, willSeek As Boolean) As Stream
        Dim stream As Stream = New MemoryStream()
        m_streams.Add(stream)
        Return stream
    End Function

    Public Sub Print(printerName As String)
        If m_streams Is Nothing OrElse m_streams.Count = 0 Then
            Throw New Exception("No stream to print.")
        End If
        Dim printDoc As PrintDocument = New PrintDocument()

        printDoc.PrinterSettings.PrinterName = printerName
        If Not printDoc.PrinterSettings.IsValid Then
            Throw New System.Exception("الطابعة غير موجودة: " & printerName)
        End If
        AddHandler printDoc.PrintPage, AddressOf PrintPage
        ' Reset so that printing the same export again starts from the first page.
        m_currentPageIndex = 0
        printDoc.Print()
    End Sub

    Private Sub PrintPage(sender As Object, ev As PrintPageEventArgs)
        Dim pageImage As Metafile = New Metafile(m_streams(m_currentPageIndex))
        ev.Graphics.DrawImage(pageImage, ev.PageBounds)
        pageImage.Dispose()
        m_currentPageIndex += 1
        ' With 3 streams, drawing index 2 moves the index to 3, which sets HasMorePages to False
        ' and ends the job.
        ev.HasMorePages = (m_currentPageIndex < m_streams.Count)
    End Sub
End Class
