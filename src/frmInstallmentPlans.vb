Public Class frmInstallmentPlans
    Dim viewModel As New InstallmentViewModel()
    Public Sub New()
        InitializeComponent()
        FormHelper.ApplyStandardStyle(Me, "عرض الأقساط", Nothing, Nothing)
    End Sub
    Private Sub frmInstallmentPlans_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Both lists are filled before ClearInputs, so any default selection the loaders make is
        ' reset to none.
        ComboBoxLoader.LoadCustomers(COMBO_CUSTOMER_CODE)
        ComboBoxLoader.LoadInstallMentStatus(COMBO_STATUS_CODE)
        ClearInputs()
        LoadRecentInstallmentPlans() ' تحميل خطط التقسيط بدون شروط افتراضية
        ' Styling runs after the first binding, so the grid's columns already exist.
        DataGridHelper.ApplyDefaultStyle(DataGridResult, DataGridViewAutoSizeColumnsMode.None, Nothing, Nothing, Nothing, Nothing, 35, False)
        Dim styleOptions As GridStyleOptions = InstallmentStyleFactory.GetStyleOptions()
        DataGridStylingHelper.ApplyStyling(DataGridResult, styleOptions)
    End Sub
    Private Sub LoadRecentInstallmentPlans()
        Try
            ' استخدام InstallmentSearchCriteria بدون شروط لجلب آخر خطط تقسيط
            Dim criteria As New InstallmentSearchCriteria("", "", "", "", "") With {.InvoiceId = Nothing}

            ' جلب البيانات باستخدام ViewModel
            Dim dataTable = viewModel.GetPlans(criteria)

            ' ربط البيانات بشبكة العرض DataGridResult
            DataGridResult.DataSource = dataTable

            ' تنسيق شبكة العرض لتناسب الواجهة
            InstallmentGridFormatter.ApplyPlan(DataGridResult)
        Catch ex As Exception
            ' On failure the grid keeps whatever it showed before.
            MessageBox.Show("حدث خطأ أثناء تحميل خطط التقسيط: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' A negative row index is the header row. A DBNull in any numeric or date cell below makes
    ''' Convert throw, and this handler does not catch it.
    ''' </summary>
    Private Sub DataGridResult_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridResult.CellDoubleClick
        ' التحقق من صحة الخلية
        If e.RowIndex < 0 Then Return

        ' الحصول على الصف المحدد
        Dim selectedRow As DataGridViewRow = DataGridResult.Rows(e.RowIndex)

        ' استخراج القيم من الأعمدة المطلوبة
        Dim installmentId As Integer = Convert.ToInt32(selectedRow.Cells("INSTALLMENT_PLAN_ID").Value)
        ' إنشاء كائن InstallmentModel من البيانات المحددة
        Dim selectedPlan As New InstallmentModel With {
        .InstallmentPlanId = installmentId,
        .InvoiceId = Convert.ToInt32(selectedRow.Cells("INVOICE_ID").Value),
        .CustomerName = selectedRow.Cells("CUSTOMER_NAME").Value.ToString(),
        .TotalAmount = Convert.ToDecimal(selectedRow.Cells("TOTAL_AMOUNT").Value),
        .PaidAmount = Convert.ToDecimal(selectedRow.Cells("PAID_AMOUNT").Value),
        .StartDate = Convert.ToDateTime(selectedRow.Cells("START_DATE").Value),
        .MonthsCount = Convert.ToInt32(selectedRow.Cells("MONTHS_COUNT").Value)
    }

        ' فتح نموذج frmInstallmentDetails مع تمرير كائن InstallmentModel
        Using detailsForm As New frmInstallmentDetails(installmentId, selectedPlan)
            ' ShowDialog blocks until the details window closes, so the reload below sees its changes.
            ' The reload uses empty criteria, so any search filters on screen are not reapplied.
            detailsForm.ShowDialog()
        End Using

        ' تحديث DataGridResult بعد إغلاق نموذج frmInstallmentDetails لعرض التغييرات
        LoadRecentInstallmentPlans()
    End Sub


    Private Sub BTN_SEARCH_Click(sender As Object, e As EventArgs) Handles BTN_SEARCH.Click
        ' تحديد تواريخ البحث بناءً على حالة ToggleSwitch
        Dim startDate As String = If(ToggleSwitch.Checked, START_DATE.Value.ToString("yyyy-MM-dd"), "")
        ' Dates are sent only while the toggle is on, as yyyy-MM-dd text. An empty string means no
        ' date filter.
        Dim endDate As String = If(ToggleSwitch.Checked, END_DATE.Value.ToString("yyyy-MM-dd"), "")

        ' إنشاء كائن InstallmentSearchCriteria مع جميع المعايير
        Dim criteria As New InstallmentSearchCriteria("", "", "", "", "") With {
        .CustomerCode = CStr(Mcontrol.ChkLike(COMBO_CUSTOMER_CODE)),
        .FromDate = startDate,
        .ToDate = endDate,
        .StatusCode = CStr(Mcontrol.ChkLike(COMBO_STATUS_CODE)),
        .InvoiceId = TXT_INVOICE_ID.Text
    }

        ' استدعاء GetPlans من الفيوموديل مع تمرير المعايير
        Dim dataTable As DataTable = viewModel.GetPlans(criteria)

        ' عرض البيانات المستخرجة في DataGridView
        DataGridResult.DataSource = dataTable
    End Sub

    Private Sub ToggleSwitch_CheckedChanged(sender As Object, e As EventArgs) Handles ToggleSwitch.CheckedChanged
        ToggleSwitchEnableDate(ToggleSwitch.Checked)
    End Sub
    Private Sub ToggleSwitchEnableDate(ByVal isEnable As Boolean)
        GroupBoxDate.Enabled = isEnable
    End Sub
    Private Sub ClearInputs()
        COMBO_CUSTOMER_CODE.SelectedIndex = -1
        COMBO_STATUS_CODE.SelectedIndex = -1
        TXT_INVOICE_ID.Clear()
        ' Both pickers reset to now, so turning the toggle on starts with a one-day range.
        START_DATE.Value = DateTime.Now
        END_DATE.Value = DateTime.Now
        ToggleSwitchEnableDate(False)
        ' Disables the date group directly, because setting Checked to the value it already has
        ' need not raise CheckedChanged.
        ToggleSwitch.Checked = False
    End Sub

    Private Sub BTN_CLEAN_Click(sender As Object, e As EventArgs) Handles BTN_CLEAN.Click
        ClearInputs()
    End Sub
End Class
