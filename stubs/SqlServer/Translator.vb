' Stand-in for SQL Server: the T-SQL side of the engine. Tokenizes a batch, splits it into
' statements and control flow, and rewrites each plain statement into PostgreSQL text
' (TOP, ISNULL, IIF, CONVERT/CAST, date functions, APPLY, OUTPUT INSERTED, string +, [names], dbo.).

Public Enum TokKind
    Ident
    Str
    Num
    Var
    Op
    LParen
    RParen
    Comma
    Semi
    Dot
    Raw
End Enum

Public Class Tok
    Public Kind As TokKind
    Public Text As String
    Public Quoted As Boolean

    Public Sub New(kind As TokKind, text As String)
        Me.Kind = kind
        Me.Text = text
    End Sub

    Public Function IsWord(ParamArray words() As String) As Boolean
        If Kind <> TokKind.Ident OrElse Quoted Then Return False
        For Each w In words
            If String.Equals(Text, w, StringComparison.OrdinalIgnoreCase) Then Return True
        Next
        Return False
    End Function

    Public Function IsOp(op As String) As Boolean
        Return Kind = TokKind.Op AndAlso Text = op
    End Function

    Public ReadOnly Property Upper As String
        Get
            Return Text.ToUpperInvariant()
        End Get
    End Property

    Public Overrides Function ToString() As String
        Return Text
    End Function
End Class

' ---- statement tree of one batch ----
Public MustInherit Class StmtNode
End Class

Public Class SimpleStmt
    Inherits StmtNode
    Public Toks As List(Of Tok)
End Class

Public Class BlockStmt
    Inherits StmtNode
    Public Body As New List(Of StmtNode)
End Class

Public Class IfStmt
    Inherits StmtNode
    Public Cond As List(Of Tok)
    Public ThenS As StmtNode
    Public ElseS As StmtNode
End Class

Public Class TryStmt
    Inherits StmtNode
    Public TryBody As List(Of StmtNode)
    Public CatchBody As List(Of StmtNode)
End Class

Public Class DeclareVar
    Public Name As String
    Public TypeToks As List(Of Tok)
    Public Init As List(Of Tok)
End Class

Public Class DeclareStmt
    Inherits StmtNode
    Public Vars As New List(Of DeclareVar)
End Class

Public Class SetVarStmt
    Inherits StmtNode
    Public Name As String
    Public Expr As List(Of Tok)
End Class

Public Class ThrowStmt
    Inherits StmtNode
    Public Args As List(Of List(Of Tok))
End Class

Public Class TranStmt
    Inherits StmtNode
    Public Kind As String
End Class

Public Class NoopStmt
    Inherits StmtNode
End Class

Public Class ReturnStmt
    Inherits StmtNode
End Class

Public Module Translator

    Private ReadOnly PgReserved As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase) From {
        "analyse", "analyze", "array", "asymmetric", "both", "do", "false", "true", "limit", "offset", "only",
        "placing", "returning", "symmetric", "variadic", "window", "lateral", "leading", "trailing", "localtime",
        "localtimestamp", "verbose", "ilike", "similar", "notnull", "freeze", "concurrently", "overlaps",
        "current_role", "current_catalog"}

    ' ================= tokenizer =================
    Private Function IsWordStart(c As Char) As Boolean
        Return Char.IsLetter(c) OrElse c = "_"c OrElse c = "#"c
    End Function

    Private Function IsWordChar(c As Char) As Boolean
        Return Char.IsLetterOrDigit(c) OrElse c = "_"c OrElse c = "#"c OrElse c = "$"c
    End Function

    Public Function Tokenize(sql As String) As List(Of Tok)
        Dim r As New List(Of Tok)
        Dim i = 0
        Dim n = sql.Length
        While i < n
            Dim c = sql(i)
            If Char.IsWhiteSpace(c) Then
                i += 1
                Continue While
            End If
            If c = "-"c AndAlso i + 1 < n AndAlso sql(i + 1) = "-"c Then
                While i < n AndAlso sql(i) <> ChrW(10)
                    i += 1
                End While
                Continue While
            End If
            If c = "/"c AndAlso i + 1 < n AndAlso sql(i + 1) = "*"c Then
                Dim depth = 1
                i += 2
                While i < n AndAlso depth > 0
                    If sql(i) = "/"c AndAlso i + 1 < n AndAlso sql(i + 1) = "*"c Then
                        depth += 1 : i += 2
                    ElseIf sql(i) = "*"c AndAlso i + 1 < n AndAlso sql(i + 1) = "/"c Then
                        depth -= 1 : i += 2
                    Else
                        i += 1
                    End If
                End While
                Continue While
            End If
            If (c = "N"c OrElse c = "n"c) AndAlso i + 1 < n AndAlso sql(i + 1) = "'"c Then
                i += 1
                c = "'"c
            End If
            If c = "'"c Then
                Dim sb As New StringBuilder("'")
                i += 1
                While i < n
                    If sql(i) = "'"c Then
                        If i + 1 < n AndAlso sql(i + 1) = "'"c Then
                            sb.Append("''") : i += 2
                            Continue While
                        End If
                        Exit While
                    End If
                    sb.Append(sql(i))
                    i += 1
                End While
                i += 1
                sb.Append("'"c)
                r.Add(New Tok(TokKind.Str, sb.ToString()))
                Continue While
            End If
            If c = "["c OrElse c = """"c Then
                Dim closeCh = If(c = "["c, "]"c, """"c)
                Dim j = i + 1
                Dim sb As New StringBuilder()
                While j < n
                    If sql(j) = closeCh Then
                        If j + 1 < n AndAlso sql(j + 1) = closeCh Then
                            sb.Append(closeCh) : j += 2
                            Continue While
                        End If
                        Exit While
                    End If
                    sb.Append(sql(j))
                    j += 1
                End While
                r.Add(New Tok(TokKind.Ident, sb.ToString()) With {.Quoted = True})
                i = j + 1
                Continue While
            End If
            If c = "@"c Then
                Dim j = i + 1
                If j < n AndAlso sql(j) = "@"c Then j += 1
                While j < n AndAlso (IsWordChar(sql(j)) OrElse sql(j) = "@"c)
                    j += 1
                End While
                r.Add(New Tok(TokKind.Var, sql.Substring(i, j - i)))
                i = j
                Continue While
            End If
            If Char.IsDigit(c) OrElse (c = "."c AndAlso i + 1 < n AndAlso Char.IsDigit(sql(i + 1))) Then
                Dim j = i
                While j < n AndAlso (Char.IsDigit(sql(j)) OrElse sql(j) = "."c)
                    j += 1
                End While
                If j + 1 < n AndAlso (sql(j) = "e"c OrElse sql(j) = "E"c) AndAlso (Char.IsDigit(sql(j + 1)) OrElse sql(j + 1) = "-"c OrElse sql(j + 1) = "+"c) Then
                    j += 2
                    While j < n AndAlso Char.IsDigit(sql(j))
                        j += 1
                    End While
                End If
                r.Add(New Tok(TokKind.Num, sql.Substring(i, j - i)))
                i = j
                Continue While
            End If
            If IsWordStart(c) Then
                Dim j = i
                While j < n AndAlso IsWordChar(sql(j))
                    j += 1
                End While
                r.Add(New Tok(TokKind.Ident, sql.Substring(i, j - i)))
                i = j
                Continue While
            End If
            Select Case c
                Case "("c
                    r.Add(New Tok(TokKind.LParen, "(")) : i += 1 : Continue While
                Case ")"c
                    r.Add(New Tok(TokKind.RParen, ")")) : i += 1 : Continue While
                Case ","c
                    r.Add(New Tok(TokKind.Comma, ",")) : i += 1 : Continue While
                Case ";"c
                    r.Add(New Tok(TokKind.Semi, ";")) : i += 1 : Continue While
                Case "."c
                    r.Add(New Tok(TokKind.Dot, ".")) : i += 1 : Continue While
            End Select
            If i + 1 < n Then
                Dim two = sql.Substring(i, 2)
                If two = "<>" OrElse two = "!=" OrElse two = "<=" OrElse two = ">=" OrElse two = "!<" OrElse two = "!>" OrElse
                   two = "||" OrElse two = "::" OrElse two = "+=" OrElse two = "-=" OrElse two = "*=" OrElse two = "/=" Then
                    r.Add(New Tok(TokKind.Op, two)) : i += 2
                    Continue While
                End If
            End If
            r.Add(New Tok(TokKind.Op, c.ToString()))
            i += 1
        End While
        Return r
    End Function

    ' ================= rendering =================
    Public Function IdentText(t As Tok) As String
        Dim s = t.Text
        Dim simple = s.Length > 0 AndAlso (Char.IsLetter(s(0)) OrElse s(0) = "_"c)
        If simple Then
            For Each ch In s
                If Not (Char.IsLetterOrDigit(ch) OrElse ch = "_"c OrElse ch = "$"c) Then simple = False : Exit For
            Next
        End If
        If Not t.Quoted AndAlso Not PgReserved.Contains(s) Then Return s
        If simple AndAlso Not PgReserved.Contains(s) Then Return s
        Return """" & s.ToLowerInvariant().Replace("""", """""") & """"
    End Function

    Public Function Render(toks As IList(Of Tok)) As String
        Dim sb As New StringBuilder()
        Dim prev As Tok = Nothing
        For Each t In toks
            If prev IsNot Nothing AndAlso t.Kind <> TokKind.Dot AndAlso prev.Kind <> TokKind.Dot Then sb.Append(" "c)
            If t.Kind = TokKind.Ident Then sb.Append(IdentText(t)) Else sb.Append(t.Text)
            prev = t
        Next
        Return sb.ToString()
    End Function

    Public Function RawTok(s As String) As Tok
        Return New Tok(TokKind.Raw, s)
    End Function

    ' ================= helpers =================
    Public Function MatchParen(toks As IList(Of Tok), openIdx As Integer) As Integer
        Dim depth = 0
        For i = openIdx To toks.Count - 1
            If toks(i).Kind = TokKind.LParen Then
                depth += 1
            ElseIf toks(i).Kind = TokKind.RParen Then
                depth -= 1
                If depth = 0 Then Return i
            End If
        Next
        Throw New SqlServerError(102, "Incorrect syntax: missing ')'.")
    End Function

    Public Function SplitArgs(toks As List(Of Tok), openIdx As Integer, closeIdx As Integer) As List(Of List(Of Tok))
        Dim args As New List(Of List(Of Tok))
        Dim cur As New List(Of Tok)
        Dim depth = 0
        For i = openIdx + 1 To closeIdx - 1
            Dim t = toks(i)
            If t.Kind = TokKind.LParen Then depth += 1
            If t.Kind = TokKind.RParen Then depth -= 1
            If depth = 0 AndAlso t.Kind = TokKind.Comma Then
                args.Add(cur)
                cur = New List(Of Tok)
            Else
                cur.Add(t)
            End If
        Next
        If cur.Count > 0 OrElse args.Count > 0 Then args.Add(cur)
        Return args
    End Function

    Public Function SplitTopLevel(toks As List(Of Tok)) As List(Of List(Of Tok))
        Dim args As New List(Of List(Of Tok))
        Dim cur As New List(Of Tok)
        Dim depth = 0
        For Each t In toks
            If t.Kind = TokKind.LParen Then depth += 1
            If t.Kind = TokKind.RParen Then depth -= 1
            If depth = 0 AndAlso t.Kind = TokKind.Comma Then
                args.Add(cur)
                cur = New List(Of Tok)
            Else
                cur.Add(t)
            End If
        Next
        If cur.Count > 0 OrElse args.Count > 0 Then args.Add(cur)
        Return args
    End Function

    Public Function StrValue(t As Tok) As String
        Dim s = t.Text
        Return s.Substring(1, s.Length - 2).Replace("''", "'")
    End Function

    Public Function Quote(s As String) As String
        Return "'" & s.Replace("'", "''") & "'"
    End Function

    ' ================= batch parser =================
    Public Function ParseBatch(sql As String) As List(Of StmtNode)
        Dim p As New BatchParser(Tokenize(sql))
        Return p.ParseAll()
    End Function

    Public Class BatchParser
        Private ReadOnly Src As List(Of Tok)
        Private P As Integer

        Public Sub New(toks As List(Of Tok))
            Src = toks
        End Sub

        Private Function At(i As Integer) As Tok
            If i < Src.Count Then Return Src(i)
            Return Nothing
        End Function

        Private Sub SkipSemis()
            While P < Src.Count AndAlso Src(P).Kind = TokKind.Semi
                P += 1
            End While
        End Sub

        Public Function ParseAll() As List(Of StmtNode)
            Dim list As New List(Of StmtNode)
            While True
                SkipSemis()
                If P >= Src.Count Then Exit While
                list.Add(ParseStatement())
            End While
            Return list
        End Function

        Private Function ParseUntilEnd(kind As String) As List(Of StmtNode)
            Dim list As New List(Of StmtNode)
            While True
                SkipSemis()
                If P >= Src.Count Then Throw New SqlServerError(102, "Incorrect syntax near the end of the batch: END expected.")
                If Src(P).IsWord("END") Then
                    P += 1
                    If kind IsNot Nothing AndAlso At(P) IsNot Nothing AndAlso At(P).IsWord(kind) Then P += 1
                    Return list
                End If
                list.Add(ParseStatement())
            End While
            Return list
        End Function

        Private Sub SkipTranName()
            Dim nx = At(P)
            If nx Is Nothing Then Return
            If nx.Kind = TokKind.Var Then P += 1 : Return
            If nx.Kind = TokKind.Ident AndAlso Not IsStartWord(nx) Then P += 1
        End Sub

        Private Shared Function IsStartWord(t As Tok) As Boolean
            Return t.IsWord("SELECT", "INSERT", "UPDATE", "DELETE", "WITH", "IF", "ELSE", "END", "BEGIN", "DECLARE", "SET",
                            "COMMIT", "ROLLBACK", "SAVE", "THROW", "RAISERROR", "PRINT", "RETURN", "EXEC", "EXECUTE", "ALTER",
                            "CREATE", "DROP", "TRUNCATE", "USE", "BACKUP", "RESTORE", "MERGE", "WHILE")
        End Function

        Public Function ParseStatement() As StmtNode
            SkipSemis()
            Dim t = Src(P)
            Dim nx = At(P + 1)
            If t.IsWord("BEGIN") Then
                If nx IsNot Nothing AndAlso nx.IsWord("TRY") Then
                    P += 2
                    Dim tryBody = ParseUntilEnd("TRY")
                    SkipSemis()
                    If Not (At(P) IsNot Nothing AndAlso At(P).IsWord("BEGIN") AndAlso At(P + 1) IsNot Nothing AndAlso At(P + 1).IsWord("CATCH")) Then
                        Throw New SqlServerError(102, "Incorrect syntax: BEGIN CATCH expected after END TRY.")
                    End If
                    P += 2
                    Dim catchBody = ParseUntilEnd("CATCH")
                    Return New TryStmt With {.TryBody = tryBody, .CatchBody = catchBody}
                End If
                ' BEGIN DISTRIBUTED TRAN yields the same TranStmt "BEGIN" as a local BEGIN TRAN.
                ' In SQL Server it starts a transaction coordinated across servers.
                If nx IsNot Nothing AndAlso nx.IsWord("TRAN", "TRANSACTION", "DISTRIBUTED") Then
                    P += 2
                    If nx.IsWord("DISTRIBUTED") Then P += 1
                    SkipTranName()
                    Return New TranStmt With {.Kind = "BEGIN"}
                End If
                P += 1
                Return New BlockStmt With {.Body = ParseUntilEnd(Nothing)}
            End If
            If t.IsWord("IF") Then
                P += 1
                Dim cond = Scan(P, "IF", False)
                Dim thenS = ParseStatement()
                Dim save = P
                SkipSemis()
                Dim elseS As StmtNode = Nothing
                If At(P) IsNot Nothing AndAlso At(P).IsWord("ELSE") Then
                    P += 1
                    elseS = ParseStatement()
                Else
                    P = save
                End If
                Return New IfStmt With {.Cond = cond, .ThenS = thenS, .ElseS = elseS}
            End If
            If t.IsWord("DECLARE") Then
                P += 1
                Dim d As New DeclareStmt()
                While True
                    Dim v As New DeclareVar()
                    If At(P) Is Nothing OrElse At(P).Kind <> TokKind.Var Then Throw New SqlServerError(102, "Incorrect syntax near DECLARE.")
                    v.Name = Src(P).Text
                    P += 1
                    If At(P) IsNot Nothing AndAlso At(P).IsWord("AS") Then P += 1
                    v.TypeToks = New List(Of Tok)
                    v.TypeToks.Add(Src(P))
                    P += 1
                    If At(P) IsNot Nothing AndAlso At(P).Kind = TokKind.LParen Then
                        Dim c = MatchParen(Src, P)
                        v.TypeToks.AddRange(Src.GetRange(P, c - P + 1))
                        P = c + 1
                    End If
                    If At(P) IsNot Nothing AndAlso At(P).IsOp("=") Then
                        P += 1
                        v.Init = Scan(P, "DECLARE", True)
                    End If
                    d.Vars.Add(v)
                    If At(P) IsNot Nothing AndAlso At(P).Kind = TokKind.Comma Then
                        P += 1
                    Else
                        Exit While
                    End If
                End While
                Return d
            End If
            If t.IsWord("SET") AndAlso nx IsNot Nothing AndAlso nx.Kind = TokKind.Var Then
                P += 2
                Dim op = Src(P)
                P += 1
                Dim expr = Scan(P, "SET", False)
                If op.Text <> "=" Then
                    Dim e As New List(Of Tok) From {New Tok(TokKind.Var, nx.Text), New Tok(TokKind.Op, op.Text.Substring(0, 1)), New Tok(TokKind.LParen, "(")}
                    e.AddRange(expr)
                    e.Add(New Tok(TokKind.RParen, ")"))
                    expr = e
                End If
                Return New SetVarStmt With {.Name = nx.Text, .Expr = expr}
            End If
            If t.IsWord("COMMIT", "ROLLBACK") Then
                P += 1
                If At(P) IsNot Nothing AndAlso At(P).IsWord("TRAN", "TRANSACTION", "WORK") Then P += 1
                ' A savepoint or transaction name after ROLLBACK is skipped and the node keeps
                ' only "ROLLBACK". A rollback to a savepoint therefore looks like a full rollback
                ' here, whereas SQL Server undoes work only back to that savepoint.
                SkipTranName()
                Return New TranStmt With {.Kind = t.Upper}
            End If
            If t.IsWord("SAVE") Then
                P += 1
                If At(P) IsNot Nothing AndAlso At(P).IsWord("TRAN", "TRANSACTION") Then P += 1
                SkipTranName()
                ' SAVE TRAN yields a NoopStmt and records no savepoint. SQL Server sets one that a
                ' later ROLLBACK TRAN with that name can return to.
                Return New NoopStmt()
            End If
            If t.IsWord("THROW") Then
                P += 1
                Dim args = Scan(P, "THROW", False)
                Return New ThrowStmt With {.Args = If(args.Count = 0, New List(Of List(Of Tok)), SplitTopLevel(args))}
            End If
            If t.IsWord("RAISERROR") Then
                P += 1
                Dim args = Scan(P, "THROW", False)
                Dim inner As New List(Of List(Of Tok))
                If args.Count > 0 AndAlso args(0).Kind = TokKind.LParen Then
                    Dim c = MatchParen(args, 0)
                    inner = SplitArgs(args, 0, c)
                End If
                ' RAISERROR(msg, severity, state) -> THROW 50000, msg, state
                Dim targs As New List(Of List(Of Tok)) From {New List(Of Tok) From {New Tok(TokKind.Num, "50000")}}
                If inner.Count > 0 Then targs.Add(inner(0)) Else targs.Add(New List(Of Tok) From {New Tok(TokKind.Str, "''")})
                ' Severity and any substitution arguments after the state are dropped, and the
                ' result is always a ThrowStmt. In SQL Server, RAISERROR with severity 10 or less
                ' only returns an informational message and does not enter a CATCH block, and the
                ' text is formatted with the extra arguments.
                targs.Add(If(inner.Count > 2, inner(2), New List(Of Tok) From {New Tok(TokKind.Num, "1")}))
                Return New ThrowStmt With {.Args = targs}
            End If
            If t.IsWord("RETURN") Then
                P += 1
                ' The RETURN value is scanned and discarded. In a SQL Server procedure, RETURN
                ' passes that integer back as the procedure's status.
                Scan(P, "RETURN", False)
                Return New ReturnStmt()
            End If
            If t.IsWord("PRINT") Then
                P += 1
                ' PRINT's argument is consumed without being evaluated, and no message is
                ' produced. SQL Server sends the text to the client as an informational message.
                Scan(P, "PRINT", False)
                Return New NoopStmt()
            End If
            Dim first = If(t.Kind = TokKind.Ident, t.Upper, "")
            Dim toks As New List(Of Tok) From {t}
            P += 1
            toks.AddRange(Scan(P, first, False))
            Return New SimpleStmt With {.Toks = toks}
        End Function

        ''' Scans tokens from P (moving P) up to the end of the current statement: a ';', a keyword
        ''' that begins another statement at paren depth 0, or (stopAtComma) a ',' at depth 0.
        Private Function Scan(ByRef pos As Integer, first As String, stopAtComma As Boolean) As List(Of Tok)
            Dim start = pos
            Dim depth = 0
            Dim caseDepth = 0
            Dim mainKw As String = If(first = "WITH", "", first)
            Dim sawValues = False
            Dim i = pos
            While i < Src.Count
                Dim tk = Src(i)
                If tk.Kind = TokKind.LParen Then
                    depth += 1
                ElseIf tk.Kind = TokKind.RParen Then
                    depth -= 1
                    If depth < 0 Then Exit While
                ElseIf depth = 0 Then
                    If tk.Kind = TokKind.Semi Then Exit While
                    If stopAtComma AndAlso tk.Kind = TokKind.Comma AndAlso caseDepth = 0 Then Exit While
                    If tk.IsWord("CASE") Then
                        caseDepth += 1
                    ElseIf tk.IsWord("END") AndAlso caseDepth > 0 Then
                        caseDepth -= 1
                    ElseIf tk.IsWord("ELSE") AndAlso caseDepth > 0 Then
                        ' CASE ... ELSE
                    ElseIf caseDepth = 0 AndAlso IsStart(i, first, mainKw, sawValues) Then
                        Exit While
                    Else
                        If tk.IsWord("VALUES") Then sawValues = True
                        If mainKw = "" AndAlso tk.IsWord("SELECT", "INSERT", "UPDATE", "DELETE", "MERGE") Then mainKw = tk.Upper
                    End If
                End If
                i += 1
            End While
            Dim r = Src.GetRange(start, i - start)
            pos = i
            Return r
        End Function

        Private Function IsStart(i As Integer, first As String, mainKw As String, sawValues As Boolean) As Boolean
            Dim tk = Src(i)
            If tk.Kind <> TokKind.Ident OrElse tk.Quoted Then Return False
            Dim prev = If(i > 0, Src(i - 1), Nothing)
            Dim nx = At(i + 1)
            If prev IsNot Nothing AndAlso prev.Kind = TokKind.Dot Then Return False
            If nx IsNot Nothing AndAlso nx.Kind = TokKind.Dot Then Return False
            Select Case tk.Upper
                Case "SELECT"
                    If prev IsNot Nothing AndAlso prev.IsWord("UNION", "ALL", "EXCEPT", "INTERSECT") Then Return False
                    If first = "IF" OrElse first = "DECLARE" OrElse first = "SET" OrElse first = "THROW" Then Return True
                    If mainKw = "" Then Return False
                    If mainKw = "INSERT" AndAlso Not sawValues Then Return False
                    Return True
                Case "INSERT", "UPDATE", "DELETE", "MERGE"
                    If prev IsNot Nothing AndAlso prev.IsWord("ON", "FOR") Then Return False
                    If first = "WITH" AndAlso mainKw = "" Then Return False
                    Return True
                Case "WITH"
                    Dim n2 = At(i + 2)
                    Return nx IsNot Nothing AndAlso nx.Kind = TokKind.Ident AndAlso n2 IsNot Nothing AndAlso (n2.IsWord("AS") OrElse n2.Kind = TokKind.LParen)
                Case "IF", "WHILE", "DECLARE", "BEGIN", "THROW", "RAISERROR", "PRINT", "RETURN", "USE", "BACKUP", "RESTORE",
                     "TRUNCATE", "EXEC", "EXECUTE", "COMMIT", "SAVE", "ELSE", "END"
                    Return True
                Case "ROLLBACK"
                    Return Not (prev IsNot Nothing AndAlso prev.IsWord("WITH"))
                Case "SET"
                    Return Not (mainKw = "UPDATE" OrElse first = "ALTER" OrElse first = "MERGE")
                Case "ALTER"
                    Return nx IsNot Nothing AndAlso nx.IsWord("TABLE", "DATABASE", "AUTHORIZATION", "VIEW", "PROCEDURE", "PROC", "FUNCTION", "INDEX")
                Case "DROP"
                    Return nx IsNot Nothing AndAlso nx.IsWord("TABLE", "VIEW", "PROCEDURE", "PROC", "FUNCTION", "INDEX", "DATABASE")
                Case "CREATE"
                    Return Not (prev IsNot Nothing AndAlso prev.IsWord("OR"))
            End Select
            Return False
        End Function
    End Class

    ' ================= type mapping =================
    Public Function MapType(typeToks As List(Of Tok), ddl As Boolean) As String
        Dim name = typeToks(0).Text.ToUpperInvariant()
        Dim args As New List(Of String)
        If typeToks.Count > 1 AndAlso typeToks(1).Kind = TokKind.LParen Then
            For i = 2 To typeToks.Count - 2
                If typeToks(i).Kind <> TokKind.Comma Then args.Add(typeToks(i).Text)
            Next
        End If
        Select Case name
            ' TINYINT and SMALLINT widen to int here. Values outside 0 to 255 or -32768 to 32767
            ' are accepted, where SQL Server raises an arithmetic overflow error.
            Case "INT", "INTEGER", "SMALLINT", "TINYINT" : Return "int"
            Case "BIGINT" : Return "bigint"
            Case "BIT" : Return "tsql_bit"
            Case "DECIMAL", "NUMERIC", "DEC"
                If args.Count = 0 Then Return "numeric(18,0)"
                If args.Count = 1 Then Return "numeric(" & args(0) & ",0)"
                Return "numeric(" & args(0) & "," & args(1) & ")"
            Case "MONEY" : Return "numeric(19,4)"
            Case "SMALLMONEY" : Return "numeric(10,4)"
            ' A precision argument is ignored. FLOAT(24) or less is a 4-byte real in SQL Server,
            ' but it still maps to float8 here.
            Case "FLOAT" : Return "float8"
            Case "REAL" : Return "float4"
            ' Both types keep millisecond precision here. SQL Server rounds DATETIME to .000, .003
            ' or .007 second steps and SMALLDATETIME to the minute.
            Case "DATETIME", "SMALLDATETIME" : Return "timestamp(3)"
            ' DATETIME2(n) loses its precision argument and becomes a microsecond timestamp. SQL
            ' Server's default DATETIME2 keeps seven fractional digits.
            Case "DATETIME2" : Return "timestamp"
            Case "DATETIMEOFFSET" : Return "timestamptz"
            Case "DATE" : Return "date"
            Case "TIME" : Return "time"
            Case "NVARCHAR", "VARCHAR", "NCHAR", "CHAR", "NTEXT", "TEXT", "SYSNAME", "CHARACTER"
                ' Length arguments are dropped. CAST('abcdef' AS varchar(3)) keeps all six
                ' characters here, while SQL Server truncates it to 'abc' and pads CHAR(n) values
                ' with spaces.
                If ddl Then Return "citext"
                Return "text"
            Case "UNIQUEIDENTIFIER" : Return "uuid"
            ' ROWVERSION and TIMESTAMP become plain bytea. Such a column gets no value generated
            ' on insert or update, unlike SQL Server's rowversion.
            Case "VARBINARY", "BINARY", "IMAGE", "ROWVERSION", "TIMESTAMP" : Return "bytea"
            Case "XML" : Return "xml"
        End Select
        Return Render(typeToks)
    End Function

    Public Function NormUnit(t As List(Of Tok)) As String
        Dim u = If(t.Count > 0, If(t(0).Kind = TokKind.Str, StrValue(t(0)), t(0).Text), "").ToLowerInvariant()
        Select Case u
            Case "year", "yy", "yyyy" : Return "year"
            Case "quarter", "qq", "q" : Return "quarter"
            Case "month", "mm", "m" : Return "month"
            Case "dayofyear", "dy", "y" : Return "dayofyear"
            Case "day", "dd", "d" : Return "day"
            Case "week", "wk", "ww" : Return "week"
            Case "weekday", "dw", "w" : Return "weekday"
            Case "hour", "hh" : Return "hour"
            Case "minute", "mi", "n" : Return "minute"
            Case "second", "ss", "s" : Return "second"
            Case "millisecond", "ms" : Return "millisecond"
            Case "nanosecond", "ns" : Return "nanosecond"
        End Select
        Return u
    End Function

    Private Function DotNetToPgFormat(f As String) As String
        Dim sb As New StringBuilder()
        Dim i = 0
        While i < f.Length
            Dim c = f(i)
            Dim j = i
            While j < f.Length AndAlso f(j) = c
                j += 1
            End While
            Dim run = f.Substring(i, j - i)
            Select Case run
                Case "yyyy" : sb.Append("YYYY")
                Case "yy" : sb.Append("YY")
                Case "MM" : sb.Append("MM")
                Case "M" : sb.Append("FMMM")
                Case "dd" : sb.Append("DD")
                Case "d" : sb.Append("FMDD")
                Case "HH" : sb.Append("HH24")
                Case "H" : sb.Append("FMHH24")
                Case "hh" : sb.Append("HH12")
                Case "mm" : sb.Append("MI")
                Case "ss" : sb.Append("SS")
                Case "fff" : sb.Append("MS")
                Case "tt" : sb.Append("AM")
                Case Else
                    If Char.IsLetter(c) Then sb.Append("""" & run & """") Else sb.Append(run)
            End Select
            i = j
        End While
        Return sb.ToString()
    End Function

    ' ================= expression rewrites =================
    Private Function Wrap(name As String, ParamArray parts() As Object) As List(Of Tok)
        Dim r As New List(Of Tok) From {RawTok(name), New Tok(TokKind.LParen, "(")}
        For Each p In parts
            If TypeOf p Is String Then
                r.Add(RawTok(CStr(p)))
            Else
                r.AddRange(DirectCast(p, List(Of Tok)))
            End If
        Next
        r.Add(New Tok(TokKind.RParen, ")"))
        Return r
    End Function

    Private Function Join(args As List(Of List(Of Tok))) As List(Of Tok)
        Dim r As New List(Of Tok)
        For k = 0 To args.Count - 1
            If k > 0 Then r.Add(New Tok(TokKind.Comma, ","))
            r.AddRange(args(k))
        Next
        Return r
    End Function

    Public Function RewriteExpr(toks As List(Of Tok), ctx As TranslateContext) As List(Of Tok)
        Dim r As New List(Of Tok)
        Dim i = 0
        While i < toks.Count
            Dim t = toks(i)
            Dim afterDot = i > 0 AndAlso toks(i - 1).Kind = TokKind.Dot
            If t.Kind = TokKind.Ident AndAlso Not t.Quoted AndAlso Not afterDot AndAlso i + 1 < toks.Count AndAlso toks(i + 1).Kind = TokKind.LParen Then
                Dim close = MatchParen(toks, i + 1)
                Dim rawArgs = SplitArgs(toks, i + 1, close)
                Dim rep = RewriteCall(t.Upper, rawArgs, ctx)
                If rep IsNot Nothing Then
                    r.AddRange(rep)
                Else
                    r.Add(t)
                    r.Add(toks(i + 1))
                    r.AddRange(RewriteExpr(toks.GetRange(i + 2, close - i - 2), ctx))
                    r.Add(toks(close))
                End If
                i = close + 1
                Continue While
            End If
            If t.IsWord("CURRENT_TIMESTAMP") AndAlso Not afterDot Then
                r.Add(RawTok("tsql_now()"))
            ElseIf t.Kind = TokKind.Var AndAlso t.Text.StartsWith("@@") Then
                r.AddRange(ctx.SystemVar(t.Text.ToUpperInvariant()))
            Else
                r.Add(t)
            End If
            i += 1
        End While
        Return r
    End Function

    Private Function RewriteCall(name As String, rawArgs As List(Of List(Of Tok)), ctx As TranslateContext) As List(Of Tok)
        Dim args As New List(Of List(Of Tok))
        Select Case name
            Case "CAST", "TRY_CAST", "CONVERT", "TRY_CONVERT", "DATEADD", "DATEDIFF", "DATEDIFF_BIG", "DATEPART", "DATENAME"
                ' first argument handled by hand below
            Case Else
                For Each a In rawArgs
                    args.Add(RewriteExpr(a, ctx))
                Next
        End Select
        Select Case name
            Case "ISNULL"
                ' SQL Server's ISNULL takes its result type and length from the first argument and
                ' truncates a longer replacement. The COALESCE produced here resolves one type
                ' across all its arguments instead.
                Return Wrap("COALESCE", Join(args))
            Case "IIF"
                Dim r As New List(Of Tok) From {RawTok("(CASE WHEN")}
                r.AddRange(args(0)) : r.Add(RawTok("THEN")) : r.AddRange(args(1)) : r.Add(RawTok("ELSE")) : r.AddRange(args(2)) : r.Add(RawTok("END)"))
                Return r
            Case "GETDATE", "SYSDATETIME"
                Return New List(Of Tok) From {RawTok("tsql_now()")}
            Case "GETUTCDATE", "SYSUTCDATETIME"
                Return New List(Of Tok) From {RawTok("tsql_utcnow()")}
            Case "CONVERT", "TRY_CONVERT"
                ' CONVERT's optional style argument is ignored, so SQL Server's date and number
                ' styles have no effect. TRY_CONVERT and TRY_CAST get the same rewrite as CONVERT
                ' and CAST, whereas in SQL Server they return NULL when the conversion fails.
                Dim ty = MapType(rawArgs(0), False)
                Dim x = RewriteExpr(rawArgs(1), ctx)
                Return CastTo(x, ty)
            Case "CAST", "TRY_CAST"
                Dim a = rawArgs(0)
                Dim depth = 0, asIdx = -1
                For k = 0 To a.Count - 1
                    If a(k).Kind = TokKind.LParen Then depth += 1
                    If a(k).Kind = TokKind.RParen Then depth -= 1
                    If depth = 0 AndAlso a(k).IsWord("AS") Then asIdx = k
                Next
                Dim x = RewriteExpr(a.GetRange(0, asIdx), ctx)
                Dim ty = MapType(a.GetRange(asIdx + 1, a.Count - asIdx - 1), False)
                Return CastTo(x, ty)
            Case "DATEADD"
                Return Wrap("tsql_dateadd", Quote(NormUnit(rawArgs(0))), ",", RewriteExpr(rawArgs(1), ctx), ",", Wrap("tsql_dt", RewriteExpr(rawArgs(2), ctx)))
            Case "DATEDIFF", "DATEDIFF_BIG"
                Return Wrap("tsql_datediff", Quote(NormUnit(rawArgs(0))), ",", Wrap("tsql_dt", RewriteExpr(rawArgs(1), ctx)), ",", Wrap("tsql_dt", RewriteExpr(rawArgs(2), ctx)))
            Case "DATEPART"
                Return Wrap("tsql_datepart", Quote(NormUnit(rawArgs(0))), ",", Wrap("tsql_dt", RewriteExpr(rawArgs(1), ctx)))
            Case "YEAR", "MONTH", "DAY"
                Return Wrap("tsql_datepart", Quote(name.ToLowerInvariant()), ",", Wrap("tsql_dt", args(0)))
            Case "EOMONTH"
                If args.Count > 1 Then Return Wrap("tsql_eomonth", Wrap("tsql_dt", args(0)), ",", args(1))
                Return Wrap("tsql_eomonth", Wrap("tsql_dt", args(0)))
            Case "DATEFROMPARTS"
                Return Wrap("make_date", Join(args))
            Case "FORMAT"
                ' FORMAT's culture argument is ignored. A format that is neither a date pattern
                ' longer than two characters nor N0 to N4 falls back to a text cast, so
                ' FORMAT(1.5, 'P') gives '1.5' here, where SQL Server gives a percent string.
                If args.Count >= 2 AndAlso args(1).Count = 1 AndAlso args(1)(0).Kind = TokKind.Str Then
                    Dim f = StrValue(args(1)(0))
                    If f.IndexOfAny("yMdHhms".ToCharArray()) >= 0 AndAlso f.Length > 2 Then
                        Return Wrap("to_char", Wrap("tsql_dt", args(0)), ",", Quote(DotNetToPgFormat(f)))
                    End If
                    Select Case f.ToUpperInvariant()
                        Case "N0", "N1", "N2", "N3", "N4"
                            Dim d = f.Substring(1)
                            Return Wrap("to_char", args(0), ",", Quote("FM999,999,999,999,990" & If(d = "0", "", "." & New String("0"c, CInt(d)))))
                    End Select
                End If
                Return CastTo(args(0), "text")
            Case "LEN"
                Return Wrap("length", Wrap("rtrim", CastTo(args(0), "text")))
            Case "DATALENGTH"
                ' The bytes of the value's text form are counted here. DATALENGTH of the int 12345
                ' gives 5, where SQL Server gives 4, and SQL Server counts two bytes per nvarchar
                ' character.
                Return Wrap("octet_length", CastTo(args(0), "text"))
            Case "CHARINDEX"
                ' CHARINDEX's third, start-position argument is dropped, so the search always
                ' begins at the first character.
                Return Wrap("strpos", CastTo(args(1), "text"), ",", CastTo(args(0), "text"))
            Case "SCOPE_IDENTITY", "IDENT_CURRENT"
                ' IDENT_CURRENT('table') returns this session's scope identity whatever table is
                ' named. In SQL Server it returns the last identity generated for that table in
                ' any session or scope.
                Return New List(Of Tok) From {RawTok(ctx.ScopeIdentityLiteral())}
            Case "NEWID"
                Return New List(Of Tok) From {RawTok("gen_random_uuid()")}
            Case "STRING_AGG"
                Return Wrap("string_agg", CastTo(args(0), "text"), ",", args(1))
            Case "COUNT_BIG"
                Return Wrap("count", Join(args))
            Case "DB_NAME"
                ' Any database id argument is ignored, and the context's name is returned.
                Return New List(Of Tok) From {RawTok(Quote(ctx.DatabaseName))}
            Case "SUSER_SNAME", "SUSER_NAME", "USER_NAME"
                ' A fixed 'sa' stands for the current login here, where SQL Server returns the
                ' actual login or user name.
                If args.Count = 0 Then Return New List(Of Tok) From {RawTok("'sa'")}
                Return Nothing
            Case "SPACE"
                Return Wrap("repeat", "' ',", args(0))
            Case "SQUARE"
                Return Wrap("power", args(0), ", 2")
            Case "ERROR_MESSAGE"
                Return New List(Of Tok) From {RawTok(ctx.ErrorLiteral("MESSAGE"))}
            Case "ERROR_NUMBER"
                Return New List(Of Tok) From {RawTok(ctx.ErrorLiteral("NUMBER"))}
            Case "XACT_STATE"
                ' Only 1 or 0 come back, judged from the transaction count alone. SQL Server also
                ' returns -1 when the transaction is uncommittable.
                Return New List(Of Tok) From {RawTok(If(ctx.TranCount > 0, "1", "0"))}
        End Select
        Return Nothing
    End Function

    Private Function CastTo(x As List(Of Tok), ty As String) As List(Of Tok)
        Select Case ty
            Case "timestamp(3)", "timestamp"
                Return Wrap("tsql_dt", x)
            Case "date"
                Return Wrap("CAST", Wrap("tsql_dt", x), " AS date")
        End Select
        Return Wrap("CAST", x, " AS " & ty)
    End Function

    ' ================= level rewrites (TOP, APPLY, ORDER BY NULLS) =================
    Public Function ProcessLevel(toks As List(Of Tok)) As List(Of Tok)
        Dim flat As New List(Of Tok)
        Dim i = 0
        While i < toks.Count
            If toks(i).Kind = TokKind.LParen Then
                Dim c = MatchParen(toks, i)
                flat.Add(toks(i))
                flat.AddRange(ProcessLevel(toks.GetRange(i + 1, c - i - 1)))
                flat.Add(toks(c))
                i = c + 1
            Else
                flat.Add(toks(i))
                i += 1
            End If
        End While
        flat = DoTop(flat)
        flat = DoApply(flat)
        flat = DoOrderNulls(flat)
        Return flat
    End Function

    Private Function Depth0Indices(toks As List(Of Tok)) As List(Of Integer)
        Dim r As New List(Of Integer)
        Dim depth = 0
        For i = 0 To toks.Count - 1
            If toks(i).Kind = TokKind.LParen Then depth += 1
            If toks(i).Kind = TokKind.RParen Then depth -= 1 : Continue For
            If depth = 0 AndAlso toks(i).Kind <> TokKind.LParen Then r.Add(i)
        Next
        Return r
    End Function

    Private Function DoTop(toks As List(Of Tok)) As List(Of Tok)
        Dim idx = Depth0Indices(toks)
        Dim hasSetOp = idx.Any(Function(k) toks(k).IsWord("UNION", "EXCEPT", "INTERSECT"))
        Dim selects = idx.Where(Function(k) toks(k).IsWord("SELECT")).ToList()
        For s = selects.Count - 1 To 0 Step -1
            Dim si = selects(s)
            Dim j = si + 1
            If j < toks.Count AndAlso toks(j).IsWord("DISTINCT", "ALL") Then j += 1
            If Not (j < toks.Count AndAlso toks(j).IsWord("TOP")) Then Continue For
            Dim countToks As List(Of Tok)
            Dim k As Integer
            If toks(j + 1).Kind = TokKind.LParen Then
                Dim c = MatchParen(toks, j + 1)
                countToks = toks.GetRange(j + 1, c - j)
                k = c + 1
            Else
                countToks = New List(Of Tok) From {toks(j + 1)}
                k = j + 2
            End If
            ' PERCENT and WITH TIES are removed and the count becomes a plain LIMIT. TOP 10
            ' PERCENT returns 10 rows instead of a tenth of the rows, and rows tied on the last
            ' ORDER BY value are not added.
            If k < toks.Count AndAlso toks(k).IsWord("PERCENT") Then k += 1
            If k + 1 < toks.Count AndAlso toks(k).IsWord("WITH") AndAlso toks(k + 1).IsWord("TIES") Then k += 2
            ' end of this SELECT at depth 0
            Dim e = toks.Count
            Dim depth = 0
            For m = k To toks.Count - 1
                If toks(m).Kind = TokKind.LParen Then depth += 1
                If toks(m).Kind = TokKind.RParen Then depth -= 1
                If depth = 0 AndAlso (toks(m).IsWord("UNION", "EXCEPT", "INTERSECT") OrElse toks(m).Kind = TokKind.Semi) Then e = m : Exit For
            Next
            Dim tail As New List(Of Tok) From {RawTok("LIMIT")}
            tail.AddRange(countToks)
            If hasSetOp Then tail.Add(New Tok(TokKind.RParen, ")"))
            toks.InsertRange(e, tail)
            toks.RemoveRange(j, k - j)
            If hasSetOp Then toks.Insert(si, New Tok(TokKind.LParen, "("))
        Next
        Return toks
    End Function

    Private Function DoApply(toks As List(Of Tok)) As List(Of Tok)
        Dim i = 0
        While i < toks.Count - 1
            If toks(i).IsWord("CROSS") AndAlso toks(i + 1).IsWord("APPLY") Then
                toks(i) = RawTok("CROSS JOIN LATERAL")
                toks.RemoveAt(i + 1)
            ElseIf toks(i).IsWord("OUTER") AndAlso toks(i + 1).IsWord("APPLY") Then
                toks(i) = RawTok("LEFT JOIN LATERAL")
                toks.RemoveAt(i + 1)
                If i + 1 < toks.Count AndAlso toks(i + 1).Kind = TokKind.LParen Then
                    Dim c = MatchParen(toks, i + 1)
                    Dim k = c + 1
                    If k < toks.Count AndAlso toks(k).IsWord("AS") Then k += 1
                    If k < toks.Count AndAlso toks(k).Kind = TokKind.Ident Then k += 1
                    toks.Insert(k, RawTok("ON TRUE"))
                End If
            End If
            i += 1
        End While
        Return toks
    End Function

    Private Function DoOrderNulls(toks As List(Of Tok)) As List(Of Tok)
        Dim depth = 0
        Dim i = 0
        While i < toks.Count - 1
            Dim t = toks(i)
            If t.Kind = TokKind.LParen Then depth += 1
            If t.Kind = TokKind.RParen Then depth -= 1
            If depth = 0 AndAlso t.IsWord("ORDER") AndAlso toks(i + 1).IsWord("BY") Then
                Dim j = i + 2
                Dim d = 0
                Dim itemEndPositions As New List(Of Integer)
                While j < toks.Count
                    Dim u = toks(j)
                    If u.Kind = TokKind.LParen Then
                        d += 1
                        j += 1
                        Continue While
                    End If
                    If u.Kind = TokKind.RParen Then
                        d -= 1
                        If d < 0 Then Exit While
                        j += 1
                        Continue While
                    End If
                    If d = 0 Then
                        If u.Kind = TokKind.Semi OrElse u.IsWord("UNION", "EXCEPT", "INTERSECT", "OFFSET", "FETCH", "FOR", "OPTION", "ROWS", "RANGE") OrElse
                           (u.Kind = TokKind.Raw AndAlso u.Text = "LIMIT") OrElse u.Kind = TokKind.RParen Then Exit While
                        If u.Kind = TokKind.Comma Then itemEndPositions.Add(j)
                    End If
                    j += 1
                End While
                itemEndPositions.Add(j)
                For k = itemEndPositions.Count - 1 To 0 Step -1
                    Dim p = itemEndPositions(k)
                    Dim last = toks(p - 1)
                    If last.IsWord("LAST", "FIRST") AndAlso p >= 2 AndAlso toks(p - 2).IsWord("NULLS") Then Continue For
                    toks.Insert(p, RawTok(If(last.IsWord("DESC"), "NULLS LAST", "NULLS FIRST")))
                Next
                i = j
                Continue While
            End If
            i += 1
        End While
        Return toks
    End Function

    ' ================= whole statement =================
    Public Function StripDbo(toks As List(Of Tok)) As List(Of Tok)
        Dim r As New List(Of Tok)
        Dim i = 0
        While i < toks.Count
            Dim t = toks(i)
            If t.Kind = TokKind.Ident AndAlso i + 2 < toks.Count AndAlso toks(i + 1).Kind = TokKind.Dot Then
                If String.Equals(t.Text, "dbo", StringComparison.OrdinalIgnoreCase) AndAlso toks(i + 2).Kind = TokKind.Ident Then
                    i += 2
                    Continue While
                End If
                If String.Equals(t.Text, "CashManagerDB", StringComparison.OrdinalIgnoreCase) OrElse String.Equals(t.Text, "master", StringComparison.OrdinalIgnoreCase) Then
                    If toks(i + 2).IsWord("dbo") AndAlso i + 3 < toks.Count AndAlso toks(i + 3).Kind = TokKind.Dot Then
                        i += 4
                        Continue While
                    End If
                    If toks(i + 2).Kind = TokKind.Dot Then
                        i += 3
                        Continue While
                    End If
                End If
            End If
            ' table hints WITH (NOLOCK)
            If t.IsWord("WITH") AndAlso i + 2 < toks.Count AndAlso toks(i + 1).Kind = TokKind.LParen AndAlso toks(i + 2).IsWord("NOLOCK", "READPAST", "UPDLOCK", "ROWLOCK", "HOLDLOCK", "TABLOCK", "TABLOCKX", "XLOCK", "READCOMMITTED") Then
                i = MatchParen(toks, i + 1) + 1
                Continue While
            End If
            r.Add(t)
            i += 1
        End While
        Return r
    End Function

    Public Function DoConcat(toks As List(Of Tok)) As List(Of Tok)
        For i = 1 To toks.Count - 2
            ' Only a + next to a string literal becomes ||. SQL Server concatenates whenever both
            ' operands are strings, so col1 + col2 on two text columns stays + here.
            If toks(i).IsOp("+") AndAlso (toks(i - 1).Kind = TokKind.Str OrElse toks(i + 1).Kind = TokKind.Str) Then
                toks(i) = New Tok(TokKind.Op, "||")
            End If
        Next
        Return toks
    End Function

    ''' Translates one plain DML/query statement (variables already substituted).
    Public Function TranslateDml(toks As List(Of Tok), ctx As TranslateContext, ByRef returnMode As Integer) As String
        toks = StripDbo(toks)
        toks = RewriteExpr(toks, ctx)
        toks = DoConcat(toks)
        returnMode = 0
        Dim first = toks(0)
        If first.IsWord("INSERT") Then
            If Not toks(1).IsWord("INTO") Then toks.Insert(1, New Tok(TokKind.Ident, "INTO"))
            ' OUTPUT INSERTED.x -> RETURNING x
            Dim depth = 0
            Dim outIdx = -1, outEnd = -1
            For k = 2 To toks.Count - 1
                If toks(k).Kind = TokKind.LParen Then depth += 1
                If toks(k).Kind = TokKind.RParen Then depth -= 1
                If depth = 0 AndAlso toks(k).IsWord("OUTPUT") Then outIdx = k
                If depth = 0 AndAlso outIdx >= 0 AndAlso k > outIdx AndAlso toks(k).IsWord("VALUES", "SELECT", "DEFAULT") Then outEnd = k : Exit For
            Next
            If outIdx >= 0 AndAlso outEnd > 0 Then
                Dim ret = toks.GetRange(outIdx + 1, outEnd - outIdx - 1)
                toks.RemoveRange(outIdx, outEnd - outIdx)
                Dim cleaned As New List(Of Tok)
                For k = 0 To ret.Count - 1
                    If ret(k).IsWord("INSERTED") AndAlso k + 1 < ret.Count AndAlso ret(k + 1).Kind = TokKind.Dot Then Continue For
                    If ret(k).Kind = TokKind.Dot AndAlso k > 0 AndAlso ret(k - 1).IsWord("INSERTED") Then Continue For
                    cleaned.Add(ret(k))
                Next
                toks.Add(RawTok("RETURNING"))
                toks.AddRange(cleaned)
                returnMode = 1
            ElseIf ctx.IdentityColumnFor IsNot Nothing Then
                Dim tableTok = toks(2)
                Dim col = ctx.IdentityColumnFor(tableTok.Text)
                If col IsNot Nothing Then
                    toks.Add(RawTok("RETURNING " & col))
                    returnMode = 2
                End If
            End If
        ElseIf first.IsWord("DELETE") Then
            If Not toks(1).IsWord("FROM") Then toks.Insert(1, New Tok(TokKind.Ident, "FROM"))
        ElseIf first.IsWord("UPDATE") Then
            ' SET t.col = ... -> SET col = ...
            Dim depth = 0
            Dim inSet = False
            Dim k = 1
            While k < toks.Count
                Dim tk = toks(k)
                If tk.Kind = TokKind.LParen Then depth += 1
                If tk.Kind = TokKind.RParen Then depth -= 1
                If depth = 0 Then
                    If tk.IsWord("SET") Then
                        inSet = True
                        If k + 3 < toks.Count AndAlso toks(k + 2).Kind = TokKind.Dot AndAlso toks(k + 3).Kind = TokKind.Ident Then toks.RemoveRange(k + 1, 2)
                    ElseIf tk.IsWord("FROM", "WHERE", "OUTPUT") Then
                        inSet = False
                    ElseIf inSet AndAlso tk.Kind = TokKind.Comma AndAlso k + 3 < toks.Count AndAlso toks(k + 1).Kind = TokKind.Ident AndAlso toks(k + 2).Kind = TokKind.Dot AndAlso toks(k + 3).Kind = TokKind.Ident Then
                        toks.RemoveRange(k + 1, 2)
                    End If
                End If
                k += 1
            End While
        End If
        toks = ProcessLevel(toks)
        Return Render(toks)
    End Function

    ' ================= UNION branches with bare NULL columns =================
    ' PostgreSQL types a NULL column of the first UNION branches as text before it sees the typed
    ' branch that follows; SQL Server takes the type from any branch. The engine calls this after
    ' such an error: each branch is probed for its column types, and bare NULLs get a typed CAST.
    Public Function FixUnionNulls(pgSql As String, probe As Func(Of String, List(Of String))) As String
        ' the text is PostgreSQL already: its keywords (LIMIT, LATERAL, RETURNING) stay as written
        Dim toks = Tokenize(pgSql).Select(Function(t) If(t.Kind = TokKind.Ident AndAlso Not t.Quoted AndAlso PgReserved.Contains(t.Text), RawTok(t.Text), t)).ToList()
        Return Render(FixUnionLevel(toks, probe))
    End Function

    Private Function FixUnionLevel(toks As List(Of Tok), probe As Func(Of String, List(Of String))) As List(Of Tok)
        Dim flat As New List(Of Tok)
        Dim i = 0
        While i < toks.Count
            If toks(i).Kind = TokKind.LParen Then
                Dim c = MatchParen(toks, i)
                flat.Add(toks(i))
                flat.AddRange(FixUnionLevel(toks.GetRange(i + 1, c - i - 1), probe))
                flat.Add(toks(c))
                i = c + 1
            Else
                flat.Add(toks(i))
                i += 1
            End If
        End While
        Dim idx = Depth0Indices(flat)
        Dim setOps = idx.Where(Function(k) flat(k).IsWord("UNION", "EXCEPT", "INTERSECT")).ToList()
        If setOps.Count = 0 Then Return flat
        Dim firstSel = idx.FirstOrDefault(Function(k) flat(k).IsWord("SELECT"))
        Dim prefix = flat.GetRange(0, firstSel)
        ' branch ranges [start, end)
        Dim ranges As New List(Of Integer())
        Dim start = firstSel
        For Each op In setOps
            ranges.Add({start, op})
            start = op + 1
            If start < flat.Count AndAlso flat(start).IsWord("ALL", "DISTINCT") Then start += 1
        Next
        ranges.Add({start, flat.Count})
        ' select-list items of each branch: list of (startIdx, endIdx) of tokens
        Dim items As New List(Of List(Of Integer()))
        For Each rr In ranges
            Dim list As New List(Of Integer())
            Dim r = rr
            ' a branch in parentheses (TOP becomes LIMIT there): its select list is inside
            If flat(r(0)).Kind = TokKind.LParen AndAlso MatchParen(flat, r(0)) = r(1) - 1 Then r = {r(0) + 1, r(1) - 1}
            If flat(r(0)).IsWord("SELECT") Then
                Dim s0 = r(0) + 1
                If flat(s0).IsWord("DISTINCT", "ALL") Then s0 += 1
                Dim d = 0
                Dim itemStart = s0
                For k = s0 To r(1) - 1
                    If flat(k).Kind = TokKind.LParen Then d += 1
                    If flat(k).Kind = TokKind.RParen Then d -= 1
                    If d = 0 AndAlso (flat(k).Kind = TokKind.Comma OrElse flat(k).IsWord("FROM", "WHERE", "GROUP", "ORDER") OrElse (flat(k).Kind = TokKind.Raw AndAlso flat(k).Text = "LIMIT")) Then
                        list.Add({itemStart, k})
                        itemStart = k + 1
                        If flat(k).Kind <> TokKind.Comma Then Exit For
                    End If
                    If k = r(1) - 1 Then list.Add({itemStart, r(1)})
                Next
            End If
            items.Add(list)
        Next
        Dim isBareNull = Function(it As Integer()) flat(it(0)).IsWord("NULL") AndAlso (it(1) - it(0) = 1 OrElse flat(it(0) + 1).IsWord("AS") OrElse (it(1) - it(0) = 2 AndAlso flat(it(0) + 1).Kind = TokKind.Ident))
        If Not items.Any(Function(l) l.Any(Function(it) isBareNull(it))) Then Return flat
        Dim cte = If(prefix.Count > 0 AndAlso prefix(0).IsWord("WITH"), Render(prefix) & " ", "")
        Dim types As New List(Of List(Of String))
        For b = 0 To ranges.Count - 1
            Dim t As List(Of String) = Nothing
            Try
                t = probe(cte & "SELECT * FROM (" & Render(flat.GetRange(ranges(b)(0), ranges(b)(1) - ranges(b)(0))) & ") tsql_probe LIMIT 0")
            Catch
            End Try
            types.Add(t)
        Next
        Dim replacements As New Dictionary(Of Integer, String)
        For b = 0 To ranges.Count - 1
            For pos = 0 To items(b).Count - 1
                If Not isBareNull(items(b)(pos)) Then Continue For
                For other = 0 To ranges.Count - 1
                    If types(other) Is Nothing OrElse pos >= types(other).Count OrElse pos >= items(other).Count OrElse isBareNull(items(other)(pos)) Then Continue For
                    replacements(items(b)(pos)(0)) = "CAST(NULL AS " & types(other)(pos) & ")"
                    Exit For
                Next
            Next
        Next
        For Each kv In replacements
            flat(kv.Key) = RawTok(kv.Value)
        Next
        Return flat
    End Function

    ''' Translates a scalar expression (IF condition, DECLARE initialiser).
    Public Function TranslateExpr(toks As List(Of Tok), ctx As TranslateContext) As String
        toks = StripDbo(toks)
        toks = RewriteExpr(toks, ctx)
        toks = DoConcat(toks)
        toks = ProcessLevel(toks)
        Return Render(toks)
    End Function
End Module

''' What the translator needs to know about the running session.
Public Class TranslateContext
    Public ScopeIdentity As Object
    Public DatabaseName As String = "CashManagerDB"
    Public TranCount As Integer
    Public IdentityColumnFor As Func(Of String, String)
    Public LastError As SqlServerError
    Public RowCount As Integer

    Public Function ScopeIdentityLiteral() As String
        If ScopeIdentity Is Nothing Then Return "CAST(NULL AS numeric(38,0))"
        Return "CAST(" & Convert.ToString(ScopeIdentity, Globalization.CultureInfo.InvariantCulture) & " AS numeric(38,0))"
    End Function

    Public Function ErrorLiteral(what As String) As String
        If LastError Is Nothing Then Return "NULL"
        If what = "NUMBER" Then Return LastError.Number.ToString()
        Return Translator.Quote(LastError.Message)
    End Function

    Public Function SystemVar(name As String) As List(Of Tok)
        Dim v As String
        Select Case name
            Case "@@TRANCOUNT" : v = TranCount.ToString()
            ' @@IDENTITY gives the same value as SCOPE_IDENTITY here. In SQL Server it also
            ' reflects identities inserted by triggers outside the current scope.
            Case "@@IDENTITY" : v = ScopeIdentityLiteral()
            Case "@@ROWCOUNT" : v = RowCount.ToString()
            Case "@@ERROR" : v = If(LastError Is Nothing, "0", LastError.Number.ToString())
            ' @@VERSION and @@SERVERNAME are fixed strings here, whereas SQL Server reports its
            ' actual build and instance name.
            Case "@@VERSION" : v = "'Microsoft SQL Server (stand-in on PostgreSQL)'"
            Case "@@SERVERNAME" : v = "'localhost'"
            Case "@@SPID" : v = "pg_backend_pid()"
            ' Any other @@ name yields NULL, including built-ins such as @@FETCH_STATUS or
            ' @@LANGUAGE, for which SQL Server returns real values.
            Case Else : v = "NULL"
        End Select
        Return New List(Of Tok) From {Translator.RawTok(v)}
    End Function
End Class
