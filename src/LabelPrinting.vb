' Renders one product label with GDI+ and reuses that single routine for printing, preview and PNG
' export. DrawLabel stacks the store lines, product name, price, a ZXing barcode or QR code and
' its code text from top to bottom, turning the template's millimetre sizes into pixels from the
' DPI of the Graphics it is given. CreateDocument wraps DrawLabel in a PrintDocument sized to the
' label that prints one item per page, and ShowPreview displays that document. SavePng draws the
' same layout on a bitmap instead.
Imports System.Drawing
Imports System.Drawing.Printing
Imports System.Drawing.Imaging
Imports System.Windows.Forms
Imports System.IO

Public Module LabelPrinting

    ''' <summary>
    ''' Converts through inches and rounds with CInt, e.g. 50 mm at 203 dpi is 50 / 25.4 * 203 ≈
    ''' 399.6, giving 400 px.
    ''' </summary>
    Private Function MmToPx(ByVal mm As Single, ByVal dpi As Single) As Integer
        Return CInt((mm / 25.4F) * dpi)
    End Function
    ''' <summary>
    ''' The result is in hundredths of an inch, as PaperSize expects, so 50 mm gives about 196.9,
    ''' rounded to 197.
    ''' </summary>
    Private Function MmToHundInch(ByVal mm As Single) As Integer
        Return CInt((mm / 25.4F) * 100F)
    End Function

    ' EAN-13 ช่วยบวก check digit ถ้า user ส่ง 12 หลัก
    Private Function NormalizeEan13(ByVal text As String) As String
        ' Non-digits are dropped first. The check digit is appended only when exactly 12 digits
        ' remain, and any other length, including empty, is returned as is.
        Dim digits = New String(text.Where(AddressOf Char.IsDigit).ToArray())
        If digits.Length = 12 Then
            Dim sum = 0
            ' Weights alternate 1 and 3 starting at position 0, and the outer Mod 10 turns a 10
            ' into 0. For example, 123456789012 sums to 92, so the check digit is 8, giving
            ' 1234567890128.
            For i As Integer = 0 To 11
                Dim d = AscW(digits(i)) - AscW("0"c)
                sum += If(i Mod 2 = 0, d, d * 3)
            Next
            Dim check = (10 - (sum Mod 10)) Mod 10
            digits &= check.ToString()
        End If
        Return digits
    End Function

    Private Function MakeBarcode(ByVal text As String, ByVal kind As BcKind, ByVal w As Integer, ByVal h As Integer) As Image
        Dim fmt As ZXing.BarcodeFormat
        Dim clean As String = text

        Select Case kind
            Case BcKind.QrCode : fmt = ZXing.BarcodeFormat.QR_CODE
            Case BcKind.Ean13 : fmt = ZXing.BarcodeFormat.EAN_13 : clean = NormalizeEan13(text)
            Case Else : fmt = ZXing.BarcodeFormat.CODE_128
        End Select

        ' PureBarcode with zero margin yields only the symbol at the requested pixel size, so
        ' DrawLabel handles the spacing and prints the code text itself.
        Dim writer As New ZXing.BarcodeWriter() With {
        .Format = fmt,
        .Options = New ZXing.Common.EncodingOptions With {
            .Width = w,
            .Height = h,
            .Margin = 0,
            .PureBarcode = True
        }
    }
        ' The caller owns the returned image and disposes it.
        Return writer.Write(clean)
    End Function

    ''' <summary>
    ''' y is a running cursor that each enabled section advances, so disabled sections take no space
    ''' and the order of the blocks below is the label's vertical order.
    ''' </summary>
    Public Sub DrawLabel(ByVal g As Graphics, ByVal item As LabelItem, ByVal t As LabelTemplate)
        g.Clear(Color.White)
        g.PageUnit = GraphicsUnit.Pixel

        Dim xDpi As Single = g.DpiX
        Dim yDpi As Single = g.DpiY
        Dim wPx As Integer = LabelPrinting.MmToPx(t.WidthMm, xDpi)
        Dim hPx As Integer = LabelPrinting.MmToPx(t.HeightMm, yDpi)
        Dim mPx As Integer = LabelPrinting.MmToPx(t.MarginMm, xDpi)
        ' The margin uses the horizontal DPI on all four sides. For example, a 50 x 30 mm label
        ' with a 2 mm margin at 203 dpi is 400 x 240 px, leaving a 368 x 208 area at (16, 16).
        Dim rc As New Rectangle(mPx, mPx, wPx - mPx * 2, hPx - mPx * 2)
        Dim spacePx As Integer = LabelPrinting.MmToPx(t.SpacingMm, yDpi)

        Dim y As Integer = rc.Top
        Dim nameH As Integer, priceH As Integer

        ' === اسم المحل (Bold) ===
        If t.ShowStoreName AndAlso t.StoreName <> "" Then
            Using fStore As New Font(t.FontName, t.StorePt, FontStyle.Bold)
                nameH = CInt(fStore.GetHeight(g))
                Dim rcStore = New RectangleF(rc.Left, y, rc.Width, nameH)
                g.DrawString(t.StoreName, fStore, Brushes.Black, rcStore, New StringFormat With {.Alignment = StringAlignment.Center})
                y += nameH
            End Using
        End If

        ' === رقم تليفون المحل (Regular) ===
        If t.ShowStorePhone AndAlso t.StorePhone <> "" Then
            Using fStorePhone As New Font(t.FontName, t.StorePt, FontStyle.Regular)
                nameH = CInt(fStorePhone.GetHeight(g))
                Dim rcStorePhone = New RectangleF(rc.Left, y, rc.Width, nameH)
                g.DrawString(t.StorePhone, fStorePhone, Brushes.Black, rcStorePhone, New StringFormat With {.Alignment = StringAlignment.Center})
                y += nameH
            End Using
        End If

        ' 1) الاسم
        If t.ShowName AndAlso item.ProductName <> "" Then
            Using fName As New Font(t.FontName, t.NamePt)
                nameH = CInt(fName.GetHeight(g))
                Dim rcName = New RectangleF(rc.Left, y, rc.Width, nameH)
                g.DrawString(item.ProductName, fName, Brushes.Black, rcName, New StringFormat With {.Alignment = StringAlignment.Center, .Trimming = StringTrimming.EllipsisCharacter})
                y += nameH + spacePx
            End Using
        End If

        ' 2) السعر فوق البار
        If t.PricePosition = PricePos.AboveBarcode AndAlso t.ShowPrice Then
            ' Only one price block can draw, because each tests a different PricePosition; the
            ' 0.## format prints 12.50 as 12.5.
            Using fPriceAbove As New Font(t.FontName, t.PricePt, FontStyle.Bold)
                priceH = CInt(fPriceAbove.GetHeight(g))
                Dim rcP = New RectangleF(rc.Left, y, rc.Width, priceH)
                g.DrawString($"{item.Price:0.##} {item.Currency}", fPriceAbove, Brushes.Black, rcP, New StringFormat With {.Alignment = StringAlignment.Center})
                y += priceH + spacePx
            End Using
        End If

        ' 3) البار/QR
        Dim barHpx As Integer = LabelPrinting.MmToPx(t.BarcodeHeightMm, yDpi)
        ' Width is clamped to 60–100% of the inner area, so 0.4 becomes 0.6. The barcode is then
        ' centred by splitting the leftover width with integer division.
        Dim wPercent As Single = Math.Max(0.6F, Math.Min(1.0F, t.BarcodeWidthPercent))
        Dim targetW As Integer = CInt(rc.Width * wPercent)
        Dim xStart As Integer = rc.Left + (rc.Width - targetW) \ 2

        Dim bmp As Image
        If t.Kind = BcKind.QrCode Then
            ' A QR code is square, so its side is the smaller of the target width and the barcode
            ' height, and it is recentred on that side.
            Dim side As Integer = Math.Min(targetW, barHpx)
            bmp = LabelPrinting.MakeBarcode(item.Barcode, t.Kind, side, side)
            xStart = rc.Left + (rc.Width - side) \ 2
            g.DrawImage(bmp, New Rectangle(xStart, y, side, side))
            y += side + spacePx
        Else
            bmp = LabelPrinting.MakeBarcode(item.Barcode, t.Kind, targetW, barHpx)
            g.DrawImage(bmp, New Rectangle(xStart, y, targetW, barHpx))
            y += barHpx + spacePx
        End If
        bmp.Dispose()

        ' 4) رقم النص (اختياري)
        If t.ShowCodeText Then
            Using fCode As New Font(t.FontName, t.CodePt)
                Dim codeH As Integer = CInt(fCode.GetHeight(g))
                Dim rcCode = New RectangleF(rc.Left, y, rc.Width, codeH)
                ' Normalising here too makes a 12-digit input print the 13 digits that were
                ' actually encoded.
                g.DrawString(If(t.Kind = BcKind.Ean13, LabelPrinting.NormalizeEan13(item.Barcode), item.Barcode), fCode, Brushes.Black, rcCode, New StringFormat With {.Alignment = StringAlignment.Center})
                y += codeH + spacePx
            End Using
        End If

        ' 5) السعر أسفل البار
        If t.PricePosition = PricePos.BelowBarcode AndAlso t.ShowPrice Then
            Using fPriceBelow As New Font(t.FontName, t.PricePt, FontStyle.Bold)
                priceH = CInt(fPriceBelow.GetHeight(g))
                Dim rcP = New RectangleF(rc.Left, y, rc.Width, priceH)
                g.DrawString($"{item.Price:0.##} {item.Currency}", fPriceBelow, Brushes.Black, rcP, New StringFormat With {.Alignment = StringAlignment.Center})
            End Using
        End If
    End Sub

    Public Function CreateDocument(ByVal items As IList(Of LabelItem), ByVal t As LabelTemplate) As PrintDocument
        Dim doc As New PrintDocument()
        doc.DefaultPageSettings.Margins = New Margins(0, 0, 0, 0)
        Dim ps As New PaperSize($"LBL_{t.WidthMm}x{t.HeightMm}", LabelPrinting.MmToHundInch(t.WidthMm), LabelPrinting.MmToHundInch(t.HeightMm))
        doc.DefaultPageSettings.PaperSize = ps
        Dim i As Integer = 0
        ' BeginPrint resets the shared counter, so a reprint or a repeated preview starts at the
        ' first item. Each page draws items(i) and asks for another page until all items are
        ' drawn. The list needs at least one item, because the first page reads items(0).
        AddHandler doc.BeginPrint, Sub(s, e) i = 0
        AddHandler doc.PrintPage, Sub(s, e)
                                      LabelPrinting.DrawLabel(e.Graphics, items(i), t)
                                      i += 1
                                      e.HasMorePages = (i < items.Count)
                                  End Sub
        Return doc
    End Function

    Public Sub ShowPreview(ByVal items As IList(Of LabelItem), ByVal t As LabelTemplate)
        Using p As New PrintPreviewDialog()
            p.Document = LabelPrinting.CreateDocument(items, t)
            p.Width = 1100 : p.Height = 800
            p.ShowDialog()
        End Using
    End Sub

    ''' <summary>
    ''' SetResolution makes the bitmap's Graphics report dpi as DpiX/DpiY, so DrawLabel's
    ''' conversions fill this bitmap exactly, e.g. 400 x 240 px for a 50 x 30 mm label at 203 dpi.
    ''' </summary>
    Public Sub SavePng(ByVal path As String, ByVal item As LabelItem, ByVal t As LabelTemplate, Optional ByVal dpi As Integer = 203)
        Dim wPx As Integer = LabelPrinting.MmToPx(t.WidthMm, dpi)
        Dim hPx As Integer = LabelPrinting.MmToPx(t.HeightMm, dpi)
        Using bmp As New Bitmap(wPx, hPx)
            bmp.SetResolution(dpi, dpi)
            Using g = Graphics.FromImage(bmp)
                LabelPrinting.DrawLabel(g, item, t)
            End Using
            bmp.Save(path, ImageFormat.Png)
        End Using
    End Sub
End Module
