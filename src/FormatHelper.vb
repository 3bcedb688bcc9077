''' <summary>
''' Shows decimal numbers without trailing zeros and with at most two decimal places, in text boxes
''' and in grid columns.
''' </summary>
Public Class FormatHelper


    Public Shared Function FormatNumberSmart(value As Decimal) As String
        ' 12.00 gives "12" and 3.14159 gives "3.14", both with the current culture's decimal
        ' separator.
        Return If(value = Math.Floor(value), value.ToString("0"), value.ToString("0.##"))
    End Function
    Public Shared Sub FormatTextBox(ByRef textbox As TextBox)
        Dim v As String = textbox.Text

        Dim number As Decimal = 0
        ' Text that does not parse, including empty text, is left unchanged.
        If Decimal.TryParse(v, number) Then
            Dim value As Decimal = Convert.ToDecimal(textbox.Text)
            textbox.Text = FormatNumberSmart(value)
        End If
    End Sub

    Public Shared Sub FormatDataGridViewColumns(grid As DataGridView, columnNames As List(Of String))
        For Each colName As String In columnNames
            If grid.Columns.Contains(colName) Then
                grid.Columns(colName).DefaultCellStyle.Format = "0.##"
                grid.Columns(colName).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            End If
        Next
    End Sub

End Class
