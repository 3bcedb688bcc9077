' Runs the user-management screen. It lists users in a grid and lets the operator add, update or
' delete a user. It also turns checkboxes, chip lists and a default store into a permissions JSON
' document. A double-clicked row fills the inputs through HandleSelection and switches the form
' into edit mode. The saved data then goes through BuildPermissionsJson into a UserModel that is
' passed to _viewModel. Shared fields such as selectedUserID, selectedUserName, SelectedCustomers
' and SelectedAccounts link the grid selection and chip panels to the add, update and delete
' handlers. Each successful write reloads the grid and clears the inputs, which puts the form back
' in add mode.
Imports Bunifu.UI.WinForms.BunifuButton
Imports Guna.UI2.WinForms
Imports Newtonsoft.Json

Partial Public Class frmUsers
    Inherits System.Windows.Forms.Form

    Private Sub frmUsers_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' 1. تحميل البيانات
        _viewModel.LoadUsers()

        ' 2. تحديث الواجهة
        RefreshDataGrid()
        ' This must follow RefreshDataGrid, because the named columns exist only after the grid's
        ' DataSource is bound.
        UpdateGridHeaders()

        ' 4. التركيز على الحقل الأول


        BeginInvoke(Sub() TXT_USER_NAME.Focus())

        ' Each loader sets the combo's DataSource, and the DirectCast lines below rely on that
        ' source being a DataTable.
        ComboBoxLoader.LoadCustomersByTransactionCount(COMBO_CUSTOMER)
        ComboBoxLoader.LoadAccountsByTransactionCount(COMBO_ACCOUNT)
        ComboBoxLoader.LoadStores(COMBO_STORE_CUSTOME)
        ComboBoxLoader.LoadStores(COMBO_STORE_DEFAULT)

        ' The bound tables are kept in fields. storeTable comes from the custom-store combo only,
        ' although both store combos are loaded the same way.
        customerTable = DirectCast(COMBO_CUSTOMER.DataSource, DataTable)
        accountTable = DirectCast(COMBO_ACCOUNT.DataSource, DataTable)
        storeTable = DirectCast(COMBO_STORE_CUSTOME.DataSource, DataTable)


    End Sub

    ''' <summary>
    ''' Disposing here releases the form and its controls as it closes, so this instance cannot be
    ''' shown again.
    ''' </summary>
    Private Sub frmUsers_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        Me.Dispose()
    End Sub

#Region "Buttons Customer Region"

    ' دالة مساعدة لتحديث العرض
    Private Sub RefreshDataGrid()
        ' 1. إعادة تحميل البيانات
        _viewModel.LoadUsers()

        ' 2. تحديث DataGridView
        DataGridResult.DataSource = _viewModel.UserTable

        ' 3. (اختياري) مسح حقول الإدخال
        ClearInputs()
    End Sub

    Private Sub BTN_ADD_Click(sender As Object, e As EventArgs) Handles BTN_ADD.Click
        Try
            ' التحقق من المدخلات
            If Not ValidateUserFields(TXT_USER_NAME.Text, TXT_PASSWORD_WORD.Text, TXT_PASSWORD_WORD_AGAIN.Text) Then
                ' ValidateUserFields has already shown its own warning, so nothing more is
                ' reported here.
                Return
            End If
            ' تحويل الصلاحيات إلى JSON
            Dim permissionsJson As String = BuildPermissionsJson()

            ' Name and password are trimmed only here, after validation compared the untrimmed
            ' text. So "abc " and "abc" fail the match check, even though both would be stored as
            ' "abc".
            Dim User As New UserModel With {
            .UserName = TXT_USER_NAME.Text.Trim(),
            .Password = TXT_PASSWORD_WORD.Text.Trim(),
            .IsAdmin = ToggleSwitchAdmin.Checked,
            .PremissonsJson = permissionsJson
        }
            ' _viewModel decides whether the add succeeded, and its Message is shown either way.
            Dim result As OperationResult = _viewModel.AddNewUser(User)

            If result.IsSuccess Then
                MessageHelper.ShowSuccess(result.Message, "عملية ناجحه")
                ' Reloads the grid and clears the inputs, which also returns the form to add mode.
                RefreshDataGrid()
            Else
                MessageHelper.ShowError(result.Message, "خطأ")
            End If
        Catch ex As Exception
            MessageHelper.ShowError($"حدث خطأ أثناء الإضافة: {ex.Message}", "خطأ")
        End Try
    End Sub

    Private Sub BTN_UPDATE_Click(sender As Object, e As EventArgs) Handles BTN_UPDATE.Click
        Try
            ' التحقق من المدخلات
            If Not ValidateUserFields(TXT_USER_NAME.Text, TXT_PASSWORD_WORD.Text, TXT_PASSWORD_WORD_AGAIN.Text) Then
                Return
            End If
            Dim permissionsJson As String = BuildPermissionsJson()

            ' selectedUserID comes from the last double-clicked row. HandleSelection blanks the
            ' password fields, so an update passes validation only after the password is typed
            ' again.
            Dim updatedUser As New UserModel With {
            .UserId = selectedUserID,
             .UserName = TXT_USER_NAME.Text.Trim(),
            .Password = TXT_PASSWORD_WORD.Text.Trim(),
            .IsAdmin = ToggleSwitchAdmin.Checked,
            .PremissonsJson = permissionsJson
        }
            Dim result = _viewModel.UpdateUser(updatedUser)

            If result.IsSuccess Then
                ' تحديث بيانات المستخدم الحالي إذا كان المحدث هو نفسه
                Dim updatedUserData As UserModel = result.Data
                ' The signed-in user is matched by the user name returned from the update. Editing
                ' one's own account therefore replaces Mcontrol.currentUser, with freshly
                ' deserialized permissions, for the rest of the session.
                If updatedUserData.UserName = Mcontrol.currentUser.UserName Then
                    ' Reads the JSON written by BuildPermissionsJson back into the typed
                    ' permissions model.
                    Dim permissions As UserPermissionsModel = JsonConvert.DeserializeObject(Of UserPermissionsModel)(updatedUserData.PremissonsJson)
                    updatedUserData.UserPermissions = permissions
                    Mcontrol.currentUser = updatedUserData
                End If
                MessageHelper.ShowSuccess(result.Message, "عملية ناجحه")
                RefreshDataGrid()
            Else
                MessageHelper.ShowError(result.Message, "خطأ")
            End If
        Catch ex As Exception
            MessageHelper.ShowError($"حدث خطأ أثناء التحديث: {ex.Message}", "خطأ")
        End Try
    End Sub

    Private Sub BTN_DELETE_Click(sender As Object, e As EventArgs) Handles BTN_DELETE.Click
        Try
            ' تأكيد الحذف
            Dim confirm = MessageBox.Show($"هل أنت متأكد من أنك تريد حذف المستخدم {selectedUserName}؟", "تحذير", MessageBoxButtons.YesNo, MessageBoxIcon.Warning)

            ' Only Yes goes ahead; No leaves the selection and edit mode unchanged.
            If confirm = DialogResult.Yes Then
                ' Deletes by selectedUserID, while the prompt showed selectedUserName; both were
                ' set by the same HandleSelection call.
                Dim result = _viewModel.DeleteUser(selectedUserID)

                If result.IsSuccess Then
                    MessageHelper.ShowSuccess(result.Message, "عملية ناجحه")
                    RefreshDataGrid()
                Else
                    MessageHelper.ShowError(result.Message, "خطأ")
                End If
            End If
        Catch ex As Exception
            MessageHelper.ShowError($"حدث خطأ أثناء الحذف: {ex.Message}", "خطأ")
        End Try
    End Sub

    ' دالة مساعدة لمسح الحقول
    Private Sub ClearInputs()
        TXT_USER_NAME.Text = String.Empty
        TXT_PASSWORD_WORD.Text = String.Empty
        TXT_PASSWORD_WORD_AGAIN.Text = String.Empty
        ToggleSwitchAdmin.Checked = False

        ' Hides update, delete and cancel and shows add, so the next save creates a new user.
        ToggleEditMode(False)
        TXT_USER_NAME.Focus()
    End Sub

#End Region

#Region "DATA Grid Events"


    Private Sub DataGridResult_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridResult.CellDoubleClick
        ' RowIndex is -1 for the column header row, so double-clicks on the header are ignored.
        If e.RowIndex >= 0 Then
            Dim row = DataGridResult.Rows(e.RowIndex)
            HandleSelection(row)
        End If
    End Sub

    ' دالة موحدة لمعالجة التحديد
    Private Sub HandleSelection(row As DataGridViewRow)
        ' Cells are looked up by the DataTable column names. The hidden PERMISSIONS_JSON column
        ' can still be read here because it is only hidden, not removed.
        selectedUserID = row.Cells("USER_ID").Value.ToString()
        selectedUserName = row.Cells("USER_NAME").Value.ToString()
        selectedIsAdmin = Convert.ToBoolean(row.Cells("IS_ADMIN").Value)
        selectedPremissonsJson = row.Cells("PERMISSIONS_JSON").Value.ToString()

        ' Permission controls are restored from the row's JSON before the text fields are filled.
        LoadPermissionsFromJson(selectedPremissonsJson)
        TXT_USER_NAME.Text = selectedUserName
        ' The stored password is never put back into the form; both password fields stay blank.
        TXT_PASSWORD_WORD.Text = String.Empty
        TXT_PASSWORD_WORD_AGAIN.Text = String.Empty
        ToggleSwitchAdmin.Checked = selectedIsAdmin
        ToggleEditMode(True)
    End Sub

    ' دالة موحدة لتحديث عناوين الشبكة
    Private Sub UpdateGridHeaders()
        With DataGridResult
            .Columns("USER_ID").HeaderText = "كود المستخدم"
            .Columns("USER_NAME").HeaderText = "اسم المستخدم"
            .Columns("IS_ADMIN").HeaderText = "مدير النظام"
            ' The column is hidden rather than removed so HandleSelection can still read the JSON
            ' from the row.
            .Columns("PERMISSIONS_JSON").Visible = False

            .CellBorderStyle = DataGridViewCellBorderStyle.Single
            .Font = New Font("Arial", 10, FontStyle.Bold)
            .RowTemplate.Height = 35
            .GridColor = Color.Black
            .EnableHeadersVisualStyles = False
            ' Fill stretches the visible columns across the whole grid width.
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
        End With
    End Sub


#End Region

#Region "validate"

    ' دالة التحقق من صحة المدخلات
    Private Function ValidateUserFields(userName As String, password As String, passwordAgain As String) As Boolean
        ' Checks run in order and stop at the first failure, each with its own warning.
        ' Whitespace-only input such as "   " counts as empty.
        If String.IsNullOrWhiteSpace(userName) OrElse String.IsNullOrWhiteSpace(password) OrElse String.IsNullOrWhiteSpace(passwordAgain) Then
            MessageHelper.ShowWarning("يرجى ملء جميع الحقول.", "تنبيه")
            Return False
        End If
        ' Index -1 means no default store is chosen. This guard runs before BuildPermissionsJson
        ' converts that combo's SelectedValue to defaultStore.
        If COMBO_STORE_DEFAULT.SelectedIndex = -1 Then
            MessageHelper.ShowWarning("يرجي اختيار متجر افتراضي", "تنبيه")
            Return False
        End If
        ' Compares the raw, untrimmed texts, so a trailing space in only one field is reported as
        ' a mismatch.
        If Not password = passwordAgain Then
            MessageHelper.ShowWarning("كلمات المرور غير متطابقة.", "تنبيه")
            Return False
        End If
        Return True
    End Function

#End Region

#Region "Cancel button"
    ' معالج زر الإلغاء
    Private Sub BTN_CANCEL_Click(sender As Object, e As EventArgs) Handles BTN_CANCEL.Click
        ' إعادة تعيين حالة الواجهة
        ToggleEditMode(False)
        ' ClearInputs also resets edit mode and focus, so cancelling leaves the form ready for a
        ' new user.
        ClearInputs()
    End Sub

    'close form
    Private Sub BTN_CLOSE_Click(sender As Object, e As EventArgs) Handles BTN_CLOSE.Click
        ' Closing raises FormClosing, which then disposes the form.
        Me.Close()
    End Sub

#End Region

#Region "enable disable Talpe button All-Grid-Group-KeyUp "

    ' دالة لتبديل وضع التعديل
    Private Sub ToggleEditMode(isEditMode As Boolean)
        ' تمكين زر الإضافة فقط في وضع عدم التعديل
        BTN_ADD.Visible = Not isEditMode

        ' تمكين أزرار التحديث والحذف والإلغاء فقط في وضع التعديل
        BTN_UPDATE.Visible = isEditMode
        BTN_CANCEL.Visible = isEditMode
        BTN_DELETE.Visible = isEditMode
        ' إعادة تعيين التركيز إلى حقل الإدخال
        TXT_USER_NAME.Focus()
    End Sub

#End Region



#Region "PERMISSIONS"

    Private Sub BtnAddCustomer_Click(sender As Object, e As EventArgs) Handles BtnAddCustomer.Click
        ' SelectedValue gives the id from the combo's value member and Text gives the displayed
        ' name. The chip shows the name but records the id.
        Dim customerId As Integer = CInt(COMBO_CUSTOMER.SelectedValue)
        Dim customerName As String = COMBO_CUSTOMER.Text
        AddTagChip(FlowLayoutPanelCustomers, SelectedCustomers, customerId, customerName)
    End Sub

    Private Sub BtnAddAccount_Click(sender As Object, e As EventArgs) Handles BtnAddAccount.Click
        Dim accountId As Integer = CInt(COMBO_ACCOUNT.SelectedValue)
        Dim accountName As String = COMBO_ACCOUNT.Text
        AddTagChip(FlowLayoutPanelAccounts, SelectedAccounts, accountId, accountName)
    End Sub


    ''' <summary>
    ''' targetList is the same list instance that BuildPermissionsJson serializes, so adding or
    ''' removing a chip directly changes the permissions that get saved.
    ''' </summary>
    Private Sub AddTagChip(targetPanel As FlowLayoutPanel, targetList As List(Of Integer), itemId As Integer, itemName As String)
        ' Duplicate ids are ignored, so each id appears once in the list and has exactly one chip.
        If targetList.Contains(itemId) Then Return

        Dim newTag As New Guna2Chip()
        newTag.Text = itemName
        ' The id is also kept on the chip's Tag.
        newTag.Tag = itemId
        newTag.FillColor = Color.FromArgb(74, 159, 213) ' أزرق هادئ
        newTag.BorderColor = Color.FromArgb(54, 139, 193)
        newTag.ForeColor = Color.White
        newTag.BorderThickness = 1
        newTag.AutoRoundedCorners = True
        newTag.BorderRadius = 15
        newTag.Font = New Font("Segoe UI", 9, FontStyle.Bold)
        newTag.AutoSize = True
        newTag.Margin = New Padding(3)
        newTag.IsClosable = True
        ' The lambda captures this chip, its panel, its list and its id. A click on the chip
        ' removes exactly that chip and that id and nothing else.
        AddHandler newTag.Click, Sub(s, ev)
                                     targetPanel.Controls.Remove(newTag)
                                     targetList.Remove(itemId)
                                 End Sub

        targetPanel.Controls.Add(newTag)
        targetList.Add(itemId)
    End Sub

    ''' <summary>
    ''' Builds the permissions tree from the current state of the controls and serializes it. The
    ''' allowed lists are the live selection lists as they stand at call time.
    ''' </summary>
    Private Function BuildPermissionsJson() As String
        ' defaultStore applies CInt to the default-store combo's SelectedValue. Both callers run
        ' ValidateUserFields first, and it rejects an unselected combo.
        Dim permissions As New UserPermissionsModel With {
        .global_Permissions = New UserPermissionsModel.GlobalPermissions With {
            .allowedCustomers = SelectedCustomers,
            .allowedAccounts = SelectedAccounts,
            .allowedStores = SelectedStores,
            .defaultStore = CInt(COMBO_STORE_DEFAULT.SelectedValue)
        },
         .cashManager = New UserPermissionsModel.CashManagerPermissions With {
             .navigation = New UserPermissionsModel.NavigationPermissions With {
             .statistics = ChkNavCashStatistics.Checked,
            .transactions = ChkNavCashTransactions.Checked,
            .expenses = ChkNavCashExpenses.Checked,
            .suppliers = ChkNavCashSuppliers.Checked,
            .customers = ChkNavCashCustomers.Checked,
            .transfer = ChkNavCashTransfer.Checked,
            .tasks = ChkNavCashTasks.Checked,
            .settings = ChkNavCashSettings.Checked,
                 .systemSettings = ChkSystemCashSettings.Checked
        },
            .transactions = New UserPermissionsModel.TransactionsPermissions With {
            .view = ChkTransView.Checked,
            .add = ChkTransAdd.Checked,
            .edit = ChkTransEdit.Checked,
            .delete = ChkTransDelete.Checked,
            .search = ChkTransSearch.Checked,
            .print = ChkTransPrint.Checked,
            .inventory = ChkTransInventory.Checked,
            .profitSummary = ChkTransProfitSummary.Checked,
            .denominationsReport = ChkTransDenominationsReport.Checked,
            .transactionLog = ChkTransTransactionLog.Checked
        },
            .expenses = New UserPermissionsModel.ExpensesPermissions With {
            .view = ChkExpenseView.Checked,
            .add = ChkExpenseAdd.Checked,
            .edit = ChkExpenseEdit.Checked,
            .delete = ChkExpenseDelete.Checked,
            .search = ChkExpenseSearch.Checked
        },
            .suppliers = New UserPermissionsModel.SuppliersPermissions With {
            .view = ChkSuppliersView.Checked,
            .add = ChkSuppliersAdd.Checked,
            .edit = ChkSuppliersEdit.Checked,
            .delete = ChkSuppliersDelete.Checked,
            .search = ChkSuppliersSearch.Checked
        },
            .customers = New UserPermissionsModel.CustomersPermissions With {
            .view = ChkCustomersView.Checked,
            .add = ChkCustomersAdd.Checked,
            .edit = ChkCustomersEdit.Checked,
            .delete = ChkCustomersDelete.Checked,
            .search = ChkCustomersSearch.Checked
        },
            .accounts = New UserPermissionsModel.AccountsPermissions With {
            .view = ChkAccountsView.Checked,
            .add = ChkAccountsAdd.Checked,
            .edit = ChkAccountsEdit.Checked,
            .delete = ChkAccountsDelete.Checked,
            .search = ChkAccountsSearch.Checked
        },
            .settings = New UserPermissionsModel.SettingsPermissions With {
            .addAccountType = ChkSettingsAddAccountType.Checked,
            .addExpenseType = ChkSettingsAddExpenseType.Checked,
            .addUser = ChkSettingsAddUser.Checked,
            .userSessions = ChkSettingsUserSessions.Checked,
            .backup = ChkSettingsBackup.Checked,
            .restoreBackup = ChkSettingsRestoreBackup.Checked,
            .checkUpdates = ChkSettingsCheckUpdates.Checked
        }
    }
}
        ' The indented output is stored as PremissonsJson and read back with
        ' JsonConvert.DeserializeObject in the update handler.
        Return JsonConvert.SerializeObject(permissions, Formatting.Indented)
    End Function

#End Region




End Class
