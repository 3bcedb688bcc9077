''' <summary>
''' Shows a product's details and its earlier invoice prices in a grid, switching between one
''' customer's sales history and purchase history. LoadData is the entry point: it fills the product
''' text boxes from the product view model, then binds the grid from the previous-prices view model
''' and renames its column headers. On Load the grid is styled using the options field, which treats
''' CREATED_AT as a date column and UNIT_PRICE and SELL_PRICE as numeric columns.
''' </summary>
Public Class frmPreviousPrices
    Private options As New GridStyleOptions() With {
        .DateColumns = New List(Of String) From {"CREATED_AT"},
        .NumericColumns = New List(Of String) From {"UNIT_PRICE", "SELL_PRICE"}
    }
    Private viewModel As New PreviousPricesViewModel()
    Private productViewModel As New ProductViewModel()
    Private currentCustomerCode As Integer? = Nothing
    Private Sub frmPreviousPrices_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        DataGridHelper.ApplyDefaultStyle(DataGridResult, DataGridViewAutoSizeColumnsMode.Fill, Nothing, Nothing, Nothing, Nothing, 35, False)
        DataGridStylingHelper.ApplyStyling(DataGridResult, options)
    End Sub
    Public Sub New()
        InitializeComponent()

        FormHelper.ApplyStandardStyle(Me, "تفاصيل أسعار سابقه", Nothing, Nothing)
    End Sub

    Public Sub LoadData(productCode As Integer, Optional customerCode As Integer? = Nothing)
        currentCustomerCode = customerCode

        ' ✅ ViewModel اللي ناديناه خلاص مرجع بيانات المنتج
        Dim productRow = productViewModel.GetProductDetails(productCode)

        ' If the product isn't found, an error is shown and the form closes before any text box or
        ' the grid is filled.
        If productRow Is Nothing Then
            MessageHelper.ShowError("تعذر تحميل بيانات المنتج.", "خطأ")
            Me.Close()
            Return
        End If

        TXT_PRODUCT_NAME.Text = productRow("PRODUCT_NAME").ToString()
        TXT_BARCODE.Text = productRow("BARCODE").ToString()
        ' Val turns the field into a number and FormatNumber shows it with two decimals, so 12.5
        ' appears as "12.50".
        TXT_RETAIL_PRICE.Text = FormatNumber(Val(productRow("RETAIL_PRICE")), 2)
        TXT_WHOLESALE_PRICE.Text = FormatNumber(Val(productRow("WHOLESALE_PRICE")), 2)
        TXT_ALT_PRICE.Text = FormatNumber(Val(productRow("ALT_PRICE")), 2)

        Dim totalQty As Decimal = productViewModel.GetTotalStockByProductCode(productCode)
        TXT_TOTAL_QTY.Text = FormatNumber(totalQty, 2)


        ' A customer code switches the grid to that customer's sales prices; without one, purchase
        ' prices are loaded and 0 is passed as the party code.
        If customerCode.HasValue Then
            Me.Text = "تفاصيل آخر أسعار البيع للعميل"
            DataGridResult.DataSource = viewModel.GetPreviousPrices(productCode, InvoiceTypeEnum.Sales, customerCode.Value)
        Else
            Me.Text = "تفاصيل أسعار الشراء السابقة"
            DataGridResult.DataSource = viewModel.GetPreviousPrices(productCode, InvoiceTypeEnum.Purchase, 0)
        End If

        ' These renames expect the bound table to have PARTY_NAME, UNIT_PRICE and CREATED_AT
        ' columns; if one is missing, Columns(name) returns Nothing and setting its header fails.
        With DataGridResult
            If customerCode.HasValue Then
                .Columns("PARTY_NAME").HeaderText = "اسم العميل"
                .Columns("UNIT_PRICE").HeaderText = "سعر البيع"
                .Columns("CREATED_AT").HeaderText = "تاريخ البيع"
            Else
                .Columns("PARTY_NAME").HeaderText = "اسم المورد"
                .Columns("UNIT_PRICE").HeaderText = "سعر الشراء"
                .Columns("CREATED_AT").HeaderText = "تاريخ الشراء"
            End If
        End With
    End Sub

    Private Sub BTN_CLOSE_Click(sender As Object, e As EventArgs) Handles BTN_CLOSE.Click
        Me.Close()
    End Sub
End Class
