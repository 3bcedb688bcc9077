' Part of the stand-in for Microsoft.Reporting.WinForms (Microsoft Report Viewer, local processing): draws laid-out
' report pages with System.Drawing and writes them as a PDF file (each page a picture plus an invisible text layer
' that holds the same text, so it can be searched and copied) or as a placeable Windows metafile holding the picture.

Namespace Microsoft.Reporting.WinForms

    Friend Module PageWriters
        Private Const PdfDpi As Single = 150
        Private Const WmfDpi As Single = 203

        Public Function CellFont(cell As PageCell) As Font
            ' Pages are drawn in points (a scale transform), so a font "pixel" here is a point.
            Return New Font(cell.FontFamily, cell.FontSize, If(cell.Bold, FontStyle.Bold, FontStyle.Regular), GraphicsUnit.Pixel)
        End Function

        ''' <summary>
        ''' Draws only black text and black borders on white, with no fills, colours or images,
        ''' unlike Report Viewer's output.
        ''' </summary>
        Public Function DrawPage(page As ReportPage, dpi As Single) As Bitmap
            Dim bitmap As New Bitmap(CInt(page.Width / 72 * dpi), CInt(page.Height / 72 * dpi))
            Using g = Graphics.FromImage(bitmap), pen As New Pen(Color.Black, 0.5F)
                g.Clear(Color.White)
                g.ScaleTransform(dpi / 72, dpi / 72)
                g.TextRenderingHint = System.Drawing.Text.TextRenderingHint.AntiAlias
                For Each cell In page.Cells
                    ' Right-to-left text is shaped and ordered by the text layout itself; only the alignment is set.
                    Dim format As New StringFormat With {.LineAlignment = StringAlignment.Center}
                    Dim alignRight = cell.TextAlign = "Right" OrElse (cell.TextAlign <> "Left" AndAlso cell.TextAlign <> "Center" AndAlso cell.RightToLeft)
                    format.Alignment = If(cell.TextAlign = "Center", StringAlignment.Center, If(alignRight, StringAlignment.Far, StringAlignment.Near))
                    Dim box = cell.Bounds
                    box.Inflate(-2, -2)
                    Using font = CellFont(cell)
                        g.DrawString(cell.Text, font, Brushes.Black, box, format)
                    End Using
                    If cell.Border Then g.DrawRectangle(pen, cell.Bounds.X, cell.Bounds.Y, cell.Bounds.Width, cell.Bounds.Height)
                Next
            End Using
            Return bitmap
        End Function

        ' PDF: per page a JPEG picture and the cells' text drawn invisibly (render mode 3) in a Type0 font whose
        ' character codes are the UTF-16 code units, mapped back to Unicode by an identity ToUnicode CMap.
        Public Function WritePdf(pages As List(Of ReportPage)) As Byte()
            Dim objects As New List(Of Byte())()
            Dim add = Function(body As Byte()) As Integer
                          objects.Add(body)
                          Return objects.Count
                      End Function
            Dim ascii = Function(s As String) Encoding.ASCII.GetBytes(s)

            Dim highBytes As New SortedSet(Of Integer)()
            For Each c In pages.SelectMany(Function(p) p.Cells).SelectMany(Function(cell) cell.Text)
                highBytes.Add(AscW(c) >> 8 And &HFF)
            Next
            Dim cmap As New StringBuilder()
            cmap.Append("/CIDInit /ProcSet findresource begin 12 dict begin begincmap /CIDSystemInfo << /Registry (Adobe) /Ordering (UCS) /Supplement 0 >> def ")
            cmap.Append("/CMapName /Adobe-Identity-UCS def /CMapType 2 def 1 begincodespacerange <0000> <FFFF> endcodespacerange ")
            cmap.Append(highBytes.Count & " beginbfrange" & vbLf)
            For Each h In highBytes
                cmap.AppendFormat("<{0:X2}00> <{0:X2}FF> <{0:X2}00>" & vbLf, h)
            Next
            cmap.Append("endbfrange endcmap CMapName currentdict /CMap defineresource pop end end")

            add(Nothing) ' 1: catalog
            add(Nothing) ' 2: page tree
            Dim toUnicode = add(PdfStream("", ascii(cmap.ToString())))
            Dim descriptor = add(ascii("<< /Type /FontDescriptor /FontName /ReportText /Flags 32 /FontBBox [0 -200 1000 900] /ItalicAngle 0 /Ascent 900 /Descent -200 /CapHeight 700 /StemV 80 >>"))
            Dim cidFont = add(ascii("<< /Type /Font /Subtype /CIDFontType2 /BaseFont /ReportText /CIDSystemInfo << /Registry (Adobe) /Ordering (Identity) /Supplement 0 >> /FontDescriptor " & descriptor & " 0 R /DW 500 /CIDToGIDMap /Identity >>"))
            Dim font = add(ascii("<< /Type /Font /Subtype /Type0 /BaseFont /ReportText /Encoding /Identity-H /DescendantFonts [" & cidFont & " 0 R] /ToUnicode " & toUnicode & " 0 R >>"))

            Dim pageIds As New List(Of Integer)()
            For Each page In pages
                Dim jpeg As New MemoryStream()
                Dim pixelWidth, pixelHeight As Integer
                ' Each page becomes a JPEG at 150 dpi, so the visible page is a picture rather
                ' than the vector text and lines of Report Viewer's PDF; for example, a 612 by 792
                ' point page gives 1275 by 1650 pixels.
                Using bitmap = DrawPage(page, PdfDpi)
                    bitmap.Save(jpeg, ImageFormat.Jpeg)
                    pixelWidth = bitmap.Width
                    pixelHeight = bitmap.Height
                End Using
                Dim image = add(PdfStream("/Type /XObject /Subtype /Image /Width " & pixelWidth & " /Height " & pixelHeight & " /ColorSpace /DeviceRGB /BitsPerComponent 8 /Filter /DCTDecode", jpeg.ToArray()))
                Dim content As New StringBuilder()
                content.AppendFormat(CultureInfo.InvariantCulture, "q {0:0.##} 0 0 {1:0.##} 0 0 cm /Im1 Do Q" & vbLf, page.Width, page.Height)
                For Each cell In page.Cells.Where(Function(c) c.Text.Length > 0)
                    Dim size = Math.Min(cell.FontSize, cell.Bounds.Height - 2)
                    Dim lines = cell.Text.Replace(vbCr, "").Split(ChrW(10))
                    Dim longest = lines.Max(Function(l) l.Length)
                    ' Glyph widths are only guessed at half the font size, so selection boxes
                    ' roughly follow the drawn text; for example, 40 characters at 10 points in a
                    ' 104-point cell give (104 - 4) / (40 * 10 * 0.5) * 100 = 50 percent.
                    Dim scale = Math.Min(100, (cell.Bounds.Width - 4) / (Math.Max(1, longest) * size * 0.5F) * 100)
                    For i = 0 To lines.Length - 1
                        Dim hex As New StringBuilder()
                        For Each c In VisualOrder(lines(i))
                            hex.Append(AscW(c).ToString("X4"))
                        Next
                        content.AppendFormat(CultureInfo.InvariantCulture, "BT /F1 {0:0.##} Tf 3 Tr {1:0.##} Tz 1 0 0 1 {2:0.##} {3:0.##} Tm <{4}> Tj ET" & vbLf,
                                             size, scale, cell.Bounds.X + 2, page.Height - cell.Bounds.Y - 2 - size * (i + 1), hex)
                    Next
                Next
                Dim contents = add(PdfStream("", ascii(content.ToString())))
                pageIds.Add(add(ascii(String.Format(CultureInfo.InvariantCulture,
                    "<< /Type /Page /Parent 2 0 R /MediaBox [0 0 {0:0.##} {1:0.##}] /Resources << /Font << /F1 {2} 0 R >> /XObject << /Im1 {3} 0 R >> >> /Contents {4} 0 R >>",
                    page.Width, page.Height, font, image, contents))))
            Next
            objects(0) = ascii("<< /Type /Catalog /Pages 2 0 R >>")
            objects(1) = ascii("<< /Type /Pages /Kids [" & String.Join(" ", pageIds.Select(Function(id) id & " 0 R")) & "] /Count " & pageIds.Count & " >>")

            Dim output As New MemoryStream()
            Dim write = Sub(bytes As Byte()) output.Write(bytes, 0, bytes.Length)
            write(ascii("%PDF-1.4" & vbLf))
            Dim offsets As New List(Of Long)()
            For i = 0 To objects.Count - 1
                offsets.Add(output.Position)
                write(ascii((i + 1) & " 0 obj" & vbLf))
                write(objects(i))
                write(ascii(vbLf & "endobj" & vbLf))
            Next
            Dim xref = output.Position
            Dim table As New StringBuilder("xref" & vbLf & "0 " & (objects.Count + 1) & vbLf & "0000000000 65535 f " & vbLf)
            For Each offset In offsets
                table.Append(offset.ToString("D10") & " 00000 n " & vbLf)
            Next
            table.Append("trailer" & vbLf & "<< /Size " & (objects.Count + 1) & " /Root 1 0 R >>" & vbLf & "startxref" & vbLf & xref & vbLf & "%%EOF" & vbLf)
            write(ascii(table.ToString()))
            Return output.ToArray()
        End Function

        ' PDF text runs in visual order, left to right: in a line holding right-to-left letters the characters are
        ' reversed, then each run of left-to-right letters and digits (with the neutrals inside it) is turned back.
        Private Function VisualOrder(line As String) As String
            ' Reorders with just these rules rather than the full Unicode bidirectional algorithm.
            If Not line.Any(AddressOf IsRightToLeft) Then Return line
            Dim chars = line.ToCharArray()
            Array.Reverse(chars)
            Dim i = 0
            While i < chars.Length
                If IsLeftToRight(chars(i)) Then
                    Dim j = i
                    While j + 1 < chars.Length AndAlso Not IsRightToLeft(chars(j + 1))
                        j += 1
                    End While
                    While Not IsLeftToRight(chars(j))
                        j -= 1
                    End While
                    Array.Reverse(chars, i, j - i + 1)
                    i = j + 1
                Else
                    i += 1
                End If
            End While
            Return New String(chars)
        End Function

        Private Function IsRightToLeft(c As Char) As Boolean
            Return (AscW(c) >= &H590 AndAlso AscW(c) <= &H8FF) OrElse (AscW(c) >= &HFB1D AndAlso AscW(c) <= &HFEFC)
        End Function

        Private Function IsLeftToRight(c As Char) As Boolean
            Return Char.IsLetterOrDigit(c) AndAlso Not IsRightToLeft(c)
        End Function

        Private Function PdfStream(dictionary As String, data As Byte()) As Byte()
            Dim output As New MemoryStream()
            Dim head = Encoding.ASCII.GetBytes("<< " & dictionary & " /Length " & data.Length & " >>" & vbLf & "stream" & vbLf)
            output.Write(head, 0, head.Length)
            output.Write(data, 0, data.Length)
            Dim tail = Encoding.ASCII.GetBytes(vbLf & "endstream")
            output.Write(tail, 0, tail.Length)
            Return output.ToArray()
        End Function

        ' A placeable WMF: map mode anisotropic, window = picture size, one StretchDIB record with the page as an
        ' 8-bit grey top-down DIB, which libgdiplus plays back. libgdiplus counts the DIB header and palette against
        ' the pixel bytes it reads, so the DIB carries spare rows at the bottom that the record's source rectangle
        ' leaves out.
        Public Function WriteWmf(page As ReportPage) As Byte()
            Dim w, h As Integer
            Dim dib As New MemoryStream()
            Using bitmap = DrawPage(page, WmfDpi)
                w = bitmap.Width
                h = bitmap.Height
                ' Pages come out as 8-bit grey at 203 dpi, so colour is lost, unlike Report
                ' Viewer's colour images. Rows pad to 4 bytes: for example, w = 1726 gives stride
                ' 1728 and spareRows = 1064 \ 1728 + 1 = 1.
                Dim stride = ((w + 3) \ 4) * 4
                Dim spareRows = (40 + 1024) \ stride + 1
                Dim bw As New BinaryWriter(dib)
                bw.Write(40) : bw.Write(w) : bw.Write(-(h + spareRows)) : bw.Write(CShort(1)) : bw.Write(CShort(8))
                bw.Write(0) : bw.Write(0) : bw.Write(0) : bw.Write(0) : bw.Write(256) : bw.Write(0)
                For i = 0 To 255 ' index = darkness
                    bw.Write(CByte(255 - i)) : bw.Write(CByte(255 - i)) : bw.Write(CByte(255 - i)) : bw.Write(CByte(0))
                Next
                Dim data = bitmap.LockBits(New Rectangle(0, 0, w, h), ImageLockMode.ReadOnly, PixelFormat.Format32bppArgb)
                Dim pixels(data.Stride * h - 1) As Byte
                System.Runtime.InteropServices.Marshal.Copy(data.Scan0, pixels, 0, pixels.Length)
                bitmap.UnlockBits(data)
                Dim row(stride - 1) As Byte
                For y = 0 To h - 1
                    For x = 0 To w - 1
                        Dim p = y * data.Stride + x * 4
                        row(x) = CByte(255 - (pixels(p + 2) * 30 + pixels(p + 1) * 59 + pixels(p) * 11) \ 100)
                    Next
                    bw.Write(row)
                Next
                bw.Write(New Byte(stride * spareRows - 1) {})
            End Using
            Dim dibBytes = dib.ToArray()

            Dim records As New MemoryStream()
            Dim r As New BinaryWriter(records)
            r.Write(4) : r.Write(CShort(&H103)) : r.Write(CShort(8))                        ' SETMAPMODE MM_ANISOTROPIC
            r.Write(5) : r.Write(CShort(&H20B)) : r.Write(CShort(0)) : r.Write(CShort(0))   ' SETWINDOWORG
            r.Write(5) : r.Write(CShort(&H20C)) : r.Write(CShort(h)) : r.Write(CShort(w))   ' SETWINDOWEXT
            Dim stretchWords = (28 + dibBytes.Length + 1) \ 2
            r.Write(stretchWords) : r.Write(CShort(&HF43))                                  ' STRETCHDIB
            r.Write(&HCC0020) : r.Write(CShort(0))                                          ' SRCCOPY, RGB colours
            r.Write(CShort(h)) : r.Write(CShort(w)) : r.Write(CShort(0)) : r.Write(CShort(0))
            r.Write(CShort(h)) : r.Write(CShort(w)) : r.Write(CShort(0)) : r.Write(CShort(0))
            r.Write(dibBytes)
            If dibBytes.Length Mod 2 = 1 Then r.Write(CByte(0))
            r.Write(3) : r.Write(CShort(0))                                                 ' EOF
            Dim recordBytes = records.ToArray()

            Dim output As New MemoryStream()
            Dim o As New BinaryWriter(output)
            o.Write(&H9AC6CDD7UI) : o.Write(CShort(0))
            o.Write(CShort(0)) : o.Write(CShort(0)) : o.Write(CShort(w)) : o.Write(CShort(h))
            o.Write(CShort(WmfDpi)) : o.Write(0)
            Dim header = output.ToArray()
            Dim checksum As UShort = 0
            For i = 0 To 18 Step 2
                checksum = checksum Xor BitConverter.ToUInt16(header, i)
            Next
            o.Write(checksum)
            o.Write(CShort(1)) : o.Write(CShort(9)) : o.Write(CShort(&H300))
            o.Write((18 + recordBytes.Length) \ 2) : o.Write(CShort(0)) : o.Write(stretchWords) : o.Write(CShort(0))
            o.Write(recordBytes)
            Return output.ToArray()
        End Function
    End Module
End Namespace
