Imports System.ComponentModel

''' <summary>
''' The Load methods replace the bound DataTable wholesale through the SupplierMoneyTable setter,
''' which raises PropertyChanged. Add, Update and Delete write to the database first, then patch the
''' cached rows in place and rely on the DataTable's own change events.
''' </summary>
Public Class SupplierMoneyViewModel
    Implements INotifyPropertyChanged

    ' Private fields
    Private ReadOnly _repository As New SupplierMoneyRepository
    ''' <summary>
    ''' This stays Nothing until a Load method runs, so adding, updating or deleting needs a prior
    ''' load.
    ''' </summary>
    Private _supplierMoneyTable As DataTable

    ' Property to expose the DataTable for bindings
    Public Property SupplierMoneyTable As DataTable
        Get
            Return _supplierMoneyTable
        End Get
        Private Set(value As DataTable)
            _supplierMoneyTable = value
            OnPropertyChanged("SupplierMoneyTable")
        End Set
    End Property


    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

    ' Load SupplierMoney
    Public Sub LoadSupplierMoney()
        ' Assigning through the property rather than the field is what raises PropertyChanged, so
        ' bound controls pick up the new table.
        SupplierMoneyTable = _repository.GetSupplierMoney()
    End Sub

    Public Sub LoadFilteredSupplierPayments(supplierCode As String, startDate As String, endDate As String)
        SupplierMoneyTable = _repository.GetSupplierPayments(supplierCode, startDate, endDate)
    End Sub

    Public Sub LoadSupplierPaymentsTotals(supplierCode As String, startDate As String, endDate As String)
        ' The totals table has only SUPPLIER_NAME and AMOUNT. The row-patching methods below
        ' therefore expect a table from one of the other two loads, whose columns they write.
        SupplierMoneyTable = _repository.GetSupplierPaymentsTotals(supplierCode, startDate, endDate)
    End Sub

    Public Function AddNewSupplierMoney(supplierMoney As SupplierMoneyModel) As OperationResult
        Dim result = _repository.AddNewSupplierMoney(supplierMoney)

        If result.IsSuccess Then
            ' The cache is changed only after the database insert succeeds. The ID comes from the
            ' model the repository just filled in, and the name comes from the caller's model
            ' rather than the supplier table.
            Dim newRow As DataRow = SupplierMoneyTable.NewRow()
            newRow("SUPPLIER_MONEY_ID") = supplierMoney.SupplierMoneyId
            newRow("SUPPLIER_CODE") = supplierMoney.SupplierCode
            newRow("SUPPLIER_NAME") = supplierMoney.SupplierName
            newRow("AMOUNT") = supplierMoney.Amount
            newRow("CREATED_DATE") = supplierMoney.CreatedDate
            newRow("UPDATED_DATE") = supplierMoney.UpdatedDate
            newRow("NOTES") = supplierMoney.Notes
            ' Index 0 keeps the new row at the top, matching the descending ID order of
            ' LoadSupplierMoney.
            SupplierMoneyTable.Rows.InsertAt(newRow, 0)
        End If

        Return result
    End Function

    Public Function UpdateSupplierMoney(supplierMoney As SupplierMoneyModel) As OperationResult
        Dim result = _repository.UpdateSupplierPayment(supplierMoney)

        If result.IsSuccess Then
            ' Update the row in the cached DataTable
            Dim row = SupplierMoneyTable.AsEnumerable().FirstOrDefault(Function(r) r.Field(Of Integer)("SUPPLIER_MONEY_ID") = supplierMoney.SupplierMoneyId)
            ' When the loaded table does not contain this ID, the database change still stands and
            ' the cache is left as it is.
            If row IsNot Nothing Then
                row("SUPPLIER_CODE") = supplierMoney.SupplierCode
                row("SUPPLIER_NAME") = supplierMoney.SupplierName
                row("AMOUNT") = supplierMoney.Amount
                row("CREATED_DATE") = supplierMoney.CreatedDate
                row("UPDATED_DATE") = supplierMoney.UpdatedDate
                row("NOTES") = supplierMoney.Notes
            End If
        End If

        Return result
    End Function

    Public Function DeleteSupplierMoney(supplierMoneyId As Integer) As OperationResult
        Dim result = _repository.DeleteSupplierPayment(supplierMoneyId)

        If result.IsSuccess Then
            ' Remove the row from the cached DataTable
            Dim row = SupplierMoneyTable.AsEnumerable().FirstOrDefault(Function(r) r.Field(Of Integer)("SUPPLIER_MONEY_ID") = supplierMoneyId)
            If row IsNot Nothing Then
                SupplierMoneyTable.Rows.Remove(row)
            End If
        End If

        Return result
    End Function

    ''' <summary>
    ''' Colours each data row by its AMOUNT, green above zero and coral otherwise. The value is
    ''' shown with thousands separators and two decimals, so 1234.5 shows as 1,234.50 and -20 as
    ''' -20.00.
    ''' </summary>
    Public Sub FormatCell(e As System.Windows.Forms.DataGridViewCellFormattingEventArgs, grid As System.Windows.Forms.DataGridView)
        ' Check if the column is "AMOUNT"
        If e.RowIndex >= 0 AndAlso grid.Columns(e.ColumnIndex).Name = "AMOUNT" Then
            ' Colouring applies only to data rows, since the header has RowIndex -1, and only when
            ' the value parses as a Decimal. The row's DefaultCellStyle affects every cell in that
            ' row.
            Dim value As Decimal
            If Decimal.TryParse(e.Value?.ToString(), value) Then
                Dim row As System.Windows.Forms.DataGridViewRow = grid.Rows(e.RowIndex)
                If value > 0 Then
                    row.DefaultCellStyle.BackColor = Color.LightGreen ' Positive AMOUNT
                ElseIf value <= 0 Then
                    row.DefaultCellStyle.BackColor = Color.LightCoral ' Zero or negative AMOUNT
                End If
            End If
        End If
        ' Format AMOUNT column values with thousands separators and two decimals
        If grid.Columns(e.ColumnIndex).Name = "AMOUNT" AndAlso IsNumeric(e.Value) Then
            e.Value = Convert.ToDecimal(e.Value).ToString("#,##0.00")
            ' FormattingApplied tells the grid that Value is already the final display text, so no
            ' further formatting is applied.
            e.FormattingApplied = True
        End If

    End Sub


    ' Helper method to raise PropertyChanged event
    Protected Sub OnPropertyChanged(propertyName As String)
        ' The only property name passed in this class is SupplierMoneyTable.
        RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
    End Sub
End Class
