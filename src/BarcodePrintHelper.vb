''' <summary>
''' Turns invoice line items into a fixed six-column DataTable for barcode printing and opens
''' frmPrintBarcodes with it. Two builders read the same source fields, one from a live DataGridView
''' and one from a DataTable of saved invoice details. Both fill the schema from CreateOutputSchema
''' through the SafeTo helpers, so blank or unparsable values become empty text or zero instead of
''' failing. Rows without a positive quantity are dropped unless the caller asks for them. The Show
''' methods build the table, warn and stop when it is empty, and otherwise show the print form
''' modally.
''' </summary>
Public Module BarcodePrintHelper

    ' أسماء الأعمدة المتوقعة داخل Grid الحالي
    Private Const SRC_PRODUCT_CODE As String = "PRODUCT_CODE"
    ''' <summary>
    ''' Source field names, read by both builders; the grid builder indexes cells by these names, so
    ''' the grid must have each of these columns, while the details builder tolerates any that are
    ''' absent.
    ''' </summary>
    Private Const SRC_BARCODE As String = "BARCODE"
    Private Const SRC_PRODUCT_NAME As String = "PRODUCT_NAME"
    Private Const SRC_WHOLESALE As String = "WHOLESALE_PRICE"
    Private Const SRC_RETAIL As String = "RETAIL_PRICE"
    Private Const SRC_ALT As String = "ALT_PRICE"
    Private Const SRC_QTY As String = "QUANTITY"

    ' أسماء الأعمدة الناتجة للتقرير
    Public Const OUT_CODE As String = "كود المنتج"
    ''' <summary>
    ''' Output column names used by both CreateOutputSchema and the row writes; being Public, other
    ''' code can refer to the same names.
    ''' </summary>
    Public Const OUT_NAME As String = "اسم المنتج"
    Public Const OUT_PRICE_ALT As String = "سعر البديل"
    Public Const OUT_PRICE_WHOLE As String = "سعر الجمله"
    Public Const OUT_PRICE_RETAIL As String = "سعر القطاعي"
    Public Const OUT_QTY As String = "الكميه"

    ''' <summary>
    ''' يبني جدول Barcode من DataGridView الفاتورة الحالية.
    ''' </summary>
    Public Function BuildBarcodeTableFromGrid(grid As DataGridView,
                                              Optional includeZeroQty As Boolean = False) As DataTable
        Dim dt = CreateOutputSchema()

        For Each row As DataGridViewRow In grid.Rows
            ' Skips the grid's empty placeholder row for new entries.
            If row.IsNewRow Then Continue For

            ' A missing, DBNull or non-whole quantity becomes 0, e.g. "2.5" fails
            ' Integer.TryParse, so the check below drops that row unless includeZeroQty is True.
            Dim qty As Integer = SafeToInt(row.Cells(SRC_QTY)?.Value)
            If Not includeZeroQty AndAlso qty <= 0 Then Continue For

            Dim bc As String = SafeToStr(row.Cells(SRC_BARCODE)?.Value)
            ' The printed code prefers the barcode; a blank or whitespace-only barcode falls back
            ' to the product code, e.g. barcode "" with code "P10" gives "P10".
            Dim code As String = If(Not String.IsNullOrWhiteSpace(bc), bc, SafeToStr(row.Cells(SRC_PRODUCT_CODE)?.Value))
            Dim name As String = SafeToStr(row.Cells(SRC_PRODUCT_NAME)?.Value)

            ' Empty or unparsable prices are stored as 0 rather than rejecting the row.
            Dim priceAlt As Decimal = SafeToDec(row.Cells(SRC_ALT)?.Value)
            Dim priceWholesale As Decimal = SafeToDec(row.Cells(SRC_WHOLESALE)?.Value)
            Dim priceRetail As Decimal = SafeToDec(row.Cells(SRC_RETAIL)?.Value)

            Dim dr = dt.NewRow()
            dr(OUT_CODE) = code
            dr(OUT_NAME) = name
            dr(OUT_PRICE_ALT) = priceAlt
            dr(OUT_PRICE_WHOLE) = priceWholesale
            dr(OUT_PRICE_RETAIL) = priceRetail
            dr(OUT_QTY) = qty
            dt.Rows.Add(dr)
        Next

        Return dt
    End Function

    ''' <summary>
    ''' يبني جدول Barcode من DataTable (مثل details من BLL).
    ''' </summary>
    Public Function BuildBarcodeTableFromDetails(details As DataTable,
                                                 Optional includeZeroQty As Boolean = False) As DataTable
        Dim dt = CreateOutputSchema()
        ' A Nothing input still yields an empty table with the full schema, so callers can read
        ' Rows.Count.
        If details Is Nothing Then Return dt

        For Each r As DataRow In details.Rows
            ' GetIfExists gives Nothing for a column the details table lacks, so without a
            ' quantity column every row gets 0 and, by default, all are skipped.
            Dim qty As Integer = SafeToInt(GetIfExists(r, SRC_QTY))
            If Not includeZeroQty AndAlso qty <= 0 Then Continue For

            Dim bc As String = SafeToStr(GetIfExists(r, SRC_BARCODE))
            Dim code As String = If(Not String.IsNullOrWhiteSpace(bc), bc, SafeToStr(GetIfExists(r, SRC_PRODUCT_CODE)))
            Dim name As String = SafeToStr(GetIfExists(r, SRC_PRODUCT_NAME))

            Dim priceAlt As Decimal = SafeToDec(GetIfExists(r, SRC_ALT))
            Dim priceWholesale As Decimal = SafeToDec(GetIfExists(r, SRC_WHOLESALE))
            Dim priceRetail As Decimal = SafeToDec(GetIfExists(r, SRC_RETAIL))

            Dim dr = dt.NewRow()
            dr(OUT_CODE) = code
            dr(OUT_NAME) = name
            dr(OUT_PRICE_ALT) = priceAlt
            dr(OUT_PRICE_WHOLE) = priceWholesale
            dr(OUT_PRICE_RETAIL) = priceRetail
            dr(OUT_QTY) = qty
            dt.Rows.Add(dr)
        Next

        Return dt
    End Function

    ' ==== Helper لاستدعاء مباشر من فاتورة محفوظة ====
    Public Sub ShowBarcodePrintForInvoiceId(invoiceId As Integer, invoiceVm As InvoiceViewModel)
        ' حمّل details كـ DataTable
        Dim details As DataTable = invoiceVm.LoadInvoiceDetails(invoiceId)
        ' Having no details gets its own message, separate from details that exist but yield
        ' nothing printable.
        If details Is Nothing OrElse details.Rows.Count = 0 Then
            MessageBox.Show("لا توجد تفاصيل لهذه الفاتورة.", "تنبيه", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return
        End If

        ' حوّل DataTable ← جدول باركود
        Dim tbl As DataTable = BuildBarcodeTableFromDetails(details)
        ' Reached when every detail row had a quantity of 0 or less or unparsable, since
        ' includeZeroQty is left False here.
        If tbl.Rows.Count = 0 Then
            MessageBox.Show("لا توجد عناصر قابلة للطباعة.", "تنبيه", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return
        End If

        ' افتح الفورم وحمّل البيانات
        Using frm As New frmPrintBarcodes(tbl)
            ' Shown modally; the Using block disposes the form once the dialog closes.
            frm.ShowDialog()
        End Using
    End Sub
    ' Helper لاستدعاء مباشر من الشبكة الحالية
    Public Sub ShowBarcodePrintForCurrentGrid(grid As DataGridView)
        Dim tbl As DataTable = BuildBarcodeTableFromGrid(grid)

        ' Empty when the grid holds only the placeholder row or no positive quantities.
        If tbl.Rows.Count = 0 Then
            MessageBox.Show("لا توجد عناصر قابلة للطباعة.", "تنبيه", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return
        End If

        Using frm As New frmPrintBarcodes(tbl)
            frm.ShowDialog()
        End Using
    End Sub


#Region "Private helpers"

    Private Function CreateOutputSchema() As DataTable
        ' Column types match the builders' parsed values: Decimal prices and an Integer quantity.
        Dim dt As New DataTable("BarcodePrint")
        dt.Columns.Add(OUT_CODE, GetType(String))
        dt.Columns.Add(OUT_NAME, GetType(String))
        dt.Columns.Add(OUT_PRICE_ALT, GetType(Decimal))
        dt.Columns.Add(OUT_PRICE_WHOLE, GetType(Decimal))
        dt.Columns.Add(OUT_PRICE_RETAIL, GetType(Decimal))
        dt.Columns.Add(OUT_QTY, GetType(Integer))
        Return dt
    End Function

    Private Function GetIfExists(r As DataRow, col As String) As Object
        ' Checks the row's own table so an absent column returns Nothing instead of throwing.
        Return If(r.Table.Columns.Contains(col), r(col), Nothing)
    End Function

    Private Function SafeToStr(v As Object) As String
        ' Nothing and DBNull both become an empty string, which the code fallback treats as blank.
        If v Is Nothing OrElse IsDBNull(v) Then Return ""
        Return Convert.ToString(v)
    End Function

    Private Function SafeToInt(v As Object) As Integer
        If v Is Nothing OrElse IsDBNull(v) Then Return 0
        Dim i As Integer
        ' Parsing goes through ToString, so only whole-number text parses, e.g. "12" gives 12
        ' while "12.5" or "abc" give 0.
        Return If(Integer.TryParse(v.ToString(), i), i, 0)
    End Function

    Private Function SafeToDec(v As Object) As Decimal
        If v Is Nothing OrElse IsDBNull(v) Then Return 0D
        Dim d As Decimal
        ' Also parses the text form, under the current culture; text that does not parse gives 0.
        Return If(Decimal.TryParse(v.ToString(), d), d, 0D)
    End Function

#End Region
End Module
