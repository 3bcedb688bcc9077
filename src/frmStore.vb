''' <summary>
''' A Windows Forms screen for keeping a list of stores: it loads them through the view model, shows
''' them in a grid, and lets the user add, rename or delete one. Double-clicking a row copies that
''' store's code and name into two fields and switches the buttons to edit mode, and update and
''' delete then act on that stored code. Each successful add, update or delete rebinds the grid,
''' which empties the textbox and returns the buttons to add mode. Input checking only rejects a
''' blank or whitespace name.
''' </summary>
Public Class frmStore

    ' === 1. CLASS LEVEL DECLARATIONS (المتغيرات) ===
    Private _viewModel As New StoreViewModel()

    ' متغيرات لتخزين بيانات السطر المحدد حالياً
    Private selectedStoreCode As Integer
    Private selectedStoreName As String

    ' === 2. FORM LOAD & CONFIGURATION ===
    Public Sub New()
        ' This call is required by the designer.
        InitializeComponent()
        ' Called after InitializeComponent so the style is applied to controls that already exist.
        FormHelper.ApplyStandardStyle(Me, "المخازن", FormHelper.FormSizePreset.Small)
    End Sub


    Private Sub frmStore_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' 1. تحميل البيانات
        _viewModel.LoadStores()

        ' 2. تعبئة الجريد
        RefreshDataGrid()

        ' 3. وضع المؤشر في مربع اسم المخزن
        Me.BeginInvoke(Sub()
                           ' BeginInvoke runs this after the load handler returns and the form is
                           ' shown, because a control on a form that is not yet visible cannot
                           ' take focus.
                           TXT_STORE_NAME.Focus()
                       End Sub)

        ' 4. تطبيق تنسيق الجريد الموحد
        DataGridHelper.ApplyDefaultStyle(Me.DataGridResult, DataGridViewAutoSizeColumnsMode.Fill)
    End Sub

    Private Sub frmStore_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        Me.Dispose()
    End Sub

    ' === 3. HELPER METHODS (دوال مساعدة) ===

    ' --- أ) تحديث البيانات في الجريد ---
    Private Sub RefreshDataGrid()
        ' Clearing the source first makes the grid rebind even when Stores returns the same list
        ' object, so changes made in that list appear.
        Me.DataGridResult.DataSource = Nothing
        Me.DataGridResult.DataSource = _viewModel.Stores

        ' Every refresh also leaves edit mode, so after an update or delete the buttons go back to
        ' Add only.
        ClearInputs()
    End Sub

    Private Sub BTN_ADD_Click(sender As Object, e As EventArgs) Handles BTN_ADD.Click
        ' Any exception from the view model or model setup is caught below and shown as an error
        ' message rather than ending the handler unhandled.
        Try
            ' أ) التحقق أولاً
            If Not ValidateFields(TXT_STORE_NAME.Text) Then Exit Sub

            ' ب) تجهيز الموديل
            Dim newStore As New StoreModel() With {
            .StoreName = TXT_STORE_NAME.Text.Trim()
        }

            ' ج) إرسال الطلب
            Dim result As OperationResult = _viewModel.AddNewStore(newStore)

            ' د) التنفيذ
            If result.IsSuccess Then
                MessageHelper.ShowSuccess(result.Message, "عملية ناجحه")
                RefreshDataGrid()
            Else
                MessageHelper.ShowError(result.Message, "خطأ")
            End If

        Catch ex As Exception
            MessageHelper.ShowError("حدث خطأ أثناء الإضافة: " & ex.Message, "خطأ")
        End Try
    End Sub

    Private Sub BTN_UPDATE_Click(sender As Object, e As EventArgs) Handles BTN_UPDATE.Click
        Try
            If Not ValidateFields(TXT_STORE_NAME.Text) Then Exit Sub

            ' The code comes from the last double-clicked row, not from whatever row is
            ' highlighted in the grid now.
            Dim updateStore As New StoreModel() With {
            .StoreCode = selectedStoreCode,
            .StoreName = TXT_STORE_NAME.Text.Trim()
        }

            Dim result As OperationResult = _viewModel.UpdateStore(updateStore)

            If result.IsSuccess Then
                MessageHelper.ShowSuccess(result.Message, "عملية ناجحه")
                RefreshDataGrid()
            Else
                MessageHelper.ShowError(result.Message, "خطأ")
            End If

        Catch ex As Exception
            MessageHelper.ShowError("حدث خطأ أثناء التعديل: " & ex.Message, "خطأ")
        End Try
    End Sub

    Private Sub BTN_DELETE_Click(sender As Object, e As EventArgs) Handles BTN_DELETE.Click
        Try
            ' طلب تأكيد
            Dim confirm = MessageBox.Show($"هل أنت متأكد من حذف المخزن '{selectedStoreName}'؟", "تأكيد", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation)

            ' Only Yes deletes; choosing No leaves the form in edit mode with the same selection.
            If confirm = DialogResult.Yes Then
                Dim res As OperationResult = _viewModel.DeleteStore(selectedStoreCode)

                If res.IsSuccess Then
                    MessageHelper.ShowSuccess(res.Message, "عملية ناجحه")
                    RefreshDataGrid()
                Else
                    MessageHelper.ShowError(res.Message, "خطأ")
                End If
            End If

        Catch ex As Exception
            MessageHelper.ShowError("حدث خطأ أثناء الحذف: " & ex.Message, "خطأ")
        End Try
    End Sub

    ' === 5. GRID EVENT HANDLER (حدث اختيار الصف) ===

    Private Sub DataGridResult_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridResult.CellDoubleClick
        ' Double-clicking the header row gives a RowIndex of -1, which is skipped.
        If e.RowIndex >= 0 Then
            HandleSelection(DataGridResult.Rows(e.RowIndex))
        End If
    End Sub

    ' الدالة البرمجية للتعبئة (Population Logic)
    Private Sub HandleSelection(row As DataGridViewRow)
        ' 1. سحب المودل المرتبط بالصف
        Dim selectedStore As StoreModel = TryCast(row.DataBoundItem, StoreModel)

        ' TryCast gives Nothing when the row is not bound to a StoreModel, and then the fields and
        ' buttons stay as they were.
        If selectedStore IsNot Nothing Then

            ' 2. تخزين القيم في المتغيرات (ليستخدمها التعديل والحذف لاحقاً)
            Me.selectedStoreCode = selectedStore.StoreCode
            Me.selectedStoreName = selectedStore.StoreName

            ' 3. تعبئة الواجهة بياناته الحقيقية
            Me.TXT_STORE_NAME.Text = Me.selectedStoreName

            ' 4. تفعيل وضع التعديل للأزرار
            ToggleEditMode(True)
        End If
    End Sub

    Private Sub BTN_CANCEL_Click(sender As Object, e As EventArgs) Handles BTN_CANCEL.Click
        ClearInputs()
    End Sub

    ' === 7. GENERAL HELPERS ===
    Private Sub ClearInputs()
        Me.TXT_STORE_NAME.Text = String.Empty

        ' إعادة المؤشر للمربع بعد التنظيف لتسهيل الأمور
        Me.TXT_STORE_NAME.Focus()

        ToggleEditMode(False)
    End Sub

    ''' <summary>
    ''' Gets the untrimmed text, so "  A " passes here and is saved as "A" because the callers trim
    ''' it.
    ''' </summary>
    Private Function ValidateFields(name As String) As Boolean
        ' فحص للتأكد أن المدخلات غير فارغة
        If String.IsNullOrWhiteSpace(name) Then
            MessageHelper.ShowWarning("يرجى إدخال اسم المخزن.", "تنبيه")
            Return False
        End If

        Return True
    End Function

    ' دالة لتغيير ظهور الأزرار (Add/Update/Delete)
    Private Sub ToggleEditMode(isEditMode As Boolean)
        ' The two modes are exclusive: after HandleSelection only Update, Delete and Cancel show,
        ' and after ClearInputs only Add shows.
        BTN_ADD.Visible = Not isEditMode
        BTN_UPDATE.Visible = isEditMode
        BTN_DELETE.Visible = isEditMode
        BTN_CANCEL.Visible = isEditMode
    End Sub


    Private Sub BTN_CLOSE_Click(sender As Object, e As EventArgs) Handles BTN_CLOSE.Click
        Me.Close()
    End Sub

    ' === 8. KEYBOARD SHORTCUTS (Esc = Close) ===
    Private Sub frmStore_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        ' Escape closes the form the same way BTN_CLOSE does, so the FormClosing handler runs in
        ' both cases.
        If e.KeyCode = Keys.Escape Then
            Me.Close()
        End If
    End Sub

End Class
