' Stand-in for the Microsoft.Reporting.WinForms.ReportViewer control (Microsoft Report Viewer): in local mode it
' renders its LocalReport and shows the pages one under the other.
Imports System.Drawing
Imports System.Windows.Forms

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

        Public Sub New()
            Controls.Add(_pages)
        End Sub

        Public Property ProcessingMode As ProcessingMode
        Public ReadOnly Property ServerReport As New ServerReport()
        Public ReadOnly Property LocalReport As LocalReport = New LocalReport()

        Public Sub Reset()
            _LocalReport = New LocalReport()
            ProcessingMode = ProcessingMode.Local
            _pages.Controls.Clear()
        End Sub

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
