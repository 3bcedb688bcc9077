''' <summary>
''' Program-wide state and small form helpers. Being a module, its members are reached unqualified
''' from every file. Dalnetix is a project-level alias of this module, so Dalnetix.currentUser is
''' this same currentUser.
''' </summary>
Public Module Mcontrol

    Public appName As String = "CashManager"

    ''' <summary>
    ''' The signed-in user, set by frmLogin after a successful login and replaced by frmUsers when
    ''' the user edits his own record.
    ''' </summary>
    Public currentUser As UserModel

    Public snackHelper As SnackbarHelper

    ''' <summary>
    ''' Which caller opened the shared lookup forms (frmGetCustomer, frmGetAccount, frmGetProduct);
    ''' 0 opens them for adding and editing.
    ''' </summary>
    Public TEMP_GET_CUSTOMER As Integer
    Public TEMP_GET_ACCOUNT As Integer
    Public TEMP_GET_PRODUCT As Integer

    ''' <summary>
    ''' Which screen opens frmTransactionQuary, as a ScreenTransitions value.
    ''' </summary>
    Public TEMP_TRANSACTION_QUARY As Integer

    ''' <summary>
    ''' The condition is appended right after the table name, so it must carry its own keyword, such
    ''' as "ORDER BY ...". On any error a message is shown and an empty table is returned.
    ''' </summary>
    Public Function FillComboBox(combo As ComboBox, tableName As String, displayMember As String, valueMember As String, Optional condition As String = "") As DataTable
        Dim dt As New DataTable
        Try
            dt = DatabaseManager.ExecuteDataTable($"SELECT * FROM {tableName} {condition}", Nothing)
            combo.DataSource = dt
            combo.DisplayMember = displayMember
            combo.ValueMember = valueMember
        Catch ex As Exception
            MessageHelper.ShowError("Error: " & ex.Message, "خطأ")
        End Try
        Return dt
    End Function

    ''' <summary>
    ''' The value and display columns of a lookup table, as the data source of a grid combo column.
    ''' </summary>
    Public Function LoadCombo(tableName As String, valueMember As String, displayMember As String) As DataTable
        Return DatabaseManager.ExecuteDataTable($"SELECT {valueMember}, {displayMember} FROM {tableName}", Nothing)
    End Function

    ''' <summary>
    ''' The WHERE fragment pasted after a column name: "= 5" when the combo has a selection, and
    ''' "LIKE '%'" (every row) when it is empty.
    ''' </summary>
    Public Function ChkLike(combo As ComboBox) As String
        If String.IsNullOrEmpty(combo.Text) OrElse combo.SelectedValue Is Nothing Then
            Return "LIKE '%'"
        End If
        Return "= " & combo.SelectedValue.ToString()
    End Function

    Public Sub BindNumberTextBoxEvents(textBox As TextBox)
        NumberTextBoxHelper.BindNumberValidation(textBox)
    End Sub

    ''' <summary>
    ''' Empties the entry controls inside the container (frmProducts' ResetForm): text cleared,
    ''' nothing selected, switches off.
    ''' </summary>
    Public Sub ClearControls(container As Control)
        For Each c As Control In container.Controls
            If TypeOf c Is TextBox Then
                c.Text = ""
            ElseIf TypeOf c Is ComboBox Then
                DirectCast(c, ComboBox).SelectedIndex = -1
            ElseIf TypeOf c Is Bunifu.UI.WinForms.BunifuToggleSwitch2 Then
                DirectCast(c, Bunifu.UI.WinForms.BunifuToggleSwitch2).Checked = False
            End If
            If c.HasChildren Then ClearControls(c)
        Next
    End Sub

End Module
