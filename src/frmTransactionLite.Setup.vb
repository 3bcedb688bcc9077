' Sets up the lite transaction form. It registers the open instance in a shared property, loads
' customers and accounts into the combos, and resets the entry fields. The grid then shows either
' the filtered search results or today's transactions, with their totals. Profit mode is kept in
' TXT_PROFIT.Tag, which SetCashProfitMode and SetNonCashProfitMode write and
' CreateSingleSideTransactionModel reads when it builds a one-sided in or out transaction from the
' inputs. Number validation is bound before data loads, and the customer-combo flag is set only
' after all loading is done.
Imports CashManager.CustomerModel
Imports CashManager.Mcontrol
Imports CashManager.TransactionModel
Imports CashManager.TransactionViewModel
Imports System.Data.DataTable
Imports System.Data.SqlClient
Imports System.Windows.Forms.VisualStyles.VisualStyleElement

Partial Public Class frmTransactionLite
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Holds the open instance. It is set in the constructor before InitializeComponent and reset
    ''' to Nothing in FormClosed, so after a close it no longer points at the closed form.
    ''' </summary>
    Public Shared Property Current As frmTransactionLite

    Private Sub frmTransaction_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        ' عند إغلاق النافذة، نحدّث الحالة العامة
        Current = Nothing
    End Sub
    Private ReadOnly _viewModelTransaction As New TransactionViewModel
    Private ReadOnly _denominationViewModel As New DenominationsViewModel
    Private ReadOnly _historyViewModel As New TransactionHistoryViewModel

    Dim ProfitPercentage As Decimal = 0
    Dim Amount As Decimal = 0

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
    ''' Read once when the form is created, so a change to the setting while the form is open is not
    ''' seen by this instance.
    ''' </summary>
    Dim useAccProfit As Boolean = My.Settings.Switch_UseAccountProfit
    Private _isRecalc As Boolean = False
    Private isUpdating As Boolean = False
    Private bs As New BindingSource()

    Private searchTimer As New Timer With {.Interval = 150} ' 150 ميلي ثانية (تأخير بسيط)

    Public Sub New()
        Current = Me
        InitializeComponent()
        FormHelper.ApplyStandardStyle(Me, "المعاملات", Nothing, Nothing)
    End Sub

    Private Sub frmTransaction_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        DataGridResult.ContextMenuStrip = ContextMenuStrip ' يربط تلقائياً عند الحاجة
        BindAllTextBoxEvents()
        LoadinitData()
        DataGridTransactionHelper.UpdateGridHeaders(DataGridResult)
        FormHelper.SetFormSizeAndCenter(Me, 0.9, 0.9)
        FormHelper.AdjustControlSizesAndFont(Me)

        ' Non-admin users cannot flip the toggle or use the delete menu item, and they see the
        ' customer balance masked.
        If currentUser.IsAdmin = False Then
            ToggleSwitch.Enabled = False
            TXT_CUSTOMER_BALANCE.PasswordChar = "*"c
            MENU_DELETE.Enabled = False
        End If

        ToggleSwitch.Checked = My.Settings.CHK_SHOW_DATA
        AddHandler DataGridResult.CellFormatting, AddressOf DataGridTransactionHelper.HandleCellFormatting

        ' Set last so it stays False through every loading step above, including the combo
        ' selections cleared in LoadinitData.
        isComboCustomerInitialized = True

    End Sub

    Sub BindAllTextBoxEvents()
        ' ربط التحقق من الأرقام
        NumberTextBoxHelper.BindNumberValidation(TXT_DISCOUNT, TXT_ACCOUNT_OUT_FEE, TXT_AMOUNT_IN, TXT_PROFIT, TXT_IN_SAHB_CASH, TXT_IN_SAHB_VISA, TXT_AMOUNT_GET)
        Mcontrol.BindNumberTextBoxEvents(TXT_CURRENT_BALANCE_ACCOUNT)
        Mcontrol.BindNumberTextBoxEvents(TXT_MONTHLY_LIMIT)
        Mcontrol.BindNumberTextBoxEvents(TXT_TOTAL_IN)
        Mcontrol.BindNumberTextBoxEvents(TXT_TOTAL_OUT)
        Mcontrol.BindNumberTextBoxEvents(TXT_TOTAL_PROFIT)
        Mcontrol.BindNumberTextBoxEvents(TXT_TOTAL_IN_DRAWER)

    End Sub

#Region "Methods"

    Private Sub LoadinitData()

        ComboBoxLoader.LoadCustomers(COMBO_CUSTOMER)
        ComboBoxLoader.LoadAccounts(COMBO_ACCOUNT)
        ComboBoxLoader.LoadAccounts(COMBO_ACCOUNT_FROM_OUT)

        SetCashProfitMode()

        ' Cleared after loading so no customer or account is preselected;
        ' CreateSingleSideTransactionModel refuses to build a model until a customer is picked.
        COMBO_CUSTOMER.SelectedIndex = -1   ' No selection
        COMBO_ACCOUNT.SelectedIndex = -1    ' No selection
        COMBO_ACCOUNT_FROM_OUT.SelectedIndex = -1 ' No selection

        ClearInputs()

    End Sub

    Private Sub ClearInputs()
        ' A non-null searchCriteria means a search is active, so the refreshed grid keeps showing
        ' filtered results instead of falling back to today's rows.
        If searchCriteria IsNot Nothing Then
            SearchWithFilter(True)
        Else
            _viewModelTransaction.GetTodayTransactions()
        End If
        ' Totals are recomputed after the table is reloaded, so they match the rows now shown.
        UpdateCalculations()
        DataGridResult.DataSource = _viewModelTransaction.TransactionTable
        TXT_AMOUNT_IN.Clear()
        TXT_AMOUNT_OUT.Clear()
        TXT_PROFIT.Text = "0"
        TXT_ACCOUNT_OUT_FEE.Text = "0"
        TXT_NOTE.Text = ""
        DATE_TIME.Value = Date.Now
        TXT_AMOUNT_IN.Focus()
        ' Guarded because setting FirstDisplayedScrollingRowIndex on an empty grid throws.
        If DataGridResult.RowCount <> 0 Then DataGridResult.FirstDisplayedScrollingRowIndex = 0
        ' Both account sides are refreshed, True then False, followed by the customer balance.
        RefreshAccount(True)
        RefreshAccount(False)
        RefreshCustomerBalance()
        TXT_MIZAN.Clear()
    End Sub

    Private Sub UpdateCalculations()

        Dim totals As TransactionCalculationsModel = _viewModelTransaction.CalculateTransactions(False)
        ' F2 gives two decimal places, so 1234.5 shows as 1234.50.
        TXT_TOTAL_IN.Text = totals.TotalIn.ToString("F2")
        TXT_TOTAL_OUT.Text = totals.TotalOut.ToString("F2")
        TXT_TOTAL_PROFIT.Text = totals.Profit.ToString("F2")
        TXT_TOTAL_IN_DRAWER.Text = totals.TotalInDrawer.ToString("F2")
        TXT_TOTAL.Text = totals.TotalCount.ToString()
    End Sub


    Private Sub SetCashProfitMode()
        LAB_PROFIT_TITLE.Text = "ر.نقدي"
        ' The Tag is the mode flag. CreateSingleSideTransactionModel treats only the exact string
        ' CASH as cash profit, and anything else, including a missing Tag, as non-cash.
        TXT_PROFIT.Tag = "CASH"
        LAB_PROFIT_TITLE.ForeColor = Color.Green
    End Sub

    Private Sub SetNonCashProfitMode()
        LAB_PROFIT_TITLE.Text = "ر.رصيد"
        TXT_PROFIT.Tag = "NON_CASH"
        LAB_PROFIT_TITLE.ForeColor = Color.DodgerBlue
    End Sub

    Public Sub SetEditMode(isEditMode As Boolean, isBothAccounts As Boolean)
        ' Edit mode swaps the save-both button for update and cancel, and enables the paid-out
        ' account combo only while editing.
        COMBO_ACCOUNT_FROM_OUT.Enabled = isEditMode
        BTN_SAVE_TRANSACTION_BOTH.Visible = Not isEditMode
        BTN_UPDATE.Visible = isEditMode
        BTN_CANCEL.Visible = isEditMode
    End Sub

    ''' <summary>
    ''' Validates the customer, amount, profit and fee inputs, showing a warning and returning
    ''' Nothing on the first failure. Otherwise it returns a model for one side: isIn sets
    ''' AccountInCode and type 1, else AccountOutCode and type 2. A blank profit or fee counts as 0.
    ''' </summary>
    Private Function CreateSingleSideTransactionModel(isIn As Boolean, accountCode As Integer, Optional pairedAccountCode As Integer? = Nothing) As TransactionModel
        If COMBO_CUSTOMER.SelectedValue Is Nothing Then
            MessageHelper.ShowWarning("يرجى اختيار العميل", "تنبيه")
            Return Nothing
        End If
        If String.IsNullOrWhiteSpace(TXT_AMOUNT_IN.Text) Then
            MessageHelper.ShowWarning("يرجى إدخال المبلغ", "تنبيه")
            Return Nothing
        End If

        Dim enteredAmount As Decimal
        If Not Decimal.TryParse(TXT_AMOUNT_IN.Text, enteredAmount) Then
            MessageHelper.ShowWarning("المبلغ غير صالح", "تنبيه")
            Return Nothing
        End If

        Dim profit As Decimal = 0
        If Not String.IsNullOrWhiteSpace(TXT_PROFIT.Text) Then
            If Not Decimal.TryParse(TXT_PROFIT.Text, profit) Then
                MessageHelper.ShowWarning("قيمة الربح غير صالحة", "تنبيه")
                Return Nothing
            End If
        End If

        ' Cash and non-cash are exact opposites here, so every profit value lands in exactly one
        ' of ProfitAmount or the profit-account fields.
        Dim isCash As Boolean = (TXT_PROFIT.Tag?.ToString() = "CASH")
        Dim isNonCash As Boolean = Not isCash

        ' --- قراءة قيمة التكلفة ---
        Dim accountOutFee As Decimal = 0
        If Not String.IsNullOrWhiteSpace(TXT_ACCOUNT_OUT_FEE.Text) Then
            If Not Decimal.TryParse(TXT_ACCOUNT_OUT_FEE.Text, accountOutFee) Then
                MessageHelper.ShowWarning("قيمة التكاليف غير صالحة", "تنبيه")
                Return Nothing
            End If
        End If
        ' التحقق من أن قيمة التكلفة ليست سالبة
        If accountOutFee < 0 Then
            MessageHelper.ShowWarning("لا يمكن أن تكون التكلفة قيمة سالبة", "تنبيه")
            TXT_ACCOUNT_OUT_FEE.Focus()
            Return Nothing
        End If

        Dim profitAccountInAmount As Decimal = 0
        Dim profitAccountOutAmount As Decimal = 0
        Dim mainTransactionAmount As Decimal = enteredAmount

        ' Non-cash profit on an incoming transaction is added to the main amount. Entering 1000
        ' with profit 20 gives Amount 1020 and ProfitAccountIn 20, while cash profit leaves Amount
        ' at 1000 and puts 20 in ProfitAmount. A non-cash profit of zero or less leaves the amount
        ' unchanged.
        If isIn Then
            If isNonCash AndAlso profit > 0 Then
                profitAccountInAmount = profit
                mainTransactionAmount = enteredAmount + profit
            End If
        Else
            If isNonCash Then profitAccountOutAmount = 0
        End If

        Dim transactionType As Integer = If(isIn, 1, 2)

        ' CreatedAt is formatted to whole seconds and parsed back, which drops the fractional
        ' seconds of the picker value. The fee is stored only for outgoing transactions; incoming
        ' ones store 0 even if the box holds a value.
        Dim mainTrans = New TransactionModel With {
        .Id = If(isIn, 0, 0),
        .CustomerCode = Convert.ToInt32(COMBO_CUSTOMER.SelectedValue),
        .AccountInCode = If(isIn, accountCode, CType(Nothing, Integer?)),
        .AccountOutCode = If(isIn, CType(Nothing, Integer?), accountCode),
        .Amount = mainTransactionAmount,
        .ProfitAmount = If(isCash, profit, 0),
        .ProfitAccountIn = profitAccountInAmount,
        .ProfitAccountOut = profitAccountOutAmount,
        .Notes = TXT_NOTE.Text,
        .CreatedBy = CInt(currentUser.UserId),
        .CreatedAt = CDate(DATE_TIME.Value.ToString("yyyy-MM-dd HH:mm:ss")),
        .TransactionType = CType(transactionType, TransactionTypeEnum),
        .IsCashProfit = isCash,
        .AccountOutFee = If(isIn, 0, accountOutFee),
        .TransactionSourceEnum = TransactionSourceEnum.TA7WEEL,
        .BatchGuid = _currentBatchGuid
    }
        Return mainTrans
    End Function

#End Region

End Class
