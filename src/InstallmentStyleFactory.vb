''' <summary>
''' Grid styles for the instalment screens: plans coloured by STATUS_CODE (3 paid, 2 overdue),
''' instalments coloured when IS_PAID.
''' </summary>
Public Class InstallmentStyleFactory

    ''' <summary>
    ''' Each condition tests for DBNull before CInt, so a plan with no status stays uncoloured.
    ''' ApplyToRow colours the whole row. Codes other than 3 and 2, such as 1, match no rule and
    ''' keep the grid's default colours.
    ''' </summary>
    Public Shared Function GetStyleOptions() As GridStyleOptions
        Return New GridStyleOptions With {
            .NumericColumns = New List(Of String) From {"TOTAL_AMOUNT", "PAID_AMOUNT"},
            .DateColumns = New List(Of String) From {"START_DATE"},
            .ConditionalFormats = New List(Of ConditionalFormatRule) From {
                New ConditionalFormatRule With {
                    .ColumnName = "STATUS_CODE",
                    .Condition = Function(val) Not IsDBNull(val) AndAlso CInt(val) = 3,
                    .BackColor = AppColors.LightGreen,
                    .FontColor = AppColors.Black,
                    .ApplyToRow = True
                },
                New ConditionalFormatRule With {
                    .ColumnName = "STATUS_CODE",
                    .Condition = Function(val) Not IsDBNull(val) AndAlso CInt(val) = 2,
                    .BackColor = AppColors.LightRedCoral,
                    .FontColor = AppColors.Black,
                    .ApplyToRow = True
                }
            }
        }
    End Function

    ''' <summary>
    ''' Style for the GetInstallments columns. IS_PAID is read with CBool after a DBNull check, so
    ''' paid rows turn light green and unpaid or NULL rows keep default colours. DUE_DATE and
    ''' PAID_DATE are formatted as dates.
    ''' </summary>
    Public Shared Function GetStyleOptionsInstallmentDetailes() As GridStyleOptions
        Return New GridStyleOptions With {
            .NumericColumns = New List(Of String) From {"AMOUNT"},
            .DateColumns = New List(Of String) From {"DUE_DATE", "PAID_DATE"},
            .ConditionalFormats = New List(Of ConditionalFormatRule) From {
                New ConditionalFormatRule With {
                    .ColumnName = "IS_PAID",
                    .Condition = Function(val) Not IsDBNull(val) AndAlso CBool(val),
                    .BackColor = AppColors.LightGreen,
                    .FontColor = AppColors.Black,
                    .ApplyToRow = True
                }
            }
        }
    End Function
End Class
