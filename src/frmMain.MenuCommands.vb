' Opens the application's other forms from the main window's buttons, labels and function keys,
' and sets which of those controls are enabled for the signed-in user. Most handlers open a form
' with ShowDialog, which blocks until it closes; the shop, task reminders and database manager use
' Show, which does not block. ProcessCmdKey maps F1 to F5 and F12 to the same forms and checks the
' Enabled state of the matching buttons, so the shortcuts follow whatever ApplyPermissions last
' set. ApplyPermissions reads the current user's role and permission tree and writes to controls
' on this form and on frmTransaction.
Imports Microsoft.Reporting.WinForms
Imports System.Threading
Imports Newtonsoft.Json
Imports System.Linq
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Opens the database manager only when the entered text matches the MainDatabaseManagerPassword
    ''' setting; any other input shows an error and opens nothing.
    ''' </summary>
    Private Sub LAB_APP_NAME_Click(sender As Object, e As EventArgs) Handles LAB_APP_NAME.Click

        ' طلب كلمة المرور من المستخدم عن طريق مربع حوار
        Dim enteredPassword As String = InputBox("من فضلك أدخل كلمة المرور:", "التحقق من كلمة المرور")

        ' التحقق مما إذا كانت كلمة المرور المدخلة صحيحة
        If enteredPassword = My.Settings.MainDatabaseManagerPassword Then
            MessageBox.Show("تم التحقق من كلمة المرور بنجاح.", "نجاح", MessageBoxButtons.OK, MessageBoxIcon.Information)
            ' افتح النموذج أو قم بأي عملية ترغب بها بعد التحقق
            frmDatabaseManager.Show()
        Else
            MessageBox.Show("كلمة المرور غير صحيحة. حاول مرة أخرى.", "خطأ", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If

    End Sub

    Private Sub BTN_ADD_SUPPLIER_Click(sender As Object, e As EventArgs) Handles BTN_ADD_SUPPLIER.Click
        ' Open the Add Supplier form
        frmSupplier.ShowDialog()
    End Sub

    Private Sub BTN_SUPPLIER_MONEY_Click(sender As Object, e As EventArgs) Handles BTN_SUPPLIER_MONEY.Click
        ' Open the Supplier Money Addition form
        frmSupplierMoney.ShowDialog()
    End Sub

    Private Sub BTN_QUARY_SUPPLIER_Click(sender As Object, e As EventArgs) Handles BTN_QUARY_SUPPLIER.Click
        ' Open the Supplier Money Query form
        frmSupplierMoneyQuary.ShowDialog()
    End Sub
    Private Sub BTN_CUSTOMER_Click(sender As Object, e As EventArgs) Handles BTN_CUSTOMER.Click
        GetCustomer()
    End Sub

    ''' <summary>
    ''' The Customers button and F5 both come here, so TEMP_GET_CUSTOMER is always set to 0 before
    ''' the modal customer form opens, whatever value an earlier caller left in it.
    ''' </summary>
    Private Sub GetCustomer()

        TEMP_GET_CUSTOMER = 0
        frmGetCustomer.ShowDialog()

    End Sub
    Private Sub BTN_SESSION_Click(sender As Object, e As EventArgs) Handles BTN_SESSION.Click
        frmSessionQuary.ShowDialog()
    End Sub

    Private Sub BTN_MOVE_Click(sender As Object, e As EventArgs) Handles BTN_MOVE.Click
        frmTransactionMover.ShowDialog()
    End Sub

    Private Sub BTN_QUARY_ACCOUNT_TYPE_Click(sender As Object, e As EventArgs) Handles BTN_QUARY_ACCOUNT_TYPE.Click
        frmAccountTypeQuary.ShowDialog()
    End Sub

    Private Sub BTN_QUARY_DENOMINATION_Click(sender As Object, e As EventArgs) Handles BTN_QUARY_DENOMINATION.Click
        frmDenominationsQuary.ShowDialog()
    End Sub

    Private Sub BTN_CONFIG_Click(sender As Object, e As EventArgs) Handles BTN_CONFIG.Click
        frmConfigurationApp.ShowDialog()
    End Sub
    Private Sub LAB_TOTAL_RENEW_ACCOUNT_Click(sender As Object, e As EventArgs)
        ' TEMP_GET_ACCOUNT is set to 0 before the modal account form opens, the same way
        ' GetCustomer sets TEMP_GET_CUSTOMER.
        TEMP_GET_ACCOUNT = 0
        frmGetAccount.ShowDialog()
    End Sub
    Private Sub LAB_NET_BALANCE_Click(sender As Object, e As EventArgs)
        ' Nothing is shown while statisticsModel is Nothing. Otherwise NetBalance is split into
        ' cash and the rest, so NetBalance 15000 with TotalCash 4000 shows 11,000.00 for account
        ' balances and 4,000.00 for cash, both in N2 format.
        If statisticsModel IsNot Nothing Then
            Dim netBalance = statisticsModel.NetBalance
            Dim totalCash = statisticsModel.TotalCash
            Dim AccountBalance = netBalance - totalCash
            Dim message As String = $"إجمالي أرصدة الحسابات: {AccountBalance:N2} ج.م" & vbNewLine &
                                    $"إجمالي النقدية: {totalCash:N2} ج.م"
            MessageHelper.ShowSuccess(message, "تفصيل الرصيد")
        End If
    End Sub

    Private Sub BTN_TRANSACTION_HISTORY_Click(sender As Object, e As EventArgs) Handles BTN_TRANSACTION_HISTORY.Click
        frmTransactionHistory.ShowDialog()

    End Sub

    Private Sub BTN_SHOP_Click(sender As Object, e As EventArgs) Handles BTN_SHOP.Click
        frmProductsMain.Show()
    End Sub

    Private Sub BTN_WHATSAPP_Click(sender As Object, e As EventArgs) Handles BTN_WHATSAPP.Click
        WhatsAppManager.OpenWhatsApp()
    End Sub

    Private Sub BTN_NOTIFICATION_Click(sender As Object, e As EventArgs) Handles BTN_NOTIFICATION.Click
        ' استخدام الدالة في الكلاس
        Dim dueTasksDataTable As DataTable = taskViewModel.GetDueTasksAsTable(Nothing)

        ' The due tasks are read once here with a Nothing argument. With zero rows only the notice
        ' appears and the reminders form is not opened.
        If dueTasksDataTable.Rows.Count = 0 Then
            ' لا توجد مهام مستحقة
            MessageBox.Show("لا يوجد مهام مستحقة الآن.", "تنبيه", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return
        End If
        frmTaskReminders.Show()
    End Sub

    ''' <summary>
    ''' Overriding ProcessCmdKey handles the function keys before the focused control receives them.
    ''' Each listed key returns True even when its button is disabled, so the key is consumed and
    ''' not passed on. keyData includes modifier flags, so Shift+F1, for example, matches no case
    ''' and goes to the base handler.
    ''' </summary>
    Protected Overrides Function ProcessCmdKey(ByRef msg As Message, keyData As Keys) As Boolean
        Select Case keyData
            Case Keys.F1
                ' Each shortcut checks the Enabled state of its matching button, so it opens a
                ' form only when ApplyPermissions has enabled that button.
                If BTN_ADD_TRANSACTION.Enabled Then
                    frmTransaction.Show()
                End If
                Return True
            Case Keys.F2
                If BTN_QUARY_TRANSACTION.Enabled Then
                    frmTransactionQuary.Show()
                End If
                Return True
            Case Keys.F3
                If BTN_QUARY_ACCOUNT_TYPE.Enabled Then
                    frmAccountTypeQuary.ShowDialog()
                End If
                Return True
            Case Keys.F4
                If BTN_QUARY_DENOMINATION.Enabled Then
                    frmDenominationsQuary.ShowDialog()
                End If
                Return True
            Case Keys.F12
                If BTN_CONFIG.Enabled Then
                    frmConfigurationApp.ShowDialog()
                End If
                Return True
            Case Keys.F5 ' عند الضغط على F5
                If BTN_CUSTOMER.Enabled Then
                    GetCustomer() ' فتح نموذج جديد
                End If
                Return True
        End Select
        Return MyBase.ProcessCmdKey(msg, keyData)
    End Function


    Private Async Sub BTN_CHEAK_UPDATE_Click(sender As Object, e As EventArgs) Handles BTN_CHEAK_UPDATE.Click
        ' The progress indicator stays visible while the update check is awaited. If
        ' CheckForUpdates throws, the line that hides it does not run.
        ProgressIndicatorUpdate.Visible = True
        Await UpdateService.CheckForUpdates(AppHelper.GetCurrentVersion())
        ProgressIndicatorUpdate.Visible = False
    End Sub

    Private Sub BTN_TASK_Click(sender As Object, e As EventArgs) Handles BTN_TASK.Click
        frmTask.ShowDialog()
    End Sub

    Private Sub BTN_CUSTOMER_PROFIT_Click(sender As Object, e As EventArgs) Handles BTN_CUSTOMER_PROFIT.Click
        frmCustomerProfit.ShowDialog()
    End Sub
    Public Sub ApplyPermissions()

        ' Shop visibility depends only on the role and is set before the permission checks below,
        ' so it is applied even when those checks return early.
        If currentUser.Role = ProgramRoleEnum.FullAccess Then
            BTN_SHOP.Visible = True
        Else
            BTN_SHOP.Visible = False
        End If
        Dim permissions = currentUser.UserPermissions
        ' التحقق من وجود الصلاحيات
        If permissions Is Nothing Then Return

        Dim cashManagerPermissions = permissions.cashManager
        If cashManagerPermissions Is Nothing Then Return

        ' Dashboard
        BTN_DASHBOARD.Enabled = cashManagerPermissions.navigation.statistics

        ' The ToggleSwitch on frmTransaction follows the statistics navigation permission, the
        ' same as the dashboard button.
        frmTransaction.ToggleSwitch.Enabled = cashManagerPermissions.navigation.statistics


        ' Transactions
        frmTransaction.BTN_GET_CUSTOMER.Enabled = cashManagerPermissions.customers.view
        frmTransaction.LAB_FEAAT.Enabled = cashManagerPermissions.transactions.denominationsReport
        frmTransaction.BTN_GET_ACCOUNT.Enabled = cashManagerPermissions.accounts.view
        frmTransaction.BTN_GET_ACCOUNT_TO.Enabled = cashManagerPermissions.accounts.view
        frmTransaction.BTN_SHOW_TRANSACTION_QUARY.Enabled = cashManagerPermissions.transactions.search
        frmTransaction.BTN_GARD.Enabled = cashManagerPermissions.transactions.inventory
        frmTransaction.MENU_DELETE.Enabled = cashManagerPermissions.transactions.delete
        frmTransaction.MENU_HISTORY_TRANSACTIONS.Enabled = cashManagerPermissions.transactions.transactionLog

        BTN_TRANSACTION.Enabled = cashManagerPermissions.navigation.transactions
        BTN_ADD_TRANSACTION.Enabled = cashManagerPermissions.transactions.add
        BTN_QUARY_TRANSACTION.Enabled = cashManagerPermissions.transactions.search
        ' The account-type inquiry button is controlled by transactions.inventory, the same
        ' permission as frmTransaction.BTN_GARD. Because of this, F3 also depends on
        ' transactions.inventory.
        BTN_QUARY_ACCOUNT_TYPE.Enabled = cashManagerPermissions.transactions.inventory
        BTN_CUSTOMER_PROFIT.Enabled = cashManagerPermissions.transactions.profitSummary
        BTN_QUARY_DENOMINATION.Enabled = cashManagerPermissions.transactions.denominationsReport
        BTN_TRANSACTION_HISTORY.Enabled = cashManagerPermissions.transactions.transactionLog

        ' Expenses
        BTN_EXPENSE.Enabled = cashManagerPermissions.navigation.expenses
        BTN_ADD_EXPENS.Enabled = cashManagerPermissions.expenses.add
        BTN_QUARY_EXPENS.Enabled = cashManagerPermissions.expenses.search

        ' Suppliers
        BTN_SUPPLIER.Enabled = cashManagerPermissions.navigation.suppliers

        ' Customers
        BTN_CUSTOMER.Enabled = cashManagerPermissions.navigation.customers

        ' Transfers
        BTN_MOVE.Enabled = cashManagerPermissions.navigation.transfer

        ' Tasks
        BTN_TASK.Enabled = cashManagerPermissions.navigation.tasks
        ' The notifications button uses the same tasks permission as the Tasks button.
        BTN_NOTIFICATION.Enabled = cashManagerPermissions.navigation.tasks

        ' Settings
        BTN_SETTING.Enabled = cashManagerPermissions.navigation.settings
        ' BTN_CONFIG uses systemSettings, not the settings permission used by BTN_SETTING. F12
        ' checks BTN_CONFIG, so it depends on systemSettings as well.
        BTN_CONFIG.Enabled = cashManagerPermissions.navigation.systemSettings

    End Sub

    Private Sub BTN_STORES_Click(sender As Object, e As EventArgs) Handles BTN_STORES.Click
        frmStore.ShowDialog()
    End Sub
End Class
