''' <summary>
''' Exports a report to PDF and sends it over WhatsApp while a loader control stands in for the
''' trigger button. ExecuteWithLoadingAsync swaps the two controls, runs the work on the thread
''' pool, shows any error in a message box and then restores both controls.
''' SendReportViaWhatsAppAsync hands it the export-and-send work.
''' </summary>
Public Class WhatsAppReportExecutor
    Public Shared Async Function ExecuteWithLoadingAsync(loader As Control, button As Control, action As Func(Of Task)) As Task
        If loader.InvokeRequired Then
            loader.Invoke(Sub()
                              loader.Visible = True
                              button.Visible = False
                          End Sub)
        Else
            loader.Visible = True
            button.Visible = False
        End If

        Try
            ' Task.Run given a Func(Of Task) also waits for the task the function returns, so the
            ' controls stay swapped until the async work has finished.
            Await Task.Run(action)
        Catch ex As Exception

            ' The exception is not rethrown, so errors from the work never reach the caller of
            ' this method.
            MessageBox.Show("Error: " & ex.Message)
        Finally
            If loader.InvokeRequired Then
                loader.Invoke(Sub()
                                  loader.Visible = False
                                  button.Visible = True
                              End Sub)
            Else
                loader.Visible = False
                button.Visible = True
            End If
        End Try
    End Function

    Public Shared Async Function SendReportViaWhatsAppAsync(loader As Control, button As Control, reportName As String, customerName As String, phoneNumber As String, reportParams As Dictionary(Of String, String), dataTable As DataTable, dataSetName As String, Optional messageText As String = "كشف حساب") As Task


        Await ExecuteWithLoadingAsync(loader, button, Async Function()
                                                          Dim FileName As String = ReportConstants.GeneratePdfFileName(customerName)
                                                          Dim pdfFolder As String = IO.Path.Combine(Application.StartupPath, "pdf")
                                                          ' The pdf folder under the application's startup
                                                          ' directory is created on first use, and the file is
                                                          ' named from customerName by ReportConstants.
                                                          If Not IO.Directory.Exists(pdfFolder) Then IO.Directory.CreateDirectory(pdfFolder)
                                                          Dim pdfPath As String = IO.Path.Combine(pdfFolder, FileName)
                                                          Dim rptPath = ReportConstants.GetReportPath(reportName)
                                                          Using vReport As New frmReportViewer()
                                                              vReport.ExportToPDF(rptPath, pdfPath, dataTable, dataSetName, reportParams)
                                                          End Using
                                                          ' Sending starts only after the export call has
                                                          ' returned and the viewer is disposed.
                                                          WhatsAppManager.SendAttachment(phoneNumber, pdfPath, messageText)
                                                      End Function)
    End Function

End Class
