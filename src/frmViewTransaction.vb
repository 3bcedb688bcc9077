''' <summary>
''' Shows one transaction's denomination summary in a grid. On load it asks the view model for a
''' DataTable for TransactionId and binds it. It then relabels the DENOMINATION, IN_QTY and OUT_QTY
''' columns and styles the grid. CellFormatting tints the two quantity columns as cells are drawn.
''' TransactionId must be set before the form loads, and the Close button or Escape closes the form.
''' </summary>
Public Class frmViewTransaction
    Private ReadOnly _viewModel As New DenominationsViewModel()
    Public Property TransactionId As Integer

    Private Sub BTN_CLOSE_Click(sender As Object, e As EventArgs) Handles BTN_CLOSE.Click
        Me.Close()
    End Sub


    Private Sub frmViewTransaction_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' TransactionId is read only here, so setting it after the form has loaded changes
        ' nothing.
        Dim dt As DataTable = _viewModel.GetDenominationSummaryTable(TransactionId)
        DataGridResult.DataSource = dt

        With DataGridResult
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill

            ' Column header text
            .Columns("DENOMINATION").HeaderText = "الفئة"
            .Columns("IN_QTY").HeaderText = "داخل"
            .Columns("OUT_QTY").HeaderText = "خارج"

            ' Apply single cell border style
            .CellBorderStyle = DataGridViewCellBorderStyle.Single

            ' Set row height to 35 px
            .RowTemplate.Height = 35

            ' Set grid line color to black
            .GridColor = Color.Black

            .EnableHeadersVisualStyles = False ' allows custom paint style
            ' Styling columns: font, alignment, colors
            ' Body cells font
            .DefaultCellStyle.Font = New Font("Arial", 10, FontStyle.Bold)

            ' Header font
            .ColumnHeadersDefaultCellStyle.Font = New Font("Arial", 11, FontStyle.Bold)
            .ColumnHeadersDefaultCellStyle.ForeColor = Color.White

            ' Align columns center
            .DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        End With

    End Sub
    Private Sub formClosedByEscape_KeyDown(sender As Object, e As KeyEventArgs) Handles MyBase.KeyDown
        If e.KeyCode = Keys.Escape Then
            Me.Close()
        End If
    End Sub

    Private Sub DataGridResult_CellFormatting(sender As Object, e As DataGridViewCellFormattingEventArgs) Handles DataGridResult.CellFormatting
        Dim grid = DirectCast(sender, DataGridView)

        ' Matching by column name keeps the tint on the right data even if columns are reordered;
        ' other columns keep the default colour.
        If grid.Columns(e.ColumnIndex).Name = "IN_QTY" Then
            e.CellStyle.BackColor = Color.LightGreen
        ElseIf grid.Columns(e.ColumnIndex).Name = "OUT_QTY" Then
            e.CellStyle.BackColor = Color.LightCoral
        End If
    End Sub


End Class
