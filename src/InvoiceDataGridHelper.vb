''' <summary>
''' Builds the column layouts of the sales and purchase invoice grids in code. Each method clears
''' the grid and adds text columns through DataGridStylingHelper.AddTextColumn. It also adds unit
''' and store combo columns filled by Mcontrol.LoadCombo, then a delete image column that is shown
''' first. The two layouts share most column names but differ in their price columns, headers, flags
''' and widths.
''' </summary>
Public Class InvoiceDataGridHelper

    Public Shared Sub FormatSalesGrid(grid As DataGridView)
        With grid
            ' Clearing first means a repeated call rebuilds the layout instead of appending a
            ' second set of columns.
            .Columns.Clear()

            ' PRODUCT_CODE gets False as its second flag and width -1, the same arguments the
            ' trailing price columns receive in this method.
            DataGridStylingHelper.AddTextColumn(.Columns, "PRODUCT_CODE", "كود المنتج", True, False, -1)
            DataGridStylingHelper.AddTextColumn(.Columns, "BARCODE", "الباركود", True, True, 120)
            ' The unit and store combo columns that follow use the name as both ValueMember and
            ' DisplayMember, so each cell holds the name text rather than the code.
            DataGridStylingHelper.AddTextColumn(.Columns, "PRODUCT_NAME", "اسم المنتج", True, True, 250)

            ' ComboBox: الوحدة
            .Columns.Add(New DataGridViewComboBoxColumn With {
                .Name = "UNIT_NAME",
                .HeaderText = "الوحدة",
                .DataSource = Mcontrol.LoadCombo("PRODUCT_UNITS", "UNIT_CODE", "UNIT_NAME"),
                .DisplayMember = "UNIT_NAME",
                .ValueMember = "UNIT_NAME",
                .Width = 120,
                .AutoSizeMode = DataGridViewAutoSizeColumnMode.None
            })

            ' ComboBox: المخزن
            .Columns.Add(New DataGridViewComboBoxColumn With {
                .Name = "STORE_NAME",
                .HeaderText = "المخزن",
                .DataSource = Mcontrol.LoadCombo("PRODUCT_STORE", "STORE_CODE", "STORE_NAME"),
                .DisplayMember = "STORE_NAME",
                .ValueMember = "STORE_NAME",
                .Width = 120,
                .AutoSizeMode = DataGridViewAutoSizeColumnMode.None
            })

            DataGridStylingHelper.AddTextColumn(.Columns, "QUANTITY", "الكمية", False, True, 50)
            DataGridStylingHelper.AddTextColumn(.Columns, "LAST_PRICE", "آخر سعر بيع", True, True, 100)

            DataGridStylingHelper.AddTextColumn(.Columns, "UNIT_PRICE", "سعر الوحدة", False, True, 80)
            DataGridStylingHelper.AddTextColumn(.Columns, "DISCOUNT", "الخصم", False, True, 80)
            DataGridStylingHelper.AddTextColumn(.Columns, "FINAL_UNIT_PRICE", "السعر بعد الخصم", True, True, 120)
            DataGridStylingHelper.AddTextColumn(.Columns, "TOTAL", "الإجمالي", True, True, 120)
            ' WHOLESALE_PRICE through BUY_PRICE all take False, False, -1, matching PRODUCT_CODE.
            DataGridStylingHelper.AddTextColumn(.Columns, "WHOLESALE_PRICE", "سعر الجملة", False, False, -1)
            DataGridStylingHelper.AddTextColumn(.Columns, "RETAIL_PRICE", "سعر القطاعي", False, False, -1)
            DataGridStylingHelper.AddTextColumn(.Columns, "ALT_PRICE", "سعر بديل", False, False, -1)
            DataGridStylingHelper.AddTextColumn(.Columns, "BUY_PRICE", "سعر الشراء", False, False, -1)


            ' عمود الحذف
            Dim deleteIcon = New Bitmap(AppIcons.delete, New Size(18, 18))
            ' The Bitmap constructor scales the icon to 18 by 18 pixels, and AutoSizeMode None
            ' keeps the column at its fixed width of 50.
            Dim deleteColumn = New DataGridViewImageColumn() With {
        .Name = "DELETE",
        .HeaderText = "",
        .Image = deleteIcon,
        .Width = 50,
        .AutoSizeMode = DataGridViewAutoSizeColumnMode.None
    }

            .Columns.Add(deleteColumn)
            ' The column is added last, so its Index follows all the others, but DisplayIndex 0
            ' draws it first on screen, so its Index differs from its visible position.
            .Columns("DELETE").DisplayIndex = 0
        End With
    End Sub
    ''' <summary>
    ''' Same steps as FormatSalesGrid, but PRODUCT_NAME is 200 wide instead of 250, and BUY_PRICE
    ''' takes the place of UNIT_PRICE.
    ''' </summary>
    Public Shared Sub FormatPurchaseGrid(grid As DataGridView)
        With grid
            .Columns.Clear()

            DataGridStylingHelper.AddTextColumn(.Columns, "PRODUCT_CODE", "كود المنتج", True, False, -1)
            DataGridStylingHelper.AddTextColumn(.Columns, "BARCODE", "الباركود", True, True, 120)
            DataGridStylingHelper.AddTextColumn(.Columns, "PRODUCT_NAME", "اسم المنتج", True, True, 200)

            ' ComboBox: الوحدة
            .Columns.Add(New DataGridViewComboBoxColumn With {
                .Name = "UNIT_NAME",
                .HeaderText = "الوحدة",
                .DataSource = Mcontrol.LoadCombo("PRODUCT_UNITS", "UNIT_CODE", "UNIT_NAME"),
                .DisplayMember = "UNIT_NAME",
                .ValueMember = "UNIT_NAME",
                .Width = 120,
                .AutoSizeMode = DataGridViewAutoSizeColumnMode.None
            })

            ' ComboBox: المخزن
            .Columns.Add(New DataGridViewComboBoxColumn With {
                .Name = "STORE_NAME",
                .HeaderText = "المخزن",
                .DataSource = Mcontrol.LoadCombo("PRODUCT_STORE", "STORE_CODE", "STORE_NAME"),
                .DisplayMember = "STORE_NAME",
                .ValueMember = "STORE_NAME",
                .Width = 120,
                .AutoSizeMode = DataGridViewAutoSizeColumnMode.None
            })

            DataGridStylingHelper.AddTextColumn(.Columns, "QUANTITY", "الكمية", False, True, 50)
            DataGridStylingHelper.AddTextColumn(.Columns, "LAST_PRICE", "السعر السابق", True, True, 80)
            DataGridStylingHelper.AddTextColumn(.Columns, "BUY_PRICE", "سعر شراء الوحدة", False, True, 100)
            DataGridStylingHelper.AddTextColumn(.Columns, "DISCOUNT", "الخصم", False, True, 80)
            DataGridStylingHelper.AddTextColumn(.Columns, "FINAL_UNIT_PRICE", "السعر بعد الخصم", True, True, 80)
            DataGridStylingHelper.AddTextColumn(.Columns, "TOTAL", "الإجمالي", True, True, 120)
            ' Here WHOLESALE_PRICE, RETAIL_PRICE and ALT_PRICE get True as the second flag and
            ' width 80, where the sales grid passes False and -1.
            DataGridStylingHelper.AddTextColumn(.Columns, "WHOLESALE_PRICE", "جملة", False, True, 80)
            DataGridStylingHelper.AddTextColumn(.Columns, "RETAIL_PRICE", "قطاعي", False, True, 80)
            DataGridStylingHelper.AddTextColumn(.Columns, "ALT_PRICE", "بديل", False, True, 80)

            ' عمود الحذف
            Dim deleteIcon = New Bitmap(AppIcons.delete, New Size(18, 18))
            Dim deleteColumn = New DataGridViewImageColumn() With {
        .Name = "DELETE",
        .HeaderText = "",
        .Image = deleteIcon,
        .Width = 50,
        .AutoSizeMode = DataGridViewAutoSizeColumnMode.None
    }

            .Columns.Add(deleteColumn)
            ' Same reordering as in the sales grid: the column is appended last and displayed
            ' first.
            .Columns("DELETE").DisplayIndex = 0
        End With
    End Sub
End Class
