Imports System.Drawing.Printing
Imports System.Text
Imports System.IO
''' <summary>
''' Builds the receipt as fixed-width text and then prints it, previews it or saves it to a file,
''' depending on the OutputMode passed to PrintReceipt.
''' </summary>
Public Class ReceiptPrinter

    Public Enum OutputMode
        PrintDirect
        Preview
        ExportToPdf
    End Enum

    ''' <summary>
    ''' WithEvents is needed for the Handles clause on doc_PrintPage. The same document is reused on
    ''' every call, so the paper size set in PrintReceipt carries over.
    ''' </summary>
    Private WithEvents doc As New PrintDocument()
    ''' <summary>
    ''' Shared between PrintReceipt and doc_PrintPage. It must be set before Print or the preview
    ''' runs, because the PrintPage handler reads it here instead of getting it as an argument.
    ''' </summary>
    Private receiptText As String

    Public Sub PrintReceipt(companyName As String, customerName As String, phoneNumber As String,
                            invoiceNumber As String, amount As Decimal, notes As String,
                            showSignature As Boolean, mode As OutputMode,
                            Optional pdfPath As String = "receipt.pdf")

        receiptText = GenerateReceiptText(companyName, customerName, phoneNumber,
                                          invoiceNumber, amount, notes,
                                          showSignature)

        ' PaperSize dimensions are in hundredths of an inch, so the page is 2.8 by 4 inches. It is
        ' set before the branch, so it also runs for file export, where it has no effect.
        doc.DefaultPageSettings.PaperSize = New PaperSize("Custom", 280, 400)

        Select Case mode
            Case OutputMode.Preview
                ' The preview dialog raises PrintPage on doc to render its page, so the preview
                ' shows the same text the printer would get. Using disposes the dialog after it
                ' closes.
                Using preview As New PrintPreviewDialog()
                    preview.Document = doc
                    preview.Width = 400
                    preview.Height = 600
                    preview.ShowDialog()
                End Using

            Case OutputMode.PrintDirect
                doc.Print()

            Case OutputMode.ExportToPdf
                ExportToPdf(receiptText, pdfPath)
        End Select
    End Sub

    Private Function GenerateReceiptText(companyName As String, customerName As String, phoneNumber As String,
                                         invoiceNumber As String, amount As Decimal,
                                         notes As String, showSignature As Boolean) As String

        ' One column count drives both the rule lines and the centering, so the layout only lines
        ' up in a fixed-pitch font.
        Dim receiptWidth As Integer = 36
        Dim sb As New StringBuilder()
        Dim centerText = Function(text As String) As String
                             ' A 10-character name gets (36 - 10) \ 2 = 13 leading spaces. Text
                             ' longer than 36 gets no padding and is not cut. Only left padding is
                             ' added.
                             Dim padding As Integer = Math.Max(0, (receiptWidth - text.Length) \ 2)
                             Return New String(" "c, padding) & text
                         End Function

        sb.AppendLine(New String("═"c, receiptWidth))
        sb.AppendLine(centerText(companyName))
        sb.AppendLine(New String("═"c, receiptWidth))

        ' The timestamp comes from when the text is built, not from when the page actually prints.
        sb.AppendLine("تاريخ        : " & DateTime.Now.ToString("yyyy-MM-dd HH:mm"))
        sb.AppendLine("رقم الفاتورة : " & invoiceNumber)
        sb.AppendLine("اسم العميل   : " & customerName)
        sb.AppendLine("رقم الهاتف   : " & phoneNumber)

        sb.AppendLine(New String("─"c, receiptWidth))
        ' Formatting with the ar-EG culture fixes the currency symbol and grouping whatever the
        ' machine's culture is. C2 forces two decimal places.
        sb.AppendLine("المبلغ       : " & amount.ToString("C2", Globalization.CultureInfo.GetCultureInfo("ar-EG")))
        sb.AppendLine("الملاحظات   : " & notes)

        sb.AppendLine(New String("─"c, receiptWidth))
        If showSignature Then
            ' The current user is read only when showSignature is True.
            sb.AppendLine("تمت بواسطة   : " & Mcontrol.currentUser.UserName)
            sb.AppendLine(New String("─"c, receiptWidth))
        End If

        sb.AppendLine(centerText("شكراً لاستخدامكم"))
        sb.AppendLine(centerText(companyName))
        sb.AppendLine(New String("═"c, receiptWidth))

        Return sb.ToString()
    End Function

    Private Sub doc_PrintPage(sender As Object, e As PrintPageEventArgs) Handles doc.PrintPage
        Using font As New Font("Courier New", 10)
            ' The whole receipt is drawn as one string at offset 10,10. The line breaks from
            ' AppendLine do the layout, and Courier New keeps the rules and centering aligned.
            e.Graphics.DrawString(receiptText, font, Brushes.Black, 10, 10)
        End Using
    End Sub

    ''' <summary>
    ''' Writes the text unchanged with File.WriteAllText, replacing any existing file, then shows a
    ''' confirmation. IO errors go back to PrintReceipt's caller.
    ''' </summary>
    Private Sub ExportToPdf(text As String, filePath As String)
        ' Placeholder logic for PDF export: writes the receipt as plain text
        File.WriteAllText(filePath, text)
        MsgBox("تم حفظ الوصل كملف: " & filePath, vbInformation)
    End Sub

End Class
