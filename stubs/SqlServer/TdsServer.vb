' Stand-in for Microsoft SQL Server (with SqlServerStandIn's other files): the TDS listener and one connection's
' conversation - PRELOGIN, LOGIN7, SQL batches, RPC sp_executesql, transaction-manager requests, attention -
' handing each command to SqlSession (PostgreSQL underneath).

Public Class TdsServer
    Private ReadOnly listener As TcpListener
    Private nextSpid As Integer = 51

    Public Sub New(port As Integer)
        listener = New TcpListener(IPAddress.Loopback, port)
    End Sub

    Public Sub Run()
        listener.Start()
        Console.WriteLine($"SQL Server stand-in listening on {listener.LocalEndpoint}")
        Do
            Dim client = listener.AcceptTcpClient()
            Dim conn As New TdsConnection(client, Interlocked.Increment(nextSpid))
            Dim t As New Thread(AddressOf conn.Run) With {.IsBackground = True}
            t.Start()
        Loop
    End Sub
End Class

Public Class TdsConnection
    Private Const ServerName As String = "SQLSTANDIN"
    Private ReadOnly client As TcpClient
    Private ReadOnly stream As NetworkStream
    Private ReadOnly spid As Integer
    Private packetSize As Integer = 4096
    Private session As SqlSession
    Private reportedDatabase As String = ""
    Private reportedTranCount As Integer
    Private transactionId As Long

    Public Sub New(client As TcpClient, spid As Integer)
        Me.client = client
        Me.spid = spid
        client.NoDelay = True
        stream = client.GetStream()
    End Sub

    Public Sub Run()
        Try
            Do
                Dim msg = TdsPackets.ReadMessage(stream)
                If msg Is Nothing Then Exit Do
                Select Case msg.Type
                    Case &H12 : Prelogin(msg)
                    Case &H10 : Login(msg)
                    Case &H1, &H3, &HE : Request(msg)
                    ' Messages are read one after another on this thread, so an attention arrives
                    ' only after the previous request has been answered and cancels nothing; SQL
                    ' Server stops the running batch first and then sends the DONE with the
                    ' attention bit.
                    Case &H6
                        Dim w As New TdsWriter()
                        w.WriteDone(TdsWriter.TokenDone, TdsWriter.DoneAttention, 0, 0)
                        Send(w)
                    Case Else
                        Exit Do
                End Select
            Loop
        Catch ex As IOException
        Catch ex As SocketException
        Catch ex As ObjectDisposedException
        Catch ex As Exception
            Console.WriteLine($"spid {spid}: {ex}")
        Finally
            If session IsNot Nothing Then
                Try
                    session.Dispose()
                Catch ex As Exception
                    Console.WriteLine($"spid {spid}: dispose failed: {ex.Message}")
                End Try
            End If
            client.Close()
        End Try
    End Sub

    Private Sub Send(w As TdsWriter)
        TdsPackets.WriteMessage(stream, 4, w.ToArray(), packetSize, spid)
    End Sub

    ' PRELOGIN: version, no encryption, no instance check, no MARS.
    Private Sub Prelogin(msg As TdsMessage)
        Dim options = New Byte()() {
            New Byte() {16, 0, &H10, 0, 0, 0},
            New Byte() {2},
            New Byte() {0},
            New Byte() {},
            New Byte() {0}}
        Dim w As New TdsWriter()
        Dim offset = options.Length * 5 + 1
        For i = 0 To options.Length - 1
            w.WriteByte(CByte(i))
            w.WriteByte(CByte(offset >> 8)) : w.WriteByte(CByte(offset And &HFF))
            w.WriteByte(0) : w.WriteByte(CByte(options(i).Length))
            offset += options(i).Length
        Next
        w.WriteByte(&HFF)
        For Each o In options
            w.WriteBytes(o)
        Next
        Send(w)
    End Sub

    ' LOGIN7: user sa with any password; the database from the login.
    Private Sub Login(msg As TdsMessage)
        Dim r As New TdsReader(msg.Data)
        Dim requestedSize = BitConverter.ToInt32(msg.Data, 8)
        Dim field = Function(at As Integer) As String
                        Dim off = BitConverter.ToUInt16(msg.Data, at)
                        Dim len = BitConverter.ToUInt16(msg.Data, at + 2)
                        r.Position = off
                        Return r.ReadUnicode(len)
                    End Function
        Dim user = field(40)
        Dim database = field(68)
        Dim w As New TdsWriter()
        ' Only the login name is checked here: sa is accepted with any password and every other
        ' name gets error 18456, whereas SQL Server verifies the password and admits any login it
        ' knows.
        If Not user.Equals("sa", StringComparison.OrdinalIgnoreCase) Then
            w.WriteError(18456, 1, 14, $"Login failed for user '{user}'.", ServerName)
            w.WriteDone(TdsWriter.TokenDone, TdsWriter.DoneError, 0, 0)
            Send(w)
            Return
        End If
        Try
            session = New SqlSession(database)
        Catch ex As Exception
            Dim err = TryCast(ex, SqlServerError)
            If err Is Nothing Then Console.WriteLine($"spid {spid}: {ex}")
            w.WriteError(If(err Is Nothing, 4060, err.Number), If(err Is Nothing, CByte(1), err.State), If(err Is Nothing, CByte(11), err.Severity), ex.Message, ServerName)
            w.WriteDone(TdsWriter.TokenDone, TdsWriter.DoneError, 0, 0)
            Send(w)
            Return
        End Try
        reportedDatabase = If(String.IsNullOrEmpty(session.Database), "master", session.Database)
        w.WriteEnvChange(1, reportedDatabase, "master")
        ' The collation reported at login is always the same fixed value, whereas SQL Server
        ' reports the collation of the database the login lands in.
        w.WriteEnvChange(7, TdsWriter.Collation, New Byte() {})
        w.WriteLoginAck("Microsoft SQL Server")
        Dim newSize = If(requestedSize >= 512 AndAlso requestedSize <= 32767, requestedSize, 4096)
        w.WriteEnvChange(4, newSize.ToString(CultureInfo.InvariantCulture), packetSize.ToString(CultureInfo.InvariantCulture))
        w.WriteDone(TdsWriter.TokenDone, 0, 0, 0)
        Send(w)
        packetSize = newSize
    End Sub

    ' SQL batch (1), RPC (3) or transaction-manager request (14).
    Private Sub Request(msg As TdsMessage)
        Dim w As New TdsWriter()
        Dim body As New TdsWriter()
        Dim rolledBack = False
        Dim r As New TdsReader(msg.Data)
        Try
            If session Is Nothing Then Throw New SqlServerError(18456, "Login required.", 1) With {.Severity = 14}
            If (msg.Status And TdsPackets.StatusResetConnection) <> 0 Then
                session.ResetConnection()
                WriteEnvChanges(w, True)
            End If
            r.SkipAllHeaders()
            Select Case msg.Type
                Case &H1
                    Dim sql = r.ReadUnicode((msg.Data.Length - r.Position) \ 2)
                    rolledBack = Regex.IsMatch(sql, "\bROLLBACK\b", RegexOptions.IgnoreCase) AndAlso Not Regex.IsMatch(sql, "\bCOMMIT\b", RegexOptions.IgnoreCase)
                    WriteResults(body, session.ExecuteBatch(sql, Nothing), TdsWriter.TokenDone)
                    If body.ToArray().Length = 0 Then body.WriteDone(TdsWriter.TokenDone, 0, 0, 0)
                Case &H3
                    Rpc(r, body)
                Case &HE
                    rolledBack = TransactionRequest(r)
                    body.WriteDone(TdsWriter.TokenDone, 0, 0, 0)
            End Select
        Catch ex As Exception
            Dim number = 50000, severity As Byte = 16, state As Byte = 1
            Dim err = TryCast(ex, SqlServerError)
            If err IsNot Nothing Then
                number = err.Number : severity = If(err.Severity = 0, CByte(16), err.Severity) : state = err.State
            Else
                Console.WriteLine($"spid {spid}: {ex}")
            End If
            rolledBack = True
            body = New TdsWriter()
            body.WriteError(number, state, severity, ex.Message, ServerName)
            body.WriteDone(If(msg.Type = &H3, TdsWriter.TokenDoneProc, TdsWriter.TokenDone), TdsWriter.DoneError, 0, 0)
        End Try
        WriteEnvChanges(w, rolledBack)
        w.WriteBytes(body.ToArray())
        Send(w)
    End Sub

    ' ENVCHANGE for what the request changed: the database (USE, reset) and the transaction state.
    Private Sub WriteEnvChanges(w As TdsWriter, rolledBack As Boolean)
        If session Is Nothing Then Return
        Dim db = If(String.IsNullOrEmpty(session.Database), "master", session.Database)
        If db <> reportedDatabase Then
            w.WriteEnvChange(1, db, reportedDatabase)
            reportedDatabase = db
        End If
        Dim count = session.TransactionCount
        If reportedTranCount = 0 AndAlso count > 0 Then
            transactionId += 1
            w.WriteEnvChange(8, Descriptor(), New Byte() {})
        ElseIf reportedTranCount > 0 AndAlso count = 0 Then
            w.WriteEnvChange(If(rolledBack, CByte(10), CByte(9)), New Byte() {}, Descriptor())
        End If
        reportedTranCount = count
    End Sub

    Private Function Descriptor() As Byte()
        Return BitConverter.GetBytes((CLng(spid) << 32) Or transactionId)
    End Function

    ' TM_BEGIN_XACT (5), TM_COMMIT_XACT (7), TM_ROLLBACK_XACT (8); True for a rollback.
    Private Function TransactionRequest(r As TdsReader) As Boolean
        Dim requestType = r.ReadUInt16()
        Select Case requestType
            Case 5 : session.BeginTransaction()
            Case 7 : session.CommitTransaction()
            Case 8 : session.RollbackTransaction() : Return True
            ' Only begin, commit and rollback are handled, and other requests such as savepoints
            ' or distributed-transaction propagation give error 3933, though SQL Server serves
            ' those too.
            Case Else
                Throw New SqlServerError(3933, $"Transaction manager request {requestType} is not supported.", 1)
        End Select
        Return False
    End Function

    ' RPC: sp_executesql with @stmt, @params and the typed values.
    Private Sub Rpc(r As TdsReader, body As TdsWriter)
        Dim nameLength = r.ReadUInt16()
        Dim procName As String
        If nameLength = &HFFFF Then
            Dim procId = r.ReadUInt16()
            procName = If(procId = 10, "sp_executesql", $"#{procId}")
        Else
            procName = r.ReadUnicode(nameLength)
        End If
        r.ReadUInt16()   ' option flags
        Dim values As New List(Of SqlParam)
        Dim notSupplied As String = Nothing
        While Not r.AtEnd AndAlso r.Data(r.Position) <> &H80 AndAlso r.Data(r.Position) <> &HFF
            Dim name = r.ReadBVarchar()
            Dim status = r.ReadByte()
            Dim typeName As String = Nothing
            Dim value = TdsValues.ReadParamValue(r, typeName)
            If (status And &H2) <> 0 Then
                If values.Count >= 2 AndAlso notSupplied Is Nothing Then notSupplied = name.Trim()
                Continue While
            End If
            values.Add(New SqlParam With {.Name = name, .Value = value, .TypeName = typeName})
        End While
        ' Only sp_executesql runs; any other procedure, named or given by id, gets error 2812,
        ' while SQL Server executes any stored procedure that exists.
        If Not procName.Trim("[]".ToCharArray()).EndsWith("sp_executesql", StringComparison.OrdinalIgnoreCase) Then
            Throw New SqlServerError(2812, $"Could not find stored procedure '{procName}'.", 62)
        End If
        If values.Count = 0 OrElse IsDBNull(values(0).Value) Then
            Throw New SqlServerError(214, "Procedure expects parameter '@statement' of type 'ntext/nchar/nvarchar'.", 2)
        End If
        Dim sql = CStr(values(0).Value)
        Dim declaration = If(values.Count > 1 AndAlso Not IsDBNull(values(1).Value), CStr(values(1).Value), "")
        If notSupplied IsNot Nothing Then
            Dim text = $"({declaration}){sql}"
            If text.Length > 100 Then text = text.Substring(0, 100)
            Throw New SqlServerError(8178, $"The parameterized query '{text}' expects the parameter '{notSupplied}', which was not supplied.", 1)
        End If
        Dim params = values.Skip(2).ToList()
        Dim declared = ParseDeclaration(declaration)
        For Each p In params
            Dim t As String = Nothing
            If declared.TryGetValue(p.Name.Trim(), t) Then p.TypeName = t
        Next
        WriteResults(body, session.ExecuteBatch(sql, params), TdsWriter.TokenDoneInProc)
        body.WriteReturnStatus(0)
        body.WriteDone(TdsWriter.TokenDoneProc, 0, &HE0, 0)
    End Sub

    ' "@a int,@b nvarchar(4000),@c decimal(18,2)" -> name -> lower-case type.
    Private Shared Function ParseDeclaration(declaration As String) As Dictionary(Of String, String)
        Dim result As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
        Dim depth = 0, start = 0
        For i = 0 To declaration.Length
            If i = declaration.Length OrElse (declaration(i) = ","c AndAlso depth = 0) Then
                Dim part = declaration.Substring(start, i - start).Trim()
                Dim space = part.IndexOfAny({" "c, vbTab(0), vbCr(0), vbLf(0)})
                If space > 0 Then
                    Dim type = part.Substring(space).Trim().ToLowerInvariant()
                    type = Regex.Replace(type, "\s+(output|out)$", "")
                    result(part.Substring(0, space)) = type
                End If
                start = i + 1
            ElseIf declaration(i) = "("c Then
                depth += 1
            ElseIf declaration(i) = ")"c Then
                depth -= 1
            End If
        Next
        Return result
    End Function

    ' Result sets and counts, each closed by a DONE (batch) or DONEINPROC (RPC) token.
    Private Shared Sub WriteResults(w As TdsWriter, results As List(Of SqlResult), doneToken As Byte)
        If results Is Nothing Then Return
        For i = 0 To results.Count - 1
            Dim res = results(i)
            Dim more = If(i < results.Count - 1 OrElse doneToken <> TdsWriter.TokenDone, TdsWriter.DoneMore, 0)
            If res.Columns IsNot Nothing AndAlso res.Columns.Count > 0 Then
                Dim rows = If(res.Rows, New List(Of Object()))
                Dim columns = res.Columns.Select(Function(c, index) TdsColumn.FromSqlColumn(c, rows, index)).ToList()
                w.WriteColMetadata(columns)
                For Each row In rows
                    w.WriteRow(columns, row)
                Next
                w.WriteDone(doneToken, more Or TdsWriter.DoneCount, &HC1, rows.Count)
            ElseIf res.RowsAffected >= 0 Then
                w.WriteDone(doneToken, more Or TdsWriter.DoneCount, &HC5, res.RowsAffected)
            Else
                w.WriteDone(doneToken, more, 0, 0)
            End If
        Next
    End Sub
End Class
