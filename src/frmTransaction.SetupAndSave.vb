' Sets up the transaction entry form and saves transactions entered in it. On load, the form binds
' numeric validation and fills the customer and account combos. It then resets the inputs and
' reloads the grid with either today's transactions or the active search, and hides parts by user
' role and settings. Saving goes through AddOrUpdatedTransaction, which builds a model, warns
' about same-day duplicates on add and persists the transaction through the transaction view
' model. It then moves the drawer total in TXT_AMOUNT_GET, stores denominations and a history
' entry, and ends with ClearInputs. The shared Current property points at the live form from
' construction until it closes.
Imports System.Security.Cryptography
Imports Guna.UI2.WinForms

Partial Public Class frmTransaction
    Inherits System.Windows.Forms.Form

    Private _suppressCustomerChange As Boolean = False
    Private _isLoadingFromGrid As Boolean = False
    ''' <summary>
    ''' Set in the constructor and cleared in FormClosed, so it holds the most recently constructed
    ''' form while that form is open.
    ''' </summary>
    Public Shared Property Current As frmTransaction
    Private _viewModelTransaction As New TransactionViewModel()
    Private _denominationViewModel As New DenominationsViewModel()
    Private _historyViewModel As New TransactionHistoryViewModel()
    Private Sub frmTransaction_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        Current = Nothing
    End Sub



    ''' <summary>
    ''' Bill counts for the transaction being saved; ClearInputs empties both after every successful
    ''' save, so they never carry over to the next transaction.
    ''' </summary>
    Private outDenoms As New List(Of DenominationModel)
    Private inDenoms As New List(Of DenominationModel)
    ''' <summary>
    ''' What the transaction loaded for editing added to the drawer total (TXT_AMOUNT_GET) when it
    ''' was saved. Saving the edit takes it back first, so the total moves only by the difference.
    ''' </summary>
    Private editedDrawerEffect As Decimal

    Private isComboCustomerInitialized As Boolean = False

    Private dtDenoms As New DataTable

    ''' <summary>
    ''' Read once when the form is created; on load it decides whether the account-profit fields and
    ''' labels are shown, so changing the setting takes effect only in a newly opened form.
    ''' </summary>
    Private useAccProfit As Object = My.Settings.Switch_UseAccountProfit

    Private isUpdating As Boolean = False
    Public Sub New()
        Current = Me
        InitializeComponent()
        FormHelper.ApplyStandardStyle(Me, "المعاملات", Nothing, Nothing)
    End Sub

    ' <summary>
    '      معالج حدث تحميل النموذج.
    '      1. تعيين قائمة السياق (ContextMenu) لجدول البيانات.
    '      2. ربط أحداث TextBox باستخدام  BindAllTextBoxEvents.
    '      3. تحميل البيانات باستخدام  LoadinitData.
    '      4. تحديث رؤوس الجدول باستخدام  UpdateGridHeaders.
    '      5. تعيين حجم النموذج وتوسيطه باستخدام FormHelper.SetFormSizeAndCenter.
    '      6. ضبط أحجام عناصر التحكم والخطوط باستخدام FormHelper.AdjustControlSizesAndFont.
    '</Summary>
    Private bs As New BindingSource
    Private searchTimer As New Timer With {.Interval = 150}

    ''' <summary>
    ''' Text-box validation is wired before LoadinitData fills the grid, and the grid headers are
    ''' renamed only after ClearInputs has bound the grid's data source.
    ''' </summary>
    Private Sub frmTransaction_Load(sender As Object, e As EventArgs) Handles Me.Load


        DataGridResult.ContextMenuStrip = ContextMenuStrip

        BindAllTextBoxEvents()


        LoadinitData()

        'Header Grid Name{AR}
        DataGridTransactionHelper.UpdateGridHeaders(DataGridResult)

        FormHelper.SetFormSizeAndCenter(Me, 0.9, 0.9)
        'Adjust Sizes Of Controls And andFont it
        FormHelper.AdjustControlSizesAndFont(Me)


        ' Non-admins get the data toggle locked, the customer balance masked and the delete menu
        ' disabled.
        If Not Currentuser.IsAdmin Then
            ToggleSwitch.Enabled = False
            Me.TXT_CUSTOMER_BALANCE.PasswordChar = "*"
            MENU_DELETE.Enabled = False
        End If

        GroupBoxDenominations.Visible = My.Settings.CHK_TRANSACTION_DENOMINATIONS_VISIBLE
        LAB_TOTAL_Denominations.Visible = My.Settings.CHK_TRANSACTION_DENOMINATIONS_VISIBLE
        TXT_TOTAL_Denominations.Visible = My.Settings.CHK_TRANSACTION_DENOMINATIONS_VISIBLE
        GroupBoxNeed.Visible = My.Settings.ActiveNeed

        ToggleSwitch.Checked = My.Settings.CHK_SHOW_DATA
        AddHandler DataGridResult.CellFormatting, AddressOf DataGridTransactionHelper.HandleCellFormatting

        ' Set only after loading is complete, marking that the customer combo has been filled.
        isComboCustomerInitialized = True



        If currentuser.CustomerName = "فوري FCC" Then
            TXT_PHONE_CUSTOMER.Visible = True
        End If

        TXT_PROFIT_ACCOUNT_OUT.Visible = useAccProfit
        TXT_PROFIT_ACCOUNT_IN.Visible = useAccProfit
        LAB_PROFIT_ACCOUNT_OUT.Visible = useAccProfit
        LAB_PROFIT_ACCOUNT_IN.Visible = useAccProfit
    End Sub

    ' <summary>
    '     ربط أحداث التحقق من الأرقام لجميع الـTextBoxs المستخدمة في النموذج.
    '     1. ربط أحداث التحقق من الأرقام باستخدام BindNumberValidation.
    '     2. ربط أحداث التحقق من الأرقام بالفواصل العشرية باستخدام BindNumberValidationValidateDecimalInput.
    '     3. ربط أحداث التحقق من الأرقام لـTextBoxs المحددة باستخدام BindNumberTextBoxEvents.
    '</Summary>
    Public Sub BindAllTextBoxEvents()
        NumberTextBoxHelper.BindNumberValidation(TXT_DISCOUNT, TXT_ACCOUNT_OUT_FEE, TXT_AMOUNT, TXT_PROFIT, TXT_IN_SAHB_CASH, TXT_IN_SAHB_VISA, TXT_AMOUNT_GET)
        NumberTextBoxHelper.BindNumberValidationValidateDecimalInput(TXT_IN_200, TXT_IN_100, TXT_IN_50, TXT_IN_20, TXT_IN_10, TXT_IN_5, TXT_IN_1)
        Mcontrol.BindNumberTextBoxEvents(TXT_CURRENT_BALANCE_ACCOUNT)
        Mcontrol.BindNumberTextBoxEvents(TXT_MONTHLY_LIMIT)
        Mcontrol.BindNumberTextBoxEvents(TXT_TOTAL_Denominations)
        Mcontrol.BindNumberTextBoxEvents(TXT_TOTAL_IN)
        Mcontrol.BindNumberTextBoxEvents(TXT_TOTAL_OUT)
        Mcontrol.BindNumberTextBoxEvents(TXT_TOTAL_PROFIT)
        Mcontrol.BindNumberTextBoxEvents(TXT_TOTAL_IN_DRAWER)

    End Sub


    ' <summary>
    ' تحميل البيانات الأولية لجميع ComboBoxes .
    ' 1. تحميل قائمة العملاء وقائمة الحسابات باستخدام ComboBoxLoader.
    ' 2. تعيين بعض ComboBoxes الي false
    ' 3.اعادة تعيين بعض ComboBoxes اليdefault
    ' 4. مسح المدخلات باستخدام ClearInputs.
    ' </Summary>
    Private Sub LoadinitData()


        ' Both account combos are filled from the same loader, and each combo's selection is then
        ' cleared to -1 so no customer or account starts preselected.
        ComboBoxLoader.LoadCustomers(COMBO_CUSTOMER)
        ComboBoxLoader.LoadAccounts(COMBO_ACCOUNT)
        ComboBoxLoader.LoadAccounts(COMBO_ACCOUNT_FROM_OUT)

        ' Cash profit is the default profit kind for a fresh form.
        SetCashProfitMode()

        COMBO_CUSTOMER.SelectedIndex = -1
        COMBO_ACCOUNT.SelectedIndex = -1
        COMBO_ACCOUNT_FROM_OUT.SelectedIndex = -1

        ClearInputs()
        ' Starts in single-account mode, which shows the separate income and outgoing buttons.
        ToggleSwitchToAccount.Checked = False

    End Sub
    ''' <summary>
    ''' Resets the form after initialisation and after each successful save, and reloads the grid.
    ''' An active search criteria is re-run; otherwise today's transactions are fetched. Totals are
    ''' recomputed, inputs return to empty or zero, and the denomination lists are emptied.
    ''' </summary>
    Private Sub ClearInputs()
        If searchCriteria IsNot Nothing Then
            SearchWithFilter(True)
        Else
            _viewModelTransaction.GetTodayTransactions()
        End If


        UpdateCalculations()
        DataGridResult.DataSource = _viewModelTransaction.TransactionTable
        TXT_AMOUNT.Clear()
        TXT_NEED.Clear()
        TXT_PROFIT.Text = "0"
        TXT_PROFIT_ACCOUNT_IN.Text = "0"
        TXT_PROFIT_ACCOUNT_OUT.Text = "0"
        TXT_ACCOUNT_OUT_FEE.Text = "0"
        TXT_NOTE.Text = ""
        TXT_IN_200.Text = ""
        TXT_IN_100.Text = ""
        TXT_IN_50.Text = ""
        TXT_IN_20.Text = ""
        TXT_IN_10.Text = ""
        TXT_IN_5.Text = ""
        TXT_IN_1.Text = ""
        chkIgnoreDenominations.Checked = My.Settings.CHK_TRANSACTION_DENOMINATIONS
        DATE_TIME.Value = DateTime.Now
        TXT_AMOUNT.Focus()


        ' Setting FirstDisplayedScrollingRowIndex on an empty grid would throw, so the
        ' scroll-to-top runs only when rows exist.
        If DataGridResult.RowCount <> 0 Then
            DataGridResult.FirstDisplayedScrollingRowIndex = 0
        End If

        RefreshAccount(True)
        RefreshAccount(False)
        RefreshCustomerBalance()

        outDenoms.Clear()
        inDenoms.Clear()

        TXT_TOTAL_Denominations.Text = _denominationViewModel.GetTotalDenominationAmount.ToString("F2")
        TXT_PHONE_CUSTOMER.Clear()
    End Sub


    Private Sub UpdateCalculations()

        ' Totals cover the table the view model has just loaded; four amounts are shown with two
        ' decimals and the count as a plain integer.
        Dim result = _viewModelTransaction.CalculateTransactions(False)

        TXT_TOTAL_IN.Text = result.TotalIn.ToString("F2")
        TXT_TOTAL_OUT.Text = result.TotalOut.ToString("F2")
        TXT_TOTAL_PROFIT.Text = result.Profit.ToString("F2")
        TXT_TOTAL_IN_DRAWER.Text = result.TotalInDrawer.ToString("F2")
        TXT_TOTAL.Text = result.TotalCount.ToString()
    End Sub

    ''' <summary>
    ''' Both-accounts mode enables the source account combo and swaps the income and outgoing
    ''' buttons for the single both-accounts save button.
    ''' </summary>
    Private Sub ToggleTransactionMode(isBothAccounts As Boolean)
        COMBO_ACCOUNT_FROM_OUT.Enabled = isBothAccounts

        BTN_IN_COME.Visible = Not isBothAccounts
        BTN_OUT_COME.Visible = Not isBothAccounts
        BTN_SAVE_TRANSACTION_BOTH.Visible = isBothAccounts
    End Sub

    Private Sub SetCashProfitMode()
        LAB_PROFIT_TITLE.Text = "ر.نقدي"
        ' The Tag is what marks the profit kind; the label's text and colour only display it.
        TXT_PROFIT.Tag = "CASH"
        LAB_PROFIT_TITLE.ForeColor = Color.Green

    End Sub

    Private Sub SetNonCashProfitMode()
        LAB_PROFIT_TITLE.Text = "ر.رصيد"
        TXT_PROFIT.Tag = "NON_CASH"
        LAB_PROFIT_TITLE.ForeColor = Color.DodgerBlue

    End Sub

    ''' <summary>
    ''' In edit mode only Update and Cancel are visible and the account-mode switch is locked.
    ''' Leaving edit mode re-applies ToggleTransactionMode from the switch, so the correct save
    ''' buttons come back.
    ''' </summary>
    Public Sub SetEditMode(isEditMode As Boolean, isBothAccounts As Boolean)
        COMBO_ACCOUNT_FROM_OUT.Enabled = isEditMode
        ToggleSwitchToAccount.Enabled = Not isEditMode

        BTN_IN_COME.Visible = Not isEditMode
        BTN_OUT_COME.Visible = Not isEditMode
        BTN_SAVE_TRANSACTION_BOTH.Visible = Not isEditMode

        BTN_UPDATE.Visible = isEditMode
        BTN_CANCEL.Visible = isEditMode

        If Not isEditMode Then
            ToggleTransactionMode(ToggleSwitchToAccount.Checked)
        End If
    End Sub


    Private Sub ToggleSwitchToAccount_CheckedChanged(sender As Object, e As EventArgs) Handles ToggleSwitchToAccount.CheckedChanged
        ToggleTransactionMode(ToggleSwitchToAccount.Checked)
    End Sub

    Private Sub AddOrUpdatedTransaction(accountIn As Integer?, accountOut As Integer?, Optional isUpdate As Boolean = False)
        Dim model = CreateTransactionModel(accountIn, accountOut)
        ' CreateTransactionModel returns Nothing when the inputs cannot form a model; nothing is
        ' saved in that case.
        If model Is Nothing Then Exit Sub

        Dim result As OperationResult

        Dim duplicateCount As Integer = Nothing, idsCsv As String = Nothing

        If isUpdate Then
            result = _viewModelTransaction.UpdateTransaction(model)
        Else
            ' The duplicate check runs only when adding and only while the setting is on.
            ' IsDuplicateToday fills in the match count and a comma list of IDs, and answering No
            ' aborts before anything is saved.
            If My.Settings.EnableDuplicateTransactionWarning _
                AndAlso _viewModelTransaction.IsDuplicateToday(model, duplicateCount, idsCsv) Then

                Dim message As String = "⚠ هناك " & duplicateCount & " معاملة مشابهة اليوم (IDs: " & idsCsv & ")" & vbCrLf & vbCrLf &
                                         "هل تريد الاستمرار في إضافة المعاملة؟"

                Dim dr = MessageBox.Show(message, "تنبيه تكرار", MessageBoxButtons.YesNo, MessageBoxIcon.Warning)

                If dr = DialogResult.No Then Exit Sub
            End If

            result = _viewModelTransaction.AddNewTransaction(model)
        End If

        'export report
        If result.IsSuccess Then

            ' Val reads the leading number, so a blank box counts as 0. Example: the box shows
            ' 1000 and the edited transaction had added 300, giving 700. Saving it as incoming 500
            ' with profit 20 then gives 700 + 500 - 20 = 1180.
            Dim newGetAmont As Decimal = Val(TXT_AMOUNT_GET.Text)
            If isUpdate Then newGetAmont -= editedDrawerEffect

            Select Case model.TransactionType
                Case TransactionTypeEnum.IN_COMING
                    newGetAmont += model.Amount
                Case TransactionTypeEnum.OUT_GOING
                    newGetAmont -= model.Amount
                Case TransactionTypeEnum.TA7WEEL_FAWRY
                    ' A transfer increases the drawer only when IS_CASH_ACCOUNT_1 is false and
                    ' IS_CASH_ACCOUNT_2 is true; every other combination decreases it by the
                    ' amount.
                    If IS_CASH_ACCOUNT_1 Then
                        newGetAmont -= model.Amount
                    ElseIf IS_CASH_ACCOUNT_2 Then
                        newGetAmont += model.Amount
                    Else
                        newGetAmont -= model.Amount
                    End If
            End Select


            'Update 20201209
            If Not (model.TransactionType = TransactionTypeEnum.OUT_GOING AndAlso IS_CASH_ACCOUNT_1) OrElse model.ProfitAmount <> 0 Then

                ' Deposit denominations are re-read from the inputs unless the transaction is
                ' outgoing on IS_CASH_ACCOUNT_1 with zero profit; in that case inDenoms keeps its
                ' current contents.
                inDenoms = GetInDenominations()
            End If

            ' End Update 20201209


            'Add Denominations After Get Success
            If isUpdate = False Then

                ' The report is built and sent only for new transactions. An export error is
                ' shown, but the drawer, denomination and history updates below still run.
                dtDenoms = BuildFixedDenominationTable(inDenoms, outDenoms)
                Try
                    ExportAndSendTransactionReport(result, model)
                Catch ex As Exception
                    MessageHelper.ShowError(ex.Message, "خطأ")
                End Try
            End If

            ' Profit is deducted after the type adjustment, for both adds and updates.
            newGetAmont -= model.ProfitAmount
            TXT_AMOUNT_GET.Text = newGetAmont.ToString("0.00")

            ' model.Id must hold a value here, otherwise .Value throws InvalidOperationException.
            _denominationViewModel.SaveDenominations(model.Id.Value, inDenoms, outDenoms, isUpdate)

            ' History action code 2 marks an update and 1 marks an add.
            _historyViewModel.Log(model, If(isUpdate, 2, 1), CInt(currentuser.UserId))


            ' Must come after SaveDenominations, because ClearInputs empties the inDenoms and
            ' outDenoms lists passed to it.
            ClearInputs()
            MessageHelper.ShowSuccess(result.Message, "عملية ناجحه")
        Else
            MessageHelper.ShowError(result.Message, "خطأ")
        End If
    End Sub


    ''' <summary>
    ''' Builds a two-row table for the report: a deposit row from direction-1 entries in inDenoms
    ''' and a withdrawal row from direction-2 entries in outDenoms. Each row holds counts for 200
    ''' down to 1, then a total. Entries with any other direction or bill value are ignored, and
    ''' repeats of a value are summed.
    ''' </summary>
    Private Function BuildFixedDenominationTable(inDenoms As List(Of DenominationModel), outDenoms As List(Of DenominationModel)) As DenominationDataSet.DenominationDataTable

        Dim dt As New DenominationDataSet.DenominationDataTable()
        Dim values() As Integer = {200, 100, 50, 20, 10, 5, 1}

        Dim countInDenominations = Function(list As List(Of DenominationModel), value As Integer, dir As Integer) list.Where(Function(x) x.Denomination = value AndAlso x.DirectionId = dir).Sum(Function(x) x.Quantity)


        ' --- حساب قيم الإيداع وإضافة صف واحد ---
        Dim countsIn(7) As Integer
        ' The loop fills indexes 0–6; the array's index 7 stays 0 and is never read.
        For i = 0 To values.Length - 1
            countsIn(i) = countInDenominations(inDenoms, values(i), 1)
        Next

        ' Example: two 200s and three 5s give counts 2,0,0,0,0,3,0 and a total of 400 + 15 = 415.
        Dim totalIn As Integer = countsIn(0) * 200 + countsIn(1) * 100 + countsIn(2) * 50 + countsIn(3) * 20 + countsIn(4) * 10 + countsIn(5) * 5 + countsIn(6) * 1
        dt.AddDenominationRow("ايداع", countsIn(0), countsIn(1), countsIn(2), countsIn(3), countsIn(4), countsIn(5), countsIn(6), totalIn)

        ' --- حساب قيم السحب وإضافة صف واحد ---
        Dim countsOut(7) As Integer
        For i = 0 To values.Length - 1
            countsOut(i) = countInDenominations(outDenoms, values(i), 2)
        Next

        Dim totalOut As Integer = countsOut(0) * 200 + countsOut(1) * 100 + countsOut(2) * 50 + countsOut(3) * 20 + countsOut(4) * 10 + countsOut(5) * 5 + countsOut(6) * 1
        dt.AddDenominationRow("سحب", countsOut(0), countsOut(1), countsOut(2), countsOut(3), countsOut(4), countsOut(5), countsOut(6), totalOut)

        Return dt
    End Function

End Class
