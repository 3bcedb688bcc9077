''' <summary>
''' Gives each column of a bound product grid an Arabic header caption and hides the secondary
''' attributes, such as quantity limits, brand, origin, colour, material, size, model, margin,
''' description and year. It changes only display properties, so it must run after the grid is bound
''' and its columns exist; frmProducts.LoadProducts calls it straight after setting DataSource.
''' </summary>
Public Class ProductDataGridHelper

    ''' <summary>
    ''' Every listed name must match a column of the bound source; if one is absent, the lookup
    ''' fails and the method stops with an exception, leaving later columns unformatted.
    ''' </summary>
    Public Shared Sub FormatProductsGrid(grid As DataGridView)
        With grid
            .Columns("PRODUCT_CODE").HeaderText = "كود المنتج"
            .Columns("BARCODE").HeaderText = "الباركود"
            .Columns("PRODUCT_NAME").HeaderText = "اسم المنتج"
            .Columns("PRODUCT_NAME").Width = 350
            .Columns("CATEGORY_NAME").HeaderText = "التصنيف"
            .Columns("UNIT_NAME").HeaderText = "الوحدة"
            .Columns("BUY_PRICE").HeaderText = "سعر الشراء"
            .Columns("RETAIL_PRICE").HeaderText = "سعر التجزئة"
            .Columns("WHOLESALE_PRICE").HeaderText = "سعر الجملة"
            .Columns("ALT_PRICE").HeaderText = "السعر البديل"
            .Columns("MIN_QTY").HeaderText = "الحد الأدنى"
            ' Hidden columns remain in the grid, so the form's double-click handler can still read
            ' their cells to fill the edit panel.
            .Columns("MIN_QTY").Visible = False
            .Columns("MAX_QTY").HeaderText = "الحد الأقصى"
            .Columns("MAX_QTY").Visible = False
            .Columns("BRAND_NAME").HeaderText = "الماركة"
            .Columns("BRAND_NAME").Visible = False
            .Columns("COUNTRY_NAME").HeaderText = "بلد المنشأ"
            .Columns("COUNTRY_NAME").Visible = False
            .Columns("COLOR_NAME").HeaderText = "اللون"
            .Columns("COLOR_NAME").Visible = False
            .Columns("MATERIAL_NAME").HeaderText = "مادة التصنيع"
            .Columns("MATERIAL_NAME").Visible = False
            .Columns("SIZE_NAME").HeaderText = "المقاس"
            .Columns("SIZE_NAME").Visible = False
            .Columns("MODEL").HeaderText = "الموديل"
            .Columns("MODEL").Visible = False
            .Columns("PROFIT_MARGIN").HeaderText = "هامش الربح"
            .Columns("PROFIT_MARGIN").Visible = False
            .Columns("DESCRIPTION").HeaderText = "الوصف"
            .Columns("DESCRIPTION").Visible = False
            .Columns("YEAR").HeaderText = "سنه التصنيع"
            .Columns("YEAR").Visible = False
            .Columns("IS_ACTIVE").HeaderText = "نشط؟"
            .Columns("STORE_NAME").HeaderText = "المخزن"


        End With
    End Sub
End Class
