' Holds account-type data for a data-bound grid view and raises change notifications whenever a
' displayed table property is replaced. Loading methods swap AccountTypeTable for whatever the
' repository returns. GetAccountTypeSelectedDate first snapshots the current table so that a later
' BackOriginalDataTable can restore it, so those two must be called in that order.
' CalculateAccountType reads the current table into the public total fields, and FormatCell
' colours and formats grid cells from the same column names.
Imports System.ComponentModel

Public Class AccountTypeViewModel
    Implements INotifyPropertyChanged

    Private ReadOnly _repository As AccountTypeRepository
    Private _originalDataTable As DataTable
    Private _accountTypeTable As DataTable
    Private _accountsUnderType As DataTable
    Private validRows As IEnumerable(Of DataRow)
    Public totalAmountPresent As Double
    Public totalAmountOpening As Double
    Public totalAmountDifference As Double
    Public totalResult As Integer
    Public Sub New()
        _repository = New AccountTypeRepository()
    End Sub

    Public Property OriginalDataTable As DataTable
        Get
            Return _originalDataTable
        End Get
        Private Set(value As DataTable)
            _originalDataTable = value
            OnPropertyChanged(NameOf(OriginalDataTable))
        End Set
    End Property
    Public Property AccountTypeTable As DataTable
        Get
            Return _accountTypeTable
        End Get
        Private Set(value As DataTable)
            _accountTypeTable = value
            OnPropertyChanged(NameOf(AccountTypeTable))
        End Set
    End Property

    Public Property AccountsUnderType As DataTable
        Get
            Return _accountsUnderType
        End Get
        Private Set(value As DataTable)
            _accountsUnderType = value
            OnPropertyChanged(NameOf(AccountsUnderType))
        End Set
    End Property

    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

    Public Sub LoadAccountTypes()
        AccountTypeTable = _repository.GetAccountTypes()
    End Sub

    Public Sub GetTransactionSummary(startDate As String, endDate As String)
        AccountTypeTable = _repository.GetTransactionSummary(startDate, endDate)
    End Sub
    Public Sub GetAccountTypeSelectedDate(selectedDate As String)
        ' The snapshot is written to the field directly, so no OriginalDataTable notification
        ' fires. Copy keeps it independent of later changes to the live table, and this line
        ' throws if AccountTypeTable is Nothing.
        _originalDataTable = AccountTypeTable.Copy()
        AccountTypeTable = _repository.GetAccountTypeSelectedDate(selectedDate)
    End Sub

    Public Sub GetAccountsUnderType(accountTypeCode As Integer, selectedDate As String)
        AccountTypeTable = _repository.GetAccountsUnderType(accountTypeCode, selectedDate)
    End Sub
    Public Sub BackOriginalDataTable()
        ' With no snapshot this sets the table to Nothing, so a second call in a row leaves the
        ' grid empty.
        AccountTypeTable = _originalDataTable
        _originalDataTable = Nothing
    End Sub

    Public Function AddNewAccountType(accountType As AccountTypeModel) As OperationResult
        Dim result As OperationResult = _repository.AddNewAccountType(accountType)
        Return result
    End Function
    Public Function UpdateAccountType(accountType As AccountTypeModel) As OperationResult
        Dim result As OperationResult = _repository.UpdateAccountTypeInDatabase(accountType)

        If result.IsSuccess Then

        End If

        Return result
    End Function
    Public Function DeleteAccountType(accountTypeCode As Integer) As OperationResult
        Dim result As OperationResult = _repository.DeleteAccountType(accountTypeCode)

        ' The in-memory row is removed only after the repository reports success, so a failed
        ' delete leaves the grid unchanged.
        If result.IsSuccess Then
            ' Actualizar la tabla en memoria si es necesario
            Dim rowToDelete = AccountTypeTable.AsEnumerable() _
            .FirstOrDefault(Function(row) row.Field(Of Integer)("ACCOUNT_TYPE_CODE") = accountTypeCode)

            If rowToDelete IsNot Nothing Then
                ' Rows.Remove detaches the row, which also keeps it out of later totals.
                AccountTypeTable.Rows.Remove(rowToDelete)
            End If
        End If

        Return result
    End Function
    ''' <summary>
    ''' Nothing, DBNull and empty text all become 0, so a null total adds nothing to a sum. Other
    ''' values go through Convert.ToDecimal, which throws on non-numeric text.
    ''' </summary>
    Private Function SafeToDecimal(ByVal value As Object) As Decimal
        If (value Is Nothing OrElse IsDBNull(value) OrElse value.ToString() = "") Then
            Return 0D ' o un valor por defecto que fenga sentido en tu contexto
        End If
        Return Convert.ToDecimal(value)
    End Function
    Public Function CalculateAccountType()
        ' The query is lazy and is re-run by each Sum and by Count below. Deleted rows are
        ' excluded because reading their fields throws.
        validRows = _accountTypeTable.AsEnumerable().Where(
        Function(row)
            Return row.RowState <> DataRowState.Deleted AndAlso row.RowState <> DataRowState.Detached
        End Function)

        ' For example, rows holding 10.50 and DBNull sum to 10.5, which is then stored in a Double
        ' field.
        totalAmountPresent = validRows.Sum(Function(row) SafeToDecimal(row("CURRENT_TOTAL")))
        ' Tables without PREVIOUS_TOTAL get zero for both opening and difference. When that column
        ' is present, DIFFERENCE is read without its own check.
        If _accountTypeTable.Columns.Contains("PREVIOUS_TOTAL") Then
            totalAmountOpening = validRows.Sum(Function(row) SafeToDecimal(row("PREVIOUS_TOTAL")))
            totalAmountDifference = validRows.Sum(Function(row) SafeToDecimal(row("DIFFERENCE")))
        Else
            totalAmountDifference = 0D
            totalAmountOpening = 0D
        End If
        ' This counts rows that are neither deleted nor detached.
        totalResult = validRows.Count()
    End Function

    Protected Sub OnPropertyChanged(propertyName As String)
        RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
    End Sub

    ''' <summary>
    ''' Row colour follows the sign of DIFFERENCE, and RowIndex -1 (the header) is skipped.
    ''' </summary>
    Sub FormatCell(e As DataGridViewCellFormattingEventArgs, grid As DataGridView)
        ' Formatear la columna DIFFERENCE con colores
        If e.RowIndex >= 0 Then
            If grid.Columns(e.ColumnIndex).Name = "DIFFERENCE" Then
                Dim value As Decimal
                If Decimal.TryParse(e.Value?.ToString(), value) Then
                    Dim row = grid.Rows(e.RowIndex)

                    ' A difference of 5 colours the row green, while 0 or -3 colour it coral.
                    ' Values that don't parse leave the colour as it is.
                    If value > 0 Then
                        row.DefaultCellStyle.BackColor = Color.LightGreen
                    ElseIf value <= 0 Then
                        row.DefaultCellStyle.BackColor = Color.LightCoral
                    End If
                End If
            End If
        End If

        ' Formatear columnas DIFFERENCE, CURRENT_TOTAL, PREVIOUS_TOTAL con 2 decimales
        If (grid.Columns(e.ColumnIndex).Name = "DIFFERENCE" _
             OrElse grid.Columns(e.ColumnIndex).Name = "CURRENT_TOTAL" _
             OrElse grid.Columns(e.ColumnIndex).Name = "PREVIOUS_TOTAL") Then

            ' For example, 1234.5 displays as "1,234.50". Setting FormattingApplied tells the grid
            ' not to apply its own formatting on top.
            If IsNumeric(e.Value) Then
                e.Value = Convert.ToDecimal(e.Value).ToString("#,##0.00")
                e.FormattingApplied = True
            End If
        End If

    End Sub

End Class
