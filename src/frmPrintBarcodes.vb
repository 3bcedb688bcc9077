''' <summary>
''' Builds a list of barcode labels from an invoice-items table, or from an empty table with the
''' same columns, lets the user choose which rows to print, how many copies of each, and which price
''' to show, then prints them. The constructor only stores the source table. Load reads the settings
''' and template, makes an editable copy with three extra columns (print flag, print count, chosen
''' price), and binds it to the grid. The price combo and the add-product button change that copy in
''' place. Print expands each checked row into one label per copy and sends them through
''' LabelPrinting to the configured printer.
''' </summary>
Public Class frmPrintBarcodes

    ' أسماء الأعمدة الثابتة
    Private Const COL_CODE As String = "كود المنتج"
    Private Const COL_NAME As String = "اسم المنتج"
    Private Const COL_PRICE_ALT As String = "سعر البديل"
    Private Const COL_PRICE_WHOLE As String = "سعر الجمله"
    Private Const COL_PRICE_RETAIL As String = "سعر القطاعي"
    Private Const COL_QTY As String = "الكميه"

    ' مصادر البيانات
    Private ReadOnly _src As DataTable
    ''' <summary>
    ''' Working copy bound to the grid; every edit, delete and print reads or changes this table,
    ''' never `_src`.
    ''' </summary>
    Private _view As DataTable
    Private _settings As SettingsModel
    Private _tmpl As LabelTemplate
    ''' <summary>
    ''' Attached to every LabelItem built for print or preview.
    ''' </summary>
    Private _currency As String = "ج.م"

    Public Sub New(invoiceItems As DataTable)
        InitializeComponent()
        FormHelper.ApplyStandardStyle(Me, "طباعه الباركود", Nothing, Nothing)

        _src = invoiceItems
    End Sub

    ' دعم استدعاء بدون باراميتر
    Public Sub New()
        ' Passing Nothing makes PrepareViewTable start from CreateEmptySchema, so the form can be
        ' filled only through the add-product button.
        Me.New(Nothing)
    End Sub

    ' جدول فارغ بنفس حقول الفاتورة
    Private Function CreateEmptySchema() As DataTable
        ' Column names and types match the constants, so rows added later and the price and
        ' quantity reads work the same as for an invoice table.
        Dim dt As New DataTable("BarcodePrint")

        dt.Columns.Add(COL_CODE, GetType(String))
        dt.Columns.Add(COL_NAME, GetType(String))
        dt.Columns.Add(COL_PRICE_ALT, GetType(Decimal))
        dt.Columns.Add(COL_PRICE_WHOLE, GetType(Decimal))
        dt.Columns.Add(COL_PRICE_RETAIL, GetType(Decimal))
        dt.Columns.Add(COL_QTY, GetType(Integer))

        Return dt
    End Function

    Private Sub frmPrintBarcodes_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' إعداد القالب
        _settings = SettingsService.LoadSettings()
        ' Fills in defaults so `_settings` and `_tmpl` are never Nothing when btnPrint_Click uses
        ' them.
        If _settings Is Nothing Then _settings = New SettingsModel()
        If _settings.DefaultTemplate Is Nothing Then _settings.DefaultTemplate = New LabelTemplate()
        _tmpl = _settings.DefaultTemplate

        ' جدول العرض
        PrepareViewTable()

        ' ربط الجريد
        DataGridResult.AutoGenerateColumns = True
        ' The extra columns from PrepareViewTable appear as grid columns here because columns are
        ' generated automatically.
        DataGridResult.DataSource = _view

        ' إخفاء عمود الكمية الثابتة
        If DataGridResult.Columns.Contains(COL_QTY) Then
            ' The invoice quantity only seeds the print count; the editable count is the
            ' print-count column.
            DataGridResult.Columns(COL_QTY).Visible = False
        End If

        ' عمود الحذف أولًا
        AddDeleteButtonColumn()

        ' عمود الاختيار أولًا بعد الحذف
        EnsurePrintCheckColumnFirst()

        ' تنسيق عمود السعر
        FormatPriceColumn()

        ' أنواع الأسعار
        cmbPriceMode.Items.AddRange(New Object() {COL_PRICE_RETAIL, COL_PRICE_WHOLE, COL_PRICE_ALT})
        ' Setting the index raises SelectedIndexChanged, which recomputes every chosen price for
        ' the retail mode. This matches the retail default that PrepareViewTable already set.
        cmbPriceMode.SelectedIndex = 0

        DataGridHelper.ApplyDefaultStyle(DataGridResult, DataGridViewAutoSizeColumnsMode.None, Nothing, Nothing, Nothing, Nothing, 35, False)
    End Sub

    Private Sub AddDeleteButtonColumn()
        ' لا تكرر الإدخال
        If Not DataGridResult.Columns.Contains("حذف") Then
            Dim delCol As New DataGridViewButtonColumn() With {
            .Name = "حذف",
            .HeaderText = "",
            .Text = "حذف",
            .UseColumnTextForButtonValue = True,
            .Width = 60
        }
            ' Runs after binding, so the button column lands in front of all generated columns;
            ' EnsurePrintCheckColumnFirst then moves the print flag to display position 1, just
            ' after it.
            DataGridResult.Columns.Insert(0, delCol) ' أول عمود (يمين: Insert(0))
        End If
    End Sub

    Private Sub EnsurePrintCheckColumnFirst()
        If DataGridResult.Columns.Contains("اطبع؟") Then
            DataGridResult.Columns("اطبع؟").DisplayIndex = 1
            DataGridResult.Columns("اطبع؟").Width = 60
        End If
        If DataGridResult.Columns.Contains("العدد للطباعة") Then
            DataGridResult.Columns("العدد للطباعة").Width = 80
        End If
    End Sub

    Private Sub FormatPriceColumn()
        If DataGridResult.Columns.Contains("السعر المختار") Then
            ' "0.##" drops trailing zeros, so 12.50 shows as 12.5 and 12.00 as 12.
            DataGridResult.Columns("السعر المختار").DefaultCellStyle.Format = "0.##"
            DataGridResult.Columns("السعر المختار").HeaderText = "السعر"
        End If
    End Sub

    Private Sub DataGridResult_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridResult.CellContentClick
        ' A click on the header row gives RowIndex -1.
        If e.RowIndex < 0 Then Return
        ' التأكد أنها خلية زر الحذف
        If DataGridResult.Columns(e.ColumnIndex).Name = "حذف" Then
            Dim row = DataGridResult.Rows(e.RowIndex)

            ' الجريد مربوط بـ DataTable (DataSource = DataTable)
            Dim drv = TryCast(row.DataBoundItem, DataRowView)
            If drv IsNot Nothing Then
                ' Removes the row from `_view`, so the copy is gone from the grid and from the
                ' next print loop. The caller's table is untouched.
                drv.Row.Delete() ' تحذف من الـ DataTable
            Else
                ' لو مربوط بشيء آخر، نحذف فقط من العرض
                DataGridResult.Rows.RemoveAt(e.RowIndex)
            End If

        End If
    End Sub


    ' تهيئة جدول العرض
    Private Sub PrepareViewTable()
        ' Copy gives the form its own table, so deletes, added columns and new rows never change
        ' the caller's invoice table.
        _view = If(_src IsNot Nothing, _src.Copy(), CreateEmptySchema())

        If Not _view.Columns.Contains("اطبع؟") Then _view.Columns.Add("اطبع؟", GetType(Boolean))
        If Not _view.Columns.Contains("العدد للطباعة") Then _view.Columns.Add("العدد للطباعة", GetType(Integer))
        If Not _view.Columns.Contains("السعر المختار") Then _view.Columns.Add("السعر المختار", GetType(Decimal))

        For Each row As DataRow In _view.Rows
            ' Null or negative quantities become 0, so the next line always has a number. For
            ' example, a quantity of 5 gives a print count of 5, while a null quantity gives 0 and
            ' the row is skipped at print time until the user edits it.
            If IsDBNull(row(COL_QTY)) OrElse Convert.ToInt32(row(COL_QTY)) < 0 Then row(COL_QTY) = 0
            row("اطبع؟") = True
            row("العدد للطباعة") = Convert.ToInt32(row(COL_QTY))
            ' Retail is used here because it is the combo's first item.
            row("السعر المختار") = SelectPrice(row, COL_PRICE_RETAIL)
        Next
    End Sub

    ' تحديد السعر بناء على الاختيار
    Private Function SelectPrice(row As DataRow, modeText As String) As Decimal
        ' A missing price column value or an unknown mode text both return 0.
        Dim price As Decimal = 0D
        Select Case modeText
            Case COL_PRICE_RETAIL
                If Not IsDBNull(row(COL_PRICE_RETAIL)) Then
                    price = Convert.ToDecimal(row(COL_PRICE_RETAIL))
                End If
            Case COL_PRICE_WHOLE
                If Not IsDBNull(row(COL_PRICE_WHOLE)) Then
                    price = Convert.ToDecimal(row(COL_PRICE_WHOLE))
                End If
            Case COL_PRICE_ALT
                If Not IsDBNull(row(COL_PRICE_ALT)) Then
                    price = Convert.ToDecimal(row(COL_PRICE_ALT))
                End If
        End Select
        Return price
    End Function

    Private Sub cmbPriceMode_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbPriceMode.SelectedIndexChanged
        ' Guards against the event firing before a table exists or while nothing is selected.
        If _view Is Nothing OrElse cmbPriceMode.SelectedItem Is Nothing Then Exit Sub
        Dim mode = cmbPriceMode.SelectedItem.ToString()
        For Each row As DataRow In _view.Rows
            row("السعر المختار") = SelectPrice(row, mode)
        Next
    End Sub

    Private Sub DataGridResult_CellValidating(sender As Object, e As DataGridViewCellValidatingEventArgs) Handles DataGridResult.CellValidating
        Dim dp As String = DataGridResult.Columns(e.ColumnIndex).DataPropertyName
        ' The hidden quantity column is checked too, so it also keeps only whole numbers of 0 or
        ' more.
        If dp = "العدد للطباعة" OrElse dp = COL_QTY Then
            Dim v As Integer
            If Not Integer.TryParse(e.FormattedValue.ToString(), v) OrElse v < 0 Then
                ' Cancelling keeps focus in the cell until a valid value is entered, so a print
                ' count is never negative or non-numeric through editing.
                e.Cancel = True
                MessageBox.Show("أدخل رقم صحيح للكمية.", "تنبيه", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End If
        End If
    End Sub

    Private Sub btnPrint_Click(sender As Object, e As EventArgs) Handles btnPrint.Click
        Dim payload As New List(Of LabelItem)()

        For Each row As DataRow In _view.Rows
            Dim doPrint As Boolean = False
            If Not IsDBNull(row("اطبع؟")) Then doPrint = Convert.ToBoolean(row("اطبع؟"))
            If Not doPrint Then Continue For

            Dim count As Integer = 0
            ' A null or negative count becomes 0, and the next line skips the row.
            If Not IsDBNull(row("العدد للطباعة")) Then count = Math.Max(0, Convert.ToInt32(row("العدد للطباعة")))
            If count <= 0 Then Continue For

            Dim code As String = If(IsDBNull(row(COL_CODE)), "", row(COL_CODE).ToString())
            Dim nm As String = If(IsDBNull(row(COL_NAME)), "", row(COL_NAME).ToString())
            Dim price As Decimal = 0D
            If Not IsDBNull(row("السعر المختار")) Then price = Convert.ToDecimal(row("السعر المختار"))

            Dim li As New LabelItem() With {.Barcode = code, .ProductName = nm, .Price = price, .Currency = _currency}
            ' The same LabelItem object is added count times. For example, counts of 3 and 2 on
            ' two checked rows give 5 entries, and 5 is the number shown in the success message.
            For i As Integer = 1 To count
                payload.Add(li)
            Next
        Next

        If payload.Count = 0 Then
            MessageBox.Show("لا توجد عناصر للطباعة.", "تنبيه", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If

        Dim doc As System.Drawing.Printing.PrintDocument = LabelPrinting.CreateDocument(payload, _tmpl)

        ' When no printer name is saved, the PrintDocument keeps the system default printer.
        If Not String.IsNullOrEmpty(_settings.DefaultPrinterName) Then
            doc.PrinterSettings.PrinterName = _settings.DefaultPrinterName
        End If

        Try
            doc.Print()
            MessageBox.Show($"تم إرسال {payload.Count} ملصق للطباعة.", "نجاح", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Catch ex As Exception
            MessageBox.Show("تعذّر الطباعة: " & ex.Message, "خطأ", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub btnPreview_Click(sender As Object, e As EventArgs)
        Dim payload As New List(Of LabelItem)()

        For Each row As DataRow In _view.Rows
            Dim doPrint As Boolean = Convert.ToBoolean(row("اطبع؟"))
            If Not doPrint Then Continue For

            Dim code As String = If(IsDBNull(row(COL_CODE)), "", row(COL_CODE).ToString())
            Dim nm As String = If(IsDBNull(row(COL_NAME)), "", row(COL_NAME).ToString())
            Dim chosen As Decimal = If(IsDBNull(row("السعر المختار")), Decimal.Zero, Convert.ToDecimal(row("السعر المختار")))

            payload.Add(New LabelItem() With {.Barcode = code, .ProductName = nm, .Price = chosen, .Currency = _currency})
            ' Only the first checked row is previewed, as a single label, whatever its print
            ' count.
            Exit For
        Next

        If payload.Count = 0 Then
            MessageBox.Show("لا توجد عناصر للمعاينة.", "تنبيه", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If

        LabelPrinting.ShowPreview(payload, _tmpl)
    End Sub

    Private Sub BTN_CLOSE_Click(sender As Object, e As EventArgs) Handles BTN_CLOSE.Click
        Me.Close()
    End Sub

    Private Sub BTN_ADD_PRODUCT_Click(sender As Object, e As EventArgs) Handles BTN_ADD_PRODUCT.Click
        Dim product = frmGetProduct.SelectProduct()
        If product Is Nothing Then Exit Sub

        ' Makes sure a table exists if the button is used before Load has built one.
        If _view Is Nothing Then PrepareViewTable()

        Dim existed = (From row In _view.AsEnumerable()
                       Where row.Field(Of String)(COL_CODE) = If(String.IsNullOrEmpty(product.BARCODE), product.PRODUCT_CODE.ToString, product.BARCODE)).FirstOrDefault

        If existed IsNot Nothing Then
            ' Re-adding a product adds one to its print count, and the price is then refreshed for
            ' the mode selected now.
            existed("العدد للطباعة") = Convert.ToInt32(existed("العدد للطباعة")) + 1
            existed("السعر المختار") = SelectPrice(existed, cmbPriceMode.SelectedItem.ToString)
            Exit Sub
        End If

        Dim r As DataRow = _view.NewRow()
        r(COL_CODE) = If(String.IsNullOrEmpty(product.BARCODE), product.PRODUCT_CODE.ToString, product.BARCODE)
        r(COL_NAME) = product.PRODUCT_NAME
        r(COL_PRICE_RETAIL) = product.RETAIL_PRICE
        r(COL_PRICE_WHOLE) = product.WHOLESALE_PRICE
        r(COL_PRICE_ALT) = product.ALT_PRICE
        ' The quantity column is only written when the table has it.
        If _view.Columns.Contains(COL_QTY) Then
            r(COL_QTY) = 0
        End If
        r("اطبع؟") = True
        r("العدد للطباعة") = 1
        r("السعر المختار") = SelectPrice(r, cmbPriceMode.SelectedItem.ToString)
        _view.Rows.Add(r)
    End Sub
End Class
