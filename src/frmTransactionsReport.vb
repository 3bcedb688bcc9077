Imports Microsoft.Reporting.WinForms


Public Class frmTransactionsReport

    Private Sub frmTransactionsReport_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.ReportViewer.RefreshReport()
    End Sub


    Public Sub ShowReport(dataTable As DataTable)
        ' Reset drops any earlier report definition and data sources, so repeated calls start from
        ' a clean viewer.
        Me.ReportViewer.Reset()
        Me.ReportViewer.ProcessingMode = ProcessingMode.Local
        Me.ReportViewer.LocalReport.ReportPath = Application.StartupPath & "\Reports\rptTransactions.rdlc"
        Me.ReportViewer.LocalReport.DataSources.Clear()
        ' This data set name must match the one declared in the RDLC template, or the report gets
        ' no data.
        Dim rptData As New ReportDataSource("DataSetTransaction", dataTable)
        Me.ReportViewer.LocalReport.DataSources.Add(rptData)

        Me.ReportViewer.RefreshReport()
    End Sub

    ''' <summary>
    ''' Renders to PDF without showing the viewer; WriteAllBytes replaces any file already at
    ''' savePath.
    ''' </summary>
    Public Sub ExportReportToPDF(dataTable As DataTable, savePath As String)

        ' Set the report path and data sources
        ReportViewer.LocalReport.ReportPath = Application.StartupPath & "\Reports\rptTransactions.rdlc"
        ReportViewer.LocalReport.DataSources.Clear()
        ReportViewer.LocalReport.DataSources.Add(New Microsoft.Reporting.WinForms.ReportDataSource("DataSetTransaction", dataTable))

        ' Define the file name and type parameters
        Dim reportType As String = "PDF"
        ' Render fills these ByRef outputs, so the starting values only satisfy the call.
        Dim mimeType As String = ""
        Dim encoding As String = ""
        Dim fileNameExtension As String = ""

        ' Warnings and streams for the report rendering process
        Dim streams As String() = Nothing
        Dim warnings As Microsoft.Reporting.WinForms.Warning() = Nothing

        ' Export the report to a byte array
        Dim bytes As Byte() = ReportViewer.LocalReport.Render(reportType, Nothing, mimeType, encoding, fileNameExtension, streams, warnings)

        ' Save the PDF to the specified path
        System.IO.File.WriteAllBytes(savePath, bytes)
    End Sub

End Class
