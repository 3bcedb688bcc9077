' Shared helpers that style a transactions DataGridView and show one row in a details form.
' ApplyGridFormatting and UpdateGridHeaders set fonts, alignment, headers, widths and visibility.
' UpdateGridHeaders also reads column visibility from My.Settings and moves the balance columns
' after AMOUNT. HandleCellFormatting has the shape of a CellFormatting handler: it colors cells
' and rewrites date and amount text for each cell. The private shared fields are scratch values
' that every formatting call overwrites and that every grid using the handler shares.
' ShowTransactionDetails copies a selected row into frmViewTransaction and shows it modally.
Option Strict On
Option Explicit On

Imports System.Windows.Forms
Imports System.Drawing
Public Class DataGridTransactionHelper

    ''' <summary>
    ''' Scratch state for HandleCellFormatting only. Each call overwrites these fields, and because
    ''' they are Shared they are common to every grid and every call, so they carry nothing from one
    ''' event to the next.
    ''' </summary>
    Private Shared grid As DataGridView
    Private Shared colName As String
    Private Shared inAccount As Object
    Private Shared outAccount As Object
    Private Shared inValue As String
    Private Shared outValue As String
    Private Shared dateValue As DateTime
    Private Shared amount As Decimal
    Private Shared isCashProfit As Object
    Private Shared userUpdated As Object
    Private Shared UPDATED_BY_NAME As String

    ' ==========================
    ' تنسيق العرض الافتراضي للDataGridView
    ' ==========================
    Public Shared Sub ApplyGridFormatting(grid As DataGridView)
        ' Sets only grid-wide defaults and leaves headers, widths and formats to
        ' UpdateGridHeaders. That method repeats most of these settings but not the dark blue
        ' header background.
        With grid
            ' ===== إعدادات عامة =====
            .AutoGenerateColumns = False
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.None
            .ScrollBars = ScrollBars.Both

            ' ===== خط الخلايا =====
            .DefaultCellStyle.Font = New Font("Arial", 10, FontStyle.Bold)

            ' ===== خط العناوين =====
            .ColumnHeadersDefaultCellStyle.Font = New Font("Arial", 11, FontStyle.Bold)

            ' ===== لون العناوين =====
            .ColumnHeadersDefaultCellStyle.ForeColor = Color.White
            ' A header BackColor shows only when EnableHeadersVisualStyles is False, which
            ' UpdateGridHeaders sets.
            .ColumnHeadersDefaultCellStyle.BackColor = Color.DarkBlue

            ' ===== محاذاة =====
            .DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        End With
    End Sub

    ' ==========================
    ' تنسيق الخلايا عند العرض
    ' ==========================
    Public Shared Sub HandleCellFormatting(sender As Object, e As DataGridViewCellFormattingEventArgs)
        ' Runs once for every cell being painted, so every step below repeats for each cell of a
        ' row. The sender must be the DataGridView raising the event.
        grid = DirectCast(sender, DataGridView)
        ' Header cells have row index -1 and carry no row data to read.
        If e.RowIndex < 0 Then Exit Sub ' تجاوز العناوين

        ' تنسيق أعمدة الرصيد قبل ↔ بعد
        colName = grid.Columns(e.ColumnIndex).Name

        ' إضافة ألوان
        If colName = "IN_BALANCE_BEFORE" Or colName = "IN_BALANCE_AFTER" Then
            ' e.CellStyle affects only this formatting pass of this cell, unlike the
            ' Cells(...).Style changes below.
            e.CellStyle.BackColor = Color.LightGreen
        ElseIf colName = "OUT_BALANCE_BEFORE" Or colName = "OUT_BALANCE_AFTER" Then
            e.CellStyle.BackColor = Color.LightCoral
        End If

        ' ===== تلوين الخلايا حسب وجود الحسابين =====
        ' الخطوة 1: جلب قيم الحسابين
        inAccount = grid.Rows(e.RowIndex).Cells("ACCOUNT_IN_NAME").Value
        ' These row lookups by column name, and those below, need ACCOUNT_IN_NAME,
        ' ACCOUNT_OUT_NAME, ID, UPDATED_BY_NAME and CUSTOMER_NAME columns; a missing name makes
        ' the Cells lookup throw.
        outAccount = grid.Rows(e.RowIndex).Cells("ACCOUNT_OUT_NAME").Value

        ' الخطوة 2: تحويل إلى نصوص ومنع الفراغات
        inValue = If(inAccount Is Nothing, "", inAccount.ToString()).Trim()
        ' Nothing, whitespace-only text and DBNull (whose ToString is empty) all count as an empty
        ' account name.
        outValue = If(outAccount Is Nothing, "", outAccount.ToString()).Trim()

        ' الخطوة 3: تحديد اللون حسب الحالة
        If inValue <> "" AndAlso outValue <> "" Then
            ' تحويل بين حساب داخل وخارج
            grid.Rows(e.RowIndex).Cells("ID").Style.BackColor = Color.Orange
            ' Cells(...).Style is stored on the cell, so these colors persist after this event.
            ' When neither name is filled no branch runs, and any colors stored earlier stay as
            ' they were.
            grid.Rows(e.RowIndex).Cells("ACCOUNT_IN_NAME").Style.BackColor = Color.LightGreen
            grid.Rows(e.RowIndex).Cells("ACCOUNT_OUT_NAME").Style.BackColor = Color.LightCoral
        ElseIf inValue <> "" AndAlso outValue = "" Then
            ' فقط حساب داخل
            grid.Rows(e.RowIndex).Cells("ID").Style.BackColor = Color.LightGreen
            grid.Rows(e.RowIndex).Cells("ACCOUNT_IN_NAME").Style.BackColor = Color.LightGreen

        ElseIf outValue <> "" AndAlso inValue = "" Then
            ' فقط حساب خارج
            grid.Rows(e.RowIndex).Cells("ID").Style.BackColor = Color.LightCoral
            grid.Rows(e.RowIndex).Cells("ACCOUNT_OUT_NAME").Style.BackColor = Color.LightCoral
        End If

        ' ===== تنسيق التاريخ (CREATED_AT و UPDATED_AT) =====
        If (grid.Columns(e.ColumnIndex).Name = "CREATED_AT" AndAlso e.Value IsNot Nothing) _
        Or (grid.Columns(e.ColumnIndex).Name = "UPDATED_AT" AndAlso e.Value IsNot Nothing) Then
            ' Parses the value's text, so both DateTime values and parseable strings are
            ' reformatted to a 12-hour clock with the culture's AM/PM designator. Unparseable text
            ' is left as it is.
            If DateTime.TryParse(e.Value.ToString, dateValue) Then
                e.Value = dateValue.ToString("yyyy-MM-dd hh:mm tt")
                ' Setting FormattingApplied tells the grid to display e.Value as given instead of
                ' applying the column's Format.
                e.FormattingApplied = True
            End If
        End If

        ' ===== تنسيق المبلغ (AMOUNT) =====
        If grid.Columns(e.ColumnIndex).Name = "AMOUNT" AndAlso e.Value IsNot Nothing Then
            ' Replaces the column's N2 format with this pattern; for example 1234.5 becomes
            ' 1,234.50, with separators taken from the current culture.
            If Decimal.TryParse(e.Value.ToString, amount) Then
                e.Value = amount.ToString("#,##0.00")
                e.FormattingApplied = True
            End If
        End If

        ' ======== تنسيق ربح الكاش فقط ========
        If grid.Columns(e.ColumnIndex).Name = "PROFIT" Then
            ' IS_CASH_PROFIT is read only while PROFIT is being formatted. Non-Boolean values such
            ' as DBNull leave the cell's color unchanged.
            isCashProfit = grid.Rows(e.RowIndex).Cells("IS_CASH_PROFIT").Value
            If isCashProfit IsNot Nothing AndAlso TypeOf isCashProfit Is Boolean Then
                If CBool(isCashProfit) Then
                    grid.Rows(e.RowIndex).Cells("PROFIT").Style.BackColor = Color.LightGreen
                Else
                    grid.Rows(e.RowIndex).Cells("PROFIT").Style.BackColor = Color.DodgerBlue
                End If
            End If
        End If

        ' ======== تلوين اسم العميل إذا تم التعديل بواسطة مستخدم ========
        userUpdated = grid.Rows(e.RowIndex).Cells("UPDATED_BY_NAME").Value
        UPDATED_BY_NAME = If(userUpdated Is Nothing, "", userUpdated.ToString()).Trim()

        ' Any non-blank editor name turns CUSTOMER_NAME gold, whichever cell of the row is being
        ' formatted.
        If UPDATED_BY_NAME <> "" Then
            grid.Rows(e.RowIndex).Cells("CUSTOMER_NAME").Style.BackColor = Color.Gold
        End If

        ' ===== تلوين رصيد العميل بعد تنفيذ العملية =====
        If grid.Columns(e.ColumnIndex).Name = "CUSTOMER_BALANCE_AFTER" AndAlso e.Value IsNot Nothing Then
            Dim balance As Decimal
            ' Positive balances turn green and negative ones coral; zero or unparseable text keeps
            ' the default color.
            If Decimal.TryParse(e.Value.ToString(), balance) Then
                If balance > 0 Then
                    e.CellStyle.BackColor = Color.LightGreen
                ElseIf balance < 0 Then
                    e.CellStyle.BackColor = Color.LightCoral
                End If
            End If
        End If
    End Sub

    ' ==========================
    ' تحديث عناوين الأعمدة مع التحقق من وجودها
    ' ==========================
    Public Shared Sub UpdateGridHeaders(ByVal grid As DataGridView)
        ' Tolerates a missing grid. Every column change below is also skipped when the named
        ' column is absent, so the method works on grids that have any subset of these columns.
        If grid Is Nothing Then Return

        With grid
            ' SuspendLayout here and ResumeLayout at the end batch the many width, visibility and
            ' order changes into one layout pass.
            .SuspendLayout()

            ' إعدادات عامة
            .AutoGenerateColumns = False
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.None
            .ScrollBars = ScrollBars.Both
            .CellBorderStyle = DataGridViewCellBorderStyle.Single
            .RowTemplate.Height = 35
            .GridColor = Color.Black
            ' Turning off header visual styles lets the custom header colors take effect.
            .EnableHeadersVisualStyles = False

            ' خط الخلايا
            .DefaultCellStyle.Font = New Font("Arial", 10, FontStyle.Bold)

            ' خط العناوين
            .ColumnHeadersDefaultCellStyle.Font = New Font("Arial", 11, FontStyle.Bold)

            ' لون العناوين
            .ColumnHeadersDefaultCellStyle.ForeColor = Color.White

            ' محاذاة
            .DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter

            ' التحقق من وجود عمود
            Dim ColumnExists = Function(name As String) As Boolean
                                   Return grid.Columns.Contains(name)
                               End Function

            ' تحديث رأس عمود والتحكم في ظهوره
            Dim UpdateColumn = Sub(name As String, header As String, width As Integer, visible As Boolean)
                                   If ColumnExists(name) Then
                                       With grid.Columns(name)
                                           .HeaderText = header
                                           .Width = width
                                           .Visible = visible
                                           .DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                                           ' Text columns have their Format cleared so values show
                                           ' unformatted; HandleCellFormatting still rewrites the
                                           ' date columns.
                                           .DefaultCellStyle.Format = Nothing ' بدون تنسيق رقمي
                                       End With
                                   End If
                               End Sub

            ' تحديث عمود رقمي
            Dim UpdateNumericColumn = Sub(name As String, header As String, width As Integer, visible As Boolean, format As String)
                                          If ColumnExists(name) Then
                                              With grid.Columns(name)
                                                  .HeaderText = header
                                                  .Width = width
                                                  .Visible = visible
                                                  .DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                                                  ' Numeric columns get a .NET format string; with N2,
                                                  ' 1234.5 shows as 1,234.50 in a culture that groups
                                                  ' with commas.
                                                  .DefaultCellStyle.Format = format
                                              End With
                                          End If
                                      End Sub

            ' تمرير الإعدادات للأعمدة
            UpdateColumn("ID", "كود العملية", 50, True)
            UpdateColumn("CUSTOMER_NAME", "اسم العميل", 170, True)
            UpdateColumn("ACCOUNT_IN_NAME", "داخل", 120, True)
            UpdateColumn("ACCOUNT_OUT_NAME", "خارج", 120, True)
            UpdateNumericColumn("AMOUNT", "المبلغ", 100, True, "N2")
            UpdateNumericColumn("PROFIT", "الربح", 70, True, "N2")
            UpdateColumn("STORE_NAME", "المتجر", 70, True)
            ' The two account-profit columns are configured in every case but shown only when this
            ' setting is on.
            Dim useAccountProfit = My.Settings.Switch_UseAccountProfit
            UpdateNumericColumn("PROFIT_ACCOUNT_IN", "ربح الحساب د", 70, useAccountProfit, "N2")
            UpdateNumericColumn("PROFIT_ACCOUNT_OUT", "ربح الحساب خ", 70, useAccountProfit, "N2")
            UpdateNumericColumn("ACCOUNT_OUT_FEE", "التكلفه", 50, True, "N2")
            UpdateColumn("CREATED_AT", "تاريخ العملية", 150, True)
            UpdateColumn("UPDATED_AT", "تاريخ التحديث", 150, True)
            UpdateColumn("NOTES", "ملاحظات", 150, True)
            UpdateColumn("USER_NAME", "المدخل", 100, True)

            ' Each balance column's visibility comes from its own setting, and that visibility
            ' also decides below whether the column is moved next to AMOUNT.
            Dim balanceAfterVisible = My.Settings.EnableCustomerBalanceAfter
            Dim inBalanceBeforeVisible = My.Settings.EnableAccountInBalanceBefore
            Dim inBalanceAfterVisible = My.Settings.EnableAccountInBalanceAfter
            Dim outBalanceBeforeVisible = My.Settings.EnableAccountOutBalanceBefore
            Dim outBalanceAfterVisible = My.Settings.EnableAccountOutBalanceAfter

            UpdateNumericColumn("CUSTOMER_BALANCE_AFTER", "رصيد العميل", 100, balanceAfterVisible, "N2")
            UpdateNumericColumn("IN_BALANCE_BEFORE", "د.قبل", 100, inBalanceBeforeVisible, "N2")
            UpdateNumericColumn("IN_BALANCE_AFTER", "د.بعد", 100, inBalanceAfterVisible, "N2")
            UpdateNumericColumn("OUT_BALANCE_BEFORE", "خ.قبل", 100, outBalanceBeforeVisible, "N2")
            UpdateNumericColumn("OUT_BALANCE_AFTER", "خ.بعد", 100, outBalanceAfterVisible, "N2")


            ' ===== إخفاء الأعمدة غير الضرورية دائماً =====
            If ColumnExists("IS_CASH_PROFIT") Then .Columns("IS_CASH_PROFIT").Visible = False
            ' Hidden columns still hold their values, which is why HandleCellFormatting can go on
            ' reading IS_CASH_PROFIT after it is hidden.
            If ColumnExists("ACCOUNT_IN_CODE") Then .Columns("ACCOUNT_IN_CODE").Visible = False
            If ColumnExists("ACCOUNT_OUT_CODE") Then .Columns("ACCOUNT_OUT_CODE").Visible = False
            If ColumnExists("CUSTOMER_CODE") Then .Columns("CUSTOMER_CODE").Visible = False
            If ColumnExists("CUSTOMER_CURRENT_BALANCE") Then .Columns("CUSTOMER_CURRENT_BALANCE").Visible = False
            If ColumnExists("CREATED_BY") Then .Columns("CREATED_BY").Visible = False
            If ColumnExists("TRANSACTION_TYPE") Then .Columns("TRANSACTION_TYPE").Visible = False

            ' نقل الأعمدة الرصيدية بعد عمود المبلغ
            Dim insertIndex As Integer = If(ColumnExists("AMOUNT"), .Columns("AMOUNT").DisplayIndex, 0) + 1
            Dim moveColumnAfterAmount = Sub(name As String)
                                            ' Hidden balance columns are skipped without advancing
                                            ' insertIndex, so the visible ones stay next to each
                                            ' other. Math.Min keeps the index at or below the last
                                            ' valid display position.
                                            If ColumnExists(name) AndAlso .Columns(name).Visible Then
                                                .Columns(name).DisplayIndex = Math.Min(insertIndex, .Columns.Count - 1)
                                                insertIndex += 1
                                            End If
                                        End Sub
            moveColumnAfterAmount("CUSTOMER_BALANCE_AFTER")
            moveColumnAfterAmount("IN_BALANCE_BEFORE")
            moveColumnAfterAmount("IN_BALANCE_AFTER")
            moveColumnAfterAmount("OUT_BALANCE_BEFORE")
            moveColumnAfterAmount("OUT_BALANCE_AFTER")

            ' The visible argument is true whenever UpdateColumn acts, so these two columns are
            ' shown whenever they exist.
            UpdateColumn("UPDATED_BY_NAME", "تعديل بواسطة", 100, ColumnExists("UPDATED_BY_NAME"))
            UpdateColumn("SOURCE_NAME", "المصدر", 100, ColumnExists("SOURCE_NAME"))

            .ResumeLayout()
        End With
    End Sub

    ' ==========================
    ' عرض تفاصيل المعاملة
    ' ==========================
    Public Shared Sub ShowTransactionDetails(row As DataGridViewRow)
        ' Any failure is caught, reported in a message box, and the form is not shown. This
        ' includes a missing column, a Nothing value in a text cell, or an ID that CInt cannot
        ' convert.
        Try
            ' استخراج القيم من الصف المحدد
            Dim transactionId = row.Cells("ID").Value               ' كود العملية
            ' DBNull cells become empty text, zero or False, so rows with missing optional values
            ' still open.
            Dim customerName As String = If(IsDBNull(row.Cells("CUSTOMER_NAME").Value), "", row.Cells("CUSTOMER_NAME").Value.ToString())  ' اسم العميل
            Dim amount As Decimal = If(IsDBNull(row.Cells("AMOUNT").Value), 0D, Convert.ToDecimal(row.Cells("AMOUNT").Value))         ' المبلغ
            Dim accountInName As String = If(IsDBNull(row.Cells("ACCOUNT_IN_NAME").Value), "", row.Cells("ACCOUNT_IN_NAME").Value.ToString())  ' اسم الحساب الداخل
            Dim accountOutName As String = If(IsDBNull(row.Cells("ACCOUNT_OUT_NAME").Value), "", row.Cells("ACCOUNT_OUT_NAME").Value.ToString())  ' اسم الحساب الخارج
            Dim isCashProfit As Boolean = If(IsDBNull(row.Cells("IS_CASH_PROFIT").Value), False, Convert.ToBoolean(row.Cells("IS_CASH_PROFIT").Value))  ' هل الربح نقدي
            Dim userName As String = If(IsDBNull(row.Cells("USER_NAME").Value), "", row.Cells("USER_NAME").Value.ToString())        ' اسم المستخدم
            Dim profit As Decimal = If(IsDBNull(row.Cells("PROFIT").Value), 0D, Convert.ToDecimal(row.Cells("PROFIT").Value))     ' الربح

            ' فتح نموذج التفاصيل وتمرير الكود
            With frmViewTransaction
                ' إعدادات النموذج
                .TransactionId = CInt(transactionId)  ' كود العملية
                .TXT_CUSTOMER_NAME.Text = customerName ' اسم العميل
                .TXT_USER_NAME.Text = userName ' اسم المستخدم
                .TXT_ACCOUNT_IN_NAME.Text = accountInName ' اسم حساب الداخل
                .TXT_ACCOUNT_OUT_NAME.Text = accountOutName ' اسم حساب الخارج
                ' Shows two decimals without group separators, so 1234.5 appears as 1234.50,
                ' unlike the grouped grid display.
                .TXT_AMOUNT.Text = amount.ToString("0.00") ' المبلغ
                ' The profit box is filled green for cash profit and light blue otherwise.
                ' ShowDialog then blocks until the form closes.
                .TXT_PROFIT.Text = profit.ToString("0.00") ' ربح
                ' لون الخلفية حسب نوع الربح
                .TXT_PROFIT.FillColor = If(isCashProfit, Color.LightGreen, Color.LightBlue) ' لون الخلفية

                ' عرض النموذج
                .ShowDialog()
            End With

        Catch ex As Exception
            MessageBox.Show("حدث خطأ أثناء عرض تفاصيل المعاملة: " & ex.Message)
        End Try
    End Sub

End Class
