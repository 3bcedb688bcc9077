Imports System.Data.SqlClient
Imports Bunifu.UI.WinForms
Imports Newtonsoft.Json


Partial Public Class frmUsers
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills the user form's permission controls from a stored JSON string, which Json.NET
    ''' deserializes into UserPermissionsModel. Allowed customer, account and store ids become tag
    ''' chips, with names looked up in the DataTables bound to the matching combo boxes, and each
    ''' boolean flag sets one checkbox. The selected-id lists and chip panels are cleared first, so
    ''' loading another user replaces the previous selection instead of merging with it. A blank
    ''' string or a JSON null returns before clearing, leaving the controls as they were.
    ''' BtnAddStore_Click adds store chips by hand from the same store combo.
    ''' </summary>
    Private Sub LoadPermissionsFromJson(json As String)
        If String.IsNullOrWhiteSpace(json) Then Return

        Dim model As UserPermissionsModel = JsonConvert.DeserializeObject(Of UserPermissionsModel)(json)
        If model Is Nothing Then Return
        ' ===== 1. مسح القوائم والـ UI =====
        SelectedCustomers.Clear()
        SelectedAccounts.Clear()
        SelectedStores.Clear()

        ' The panels are cleared together with the Selected lists so chips and stored ids start
        ' from the same empty state.
        FlowLayoutPanelCustomers.Controls.Clear()
        FlowLayoutPanelAccounts.Controls.Clear()
        FlowLayoutPanelStores.Controls.Clear()

        ' ===== 2. تحميل العملاء =====
        If model.global_Permissions?.allowedCustomers IsNot Nothing Then
            ' Every id gets a chip even when its name is not found, labelled with the numbered
            ' fallback from GetCustomerNameById.
            For Each id In model.global_Permissions.allowedCustomers
                Dim name = GetCustomerNameById(id)
                AddTagChip(FlowLayoutPanelCustomers, SelectedCustomers, id, name)
            Next
        End If

        ' ===== 3. تحميل الحسابات =====
        If model.global_Permissions?.allowedAccounts IsNot Nothing Then
            For Each id In model.global_Permissions.allowedAccounts
                Dim name = GetAccountNameById(id)
                AddTagChip(FlowLayoutPanelAccounts, SelectedAccounts, id, name)
            Next

        End If

        ' ===== 4. تحميل المخازن =====
        If model.global_Permissions?.allowedStores IsNot Nothing Then
            For Each id In model.global_Permissions.allowedStores
                Dim name = GetStoreNameById(id)

                AddTagChip(FlowLayoutPanelStores, SelectedStores, id, name)

            Next
        End If

        ' ===== 5. المخزن الافتراضي =====
        Try
            ' A missing defaultStore becomes 0. Any exception from assigning SelectedValue is
            ' swallowed, so a bad default does not stop the checkboxes below from loading.
            COMBO_STORE_DEFAULT.SelectedValue = If(model.global_Permissions?.defaultStore, 0)
        Catch
        End Try

        ' ===== Navigation =====
        ChkNavCashStatistics.Checked = SafeBool(model.cashManager?.navigation?.statistics)
        ' A missing section such as navigation or cashManager turns the whole ?. chain into
        ' Nothing, and SafeBool then shows the box as checked.
        ChkNavCashTransactions.Checked = SafeBool(model.cashManager?.navigation?.transactions)
        ChkNavCashExpenses.Checked = SafeBool(model.cashManager?.navigation?.expenses)
        ChkNavCashSuppliers.Checked = SafeBool(model.cashManager?.navigation?.suppliers)
        ChkNavCashCustomers.Checked = SafeBool(model.cashManager?.navigation?.customers)
        ChkNavCashTransfer.Checked = SafeBool(model.cashManager?.navigation?.transfer)
        ChkNavCashTasks.Checked = SafeBool(model.cashManager?.navigation?.tasks)
        ChkNavCashSettings.Checked = SafeBool(model.cashManager?.navigation?.settings)
        ChkSystemCashSettings.Checked = SafeBool(model.cashManager?.navigation?.systemSettings)

        ' ===== Transactions =====
        ChkTransView.Checked = SafeBool(model.cashManager?.transactions?.view)
        ' Transaction flags follow the same rule: explicit true or false is kept, and an absent
        ' key shows the box as checked.
        ChkTransAdd.Checked = SafeBool(model.cashManager?.transactions?.add)
        ChkTransEdit.Checked = SafeBool(model.cashManager?.transactions?.edit)
        ChkTransDelete.Checked = SafeBool(model.cashManager?.transactions?.delete)
        ChkTransSearch.Checked = SafeBool(model.cashManager?.transactions?.search)
        ChkTransPrint.Checked = SafeBool(model.cashManager?.transactions?.print)
        ChkTransInventory.Checked = SafeBool(model.cashManager?.transactions?.inventory)
        ChkTransProfitSummary.Checked = SafeBool(model.cashManager?.transactions?.profitSummary)
        ChkTransDenominationsReport.Checked = SafeBool(model.cashManager?.transactions?.denominationsReport)
        ChkTransTransactionLog.Checked = SafeBool(model.cashManager?.transactions?.transactionLog)

        ' ===== Expenses =====
        ChkExpenseView.Checked = SafeBool(model.cashManager?.expenses?.view)
        ChkExpenseAdd.Checked = SafeBool(model.cashManager?.expenses?.add)
        ChkExpenseEdit.Checked = SafeBool(model.cashManager?.expenses?.edit)
        ChkExpenseDelete.Checked = SafeBool(model.cashManager?.expenses?.delete)
        ChkExpenseSearch.Checked = SafeBool(model.cashManager?.expenses?.search)

        ' ===== Suppliers =====
        ChkSuppliersView.Checked = SafeBool(model.cashManager?.suppliers?.view)
        ChkSuppliersAdd.Checked = SafeBool(model.cashManager?.suppliers?.add)
        ChkSuppliersEdit.Checked = SafeBool(model.cashManager?.suppliers?.edit)
        ChkSuppliersDelete.Checked = SafeBool(model.cashManager?.suppliers?.delete)
        ChkSuppliersSearch.Checked = SafeBool(model.cashManager?.suppliers?.search)

        ' ===== Customers =====
        ChkCustomersView.Checked = SafeBool(model.cashManager?.customers?.view)
        ChkCustomersAdd.Checked = SafeBool(model.cashManager?.customers?.add)
        ChkCustomersEdit.Checked = SafeBool(model.cashManager?.customers?.edit)
        ChkCustomersDelete.Checked = SafeBool(model.cashManager?.customers?.delete)
        ChkCustomersSearch.Checked = SafeBool(model.cashManager?.customers?.search)

        ' ===== Accounts =====
        ChkAccountsView.Checked = SafeBool(model.cashManager?.accounts?.view)
        ChkAccountsAdd.Checked = SafeBool(model.cashManager?.accounts?.add)
        ChkAccountsEdit.Checked = SafeBool(model.cashManager?.accounts?.edit)
        ChkAccountsDelete.Checked = SafeBool(model.cashManager?.accounts?.delete)
        ChkAccountsSearch.Checked = SafeBool(model.cashManager?.accounts?.search)

        ' ===== Settings =====
        ChkSettingsAddAccountType.Checked = SafeBool(model.cashManager?.settings?.addAccountType)
        ' Settings flags default the same way. For example, JSON without checkUpdates leaves
        ' ChkSettingsCheckUpdates checked.
        ChkSettingsAddExpenseType.Checked = SafeBool(model.cashManager?.settings?.addExpenseType)
        ChkSettingsAddUser.Checked = SafeBool(model.cashManager?.settings?.addUser)
        ChkSettingsUserSessions.Checked = SafeBool(model.cashManager?.settings?.userSessions)
        ChkSettingsBackup.Checked = SafeBool(model.cashManager?.settings?.backup)
        ChkSettingsRestoreBackup.Checked = SafeBool(model.cashManager?.settings?.restoreBackup)
        ChkSettingsCheckUpdates.Checked = SafeBool(model.cashManager?.settings?.checkUpdates)

    End Sub

    ''' <summary>
    ''' Maps Nothing to True, so permissions absent from the JSON display as granted, and only an
    ''' explicit false unchecks a box.
    ''' </summary>
    Private Function SafeBool(value As Boolean?) As Boolean
        Return If(value, True)
    End Function
    Private Function GetCustomerNameById(id As Integer) As String
        ' The filter is built by concatenating the integer id, for example "CUSTOMER_CODE = 42".
        ' If COMBO_CUSTOMER has no DataTable bound, the cast yields Nothing and Select throws. The
        ' first match wins, and with no match the label is the placeholder plus the id.
        Dim rows = CType(COMBO_CUSTOMER.DataSource, DataTable).Select("CUSTOMER_CODE = " & id)
        If rows.Length > 0 Then
            Return rows(0)("CUSTOMER_NAME").ToString()
        End If
        Return "عميل #" & id
    End Function
    Private Sub BtnAddStore_Click(sender As Object, e As EventArgs) Handles BtnAddStore.Click

        ' Assigning Object to Integer uses VB conversion, so a Nothing SelectedValue gives id 0.
        ' Text supplies the chip label.
        Dim id As Integer = COMBO_STORE_CUSTOME.SelectedValue
        Dim name As String = COMBO_STORE_CUSTOME.Text
        AddTagChip(FlowLayoutPanelStores, SelectedStores, id, name)
    End Sub


    Private Function GetAccountNameById(id As Integer) As String
        ' Same lookup as GetCustomerNameById, against the DataTable bound to COMBO_ACCOUNT and
        ' keyed on ACCOUNT_CODE.
        Dim rows = CType(COMBO_ACCOUNT.DataSource, DataTable).Select("ACCOUNT_CODE = " & id)
        If rows.Length > 0 Then
            Return rows(0)("ACCOUNT_NAME").ToString()
        End If
        Return "حساب #" & id
    End Function

    Private Function GetStoreNameById(id As Integer) As String
        ' Reads the same combo as BtnAddStore_Click, so chips loaded from JSON and chips added by
        ' hand get their names from the same table.
        Dim rows = CType(COMBO_STORE_CUSTOME.DataSource, DataTable).Select("STORE_CODE = " & id)
        If rows.Length > 0 Then
            Return rows(0)("STORE_NAME").ToString()
        End If
        Return "مخزن #" & id
    End Function

End Class
