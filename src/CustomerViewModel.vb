' Keeps one in-memory customer DataTable, filled from CustomerRepository, and serves it to a form.
' LoadCustomers fills it, and searches, totals and grid formatting then read that same table. A
' delete goes to the repository first and removes the matching local row only on success, so the
' table stays in step without a reload. Adds, updates and stats calls go straight to the
' repository and their results are returned. The two formatting methods colour DataGridView rows
' and cells from column values, and FormatCell also looks up external customers in the local table
' by name.
Imports System.Windows.Forms
Public Class CustomerViewModel

    Private ReadOnly _repository As New CustomerRepository()
    ''' <summary>
    ''' Starts as an empty table with no columns and is replaced as a whole by LoadCustomers or the
    ''' CustomerTable setter; every other member reads it.
    ''' </summary>
    Private _customerTable As New DataTable()
    ''' <summary>
    ''' Reassigned on each CalculateCustomers call as a deferred query over the current table.
    ''' </summary>
    Private validRows As IEnumerable(Of DataRow)

    Public Property CustomerTable As DataTable
        Get
            Return _customerTable       ' ارجاع الجدول الحالي
        End Get
        Set(value As DataTable)
            _customerTable = value      ' تحديث الجدول المحلي
        End Set
    End Property

    Public Function LoadCustomers() As DataTable
        _customerTable = _repository.GetCustomers("")
        Return _customerTable             ' ارجاع الجدول الحالي
    End Function

    Public Function SearchInLocalData(searchQuery As String) As DataTable
        ' An empty or missing table gives a fresh table with no columns, not a clone, so callers
        ' get no schema in that case.
        If _customerTable Is Nothing OrElse _customerTable.Rows.Count = 0 Then
            Return New DataTable()
        End If
        If String.IsNullOrWhiteSpace(searchQuery) Then
            ' A blank query returns the live table itself, so edits to the result change the
            ' cached data.
            Return _customerTable
        Else
            Dim safeQuery As String = EscapeLikeValue(searchQuery)
            ' Both placeholders take the same escaped text; for example, Ali gives CUSTOMER_NAME
            ' LIKE '%Ali%' OR CUSTOMER_PHONE_NUMBER LIKE '%Ali%'.
            Dim filter = String.Format("CUSTOMER_NAME LIKE '%{0}%' OR CUSTOMER_PHONE_NUMBER LIKE '%{1}%'", safeQuery, safeQuery)
            Dim filteredRows As DataRow() = _customerTable.Select(filter)
            ' CopyToDataTable throws on an empty row sequence, so the clone supplies the column
            ' layout when nothing matches.
            Dim filteredTable As DataTable = _customerTable.Clone()
            If filteredRows.Length > 0 Then
                filteredTable = filteredRows.CopyToDataTable()
            End If
            Return filteredTable
        End If
    End Function

    ''' <summary>
    ''' Makes user text literal inside a DataTable LIKE string: wildcard and bracket characters are
    ''' wrapped in brackets, and a single quote is doubled so it cannot close the string; for
    ''' example, 50%'s becomes 50[%]''s.
    ''' </summary>
    Private Shared Function EscapeLikeValue(value As String) As String
        Dim builder As New System.Text.StringBuilder(value.Length)
        For Each ch As Char In value
            Select Case ch
                Case "["c, "]"c, "*"c, "%"c
                    builder.Append("[").Append(ch).Append("]")
                Case "'"c
                    builder.Append("''")
                Case Else
                    builder.Append(ch)
            End Select
        Next
        Return builder.ToString()
    End Function

    Public Function DeleteCustomer(customerCode As Integer) As Boolean

        ' The local row is touched only after the repository reports success; on failure the table
        ' is left as it was.
        If _repository.DeleteCustomerAndTransactions(customerCode) Then

            Dim customerRow = _customerTable.AsEnumerable().FirstOrDefault(Function(row) row.Field(Of Integer)("CUSTOMER_CODE") = customerCode)

            If customerRow IsNot Nothing Then
                ' Rows.Remove detaches the row rather than marking it Deleted; the method still
                ' returns True when no local row matched.
                _customerTable.Rows.Remove(customerRow)
            End If
            Return True
        Else

            Return False
        End If
    End Function
    Public Function AddNewCustomer(customer As CustomerModel) As OperationResult

        Dim result As OperationResult = _repository.AddNewCustomer(customer)

        Return result
    End Function
    Public Function UpdateCustomer(customer As CustomerModel) As OperationResult
        Dim result As OperationResult = _repository.UpdateCustomerInDatabase(customer)

        If result.IsSuccess Then
            Dim customerRow As DataRow = _customerTable.AsEnumerable().
            FirstOrDefault(Function(row) row.Field(Of Integer)("CUSTOMER_CODE") = customer.CustomerCode)
        End If

        Return result
    End Function

    Public Sub FormatCell(e As DataGridViewCellFormattingEventArgs, grid As DataGridView)
        If e.RowIndex >= 0 Then
            Dim currentRow = grid.Rows(e.RowIndex)

            ' Rebuilt on every formatting event and matched by name, so two customers with the
            ' same name share the external colouring.
            Dim externalCustomers As List(Of String) = _customerTable.AsEnumerable().
            Where(Function(row) row.Field(Of Boolean)("IS_EXTERNAL")).
            Select(Function(row) row.Field(Of String)("CUSTOMER_NAME")).
            ToList()

            If grid.Columns.Contains("IS_ACTIVE") Then
                Dim isActive As Boolean = False

                ' A value that does not parse as Boolean skips this check; an inactive row returns
                ' here, so none of the colouring or number formatting below reaches it.
                If Boolean.TryParse(currentRow.Cells("IS_ACTIVE").Value?.ToString(), isActive) Then
                    If Not isActive Then
                        currentRow.DefaultCellStyle.BackColor = Color.LightGray
                        currentRow.DefaultCellStyle.ForeColor = Color.Black
                        Return
                    End If

                End If
            End If

            If grid.Columns(e.ColumnIndex).Name = "BALANCE" Then
                Dim balance As Decimal
                If Decimal.TryParse(e.Value?.ToString(), balance) Then
                    ' Zero is grouped with the negatives: a balance of 0 shows coral and 0.01
                    ' shows green.
                    If balance > 0 Then
                        e.CellStyle.BackColor = Color.LightGreen
                    ElseIf balance <= 0 Then
                        e.CellStyle.BackColor = Color.LightCoral
                    End If
                End If
            End If

            If grid.Columns(e.ColumnIndex).Name = "CUSTOMER_NAME" Then
                Dim customerName = e.Value?.ToString()

                If Not String.IsNullOrEmpty(customerName) AndAlso externalCustomers.Contains(customerName) Then
                    grid.Rows(e.RowIndex).DefaultCellStyle.BackColor = Color.LightBlue
                End If
            End If

            If grid.Columns(e.ColumnIndex).Name = "TOTAL_IN_COME" Then
                If IsNumeric(e.Value) Then
                    e.CellStyle.BackColor = Color.LightGreen
                End If
            ElseIf grid.Columns(e.ColumnIndex).Name = "TOTAL_OUT_COME" Then
                If IsNumeric(e.Value) Then
                    e.CellStyle.BackColor = Color.LightCoral
                End If
            End If

        End If
        ' For example, 1234.5 displays as 1,234.50 using the current culture's separators; setting
        ' FormattingApplied stops the grid from formatting the value again.
        If grid.Columns(e.ColumnIndex).Name = "BALANCE" OrElse
   grid.Columns(e.ColumnIndex).Name = "TOTAL_IN_COME" OrElse
   grid.Columns(e.ColumnIndex).Name = "TOTAL_OUT_COME" Then


            If IsNumeric(e.Value) Then
                e.Value = Convert.ToDecimal(e.Value).ToString("#,##0.00")
                e.FormattingApplied = True
            End If
        End If

        If grid.Columns(e.ColumnIndex).Name = "chkbox" AndAlso e.RowIndex >= 0 Then
            Dim chkValue As Object = grid.Rows(e.RowIndex).Cells("chkbox").Value
            If chkValue IsNot Nothing Then
                ' Only a non-null value that converts to True gives the gold background.
                Dim isChecked As Boolean = Convert.ToBoolean(chkValue)
                If isChecked Then
                    e.CellStyle.BackColor = Color.Gold
                End If
            End If
        End If
    End Sub

    Public Sub FormatHiddenColumn(grid As DataGridView)
        Dim columnName = "IS_EXTERNAL"

        ' Only the rows present at call time are coloured; rows added later stay uncoloured until
        ' this runs again.
        If grid.Columns.Contains(columnName) Then
            For Each row As DataGridViewRow In grid.Rows

                If row.Cells(columnName).Value IsNot Nothing Then
                    Dim ext As Decimal
                    Dim isExt As Boolean
                    Dim extText As String = row.Cells(columnName).Value.ToString()
                    ' False, 0 and text that parses as neither leave the row's colour unchanged.
                    If (Boolean.TryParse(extText, isExt) AndAlso isExt) OrElse (Decimal.TryParse(extText, ext) AndAlso ext <> 0) Then
                        ' The whole row is coloured whenever the value is true or a non-zero number.
                        row.DefaultCellStyle.BackColor = Color.DarkOrange
                    End If
                End If
            Next
        End If
    End Sub
    Public Function CalculateCustomers() As TransactionCalculationsModel

        ' Deleted and detached rows are excluded because reading the fields of a deleted row
        ' throws.
        validRows = CustomerTable.AsEnumerable().
                    Where(Function(row) row.RowState <> DataRowState.Deleted AndAlso
                            row.RowState <> DataRowState.Detached)

        ' For example, balances 100, -40 and 0 give TotalIn 100, TotalOut -40 and TotalCount 3; a
        ' zero balance passes both filters but adds nothing.
        Dim totalIn As Decimal = validRows.
                            Where(Function(row) row.Field(Of Decimal)("BALANCE") >= 0).
                            Sum(Function(row) Convert.ToDecimal(row("BALANCE")))


        Dim totalOut As Decimal = validRows.
                            Where(Function(row) row.Field(Of Decimal)("BALANCE") <= 0).
                            Sum(Function(row) Convert.ToDecimal(row("BALANCE")))

        Return New TransactionCalculationsModel With {
        .TotalIn = totalIn,
        .TotalOut = totalOut,
        .TotalCount = validRows.Count
    }
    End Function

    Public Function GetCustomerStats(customerCode As Integer, Optional startDate As DateTime? = Nothing, Optional endDate As DateTime? = Nothing) As CustomerStatsModel
        ' Missing dates are passed on as Nothing, leaving range handling to the repository.
        Return _repository.GetCustomerStats(customerCode, startDate, endDate)
    End Function

End Class
