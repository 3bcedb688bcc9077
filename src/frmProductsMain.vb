''' <summary>
''' Main window of the product module: one button per product screen and the product dashboard
''' (StatisticsViewModel.LoadStatisticsProduct). Opened by frmLogin for ProductOnly users and by
''' frmMain.BTN_SHOP.
''' </summary>
Public Class frmProductsMain

    ''' <summary>
    ''' Source of the dashboard figures; LoadStatistics is the only code here that calls it.
    ''' </summary>
    Private viewModel As New StatisticsViewModel()
    ''' <summary>
    ''' Holds the cards now in FlowLayoutPanel1, under fixed keys, so that the count cards can be
    ''' found again for SetValue. LoadStatistics clears and refills it, so it never keeps cards from
    ''' an earlier load.
    ''' </summary>
    Private currentCards As New Dictionary(Of String, StatisticCard)

    Private Sub frmProductsMain_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The date pickers start disabled whatever state the toggle has. The first load's range
        ' depends only on ToggleSwitch.Checked, not on whether the pickers are enabled.
        ToggleSwitchEnableDate(False)
        LoadStatistics()
    End Sub

    Private Sub frmProductsMain_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        ' A ProductOnly user has no frmMain behind this window, so closing returns to the login.
        If currentUser IsNot Nothing AndAlso currentUser.Role = ProgramRoleEnum.ProductOnly Then
            ' Uses the default instance of frmLogin, so the same login window comes back. For
            ' every other role, closing this window just closes it.
            frmLogin.Show()
        End If
    End Sub

#Region "Dashboard"

    Private Sub ToggleSwitch_CheckedChanged(sender As Object, e As EventArgs) Handles ToggleSwitch.CheckedChanged
        ' Only enables or disables the pickers. The cards keep their old figures until BTN_VIEW is
        ' clicked.
        ToggleSwitchEnableDate(ToggleSwitch.Checked)
    End Sub

    Private Sub ToggleSwitchEnableDate(isEnable As Boolean)
        START_DATE.Enabled = isEnable
        END_DATE.Enabled = isEnable
    End Sub

    Private Sub BTN_VIEW_Click(sender As Object, e As EventArgs) Handles BTN_VIEW.Click
        ' After the first load, this is the only way to rebuild the cards with a newly chosen
        ' range.
        LoadStatistics()
    End Sub

    ''' <summary>
    ''' Rebuilds the cards; with the toggle off the statistics cover all dates.
    ''' </summary>
    Private Sub LoadStatistics()
        Dim startDateParam As String = Nothing
        Dim endDateParam As String = Nothing
        If ToggleSwitch.Checked Then
            ' The time part of each picker is dropped. The start is set to midnight and the end to
            ' the last second of its day, so both chosen days are counted whole.
            startDateParam = START_DATE.Value.ToString("yyyy-MM-dd 00:00:00")
            endDateParam = END_DATE.Value.ToString("yyyy-MM-dd 23:59:59")
        End If

        Dim stats As ProductStatisticsModel
        Try
            stats = viewModel.LoadStatisticsProduct(startDateParam, endDateParam)
        Catch ex As Exception
            MessageHelper.ShowError("حدث خطأ أثناء تحميل الإحصائيات: " & ex.Message, "خطأ")
            Return
        End Try

        ' Takes a snapshot first, because Clear empties the live collection. The removed cards are
        ' then disposed, so each rebuild does not leave the old controls' handles behind.
        Dim oldCards = FlowLayoutPanel1.Controls.Cast(Of Control)().ToList()
        FlowLayoutPanel1.Controls.Clear()
        For Each oldCard In oldCards
            oldCard.Dispose()
        Next
        currentCards.Clear()
        currentCards("TotalProfit") = New StatisticCard(AppIcons.Profits, "إجمالي الربح", stats.TotalProfit, AppColors.GreenLight)
        currentCards("TotalLoss") = New StatisticCard(AppIcons.Decrease, "إجمالي الخسارة", stats.TotalLoss, AppColors.RedLight)
        currentCards("NetProfit") = New StatisticCard(AppIcons.NetProfit, "صافي الربح", stats.NetProfit, AppColors.GreenStrong)
        currentCards("TotalCash") = New StatisticCard(AppIcons.Money, "النقدية", stats.TotalCash, AppColors.CyanDark)
        currentCards("TotalCustomerDebts") = New StatisticCard(AppIcons.Debt, "ديون العملاء", stats.TotalCustomerDebts, AppColors.OrangeLight)
        currentCards("TotalSupplierDebts") = New StatisticCard(AppIcons.Supplier, "مستحقات الموردين", stats.TotalSupplierDebts, AppColors.GoldOrange)
        currentCards("StockValue") = New StatisticCard(AppIcons.Inventory, "قيمة المخزون", stats.StockValue, AppColors.BlueInventory)
        currentCards("AvgSellingPrice") = New StatisticCard(AppIcons.Growth, "قيمة المخزون بسعر البيع", stats.AvgSellingPrice, AppColors.PurpleCyan)
        currentCards("AvailableProducts") = New StatisticCard(AppIcons.Products, "الأصناف المتاحة", stats.AvailableProducts, AppColors.PinkPurple)
        currentCards("LowStockProducts") = New StatisticCard(AppIcons.RiskManagement, "أصناف تحت الحد الأدنى", stats.LowStockProducts, AppColors.BrownDebt)
        currentCards("OngoingInstallments") = New StatisticCard(AppIcons.Salary, "أقساط جارية", stats.OngoingInstallments, AppColors.Indigo)
        currentCards("UpcomingInstallments") = New StatisticCard(AppIcons.Soon, "أقساط قريبة", stats.UpcomingInstallments, AppColors.GreenLight)
        currentCards("OverdueInstallments") = New StatisticCard(AppIcons.Reminder, "أقساط متأخرة", stats.OverdueInstallments, AppColors.RedLight)

        ' Counts are shown without decimals.
        currentCards("AvailableProducts").SetValue(stats.AvailableProducts, False)
        currentCards("LowStockProducts").SetValue(stats.LowStockProducts, False)
        currentCards("OngoingInstallments").SetValue(stats.OngoingInstallments, False)
        currentCards("UpcomingInstallments").SetValue(stats.UpcomingInstallments, False)
        currentCards("OverdueInstallments").SetValue(stats.OverdueInstallments, False)

        For Each cardControl In currentCards.Values
            ' Width and height are read from My.Settings on every rebuild, so a changed setting
            ' applies at the next load.
            cardControl.Width = Convert.ToInt32(My.Settings.StatisticCardW)
            cardControl.Height = Convert.ToInt32(My.Settings.StatisticCardH)
            FlowLayoutPanel1.Controls.Add(cardControl)
        Next
    End Sub

#End Region

#Region "Navigation"

    ' frmProducts and frmProductTransactions bind their grids again in Load after turning column
    ' generation off, so each opening gets a fresh form.
    Private Sub BTN_PRODUCTS_Click(sender As Object, e As EventArgs) Handles BTN_PRODUCTS.Click
        ' Call lets a method be invoked directly on a New expression used as a statement.
        ' ShowDialog blocks this window until the product form closes.
        Call New frmProducts().ShowDialog()
    End Sub

    Private Sub BTN_INVOICES_Click(sender As Object, e As EventArgs) Handles BTN_INVOICES.Click
        frmInvoiceHost.Open()
    End Sub

    Private Sub BTN_INVOICE_SEARCH_Click(sender As Object, e As EventArgs) Handles BTN_INVOICE_SEARCH.Click
        FormManager.ShowSingleton(Of frmInvoiceSearch)()
    End Sub

    Private Sub BTN_PRODUCT_TRANSACTIONS_Click(sender As Object, e As EventArgs) Handles BTN_PRODUCT_TRANSACTIONS.Click
        Call New frmProductTransactions().ShowDialog()
    End Sub

    Private Sub BTN_FINANCIAL_TRANSACTION_Click(sender As Object, e As EventArgs) Handles BTN_FINANCIAL_TRANSACTION.Click
        ' Unlike frmProducts, this uses the VB default instance. A form closed after ShowDialog is
        ' hidden, not disposed, so the same instance and its state return on the next click.
        frmFinancialTransaction.ShowDialog()
    End Sub

    Private Sub BTN_INSTALLMENT_PLANS_Click(sender As Object, e As EventArgs) Handles BTN_INSTALLMENT_PLANS.Click
        frmInstallmentPlans.ShowDialog()
    End Sub

    Private Sub BTN_CATEGORY_Click(sender As Object, e As EventArgs) Handles BTN_CATEGORY.Click
        ' The lookup screens below all follow the same pattern: their default instance is shown
        ' modally, and this window waits until it closes.
        frmCategory.ShowDialog()
    End Sub

    Private Sub BTN_BRAND_Click(sender As Object, e As EventArgs) Handles BTN_BRAND.Click
        frmBrand.ShowDialog()
    End Sub

    Private Sub BTN_COLOR_Click(sender As Object, e As EventArgs) Handles BTN_COLOR.Click
        frmColor.ShowDialog()
    End Sub

    Private Sub BTN_SIZE_Click(sender As Object, e As EventArgs) Handles BTN_SIZE.Click
        frmSize.ShowDialog()
    End Sub

    Private Sub BTN_COUNTRY_Click(sender As Object, e As EventArgs) Handles BTN_COUNTRY.Click
        frmCountry.ShowDialog()
    End Sub

    Private Sub BTN_MATERIAL_Click(sender As Object, e As EventArgs) Handles BTN_MATERIAL.Click
        ' This is the last lookup screen and uses the same modal default instance, so any data
        ' left in its controls can still be there when it is opened again.
        frmMaterial.ShowDialog()
    End Sub

#End Region

End Class
