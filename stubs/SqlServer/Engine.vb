' Stand-in for SQL Server: the engine behind the TDS front end. Runs T-SQL batches on PostgreSQL:
' control flow (DECLARE/SET/IF/ELSE/BEGIN..END/TRY/CATCH/THROW, nested transactions) is interpreted
' here statement by statement, plain statements are translated (Translator.vb) and sent to PostgreSQL,
' and results come back typed as SQL Server would give them.

Public Module Engine
    Public Const CanonicalDatabase As String = "CashManagerDB"
    Private _pgConn As String = "Host=127.0.0.1;Port=5433;Username=postgres;Database=postgres"
    Friend ReadOnly Spelling As New ConcurrentDictionary(Of String, String)(StringComparer.Ordinal)
    Friend ReadOnly IdentityCols As New ConcurrentDictionary(Of String, String)(StringComparer.Ordinal)
    ' set when a database was created or restored, so connections reload the type catalog (citext, tsql_bit)
    Friend TypesDirty As Boolean

    Public Sub Configure(pgConnectionString As String)
        _pgConn = pgConnectionString
    End Sub

    Friend ReadOnly Property MaintenanceDb As String
        Get
            Dim b As New NpgsqlConnectionStringBuilder(_pgConn)
            Return If(String.IsNullOrEmpty(b.Database), "postgres", b.Database)
        End Get
    End Property

    Friend Function IsServerDb(tsqlDb As String) As Boolean
        ' All four system database names, and an empty name, map to the one maintenance database
        ' through PgDatabaseFor, so objects made in tempdb or msdb share one place here, unlike
        ' SQL Server, where each is its own database.
        Return String.IsNullOrEmpty(tsqlDb) OrElse {"master", "tempdb", "model", "msdb"}.Contains(tsqlDb.ToLowerInvariant())
    End Function

    Friend Function PgDatabaseFor(tsqlDb As String) As String
        If IsServerDb(tsqlDb) Then Return MaintenanceDb
        Return tsqlDb.ToLowerInvariant()
    End Function

    Friend Function ConnString(pgDb As String) As String
        Dim b As New NpgsqlConnectionStringBuilder(_pgConn)
        b.Database = pgDb
        b.Pooling = False
        b.CommandTimeout = 0
        Return b.ConnectionString
    End Function

    Friend Function PgBin(tool As String) As String
        Dim dir = Environment.GetEnvironmentVariable("SQLSTANDIN_PGBIN")
        If Not String.IsNullOrEmpty(dir) AndAlso File.Exists(Path.Combine(dir, tool)) Then Return Path.Combine(dir, tool)
        If Directory.Exists("/usr/lib/postgresql") Then
            For Each d In Directory.GetDirectories("/usr/lib/postgresql").OrderByDescending(Function(x) x)
                Dim f = Path.Combine(d, "bin", tool)
                If File.Exists(f) Then Return f
            Next
        End If
        Return tool
    End Function

    ''' Runs pg_dump / pg_restore against the configured server; returns exit code, stderr in err.
    Friend Function RunPgTool(tool As String, args As String, ByRef err As String) As Integer
        Dim b As New NpgsqlConnectionStringBuilder(_pgConn)
        Dim psi As New ProcessStartInfo(PgBin(tool)) With {.RedirectStandardError = True, .RedirectStandardOutput = True, .UseShellExecute = False}
        psi.ArgumentList.Add("-h") : psi.ArgumentList.Add(If(b.Host, "127.0.0.1"))
        psi.ArgumentList.Add("-p") : psi.ArgumentList.Add(b.Port.ToString())
        psi.ArgumentList.Add("-U") : psi.ArgumentList.Add(If(b.Username, "postgres"))
        For Each a In args.Split(ChrW(1))
            psi.ArgumentList.Add(a)
        Next
        If Not String.IsNullOrEmpty(b.Password) Then psi.Environment("PGPASSWORD") = b.Password
        Using pr = Process.Start(psi)
            Dim outTask = pr.StandardOutput.ReadToEndAsync()
            err = pr.StandardError.ReadToEnd()
            pr.WaitForExit()
            outTask.Wait()
            Return pr.ExitCode
        End Using
    End Function

    Friend Sub MaintenanceExec(sql As String)
        Using c As New NpgsqlConnection(ConnString(MaintenanceDb))
            c.Open()
            Using cmd As New NpgsqlCommand(sql, c)
                cmd.ExecuteNonQuery()
            End Using
        End Using
    End Sub

    Friend Function PgDatabaseExists(pgDb As String) As Boolean
        Using c As New NpgsqlConnection(ConnString(MaintenanceDb))
            c.Open()
            Using cmd As New NpgsqlCommand("SELECT 1 FROM pg_database WHERE datname = @d", c)
                cmd.Parameters.AddWithValue("d", pgDb)
                Return cmd.ExecuteScalar() IsNot Nothing
            End Using
        End Using
    End Function

    Friend Sub LearnSpellings(toks As IEnumerable(Of Tok))
        For Each t In toks
            If t.Kind = TokKind.Ident Then Spelling.TryAdd(t.Text.ToLowerInvariant(), t.Text)
        Next
    End Sub

    Public Function SplitGo(script As String) As List(Of String)
        Dim batches As New List(Of String)
        Dim sb As New StringBuilder()
        For Each line In script.Replace(vbCrLf, vbLf).Split(ChrW(10))
            If line.Trim().Equals("GO", StringComparison.OrdinalIgnoreCase) Then
                If sb.ToString().Trim().Length > 0 Then batches.Add(sb.ToString())
                sb.Clear()
            Else
                sb.Append(line).Append(ChrW(10))
            End If
        Next
        If sb.ToString().Trim().Length > 0 Then batches.Add(sb.ToString())
        Return batches
    End Function

    ''' Creates the PostgreSQL database behind CashManagerDB when it is missing and builds it from the
    ''' T-SQL schema script.
    Public Sub EnsureDatabase(schemaScriptPath As String)
        Dim script = File.ReadAllText(schemaScriptPath)
        LearnSpellings(Translator.Tokenize(script))
        Dim pgDb = PgDatabaseFor(CanonicalDatabase)
        If PgDatabaseExists(pgDb) Then Return
        MaintenanceExec("CREATE DATABASE " & pgDb & " TEMPLATE template0 ENCODING 'UTF8'")
        Try
            Using c As New NpgsqlConnection(ConnString(pgDb))
                c.Open()
                ' The OBJECT_ID created by SetupSql ignores its type argument and any schema
                ' prefix and finds only tables and views, where SQL Server also finds procedures
                ' and constraints and filters by type. Its COL_LENGTH gives -1 for every citext
                ' column and 9 for every numeric one, where SQL Server reports bytes by declared
                ' length and precision. DATEPART weekday always counts Sunday as 1, which SQL
                ' Server does only under DATEFIRST 7.
                Using cmd As New NpgsqlCommand(SetupSql, c)
                    cmd.ExecuteNonQuery()
                End Using
            End Using
            TypesDirty = True
            Using s As New SqlSession(CanonicalDatabase)
                For Each batch In SplitGo(script)
                    s.ExecuteBatch(batch, Nothing)
                Next
            End Using
        Catch
            Try
                MaintenanceExec("DROP DATABASE IF EXISTS " & pgDb & " WITH (FORCE)")
            Catch
            End Try
            Throw
        End Try
    End Sub

    ''' PostgreSQL objects that give T-SQL its meaning: case-insensitive text, the bit type, the date
    ''' functions, and the catalog pieces (OBJECT_ID, COL_LENGTH, sys.*) the migration scripts probe.
    Friend ReadOnly SetupSql As String = "
CREATE EXTENSION IF NOT EXISTS citext;
CREATE DOMAIN tsql_bit AS smallint;
CREATE FUNCTION tsql_now() RETURNS timestamp(3) LANGUAGE sql VOLATILE AS $$ SELECT clock_timestamp()::timestamp(3) $$;
CREATE FUNCTION tsql_utcnow() RETURNS timestamp(3) LANGUAGE sql VOLATILE AS $$ SELECT (clock_timestamp() AT TIME ZONE 'UTC')::timestamp(3) $$;
CREATE FUNCTION tsql_dt(v timestamp) RETURNS timestamp LANGUAGE sql IMMUTABLE AS $$ SELECT v $$;
CREATE FUNCTION tsql_dt(v timestamptz) RETURNS timestamp LANGUAGE sql STABLE AS $$ SELECT v::timestamp $$;
CREATE FUNCTION tsql_dt(v date) RETURNS timestamp LANGUAGE sql IMMUTABLE AS $$ SELECT v::timestamp $$;
CREATE FUNCTION tsql_dt(v integer) RETURNS timestamp LANGUAGE sql IMMUTABLE AS $$ SELECT timestamp '1900-01-01' + v * interval '1 day' $$;
CREATE FUNCTION tsql_dt(v numeric) RETURNS timestamp LANGUAGE sql IMMUTABLE AS $$ SELECT timestamp '1900-01-01' + v * interval '1 day' $$;
CREATE FUNCTION tsql_dt(v text) RETURNS timestamp LANGUAGE sql STABLE AS $$ SELECT CASE WHEN btrim(v) = '' THEN timestamp '1900-01-01' ELSE v::timestamp END $$;
CREATE FUNCTION tsql_dateadd(u text, n numeric, d timestamp) RETURNS timestamp LANGUAGE sql IMMUTABLE AS $$
  SELECT CASE u
    WHEN 'year' THEN d + trunc(n)::int * interval '1 year'
    WHEN 'quarter' THEN d + trunc(n)::int * interval '3 month'
    WHEN 'month' THEN d + trunc(n)::int * interval '1 month'
    WHEN 'week' THEN d + trunc(n)::int * interval '7 day'
    WHEN 'hour' THEN d + trunc(n)::int * interval '1 hour'
    WHEN 'minute' THEN d + trunc(n)::int * interval '1 minute'
    WHEN 'second' THEN d + trunc(n)::int * interval '1 second'
    WHEN 'millisecond' THEN d + trunc(n)::int * interval '1 millisecond'
    WHEN 'nanosecond' THEN d + floor(trunc(n) / 1000)::int * interval '1 microsecond'
    ELSE d + trunc(n)::int * interval '1 day' END $$;
CREATE FUNCTION tsql_datediff(u text, a timestamp, b timestamp) RETURNS int LANGUAGE sql IMMUTABLE AS $$
  SELECT (CASE u
    WHEN 'year' THEN date_part('year', b) - date_part('year', a)
    WHEN 'quarter' THEN (date_part('year', b) * 4 + date_part('quarter', b)) - (date_part('year', a) * 4 + date_part('quarter', a))
    WHEN 'month' THEN (date_part('year', b) * 12 + date_part('month', b)) - (date_part('year', a) * 12 + date_part('month', a))
    WHEN 'week' THEN floor((b::date - date '1900-01-07') / 7.0) - floor((a::date - date '1900-01-07') / 7.0)
    WHEN 'hour' THEN floor(date_part('epoch', date_trunc('hour', b) - date_trunc('hour', a)) / 3600)
    WHEN 'minute' THEN floor(date_part('epoch', date_trunc('minute', b) - date_trunc('minute', a)) / 60)
    WHEN 'second' THEN date_part('epoch', date_trunc('second', b) - date_trunc('second', a))
    WHEN 'millisecond' THEN floor(date_part('epoch', b - a) * 1000)
    ELSE b::date - a::date END)::int $$;
CREATE FUNCTION tsql_datepart(u text, d timestamp) RETURNS int LANGUAGE sql IMMUTABLE AS $$
  SELECT (CASE u WHEN 'weekday' THEN date_part('dow', d) + 1 WHEN 'dayofyear' THEN date_part('doy', d)
    WHEN 'millisecond' THEN date_part('milliseconds', d)::int % 1000 ELSE date_part(u, d) END)::int $$;
CREATE FUNCTION tsql_eomonth(d timestamp, n int DEFAULT 0) RETURNS date LANGUAGE sql IMMUTABLE AS $$
  SELECT (date_trunc('month', d) + (n + 1) * interval '1 month' - interval '1 day')::date $$;
CREATE FUNCTION tsql_like_int(integer, text) RETURNS boolean LANGUAGE sql IMMUTABLE AS $$ SELECT $1::text LIKE $2 $$;
CREATE FUNCTION tsql_notlike_int(integer, text) RETURNS boolean LANGUAGE sql IMMUTABLE AS $$ SELECT $1::text NOT LIKE $2 $$;
CREATE OPERATOR ~~ (LEFTARG = integer, RIGHTARG = text, FUNCTION = tsql_like_int);
CREATE OPERATOR !~~ (LEFTARG = integer, RIGHTARG = text, FUNCTION = tsql_notlike_int);
CREATE FUNCTION tsql_like_num(numeric, text) RETURNS boolean LANGUAGE sql IMMUTABLE AS $$ SELECT $1::text LIKE $2 $$;
CREATE FUNCTION tsql_notlike_num(numeric, text) RETURNS boolean LANGUAGE sql IMMUTABLE AS $$ SELECT $1::text NOT LIKE $2 $$;
CREATE OPERATOR ~~ (LEFTARG = numeric, RIGHTARG = text, FUNCTION = tsql_like_num);
CREATE OPERATOR !~~ (LEFTARG = numeric, RIGHTARG = text, FUNCTION = tsql_notlike_num);
CREATE FUNCTION tsql_like_bit(smallint, text) RETURNS boolean LANGUAGE sql IMMUTABLE AS $$ SELECT $1::text LIKE $2 $$;
CREATE FUNCTION tsql_notlike_bit(smallint, text) RETURNS boolean LANGUAGE sql IMMUTABLE AS $$ SELECT $1::text NOT LIKE $2 $$;
CREATE OPERATOR ~~ (LEFTARG = smallint, RIGHTARG = text, FUNCTION = tsql_like_bit);
CREATE OPERATOR !~~ (LEFTARG = smallint, RIGHTARG = text, FUNCTION = tsql_notlike_bit);
CREATE FUNCTION tsql_objname(n text) RETURNS text LANGUAGE sql IMMUTABLE AS $$
  SELECT lower(regexp_replace(regexp_replace(n, '^.*\.', ''), '[\[\]""]', '', 'g')) $$;
CREATE FUNCTION object_id(n text, t text DEFAULT NULL) RETURNS int LANGUAGE sql STABLE AS $$
  SELECT c.oid::int FROM pg_class c JOIN pg_namespace s ON s.oid = c.relnamespace
  WHERE s.nspname = 'public' AND c.relkind IN ('r', 'v', 'p') AND c.relname = tsql_objname(n) $$;
CREATE FUNCTION col_length(t text, c text) RETURNS int LANGUAGE sql STABLE AS $$
  SELECT CASE WHEN ty.typname = 'citext' THEN -1 WHEN ty.typname = 'numeric' THEN 9
              WHEN a.atttypid = 'tsql_bit'::regtype THEN 1 WHEN a.attlen > 0 THEN a.attlen::int ELSE -1 END
  FROM pg_attribute a JOIN pg_type ty ON ty.oid = a.atttypid
  WHERE a.attrelid = object_id(t) AND a.attname = lower(c) AND a.attnum > 0 AND NOT a.attisdropped $$;
CREATE SCHEMA sys;
CREATE VIEW sys.types AS
  SELECT t.oid::int AS user_type_id, t.oid::int AS system_type_id,
         (CASE WHEN t.typname IN ('citext', 'text') THEN 'nvarchar' WHEN t.typname = 'tsql_bit' THEN 'bit'
               WHEN t.typname = 'int4' THEN 'int' WHEN t.typname = 'int8' THEN 'bigint' WHEN t.typname = 'int2' THEN 'smallint'
               WHEN t.typname = 'numeric' THEN 'decimal' WHEN t.typname = 'timestamp' THEN 'datetime'
               WHEN t.typname = 'float8' THEN 'float' WHEN t.typname = 'float4' THEN 'real' WHEN t.typname = 'bytea' THEN 'varbinary'
               WHEN t.typname = 'uuid' THEN 'uniqueidentifier' ELSE t.typname::text END)::citext AS name
  FROM pg_type t;
CREATE VIEW sys.objects AS
  SELECT c.oid::int AS object_id, c.relname::text::citext AS name, (CASE c.relkind WHEN 'v' THEN 'V' ELSE 'U' END)::text AS type
  FROM pg_class c JOIN pg_namespace s ON s.oid = c.relnamespace WHERE s.nspname = 'public' AND c.relkind IN ('r', 'v', 'p');
CREATE VIEW sys.tables AS SELECT * FROM sys.objects WHERE type = 'U';
CREATE VIEW sys.columns AS
  SELECT a.attrelid::int AS object_id, a.attname::text::citext AS name, a.attnum::int AS column_id,
         a.atttypid::int AS user_type_id, a.atttypid::int AS system_type_id,
         (CASE WHEN a.attlen > 0 THEN a.attlen ELSE -1 END)::int AS max_length,
         (NOT a.attnotnull)::int::smallint AS is_nullable, (a.attidentity <> '')::int::smallint AS is_identity
  FROM pg_attribute a JOIN pg_class c ON c.oid = a.attrelid JOIN pg_namespace s ON s.oid = c.relnamespace
  WHERE s.nspname = 'public' AND a.attnum > 0 AND NOT a.attisdropped;
CREATE VIEW sys.default_constraints AS
  SELECT ('DF_' || upper(c.relname) || '_' || upper(a.attname))::citext AS name, d.adrelid::int AS parent_object_id,
         d.adnum::int AS parent_column_id, pg_get_expr(d.adbin, d.adrelid) AS definition, d.oid::int AS object_id
  FROM pg_attrdef d JOIN pg_class c ON c.oid = d.adrelid JOIN pg_attribute a ON a.attrelid = d.adrelid AND a.attnum = d.adnum;
"

    ''' <summary>
    ''' A PostgreSQL error with no entry here comes out as 50000, where SQL Server would give its
    ''' own specific number. In every case the message text stays PostgreSQL's wording, not SQL
    ''' Server's.
    ''' </summary>
    Friend Function MapError(ex As PostgresException) As SqlServerError
        Dim n As Integer
        Select Case ex.SqlState
            Case "42P01" : n = 208
            Case "42703" : n = 207
            Case "23505" : n = 2627
            Case "23503", "23514" : n = 547
            Case "23502" : n = 515
            Case "42601" : n = 102
            Case "22007", "22008" : n = 241
            Case "22P02" : n = 245
            Case "22003" : n = 8115
            Case "22012" : n = 8134
            Case "42883" : n = 402
            Case "42804" : n = 206
            Case "40P01" : n = 1205
            Case "42P07" : n = 2714
            Case "42701" : n = 2705
            Case "2BP01" : n = 3726
            Case "55P03" : n = 1222
            Case "3D000" : n = 911
            Case "25P02" : n = 3930
            Case "22001" : n = 8152
            Case Else : n = 50000
        End Select
        Return New SqlServerError(n, ex.MessageText)
    End Function
End Module

''' A T-SQL variable or parameter of the running batch.
Friend Class VarValue
    Public Value As Object
    Public TsqlType As String
    Public IsParam As Boolean
End Class

Friend Class ReturnSignal
    Inherits Exception
End Class

Public Class SqlSession
    Implements IDisposable

    Private _conn As NpgsqlConnection
    Private ReadOnly _initialDatabase As String
    Private _tranCount As Integer
    Private ReadOnly _ctx As New TranslateContext()
    Private _vars As New Dictionary(Of String, VarValue)(StringComparer.OrdinalIgnoreCase)
    Private _spell As Dictionary(Of String, String)
    Private _funcNames As HashSet(Of String)

    Public Property Database As String

    Public ReadOnly Property TransactionCount As Integer
        Get
            Return _tranCount
        End Get
    End Property

    Public Sub New(database As String)
        Me.Database = CanonicalName(If(String.IsNullOrEmpty(database), "master", database))
        _initialDatabase = Me.Database
        _ctx.IdentityColumnFor = AddressOf IdentityColumn
        Open()
    End Sub

    Private Shared Function CanonicalName(db As String) As String
        If db.Equals(Engine.CanonicalDatabase, StringComparison.OrdinalIgnoreCase) Then Return Engine.CanonicalDatabase
        If Engine.IsServerDb(db) Then Return db.ToLowerInvariant()
        Return db
    End Function

    Private Sub Open()
        Dim pgDb = Engine.PgDatabaseFor(Database)
        If Not Engine.IsServerDb(Database) AndAlso Not Engine.PgDatabaseExists(pgDb) Then
            Throw New SqlServerError(4060, "Cannot open database """ & Database & """ requested by the login. The login failed.")
        End If
        _conn = New NpgsqlConnection(Engine.ConnString(pgDb))
        _conn.Open()
        If Engine.TypesDirty Then
            _conn.ReloadTypes()
            Engine.TypesDirty = False
        End If
        _ctx.DatabaseName = Database
    End Sub

    Private Sub CloseConn()
        If _conn IsNot Nothing Then
            Try
                _conn.Dispose()
            Catch
            End Try
            _conn = Nothing
        End If
    End Sub

    ' ================= public API =================
    Public Function ExecuteBatch(sql As String, params As IList(Of SqlParam)) As List(Of SqlResult)
        _vars = New Dictionary(Of String, VarValue)(StringComparer.OrdinalIgnoreCase)
        ' each batch (and each sp_executesql) is its own scope for variables, SCOPE_IDENTITY and THROW
        _ctx.ScopeIdentity = Nothing
        _ctx.LastError = Nothing
        If params IsNot Nothing Then
            For Each p In params
                _vars(p.Name.Trim()) = New VarValue With {.Value = p.Value, .TsqlType = If(p.TypeName, ""), .IsParam = True}
            Next
        End If
        Dim results As New List(Of SqlResult)
        Dim nodes As List(Of StmtNode)
        Try
            nodes = Translator.ParseBatch(sql)
        Catch ex As SqlServerError
            Throw
        Catch ex As Exception
            Throw New SqlServerError(102, "Incorrect syntax: " & ex.Message)
        End Try
        Try
            ExecNodes(nodes, results)
        Catch ex As ReturnSignal
        Catch ex As ArgumentException
            ' a statement cut short (e.g. a lone keyword) that the translator could not take apart
            Throw New SqlServerError(102, "Incorrect syntax near the end of the statement.")
        End Try
        Return results
    End Function

    Public Sub BeginTransaction()
        TranBegin()
    End Sub

    Public Sub CommitTransaction()
        TranCommit()
    End Sub

    Public Sub RollbackTransaction()
        TranRollback()
    End Sub

    Public Sub ResetConnection()
        If _tranCount > 0 Then
            Try
                PgExec("ROLLBACK")
            Catch
            End Try
            _tranCount = 0
        End If
        Try
            PgExec("SELECT pg_advisory_unlock_all()")
        Catch
        End Try
        If Not String.Equals(Database, _initialDatabase, StringComparison.OrdinalIgnoreCase) Then
            UseDatabase(_initialDatabase)
        End If
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        If _conn IsNot Nothing AndAlso _tranCount > 0 Then
            Try
                PgExec("ROLLBACK")
            Catch
            End Try
        End If
        _tranCount = 0
        CloseConn()
    End Sub

    ' ================= transactions =================
    Private Sub TranBegin()
        If _tranCount = 0 Then PgExec("BEGIN")
        _tranCount += 1
        _ctx.TranCount = _tranCount
    End Sub

    Private Sub TranCommit()
        If _tranCount = 0 Then Throw New SqlServerError(3902, "The COMMIT TRANSACTION request has no corresponding BEGIN TRANSACTION.")
        _tranCount -= 1
        _ctx.TranCount = _tranCount
        If _tranCount = 0 Then PgExec("COMMIT")
    End Sub

    Private Sub TranRollback()
        If _tranCount = 0 Then Throw New SqlServerError(3903, "The ROLLBACK TRANSACTION request has no corresponding BEGIN TRANSACTION.")
        _tranCount = 0
        _ctx.TranCount = 0
        PgExec("ROLLBACK")
    End Sub

    ' ================= interpreter =================
    Private Sub ExecNodes(nodes As List(Of StmtNode), results As List(Of SqlResult))
        For Each n In nodes
            ExecNode(n, results)
        Next
    End Sub

    Private Sub ExecNode(n As StmtNode, results As List(Of SqlResult))
        If TypeOf n Is SimpleStmt Then
            ExecSimple(DirectCast(n, SimpleStmt).Toks, results)
        ElseIf TypeOf n Is BlockStmt Then
            ExecNodes(DirectCast(n, BlockStmt).Body, results)
        ElseIf TypeOf n Is IfStmt Then
            Dim f = DirectCast(n, IfStmt)
            If EvalCondition(f.Cond) Then
                ExecNode(f.ThenS, results)
            ElseIf f.ElseS IsNot Nothing Then
                ExecNode(f.ElseS, results)
            End If
        ElseIf TypeOf n Is TryStmt Then
            Dim t = DirectCast(n, TryStmt)
            Try
                ExecNodes(t.TryBody, results)
            Catch ex As SqlServerError
                _ctx.LastError = ex
                ExecNodes(t.CatchBody, results)
            End Try
        ElseIf TypeOf n Is DeclareStmt Then
            For Each v In DirectCast(n, DeclareStmt).Vars
                Dim tsqlType = Translator.Render(v.TypeToks).ToLowerInvariant().Replace(" ", "")
                Dim pgType = Translator.MapType(v.TypeToks, False)
                Dim value As Object = DBNull.Value
                If v.Init IsNot Nothing Then value = EvalScalar(v.Init, pgType)
                _vars(v.Name) = New VarValue With {.Value = value, .TsqlType = tsqlType}
            Next
        ElseIf TypeOf n Is SetVarStmt Then
            Dim s = DirectCast(n, SetVarStmt)
            Dim cur As VarValue = Nothing
            If Not _vars.TryGetValue(s.Name, cur) Then Throw New SqlServerError(137, "Must declare the scalar variable """ & s.Name & """.")
            cur.Value = EvalScalar(s.Expr, PgTypeOf(cur.TsqlType))
        ElseIf TypeOf n Is ThrowStmt Then
            Dim t = DirectCast(n, ThrowStmt)
            ' LastError is set by a CATCH and kept until the next batch starts. So a bare THROW
            ' after a CATCH block has ended still rethrows here, whereas SQL Server rejects THROW
            ' without arguments outside a CATCH block with error 10704.
            If t.Args.Count = 0 Then
                If _ctx.LastError Is Nothing Then Throw New SqlServerError(10704, "To rethrow an error, a THROW statement must be used inside a CATCH block.")
                Throw _ctx.LastError
            End If
            ' The error number is used as given, a missing state becomes 1, and a state outside 0
            ' to 255 is clamped into that range. SQL Server requires all three arguments, a number
            ' of at least 50000 and a state from 0 to 255, and raises an error otherwise.
            Dim num = Convert.ToInt32(EvalScalar(t.Args(0), "int"))
            Dim msg = Convert.ToString(EvalScalar(t.Args(1), "text"))
            Dim st = If(t.Args.Count > 2, Convert.ToInt32(EvalScalar(t.Args(2), "int")), 1)
            Throw New SqlServerError(num, msg, CByte(Math.Max(0, Math.Min(255, st))))
        ElseIf TypeOf n Is TranStmt Then
            Select Case DirectCast(n, TranStmt).Kind
                Case "BEGIN" : TranBegin()
                Case "COMMIT" : TranCommit()
                Case "ROLLBACK" : TranRollback()
            End Select
        ElseIf TypeOf n Is ReturnStmt Then
            Throw New ReturnSignal()
        End If
    End Sub

    Private Shared Function PgTypeOf(tsqlType As String) As String
        If String.IsNullOrEmpty(tsqlType) Then Return "text"
        Return Translator.MapType(Translator.Tokenize(tsqlType), False)
    End Function

    ' ----- variables -----
    Private Function Literal(v As VarValue) As Tok
        Dim val = v.Value
        Dim t = If(v.TsqlType, "")
        If val Is Nothing OrElse val Is DBNull.Value Then
            If v.IsParam OrElse t = "" Then Return Translator.RawTok("NULL")
            Return Translator.RawTok("CAST(NULL AS " & PgTypeOf(t) & ")")
        End If
        Dim inv = CultureInfo.InvariantCulture
        Select Case True
            Case TypeOf val Is Boolean
                Return Translator.RawTok(If(CBool(val), "CAST(1 AS smallint)", "CAST(0 AS smallint)"))
            Case TypeOf val Is Integer, TypeOf val Is Long, TypeOf val Is Short, TypeOf val Is Byte, TypeOf val Is Decimal, TypeOf val Is SByte, TypeOf val Is UShort, TypeOf val Is UInteger, TypeOf val Is ULong
                Dim s = Convert.ToString(val, inv)
                If t.StartsWith("bit") Then Return Translator.RawTok(If(Convert.ToDecimal(val) <> 0, "CAST(1 AS smallint)", "CAST(0 AS smallint)"))
                If s.StartsWith("-") Then Return Translator.RawTok("(" & s & ")")
                Return New Tok(TokKind.Num, s)
            Case TypeOf val Is Double, TypeOf val Is Single
                Return Translator.RawTok("CAST(" & Convert.ToDouble(val).ToString("R", inv) & " AS float8)")
            Case TypeOf val Is DateTime
                Dim d = CDate(val)
                If t = "date" Then Return Translator.RawTok("CAST('" & d.ToString("yyyy-MM-dd", inv) & "' AS date)")
                Return Translator.RawTok("CAST('" & d.ToString("yyyy-MM-dd HH:mm:ss.fff", inv) & "' AS timestamp(3))")
            Case TypeOf val Is DateTimeOffset
                Return Translator.RawTok("CAST('" & CType(val, DateTimeOffset).ToString("yyyy-MM-dd HH:mm:ss.fffzzz", inv) & "' AS timestamptz)")
            Case TypeOf val Is TimeSpan
                Return Translator.RawTok("CAST('" & CType(val, TimeSpan).ToString("c", inv) & "' AS time)")
            Case TypeOf val Is Guid
                Return Translator.RawTok("CAST('" & val.ToString() & "' AS uuid)")
            Case TypeOf val Is Byte()
                Return Translator.RawTok("'\x" & Convert.ToHexString(DirectCast(val, Byte())) & "'::bytea")
            Case TypeOf val Is String
                Dim s = CStr(val)
                If s.Contains(ChrW(0)) Then s = s.Replace(ChrW(0), "")
                Return New Tok(TokKind.Str, Translator.Quote(s))
        End Select
        Return New Tok(TokKind.Str, Translator.Quote(Convert.ToString(val, inv)))
    End Function

    Private Function Substitute(toks As List(Of Tok)) As List(Of Tok)
        Dim r As New List(Of Tok)(toks.Count)
        For Each t In toks
            If t.Kind = TokKind.Var AndAlso Not t.Text.StartsWith("@@") Then
                Dim v As VarValue = Nothing
                If Not _vars.TryGetValue(t.Text, v) Then
                    Throw New SqlServerError(137, "Must declare the scalar variable """ & t.Text & """.")
                End If
                If v.IsParam AndAlso v.Value Is Nothing Then
                    Throw New SqlServerError(8178, "The parameterized query expects the parameter '" & t.Text & "', which was not supplied.")
                End If
                r.Add(Literal(v))
            Else
                r.Add(t)
            End If
        Next
        Return r
    End Function

    Private Function EvalScalar(expr As List(Of Tok), pgType As String) As Object
        Dim sql = "SELECT CAST((" & Translator.TranslateExpr(Substitute(expr), _ctx) & ") AS " & pgType & ")"
        Dim res = RunPg(sql, 0, expr)
        If res Is Nothing OrElse res.Rows Is Nothing OrElse res.Rows.Count = 0 Then Return DBNull.Value
        Return res.Rows(0)(0)
    End Function

    Private Function EvalCondition(cond As List(Of Tok)) As Boolean
        Dim sql = "SELECT CASE WHEN " & Translator.TranslateExpr(Substitute(cond), _ctx) & " THEN 1 ELSE 0 END"
        Dim res = RunPg(sql, 0, cond)
        Return Convert.ToInt32(res.Rows(0)(0)) = 1
    End Function

    ' ----- plain statements -----
    Private Sub ExecSimple(toks As List(Of Tok), results As List(Of SqlResult))
        Dim t0 = toks(0)
        Dim t1 = If(toks.Count > 1, toks(1), Nothing)
        If t0.IsWord("EXEC", "EXECUTE") Then
            ExecProc(toks)
            Return
        End If
        If t0.IsWord("USE") Then
            UseDatabase(t1.Text)
            Return
        End If
        ' Every SET other than SET IDENTITY_INSERT ... OFF is ignored here, so options such as
        ' NOCOUNT, XACT_ABORT or DATEFIRST change nothing. IDENTITY_INSERT ON is not needed
        ' because identity columns are made GENERATED BY DEFAULT and take explicit values anyway,
        ' whereas SQL Server rejects them without ON. OFF moves the sequence to the largest value
        ' present, so the next generated value follows it.
        If t0.IsWord("SET") Then
            If t1 IsNot Nothing AndAlso t1.IsWord("IDENTITY_INSERT") AndAlso toks.Count > 3 AndAlso toks(toks.Count - 1).IsWord("OFF") Then
                Dim tableToks = Translator.StripDbo(toks.GetRange(2, toks.Count - 3))
                Dim table = tableToks(tableToks.Count - 1).Text.ToLowerInvariant()
                Dim col = IdentityColumn(table)
                If col IsNot Nothing Then
                    RunPg("SELECT setval(pg_get_serial_sequence('" & table & "', '" & col & "'), m) FROM (SELECT MAX(" & col & ") AS m FROM " & table & ") x WHERE m >= 1", 0, toks)
                End If
            End If
            Return
        End If
        toks = Substitute(toks)
        If t0.IsWord("BACKUP") Then
            DoBackup(toks)
            Return
        End If
        If t0.IsWord("RESTORE") Then
            DoRestore(toks)
            Return
        End If
        If t0.IsWord("ALTER") AndAlso t1 IsNot Nothing AndAlso t1.IsWord("DATABASE") Then
            DoAlterDatabase(toks)
            Return
        End If
        ' ALTER AUTHORIZATION is accepted and does nothing.
        If t0.IsWord("ALTER") AndAlso t1 IsNot Nothing AndAlso t1.IsWord("AUTHORIZATION") Then Return
        If t0.IsWord("CREATE", "ALTER", "DROP", "TRUNCATE") Then
            Engine.LearnSpellings(toks)
            Dim ddl = TranslateDdl(toks)
            For Each stmt In ddl
                RunPg(stmt, 0, toks)
            Next
            Engine.IdentityCols.Clear()
            Return
        End If
        Dim mode As Integer
        Dim sql = Translator.TranslateDml(New List(Of Tok)(toks), _ctx, mode)
        Dim res = RunPg(sql, mode, toks)
        If res IsNot Nothing Then
            results.Add(res)
            _ctx.RowCount = Math.Max(0, res.RowsAffected)
        End If
    End Sub

    ' ----- DDL -----
    Private Function ColumnDef(def As List(Of Tok)) As String
        ' name type [IDENTITY(s,i)] [NULL|NOT NULL] [CONSTRAINT n] [DEFAULT x] [PRIMARY KEY] ...
        Dim name = Translator.IdentText(def(0))
        If def.Count > 1 AndAlso def(1).IsWord("AS") Then
            Dim expr = Translator.TranslateExpr(def.GetRange(2, def.Count - 2).Where(Function(x) Not x.IsWord("PERSISTED")).ToList(), _ctx)
            Dim ty = "numeric"
            Dim m = System.Text.RegularExpressions.Regex.Match(expr, "^\(?\s*CAST\s*\(.* AS ([a-z0-9_]+(\(\d+(,\s*\d+)?\))?)\s*\)\s*\)?$", System.Text.RegularExpressions.RegexOptions.IgnoreCase)
            If m.Success Then ty = m.Groups(1).Value
            Return name & " " & ty & " GENERATED ALWAYS AS (" & expr & ") STORED"
        End If
        Dim i = 1
        Dim typeToks As New List(Of Tok) From {def(i)}
        i += 1
        If i < def.Count AndAlso def(i).Kind = TokKind.LParen Then
            Dim c = Translator.MatchParen(def, i)
            typeToks.AddRange(def.GetRange(i, c - i + 1))
            i = c + 1
        End If
        Dim sb As New StringBuilder(name & " " & Translator.MapType(typeToks, True))
        While i < def.Count
            Dim t = def(i)
            If t.IsWord("IDENTITY") Then
                Dim seed = "1", inc = "1"
                If i + 1 < def.Count AndAlso def(i + 1).Kind = TokKind.LParen Then
                    Dim c = Translator.MatchParen(def, i + 1)
                    Dim a = Translator.SplitArgs(def, i + 1, c)
                    If a.Count >= 1 Then seed = Translator.Render(a(0))
                    If a.Count >= 2 Then inc = Translator.Render(a(1))
                    i = c
                End If
                sb.Append(" GENERATED BY DEFAULT AS IDENTITY (START WITH " & seed & " INCREMENT BY " & inc & ")")
            ElseIf t.IsWord("DEFAULT") Then
                Dim j = i + 1
                Dim e As New List(Of Tok)
                If def(j).Kind = TokKind.LParen Then
                    Dim c = Translator.MatchParen(def, j)
                    e = def.GetRange(j, c - j + 1)
                    i = c
                Else
                    e.Add(def(j))
                    If def(j).IsOp("-") Then e.Add(def(j + 1)) : j += 1
                    If j + 1 < def.Count AndAlso def(j + 1).Kind = TokKind.LParen Then
                        Dim c = Translator.MatchParen(def, j + 1)
                        e.AddRange(def.GetRange(j + 1, c - j))
                        j = c
                    End If
                    i = j
                End If
                sb.Append(" DEFAULT " & Translator.TranslateExpr(e, _ctx))
            ElseIf t.IsWord("CLUSTERED", "NONCLUSTERED", "ROWGUIDCOL", "SPARSE") Then
            ElseIf t.IsWord("COLLATE") Then
                ' A COLLATE clause is dropped together with the collation name after it, so the
                ' column keeps the comparison of its mapped type rather than the declared
                ' collation.
                i += 1
            Else
                sb.Append(" " & Translator.Render(New List(Of Tok) From {t}))
            End If
            i += 1
        End While
        Return sb.ToString()
    End Function

    Private Function ConstraintDef(def As List(Of Tok)) As String
        Return Translator.Render(def.Where(Function(x) Not x.IsWord("CLUSTERED", "NONCLUSTERED")).ToList())
    End Function

    Private Shared Function IsConstraintStart(t As Tok) As Boolean
        Return t.IsWord("CONSTRAINT", "PRIMARY", "UNIQUE", "FOREIGN", "CHECK", "INDEX")
    End Function

    Private Function TranslateDdl(toks As List(Of Tok)) As List(Of String)
        toks = Translator.StripDbo(toks)
        Dim out As New List(Of String)
        If toks(0).IsWord("CREATE") AndAlso toks(1).IsWord("TABLE") Then
            Dim name = Translator.IdentText(toks(2))
            Dim open = 3
            Dim close = Translator.MatchParen(toks, open)
            Dim defs = Translator.SplitArgs(toks, open, close)
            Dim parts As New List(Of String)
            For Each d In defs
                If d.Count = 0 Then Continue For
                parts.Add(If(IsConstraintStart(d(0)), ConstraintDef(d), ColumnDef(d)))
            Next
            out.Add("CREATE TABLE " & name & " (" & String.Join(", ", parts) & ")")
            Return out
        End If
        If toks(0).IsWord("ALTER") AndAlso toks(1).IsWord("TABLE") Then
            Dim name = Translator.IdentText(toks(2))
            Dim rest = toks.GetRange(3, toks.Count - 3)
            If rest(0).IsWord("ADD") Then
                Dim items = Translator.SplitTopLevel(rest.GetRange(1, rest.Count - 1))
                Dim parts As New List(Of String)
                For Each d In items
                    ' Default constraints are not kept as named objects. ADD CONSTRAINT name
                    ' DEFAULT only sets the column default, and the name given is discarded,
                    ' whereas SQL Server keeps it.
                    If d(0).IsWord("CONSTRAINT") AndAlso d.Count > 2 AndAlso d(2).IsWord("DEFAULT") Then
                        ' ADD CONSTRAINT DF DEFAULT (v) FOR col
                        Dim forIdx = d.FindIndex(Function(x) x.IsWord("FOR"))
                        Dim expr = d.GetRange(3, forIdx - 3)
                        parts.Add("ALTER COLUMN " & Translator.IdentText(d(forIdx + 1)) & " SET DEFAULT " & Translator.TranslateExpr(expr, _ctx))
                    ElseIf IsConstraintStart(d(0)) Then
                        parts.Add("ADD " & ConstraintDef(d))
                    Else
                        If d(0).IsWord("COLUMN") Then d = d.GetRange(1, d.Count - 1)
                        parts.Add("ADD COLUMN " & ColumnDef(d))
                    End If
                Next
                out.Add("ALTER TABLE " & name & " " & String.Join(", ", parts))
                Return out
            End If
            If rest(0).IsWord("ALTER") AndAlso rest(1).IsWord("COLUMN") Then
                Dim col = Translator.IdentText(rest(2))
                Dim typeToks As New List(Of Tok) From {rest(3)}
                Dim i = 4
                If i < rest.Count AndAlso rest(i).Kind = TokKind.LParen Then
                    Dim c = Translator.MatchParen(rest, i)
                    typeToks.AddRange(rest.GetRange(i, c - i + 1))
                    i = c + 1
                End If
                Dim notNull = i + 1 < rest.Count AndAlso rest(i).IsWord("NOT") AndAlso rest(i + 1).IsWord("NULL")
                Dim ty = Translator.MapType(typeToks, True)
                out.Add("ALTER TABLE " & name & " ALTER COLUMN " & col & " TYPE " & ty & " USING " & col & "::" & ty &
                        ", ALTER COLUMN " & col & If(notNull, " SET NOT NULL", " DROP NOT NULL"))
                Return out
            End If
            If rest(0).IsWord("DROP") Then
                Dim items = Translator.SplitTopLevel(rest.GetRange(1, rest.Count - 1))
                Dim parts As New List(Of String)
                For Each d In items
                    If d(0).IsWord("CONSTRAINT") Then
                        Dim cname = d(d.Count - 1).Text
                        Dim prefix = "DF_" & toks(2).Text & "_"
                        ' A constraint named DF_<table>_<column> is read as that column's default
                        ' and removed with DROP DEFAULT, matching the names
                        ' sys.default_constraints makes up. Any other name is dropped as a
                        ' PostgreSQL constraint. For example, DF_Orders_Status on table Orders
                        ' drops the default of column status.
                        If cname.StartsWith(prefix, StringComparison.OrdinalIgnoreCase) Then
                            parts.Add("ALTER COLUMN " & cname.Substring(prefix.Length).ToLowerInvariant() & " DROP DEFAULT")
                        Else
                            parts.Add("DROP CONSTRAINT " & Translator.IdentText(d(d.Count - 1)))
                        End If
                    Else
                        parts.Add("DROP " & Translator.Render(d))
                    End If
                Next
                out.Add("ALTER TABLE " & name & " " & String.Join(", ", parts))
                Return out
            End If
        End If
        If toks(0).IsWord("TRUNCATE") Then
            out.Add(Translator.Render(toks) & " RESTART IDENTITY")
            Return out
        End If
        Dim cleaned = toks.Where(Function(x) Not x.IsWord("CLUSTERED", "NONCLUSTERED")).ToList()
        Dim withIdx = cleaned.FindIndex(Function(x) x.IsWord("WITH"))
        ' For CREATE INDEX, everything from WITH onward, such as FILLFACTOR or ONLINE, is cut off
        ' and has no effect.
        If cleaned(0).IsWord("CREATE") AndAlso withIdx > 0 AndAlso cleaned.Any(Function(x) x.IsWord("INDEX")) Then cleaned = cleaned.GetRange(0, withIdx)
        out.Add(Translator.TranslateExpr(cleaned, _ctx))
        Return out
    End Function

    ' ----- identity columns -----
    Private Function IdentityColumn(table As String) As String
        Dim key = table.ToLowerInvariant()
        Dim col As String = Nothing
        If Engine.IdentityCols.TryGetValue(key, col) Then Return If(col = "", Nothing, col)
        Using cmd As New NpgsqlCommand("SELECT a.attname::text FROM pg_attribute a JOIN pg_class c ON c.oid = a.attrelid JOIN pg_namespace s ON s.oid = c.relnamespace " &
                                       "WHERE s.nspname = 'public' AND c.relname = @t AND a.attidentity <> '' AND a.attnum > 0", _conn)
            cmd.Parameters.AddWithValue("t", key)
            Dim r = cmd.ExecuteScalar()
            col = If(r Is Nothing, "", CStr(r))
        End Using
        Engine.IdentityCols(key) = col
        Return If(col = "", Nothing, col)
    End Function

    ' ----- EXEC -----
    Private Function ArgValue(expr As List(Of Tok)) As Object
        Dim s = Substitute(expr)
        If s.Count = 1 AndAlso s(0).Kind = TokKind.Str Then Return Translator.StrValue(s(0))
        If s.Count = 1 AndAlso s(0).Kind = TokKind.Num Then Return Decimal.Parse(s(0).Text, CultureInfo.InvariantCulture)
        Return EvalScalar(expr, "text")
    End Function

    Private Sub ExecProc(toks As List(Of Tok))
        Dim i = 1
        ' The return-code variable is skipped and never assigned. In SQL Server it receives the
        ' procedure's return value, which for sp_getapplock is 0 or 1 on success and negative on
        ' failure.
        If toks(i).Kind = TokKind.Var AndAlso i + 1 < toks.Count AndAlso toks(i + 1).IsOp("=") Then i += 2 ' EXEC @rc = proc
        Dim nameToks As New List(Of Tok)
        While i < toks.Count AndAlso (toks(i).Kind = TokKind.Ident OrElse toks(i).Kind = TokKind.Dot)
            nameToks.Add(toks(i))
            i += 1
        End While
        Dim proc = nameToks(nameToks.Count - 1).Text.ToLowerInvariant()
        Dim positional As New List(Of Object)
        Dim named As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)
        If i < toks.Count Then
            For Each a In Translator.SplitTopLevel(toks.GetRange(i, toks.Count - i))
                If a.Count = 0 Then Continue For
                If a.Count >= 3 AndAlso a(0).Kind = TokKind.Var AndAlso a(1).IsOp("=") Then
                    named(a(0).Text) = ArgValue(a.GetRange(2, a.Count - 2))
                Else
                    positional.Add(ArgValue(a))
                End If
            Next
        End If
        Dim arg = Function(pos As Integer, name As String) As Object
                      If named.ContainsKey(name) Then Return named(name)
                      If pos < positional.Count Then Return positional(pos)
                      Return Nothing
                  End Function
        ' Only these two system procedures are known; any other name fails with 2812.
        Select Case proc
            Case "sp_getapplock"
                Dim resource = Convert.ToString(arg(0, "@Resource"))
                ' @LockMode is never read, so every lock taken is exclusive. A missing
                ' @LockTimeout means 0 here, where SQL Server uses @@LOCK_TIMEOUT, which is -1
                ' (wait forever) unless changed. The wait is capped at 30 seconds, and running out
                ' of time simply returns, with no error and no negative return code.
                Dim owner = Convert.ToString(If(arg(2, "@LockOwner"), "Transaction"))
                Dim timeoutMs = Convert.ToInt32(If(arg(3, "@LockTimeout"), 0))
                Dim fn = If(owner.Equals("Session", StringComparison.OrdinalIgnoreCase), "pg_try_advisory_lock", "pg_try_advisory_xact_lock")
                If fn = "pg_try_advisory_xact_lock" AndAlso _tranCount = 0 Then
                    Throw New SqlServerError(1223, "Cannot obtain the lock on resource '" & resource & "' because the lock owner is 'Transaction' and there is no active transaction.")
                End If
                Dim sw = Stopwatch.StartNew()
                Do
                    Dim r = RunPg("SELECT " & fn & "(hashtext(" & Translator.Quote(resource) & "))", 0, toks)
                    If CBool(r.Rows(0)(0)) Then Return
                    If timeoutMs >= 0 AndAlso sw.ElapsedMilliseconds >= Math.Min(timeoutMs, 30000) Then Return
                    Threading.Thread.Sleep(50)
                Loop
            Case "sp_releaseapplock"
                Dim resource = Convert.ToString(arg(0, "@Resource"))
                ' @LockOwner is ignored, and pg_advisory_unlock releases only session-level
                ' advisory locks. So a lock taken with the default Transaction owner stays until
                ' the transaction ends, whereas SQL Server's sp_releaseapplock releases it.
                RunPg("SELECT pg_advisory_unlock(hashtext(" & Translator.Quote(resource) & "))", 0, toks)
            Case Else
                Throw New SqlServerError(2812, "Could not find stored procedure '" & proc & "'.")
        End Select
    End Sub

    ' ----- database-level statements -----
    Private Shared Function DiskPath(toks As List(Of Tok)) As String
        Dim k = toks.FindIndex(Function(x) x.IsWord("DISK"))
        If k < 0 OrElse k + 2 >= toks.Count Then Throw New SqlServerError(102, "Incorrect syntax: DISK = path expected.")
        Return Translator.StrValue(toks(k + 2))
    End Function

    Private Sub UseDatabase(name As String)
        Dim canon = CanonicalName(name)
        If Not Engine.IsServerDb(canon) AndAlso Not Engine.PgDatabaseExists(Engine.PgDatabaseFor(canon)) Then
            Throw New SqlServerError(911, "Database '" & name & "' does not exist. Make sure that the name is entered correctly.")
        End If
        If Engine.PgDatabaseFor(canon) <> Engine.PgDatabaseFor(Database) Then
            CloseConn()
            Database = canon
            Open()
        Else
            Database = canon
            _ctx.DatabaseName = canon
        End If
    End Sub

    ''' <summary>
    ''' The backup written is a pg_dump custom-format archive, not a SQL Server backup file. RESTORE
    ''' below accepts only such archives.
    ''' </summary>
    Private Sub DoBackup(toks As List(Of Tok))
        Dim db = toks(2).Text
        Dim pathText = DiskPath(toks)
        Dim err As String = Nothing
        Dim rc = Engine.RunPgTool("pg_dump", "-Fc" & ChrW(1) & "-f" & ChrW(1) & pathText & ChrW(1) & "-d" & ChrW(1) & Engine.PgDatabaseFor(db), err)
        If rc <> 0 Then
            Throw New SqlServerError(3201, "Cannot open backup device '" & pathText & "'. " & err.Trim())
        End If
    End Sub

    ''' <summary>
    ''' The target database is always replaced: the archive is restored into a temporary database,
    ''' which is then renamed over the target. WITH options such as REPLACE, MOVE or NORECOVERY are
    ''' never looked at.
    ''' </summary>
    Private Sub DoRestore(toks As List(Of Tok))
        Dim db = toks(2).Text
        Dim pathText = DiskPath(toks)
        Dim pgDb = Engine.PgDatabaseFor(db)
        Dim err As String = Nothing
        If Not File.Exists(pathText) OrElse Engine.RunPgTool("pg_restore", "-l" & ChrW(1) & pathText, err) <> 0 Then
            Throw New SqlServerError(3201, "Cannot open backup device '" & pathText & "'. Operating system error 2(The system cannot find the file specified.).")
        End If
        Dim wasOnDb = Engine.PgDatabaseFor(Database) = pgDb
        If wasOnDb Then CloseConn()
        Dim tmp = pgDb & "_restore"
        Engine.MaintenanceExec("DROP DATABASE IF EXISTS " & tmp & " WITH (FORCE)")
        Engine.MaintenanceExec("CREATE DATABASE " & tmp & " TEMPLATE template0 ENCODING 'UTF8'")
        Dim rc = Engine.RunPgTool("pg_restore", "--no-owner" & ChrW(1) & "--exit-on-error" & ChrW(1) & "-d" & ChrW(1) & tmp & ChrW(1) & pathText, err)
        If rc <> 0 Then
            Engine.MaintenanceExec("DROP DATABASE IF EXISTS " & tmp & " WITH (FORCE)")
            If wasOnDb Then Open()
            Throw New SqlServerError(3013, "RESTORE DATABASE is terminating abnormally. " & err.Trim())
        End If
        Engine.MaintenanceExec("DROP DATABASE IF EXISTS " & pgDb & " WITH (FORCE)")
        Engine.MaintenanceExec("ALTER DATABASE " & tmp & " RENAME TO " & pgDb)
        Engine.IdentityCols.Clear()
        Engine.TypesDirty = True
        If wasOnDb Then Open()
    End Sub

    Private Sub DoAlterDatabase(toks As List(Of Tok))
        Dim db = toks(2).Text
        ' Only SINGLE_USER does anything. It ends the other sessions once, but later connections
        ' are still accepted, unlike SQL Server, which then admits only one connection. MULTI_USER
        ' and the other ALTER DATABASE options are ignored.
        If toks.Any(Function(x) x.IsWord("SINGLE_USER")) Then
            ' WITH ROLLBACK IMMEDIATE: every other session on the database is disconnected.
            Dim pgDb = Engine.PgDatabaseFor(db)
            RunPg("SELECT count(pg_terminate_backend(pid)) FROM pg_stat_activity WHERE datname = " & Translator.Quote(pgDb) & " AND pid <> pg_backend_pid()", 0, toks)
        End If
    End Sub

    ' ================= PostgreSQL =================
    Private Sub PgExec(sql As String)
        EnsureOpen()
        Using cmd As New NpgsqlCommand(sql, _conn)
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    Private Sub EnsureOpen()
        If _conn Is Nothing OrElse _conn.FullState.HasFlag(System.Data.ConnectionState.Broken) OrElse _conn.State = System.Data.ConnectionState.Closed Then
            If _tranCount > 0 Then
                _tranCount = 0
                _ctx.TranCount = 0
                CloseConn()
                Open()
                Throw New SqlServerError(3930, "The connection was reset; the open transaction was rolled back.")
            End If
            CloseConn()
            Open()
        End If
    End Sub

    ''' mode: 0 plain, 1 OUTPUT rows (a result set), 2 identity RETURNING (kept for SCOPE_IDENTITY, not returned).
    Private Function RunPg(sql As String, mode As Integer, source As List(Of Tok)) As SqlResult
        EnsureOpen()
        Dim useSavepoint = _tranCount > 0
        If useSavepoint Then PgExec("SAVEPOINT tsql_stmt")
        Try
            Dim r As SqlResult
            Try
                Try
                    r = RunPgRaw(sql, mode, source)
                Catch ex As PostgresException When ex.SqlState = "42804" AndAlso ex.MessageText.StartsWith("UNION types")
                    If useSavepoint Then PgExec("ROLLBACK TO SAVEPOINT tsql_stmt")
                    sql = Translator.FixUnionNulls(sql, AddressOf ProbeTypes)
                    r = RunPgRaw(sql, mode, source)
                End Try
            Catch ex As NpgsqlException When Not useSavepoint AndAlso (TypeOf ex IsNot PostgresException OrElse DirectCast(ex, PostgresException).SqlState = "57P01")
                ' the server ended this connection (e.g. a restore); reconnect once as a pooled client would
                CloseConn()
                Open()
                r = RunPgRaw(sql, mode, source)
            End Try
            If useSavepoint Then PgExec("RELEASE SAVEPOINT tsql_stmt")
            Return r
        Catch ex As PostgresException
            If useSavepoint Then
                Try
                    PgExec("ROLLBACK TO SAVEPOINT tsql_stmt")
                Catch
                End Try
            End If
            Dim e = Engine.MapError(ex)
            If Environment.GetEnvironmentVariable("SQLSTANDIN_DEBUG") = "1" Then e = New SqlServerError(e.Number, e.Message & " [SQL: " & sql & "]")
            Throw e
        End Try
    End Function

    Private Function ProbeTypes(sql As String) As List(Of String)
        If _tranCount > 0 Then PgExec("SAVEPOINT tsql_probe")
        Try
            Dim r As New List(Of String)
            Using cmd As New NpgsqlCommand(sql, _conn)
                Using rd = cmd.ExecuteReader()
                    For i = 0 To rd.FieldCount - 1
                        r.Add(rd.GetDataTypeName(i))
                    Next
                End Using
            End Using
            If _tranCount > 0 Then PgExec("RELEASE SAVEPOINT tsql_probe")
            Return r
        Catch
            If _tranCount > 0 Then PgExec("ROLLBACK TO SAVEPOINT tsql_probe")
            Throw
        End Try
    End Function

    Private Function RunPgRaw(sql As String, mode As Integer, source As List(Of Tok)) As SqlResult
        Using cmd As New NpgsqlCommand(sql, _conn)
            cmd.CommandTimeout = 0
            Using rd = cmd.ExecuteReader()
                If rd.FieldCount = 0 Then
                    If rd.RecordsAffected < 0 Then Return Nothing
                    Return New SqlResult With {.RowsAffected = rd.RecordsAffected}
                End If
                If mode = 2 Then
                    Dim n = 0
                    While rd.Read()
                        _ctx.ScopeIdentity = rd.GetValue(0)
                        n += 1
                    End While
                    Return New SqlResult With {.RowsAffected = n}
                End If
                Return ReadResult(rd, source)
            End Using
        End Using
    End Function

    Private Function ReadResult(rd As NpgsqlDataReader, source As List(Of Tok)) As SqlResult
        Dim n = rd.FieldCount
        Dim pgTypes(n - 1) As String
        For i = 0 To n - 1
            pgTypes(i) = rd.GetDataTypeName(i).ToLowerInvariant()
        Next
        Dim raw As New List(Of Object())
        While rd.Read()
            Dim row(n - 1) As Object
            For i = 0 To n - 1
                If rd.IsDBNull(i) Then
                    row(i) = DBNull.Value
                ElseIf pgTypes(i).Contains("citext") OrElse pgTypes(i) = "unknown" Then
                    row(i) = rd.GetString(i)
                Else
                    row(i) = rd.GetValue(i)
                End If
            Next
            raw.Add(row)
        End While
        BuildSpelling(source)
        Dim cols As New List(Of SqlColumn)
        For i = 0 To n - 1
            Dim col As New SqlColumn With {.Name = MapName(rd.GetName(i))}
            Dim t = pgTypes(i)
            Dim ci = i
            ' An integer column is reported as int when every returned value fits in 32 bits, and
            ' as bigint otherwise, so the same query can change type with its data. SQL Server
            ' fixes a column's type from the expression alone.
            If t = "integer" OrElse t = "bigint" OrElse t = "oid" Then
                Dim fits = raw.All(Function(r) r(ci) Is DBNull.Value OrElse (Convert.ToInt64(r(ci)) >= Integer.MinValue AndAlso Convert.ToInt64(r(ci)) <= Integer.MaxValue))
                col.SqlType = If(fits, "int", "bigint")
                For Each r In raw
                    If r(ci) IsNot DBNull.Value Then r(ci) = If(fits, CObj(Convert.ToInt32(r(ci))), CObj(Convert.ToInt64(r(ci))))
                Next
            ElseIf t = "smallint" OrElse t = "boolean" Then
                ' Any column PostgreSQL types as smallint or boolean is reported as bit, with
                ' Boolean values. So a genuine smallint column also comes back as bit here, unlike
                ' SQL Server.
                col.SqlType = "bit"
                For Each r In raw
                    If r(ci) IsNot DBNull.Value Then r(ci) = If(TypeOf r(ci) Is Boolean, r(ci), CObj(Convert.ToInt32(r(ci)) <> 0))
                Next
            ElseIf t.StartsWith("numeric") Then
                col.SqlType = "decimal"
                Dim m = System.Text.RegularExpressions.Regex.Match(t, "numeric\((\d+),(\d+)\)")
                If m.Success Then
                    col.Precision = CByte(m.Groups(1).Value)
                    col.Scale = CByte(m.Groups(2).Value)
                Else
                    ' With no declared precision, the scale comes from the data, and precision is
                    ' always 38. The scale is the largest among the values, 2 when there are no
                    ' non-null values, and at most 20. For example, values 1.5 and 2.125 give
                    ' scale 3. SQL Server derives both from the expression instead.
                    Dim sc = 0
                    Dim hasValue = False
                    For Each r In raw
                        If r(ci) IsNot DBNull.Value Then
                            hasValue = True
                            sc = Math.Max(sc, CInt((Decimal.GetBits(CDec(r(ci)))(3) >> 16) And &HFF))
                        End If
                    Next
                    col.Precision = 38
                    col.Scale = CByte(Math.Min(If(hasValue, sc, 2), 20))
                End If
                For Each r In raw
                    If r(ci) IsNot DBNull.Value Then r(ci) = Math.Round(CDec(r(ci)), col.Scale)
                Next
            ElseIf t.StartsWith("timestamp") Then
                ' Timestamp columns with and without time zone are both reported as datetime.
                ' Offset values lose their offset and become local times, where SQL Server would
                ' keep datetimeoffset distinct.
                col.SqlType = "datetime"
                For Each r In raw
                    If r(ci) IsNot DBNull.Value Then
                        If TypeOf r(ci) Is DateTime Then
                            r(ci) = DateTime.SpecifyKind(CDate(r(ci)), DateTimeKind.Unspecified)
                        ElseIf TypeOf r(ci) Is DateTimeOffset Then
                            r(ci) = CType(r(ci), DateTimeOffset).LocalDateTime
                        End If
                    End If
                Next
                If t.Contains("with time zone") Then
                    For Each r In raw
                        If r(ci) IsNot DBNull.Value AndAlso TypeOf r(ci) Is DateTime Then r(ci) = CDate(r(ci)).ToLocalTime()
                    Next
                End If
            ElseIf t = "date" Then
                col.SqlType = "date"
                For Each r In raw
                    If r(ci) IsNot DBNull.Value AndAlso TypeOf r(ci) Is DateOnly Then r(ci) = CType(r(ci), DateOnly).ToDateTime(TimeOnly.MinValue)
                Next
            ElseIf t = "double precision" Then
                col.SqlType = "float"
            ElseIf t = "real" Then
                col.SqlType = "real"
            ElseIf t = "bytea" Then
                col.SqlType = "varbinary"
            ElseIf t = "uuid" Then
                col.SqlType = "uniqueidentifier"
            Else
                ' Any other type, time and json among them, is reported as nvarchar, with the
                ' value turned into invariant-culture text.
                col.SqlType = "nvarchar"
                For Each r In raw
                    If r(ci) IsNot DBNull.Value AndAlso TypeOf r(ci) IsNot String Then r(ci) = Convert.ToString(r(ci), CultureInfo.InvariantCulture)
                Next
            End If
            cols.Add(col)
        Next
        Return New SqlResult With {.Columns = cols, .Rows = raw, .RowsAffected = raw.Count}
    End Function

    Private Sub BuildSpelling(source As List(Of Tok))
        _spell = New Dictionary(Of String, String)(StringComparer.Ordinal)
        _funcNames = New HashSet(Of String)(StringComparer.Ordinal)
        If source Is Nothing Then Return
        For i = 0 To source.Count - 1
            Dim t = source(i)
            If t.Kind <> TokKind.Ident Then Continue For
            Dim key = t.Text.ToLowerInvariant()
            If i + 1 < source.Count AndAlso source(i + 1).Kind = TokKind.LParen AndAlso Not t.Quoted Then
                _funcNames.Add(key)
            ElseIf Not _spell.ContainsKey(key) Then
                _spell(key) = t.Text
            End If
        Next
    End Sub

    Private Shared ReadOnly PgDefaultNames As New HashSet(Of String) From {
        "?column?", "coalesce", "case", "count", "sum", "max", "min", "avg", "tsql_dt", "tsql_dateadd", "tsql_datediff",
        "tsql_datepart", "tsql_eomonth", "make_date", "to_char", "numeric", "int4", "text", "date", "timestamp", "string_agg",
        "length", "strpos", "tsql_now", "tsql_utcnow", "tsql_bit", "float8", "lag", "lead", "row_number", "abs", "round"}

    ''' <summary>
    ''' PostgreSQL returns unquoted names in lower case, so a name is looked up first in the
    ''' spelling the query itself used, then in the first spelling seen anywhere. SQL Server returns
    ''' the name as declared in the table, so a column declared Name, selected as name, comes back
    ''' as "name" here and "Name" there.
    ''' </summary>
    Private Function MapName(pgName As String) As String
        Dim s As String = Nothing
        If _spell IsNot Nothing AndAlso _spell.TryGetValue(pgName, s) Then Return s
        If PgDefaultNames.Contains(pgName) OrElse (_funcNames IsNot Nothing AndAlso _funcNames.Contains(pgName)) Then Return ""
        If Engine.Spelling.TryGetValue(pgName, s) Then Return s
        Return pgName
    End Function
End Class
