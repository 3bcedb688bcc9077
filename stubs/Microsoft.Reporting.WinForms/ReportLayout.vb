' Part of the stand-in for Microsoft.Reporting.WinForms (Microsoft Report Viewer, local processing): reads an .rdlc
' report definition (parameters, data sets and their fields, page size, text boxes and tables in the body) and lays
' the report out into pages of text cells. Expressions are literal text, =Fields!X.Value, =Parameters!X.Value and
' "text" joined with &.

Namespace Microsoft.Reporting.WinForms

    ' A piece of text on a page; sizes are in points from the page's top left corner.
    Friend Class PageCell
        Public Bounds As RectangleF
        Public Text As String
        Public FontFamily As String
        Public FontSize As Single
        Public Bold As Boolean
        Public TextAlign As String
        Public RightToLeft As Boolean
        Public Border As Boolean
    End Class

    Friend Class ReportPage
        Public Width As Single
        Public Height As Single
        Public ReadOnly Cells As New List(Of PageCell)()
    End Class

    Friend Class ReportDefinition
        Public Root As XElement
        Public Ns As XNamespace
        Public ReadOnly ParameterNames As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase)
        ' data set name -> field name -> data column name
        Public ReadOnly Fields As New Dictionary(Of String, Dictionary(Of String, String))(StringComparer.OrdinalIgnoreCase)

        Public Shared Function Load(path As String) As ReportDefinition
            Dim d As New ReportDefinition()
            d.Root = XDocument.Load(path).Root
            d.Ns = d.Root.Name.Namespace
            For Each p In d.Root.Descendants(d.Ns + "ReportParameter")
                d.ParameterNames.Add(CStr(p.Attribute("Name")))
            Next
            For Each ds In d.Root.Descendants(d.Ns + "DataSet")
                Dim map As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
                For Each f In ds.Descendants(d.Ns + "Field")
                    map(CStr(f.Attribute("Name"))) = If(f.Element(d.Ns + "DataField")?.Value, CStr(f.Attribute("Name")))
                Next
                d.Fields(CStr(ds.Attribute("Name"))) = map
            Next
            Return d
        End Function
    End Class

    Friend Class ReportLayout
        Private ReadOnly _def As ReportDefinition
        Private ReadOnly _ns As XNamespace
        Private ReadOnly _parameters As IDictionary(Of String, String)
        Private ReadOnly _data As IDictionary(Of String, DataTable)
        Private ReadOnly _pages As New List(Of ReportPage)()
        Private ReadOnly _measure As Graphics = Graphics.FromImage(New Bitmap(1, 1))
        Private _pageWidth, _pageHeight, _marginTop, _marginLeft, _marginBottom As Single
        Private _pageOffset As Single ' flow position where the current page starts

        Public Sub New(definition As ReportDefinition, parameters As IDictionary(Of String, String), data As IDictionary(Of String, DataTable))
            _def = definition
            _ns = definition.Ns
            _parameters = parameters
            _data = data
        End Sub

        Public Function Build(deviceInfo As String) As List(Of ReportPage)
            Dim page = _def.Root.Descendants(_ns + "Page").FirstOrDefault()
            Dim info = If(String.IsNullOrEmpty(deviceInfo), Nothing, XElement.Parse(deviceInfo))
            _pageWidth = PageSetting(info, page, "PageWidth", "21cm")
            _pageHeight = PageSetting(info, page, "PageHeight", "29.7cm")
            _marginTop = PageSetting(info, page, "TopMargin", "1cm", "MarginTop")
            _marginLeft = PageSetting(info, page, "LeftMargin", "1cm", "MarginLeft")
            _marginBottom = PageSetting(info, page, "BottomMargin", "1cm", "MarginBottom")
            NewPage(0)

            Dim body = _def.Root.Descendants(_ns + "Body").First()
            ' Only Textbox and Tablix items in the body are laid out. Images, rectangles, lines,
            ' charts, subreports and the page header and footer are skipped without notice,
            ' whereas Report Viewer renders them.
            Dim items = body.Element(_ns + "ReportItems").Elements().OrderBy(Function(e) Size(e, "Top")).ThenBy(Function(e) Size(e, "Left")).ToList()
            Dim growth As Single = 0
            For Each item In items
                Dim top = Size(item, "Top") + growth
                If item.Name.LocalName = "Textbox" Then
                    Dim cell = MakeCell(item, Nothing, Size(item, "Left"), Size(item, "Width"), Size(item, "Height"), False)
                    Place(cell, top)
                ElseIf item.Name.LocalName = "Tablix" Then
                    growth += LayoutTable(item, top) - Size(item, "Height")
                End If
            Next
            Return _pages
        End Function

        ' Lays out a table from flow position top; returns the height it took.
        Private Function LayoutTable(tablix As XElement, top As Single) As Single
            Dim left = Size(tablix, "Left")
            Dim widths = tablix.Descendants(_ns + "TablixColumn").Select(Function(c) Size(c, "Width")).ToList()
            Dim columnMembers = tablix.Element(_ns + "TablixColumnHierarchy").Element(_ns + "TablixMembers").Elements(_ns + "TablixMember").ToList()
            Dim visible As New List(Of Boolean)()
            For i = 0 To widths.Count - 1
                Dim hidden = If(i < columnMembers.Count, columnMembers(i).Element(_ns + "Visibility")?.Element(_ns + "Hidden")?.Value, Nothing)
                Dim isHidden As Boolean = False
                Boolean.TryParse(Evaluate(hidden, Nothing, Nothing), isHidden)
                visible.Add(Not isHidden)
            Next

            Dim rows = tablix.Descendants(_ns + "TablixRow").ToList()
            ' A row counts as a detail row when its markup contains "Fields!" anywhere, not by the
            ' row hierarchy Report Viewer uses. So a detail row with no field reference is treated
            ' as a header or footer row, and a header or footer row that mentions a field is
            ' repeated once per data row.
            Dim isDetail = rows.Select(Function(r) r.ToString().Contains("Fields!")).ToList()
            Dim header = rows.TakeWhile(Function(r, i) Not isDetail(i)).ToList()
            Dim detail = rows.Where(Function(r, i) isDetail(i)).ToList()
            Dim footer = rows.Skip(header.Count + detail.Count).ToList()
            Dim table As DataTable = Nothing
            _data.TryGetValue(If(tablix.Element(_ns + "DataSetName")?.Value, ""), table)
            If detail.Count > 0 AndAlso table Is Nothing Then
                Throw New LocalProcessingException("An error occurred during local report processing.",
                    New InvalidOperationException("A data source instance has not been supplied for the data source '" & tablix.Element(_ns + "DataSetName")?.Value & "'."))
            End If
            Dim fields As Dictionary(Of String, String) = Nothing
            _def.Fields.TryGetValue(If(tablix.Element(_ns + "DataSetName")?.Value, ""), fields)

            Dim y = top
            For Each r In header
                y += PlaceRow(r, Nothing, fields, left, widths, visible, y, Nothing)
            Next
            If table IsNot Nothing Then
                For Each dataRow As DataRow In table.Rows
                    For Each r In detail
                        y += PlaceRow(r, dataRow, fields, left, widths, visible, y, header)
                    Next
                Next
            End If
            For Each r In footer
                y += PlaceRow(r, Nothing, fields, left, widths, visible, y, Nothing)
            Next
            Return y - top
        End Function

        ' Places one table row at flow position y (repeating the header rows when it starts a new page); returns
        ' the flow height it took.
        Private Function PlaceRow(row As XElement, dataRow As DataRow, fields As Dictionary(Of String, String), left As Single,
                                  widths As List(Of Single), visible As List(Of Boolean), y As Single, header As List(Of XElement)) As Single
            Dim cells As New List(Of PageCell)()
            Dim x = left
            Dim textboxes = row.Descendants(_ns + "TablixCell").Select(Function(c) c.Descendants(_ns + "Textbox").FirstOrDefault()).ToList()
            For i = 0 To Math.Min(textboxes.Count, widths.Count) - 1
                If Not visible(i) OrElse textboxes(i) Is Nothing Then Continue For
                cells.Add(MakeCell(textboxes(i), dataRow, x, widths(i), Size(row, "Height"), True, fields))
                x += widths(i)
            Next
            Dim height = cells.Select(Function(c) c.Bounds.Height).DefaultIfEmpty(Size(row, "Height")).Max()
            Dim taken As Single = 0
            ' Header rows are repeated at the top of every new page whatever the RepeatOnNewPage
            ' setting says, while Report Viewer repeats them only when that setting is true.
            If header IsNot Nothing AndAlso y - _pageOffset + height > UsableHeight() Then
                NewPage(y)
                For Each h In header
                    taken += PlaceRow(h, Nothing, fields, left, widths, visible, y + taken, Nothing)
                Next
            End If
            For Each c In cells
                c.Bounds.Height = height
                Place(c, y + taken)
            Next
            Return taken + height
        End Function

        Private Function MakeCell(textbox As XElement, dataRow As DataRow, x As Single, width As Single, height As Single, border As Boolean,
                                  Optional fields As Dictionary(Of String, String) = Nothing) As PageCell
            Dim run = textbox.Descendants(_ns + "TextRun").FirstOrDefault()
            Dim runStyle = run?.Element(_ns + "Style")
            Dim paragraphStyle = textbox.Descendants(_ns + "Paragraph").FirstOrDefault()?.Element(_ns + "Style")
            Dim boxStyle = textbox.Element(_ns + "Style")
            Dim text As New StringBuilder()
            For Each paragraph In textbox.Descendants(_ns + "Paragraph")
                If text.Length > 0 Then text.AppendLine()
                For Each r In paragraph.Descendants(_ns + "TextRun")
                    text.Append(Evaluate(r.Element(_ns + "Value")?.Value, dataRow, fields, r.Element(_ns + "Style")?.Element(_ns + "Format")?.Value))
                Next
            Next
            Dim cell As New PageCell With {
                .Text = text.ToString(),
                .FontFamily = If(runStyle?.Element(_ns + "FontFamily")?.Value, "Arial"),
                .FontSize = ParseSize(If(runStyle?.Element(_ns + "FontSize")?.Value, "10pt")),
                .Bold = runStyle?.Element(_ns + "FontWeight")?.Value = "Bold",
                .TextAlign = If(paragraphStyle?.Element(_ns + "TextAlign")?.Value, "General"),
                .RightToLeft = boxStyle?.Element(_ns + "Direction")?.Value = "RTL",
                .Border = border}
            Using font = PageWriters.CellFont(cell)
                Dim measured = _measure.MeasureString(cell.Text, font, CInt(Math.Max(1, width - 4))).Height + 4
                ' Every text box grows to fit its measured text regardless of CanGrow, while
                ' Report Viewer lets a text box grow only when CanGrow is true.
                cell.Bounds = New RectangleF(x, 0, width, Math.Max(height, measured))
            End Using
            Return cell
        End Function

        ' Puts a cell on the current page at flow position y, or on a new page when it does not fit.
        Private Sub Place(cell As PageCell, y As Single)
            If y - _pageOffset + cell.Bounds.Height > UsableHeight() AndAlso y > _pageOffset Then NewPage(y)
            cell.Bounds.X += _marginLeft
            cell.Bounds.Y = _marginTop + y - _pageOffset
            _pages(_pages.Count - 1).Cells.Add(cell)
        End Sub

        Private Sub NewPage(flowTop As Single)
            _pageOffset = flowTop
            _pages.Add(New ReportPage With {.Width = _pageWidth, .Height = _pageHeight})
        End Sub

        Private Function UsableHeight() As Single
            Return _pageHeight - _marginTop - _marginBottom
        End Function

        ' Literal text, or "=" followed by terms joined with &: "text", Fields!X.Value, Parameters!X.Value.
        Private Function Evaluate(expression As String, dataRow As DataRow, fields As Dictionary(Of String, String), Optional format As String = Nothing) As String
            If expression Is Nothing Then Return ""
            If Not expression.StartsWith("=") Then Return expression
            Dim result As New StringBuilder()
            For Each m As Match In Regex.Matches(expression.Substring(1), "\s*(""(?:[^""]|"""")*""|[^&]+)\s*(&|$)")
                Dim term = m.Groups(1).Value.Trim()
                If term.Length = 0 Then Continue For
                Dim reference = Regex.Match(term, "^(Fields|Parameters)!(\w+)\.Value$", RegexOptions.IgnoreCase)
                If term.StartsWith("""") Then
                    result.Append(term.Substring(1, term.Length - 2).Replace("""""", """"))
                ElseIf reference.Success AndAlso reference.Groups(1).Value.Equals("Parameters", StringComparison.OrdinalIgnoreCase) Then
                    Dim value As String = Nothing
                    _parameters.TryGetValue(reference.Groups(2).Value, value)
                    result.Append(value)
                ElseIf reference.Success Then
                    Dim column = reference.Groups(2).Value
                    If fields IsNot Nothing AndAlso fields.ContainsKey(column) Then column = fields(column)
                    If dataRow IsNot Nothing AndAlso dataRow.Table.Columns.Contains(column) Then
                        Dim value = dataRow(column)
                        Dim formattable = TryCast(value, IFormattable)
                        result.Append(If(formattable IsNot Nothing AndAlso Not String.IsNullOrEmpty(format), formattable.ToString(format, CultureInfo.CurrentCulture), Convert.ToString(value)))
                    End If
                Else
                    ' Any other term, such as a function call, Globals!PageNumber or arithmetic
                    ' like 1+2, gives "#Error" in this stub, whereas Report Viewer evaluates the
                    ' whole expression as Visual Basic.
                    result.Append("#Error")
                End If
            Next
            Return result.ToString()
        End Function

        Private Function Size(element As XElement, name As String) As Single
            Return ParseSize(element.Element(_ns + name)?.Value)
        End Function

        Private Function PageSetting(info As XElement, page As XElement, name As String, fallback As String, Optional deviceName As String = Nothing) As Single
            Dim value = info?.Element(If(deviceName, name))?.Value
            If value Is Nothing Then value = page?.Element(_ns + name)?.Value
            Return ParseSize(If(value, fallback))
        End Function

        ' "7.6cm", "25mm", "8.5in", "10pt" to points.
        Friend Shared Function ParseSize(value As String) As Single
            If String.IsNullOrWhiteSpace(value) Then Return 0
            Dim m = Regex.Match(value.Trim(), "^([\d.]+)\s*(cm|mm|in|pt|pc)?$")
            If Not m.Success Then Return 0
            Dim n = Single.Parse(m.Groups(1).Value, CultureInfo.InvariantCulture)
            Select Case m.Groups(2).Value
                Case "cm" : Return n * 72 / 2.54F
                Case "mm" : Return n * 72 / 25.4F
                Case "in" : Return n * 72
                Case "pc" : Return n * 12
                Case Else : Return n
            End Select
        End Function
    End Class
End Namespace
