' Static SQL Server helpers built on one shared connection string. ExecuteScalar, ExecuteDataTable
' and ExecuteNonQuery each open a fresh connection, run one command and close it before returning,
' so two calls never share a connection or a transaction. Parameters arrive as SqlParameter
' objects, usually built with CreateParam. They come either as one collection or one by one
' through the ParamArray overloads. ExecuteSingleRow builds on ExecuteDataTable, and
' ExecuteMultiQuery runs a GO-separated script over a single connection.
Imports System.Data.SqlClient

Public Class DatabaseManager

    ''' <summary>
    ''' Built once, when the class is first used, from the server name and credentials in
    ''' My.Settings, and always pointed at CashManagerDB. Settings changed later while the app runs
    ''' are not picked up.
    ''' </summary>
    Private Shared ReadOnly ConnectionString As String = "Server=" & My.Settings.ServerName & ";Database=CashManagerDB;User Id=" & My.Settings.DatabaseUserId & ";Password=" & My.Settings.DatabasePassword & ";TrustServerCertificate=True;"

    ''' <summary>
    ''' Returns the first column of the first row. It gives Nothing when the query returns no rows
    ''' and DBNull.Value when that cell is NULL.
    ''' </summary>
    Public Shared Function ExecuteScalar(query As String, Optional parameters As IEnumerable(Of SqlParameter) = Nothing) As Object
        Using conn As New SqlConnection(ConnectionString)
            conn.Open()
            Using cmd As New SqlCommand(query, conn)
                If parameters IsNot Nothing Then cmd.Parameters.AddRange(parameters.ToArray())
                Return cmd.ExecuteScalar()
            End Using
        End Using
    End Function

    Public Shared Function ExecuteDataTable(query As String, Optional parameters As IEnumerable(Of SqlParameter) = Nothing) As DataTable
        Dim table As New DataTable()
        Using conn As New SqlConnection(ConnectionString)
            conn.Open()
            Using cmd As New SqlCommand(query, conn)
                ' Raises the timeout to 240 seconds from the 30-second SqlCommand default; the
                ' other helpers here keep the default.
                cmd.CommandTimeout = 240
                If parameters IsNot Nothing Then cmd.Parameters.AddRange(parameters.ToArray())
                Using adapter As New SqlDataAdapter(cmd)
                    adapter.Fill(table)
                End Using
            End Using
        End Using
        Return table
    End Function

    ''' <summary>
    ''' Fetches every row but returns only the first, which still belongs to its DataTable. Nothing
    ''' means the result was empty.
    ''' </summary>
    Public Shared Function ExecuteSingleRow(query As String, Optional parameters As IEnumerable(Of SqlParameter) = Nothing) As DataRow
        Dim table = ExecuteDataTable(query, parameters)
        If table.Rows.Count > 0 Then
            Return table.Rows(0)
        Else
            Return Nothing
        End If
    End Function

    ''' <summary>
    ''' Returns the number of rows affected, or -1 for statements such as DDL that report no count.
    ''' </summary>
    Public Shared Function ExecuteNonQuery(query As String, Optional parameters As IEnumerable(Of SqlParameter) = Nothing) As Integer
        Using conn As New SqlConnection(ConnectionString)
            conn.Open()
            Using cmd As New SqlCommand(query, conn)
                If parameters IsNot Nothing Then cmd.Parameters.AddRange(parameters.ToArray())
                Return cmd.ExecuteNonQuery()
            End Using
        End Using
    End Function

    ''' <summary>
    ''' The connection stays open after this returns and closes only when the caller closes or
    ''' disposes the reader, through CommandBehavior.CloseConnection. The caller therefore has to
    ''' wrap the reader in Using.
    ''' </summary>
    Public Shared Function ExecuteReader(query As String, Optional parameters As IEnumerable(Of SqlParameter) = Nothing) As SqlDataReader
        Dim conn As New SqlConnection(ConnectionString)
        conn.Open()
        Dim cmd As New SqlCommand(query, conn)
        If parameters IsNot Nothing Then cmd.Parameters.AddRange(parameters.ToArray())
        Return cmd.ExecuteReader(CommandBehavior.CloseConnection)
    End Function

    ' The same helpers for callers that pass their parameters one by one.
    Public Shared Function ExecuteScalar(query As String, ParamArray parameters As SqlParameter()) As Object
        ' The cast makes this call resolve to the IEnumerable overload instead of back to this
        ' one. An empty ParamArray adds no parameters.
        Return ExecuteScalar(query, CType(parameters, IEnumerable(Of SqlParameter)))
    End Function

    Public Shared Function ExecuteDataTable(query As String, ParamArray parameters As SqlParameter()) As DataTable
        Return ExecuteDataTable(query, CType(parameters, IEnumerable(Of SqlParameter)))
    End Function

    Public Shared Function ExecuteSingleRow(query As String, ParamArray parameters As SqlParameter()) As DataRow
        Return ExecuteSingleRow(query, CType(parameters, IEnumerable(Of SqlParameter)))
    End Function

    Public Shared Function ExecuteNonQuery(query As String, ParamArray parameters As SqlParameter()) As Integer
        Return ExecuteNonQuery(query, CType(parameters, IEnumerable(Of SqlParameter)))
    End Function


    ''' <summary>
    ''' Maps Nothing to DBNull.Value so the value is sent as SQL NULL. SqlParameter treats a Nothing
    ''' value as a parameter that was not supplied.
    ''' </summary>
    Public Shared Function CreateParam(name As String, value As Object) As SqlParameter
        Return New SqlParameter(name, If(value, DBNull.Value))
    End Function

    ''' <summary>
    ''' Returns an unopened connection, which the caller owns and must open and dispose.
    ''' </summary>
    Public Shared Function GetNewConnection() As SqlConnection
        Return New SqlConnection(ConnectionString)
    End Function


    Public Shared Function ExecuteMultiQuery(query As String) As List(Of DataTable)
        Dim tables As New List(Of DataTable)()

        Using conn As New SqlConnection(ConnectionString)
            conn.Open()
            ' Splits only on an uppercase GO directly followed by Environment.NewLine. A lowercase
            ' go, a GO with trailing spaces, or a GO at the very end stays inside a batch.
            ' MigrationsCatalog.SplitByGo is more lenient.
            Dim batches = query.Split(New String() {"GO" & Environment.NewLine}, StringSplitOptions.RemoveEmptyEntries)

            For Each batch In batches
                Using cmd As New SqlCommand(batch, conn)
                    Using reader = cmd.ExecuteReader()
                        Do
                            ' DataTable.Load already advances to the next result set and closes
                            ' the reader after the last one, so the reader is advanced here only
                            ' past a result set without rows, which loads no table.
                            If Not reader.IsClosed AndAlso reader.HasRows Then
                                Dim table As New DataTable()
                                table.Load(reader)
                                ' Tables from all batches go into one list in the order the server
                                ' returned them.
                                tables.Add(table)
                            End If
                        Loop While Not reader.IsClosed AndAlso (reader.HasRows OrElse reader.NextResult())
                    End Using
                End Using
            Next
        End Using

        Return tables
    End Function

End Class
