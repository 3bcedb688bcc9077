' Shows one product's quantity in each store: LoadStockForm binds the view model's table for a
' product code, relabels the columns it has, and CellFormatting shows quantities to one decimal.
Imports System.Windows.Forms

Public Class frmStockPerStore
    Dim viewModel As New ProductViewModel()

    Public Sub New()
        InitializeComponent()
        FormHelper.ApplyStandardStyle(Me, "كميات المنتجات")
    End Sub

    Private Sub frmStockPerStore_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        DataGridHelper.ApplyDefaultStyle(DataGridResult)
    End Sub

    ''' <summary>
    ''' Load only styles the grid, so no rows appear until this is called with a product code.
    ''' </summary>
    Public Sub LoadStockForm(productCode As Integer)
        Dim table = viewModel.GetStockTableByStore(productCode)
        DataGridResult.DataSource = table

        RenameColumns()

    End Sub

    ''' <summary>
    ''' A header is renamed only if the bound table has that column, so a missing column is skipped
    ''' and causes no error.
    ''' </summary>
    Private Sub RenameColumns()
        If DataGridResult.Columns.Contains("STORE_NAME") Then DataGridResult.Columns("STORE_NAME").HeaderText = "المخزن"
        If DataGridResult.Columns.Contains("QUANTITY") Then DataGridResult.Columns("QUANTITY").HeaderText = "الكمية"
    End Sub

    Private Sub frmStockPerStore_KeyDown(sender As Object, e As KeyEventArgs) Handles MyBase.KeyDown
        If e.KeyCode = Keys.Escape Then Me.Close()
    End Sub

    Private Sub BTN_CLOSE_Click(sender As Object, e As EventArgs) Handles BTN_CLOSE.Click
        Me.Close()
    End Sub

    Private Sub DataGridResult_CellFormatting(sender As Object, e As DataGridViewCellFormattingEventArgs) Handles DataGridResult.CellFormatting
        Try
            Dim columnName As String = DataGridResult.Columns(e.ColumnIndex).Name

            ' Apply formatting for the quantity column
            Select Case columnName
                Case "QUANTITY"
                    If e.Value IsNot Nothing AndAlso Not IsDBNull(e.Value) Then
                        Dim value As Decimal
                        ' For example, 5 shows as 5.0 and 12.34 as 12.3. Text that does not parse
                        ' as Decimal keeps its original value.
                        If Decimal.TryParse(e.Value.ToString(), value) Then
                            e.Value = value.ToString("0.0")  ' Format as 0.0
                            e.FormattingApplied = True
                        End If
                    End If

            End Select
        Catch ex As Exception
            ' On any exception the grid falls back to its own formatting for the cell.
            e.FormattingApplied = False
        End Try
    End Sub

End Class
