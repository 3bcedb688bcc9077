Imports Guna.UI2.WinForms

Public Class DataGridHelper
    Public Shared Sub ApplyDefaultStyle(
        grid As DataGridView,
        Optional autoSizeMode As DataGridViewAutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill,
        Optional headerBackColor As Color = Nothing,
        Optional headerForeColor As Color = Nothing,
        Optional cellFont As Font = Nothing,
        Optional headerFont As Font = Nothing,
        Optional rowHeight As Integer = 35,
        Optional autoGenerateColumns As Boolean = False
    )
        With grid
            .AutoGenerateColumns = autoGenerateColumns
            .AutoSizeColumnsMode = autoSizeMode
            .ScrollBars = ScrollBars.Both
            .CellBorderStyle = DataGridViewCellBorderStyle.Single
            .GridColor = Color.Black
            .EnableHeadersVisualStyles = False
            .RowTemplate.Height = rowHeight

            ' Cell Style
            .DefaultCellStyle.Font = If(cellFont, New Font("Arial", 10, FontStyle.Bold))

            ' Header Style
            .ColumnHeadersDefaultCellStyle.Font = If(headerFont, New Font("Arial", 10, FontStyle.Bold))
            ' Color is a structure, so "= Nothing" compares with Color.Empty. Passing Color.Empty
            ' therefore also gives the default purple header.
            .ColumnHeadersDefaultCellStyle.BackColor = If(headerBackColor = Nothing, Color.FromArgb(100, 88, 255), headerBackColor)
            .ColumnHeadersDefaultCellStyle.ForeColor = If(headerForeColor = Nothing, Color.White, headerForeColor)
            .DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        End With
    End Sub
    ''' <summary>
    ''' Columns are matched by Name, not header text. Columns without a key keep their current
    ''' width.
    ''' </summary>
    Public Shared Sub ApplyColumnWidths(grid As DataGridView, columnWidths As Dictionary(Of String, Integer))
        For Each column As DataGridViewColumn In grid.Columns
            If columnWidths.ContainsKey(column.Name) Then
                column.Width = columnWidths(column.Name)
            End If
        Next
    End Sub
    ''' <summary>
    ''' Copies the rows in the order the grid shows them, so a user's column sort is kept. Rows
    ''' whose DataBoundItem is not a DataRowView are skipped.
    ''' </summary>
    Public Shared Function GetSortedDataTable(originalTable As DataTable, dgv As DataGridView) As DataTable
        ' Check if originalTable is valid
        If originalTable Is Nothing OrElse dgv Is Nothing Then
            ' This returns the same object, not a copy, and it may be Nothing.
            Return originalTable ' Return the original table if invalid inputs are provided
        End If

        ' Clone the structure of originalTable (schema only, no data)
        Dim sortedTable As DataTable = originalTable.Clone()

        ' Loop through each row in the DataGridView to get the displayed order
        For Each dgvRow As DataGridViewRow In dgv.Rows
            ' Get the underlying DataRowView for each row
            Dim rowView As DataRowView = TryCast(dgvRow.DataBoundItem, DataRowView)

            ' Check if rowView is valid (not null) before accessing .Row
            If rowView IsNot Nothing Then
                ' ImportRow copies the values and the row state into the schema-only clone.
                sortedTable.ImportRow(rowView.Row) ' Import the actual data row
            End If
        Next

        ' Return the sorted DataTable with the updated data
        Return sortedTable
    End Function

End Class
