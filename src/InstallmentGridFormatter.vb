''' <summary>
''' Column headers for the instalment plan grid (frmInstallmentPlans).
''' </summary>
Public Class InstallmentGridFormatter
    ''' <summary>
    ''' Columns missing from the grid are skipped, so the call works on any result set;
    ''' CUSTOMER_CODE and STATUS_CODE remain in the grid and its data, only hidden from view.
    ''' </summary>
    Public Shared Sub ApplyPlan(grid As DataGridView)
        Dim headers As New Dictionary(Of String, String) From {
            {"INSTALLMENT_PLAN_ID", "رقم الخطة"},
            {"INVOICE_ID", "رقم الفاتورة"},
            {"CUSTOMER_NAME", "العميل"},
            {"TOTAL_AMOUNT", "إجمالي المبلغ"},
            {"PAID_AMOUNT", "المدفوع"},
            {"MONTHS_COUNT", "عدد الشهور"},
            {"START_DATE", "تاريخ البدء"},
            {"STATUS_NAME", "الحالة"},
            {"NOTES", "ملاحظات"}
        }
        For Each pair In headers
            If grid.Columns.Contains(pair.Key) Then grid.Columns(pair.Key).HeaderText = pair.Value
        Next
        ' Only the code columns are hidden; the readable name columns keep their Arabic headers
        ' above.
        For Each hidden In {"CUSTOMER_CODE", "STATUS_CODE"}
            If grid.Columns.Contains(hidden) Then grid.Columns(hidden).Visible = False
        Next
    End Sub
End Class
