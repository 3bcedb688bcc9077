Public Class frmLogin
    Private authService As New AuthService()
    ''' <summary>
    ''' End stops the whole program at once. It does not only close this form.
    ''' </summary>
    Private Sub BunifuImageButton2_Click(sender As Object, e As EventArgs) Handles BunifuImageButton2.Click
        End
    End Sub

    Private Sub btnLogIn_Click(sender As Object, e As EventArgs) Handles btnLogIn.Click
        Try
            ' الحصول على البيانات من الحقول
            Dim Username As String = TXT_USER_NAME.Text.Trim()
            Dim Password As String = TXT_PASSWORD.Text.Trim()
            Dim Serial As String = TXT_SERIAL.Text.Trim()
            Dim DeviceId = Environment.MachineName()

            ' استدعاء دالة الـ Login من خدمة المصادقة
            Dim loggedInUser As UserModel = authService.Login(Username, Password, Serial, DeviceId)

            ' تعيين المستخدم الحالي بعد الـ Login الناجح
            Mcontrol.currentUser = loggedInUser
            ' حفظ السيريال إذا تم تفعيل الخيار
            If chkRemember.Checked Then
                ' The untrimmed text is stored, while Login received the trimmed value.
                My.Settings.SavedSerial = TXT_SERIAL.Text
            Else
                My.Settings.SavedSerial = ""
            End If
            ' Reached only when Login returns without throwing, so a failed attempt never changes
            ' the saved serial or time.
            My.Settings.LoginTime = DateTime.Now
            ' حفظ التغييرات
            My.Settings.Save()
            ' رسالة الترحيب مع كلمة لطيفة
            Dim welcomeMessage = String.Format("مرحبا {0}", loggedInUser.UserName)

            ' جمل عشوائية لطيفة
            Dim phrases As New List(Of String) From {
              "سبحان الله وبحمده", "سبحان الله العظيم", "لا إله إلا الله",
              "الحمد لله", "الله أكبر", "لا حول ولا قوة إلا بالله"
    }

            ' اختيار جملة عشوائية
            Dim random As New Random()
            ' Next(Count) returns 0 to Count-1, so the index always falls inside the list.
            Dim selectedPhrase As String = phrases(random.Next(phrases.Count))

            welcomeMessage &= Environment.NewLine & selectedPhrase

            ' التحقق من ميعاد التجديد الاشتراك
            Dim expireDateString = loggedInUser.SubscriptionEnd
            Dim expireDate As Date
            ' SubscriptionEnd must match yyyy-MM-dd exactly. An empty or differently formatted
            ' value skips the renewal warning without an error.
            If Date.TryParseExact(expireDateString, "yyyy-MM-dd", Nothing, Globalization.DateTimeStyles.None, expireDate) Then
                ' Whole days from today: an end date three days ahead gives 3 and warns, and
                ' yesterday gives -1 and does not.
                Dim daysLeft = (expireDate - Date.Today).Days

                'تنبيه إذا كان المستخدم متبقي له أقل من أو يساوي 7 أيام
                If daysLeft <= 7 AndAlso daysLeft >= 0 Then
                    welcomeMessage &= $"{Environment.NewLine}⚠️ تنبيه: معاد تجديد الاشتراك هو {expireDate:yyyy-MM-dd}"
                End If
            End If

            ' عرض رسالة ترحيب باستخدام MessageHelper
            MessageHelper.ShowSuccess(welcomeMessage, "أهلا بك")

            ' إخفاء شاشة الـ Login
            Me.Hide()
            ' The labels are filled before ApplyUserPermissions shows the forms, so they never
            ' appear with placeholder text.
            frmMain.LAB_APP_NAME.Text = loggedInUser.CustomerName
            frmProductsMain.LAB_APP_NAME.Text = "نظام إدارة المنتجات"
            frmMain.LAB_USER.Text = loggedInUser.UserName

            ' استدعاء دالة لتطبيق الصلاحيات بناءً على الدور
            ApplyUserPermissions(loggedInUser.Role)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Login Failed", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    ' فحص زر الكيبورد داخل TXT_USER_NAME
    Private Sub TXT_USER_NAME_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TXT_USER_NAME.KeyPress
        ' Asc of the Enter key char is 13, which equals Keys.Enter.
        If Asc(e.KeyChar) = Keys.Enter Then
            ' Execute the same logic as the login button
            btnLogIn_Click(sender, e)
            e.Handled = True ' Prevent the default Enter key behavior (beep)
        End If
    End Sub

    ' فحص زر الكيبورد داخل TXT_PASSWORD
    Private Sub TXT_PASSWORD_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TXT_PASSWORD.KeyPress
        If Asc(e.KeyChar) = Keys.Enter Then
            ' Execute the same logic as the login button
            btnLogIn_Click(sender, e)
            e.Handled = True ' Prevent the default Enter key behavior (beep)
        End If
    End Sub

    ' فحص زر الكيبورد داخل TXT_SERIAL
    Private Sub TXT_SERIAL_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TXT_SERIAL.KeyPress
        If Asc(e.KeyChar) = Keys.Enter Then
            ' Execute the same logic as the login button
            btnLogIn_Click(sender, e)
            e.Handled = True ' Prevent the default Enter key behavior (beep)
        End If
    End Sub

    Private Sub frmLogin_Load(sender As Object, e As EventArgs) Handles Me.Load
        LAB_VER_APP.Text = "Version " & AppHelper.GetCurrentVersion()
        Me.BeginInvoke(Sub()
                           TXT_USER_NAME.Focus()
                       End Sub)
        ' Ticking the box keeps the remembered serial on the next successful login. Unticking it
        ' clears the saved serial then.
        If Not String.IsNullOrEmpty(My.Settings.SavedSerial) Then
            TXT_SERIAL.Text = My.Settings.SavedSerial
            chkRemember.Checked = True
        End If
    End Sub

    Private Sub Label1_Click(sender As Object, e As EventArgs) Handles Label1.Click
        ' طلب كلمة المرور من المستخدم
        Dim enteredPassword As String = InputBox("من فضلك أدخل كلمة المرور:", "التحقق من كلمة المرور")

        ' التحقق من كلمة المرور المدخلة
        If enteredPassword = My.Settings.LoginDatabaseManagerPassword Then
            ' كلمة المرور صحيحة
            MessageBox.Show("تم التحقق من كلمة المرور بنجاح.", "نجاح", MessageBoxButtons.OK, MessageBoxIcon.Information)
            frmDatabaseManager.Show()
        Else
            ' كلمة المرور غير صحيحة
            MessageBox.Show("كلمة المرور غير صحيحة. حاول مرة أخرى.", "خطأ", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If

    End Sub

    Private Sub BTN_SETTING_Click(sender As Object, e As EventArgs) Handles BTN_SETTING.Click
        frmSettingConntiction.ShowDialog()
    End Sub

    Public Sub ApplyUserPermissions(role As ProgramRoleEnum)
        Select Case role
            Case ProgramRoleEnum.FullAccess
                frmMain.Show()
                frmMain.BTN_SHOP.Visible = True

            Case ProgramRoleEnum.CashOnly
                frmMain.Show()
            Case ProgramRoleEnum.ProductOnly
                frmProductsMain.Show()

            Case Else
                MessageBox.Show("الصلاحية غير معروفة. سيتم عرض جميع الوظائف.", "تنبيه", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End Select
    End Sub

    Private Sub ToggleLoginUi(enabled As Boolean)
        TXT_USER_NAME.Enabled = enabled
        TXT_PASSWORD.Enabled = enabled
        TXT_SERIAL.Enabled = enabled
        btnLogIn.Enabled = enabled
        BTN_SETTING.Enabled = enabled
    End Sub

    Private Async Sub frmLogin_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        ' Focus is set again here because the update step disables the fields, so the focus
        ' request queued in Load may land on a disabled box.
        Await EnsureDatabaseUpToDateAsync()
        TXT_USER_NAME.Focus()
    End Sub

    Private Async Function EnsureDatabaseUpToDateAsync() As Task
        Try
            ToggleLoginUi(False)
            LBL_DB_STATUS.Text = "جارٍ فحص وتحديث قاعدة البيانات..."
            LBL_DB_STATUS.ForeColor = Color.DimGray
            PGB_DB.Visible = True

            Dim currentVersion As String = AppHelper.GetCurrentVersion()

            Dim connStr As String = "Server=" & My.Settings.ServerName & ";Database=CashManagerDB;User Id=" & My.Settings.DatabaseUserId & ";Password=" & My.Settings.DatabasePassword & ";TrustServerCertificate=True;"
            ' The version runner works on a pool thread so the form keeps painting while the
            ' loader spins. The code after Await resumes on the UI thread, so it can touch
            ' controls.
            Await Task.Run(Sub()
                               Dim runner As New VersionRunner(connStr, "CashManager")
                               runner.Run(currentVersion)
                           End Sub)

            LBL_DB_STATUS.Text = "قاعدة البيانات محدّثة وجاهزة."
            LBL_DB_STATUS.ForeColor = Color.ForestGreen
        Catch ex As Exception
            LBL_DB_STATUS.Text = "فشل تحديث قاعدة البيانات. راجع الإعدادات أو المسؤول."
            LBL_DB_STATUS.ForeColor = Color.IndianRed
            ' Only the login button is disabled here, so the Finally block decides what else gets
            ' re-enabled.
            btnLogIn.Enabled = False
            BTN_SETTING.Enabled = True

            MessageBox.Show("حدث خطأ أثناء تحديث قاعدة البيانات:" + vbCrLf + ex.Message, "Database Update Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            PGB_DB.Visible = False
            ' The login fields and button are re-enabled only when the status colour was set by
            ' the success path. After a failed update only the settings button stays usable, so
            ' the connection can be changed before trying again.
            If LBL_DB_STATUS.ForeColor = Color.ForestGreen Then
                ToggleLoginUi(True)
            End If
        End Try
    End Function
End Class
