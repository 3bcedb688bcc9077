' Runs SQL on one shared SqlConnection and returns a scalar integer, a DataTable, a single row, or
' nothing, with optional SqlParameters. Every method builds and disposes its own SqlCommand on
' that connection. ExecuteScalar and ExecuteNonQuery need the connection already open, while
' SqlDataAdapter.Fill opens and closes it itself when it finds it closed.
Imports System.Data.SqlClient

Public Class DatabaseHelper
    Private Shared ReadOnly conn As SqlConnection = DatabaseConnection.GetInstance()

    Public Shared Function ExecuteScalarInt(query As String, Optional param As SqlParameter = Nothing) As Integer
        Using cmd As New SqlCommand(query, conn)
            If param IsNot Nothing Then
                ' The parameter stays in this command's collection, so pass a new SqlParameter on
                ' each call, because adding one that is already attached elsewhere throws.
                cmd.Parameters.Add(param)
            End If
            Dim result = cmd.ExecuteScalar()
            ' A missing row gives 0. A NULL value comes back as DBNull, which Convert.ToInt32
            ' rejects, so it also gives 0.
            Return If(result IsNot Nothing AndAlso result IsNot DBNull.Value, Convert.ToInt32(result), 0)
        End Using
    End Function

    Public Shared Function ExecuteDataTable(query As String, Optional param As SqlParameter = Nothing) As DataTable
        Dim dt As New DataTable
        Using cmd As New SqlCommand(query, conn)
            If param IsNot Nothing Then
                cmd.Parameters.Add(param)
            End If
            Using adapter As New SqlDataAdapter(cmd)
                adapter.Fill(dt)
            End Using
        End Using
        Return dt
    End Function

    Public Shared Function ExecuteSingleRow(query As String, param As SqlParameter) As DataRow
        Dim dt = ExecuteDataTable(query, param)
        ' Returns Nothing when the query yields no rows; any further rows are dropped.
        Return If(dt.Rows.Count > 0, dt.Rows(0), Nothing)
    End Function

    Public Shared Sub ExecuteNonQuery(query As String, params As IEnumerable(Of SqlParameter))
        Using cmd As New SqlCommand(query, conn)
            cmd.Parameters.AddRange(params.ToArray())
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    Public Shared Sub ExecuteNonQuery(query As String, param As SqlParameter)
        ExecuteNonQuery(query, New SqlParameter() {param})
    End Sub

End Class
