Namespace Reports
    ''' <summary>
    ''' Data set of the rptSingleTransactionReceiptWithFeaat report: one row per direction with the
    ''' count of each banknote and the row total.
    ''' </summary>
    Public Class DenominationDataSet
        Inherits DataSet

        Public Class DenominationDataTable
            Inherits DataTable

            Public Sub New()
                MyBase.New("DenominationDataTable")
                Columns.Add("TYPE", GetType(String))
                For Each name In {"N200", "N100", "N50", "N20", "N10", "N5", "N1", "TOTAL"}
                    Columns.Add(name, GetType(Integer))
                Next
            End Sub

            Public Function AddDenominationRow(type As String, n200 As Integer, n100 As Integer, n50 As Integer, n20 As Integer, n10 As Integer, n5 As Integer, n1 As Integer, total As Integer) As DataRow
                Return Rows.Add(type, n200, n100, n50, n20, n10, n5, n1, total)
            End Function
        End Class
    End Class
End Namespace
