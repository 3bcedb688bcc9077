' Hosts the four invoice editors as tabs of one window, kept in a shared property so that callers
' reuse an open window instead of creating another. On load the tabs are built in a fixed order:
' Sales, Purchase, Sales Return, Purchase Return. The navigation helper relies on that order for
' its indices, and each page holds one docked user control. Switching tabs calls ResetForm on the
' newly shown control.
Imports Guna.UI2.WinForms

Public Class frmInvoiceHost

    ''' <summary>
    ''' A value of Nothing and a disposed form both mean there is no usable window, and Open and the
    ''' navigation helper then create a new one.
    ''' </summary>
    Public Shared Property Instance As frmInvoiceHost = Nothing

    Public Shared Sub Open(Optional bringToFront As Boolean = True)
        If Instance Is Nothing OrElse Instance.IsDisposed Then
            Instance = New frmInvoiceHost()
            Instance.Show()
        ElseIf bringToFront Then
            Instance.BringToFront()
            Instance.Focus()
        End If
    End Sub

    Public Sub New()
        InitializeComponent()
        FormHelper.ApplyStandardStyle(Me, "الفواتير", Nothing, Nothing)

    End Sub


    Private Sub frmInvoiceHost_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Clearing first drops any pages from the designer, so positions 0 to 3 hold only the
        ' pages added here.
        Guna2TabControl1.TabPages.Clear()

        Dim tabSales As New TabPage("فاتورة مبيعات")
        Dim ucSales = New UC_SaleAndReturnInvoice(InvoiceTypeEnum.Sales) With {.Dock = DockStyle.Fill}
        tabSales.Controls.Add(ucSales)
        Guna2TabControl1.TabPages.Add(tabSales)

        Dim tabPurchase As New TabPage("فاتورة مشتريات")
        Dim ucPurchase = New UC_PurchaseAndReturnInvoice(InvoiceTypeEnum.Purchase) With {.Dock = DockStyle.Fill}
        tabPurchase.Controls.Add(ucPurchase)
        Guna2TabControl1.TabPages.Add(tabPurchase)

        Dim tabSalesReturn As New TabPage("مرتجع مبيعات")
        Dim ucSalesReturn = New UC_SaleAndReturnInvoice(InvoiceTypeEnum.SalesReturn) With {.Dock = DockStyle.Fill}
        tabSalesReturn.Controls.Add(ucSalesReturn)
        Guna2TabControl1.TabPages.Add(tabSalesReturn)

        Dim tabPurchaseReturn As New TabPage("مرتجع مشتريات")
        Dim ucPurchaseReturn = New UC_PurchaseAndReturnInvoice(InvoiceTypeEnum.PurchaseReturn) With {.Dock = DockStyle.Fill}
        tabPurchaseReturn.Controls.Add(ucPurchaseReturn)
        Guna2TabControl1.TabPages.Add(tabPurchaseReturn)

    End Sub
    Private Sub Guna2TabControl1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Guna2TabControl1.SelectedIndexChanged
        Dim selectedPage = Guna2TabControl1.SelectedTab
        If selectedPage Is Nothing OrElse selectedPage.Controls.Count = 0 Then Exit Sub

        ' Each page built on load holds a single control, so the first control is the invoice
        ' editor.
        Dim uc = selectedPage.Controls(0)

        ' لو فيه مبيعات أو مرتجع مبيعات
        If TypeOf uc Is UC_SaleAndReturnInvoice Then
            Dim ucSale = DirectCast(uc, UC_SaleAndReturnInvoice)
            ucSale.ResetForm(True)
        ElseIf TypeOf uc Is UC_PurchaseAndReturnInvoice Then
            Dim ucPurchase = DirectCast(uc, UC_PurchaseAndReturnInvoice)
            ucPurchase.ResetForm(True)
        Else
            ' أي UserControl آخر
        End If
    End Sub
End Class
