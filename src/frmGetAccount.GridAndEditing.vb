' Lists accounts in a filterable grid and lets the user add, edit, delete or print them, or pick
' one for another form. On load the form fills the type and store combos, binds the grid to
' accountVM.View, and wires the search box and the two filter combos to ApplyFiltersFromUI. That
' method turns each "All" entry (-1) into a null filter, passes search, store and type to
' accountVM.ApplyFilters, and refreshes the totals. A grid double-click copies the row into shared
' selected* fields, and TEMP_GET_ACCOUNT then decides whether the account goes to frmTransaction,
' to frmTransactionQuary or into the edit panel. Add, update and delete go through accountVM and
' then LoadAccounts, which refreshes the data, re-points accountsTable (read by printing and
' sorting) and reapplies the filters.
Partial Public Class frmGetAccount
    Inherits Form


#Region "Variables"
    Private accountVM As New AccountViewModel
    Private accountDetails As New DataTable
    ''' <summary>
    ''' While True, AnyFilterChanged returns at once, so loading the filter combos during Load does
    ''' not run filters against half-built data.
    ''' </summary>
    Private _isInit As Boolean = False

    Public Sub New()
        InitializeComponent()
        ApplyStandardStyle(Me, "الحسابات")
    End Sub

    Private Sub frmGetAccount_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ApplyStandardStyle(Me, "الحسابات")
        ' Raised before the combos are filled, because filling them fires SelectedIndexChanged on
        ' the filter combos.
        _isInit = True
        ComboBoxLoader.LoadAccountTypes(COMBO_ACCOUNT_TYPE)
        LoadAccountTypesWithAll(COMBO_ACCOUNT_TYPE_FILTER)
        ComboBoxLoader.LoadStores(COMBO_STORE_CODE)
        LoadStoresWithAll(COMBO_STORE_CODE_FILTER)
        accountVM.InitializeAccounts()
        ' accountsTable is the table printed by BTN_PRINT and re-sorted by DataGridResult_Sorted,
        ' so it must follow the view-model's table.
        accountsTable = accountVM.AccountTable

        ' ربط البيانات مع الـ DataGridView من خلال DataView
        DataGridResult.DataSource = accountVM.View

        ' الربط بحدث DataBindingComplete
        AddHandler DataGridResult.DataBindingComplete, AddressOf DataGridResult_DataBindingComplete

        ' All three filter controls share one handler, so any change reapplies search, store and
        ' type together.
        AddHandler TXT_SEARCH.TextChanged, AddressOf AnyFilterChanged
        AddHandler COMBO_STORE_CODE_FILTER.SelectedIndexChanged, AddressOf AnyFilterChanged
        AddHandler COMBO_ACCOUNT_TYPE_FILTER.SelectedIndexChanged, AddressOf AnyFilterChanged


        ' Filtering is re-enabled only after every handler is attached; the explicit call then
        ' runs the first filter pass and fills the totals once.
        _isInit = False
        ApplyFiltersFromUI()

        ' Restricts the monthly limit box to decimal keystrokes and reformats it as currency on
        ' leaving; the direct call formats the initial text the same way.
        AddHandler TXT_MONTHLY_LIMIT.KeyPress, New KeyPressEventHandler(AddressOf NumberTextBoxHelper.ValidateDecimalInput)
        AddHandler TXT_MONTHLY_LIMIT.Leave, New EventHandler(AddressOf NumberTextBoxHelper.FormatCurrencyInput)
        NumberTextBoxHelper.FormatCurrencyInput(TXT_MONTHLY_LIMIT, Nothing)


        TXT_SEARCH.Focus()

        ' The add/edit panel starts visible only when TEMP_GET_ACCOUNT is 0.
        If TEMP_GET_ACCOUNT = 0 Then
            PANAL_ADD.Visible = True
        End If

        ' Non-admins cannot toggle the totals mask; admins get their last choice from
        ' My.Settings.CHK_SHOW_DATA and fresh totals.
        If currentUser.IsAdmin = False Then
            ToggleSwitch.Enabled = False
        Else
            ToggleSwitch.Checked = My.Settings.CHK_SHOW_DATA
            UpdateCalculations()
        End If
        ' Resets the edit panel to its defaults, which also resets the filters and reapplies them.
        ClearInputs()
        TXT_PHONE_SENDER_REPORT.Text = My.Settings.SystemPhone

    End Sub

    ' حدث لضبط العرض بعد ربط البيانات
    Private Sub DataGridResult_DataBindingComplete(sender As Object, e As DataGridViewBindingCompleteEventArgs) Handles DataGridResult.DataBindingComplete
        ' ضبط عناوين الأعمدة بعد ربط البيانات الجديدة
        SafeUpdateGridHeaders()
    End Sub

    ' دالة لتحديث العناوين للأعمدة بطريقة آمنة
    Private Sub SafeUpdateGridHeaders()
        ' التحقق من وجود الأعمدة في DataTable أو DataView
        Dim columns As DataGridViewColumnCollection = DataGridResult.Columns

        ' DataBindingComplete can fire before any columns are generated; leaving early avoids
        ' indexing an empty collection.
        If columns Is Nothing OrElse columns.Count = 0 Then Exit Sub ' التأكد من وجود الأعمدة

        ' تعريف الدوال كـ Action
        Dim setHeader As Action(Of String, String) =
        Sub(columnName, headerText)
            ' Each header and hide call is skipped when the bound source lacks that column, so
            ' this works with any column subset, unlike UpdateGridHeaders.
            If columns.Contains(columnName) Then
                columns(columnName).HeaderText = headerText
            End If
        End Sub

        Dim hideColumn As Action(Of String) =
        Sub(columnName)
            If columns.Contains(columnName) Then
                columns(columnName).Visible = False
            End If
        End Sub

        ' تعيين العناوين للأعمدة إذا كانت موجودة
        setHeader("ACCOUNT_CODE", "كود الحساب")
        setHeader("ACCOUNT_NAME", "اسم الحساب")
        setHeader("CURRENT_BALANCE", "الرصيد الحالي")
        setHeader("MONTHLY_LIMIT", "الليمت الشهري")
        setHeader("BASIC_MONTHLY_LIMIT", "المبلغ المتبقي الاساسي")
        setHeader("DAILY_LIMIT", "الليميت اليومي")
        setHeader("BASIC_DAILY_LIMIT", "الليميت اليومي الاساسي")
        setHeader("RENEW_DATE", "آخر مكالمه")
        setHeader("NOTES", "ملاحظات")
        setHeader("STORE_NAME", "المتجر")

        ' إخفاء الأعمدة إذا كانت موجودة
        hideColumn("ACCOUNT_CODE")
        ' RENEW_DATE visibility follows the checkbox on every rebind, which also covers toggles
        ' made while the grid had no rows.
        If columns.Contains("RENEW_DATE") Then
            ' اجعل العمود RENEW_DATE مرئيًا فقط إذا كان CHK_RENEW_DATE محددًا
            columns("RENEW_DATE").Visible = CHK_RENEW_DATE.Checked
        End If

        hideColumn("IS_CASH_ACCOUNT")
        hideColumn("BASIC_DAILY_LIMIT")
        hideColumn("ACCOUNT_TYPE_CODE")
        hideColumn("PROFIT_PERCENTAGE")
        hideColumn("BASIC_MONTHLY_LIMIT")
        hideColumn("PROFIT_TYPE_CODE")
        hideColumn("ACCOUNT_OUT_FEE")
        hideColumn("IS_ACTIVE")
        hideColumn("IS_VIRTUAL")
        hideColumn("STORE_CODE")

        ' With only one store in the combo, the store name column tells the user nothing, so it is
        ' hidden.
        If COMBO_STORE_CODE IsNot Nothing AndAlso COMBO_STORE_CODE.Items IsNot Nothing AndAlso COMBO_STORE_CODE.Items.Count = 1 Then
            ' اخفاء عمود STORE_NAME إذا كان هناك خيار واحد فقط
            hideColumn("STORE_NAME")
        End If

        With DataGridResult
            .CellBorderStyle = DataGridViewCellBorderStyle.Single ' تعيين نمط الحدود لخلايا الشبكة

            .Font = New Font("Arial", 10, FontStyle.Bold)
            .GridColor = Color.Black ' تعيين لون حدود الشبكة
            .EnableHeadersVisualStyles = False ' تعطيل الأنماط المرئية للعناوين
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill ' ضبط الأعمدة لتأخذ العرض المتاح بشكل متساوٍ
            ' تحديد ارتفاع الصفوف
            .RowTemplate.Height = 35
        End With
    End Sub

    Private Sub frmGetAccount_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then Me.Close()
    End Sub

#End Region


#Region "DataGridView Setup"
    ''' <summary>
    ''' Builds the accountDetails schema only on the first call (no columns yet), so repeated calls
    ''' never add duplicate columns, then binds it and applies the headers.
    ''' </summary>
    Private Sub InitializeDataGridView()

        If accountDetails.Columns.Count = 0 Then
            accountDetails.Columns.Add("ACCOUNT_CODE", GetType(String))
            accountDetails.Columns.Add("ACCOUNT_TYPE_CODE", GetType(String))
            accountDetails.Columns.Add("ACCOUNT_NAME", GetType(String))
            accountDetails.Columns.Add("PROFIT_PERCENTAGE", GetType(Double))
            accountDetails.Columns.Add("CURRENT_BALANCE", GetType(Double))
            accountDetails.Columns.Add("DAILY_LIMIT", GetType(Double))
            accountDetails.Columns.Add("BASIC_DAILY_LIMIT", GetType(Double))
            accountDetails.Columns.Add("MONTHLY_LIMIT", GetType(Double))
            accountDetails.Columns.Add("BASIC_MONTHLY_LIMIT", GetType(Double))
            accountDetails.Columns.Add("IS_CASH_ACCOUNT", GetType(Boolean))
            accountDetails.Columns.Add("RENEW_DATE", GetType(String))
            accountDetails.Columns.Add("PROFIT_TYPE_CODE", GetType(String))
            accountDetails.Columns.Add("ACCOUNT_OUT_FEE", GetType(String))
            accountDetails.Columns.Add("NOTES", GetType(String))
            accountDetails.Columns.Add("IS_VIRTUAL", GetType(Boolean))
            accountDetails.Columns.Add("IS_ACTIVE", GetType(Boolean))
            accountDetails.Columns.Add("STORE_CODE", GetType(String))
            accountDetails.Columns.Add("STORE_NAME", GetType(String))

        End If

        DataGridResult.DataSource = accountDetails

        ' تعديل عناوين الأعمدة
        UpdateGridHeaders()
    End Sub

    ''' <summary>
    ''' Indexes every column by name without checking, so the bound source must contain all of these
    ''' columns or this throws; SafeUpdateGridHeaders is the checked form.
    ''' </summary>
    Private Sub UpdateGridHeaders()

        ' ضبط عناوين الأعمدة
        With DataGridResult
            .Columns("ACCOUNT_CODE").HeaderText = "كود الحساب"
            .Columns("ACCOUNT_NAME").HeaderText = "اسم الحساب"
            .Columns("CURRENT_BALANCE").HeaderText = "الرصيد الحالي"
            .Columns("MONTHLY_LIMIT").HeaderText = "الليمت الشهري"
            .Columns("BASIC_MONTHLY_LIMIT").HeaderText = "المبلغ المتبقي الاساسي"
            .Columns("IS_CASH_ACCOUNT").HeaderText = "حساب نقدي"
            .Columns("DAILY_LIMIT").HeaderText = "الليميت اليومي"
            .Columns("BASIC_DAILY_LIMIT").HeaderText = "الليميت اليومي الاساسي"
            .Columns("RENEW_DATE").HeaderText = "آخر مكالمه"
            .Columns("NOTES").HeaderText = "ملاحظات"
            .Columns("STORE_NAME").HeaderText = "المتجر"

            .Columns("ACCOUNT_CODE").Visible = False
            ' اجعل العمود RENEW_DATE مرئيًا فقط إذا كان CHK_RENEW_DATE محددًا
            .Columns("RENEW_DATE").Visible = CHK_RENEW_DATE.Checked
            .Columns("IS_CASH_ACCOUNT").Visible = False
            .Columns("BASIC_DAILY_LIMIT").Visible = False
            .Columns("ACCOUNT_TYPE_CODE").Visible = False
            .Columns("PROFIT_PERCENTAGE").Visible = False
            .Columns("BASIC_MONTHLY_LIMIT").Visible = False
            .Columns("PROFIT_TYPE_CODE").Visible = False
            .Columns("ACCOUNT_OUT_FEE").Visible = False
            .Columns("IS_ACTIVE").Visible = False
            .Columns("IS_VIRTUAL").Visible = False
            ' Same single-store rule as SafeUpdateGridHeaders.
            If COMBO_STORE_CODE.Items.Count = 1 Then
                .Columns("STORE_NAME").Visible = False
            End If
            .Columns("STORE_CODE").Visible = False

            .CellBorderStyle = DataGridViewCellBorderStyle.Single ' تعيين نمط الحدود لخلايا الشبكة

            .Font = New Font("Arial", 10, FontStyle.Bold)
            .GridColor = Color.Black ' تعيين لون حدود الشبكة
            .EnableHeadersVisualStyles = False ' تعطيل الأنماط المرئية للعناوين
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill ' ضبط الأعمدة لتأخذ العرض المتاح بشكل متساوٍ
            ' تحديد ارتفاع الصفوف
            .RowTemplate.Height = 35

        End With


    End Sub

#End Region

#Region "Form Logic"

    ''' <summary>
    ''' The new-account defaults are 200000 monthly and 60000 daily; active is checked, cash and
    ''' virtual are not.
    ''' </summary>
    Private Sub ClearInputs()
        TXT_ACCOUNT_NAME.Clear()
        TXT_MONTHLY_LIMIT.Text = "200000"
        TXT_DAILY_LIMIT.Text = "60000"
        TXT_ACCOUNT_NAME.Focus()
        CHK_IS_CASH_ACCOUNT.Checked = False
        CHK_IS_VIRTUAL.Checked = False
        CHK_IS_ACTIVE.Checked = True
        TXT_NOTES.Text = ""
        TXT_RENEW_DATE.Text = ""

        UpdateCalculations()
        ' Selecting -1 picks the inserted "All" row; the filter combos are checked for a
        ' DataSource first because before binding there is no -1 value to select.
        If COMBO_STORE_CODE_FILTER.DataSource IsNot Nothing Then
            COMBO_STORE_CODE_FILTER.SelectedValue = -1
        End If

        If COMBO_ACCOUNT_TYPE_FILTER.DataSource IsNot Nothing Then
            COMBO_ACCOUNT_TYPE_FILTER.SelectedValue = -1
        End If

        TXT_SEARCH.Clear()


        ' The filter resets above can each fire AnyFilterChanged; this final call makes sure the
        ' grid and totals reflect the cleared state even if none of them did.
        ApplyFiltersFromUI()


    End Sub

    Private Sub TXT_SEARCH_TextChanged(sender As Object, e As EventArgs) Handles TXT_SEARCH.TextChanged
        AnyFilterChanged(sender, e)
    End Sub

    ''' <summary>
    ''' Any view bound here must carry every column UpdateGridHeaders names.
    ''' </summary>
    Private Sub BindGrid(dataView As DataView)
        If dataView IsNot Nothing Then
            DataGridResult.DataSource = dataView
            UpdateGridHeaders()
        End If
    End Sub


#End Region

#Region "Button Clicks"

    Private Sub BTN_CLOSE_Click(sender As Object, e As EventArgs) Handles BTN_CLOSE.Click
        Me.Close()
    End Sub

    Private Sub BTN_UPDATE_Click(sender As Object, e As EventArgs) Handles BTN_UPDATE.Click
        UpdateAccount()
    End Sub

    Private Sub BTN_DELETE_Click(sender As Object, e As EventArgs) Handles BTN_DELETE.Click
        DeleteAccount()
        ToggleEditMode(False)
        ClearInputs()
    End Sub

    Private Sub BTN_CANCEL_Click(sender As Object, e As EventArgs) Handles BTN_CANCEL.Click
        ToggleEditMode(False)
        ClearInputs()
    End Sub

    Private Sub BTN_ADD_Click(sender As Object, e As EventArgs) Handles BTN_ADD.Click
        AddNewAccount()
    End Sub

    Private Sub DataGridResult_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridResult.CellDoubleClick
        ' Header-row double-clicks give a negative row index and are ignored.
        If e.RowIndex < 0 Then Return
        Dim row As DataGridViewRow = DataGridResult.Rows(e.RowIndex)
        HandleAccountSelection(row)
    End Sub

    Private Sub HandleAccountSelection(row As DataGridViewRow)
        ' These cells are converted without DBNull checks, except NOTES, so every other read
        ' column must hold a value or the conversion throws.
        selectedAccountCode = row.Cells("ACCOUNT_CODE").Value.ToString()
        selectedAccountTypeCode = CInt(row.Cells("ACCOUNT_TYPE_CODE").Value.ToString())
        selectedAccountName = row.Cells("ACCOUNT_NAME").Value.ToString()
        selectedCurrentBalance = CDec(row.Cells("CURRENT_BALANCE").Value.ToString())

        selectedMonthlyLimit = row.Cells("MONTHLY_LIMIT").Value.ToString()
        ' selectedDailyLimit is read from BASIC_DAILY_LIMIT, so the edit panel shows the basic
        ' daily limit, not the current DAILY_LIMIT.
        selectedDailyLimit = row.Cells("BASIC_DAILY_LIMIT").Value.ToString()
        selectedBasicMonthlyLimit = row.Cells("BASIC_MONTHLY_LIMIT").Value.ToString()
        ProfitPercentage = CDbl(row.Cells("PROFIT_PERCENTAGE").Value)
        selectedIsCashAccount = CBool(row.Cells("IS_CASH_ACCOUNT").Value)
        selectedRenewDate = CStr(row.Cells("RENEW_DATE").Value)

        selectedNotes = If(IsDBNull(row.Cells("NOTES").Value), "", row.Cells("NOTES").Value.ToString())
        selectedIsVirtual = CBool(row.Cells("IS_VIRTUAL").Value)
        selectedIsActive = CBool(row.Cells("IS_ACTIVE").Value)

        ' TEMP_GET_ACCOUNT sets what a pick means: 1 fills frmTransaction's COMBO_ACCOUNT and
        ' calls RefreshAccount(False), 2 fills COMBO_ACCOUNT_FROM_OUT with RefreshAccount(True), 3
        ' fills frmTransactionQuary's account combo, and all three then close this form; 0 loads
        ' the row for editing.
        Select Case TEMP_GET_ACCOUNT
            Case 1
                Dim form = FormManager.ShowSingleton(Of frmTransaction)()
                form.COMBO_ACCOUNT.SelectedValue = selectedAccountCode
                form.RefreshAccount(False)
                Me.Close()
            Case 2
                Dim form = FormManager.ShowSingleton(Of frmTransaction)()
                form.COMBO_ACCOUNT_FROM_OUT.SelectedValue = selectedAccountCode
                form.RefreshAccount(True)
                Me.Close()
            Case 3
                Dim form = FormManager.ShowSingleton(Of frmTransactionQuary)()
                form.COMBO_ACCOUNT.SelectedValue = selectedAccountCode
                Me.Close()
            Case 0
                ToggleEditMode(True)
                ' تعبئة الحقول بناءً على الحساب المحدد
                TXT_ACCOUNT_NAME.Text = selectedAccountName
                ' The monthly box gets the basic monthly limit rather than MONTHLY_LIMIT, matching
                ' what UpdateAccount writes back as monthlyLimit.
                TXT_MONTHLY_LIMIT.Text = selectedBasicMonthlyLimit
                TXT_DAILY_LIMIT.Text = selectedDailyLimit
                COMBO_ACCOUNT_TYPE.SelectedValue = selectedAccountTypeCode
                CHK_IS_CASH_ACCOUNT.Checked = selectedIsCashAccount
                TXT_RENEW_DATE.Text = selectedRenewDate
                TXT_NOTES.Text = selectedNotes
                CHK_IS_VIRTUAL.Checked = selectedIsVirtual
                CHK_IS_ACTIVE.Checked = selectedIsActive
                COMBO_STORE_CODE.SelectedValue = row.Cells("STORE_CODE").Value.ToString()
            Case Else
                Call MessageBox.Show("غير معروف")
        End Select

    End Sub

    Private Sub DataGridResult_CellFormatting(sender As Object, e As DataGridViewCellFormattingEventArgs) Handles DataGridResult.CellFormatting
        ' Per-cell display formatting is left to the view-model, which gets the grid so it can
        ' inspect the row.
        accountVM.FormatCell(e, DataGridResult)
    End Sub

    ''' <summary>
    ''' Edit mode swaps Add for Update, Cancel and Delete; the buttons act on the selected* values
    ''' of the last double-clicked row.
    ''' </summary>
    Private Sub ToggleEditMode(isEditMode As Boolean)
        BTN_ADD.Visible = Not isEditMode
        BTN_UPDATE.Visible = isEditMode
        BTN_CANCEL.Visible = isEditMode
        BTN_DELETE.Visible = isEditMode
        TXT_ACCOUNT_NAME.Focus()
    End Sub

#End Region


    ''' <summary>
    ''' Any failure in the refresh or filter pass is caught and shown, so the form stays open with
    ''' its previous data.
    ''' </summary>
    Private Sub LoadAccounts()
        Try
            ' تحديث البيانات في الـ ViewModel
            accountVM.RefreshAccounts()

            ' 2. تحديث accountsTable بالجدول المعاد تعيينه
            accountsTable = accountVM.AccountTable

            ' Reapplies the current search and filter choices to the refreshed data and recomputes
            ' the totals.
            ApplyFiltersFromUI()


        Catch ex As Exception
            MessageHelper.ShowError("خطأ أثناء تحميل البيانات:  " & ex.Message, "خطأ")
        End Try
    End Sub

    Private Sub BTN_ExpandCollapse_Click(sender As Object, e As EventArgs) Handles BTN_ExpandCollapse.Click
        ' The add and print panels are never shown together; opening one hides the other.
        PANAL_ADD.Visible = Not PANAL_ADD.Visible
        PANAL_PRINT.Visible = False
    End Sub


    Private Sub frmGetAccount_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        MyBase.Dispose()
    End Sub


    Private Sub CHK_RENEW_DATE_CheckedChanged(sender As Object, e As EventArgs) Handles CHK_RENEW_DATE.CheckedChanged
        ' إذا كان الجريد يحتوي على أي صفوف
        If DataGridResult.RowCount > 0 Then
            DataGridResult.Columns("RENEW_DATE").Visible = CHK_RENEW_DATE.Checked
        End If
    End Sub

    Private Sub BTN_ExpandCollapseSearchAndPrint_Click(sender As Object, e As EventArgs) Handles BTN_ExpandCollapseSearchAndPrint.Click
        PANAL_PRINT.Visible = Not PANAL_PRINT.Visible
        PANAL_ADD.Visible = False
    End Sub

    Private Sub BTN_PRINT_Click(sender As Object, e As EventArgs) Handles BTN_PRINT.Click

        ' طباعة البيانات في الجدول
        If DataGridResult.RowCount > 0 Then

            Dim reportName As String = "rptAccounts"
            Dim reportPath As String = ReportConstants.GetReportPath(reportName)
            ' The report gets the current user's name as its PRINT_BY value and the table under
            ' the dataset name ACCOUNT_DATA.
            Dim printBy As New Dictionary(Of String, String) From {
                {"PRINT_BY", currentUser.UserName}
                }

            Dim frmReportViewer As New frmReportViewer()
            frmReportViewer.ShowReport(reportPath, "ACCOUNT_DATA", accountsTable, printBy)
            ' Shown modally, so this form waits until the report viewer closes.
            frmReportViewer.ShowDialog()


        Else
            MessageHelper.ShowWarning("لا يوجد بيانات لطباعتها!", "تنبيه")
        End If
    End Sub

    Private Sub ToggleSwitch_CheckedChanged(sender As Object, e As EventArgs) Handles ToggleSwitch.CheckedChanged
        ToggleSwitchShow(ToggleSwitch.Checked)
    End Sub

    Private Sub ToggleSwitchShow(isEnable As Boolean)
        ' Checked shows the three money totals; unchecked masks them with '*'. The count in
        ' TXT_TOTAL is never masked.
        Dim visibilityFlag As String = If(isEnable, "", "*")
        TXT_TOTAL_CASH.PasswordChar = visibilityFlag
        TXT_TOTAL_RASED.PasswordChar = visibilityFlag
        TXT_TOTAL_ALL.PasswordChar = visibilityFlag
    End Sub

    Private Sub RENEW_DATE_BR_ValueChanged(sender As Object, e As EventArgs) Handles RENEW_DATE_BR.ValueChanged
        ' Copies the picked date into the renew-date text box in yyyy/MM/dd form, which is the
        ' string saved as renewDate.
        TXT_RENEW_DATE.Text = DateTime.Parse(RENEW_DATE_BR.Value).ToString("yyyy/MM/dd")
    End Sub

#Region "CRUD Operations"

    Private Sub AddNewAccount()
        Try
            ' إعداد القيم لإنشاء حساب جديد
            Dim accountName As String = TXT_ACCOUNT_NAME.Text
            Dim accountTypeCode As Integer? = COMBO_ACCOUNT_TYPE.SelectedValue
            ' Convert.ToDecimal throws on empty or non-numeric text; the outer Try turns that into
            ' an error message, and nothing is saved.
            Dim monthlyLimit As Decimal = Convert.ToDecimal(TXT_MONTHLY_LIMIT.Text)
            Dim dailyLimit As Decimal = Convert.ToDecimal(TXT_DAILY_LIMIT.Text)
            Dim isCashAccount As Boolean = CHK_IS_CASH_ACCOUNT.Checked
            Dim isActive As Boolean = CHK_IS_ACTIVE.Checked
            Dim isVirtual As Boolean = CHK_IS_VIRTUAL.Checked

            ' إنشاء كائن الحساب
            Dim newAccount As New Account With {
                .accountName = accountName,
                .accountTypeCode = accountTypeCode,
                .monthlyLimit = monthlyLimit,
                .isCashAccount = isCashAccount,
                .renewDate = TXT_RENEW_DATE.Text,
                .notes = TXT_NOTES.Text,
                .isVirtual = isVirtual,
                .isActive = isActive,
                .dailyLimit = Convert.ToInt32(dailyLimit),
                .storeCode = COMBO_STORE_CODE.SelectedValue
            }

            ' التحقق من صحة المدخلات باستخدام دالة ValidateInputs من ViewModel
            If Not accountVM.ValidateInputs(accountName, accountTypeCode, monthlyLimit) Then
                MessageHelper.ShowWarning("يرجى إدخال جميع البيانات المطلوبة.", "تنبيه")
                Exit Sub
            End If

            ' إضافة الحساب عبر ViewModel والحصول على النتيجة
            Dim result As Integer = accountVM.AddAccount(newAccount)

            ' A result of -1 from AddAccount marks a duplicate; the inputs are kept so the user
            ' can correct them.
            If result = -1 Then
                MessageHelper.ShowWarning("الحساب موجود بالفعل.", "تنبيه")
                Exit Sub
            End If

            ' مسح الحقائت
            ClearInputs()


            ' في حال كان الكود مضاف من خلال عمليه من الشاشه الاخري
            If TEMP_GET_ACCOUNT = 1 Or TEMP_GET_ACCOUNT = 2 Then
                Dim form = FormManager.ShowSingleton(Of frmTransaction)()

                ComboBoxLoader.LoadAccounts(form.COMBO_ACCOUNT)
                ComboBoxLoader.LoadAccounts(form.COMBO_ACCOUNT_FROM_OUT)
            End If


            ' إعادة تحميل الحسابات
            LoadAccounts()
            ' عرض رسالة النجاح
            MessageHelper.ShowSuccess("تمت إضافة الحساب بنجاح.", "عملية ناجحه")

        Catch ex As Exception
            MessageHelper.ShowError("حدث خطأ: " & ex.Message, "خطأ")
        End Try
    End Sub

    ''' <summary>
    ''' Saves the edit-panel values under selectedAccountCode, which comes from the last
    ''' double-clicked row. Edit mode and the inputs are reset only on success, so after an error
    ''' the user can retry.
    ''' </summary>
    Private Sub UpdateAccount()
        Try
            ' إعداد القيم لتحديث الحساب
            Dim accountName As String = TXT_ACCOUNT_NAME.Text
            Dim accountTypeCode As Integer? = COMBO_ACCOUNT_TYPE.SelectedValue
            ' As in AddNewAccount, bad numeric text throws here and is reported by the Catch, so
            ' the validation below is never reached.
            Dim monthlyLimit As Decimal = Convert.ToDecimal(TXT_MONTHLY_LIMIT.Text)
            Dim dailyLimit As Decimal = Convert.ToDecimal(TXT_DAILY_LIMIT.Text)
            Dim isCashAccount As Boolean = CHK_IS_CASH_ACCOUNT.Checked
            Dim isActive As Boolean = CHK_IS_ACTIVE.Checked
            Dim isVirtual As Boolean = CHK_IS_VIRTUAL.Checked

            ' التحقق من صحة المدخلات
            If Not accountVM.ValidateInputs(accountName, accountTypeCode, monthlyLimit) Then
                MessageHelper.ShowWarning("يرجى إدخال جميع البيانات المطلوبة.", "تنبيه")
                Exit Sub
            End If

            ' إنشاء كائن الحساب المحدث
            Dim updatedAccount As New Account With {
                .accountCode = selectedAccountCode,
                .accountName = accountName,
                .accountTypeCode = accountTypeCode,
                .monthlyLimit = monthlyLimit,
                .isCashAccount = isCashAccount,
                .renewDate = TXT_RENEW_DATE.Text,
                .notes = TXT_NOTES.Text,
                .isVirtual = isVirtual,
                .isActive = isActive,
                .dailyLimit = Convert.ToInt32(dailyLimit),
                .storeCode = COMBO_STORE_CODE.SelectedValue
            }

            ' تحديث الحساب من خلال ViewModel
            accountVM.UpdateAccount(updatedAccount)

            ' إعادة تحميل الحسابات
            LoadAccounts()

            ' عرض رسالة نجاح
            MessageHelper.ShowSuccess("تم تعديل الحساب بنجاح.", "عملية ناجحه")
            ToggleEditMode(False)
            ClearInputs()
        Catch ex As Exception
            ' عرض رسالة خطأ في حالة حدوث مشكلة
            MessageHelper.ShowError("حدث خطأ أثناء تعديل الحساب: " & ex.Message, "خطأ")
        End Try
    End Sub

    Private Sub DeleteAccount()
        Try


            ' عرض مربع حوار التأكيد
            Dim result As DialogResult = MessageBox.Show("هل أنت متأكد من أنك تريد حذف الحساب رقم " & selectedAccountName & "؟" & vbCrLf &
                                                             "لا يمكن التراجع عن هذه العملية.",
                                                             "تحذير",
                                                             MessageBoxButtons.YesNo,
                                                             MessageBoxIcon.Warning)

            ' التحقق من رد المستخدم
            If result = DialogResult.Yes Then

                ' تنفيذ عملية الحذف
                accountVM.DeleteAccount(selectedAccountCode)


                ' إعادة تحميل الحسابات
                LoadAccounts()

                ' رسالة نجاح
                MessageHelper.ShowSuccess("تم حذف الحساب بنجاح.", "عملية ناجحه")
            End If
        Catch ex As Exception
            MessageHelper.ShowError("حدث خطأ أثناء حذف الحساب: " & ex.Message, "خطأ")
        End Try
    End Sub


    ''' <summary>
    ''' Fills the four total boxes from the view-model's CalculateAccounts; ApplyFiltersFromUI calls
    ''' it after every filter change.
    ''' </summary>
    Private Sub UpdateCalculations()

        ' Call CalculateAccounts from the ViewModel
        Dim calculations As TransactionCalculationsModel = accountVM.CalculateAccounts()

        ' Update the textboxes with the calculated values
        TXT_TOTAL_CASH.Text = calculations.TotalInCash.ToString("#,##0.00")

        TXT_TOTAL_RASED.Text = calculations.TotalInRaseed.ToString("#,##0.00")

        TXT_TOTAL_ALL.Text = calculations.TotalInAll.ToString("#,##0.00")

        TXT_TOTAL.Text = calculations.TotalCount.ToString()

    End Sub

#End Region

    Private Sub DataGridResult_Sorted(sender As Object, e As EventArgs) Handles DataGridResult.Sorted
        ' Replaces accountsTable with DataGridHelper.GetSortedDataTable's result for the grid's
        ' current sort, so a later print uses that table instead of the previous one.
        accountsTable = DataGridHelper.GetSortedDataTable(accountsTable, DataGridResult)
    End Sub

#Region "Filters"


    ''' <summary>
    ''' Builds a store list with an extra first row, STORE_CODE -1 named "All", that
    ''' ApplyFiltersFromUI reads as "no store filter".
    ''' </summary>
    Private Sub LoadStoresWithAll(cmb As ComboBox)

        Dim dt As DataTable = DatabaseManager.ExecuteDataTable(
        "SELECT STORE_CODE, STORE_NAME FROM PRODUCT_STORE ORDER BY STORE_NAME", Nothing)

        Dim row As DataRow = dt.NewRow()
        row("STORE_CODE") = -1
        row("STORE_NAME") = "الكل"
        dt.Rows.InsertAt(row, 0)

        cmb.BeginUpdate()

        ' DataSource is cleared before DisplayMember and ValueMember change and set back
        ' afterwards, so SelectedValue returns STORE_CODE rather than a DataRowView; BeginUpdate
        ' and EndUpdate hold off redraws in between.
        cmb.DataSource = Nothing
        cmb.DisplayMember = "STORE_NAME"
        cmb.ValueMember = "STORE_CODE"
        cmb.DataSource = dt

        ' Starts on the "All" row, so the list is unfiltered until the user picks a store.
        cmb.SelectedValue = -1
        cmb.EndUpdate()
    End Sub

    ''' <summary>
    ''' Same pattern as LoadStoresWithAll for account types: a -1 "All" row first, members set
    ''' before the DataSource, and -1 selected.
    ''' </summary>
    Private Sub LoadAccountTypesWithAll(cmb As ComboBox)

        Dim dt As DataTable = DatabaseManager.ExecuteDataTable(
        "SELECT ACCOUNT_TYPE_CODE, ACCOUNT_TYPE_NAME FROM ACCOUNT_TYPE_CODE ORDER BY ACCOUNT_TYPE_NAME", Nothing)

        Dim row As DataRow = dt.NewRow()
        row("ACCOUNT_TYPE_CODE") = -1
        row("ACCOUNT_TYPE_NAME") = "الكل"
        dt.Rows.InsertAt(row, 0)

        cmb.BeginUpdate()

        cmb.DataSource = Nothing
        cmb.DisplayMember = "ACCOUNT_TYPE_NAME"
        cmb.ValueMember = "ACCOUNT_TYPE_CODE"
        cmb.DataSource = dt
        cmb.SelectedValue = -1
        cmb.EndUpdate()

    End Sub
    Private Sub AnyFilterChanged(sender As Object, e As EventArgs)
        ' Ignores change events while Load is still filling the controls.
        If _isInit Then Return
        ApplyFiltersFromUI()
    End Sub

    Private Sub ApplyFiltersFromUI()
        Dim search As String = TXT_SEARCH.Text
        Dim storeCode = GetSelectedValueInt(COMBO_STORE_CODE_FILTER)
        Dim accountTypeCode = GetSelectedValueInt(COMBO_ACCOUNT_TYPE_FILTER)

        ' Any value of -1 or below becomes Nothing, meaning "do not filter". For example, the
        ' "All" row gives -1 and so Nothing, while store 3 is passed as 3.
        Dim storeParam = If(storeCode > -1, CType(storeCode, Integer?), Nothing)
        Dim typeParam = If(accountTypeCode > -1, CType(accountTypeCode, Integer?), Nothing)

        accountVM.ApplyFilters(search, storeParam, typeParam)
        UpdateCalculations()
    End Sub

    ''' <summary>
    ''' Returns -1 (no filter) when the combo has no selection, when SelectedValue is still a
    ''' DataRowView during binding, when its text is not an integer, or when reading it throws.
    ''' </summary>
    Private Function GetSelectedValueInt(cmb As ComboBox) As Integer
        Try
            If cmb.SelectedValue Is Nothing Then Return -1
            If TypeOf cmb.SelectedValue Is DataRowView Then Return -1
            Dim intValue As Integer
            If Integer.TryParse(cmb.SelectedValue.ToString(), intValue) Then Return intValue
            Return -1
        Catch
            Return -1
        End Try
    End Function


#End Region


End Class
