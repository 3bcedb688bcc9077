' Opens or reuses the single invoice host window, switches it to the tab for the given invoice
' type and loads the invoice by id into that tab's user control. The tab positions returned by the
' mapping must match the order in which the host adds its four pages when it loads. The tab is
' selected before the load because the host's tab-change handler calls ResetForm on the control.
Option Strict On
Option Explicit On


Public Module InvoiceNavigationHelper

    ''' <summary>
    ''' Maps an invoice type to its host tab position; for example, PurchaseReturn gives 3. Any
    ''' other value gives -1, which the caller treats as an unknown type.
    ''' </summary>
    Private Function GetTabIndexByInvoiceType(invoiceType As InvoiceTypeEnum) As Integer
        Select Case invoiceType
            Case InvoiceTypeEnum.Sales
                Return 0
            Case InvoiceTypeEnum.Purchase
                Return 1
            Case InvoiceTypeEnum.SalesReturn
                Return 2
            Case InvoiceTypeEnum.PurchaseReturn
                Return 3
            Case Else
                Return -1
        End Select
    End Function

    Public Sub ShowInvoiceInHost(invoiceId As Integer, invoiceType As InvoiceTypeEnum, Optional originalInvoiceId As Integer = 0)

        ' Calling Show on a new host raises its Load event, which builds the tabs, so the pages
        ' exist before they are indexed below.
        If frmInvoiceHost.Instance Is Nothing OrElse frmInvoiceHost.Instance.IsDisposed Then
            frmInvoiceHost.Instance = New frmInvoiceHost()
            frmInvoiceHost.Instance.Show()
        Else
            frmInvoiceHost.Instance.BringToFront()
            frmInvoiceHost.Instance.Focus()
        End If

        Dim tabIndex As Integer = GetTabIndexByInvoiceType(invoiceType)
        If tabIndex = -1 Then
            MessageBox.Show("نوع الفاتورة غير معروف", "تنبيه")
            Exit Sub
        End If

        ' Select الـ Tab الجديد من النوع المناسب
        Dim targetTab As TabPage = frmInvoiceHost.Instance.Guna2TabControl1.TabPages(tabIndex)
        ' When the index actually changes, the host's handler calls ResetForm on this control, so
        ' this step must come before the invoice is loaded.
        frmInvoiceHost.Instance.Guna2TabControl1.SelectedIndex = tabIndex

        ' تحميل الفاتورة في التاب الجديد
        Dim uc = targetTab.Controls(0)

        If TypeOf uc Is UC_SaleAndReturnInvoice Then
            Dim ucSale = DirectCast(uc, UC_SaleAndReturnInvoice)
            ucSale.isOpeningForNew = False
            ucSale.TryLoadInvoiceById(invoiceId)
            ucSale.TXT_SEARCH_INVOICE_ID.Text = invoiceId.ToString()
            If invoiceType = InvoiceTypeEnum.SalesReturn Then

            End If
        End If

        If TypeOf uc Is UC_PurchaseAndReturnInvoice Then
            Dim ucPurchase = DirectCast(uc, UC_PurchaseAndReturnInvoice)
            ucPurchase.isOpeningForNew = False
            ucPurchase.TryLoadInvoiceById(invoiceId)
            ucPurchase.TXT_SEARCH_INVOICE_ID.Text = invoiceId.ToString()
            If invoiceType = InvoiceTypeEnum.PurchaseReturn Then

            End If
        End If


    End Sub

End Module
