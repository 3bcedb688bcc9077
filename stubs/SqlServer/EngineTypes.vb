' Stand-in for SQL Server: the types the TDS front end and the PostgreSQL-backed engine exchange
' (one RPC parameter, one result set or row count, one SQL Server-style error).

Public Class SqlParam
    Public Property Name As String
    Public Property Value As Object
    Public Property TypeName As String
End Class

Public Class SqlColumn
    Public Property Name As String
    Public Property SqlType As String
    Public Property Precision As Byte
    Public Property Scale As Byte
End Class

Public Class SqlResult
    Public Property Columns As List(Of SqlColumn)
    Public Property Rows As List(Of Object())
    Public Property RowsAffected As Integer = -1
End Class

Public Class SqlServerError
    Inherits Exception

    Public Property Number As Integer
    Public Property Severity As Byte = 16
    Public Property State As Byte = 1

    Public Sub New(number As Integer, message As String, Optional state As Byte = 1)
        MyBase.New(message)
        Me.Number = number
        Me.State = state
    End Sub
End Class
