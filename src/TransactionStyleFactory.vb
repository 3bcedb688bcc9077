''' <summary>
''' Builds the grid styling for transaction rows: three quantity columns are treated as numeric,
''' CREATED_AT as a date, and whole rows are colored by their TYPE_CODE.
''' </summary>
Public Class TransactionStyleFactory

    ''' <summary>
    ''' Returns a new options object on each call. A row with TYPE_CODE 1 is light green, a row with
    ''' 2 is light red coral, and both use black text. Any other code matches no rule. CInt converts
    ''' each cell, so TYPE_CODE values must convert to integers.
    ''' </summary>
    Public Shared Function GetStyleOptions() As GridStyleOptions
        ' Style palette for transaction type codes.
        'Buat Style Options Dengan Conditional Formating
        Return New GridStyleOptions With {
            .NumericColumns = New List(Of String) From {"QUANTITY", "BASE_QUANTITY", "STOCK_QUANTITY"},
            .DateColumns = New List(Of String) From {"CREATED_AT"},
            .ConditionalFormats = New List(Of ConditionalFormatRule) From {
                New ConditionalFormatRule With {
                    .ColumnName = "TYPE_CODE",
                    .Condition = Function(val) CInt(val) = 1,
                    .BackColor = AppColors.LightGreen,
                    .FontColor = AppColors.Black,
                    .ApplyToRow = True
                },
                New ConditionalFormatRule With {
                    .ColumnName = "TYPE_CODE",
                    .Condition = Function(val) CInt(val) = 2,
                    .BackColor = AppColors.LightRedCoral,
                    .FontColor = AppColors.Black,
                    .ApplyToRow = True
                }
            }
        }
    End Function
End Class
