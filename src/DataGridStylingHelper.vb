' Adds value formatting and rule-based coloring to a DataGridView, and builds text columns.
' ApplyStyling attaches one CellFormatting handler that holds references to the grid and options,
' so later edits to the option lists apply on the next repaint, and each further call adds another
' handler.
Imports System.Windows.Forms
Imports Bunifu.Framework.DataGrid
Imports Guna.UI2.WinForms
Imports Bunifu.Framework.UI


Public Class DataGridStylingHelper
    Public Shared Sub ApplyStyling(grid As DataGridView, options As GridStyleOptions)
        AddHandler grid.CellFormatting,
        Sub(sender, e)
            ' Header cells come with index -1, and indexing Columns or Rows with it would throw.
            If e.RowIndex < 0 OrElse e.ColumnIndex < 0 Then Return
            Dim columnName = grid.Columns(e.ColumnIndex).Name
            Dim value = e.Value

            'Format numeric columns
            If options.NumericColumns?.Contains(columnName) Then
                Dim num As Decimal
                ' A whole number such as 1500 shows as "1,500" and 1500.5 as "1,500.50", using the
                ' current culture's separators.
                If Decimal.TryParse(value?.ToString(), num) Then
                    Dim dec As Decimal = Convert.ToDecimal(value)
                    If dec = Math.Truncate(dec) Then
                        e.Value = dec.ToString("N0")
                    Else
                        e.Value = dec.ToString("N2")
                    End If
                    ' FormattingApplied tells the grid the string is final, so it does no further
                    ' conversion.
                    e.FormattingApplied = True
                End If
            End If

            'Format date columns
            If options.DateColumns?.Contains(columnName) Then
                Dim dt As DateTime
                If DateTime.TryParse(value?.ToString(), dt) Then
                    ' hh with tt gives a 12-hour clock, so 14:30 shows as 02:30 PM.
                    e.Value = Convert.ToDateTime(value).ToString("yyyy-MM-dd hh:mm tt")
                    e.FormattingApplied = True
                End If
            End If

            ' Conditional format rule
            If options.ConditionalFormats IsNot Nothing Then
                ' Rules run in list order, so a later matching rule overwrites the colors set by
                ' an earlier one.
                For Each rule In options.ConditionalFormats
                    Dim matched As Boolean = False

                    ' The cell test wins when Condition and ColumnName are both set; RowCondition
                    ' is used only when either is missing.
                    If rule.Condition IsNot Nothing AndAlso Not String.IsNullOrEmpty(rule.ColumnName) Then
                        If grid.Columns.Contains(rule.ColumnName) Then
                            ' The raw value of the rule's own column is tested, not the formatted
                            ' e.Value.
                            Dim cellValue = grid.Rows(e.RowIndex).Cells(rule.ColumnName).Value
                            matched = rule.Condition(cellValue)
                        End If

                    ElseIf rule.RowCondition IsNot Nothing Then
                        ' This name-to-value map is rebuilt for every cell the grid formats.
                        Dim rowCells = grid.Rows(e.RowIndex).Cells.Cast(Of DataGridViewCell)().ToDictionary(
                        Function(c) c.OwningColumn.Name,
                        Function(c) c.Value
                    )
                        matched = rule.RowCondition(rowCells)
                    End If
                    If matched Then
                        ' A row color goes into DefaultCellStyle and stays on the row after this
                        ' event; a cell color changes only this cell's style, and only in the
                        ' rule's column.
                        If rule.ApplyToRow Then
                            grid.Rows(e.RowIndex).DefaultCellStyle.BackColor = rule.BackColor
                            grid.Rows(e.RowIndex).DefaultCellStyle.ForeColor = rule.FontColor
                        ElseIf Not String.IsNullOrEmpty(rule.ColumnName) AndAlso columnName = rule.ColumnName Then
                            e.CellStyle.BackColor = rule.BackColor
                            e.CellStyle.ForeColor = rule.FontColor
                        End If
                    End If
                Next
            End If

        End Sub
    End Sub
    ' Helper function to easy column creation
    ' Example: AddTextColumn(dgvProducts.Columns, "colCategory", "หมวดหมู่", False)
    Public Shared Sub AddTextColumn(cols As DataGridViewColumnCollection, name As String,
                                header As String,
                                Optional isReadOnly As Boolean = False,
                                Optional visible As Boolean = True,
                                Optional width As Integer = -1)

        Dim column As New DataGridViewTextBoxColumn With {
        .Name = name,
        .HeaderText = header,
        .ReadOnly = isReadOnly,
        .Visible = visible
    }

        ' A width of zero or less, including the default -1, keeps the grid's own sizing.
        If width > 0 Then
            column.AutoSizeMode = DataGridViewAutoSizeColumnMode.None
            column.Width = width
        End If

        cols.Add(column)
    End Sub

End Class
