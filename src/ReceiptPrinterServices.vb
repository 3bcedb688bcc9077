' Prints a receipt on a single page, then calls RawPrinterHelper.CutPaper for the same printer.
' PrintReceipt sizes a PrintDocument from the paper width and hands its page to DrawPage. DrawPage
' lays out the logo, header, party and invoice line, an item table, totals and a five-row balance
' box, using a running y cursor. The helpers centre or right-align text, draw the table header and
' item rows, and wrap names to at most two lines. Each item row returns its height so DrawPage can
' advance y.
Imports System.Drawing
Imports System.Drawing.Imaging
Imports System.Drawing.Printing
Imports System.IO

Public NotInheritable Class ReceiptPrinterServices

    Public Shared Sub PrintReceipt(m As ReceiptModel)
        Dim pd As New PrintDocument()
        If Not String.IsNullOrWhiteSpace(m.PrinterName) Then pd.PrinterSettings.PrinterName = m.PrinterName
        ' The width is in hundredths of an inch, e.g. 80 mm is 3.1496 in, giving 315. The height
        ' is a fixed 1400 because the receipt is one page.
        Dim w200dpi As Single = m.PaperWidthMm / 25.4F
        pd.DefaultPageSettings.PaperSize = New PaperSize("Receipt", CInt(w200dpi * 100), 1400)
        pd.DefaultPageSettings.Margins = New Margins(5, 5, 5, 5)
        AddHandler pd.PrintPage, Sub(sender, e) DrawPage(e, m)
        pd.Print()
        ' Print returns after the page has been handed to the spooler, so CutPaper is sent
        ' afterwards. A blank PrinterName makes both calls use the default printer.
        RawPrinterHelper.CutPaper(m.PrinterName, True)
    End Sub

    ' ===================== DrawPage =====================
    Private Shared Sub DrawPage(ByVal e As PrintPageEventArgs, ByVal m As ReceiptModel)
        Dim g As Graphics = e.Graphics
        Dim rc As Rectangle = e.MarginBounds
        Dim y As Integer = rc.Top
        ' One fixed advance serves text lines and box rows; DrawItemRow uses its own 22 per name
        ' line.
        Dim rowH As Integer = 22 ' زوّد الارتفاع شوية لعربي أوضح

        Dim pageW As Integer = rc.Width
        Dim fTitle As New Font("Tahoma", 10, FontStyle.Bold)
        Dim fBold As New Font("Tahoma", 8, FontStyle.Bold)
        Dim fReg As New Font("Tahoma", 8)

        ' ===== Logo =====
        If File.Exists(m.LogoPath) Then
            Using img As Image = Image.FromFile(m.LogoPath)
                ' The logo is scaled down only when it is wider than the page, keeping its aspect
                ' ratio, so a 600 x 200 image on a 300-wide page draws as 300 x 100.
                Dim targetW As Integer = Math.Min(pageW, img.Width)
                Dim targetH As Integer = CInt(targetW * (CSng(img.Height) / CSng(img.Width)))
                g.DrawImage(img, rc.Left, y, targetW, targetH)
                y += targetH + 4
            End Using
        End If

        ' ===== ترويسة (عنوان المحل فقط) =====
        Center(g, m.StoreHeader, fTitle, rc, y)
        y += rowH

        ' ===== بيانات الفاتورة (تاريخ + رقم) =====
        g.DrawString(String.Format("{0}: {1}", m.PartyLabel, m.PartyName), fReg, Brushes.Black, rc.Left, y)
        ' The string is measured so the date and invoice number end exactly at the right margin,
        ' on the same row as the party text.
        Dim dateTxt = $"{m.CreatedAt:yyyy/MM/dd HH:mm}   رقم: {m.InvoiceId}"
        Dim sz As SizeF = g.MeasureString(dateTxt, fReg)
        g.DrawString(dateTxt, fReg, Brushes.Black, rc.Right - sz.Width, y)
        y += rowH
        g.DrawLine(Pens.Black, rc.Left, y, rc.Right, y)
        y += 4

        ' ===== جدول الأصناف =====
        Dim colVal As Integer = CInt(pageW * 0.19)
        Dim colPrice As Integer = CInt(pageW * 0.17)
        Dim colQty As Integer = CInt(pageW * 0.12)
        Dim colName As Integer = pageW - (colVal + colPrice + colQty)

        Dim xVal As Integer = rc.Left
        Dim xPrice As Integer = xVal + colVal
        Dim xQty As Integer = xPrice + colPrice
        Dim xName As Integer = xQty + colQty

        ' ترويسة الجدول
        DrawHeaderRow(g, rc.Left, y, pageW, rowH, fBold, xVal, xPrice, xQty, xName)
        y += rowH

        ' الصفوف
        Dim totalValue As Decimal = 0D
        For Each it In m.Items
            ' Each row is one or two name lines high, so y advances by the height the row reports.
            Dim used As Integer = DrawItemRow(g, rc.Left, y, pageW, fReg, xVal, xPrice, xQty, xName, it.Name, it.Qty, it.UnitPrice, it.Total)
            y += used
            totalValue += it.Total
        Next

        y += 4
        g.DrawLine(Pens.Black, rc.Left, y, rc.Right, y)
        y += rowH

        ' ===== إجماليات =====
        DrawRight(g, rc, y, fBold, $"القيمة: {m.TotalBefore:0.##}") : y += rowH

        ' The discount and net lines appear only for a non-zero discount.
        If m.Discount <> 0 Then
            DrawRight(g, rc, y, fBold, $"الخصم: {m.Discount:0.##}") : y += rowH
            DrawRight(g, rc, y, fBold, $"الصافي: {m.TotalAfter:0.##}") : y += rowH
        End If

        y += 2
        Dim boxH As Integer = rowH * 5
        g.DrawRectangle(Pens.Black, rc.Left, y, pageW, boxH)

        Dim labels = New String() {"القيمة", "سابق", "المطلوب", "المسدّد", "الإجمالي"}
        Dim values = New Decimal() {m.TotalAfter, m.PreviousBalance, m.Remaining, m.Paid, m.GrandDue}

        ' labels and values pair by index, so both arrays must keep the same length. Rows after
        ' the first get a separator at their top, and values are right-aligned 3 units from the
        ' edge.
        For i As Integer = 0 To labels.Length - 1
            Dim rowY As Integer = y + i * rowH
            If i > 0 Then g.DrawLine(Pens.Black, rc.Left, rowY, rc.Right, rowY)
            g.DrawString(labels(i), fBold, Brushes.Black, rc.Left + 3, rowY + 3)
            Dim t As String = values(i).ToString("0.##")
            Dim s As SizeF = g.MeasureString(t, fBold)
            g.DrawString(t, fBold, Brushes.Black, rc.Right - s.Width - 3, rowY + 3)
        Next
        y += boxH + rowH

        ' ===== الفوتر =====
        Center(g, m.FooterText, fReg, rc, y)

        e.HasMorePages = False
        fTitle.Dispose()
        fBold.Dispose()
        fReg.Dispose()
    End Sub

    ' ===== Helpers =====
    Private Shared Sub Center(g As Graphics, t As String, f As Font, r As Rectangle, y As Integer)
        ' Text is centred by its measured width, so text wider than r starts left of r.Left.
        Dim sz = g.MeasureString(t, f)
        g.DrawString(t, f, Brushes.Black, r.Left + (r.Width - sz.Width) / 2, y)
    End Sub

    Private Shared Sub DrawRight(g As Graphics, r As Rectangle, y As Integer, f As Font, text As String)
        Dim s = g.MeasureString(text, f)
        g.DrawString(text, f, Brushes.Black, r.Right - s.Width, y)
    End Sub

    ' === عناوين الأعمدة: الاسم لأقصى اليمين ===
    Private Shared Sub DrawHeaderRow(g As Graphics, left As Integer, y As Integer, pageW As Integer, h As Integer,
                                     f As Font, xVal As Integer, xPrice As Integer, xQty As Integer, xName As Integer)
        g.DrawRectangle(Pens.Black, left, y, pageW, h)
        g.DrawLine(Pens.Black, xPrice, y, xPrice, y + h)
        g.DrawLine(Pens.Black, xQty, y, xQty, y + h)
        g.DrawLine(Pens.Black, xName, y, xName, y + h)

        g.DrawString("القيمة", f, Brushes.Black, left + 2, y + 3)
        g.DrawString("السعر", f, Brushes.Black, xPrice + 2, y + 3)
        g.DrawString("الكمية", f, Brushes.Black, xQty + 2, y + 3)
        g.DrawString("الصنف", f, Brushes.Black, xName + 2, y + 3) ' لأقصى اليمين
    End Sub

    ' يرسم صف صنف (يلف الاسم لسطرين)
    Private Shared Function DrawItemRow(g As Graphics, left As Integer, y As Integer, pageW As Integer, f As Font,
                                        xVal As Integer, xPrice As Integer, xQty As Integer, xName As Integer,
                                        name As String, qty As Decimal, price As Decimal, value As Decimal) As Integer
        Dim lineH As Integer = 22
        ' The name column runs from xName to the right edge. The row grows by 22 per wrapped line,
        ' with every divider stretched to match.
        Dim nameWidth As Integer = pageW - (xName - left)
        Dim lines As List(Of String) = WrapToTwoLines(g, name, f, nameWidth)
        Dim rowH As Integer = lineH * lines.Count

        g.DrawRectangle(Pens.Black, left, y, pageW, rowH)
        g.DrawLine(Pens.Black, xPrice, y, xPrice, y + rowH)
        g.DrawLine(Pens.Black, xQty, y, xQty, y + rowH)
        g.DrawLine(Pens.Black, xName, y, xName, y + rowH)

        ' The numbers sit on the first line only, whatever the row height.
        g.DrawString(value.ToString("0.##"), f, Brushes.Black, left + 2, y + 3)
        g.DrawString(price.ToString("0.##"), f, Brushes.Black, xPrice + 2, y + 3)
        g.DrawString(qty.ToString("0.##"), f, Brushes.Black, xQty + 2, y + 3)

        Dim tyy As Integer = y + 3
        For Each ln In lines
            g.DrawString(ln, f, Brushes.Black, xName + 2, tyy)
            tyy += lineH
        Next

        Return rowH
    End Function

    ' يفصل الاسم في سطرين حسب العرض
    Private Shared Function WrapToTwoLines(g As Graphics, t As String, f As Font, maxW As Integer) As List(Of String)
        Dim res As New List(Of String)
        ' A whitespace or empty name gives one empty line.
        If String.IsNullOrWhiteSpace(t) Then Return New List(Of String) From {""}
        Dim words = t.Split({" "c}, StringSplitOptions.RemoveEmptyEntries)
        Dim cur As String = ""

        For Each w In words
            Dim test As String = If(cur = "", w, cur & " " & w)
            ' Words are packed greedily while the measured line fits maxW. A single word wider
            ' than maxW still becomes its own line.
            If g.MeasureString(test, f).Width <= maxW Then
                cur = test
            Else
                If cur <> "" Then
                    res.Add(cur)
                End If
                cur = w
                ' The loop stops once the first line is stored, so the result never has more than
                ' two entries.
                If res.Count = 1 Then Exit For
            End If
        Next
        If cur <> "" Then res.Add(cur)
        If res.Count = 0 Then res.Add(t)
        Return res
    End Function

End Class
