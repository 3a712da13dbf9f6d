' Part of the SQL Server stand-in (see Program.vb): the T-SQL the project and its schema scripts use, run on SQLite.

''' <summary>A SQL Server error: number, severity (class) and message, sent to the client as an ERROR token.</summary>
Friend Class TSqlError
    Inherits Exception
    Public ReadOnly Number As Integer
    Public ReadOnly Severity As Byte
    Public Sub New(number As Integer, severity As Byte, message As String)
        MyBase.New(message)
        Me.Number = number
        Me.Severity = severity
    End Sub
End Class

Friend Enum TokKind
    Word
    Quoted
    Var
    Str
    Num
    Sym
End Enum

Friend Class Tok
    Public Kind As TokKind
    Public Text As String
    Public Pos As Integer
    Public EndPos As Integer

    ''' <summary>The keyword in upper case, or "" for anything but a plain word.</summary>
    Public ReadOnly Property Upper As String
        Get
            Return If(Kind = TokKind.Word, Text.ToUpperInvariant(), "")
        End Get
    End Property

    Public Function IsSym(s As String) As Boolean
        Return Kind = TokKind.Sym AndAlso Text = s
    End Function
End Class

Friend Module Lexer
    Public Function Tokenize(sql As String) As List(Of Tok)
        Dim l As New List(Of Tok)
        Dim i = 0, n = sql.Length
        While i < n
            Dim c = sql(i)
            If Char.IsWhiteSpace(c) Then
                i += 1
                Continue While
            End If
            If c = "-"c AndAlso i + 1 < n AndAlso sql(i + 1) = "-"c Then
                While i < n AndAlso sql(i) <> vbLf
                    i += 1
                End While
                Continue While
            End If
            ' A block comment ends at the first closing marker. SQL Server nests block comments,
            ' so here a nested comment ends early and the rest of the outer comment is read as
            ' code.
            If c = "/"c AndAlso i + 1 < n AndAlso sql(i + 1) = "*"c Then
                Dim e = sql.IndexOf("*/", i + 2, StringComparison.Ordinal)
                i = If(e < 0, n, e + 2)
                Continue While
            End If
            Dim t As New Tok With {.Pos = i}
            If (c = "N"c OrElse c = "n"c) AndAlso i + 1 < n AndAlso sql(i + 1) = "'"c Then
                i += 1
                c = "'"c
            End If
            If c = "'"c Then
                Dim sb As New StringBuilder
                i += 1
                Do
                    If i >= n Then Throw New TSqlError(105, 15, "Unclosed quotation mark after the character string '" & sb.ToString() & "'.")
                    If sql(i) = "'"c Then
                        If i + 1 < n AndAlso sql(i + 1) = "'"c Then
                            sb.Append("'"c)
                            i += 2
                            Continue Do
                        End If
                        i += 1
                        Exit Do
                    End If
                    sb.Append(sql(i))
                    i += 1
                Loop
                t.Kind = TokKind.Str
                t.Text = sb.ToString()
            ElseIf c = "["c OrElse c = """"c Then
                ' A bracketed or double-quoted name ends at the first closing ] or ". SQL Server
                ' reads a doubled ]] or "" inside such a name as one escaped character, which this
                ' stub does not.
                Dim e = sql.IndexOf(If(c = "["c, "]"c, """"c), i + 1)
                If e < 0 Then Throw New TSqlError(105, 15, "Unclosed quotation mark near " & sql.Substring(i))
                t.Kind = TokKind.Quoted
                t.Text = sql.Substring(i + 1, e - i - 1)
                i = e + 1
            ElseIf c = "@"c OrElse Char.IsLetter(c) OrElse c = "_"c OrElse c = "#"c Then
                Dim s = i
                i += 1
                While i < n AndAlso (Char.IsLetterOrDigit(sql(i)) OrElse "_@#$".IndexOf(sql(i)) >= 0)
                    i += 1
                End While
                t.Kind = If(c = "@"c, TokKind.Var, TokKind.Word)
                t.Text = sql.Substring(s, i - s)
            ElseIf Char.IsDigit(c) OrElse (c = "."c AndAlso i + 1 < n AndAlso Char.IsDigit(sql(i + 1))) Then
                Dim s = i
                While i < n AndAlso (Char.IsDigit(sql(i)) OrElse sql(i) = "."c)
                    i += 1
                End While
                If i < n AndAlso (sql(i) = "e"c OrElse sql(i) = "E"c) Then
                    i += 1
                    If i < n AndAlso (sql(i) = "+"c OrElse sql(i) = "-"c) Then i += 1
                    While i < n AndAlso Char.IsDigit(sql(i))
                        i += 1
                    End While
                End If
                t.Kind = TokKind.Num
                t.Text = sql.Substring(s, i - s)
            Else
                t.Kind = TokKind.Sym
                Dim two = If(i + 1 < n, sql.Substring(i, 2), "")
                If two = "<>" OrElse two = "<=" OrElse two = ">=" OrElse two = "!=" OrElse two = "!<" OrElse two = "!>" Then
                    t.Text = two
                    i += 2
                Else
                    t.Text = c
                    i += 1
                End If
            End If
            t.EndPos = i
            l.Add(t)
        End While
        Return l
    End Function
End Module

''' <summary>A statement: Kind is its first keyword (SELECT, INSERT, IF, BLOCK, CREATE...).</summary>
Friend Class Stmt
    Public Kind As String
    Public Toks As List(Of Tok)
    Public Body As List(Of Stmt)
    Public Src As String
End Class

''' <summary>Splits a batch into statements; T-SQL needs no semicolons, so a statement ends where the next one's keyword starts.</summary>
Friend Class Parser
    Private ReadOnly L As List(Of Tok)
    Private ReadOnly Src As String
    Private P As Integer

    Public Sub New(sql As String)
        Src = sql
        L = Tokenize(sql)
    End Sub

    Public Function ParseAll() As List(Of Stmt)
        Dim r As New List(Of Stmt)
        Do
            SkipSemis()
            If P >= L.Count Then Return r
            r.Add(ParseOne())
        Loop
    End Function

    Private Sub SkipSemis()
        While P < L.Count AndAlso L(P).IsSym(";")
            P += 1
        End While
    End Sub

    Private Function Peek(k As Integer) As String
        Return If(P + k < L.Count, L(P + k).Upper, "")
    End Function

    Private Function ParseOne() As Stmt
        SkipSemis()
        If P >= L.Count Then Throw New TSqlError(102, 15, "Incorrect syntax near the end of the batch.")
        Dim first = L(P).Upper
        Select Case first
            Case "IF"
                P += 1
                Dim s As New Stmt With {.Kind = "IF", .Toks = Scan("IF"), .Body = New List(Of Stmt)}
                s.Body.Add(ParseOne())
                SkipSemis()
                If Peek(0) = "ELSE" Then
                    P += 1
                    s.Body.Add(ParseOne())
                End If
                Return s
            Case "BEGIN"
                P += 1
                Dim s As New Stmt With {.Kind = "BLOCK", .Body = New List(Of Stmt)}
                Do
                    SkipSemis()
                    If P >= L.Count Then Throw New TSqlError(102, 15, "Incorrect syntax near 'BEGIN': END expected.")
                    If Peek(0) = "END" Then
                        P += 1
                        Return s
                    End If
                    s.Body.Add(ParseOne())
                Loop
            Case "CREATE"
                If Peek(1) = "PROC" OrElse Peek(1) = "PROCEDURE" OrElse Peek(1) = "VIEW" Then
                    ' the rest of the batch belongs to it, as in SQL Server
                    Dim s As New Stmt With {.Kind = first, .Toks = L.GetRange(P, L.Count - P), .Src = Src}
                    P = L.Count
                    Return s
                End If
        End Select
        If L(P).Kind <> TokKind.Word Then Throw New TSqlError(102, 15, "Incorrect syntax near '" & L(P).Text & "'.")
        Return New Stmt With {.Kind = first, .Toks = Scan(first)}
    End Function

    ''' <summary>Takes tokens up to the end of the statement that starts with the keyword first.</summary>
    Private Function Scan(first As String) As List(Of Tok)
        Dim r As New List(Of Tok)
        Dim depth = 0, cases = 0
        Dim seenSet = False, seenSelect = (first = "SELECT"), seenValues = False
        Dim start = P
        While P < L.Count
            Dim t = L(P)
            If P > start OrElse first = "IF" Then
                If t.IsSym("(") Then
                    depth += 1
                ElseIf t.IsSym(")") Then
                    depth -= 1
                    If depth < 0 Then Exit While
                ElseIf depth = 0 Then
                    If t.IsSym(";") Then Exit While
                    Select Case t.Upper
                        Case "CASE"
                            cases += 1
                        Case "END"
                            If cases = 0 Then Exit While
                            cases -= 1
                        Case "ELSE"
                            If cases = 0 Then Exit While
                        Case "INSERT", "UPDATE", "DELETE", "IF", "BEGIN", "RETURN", "DECLARE", "EXEC", "EXECUTE", "PRINT",
                             "USE", "CREATE", "DROP", "ALTER", "COMMIT", "ROLLBACK", "WHILE", "TRUNCATE"
                            If Not (first = "IF" AndAlso P = start) Then Exit While
                        Case "SET"
                            If first <> "UPDATE" OrElse seenSet Then Exit While
                            seenSet = True
                        Case "VALUES"
                            seenValues = True
                        Case "SELECT"
                            Dim pv = If(P > 0, L(P - 1).Upper, "")
                            If pv <> "UNION" AndAlso pv <> "ALL" AndAlso pv <> "EXCEPT" AndAlso pv <> "INTERSECT" Then
                                If first <> "INSERT" OrElse seenSelect OrElse seenValues Then Exit While
                                seenSelect = True
                            End If
                    End Select
                End If
            End If
            r.Add(t)
            P += 1
        End While
        Return r
    End Function
End Class

''' <summary>Where results go: the TDS session writes them as tokens.</summary>
Friend Interface ISink
    Sub Result(names As List(Of String), types As List(Of String), rows As List(Of Object()))
    Sub Done(curCmd As Integer, count As Long, hasCount As Boolean)
End Interface

Friend Class NullSink
    Implements ISink
    Public Sub Result(names As List(Of String), types As List(Of String), rows As List(Of Object())) Implements ISink.Result
    End Sub
    Public Sub Done(curCmd As Integer, count As Long, hasCount As Boolean) Implements ISink.Done
    End Sub
End Class

''' <summary>Runs T-SQL batches and procedures for one connection on the SQLite file of its current catalogue.</summary>
Friend Class Engine
    Public Conn As SqliteConnection
    Public Catalog As String
    Public Sink As ISink
    Public TranCount As Integer
    Public NoCount As Boolean
    Public ProcDepth As Integer

    Public Const DateFormat = "yyyy-MM-dd HH:mm:ss.fff"
    Private Shared ReadOnly TextTypes As String() = {"char", "varchar", "nchar", "nvarchar", "text", "ntext", "sysname"}
    Private Shared ReadOnly DateTypes As String() = {"datetime", "smalldatetime", "date", "datetime2"}

    Public Sub Use(name As String)
        Dim c = Catalogs.Open(name)
        Close()
        Conn = c
        Catalog = name
    End Sub

    Public Sub Close()
        If Conn IsNot Nothing Then Conn.Dispose()
        Conn = Nothing
        TranCount = 0
    End Sub

    ''' <summary>Runs a batch; vars holds the parameters by lower-case name. Returns the RETURN value (0 when none).</summary>
    Public Function RunBatch(sql As String, vars As Dictionary(Of String, Object)) As Integer
        Dim ret As Object = Nothing
        Try
            Run(New Parser(sql).ParseAll(), vars, ret)
        Catch ex As Exception
            Throw AsError(ex)
        End Try
        Return If(ret Is Nothing OrElse ret Is DBNull.Value, 0, CInt(ret))
    End Function

    Private Function Run(stmts As List(Of Stmt), vars As Dictionary(Of String, Object), ByRef ret As Object) As Boolean
        For Each s In stmts
            If Exec(s, vars, ret) Then Return True
        Next
        Return False
    End Function

    ''' <summary>Runs one statement; True when it was a RETURN.</summary>
    Private Function Exec(s As Stmt, vars As Dictionary(Of String, Object), ByRef ret As Object) As Boolean
        Dim tk = s.Toks
        Select Case s.Kind
            Case "IF"
                If CInt(Scalar("CASE WHEN " & Translate(tk, 0, tk.Count, vars) & " THEN 1 ELSE 0 END", vars)) = 1 Then Return Exec(s.Body(0), vars, ret)
                If s.Body.Count > 1 Then Return Exec(s.Body(1), vars, ret)
            Case "BLOCK"
                Return Run(s.Body, vars, ret)
            Case "RETURN"
                ret = If(tk.Count > 1, Scalar(Translate(tk, 1, tk.Count, vars), vars), 0)
                Return True
            Case "SET"
                If tk.Count > 2 AndAlso tk(1).Upper = "NOCOUNT" Then NoCount = (tk(2).Upper = "ON")
                ' other SET options (ANSI_NULLS, QUOTED_IDENTIFIER, IDENTITY_INSERT...) change nothing here
            Case "EXEC", "EXECUTE"
                ExecStatement(tk, vars)
            Case "CREATE"
                Ddl(s, vars)
            Case "SELECT", "INSERT", "UPDATE", "DELETE"
                Dml(s.Kind, tk, vars)
            Case Else
                ' Any other statement is rejected here with error 156 even though SQL Server runs
                ' it. This includes DECLARE, PRINT, WHILE, USE, DROP, ALTER, TRUNCATE, COMMIT and
                ' ROLLBACK.
                Throw New TSqlError(156, 15, "Incorrect syntax near the keyword '" & tk(0).Text & "'.")
        End Select
        Return False
    End Function

    Public Sub BeginTran()
        If TranCount = 0 Then NonQuery("BEGIN", Nothing)
        TranCount += 1
    End Sub

    Public Sub CommitTran()
        If TranCount = 0 Then Throw New TSqlError(3902, 16, "The COMMIT TRANSACTION request has no corresponding BEGIN TRANSACTION.")
        TranCount -= 1
        If TranCount = 0 Then NonQuery("COMMIT", Nothing)
    End Sub

    Public Sub RollbackTran()
        If TranCount = 0 Then Throw New TSqlError(3903, 16, "The ROLLBACK TRANSACTION request has no corresponding BEGIN TRANSACTION.")
        TranCount = 0
        NonQuery("ROLLBACK", Nothing)
    End Sub

    Private Sub Dml(kind As String, tk As List(Of Tok), vars As Dictionary(Of String, Object))
        Using cmd = Command(Translate(tk, 0, tk.Count, vars), vars)
            If kind = "SELECT" Then
                Dim names As New List(Of String), types As New List(Of String), rows As New List(Of Object())
                Using r = cmd.ExecuteReader()
                    For i = 0 To r.FieldCount - 1
                        names.Add(r.GetName(i))
                        types.Add(r.GetDataTypeName(i))
                    Next
                    While r.Read()
                        Dim row(r.FieldCount - 1) As Object
                        For i = 0 To r.FieldCount - 1
                            row(i) = r.GetValue(i)
                        Next
                        rows.Add(row)
                    End While
                End Using
                Sink.Result(names, types, rows)
                ' A SELECT's DONE reports its row count with the count flag off. SQL Server marks
                ' SELECT counts as valid too, unless NOCOUNT is on.
                Sink.Done(&HC1, rows.Count, False)
            Else
                Dim n = cmd.ExecuteNonQuery()
                Sink.Done(If(kind = "INSERT", &HC3, If(kind = "DELETE", &HC4, &HC5)), n, Not NoCount)
            End If
        End Using
    End Sub

    ''' <summary>EXEC name [@p =] value, ...</summary>
    Private Sub ExecStatement(tk As List(Of Tok), vars As Dictionary(Of String, Object))
        Dim i = 1
        Dim name = ReadName(tk, i)
        Dim args As New List(Of KeyValuePair(Of String, Object))
        If i < tk.Count Then
            For Each part In SplitCommas(tk, i, tk.Count)
                Dim a = part.Item1, pname = ""
                If part.Item2 - a > 2 AndAlso tk(a).Kind = TokKind.Var AndAlso tk(a + 1).IsSym("=") Then
                    pname = tk(a).Text
                    a += 2
                End If
                ' An argument written as @x OUTPUT is only evaluated as a value, and nothing is
                ' written back to the caller's variable. SQL Server returns the procedure's final
                ' value into that variable.
                args.Add(New KeyValuePair(Of String, Object)(pname, Scalar(Translate(tk, a, part.Item2, vars), vars)))
            Next
        End If
        ExecProc(name, args)
    End Sub

    ''' <summary>Runs a stored procedure with the call's values (by name, or by position when the name is empty).</summary>
    Public Function ExecProc(name As String, args As List(Of KeyValuePair(Of String, Object))) As Integer
        name = name.Split("."c).Last().Trim("["c, "]"c)
        Dim paramText As String = Nothing, body As String = Nothing
        Using cmd As New SqliteCommand("SELECT params, body FROM _procedures WHERE name = @n", Conn)
            cmd.Parameters.AddWithValue("@n", name)
            Using r = cmd.ExecuteReader()
                If Not r.Read() Then Throw New TSqlError(2812, 16, "Could not find stored procedure '" & name & "'.")
                paramText = r.GetString(0)
                body = r.GetString(1)
            End Using
        End Using
        ' declared parameters: @name type [= default]
        Dim decl As New List(Of String), defaults As New Dictionary(Of String, List(Of Tok))
        Dim pt = Tokenize(paramText)
        If pt.Count > 0 AndAlso pt(0).IsSym("(") Then pt = pt.GetRange(1, pt.Count - 2)
        For Each part In SplitCommas(pt, 0, pt.Count)
            Dim pn = pt(part.Item1).Text.ToLowerInvariant()
            decl.Add(pn)
            Dim eq = FindSym(pt, part.Item1, part.Item2, "=")
            If eq >= 0 Then defaults(pn) = pt.GetRange(eq + 1, part.Item2 - eq - 1)
        Next
        Dim vars As New Dictionary(Of String, Object)
        For k = 0 To args.Count - 1
            Dim pn = args(k).Key.ToLowerInvariant()
            If pn = "" Then
                If k >= decl.Count Then Throw New TSqlError(8144, 16, "Procedure or function " & name & " has too many arguments specified.")
                pn = decl(k)
            ElseIf Not decl.Contains(pn) Then
                Throw New TSqlError(8145, 16, args(k).Key & " is not a parameter for procedure " & name & ".")
            End If
            vars(pn) = args(k).Value
        Next
        For Each pn In decl
            If vars.ContainsKey(pn) Then Continue For
            If Not defaults.ContainsKey(pn) Then Throw New TSqlError(201, 16, "Procedure or function '" & name & "' expects parameter '" & pn & "', which was not supplied.")
            vars(pn) = Scalar(Translate(defaults(pn), 0, defaults(pn).Count, vars), vars)
        Next
        ProcDepth += 1
        Try
            Dim ret As Object = Nothing
            Run(New Parser(body).ParseAll(), vars, ret)
            Return If(ret Is Nothing OrElse ret Is DBNull.Value, 0, CInt(ret))
        Finally
            ProcDepth -= 1
        End Try
    End Function

    ''' <summary>CREATE TABLE, VIEW, PROCEDURE.</summary>
    Private Sub Ddl(s As Stmt, vars As Dictionary(Of String, Object))
        Dim tk = s.Toks
        Dim what = tk(1).Upper
        If what = "PROCEDURE" Then what = "PROC"
        Dim i = 2
        Select Case what
            Case "TABLE"
                NonQuery(CreateTable(tk), Nothing)
            Case "VIEW"
                Dim name = ReadName(tk, i)
                Dim asAt = tk.FindIndex(i, Function(x) x.Upper = "AS")
                Dim sql = Translate(tk, i, asAt, vars) & " AS " & Translate(tk, asAt + 1, tk.Count, vars)
                ' other catalogues named as Catalog.dbo.table: SQLite keeps such a view per connection (Catalogs.Open)
                Dim refs = tk.Where(Function(x, k) k + 2 < tk.Count AndAlso tk(k + 1).IsSym(".") AndAlso tk(k + 2).Text.Equals("dbo", StringComparison.OrdinalIgnoreCase) AndAlso
                                        Not x.Text.Equals(Catalog, StringComparison.OrdinalIgnoreCase)).Select(Function(x) x.Text).Distinct(StringComparer.OrdinalIgnoreCase).ToList()
                If refs.Count = 0 Then
                    NonQuery("CREATE VIEW " & Q(name) & " " & sql, Nothing)
                Else
                    Using cmd As New SqliteCommand("REPLACE INTO _views (name, refs, sql) VALUES (@n, @r, @s)", Conn)
                        cmd.Parameters.AddWithValue("@n", name)
                        cmd.Parameters.AddWithValue("@r", String.Join(",", refs))
                        cmd.Parameters.AddWithValue("@s", sql)
                        cmd.ExecuteNonQuery()
                    End Using
                End If
            Case "PROC"
                Dim name = ReadName(tk, i)
                Dim asAt = tk.FindIndex(i, Function(x) x.Upper = "AS")
                Dim paramText = s.Src.Substring(tk(i - 1).EndPos, tk(asAt).Pos - tk(i - 1).EndPos)
                Using cmd As New SqliteCommand("INSERT INTO _procedures (name, params, body) VALUES (@n, @p, @b)", Conn)
                    cmd.Parameters.AddWithValue("@n", name)
                    cmd.Parameters.AddWithValue("@p", paramText.Trim())
                    cmd.Parameters.AddWithValue("@b", s.Src.Substring(tk(asAt).EndPos))
                    Try
                        cmd.ExecuteNonQuery()
                    Catch ex As SqliteException
                        Throw New TSqlError(2714, 16, "There is already an object named '" & name & "' in the database.")
                    End Try
                End Using
            Case Else
                ' CREATE INDEX, FUNCTION, TRIGGER and other kinds fail here, where SQL Server
                ' would create them.
                Throw New TSqlError(156, 15, "Incorrect syntax near the keyword '" & tk(1).Text & "' (not supported by the stand-in).")
        End Select
        Sink.Done(0, 0, False)
    End Sub

    ''' <summary>CREATE TABLE: an IDENTITY column becomes SQLite's INTEGER PRIMARY KEY AUTOINCREMENT (a primary key over
    ''' other columns then becomes UNIQUE); other columns keep their declared T-SQL type, which the result metadata reads back.</summary>
    Private Function CreateTable(tk As List(Of Tok)) As String
        Dim i = 2
        Dim name = ReadName(tk, i)
        If Not tk(i).IsSym("(") Then Throw New TSqlError(102, 15, "Incorrect syntax near '" & tk(i).Text & "'.")
        Dim close = MatchParen(tk, i)
        Dim items = SplitCommas(tk, i + 1, close)
        Dim identity As String = Nothing
        For Each it In items
            If tk.FindIndex(it.Item1, it.Item2 - it.Item1, Function(x) x.Upper = "IDENTITY") >= 0 Then identity = tk(it.Item1).Text
        Next
        Dim parts As New List(Of String)
        For Each it In items
            Dim a = it.Item1, e = it.Item2
            Dim f = tk(a).Upper
            If tk(a).Kind = TokKind.Word AndAlso (f = "CONSTRAINT" OrElse f = "PRIMARY" OrElse f = "UNIQUE" OrElse f = "FOREIGN" OrElse f = "CHECK") Then
                Dim c = If(f = "CONSTRAINT", a + 2, a)
                If tk(c).Upper = "PRIMARY" AndAlso identity IsNot Nothing Then
                    Dim cols = Storage(tk, c + 2, e)
                    Dim names = cols.Where(Function(x) (x.Kind = TokKind.Word OrElse x.Kind = TokKind.Quoted) AndAlso x.Upper <> "ASC" AndAlso x.Upper <> "DESC").ToList()
                    If names.Count = 1 AndAlso String.Equals(names(0).Text, identity, StringComparison.OrdinalIgnoreCase) Then Continue For
                    parts.Add("UNIQUE " & Translate(cols, 0, cols.Count, Nothing))
                Else
                    Dim r = Storage(tk, a, e)
                    parts.Add(Translate(r, 0, r.Count, Nothing))
                End If
                Continue For
            End If
            Dim col = tk(a).Text
            If String.Equals(col, identity, StringComparison.OrdinalIgnoreCase) Then
                ' IDENTITY's seed and increment are dropped. SQLite numbers this column from 1 in
                ' steps of 1, so IDENTITY(100,5) does not give 100, 105, ... as in SQL Server.
                parts.Add(Q(col) & " INTEGER PRIMARY KEY AUTOINCREMENT")
                Continue For
            End If
            Dim typ = tk(a + 1).Text.ToLowerInvariant()
            Dim j = a + 2
            If j < e AndAlso tk(j).IsSym("(") Then
                Dim m = MatchParen(tk, j)
                typ &= "(" & String.Join(",", tk.GetRange(j + 1, m - j - 1).Where(Function(x) Not x.IsSym(",")).Select(Function(x) x.Text.ToLowerInvariant())) & ")"
                j = m + 1
            End If
            Dim sb As New StringBuilder(Q(col) & " " & Q(typ))
            Dim rest = Storage(tk, j, e)
            Dim baseType = typ.Split("("c)(0)
            If TextTypes.Contains(baseType) Then sb.Append(" COLLATE TSQL")
            If DateTypes.Contains(baseType) Then sb.Append(" COLLATE TSQLDATE")
            Dim p = 0
            While p < rest.Count
                Dim u = rest(p).Upper
                If u = "DEFAULT" Then
                    ' SQLite wants a default expression in parentheses
                    Dim q = p + 1, depth = 0
                    While q < rest.Count
                        If rest(q).IsSym("(") Then depth += 1
                        If rest(q).IsSym(")") Then depth -= 1
                        Dim w = rest(q).Upper
                        If depth = 0 AndAlso q > p + 1 AndAlso (w = "NOT" OrElse w = "NULL" OrElse w = "CONSTRAINT" OrElse w = "PRIMARY" OrElse w = "UNIQUE" OrElse w = "CHECK" OrElse w = "REFERENCES") Then Exit While
                        q += 1
                    End While
                    sb.Append(" DEFAULT (" & Translate(rest, p + 1, q, Nothing) & ")")
                    p = q
                ElseIf u = "PRIMARY" AndAlso identity IsNot Nothing Then
                    sb.Append(" UNIQUE")
                    p += 2
                Else
                    sb.Append(" " & Translate(rest, p, p + 1, Nothing))
                    p += 1
                End If
            End While
            parts.Add(sb.ToString())
        Next
        Return "CREATE TABLE " & Q(name) & " (" & String.Join(", ", parts) & ")"
    End Function

    ''' <summary>Drops what SQLite has no use for: CLUSTERED/NONCLUSTERED, WITH (...) index options, ON [PRIMARY] filegroups.</summary>
    Private Shared Function Storage(tk As List(Of Tok), a As Integer, e As Integer) As List(Of Tok)
        Dim r As New List(Of Tok)
        Dim i = a
        While i < e
            Dim u = tk(i).Upper
            If u = "CLUSTERED" OrElse u = "NONCLUSTERED" Then
                i += 1
            ElseIf u = "WITH" AndAlso i + 1 < e AndAlso tk(i + 1).IsSym("(") Then
                i = MatchParen(tk, i + 1) + 1
            ElseIf (u = "ON" OrElse u = "TEXTIMAGE_ON") AndAlso i + 1 < e AndAlso tk(i + 1).Text.ToUpperInvariant() = "PRIMARY" Then
                i += 2
            Else
                r.Add(tk(i))
                i += 1
            End If
        End While
        Return r
    End Function

    ''' <summary>T-SQL tokens to SQLite text: [names], dbo., N'..', @variables (lower case, checked), GETDATE(), ISNULL(),
    ''' SCOPE_IDENTITY(), CURRENT_TIMESTAMP, TOP n, DELETE without FROM, + next to a string literal.</summary>
    Public Function Translate(tk As List(Of Tok), a As Integer, e As Integer, vars As Dictionary(Of String, Object)) As String
        Dim sb As New StringBuilder
        Dim limits As New Dictionary(Of Integer, String)
        Dim i = a
        While i <= e
            If limits.ContainsKey(i) Then sb.Append(limits(i))
            If i = e Then Exit While
            Dim t = tk(i)
            Dim nxt = If(i + 1 < e, tk(i + 1), Nothing)
            Dim piece As String = t.Text
            Select Case t.Kind
                Case TokKind.Str
                    piece = "'" & t.Text.Replace("'", "''") & "'"
                Case TokKind.Quoted, TokKind.Word
                    If t.Text.Equals("dbo", StringComparison.OrdinalIgnoreCase) AndAlso nxt IsNot Nothing AndAlso nxt.IsSym(".") Then
                        i += 2
                        Continue While
                    End If
                    If t.Kind = TokKind.Quoted Then
                        piece = Q(t.Text)
                    ElseIf nxt IsNot Nothing AndAlso nxt.IsSym("(") Then
                        Select Case t.Upper
                            Case "GETDATE"
                                piece = "strftime('%Y-%m-%d %H:%M:%f','now','localtime')"
                                i += 3
                                sb.Append(piece & " ")
                                Continue While
                            Case "SCOPE_IDENTITY"
                                piece = "last_insert_rowid()"
                                i += 3
                                sb.Append(piece & " ")
                                Continue While
                            Case "ISNULL"
                                ' SQL Server's ISNULL converts the replacement value to the first
                                ' argument's type. SQLite's ifnull returns it unconverted.
                                piece = "ifnull"
                        End Select
                    Else
                        Select Case t.Upper
                            Case "CURRENT_TIMESTAMP"
                                piece = "strftime('%Y-%m-%d %H:%M:%f','now','localtime')"
                            Case "TOP"
                                ' SELECT TOP n ... -> SELECT ... LIMIT n, at the end of that SELECT
                                Dim nTok = If(nxt.IsSym("("), tk(i + 2), nxt)
                                Dim afterTop = If(nxt.IsSym("("), i + 4, i + 2)
                                Dim j = afterTop, depth = 0
                                While j < e
                                    If tk(j).IsSym("(") Then depth += 1
                                    If tk(j).IsSym(")") Then
                                        If depth = 0 Then Exit While
                                        depth -= 1
                                    End If
                                    j += 1
                                End While
                                limits(j) = If(limits.ContainsKey(j), limits(j), "") & " LIMIT " & Translate(New List(Of Tok) From {nTok}, 0, 1, vars) & " "
                                i = afterTop
                                Continue While
                            Case "DELETE"
                                If nxt IsNot Nothing AndAlso nxt.Upper <> "FROM" Then piece = "DELETE FROM"
                        End Select
                    End If
                Case TokKind.Var
                    piece = t.Text.ToLowerInvariant()
                    If vars Is Nothing OrElse Not vars.ContainsKey(piece) Then Throw New TSqlError(137, 15, "Must declare the scalar variable """ & t.Text & """.")
                Case TokKind.Sym
                    ' + becomes concatenation only next to a string literal. Between two text
                    ' columns or variables it stays SQLite's numeric addition, whereas SQL Server
                    ' concatenates strings.
                    If t.Text = "+" AndAlso ((nxt IsNot Nothing AndAlso nxt.Kind = TokKind.Str) OrElse (i > a AndAlso tk(i - 1).Kind = TokKind.Str)) Then piece = "||"
            End Select
            sb.Append(piece & " ")
            i += 1
        End While
        Return sb.ToString().TrimEnd()
    End Function

    ''' <summary>A SQLite command with every @variable the text names bound to its value.</summary>
    Private Function Command(sql As String, vars As Dictionary(Of String, Object)) As SqliteCommand
        Dim cmd As New SqliteCommand(sql, Conn)
        If vars IsNot Nothing Then
            For Each kv In vars
                If sql.IndexOf(kv.Key, StringComparison.Ordinal) >= 0 Then cmd.Parameters.Add(New SqliteParameter(kv.Key, ToSqlite(kv.Value)))
            Next
        End If
        Return cmd
    End Function

    Private Function NonQuery(sql As String, vars As Dictionary(Of String, Object)) As Integer
        Using cmd = Command(sql, vars)
            Return cmd.ExecuteNonQuery()
        End Using
    End Function

    Private Function Scalar(expr As String, vars As Dictionary(Of String, Object)) As Object
        Using cmd = Command("SELECT " & expr, vars)
            Dim v = cmd.ExecuteScalar()
            Return If(v Is Nothing, DBNull.Value, v)
        End Using
    End Function

    ''' <summary>Parameter values as SQLite stores them: bit as 0/1, datetime as sortable text, money/decimal as REAL.</summary>
    Public Shared Function ToSqlite(v As Object) As Object
        If v Is Nothing OrElse v Is DBNull.Value Then Return DBNull.Value
        If TypeOf v Is Boolean Then Return If(CBool(v), 1L, 0L)
        If TypeOf v Is DateTime Then Return CDate(v).ToString(DateFormat, CultureInfo.InvariantCulture)
        ' Decimal and money values become binary doubles, so exact decimal digits that SQL Server
        ' keeps can be lost.
        If TypeOf v Is Decimal OrElse TypeOf v Is Single Then Return Convert.ToDouble(v)
        If TypeOf v Is Byte OrElse TypeOf v Is Short OrElse TypeOf v Is Integer Then Return Convert.ToInt64(v)
        Return v
    End Function

    ''' <summary>SQLite failures as the SQL Server errors a caller would see.</summary>
    Public Shared Function AsError(ex As Exception) As TSqlError
        If TypeOf ex Is TSqlError Then Return DirectCast(ex, TSqlError)
        Dim m = ex.Message.Replace(vbCr, "").Replace(vbLf, " ")
        Dim detail = m
        Dim k = m.IndexOf(": ", StringComparison.Ordinal)
        If k >= 0 Then detail = m.Substring(k + 2)
        ' Every SQLite UNIQUE failure is reported as a PRIMARY KEY violation with error 2627. SQL
        ' Server reports error 2601 for a unique index, and its message names UNIQUE KEY for a
        ' unique constraint.
        If m.Contains("UNIQUE constraint failed") Then Return New TSqlError(2627, 14, "Violation of PRIMARY KEY constraint. Cannot insert duplicate key (" & detail & ").")
        If m.Contains("NOT NULL constraint failed") Then Return New TSqlError(515, 16, "Cannot insert the value NULL into column '" & detail & "'; column does not allow nulls. INSERT fails.")
        If m.Contains("FOREIGN KEY constraint failed") Then Return New TSqlError(547, 16, "The statement conflicted with a FOREIGN KEY constraint.")
        If m.Contains("no such table") Then Return New TSqlError(208, 16, "Invalid object name '" & detail & "'.")
        If m.Contains("no such column") Then Return New TSqlError(207, 16, "Invalid column name '" & detail & "'.")
        If m.Contains("syntax error") Then Return New TSqlError(102, 15, "Incorrect syntax: " & m)
        If m.Contains("already exists") Then Return New TSqlError(2714, 16, "There is already an object named '" & detail & "' in the database.")
        Return New TSqlError(50000, 16, m)
    End Function

    Public Shared Function Q(name As String) As String
        Return """" & name.Replace("""", """""") & """"
    End Function

    ''' <summary>Reads [db.][dbo.]name at i (moving i past it) and returns the bare name.</summary>
    Private Shared Function ReadName(tk As List(Of Tok), ByRef i As Integer) As String
        Dim name = tk(i).Text
        i += 1
        While i + 1 < tk.Count AndAlso tk(i).IsSym(".")
            name = tk(i + 1).Text
            i += 2
        End While
        Return name
    End Function

    Private Shared Function MatchParen(tk As List(Of Tok), open As Integer) As Integer
        Dim depth = 0
        For j = open To tk.Count - 1
            If tk(j).IsSym("(") Then depth += 1
            If tk(j).IsSym(")") Then
                depth -= 1
                If depth = 0 Then Return j
            End If
        Next
        Throw New TSqlError(102, 15, "Incorrect syntax: missing ')'.")
    End Function

    ''' <summary>(start, end) ranges of the comma-separated parts of tk(a..e-1) at parenthesis depth 0.</summary>
    Private Shared Function SplitCommas(tk As List(Of Tok), a As Integer, e As Integer) As List(Of Tuple(Of Integer, Integer))
        Dim r As New List(Of Tuple(Of Integer, Integer))
        Dim depth = 0, s = a
        For j = a To e - 1
            If tk(j).IsSym("(") Then depth += 1
            If tk(j).IsSym(")") Then depth -= 1
            If depth = 0 AndAlso tk(j).IsSym(",") Then
                r.Add(Tuple.Create(s, j))
                s = j + 1
            End If
        Next
        If e > s Then r.Add(Tuple.Create(s, e))
        Return r
    End Function

    Private Shared Function FindSym(tk As List(Of Tok), a As Integer, e As Integer, sym As String) As Integer
        For j = a To e - 1
            If tk(j).IsSym(sym) Then Return j
        Next
        Return -1
    End Function
End Class
