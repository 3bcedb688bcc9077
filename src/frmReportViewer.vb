' Loads a local report definition into the form's ReportViewer, binds an optional data table and
' string parameters, and then either displays the report or renders it to a PDF file. Both public
' methods reset the viewer first, so data sources and parameters from an earlier report do not
' carry over.
Imports Microsoft.Reporting.WinForms
Imports System.IO
Imports System.Collections.Generic

Public Class frmReportViewer

    ''' <summary>
    ''' dataSetName must match a dataset name in the report definition, and it is used only when
    ''' dataTable is given.
    ''' </summary>
    Public Sub ShowReport(reportPath As String, Optional dataSetName As String = Nothing, Optional dataTable As DataTable = Nothing, Optional parameters As Dictionary(Of String, String) = Nothing)
        ReportViewer.Reset()
        ReportViewer.ProcessingMode = ProcessingMode.Local
        ReportViewer.LocalReport.ReportPath = reportPath

        ReportViewer.LocalReport.DataSources.Clear()
        If dataTable IsNot Nothing Then
            ReportViewer.LocalReport.DataSources.Add(New ReportDataSource(dataSetName, dataTable))
        End If

        If parameters IsNot Nothing Then
            ' Each dictionary entry becomes a single-valued parameter with the key as its name and
            ' a string value.
            Dim reportParameters As List(Of ReportParameter) = parameters.Select(Function(p) New ReportParameter(p.Key, p.Value)).ToList()
            ReportViewer.LocalReport.SetParameters(reportParameters)
        End If

        ReportViewer.RefreshReport()
    End Sub

    ''' <summary>
    ''' The optional dataTable and dataSetName come in the opposite order from ShowReport. The
    ''' method returns False only when SetParameters throws LocalProcessingException. Rendering and
    ''' file-write errors propagate to the caller.
    ''' </summary>
    Public Function ExportToPDF(reportPath As String, savePath As String, Optional dataTable As DataTable = Nothing, Optional dataSetName As String = Nothing, Optional parameters As Dictionary(Of String, String) = Nothing) As Boolean
        ReportViewer.Reset()
        ReportViewer.ProcessingMode = ProcessingMode.Local

        ' SET THE REPORT PATH
        ReportViewer.LocalReport.ReportPath = reportPath

        ' CLEAR OLD DATA SOURCES
        ReportViewer.LocalReport.DataSources.Clear()

        ' ADD DATA SOURCE IF EXIST
        If dataTable IsNot Nothing Then
            ReportViewer.LocalReport.DataSources.Add(New ReportDataSource(dataSetName, dataTable))
        End If

        ' SET PARAMETERES IF EXIST
        If parameters IsNot Nothing Then
            Try
                Dim reportParameters As ReportParameter() = parameters.Select(Function(p) New ReportParameter(p.Key, p.Value)).ToArray()
                ReportViewer.LocalReport.SetParameters(reportParameters)
            Catch ex As LocalProcessingException
                MessageBox.Show("حدث خطأ أثناء تمرير الباراميترات إلى التقرير: " & ex.Message)
                Return False
            End Try
        End If

        ' RENDER REPORT
        Dim mimeType As String = ""
        Dim encoding As String = ""
        Dim fileNameExtension As String = ""
        Dim streams As String() = Nothing
        Dim warnings As Warning() = Nothing

        ' Passing Nothing as the device info leaves page settings to the PDF renderer's defaults.
        Dim bytes As Byte() = ReportViewer.LocalReport.Render("PDF", Nothing, mimeType, encoding, fileNameExtension, streams, warnings)

        ' SAVE THE RENDERED FILE
        File.WriteAllBytes(savePath, bytes)
        ' File.WriteAllBytes creates the file at savePath, or overwrites it if it already exists.
        Return True
    End Function

    Private Sub BTN_CLOSE_Click(sender As Object, e As EventArgs)
        Me.Close()
    End Sub
End Class
