' Keeps a DataTable of accounts loaded from AccountRepository and one DataView over it that a grid
' can bind to and that filters narrow. Each add, update or delete goes to the repository and then
' reloads the whole table through InitializeAccounts, which points the existing DataView at the
' new table instead of replacing it. ApplyFilters turns optional criteria into a RowFilter string,
' FormatCell colours rows and formats money cells, and CalculateAccounts sums balances over the
' loaded rows. The table starts empty, so InitializeAccounts must run before the view or totals
' show any data.
Imports System.Data
Imports System.Drawing
Imports System.Windows.Forms

Public Class AccountViewModel
    Private ReadOnly _accountRepo As New AccountRepository()
    Private _accountTable As New DataTable()
    ''' <summary>
    ''' Built over the initial empty table. Because InitializeAccounts reassigns its Table, anything
    ''' bound to View keeps working after each reload.
    ''' </summary>
    Private _view As New DataView(_accountTable)

    Public ReadOnly Property AccountTable() As DataTable
        Get
            Return _accountTable
        End Get
    End Property

    Public ReadOnly Property View() As DataView
        Get
            Return _view
        End Get
    End Property

    Public Sub InitializeAccounts()

        _accountTable = _accountRepo.GetAccounts("")
        If _accountTable Is Nothing Then
            Throw New InvalidOperationException("GetAccounts() returned Nothing.")
        End If

        ' 3) تأكد من وجود قيمة لـ TableName
        If String.IsNullOrWhiteSpace(_accountTable.TableName) Then
            _accountTable.TableName = "Accounts"
        End If

        ' 4) عيّن الـ View إذا لم يكن معرّفًا، أو حدّث الجدول داخل الـ View
        If _view Is Nothing Then
            ' Only reached if the view was cleared; it then falls back to the new table's default
            ' view.
            _view = _accountTable.DefaultView
        Else
            ' لو الـ View مبنية على جدول قديم، يمكنك ربطها بالجدول الجديد
            _view.Table = _accountTable
        End If
    End Sub



    Public Sub RefreshAccounts()
        InitializeAccounts()
    End Sub

    Public Function AddAccount(newAccount As Account) As Integer
        ' A duplicate name inserts nothing and returns -1, so callers must tell -1 apart from a
        ' real id.
        If _accountRepo.AccountExists(newAccount.accountName) Then
            Return -1
        End If

        Dim accountId = _accountRepo.AddAccount(newAccount)
        RefreshAccounts()
        Return accountId
    End Function

    Public Sub UpdateAccount(newAccount As Account)
        _accountRepo.UpdateAccount(newAccount)
        RefreshAccounts()
    End Sub

    Public Sub DeleteAccount(accountCode As String)
        ' CInt throws on a non-numeric code before the repository is called, so nothing is deleted
        ' and no refresh happens.
        _accountRepo.DeleteAccount(CInt(accountCode))
        RefreshAccounts()
    End Sub


    ''' <summary>
    ''' Checks presence only: monthlyLimit is never parsed, so a value like "abc" still passes.
    ''' </summary>
    Public Function ValidateInputs(accountName As String,
                                   accountType As Integer?,
                                   monthlyLimit As String) As Boolean
        ' ثلاث شروط إلزامية: الاسم، النوع، والحدّ الشهري
        If String.IsNullOrWhiteSpace(accountName) OrElse
           Not accountType.HasValue OrElse
           String.IsNullOrWhiteSpace(monthlyLimit) Then
            Return False
        End If

        Return True
    End Function


    ''' <summary>
    ''' Filters the accounts view by optional store and account type.
    ''' </summary>
    ''' <param name="search">The name of the account.</param>
    ''' <param name="storeCode">Optional store code to filter by. Pass Nothing to skip.</param>
    ''' <param name="accountTypeCode">Optional account type code to filter by. Pass Nothing to skip.</param>
    Public Sub ApplyFilters(search As String, Optional storeCode As Integer? = Nothing, Optional accountTypeCode As Integer? = Nothing)
        If _view Is Nothing Then Exit Sub

        Dim filters As New List(Of String)

        ' 1) فلتر النصّ
        Dim q As String = If(search, String.Empty).Trim()
        ' A null or whitespace-only search adds no name condition.
        If q <> "" Then
            ' بحث محتوائي
            filters.Add($"ACCOUNT_NAME LIKE '%{EscapeRowFilter(q)}%'")
        End If

        ' 2) فلتر الفرع
        If storeCode.HasValue Then
            filters.Add($"STORE_CODE = {storeCode.Value}")
        End If

        ' 3) فلتر نوع الحساب
        If accountTypeCode.HasValue Then
            filters.Add($"ACCOUNT_TYPE_CODE = {accountTypeCode.Value}")
        End If

        ' دمج الفلاتر بـ AND
        _view.RowFilter = String.Join(" AND ", filters)
    End Sub


    Public Function SearchAccounts(searchQuery As String) As DataView
        ' Reloads only when there are no rows; otherwise it filters what is already loaded.
        If _view Is Nothing OrElse _view.Table Is Nothing OrElse _view.Table.Rows.Count = 0 Then
            InitializeAccounts()
        End If

        ApplyFilters(searchQuery, Nothing, Nothing)

        Return _view
    End Function

    Public Sub FormatCell(e As DataGridViewCellFormattingEventArgs, grid As DataGridView)
        If e.RowIndex >= 0 Then
            Dim row = grid.Rows(e.RowIndex)

            ' Format rows where the account is inactive
            If grid.Columns.Contains("IS_ACTIVE") Then
                Dim isActive As Boolean
                ' An inactive row turns grey and the sub exits here, which also skips the balance
                ' colour, the renew-date colour and the number formatting below.
                If Boolean.TryParse(row.Cells("IS_ACTIVE").Value?.ToString(), isActive) AndAlso isActive = False Then
                    row.DefaultCellStyle.BackColor = Color.LightGray
                    row.DefaultCellStyle.ForeColor = Color.Black
                    Exit Sub
                End If
            End If

            ' Format the CURRENT_BALANCE cell
            If grid.Columns(e.ColumnIndex).Name = "CURRENT_BALANCE" Then
                Dim balance As Decimal
                If Decimal.TryParse(e.Value?.ToString(), balance) Then
                    ' This sets the whole row's background from the balance, so 3000 is green and
                    ' 2999.99 is coral.
                    If balance >= 3000 Then
                        row.DefaultCellStyle.BackColor = Color.LightGreen
                    Else
                        row.DefaultCellStyle.BackColor = Color.LightCoral
                    End If
                End If

            End If

            'Format the Account and Renew date
            If grid.Columns(e.ColumnIndex).Name = "ACCOUNT_NAME" Then
                Dim renewDate As DateTime
                ' The name cell turns brown once the current time is at least 60 days after
                ' RENEW_DATE, so a renew date 61 days ago is highlighted and one 59 days ago is
                ' not.
                If DateTime.TryParse(row.Cells("RENEW_DATE").Value?.ToString(), renewDate) AndAlso DateTime.Now >= renewDate.AddDays(60) Then
                    row.Cells("ACCOUNT_NAME").Style.BackColor = Color.Brown
                    row.Cells("ACCOUNT_NAME").Style.ForeColor = Color.White
                End If

            End If

        End If

        ' Sits outside the row-index check, so it runs for every formatting call on these two
        ' columns. A value of 1234.5 shows as "1,234.50", and FormattingApplied stops the grid
        ' from converting it again.
        If grid.Columns(e.ColumnIndex).Name = "CURRENT_BALANCE" OrElse
           grid.Columns(e.ColumnIndex).Name = "MONTHLY_LIMIT" Then

            If IsNumeric(e.Value) Then
                e.Value = Convert.ToDecimal(e.Value).ToString("#,##0.00")
                e.FormattingApplied = True
            End If
        End If
    End Sub

    Public Function CalculateAccounts() As TransactionCalculationsModel

        ' Skips Deleted and Detached rows, whose current values cannot be read. The query is lazy
        ' and runs again for each total and for the count.
        Dim filteredRows = _accountTable.AsEnumerable() _
        .Where(Function(r) r.RowState <> DataRowState.Deleted AndAlso r.RowState <> DataRowState.Detached)

        ' Calculate totals
        ' Total for accounts where IS_CASH_ACCOUNT = 1
        Dim totalCash As Decimal = filteredRows.
            Where(Function(r) r.Field(Of Boolean)("IS_CASH_ACCOUNT")).
            Sum(Function(r) Convert.ToDecimal(r("CURRENT_BALANCE")))

        ' Total for accounts where IS_CASH_ACCOUNT = 0
        Dim totalNonCash As Decimal = filteredRows.
            Where(Function(r) Not r.Field(Of Boolean)("IS_CASH_ACCOUNT")).
            Sum(Function(r) Convert.ToDecimal(r("CURRENT_BALANCE")))

        ' TotalCount counts every non-deleted row, cash or not, and TotalInAll is the sum of the
        ' two partial totals.
        Return New TransactionCalculationsModel With {
            .TotalInCash = totalCash,
            .TotalInRaseed = totalNonCash,
            .TotalInAll = totalCash + totalNonCash,
            .TotalCount = filteredRows.Count()
        }
    End Function

    Private Function EscapeRowFilter(input As String) As String
        ' Doubling single quotes keeps them inside the filter literal. Then brackets, % and * are
        ' each wrapped in brackets so they match literally, turning "50%" into "50[%]".
        Dim result As String = input.Replace("'", "''")
        result = System.Text.RegularExpressions.Regex.Replace(result, "[\[\]%*]", "[$0]")
        Return result
    End Function

    Public Function GetAccountBalance(accountCode As String) As Decimal
        ' Passes the code on as a string, while DeleteAccount converts it to an integer first.
        Return _accountRepo.GetAccountBalance(accountCode)
    End Function

End Class
