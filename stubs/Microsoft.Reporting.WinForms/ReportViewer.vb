' Stand-in for the Microsoft.Reporting.WinForms.ReportViewer control (Microsoft Report Viewer): in local mode it
' renders its LocalReport and shows the pages one under the other; its toolbar's Print button prints them.

Namespace Microsoft.Reporting.WinForms

    Public Enum ProcessingMode
        Local
        Remote
    End Enum

    Public Class ServerReport
        Public Property BearerToken As String
    End Class

    Public Class ReportViewer
        Inherits UserControl

        Private ReadOnly _pages As New FlowLayoutPanel With {.Dock = DockStyle.Fill, .AutoScroll = True, .FlowDirection = FlowDirection.TopDown, .WrapContents = False, .BackColor = Color.Gray}

        Private ReadOnly _toolbar As New ToolStrip With {.Dock = DockStyle.Top}

        Public Sub New()
            Controls.Add(_pages)
            _toolbar.Items.Add("Print", Nothing, Sub() PrintDialog())
            Controls.Add(_toolbar)
        End Sub

        ' The print dialog picks the printer; each rendered page is drawn over the whole sheet.
        Public Function PrintDialog() As DialogResult
            Dim pages = LocalReport.RenderPages(Nothing)
            Using document As New Global.System.Drawing.Printing.PrintDocument With {.DocumentName = Global.System.IO.Path.GetFileNameWithoutExtension(LocalReport.ReportPath)},
                  dialog As New Global.System.Windows.Forms.PrintDialog With {.Document = document}
                Dim result = dialog.ShowDialog(Me)
                If result <> DialogResult.OK Then Return result
                Dim index = 0
                AddHandler document.PrintPage, Sub(sender, e)
                                                   Using image = PageWriters.DrawPage(pages(index), 150)
                                                       e.Graphics.DrawImage(image, e.PageBounds)
                                                   End Using
                                                   index += 1
                                                   e.HasMorePages = index < pages.Count
                                               End Sub
                document.Print()
                Return result
            End Using
        End Function

        Public Property ProcessingMode As ProcessingMode
        Public ReadOnly Property ServerReport As New ServerReport()
        Public ReadOnly Property LocalReport As LocalReport = New LocalReport()

        Public Sub Reset()
            _LocalReport = New LocalReport()
            ProcessingMode = ProcessingMode.Local
            _pages.Controls.Clear()
        End Sub

        ''' <summary>
        ''' ProcessingMode is stored but never read, so this method always renders LocalReport, even
        ''' in Remote mode, where the Report Viewer control would show the ServerReport instead.
        ''' </summary>
        Public Sub RefreshReport()
            _pages.Controls.Clear()
            If String.IsNullOrEmpty(LocalReport.ReportPath) Then Return
            Try
                For Each page In LocalReport.RenderPages(Nothing)
                    Dim image = PageWriters.DrawPage(page, 96)
                    _pages.Controls.Add(New PictureBox With {.Image = image, .Size = image.Size, .Margin = New Padding(10)})
                Next
            Catch ex As Exception
                Dim message = ex.Message & If(ex.InnerException IsNot Nothing, Environment.NewLine & ex.InnerException.Message, "")
                _pages.Controls.Add(New Label With {.Text = message, .AutoSize = True, .ForeColor = Color.White})
            End Try
        End Sub
    End Class
End Namespace
