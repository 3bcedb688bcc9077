' Lets the user reassign every transaction row from one customer to another, or from one account
' to another, and then optionally delete the emptied source. Both pairs of combo boxes are filled
' on load. Each move button checks that two different items are chosen, counts the source's rows,
' confirms with the user, runs the update, offers deletion and reloads its combos. All SQL runs on
' the connection from DatabaseConnection.GetInstance, held in a field and fetched again into a
' local in two methods. The account move runs its two updates inside one SqlTransaction, while the
' customer move issues a single update without one.
Imports System.Data.SqlClient

Public Class frmTransactionMover

    ''' <summary>
    ''' Shared by the count, move and delete helpers. Commands are executed on it without being
    ''' opened here, so it must already be open when any button is clicked.
    ''' </summary>
    Private conn As SqlConnection = DatabaseConnection.GetInstance()

    Private Sub frmTransactionMover_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' تحميل بيانات العملاء والحسابات عند تحميل الفورم
        loadCustomerData()
        LoadAccountData()
    End Sub

    ''' <summary>
    ''' Both sides of each pair are filled from the same loader, so any item can be picked as source
    ''' or target. The handlers call these loaders again after a move or deletion so the lists
    ''' reflect the change.
    ''' </summary>
    Private Sub loadCustomerData()
        ComboBoxLoader.LoadCustomers(COMBO_CUSTOMER_FROM)
        ComboBoxLoader.LoadCustomers(COMBO_CUSTOMER_TO)
    End Sub

    Private Sub LoadAccountData()
        ComboBoxLoader.LoadAccounts(COMBO_ACCOUNT_FROM)
        ComboBoxLoader.LoadAccounts(COMBO_ACCOUNT_TO)
    End Sub

    ' تنفيذ النقل بين العملاء
    Private Sub BTN_MOVE_Click(sender As Object, e As EventArgs) Handles BTN_MOVE_CUSTOMER.Click
        ' التحقق إذا تم اختيار العملاء
        If COMBO_CUSTOMER_FROM.SelectedItem Is Nothing OrElse COMBO_CUSTOMER_TO.SelectedItem Is Nothing Then
            MessageBox.Show("يرجى اختيار كلا العميلين قبل تنفيذ العملية.", "تحذير", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Return
        End If

        ' التأكد من أن العميل الأول والعميل الثاني ليسا متطابقين
        If COMBO_CUSTOMER_FROM.SelectedValue = COMBO_CUSTOMER_TO.SelectedValue Then
            MessageBox.Show("لا يمكن نقل البيانات إلى نفس العميل. يرجى اختيار عميل مختلف.", "تحذير", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Return
        End If

        ' تحديد العملاء
        Dim customerFromName As String = COMBO_CUSTOMER_FROM.Text
        Dim customerToName As String = COMBO_CUSTOMER_TO.Text
        Dim customerFrom As Integer = COMBO_CUSTOMER_FROM.SelectedValue
        Dim customerTo As Integer = COMBO_CUSTOMER_TO.SelectedValue

        ' التحقق من وجود عمليات للعميل الأول
        Dim transactionCount As Integer = GetTransactionCount(customerFrom)
        If transactionCount = 0 Then
            ' لا توجد عمليات لنقلها
            Dim result As DialogResult = MessageBox.Show($"لا توجد عمليات لنقلها للعميل {customerFromName}. هل تريد حذف هذا العميل؟", "لا توجد عمليات", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            If result = DialogResult.Yes Then
                DeleteCustomer(customerFrom)
                MessageBox.Show($"تم حذف العميل {customerFromName} بنجاح.", "نجاح", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' Reloads whether or not the user agreed to delete, so the combos are refreshed on
            ' every path through this branch.
            loadCustomerData()
        Else
            ' تنفيذ النقل
            Dim confirmation As DialogResult = MessageBox.Show($"سوف يتم نقل {transactionCount} عملية من العميل {customerFromName} إلى العميل {customerToName}. هل تريد المتابعة؟", "تأكيد النقل", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            If confirmation = DialogResult.Yes Then
                ' A single update retargets every row of the source customer. The success message
                ' that follows repeats the count read before the update, not the number of rows
                ' ExecuteNonQuery affected.
                MoveTransactions(customerFrom, customerTo)
                MessageBox.Show($"تم نقل {transactionCount} سجل بنجاح!", "نجاح", MessageBoxButtons.OK, MessageBoxIcon.Information)

                ' بعد نقل المعاملات يسأل المستخدم إذا أراد حذف العميل
                Dim deleteResult As DialogResult = MessageBox.Show($"هل تريد حذف العميل {customerFromName}؟", "حذف العميل", MessageBoxButtons.YesNo, MessageBoxIcon.Warning)
                If deleteResult = DialogResult.Yes Then
                    DeleteCustomer(customerFrom)
                    MessageBox.Show($"تم حذف العميل {customerFromName} بنجاح.", "نجاح", MessageBoxButtons.OK, MessageBoxIcon.Information)
                End If
            End If
            loadCustomerData()
        End If
    End Sub



    ''' <summary>
    ''' ExecuteScalar returns the COUNT(*) result as an object, and Convert.ToInt32 turns it into
    ''' the Integer that the handler compares with zero.
    ''' </summary>
    Private Function GetTransactionCount(customerCode As Integer) As Integer
        Dim transactionCount As Integer = 0
        Dim conn As SqlConnection = DatabaseConnection.GetInstance()

        Using command As New SqlCommand("SELECT COUNT(*) FROM TRANSACTIONS WHERE CUSTOMER_CODE = @CustomerCode", conn)
            command.Parameters.AddWithValue("@CustomerCode", customerCode)
            transactionCount = Convert.ToInt32(command.ExecuteScalar())
        End Using

        Return transactionCount
    End Function

    ''' <summary>
    ''' Runs outside any transaction, and the calling handler has no exception handler around it, so
    ''' a database error propagates out of the click event.
    ''' </summary>
    Private Sub MoveTransactions(customerFrom As Integer, customerTo As Integer)
        ' تنفيذ استعلام SQL لتحديث جميع العمليات الخاصة بالعميل الأول
        Using command As New SqlCommand("UPDATE TRANSACTIONS SET CUSTOMER_CODE = @CustomerTo WHERE CUSTOMER_CODE = @CustomerFrom", conn)
            command.Parameters.AddWithValue("@CustomerTo", customerTo)
            command.Parameters.AddWithValue("@CustomerFrom", customerFrom)
            command.ExecuteNonQuery()
        End Using
    End Sub

    Private Sub DeleteCustomer(customerCode As Integer)
        Dim conn As SqlConnection = DatabaseConnection.GetInstance()

        ' Removes the row keyed by the same code used in TRANSACTIONS.CUSTOMER_CODE. On the move
        ' path it runs only after that code's transactions have been retargeted.
        Using command As New SqlCommand("DELETE FROM CUSTOMER_CODE WHERE CUSTOMER_CODE = @CustomerCode", conn)
            command.Parameters.AddWithValue("@CustomerCode", customerCode)
            command.ExecuteNonQuery()
        End Using
    End Sub

    Private Sub BTN_CLOSE_Click(sender As Object, e As EventArgs) Handles BTN_CLOSE.Click
        Me.Close()
    End Sub

#Region " MoveAccountToAccount "

    ' دالة مساعدة لحساب عدد المعاملات: وضعها في الجدول كمصدر أو هدف
    Private Function GetCountForFrom(accountCode As Integer) As Integer
        ' Counts rows where the account appears in ACCOUNT_IN_CODE; the confirmation shows this
        ' figure as the (from) count.
        Using cmd As New SqlCommand("SELECT COUNT(*) FROM TRANSACTIONS WHERE ACCOUNT_IN_CODE = @Code", conn)
            cmd.Parameters.AddWithValue("@Code", accountCode)
            Return Convert.ToInt32(cmd.ExecuteScalar())
        End Using
    End Function

    ''' <summary>
    ''' Counts rows where the account appears in ACCOUNT_OUT_CODE, shown as the (to) count. The
    ''' handler passes the source account here as well, so both counts describe the source.
    ''' </summary>
    Private Function GetCountForTo(accountCode As Integer) As Integer
        Using cmd As New SqlCommand("SELECT COUNT(*) FROM TRANSACTIONS WHERE ACCOUNT_OUT_CODE = @Code", conn)
            cmd.Parameters.AddWithValue("@Code", accountCode)
            Return Convert.ToInt32(cmd.ExecuteScalar())
        End Using
    End Function

    ' دالة لتنفيذ عملية النقل داخل Transaction
    Private Sub MoveAccountTransactions(accountFrom As Integer, accountTo As Integer, tran As SqlTransaction)
        ' 1) تحديث ACCOUNT_IN_CODE
        Using cmd As New SqlCommand("
            UPDATE TRANSACTIONS
               SET ACCOUNT_IN_CODE = @To
             WHERE ACCOUNT_IN_CODE = @From", conn, tran)
            ' Both updates take the caller's transaction, so they commit or roll back together,
            ' and a failure in the second one undoes the first.
            cmd.Parameters.AddWithValue("@To", accountTo)
            cmd.Parameters.AddWithValue("@From", accountFrom)
            cmd.ExecuteNonQuery()
        End Using

        ' 2) تحديث ACCOUNT_OUT_CODE
        Using cmd As New SqlCommand("
            UPDATE TRANSACTIONS
               SET ACCOUNT_OUT_CODE = @To
             WHERE ACCOUNT_OUT_CODE = @From", conn, tran)
            ' Matches only on ACCOUNT_OUT_CODE, so a row holding the source in both columns is
            ' rewritten once by each update.
            cmd.Parameters.AddWithValue("@To", accountTo)
            cmd.Parameters.AddWithValue("@From", accountFrom)
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    ' دالة لحذف الحساب من الجدول ACCOUNT_CODE
    Private Sub DeleteAccount(accountCode As Integer)
        ' Called only after the move's transaction has been disposed, and never inside it. The
        ' handler wraps the post-move call in its own Try so that a failed delete is reported as a
        ' warning.
        Using cmd As New SqlCommand("DELETE FROM ACCOUNT_CODE WHERE ACCOUNT_CODE = @Code", conn)
            cmd.Parameters.AddWithValue("@Code", accountCode)
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    ' --- Click Handler الجديد -------------------------------
    Private Sub BTN_MOVE_ACCOUNTS_Click(sender As Object, e As EventArgs) Handles BTN_MOVE_ACCOUNTS.Click
        ' 1) تحقق من الاختيار
        If COMBO_ACCOUNT_FROM.SelectedItem Is Nothing OrElse COMBO_ACCOUNT_TO.SelectedItem Is Nothing Then
            MessageBox.Show("يرجى اختيار كلا الحسابين قبل تنفيذ العملية.", "تحذير", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Return
        End If
        ' Equal keys would rewrite rows to the value they already hold, so this guard stops the
        ' operation before any counting.
        If COMBO_ACCOUNT_FROM.SelectedValue = COMBO_ACCOUNT_TO.SelectedValue Then
            MessageBox.Show("لا يمكن نقل البيانات إلى نفس الحساب. يرجى اختيار حساب مختلف.", "تحذير", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Return
        End If

        Dim accountFromName As String = COMBO_ACCOUNT_FROM.Text
        Dim accountToName As String = COMBO_ACCOUNT_TO.Text
        Dim accountFrom As Integer = COMBO_ACCOUNT_FROM.SelectedValue
        Dim accountTo As Integer = COMBO_ACCOUNT_TO.SelectedValue

        ' 2) احسب عدد المعاملات
        Dim cntFrom As Integer = GetCountForFrom(accountFrom)
        Dim cntTo As Integer = GetCountForTo(accountFrom)
        ' Example: 3 rows with the source in ACCOUNT_IN_CODE and 2 with it in ACCOUNT_OUT_CODE
        ' give a total of 5. A single row holding the source in both columns adds to both counts.
        Dim total As Integer = cntFrom + cntTo

        ' 3) لو لا يوجد أي معاملات:
        If total = 0 Then
            Dim res = MessageBox.Show($"لا توجد معاملات مرتبطة بالحساب {accountFromName}.{Environment.NewLine}هل تريد حذف هذا الحساب؟",
                                  "لا توجد معاملات",
                                  MessageBoxButtons.YesNo,
                                  MessageBoxIcon.Question)
            If res = DialogResult.Yes Then
                DeleteAccount(accountFrom)
                MessageBox.Show($"تم حذف الحساب {accountFromName} بنجاح.", "نجاح", MessageBoxButtons.OK, MessageBoxIcon.Information)
                LoadAccountData()
            End If
            ' Returns whether or not the account was deleted; the combos are reloaded only after
            ' an actual deletion on this path.
            Return
        End If

        ' 4) أكد العملية مع تفاصيل من أي مكان إلى أي مكان
        Dim confirmMsg As String =
        $"سيتم نقل كل المعاملات المرتبطة بالحساب:" & Environment.NewLine &
        $"- كـ (من): {cntFrom} سجل" & Environment.NewLine &
        $"- كـ (إلى): {cntTo} سجل" & Environment.NewLine &
        $"الإجمالي: {total} سجل" & Environment.NewLine &
        $"من الحساب [{accountFromName}] إلى [{accountToName}]." & Environment.NewLine &
        "هل تريد المتابعة؟"
        Dim answer = MessageBox.Show(confirmMsg, "تأكيد النقل", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
        If answer <> DialogResult.Yes Then Return

        ' 5) نفّذ النقل داخل Transaction لضمان الأمان
        Using tran As SqlTransaction = conn.BeginTransaction()
            Try
                MoveAccountTransactions(accountFrom, accountTo, tran)
                tran.Commit()
                MessageBox.Show($"تم نقل {total} سجل بنجاح.", "نجاح", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Catch ex As Exception
                Try
                    ' The rollback is guarded so that a failure there does not replace the
                    ' original error, which is the one shown. Returning then skips the deletion
                    ' prompt and the reload.
                    tran.Rollback()
                Catch
                End Try
                MessageBox.Show("حدث خطأ أثناء النقل:" & Environment.NewLine & ex.Message,
                            "خطأ", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Return
            End Try
        End Using

        ' 6) اسأل عن حذف الحساب من الجدول
        Dim delRes = MessageBox.Show($"هل تريد حذف الحساب {accountFromName} بعد النقل؟",
                                 "حذف الحساب",
                                 MessageBoxButtons.YesNo,
                                 MessageBoxIcon.Warning)
        If delRes = DialogResult.Yes Then
            Try
                ' If the database rejects the delete, the message is shown as a warning and
                ' execution continues to the reload below.
                DeleteAccount(accountFrom)
                MessageBox.Show($"تم حذف الحساب {accountFromName} بنجاح.", "نجاح", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Catch ex As Exception
                MessageBox.Show("تعذر حذف الحساب:" & Environment.NewLine & ex.Message,
                            "تحذير", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End Try
        End If

        ' Reached after every successful move, whether the user kept or deleted the source
        ' account.
        LoadAccountData()
    End Sub

#End Region

End Class
