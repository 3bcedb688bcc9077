' Shows one installment plan's summary and its installments in a grid, and lets the user pay
' unpaid installments one at a time. The constructor keeps the plan id and summary. Load fills the
' header boxes from the summary. LoadInstallments then reloads the plan to get its customer code,
' binds the installment table, adds a pay-button column and hides internal columns. A confirmed
' payment marks the installment paid, records an incoming cash transaction and a customer account
' entry, and reloads the grid. customerCode is only set by LoadInstallments, so it must run before
' any payment is posted.
Imports System.Windows.Forms
' --- استيراد منطق MVVM ---
Imports CashManager.ViewModels
Imports CashManager.Models
Imports CashManager.Enums
Imports CashManager.Utils
Public Class frmInstallmentDetails
    Dim transViewModel As New TransactionViewModel
    Dim viewModel As New InstallmentViewModel
    Dim customerTransactionViewModel As New CustomerTransactionViewModel
    Dim ExternalCustomerCode = 0
    ''' <summary>
    ''' Filled from the reloaded plan row, not from _planInfo, and used as the customer of each
    ''' account entry; stays empty if the plan lookup fails.
    ''' </summary>
    Dim customerCode As String = ""

    ' 🔹 متغيرات لحفظ بيانات الخطة
    Private ReadOnly _planId As Integer
    Private ReadOnly _planInfo As InstallmentModel


    ''' <summary>
    ''' planInfo only feeds the header boxes and the account entry's reference, while planId drives
    ''' every reload and the payment call.
    ''' </summary>
    Sub New(planId As Integer, planInfo As InstallmentModel)
        InitializeComponent()
        FormHelper.ApplyStandardStyle(Me, "عرض الأقساط")
        _planId = planId
        _planInfo = planInfo
    End Sub

    Private Sub frmInstallmentDetails_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' The cash transaction is posted under this code; the customer entry goes to the plan's
        ' customer.
        ExternalCustomerCode = transViewModel.GetExternalCustomerCode()
        TXT_INVOICE_ID.Text = _planInfo.InvoiceId
        TXT_CUSTOMER_NAME.Text = _planInfo.CustomerName
        TXT_DATE_STATED.Text = _planInfo.StartDate.ToShortDateString()
        TXT_TOTAL_AMOUNT.Text = _planInfo.TotalAmount.ToString("N2")
        TXT_PAID_AMOUNT.Text = _planInfo.PaidAmount.ToString("N2")
        TXT_MONTHS_COUNT.Text = _planInfo.MonthsCount

        ' Runs before styling so the bound columns and the added button column exist when the
        ' styles are applied.
        LoadInstallments()
        ' تطبيق أنماط العرض للشبكة
        DataGridHelper.ApplyDefaultStyle(DataGridResult)
        Dim Options As GridStyleOptions = InstallmentStyleFactory.GetStyleOptionsInstallmentDetailes()
        DataGridStylingHelper.ApplyStyling(DataGridResult, Options)

    End Sub

    Private Sub LoadInstallments()

        Try
            Dim plan = viewModel.GetPlan(_planId)
            If plan Is Nothing Then
                MessageBox.Show("لم يتم العثور على خطة التقسيط.")
                Me.Close()
                Exit Sub
            End If
            ' Read from the database plan rather than the passed summary, which gives it no
            ' customer code.
            customerCode = plan("CUSTOMER_CODE").ToString

            Dim table As DataTable = viewModel.GetInstallments(_planId)
            ' Rebinding replaces all rows, so AddPayButton must run again after each load to swap
            ' cells on paid rows.
            DataGridResult.DataSource = table


            ' ✅ إضافة الزر بعد تحميل الأقساط
            AddPayButton()


            ' Columns are looked up by name, so a table missing any listed column throws here and
            ' lands in the Catch below.
            FormatGrid()
        Catch ex As Exception
            MessageBox.Show("خطأ أثناء تحميل الأقساط: " & ex.Message)
        End Try


    End Sub

    Private Sub FormatGrid()
        With DataGridResult
            ' ترجمة الأعمدة
            .Columns("INSTALLMENT_ID").HeaderText = "الرقم"
            .Columns("DUE_DATE").HeaderText = "تاريخ الاستحقاق"
            .Columns("AMOUNT").HeaderText = "المبلغ"
            .Columns("IS_PAID").HeaderText = "تم الدفع"
            .Columns("PAID_DATE").HeaderText = "تاريخ الدفع"
            .Columns("NOTES").HeaderText = "ملاحظات"
            .Columns("INSTALLMENT_ID").Visible = False
            ' Hidden but still read by AddPayButton and the click handler to decide whether a row
            ' can be paid.
            .Columns("IS_PAID").Visible = False


            .Columns("INSTALLMENT_PLAN_ID").Visible = False
            .Columns("REF_TRANSACTION_ID").Visible = False
            .Columns("CREATED_BY").Visible = False
            .Columns("CREATED_AT").Visible = False
            .Columns("UPDATED_BY").Visible = False
            .Columns("UPDATED_AT").Visible = False


        End With
    End Sub


    Private Sub DataGridResult_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridResult.CellContentClick

        ' Header clicks arrive with RowIndex -1 and have no row to read.
        If e.RowIndex < 0 Then Exit Sub

        Dim colName = DataGridResult.Columns(e.ColumnIndex).Name
        If colName = "BTN_PAY" Then
            Dim row = DataGridResult.Rows(e.RowIndex)
            Dim installmentId = Convert.ToInt32(row.Cells("INSTALLMENT_ID").Value)
            Dim amount = Convert.ToDecimal(row.Cells("AMOUNT").Value)
            Dim isPaid = Convert.ToBoolean(row.Cells("IS_PAID").Value)

            ' Paid rows normally show a text cell instead of a button, so this is a second check
            ' on the bound value.
            If isPaid Then
                MessageBox.Show("تم دفع هذا القسط مسبقًا.")
                Exit Sub
            End If

            Using dlg As New frmPayInstallmentDialog()
                dlg.ShowDialog()

                If dlg.IsConfirmed Then ' ✅ تأكيد العملية قبل الدفع
                    ' ✅ تنفيذ الدفع
                    ' تعديل تاريخ الدفع فى الدفعة معا تسجيل حركة جديدة
                    viewModel.PayInstallment(installmentId, _planId, dlg.Notes)
                    ' The amount comes from the clicked row, while the invoice number and customer
                    ' name come from the header boxes filled on Load.
                    Dim transModel As TransactionModel = transViewModel.BuildTransactionModel(
                    ExternalCustomerCode,
                    amount,
                    TXT_INVOICE_ID.Text,
                    "تحصيل قسط من " &
                    TXT_CUSTOMER_NAME.Text, TransactionTypeEnum.IN_COMING,
                    TransactionSourceEnum.TA7SEEL_AKSAT,
                    dlg.SelectedAccountCode
                    )
                    ' ✅ سجل حساب العميل
                    Dim customerTransModel As CustomerTransactionModel = New CustomerTransactionModel With {
                        .RefId = _planInfo.InvoiceId,
                        .AccountCode = dlg.SelectedAccountCode,
                        .Amount = 0.0,
                        .CustomerCode = customerCode,
                        .PaymentTypeCode = 1, '  نقدي
                        .PaidAmount = amount,
                        .Notes = dlg.Notes,
                        .CREATED_BY = Mcontrol.currentUser.UserId,
                        .CREATED_AT = DateTime.Now
                    }
                    transViewModel.AddNewTransaction(transModel)
                    customerTransactionViewModel.AddTransaction(customerTransModel)

                    ' Reloading rebinds the table, so the row just paid now reads IS_PAID true and
                    ' loses its button.
                    LoadInstallments()

                    MessageBox.Show("تم تسجيل دفع القسط بنجاح.")
                End If
            End Using
        End If
    End Sub

    Private Sub AddPayButton()
        ' The column is added only on the first load; later reloads keep the existing column and
        ' only fix up cells.
        If Not DataGridResult.Columns.Contains("BTN_PAY") Then
            Dim btnCol As New DataGridViewButtonColumn()
            btnCol.Name = "BTN_PAY"
            btnCol.HeaderText = ""
            btnCol.Text = "💵 دفع"
            btnCol.UseColumnTextForButtonValue = True
            btnCol.Width = 60
            DataGridResult.Columns.Add(btnCol)
        End If

        For Each row As DataGridViewRow In DataGridResult.Rows
            Dim isPaid = Convert.ToBoolean(row.Cells("IS_PAID").Value)
            If isPaid Then
                ' A text cell replaces the button cell, so a row whose IS_PAID is true shows no
                ' clickable button.
                row.Cells("BTN_PAY") = New DataGridViewTextBoxCell()
            End If
        Next
    End Sub

End Class
