' Part of the SQL Server stand-in (not a SQL Server): runs a T-SQL batch on SQLite, statement by statement,
' with DECLARE / SET / SELECT @v = / IF / WHILE / BEGIN..END done here and each statement translated.

Public Class TsqlException
    Inherits Exception
    Public ReadOnly Number As Integer
    Public Sub New(n As Integer, message As String)
        MyBase.New(message)
        Number = n
    End Sub
End Class

Public Enum ColKind
    Str
    Int
    BigInt
    SmallInt
    TinyInt
    Bit
    Float
    Real
    [Decimal]
    DateTime
End Enum

Public Class ColInfo
    Public Name As String
    Public Kind As ColKind
    Public Precision As Integer = 18
    Public Scale As Integer
    Public PadTo As Integer
    Public IsMax As Boolean
End Class

Public Class ResultSet
    Public Cols As New List(Of ColInfo)
    Public Rows As New List(Of Object())
End Class

Public Class DoneInfo
    Public Cmd As Integer
    Public Count As Long
    Public HasCount As Boolean
End Class

Public Class Engine
    ' What a batch produced, in order: ResultSet, DoneInfo, String (PRINT), String() (new and old database).
    Public ReadOnly Output As New List(Of Object)
    Private conn As SqliteConnection
    Private db As sqlite3
    Private mainName As String
    Private ReadOnly attached As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase)
    Private ReadOnly insertCols As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
    Private ReadOnly synonyms As New Dictionary(Of String, List(Of String))(StringComparer.OrdinalIgnoreCase)
    Private vars As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)
    Private noCount As Boolean
    Private flow As String = ""
    Private ReadOnly tr As Translator

    Private Shared ReadOnly Starters As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase) From {
        "SELECT", "INSERT", "UPDATE", "DELETE", "SET", "DECLARE", "IF", "WHILE", "BEGIN", "END", "ELSE",
        "TRUNCATE", "CREATE", "DROP", "ALTER", "EXEC", "EXECUTE", "PRINT", "RETURN", "BREAK", "CONTINUE",
        "USE", "COMMIT", "ROLLBACK"}

    Public Sub New()
        tr = New Translator(Me)
    End Sub

    ' ---- databases ----

    Private Shared Function DbFile(name As String) As String
        For Each f As String In Directory.GetFiles(Program.DataDir, "*.db")
            If Path.GetFileNameWithoutExtension(f).Equals(name, StringComparison.OrdinalIgnoreCase) Then Return f
        Next
        Return Path.Combine(Program.DataDir, name & ".db")
    End Function

    Public Sub Open(name As String, create As Boolean)
        Dim file As String = DbFile(name)
        If Not create AndAlso Not IO.File.Exists(file) Then
            Throw New TsqlException(4060, "Cannot open database """ & name & """ requested by the login. The login failed.")
        End If
        Close()
        conn = New SqliteConnection("Data Source=" & file & ";Pooling=False")
        conn.Open()
        db = conn.Handle
        Functions.Register(conn)
        ' Because of this busy wait, a statement blocked by another connection's lock fails after
        ' ten seconds with error 1222 (see SqliteError). SQL Server, by default, sets no lock
        ' timeout and waits until the lock is released.
        raw.sqlite3_busy_timeout(db, 10000)
        Exec("PRAGMA journal_mode=WAL")
        mainName = Path.GetFileNameWithoutExtension(file)
        For Each f As String In Directory.GetFiles(Program.DataDir, "*.db")
            Dim other As String = Path.GetFileNameWithoutExtension(f)
            If Not other.Equals(mainName, StringComparison.OrdinalIgnoreCase) Then Attach(other, f)
        Next
        LoadSynonyms()
    End Sub

    ' Synonyms (CREATE SYNONYM name FOR target) live in a table tsql_synonyms of their database.
    Private Sub LoadSynonyms()
        synonyms.Clear()
        For Each schema As String In attached.Concat({mainName})
            Dim ref As String = If(schema.Equals(mainName, StringComparison.OrdinalIgnoreCase), "[main]", Bracket(schema))
            If CLng(RunSqlite("SELECT count(*) FROM " & ref & ".sqlite_master WHERE name = 'tsql_synonyms'").Rows(0)(0)) = 0 Then Continue For
            For Each row As Object() In RunSqlite("SELECT name, target FROM " & ref & ".tsql_synonyms").Rows
                Dim parts As New List(Of String)
                tr.ReadChain(Tokenize(CStr(row(1))), 0, parts)
                synonyms(schema & "." & CStr(row(0))) = parts
            Next
        Next
    End Sub

    Public Function Synonym(db As String, name As String) As List(Of String)
        Dim r As List(Of String) = Nothing
        synonyms.TryGetValue(If(db, mainName) & "." & name, r)
        Return r
    End Function

    Private Sub CreateSynonym(t As List(Of Token))
        Dim parts As New List(Of String)
        Dim i As Integer = tr.ReadChain(t, 2, parts)
        If i >= t.Count OrElse Not t(i).Kw("FOR") Then Throw New TsqlException(102, "Incorrect syntax near 'SYNONYM'.")
        Dim db As String = If(parts.Count >= 3, parts(parts.Count - 3), mainName)
        Dim name As String = parts(parts.Count - 1)
        Dim ref As String = DbRef(db, True)
        Dim target As String = String.Concat(t.Skip(i + 1).Select(Function(x) If(x.IsName, Bracket(x.Text), x.Text)))
        If Synonym(db, name) IsNot Nothing OrElse CLng(RunSqlite("SELECT count(*) FROM " & ref & ".sqlite_master WHERE name = " & Quote(name) & " COLLATE NOCASE").Rows(0)(0)) > 0 Then
            Throw New TsqlException(2714, "There is already an object named '" & name & "' in the database.")
        End If
        Exec("CREATE TABLE IF NOT EXISTS " & ref & ".tsql_synonyms (name TEXT PRIMARY KEY COLLATE NOCASE, target TEXT)")
        Exec("INSERT INTO " & ref & ".tsql_synonyms VALUES (" & Quote(name) & ", " & Quote(target) & ")")
        LoadSynonyms()
    End Sub

    Public Sub Close()
        If conn IsNot Nothing Then conn.Dispose()
        conn = Nothing
        attached.Clear()
        insertCols.Clear()
    End Sub

    Private Sub Attach(name As String, file As String)
        Exec("ATTACH DATABASE " & Quote(file) & " AS " & Bracket(name))
        Exec("PRAGMA " & Bracket(name) & ".journal_mode=WAL")
        attached.Add(name)
    End Sub

    ' The SQLite schema name for a database named in a three- or four-part name.
    Public Function DbRef(name As String, create As Boolean) As String
        If name.Equals(mainName, StringComparison.OrdinalIgnoreCase) Then Return "[main]"
        If Not attached.Contains(name) Then
            Dim file As String = DbFile(name)
            If Not create AndAlso Not IO.File.Exists(file) Then
                Throw New TsqlException(911, "Database '" & name & "' does not exist. Make sure that the name is entered correctly.")
            End If
            Attach(name, file)
        End If
        Return Bracket(name)
    End Function

    Public Sub ResetSession()
        If conn IsNot Nothing AndAlso raw.sqlite3_get_autocommit(db) = 0 Then Exec("ROLLBACK")
        noCount = False
    End Sub

    Public Sub Transaction(cmd As String)
        Exec(cmd)
    End Sub

    ' ---- batches ----

    Public Sub Execute(sqlText As String, params As Dictionary(Of String, Object))
        vars = New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)
        If params IsNot Nothing Then
            For Each p As KeyValuePair(Of String, Object) In params
                vars(p.Key) = Functions.ToSqlite(p.Value)
            Next
        End If
        vars("__rowcount") = 0L
        flow = ""
        Dim t As List(Of Token) = Tokenize(sqlText)
        Dim i As Integer = 0
        Dim stmts As List(Of Stmt) = ParseList(t, i, False)
        Dim temps As List(Of String) = If(params IsNot Nothing AndAlso t.Any(Function(x) x.Text.StartsWith("#")), TempTables(), Nothing)
        Try
            For Each s As Stmt In stmts
                ExecStmt(s)
                If flow = "RETURN" Then Exit For
            Next
        Finally
            ' A #table made inside sp_executesql ends with it.
            If temps IsNot Nothing Then
                For Each name As String In TempTables().Except(temps)
                    Exec("DROP TABLE temp." & Bracket(name))
                Next
            End If
        End Try
    End Sub

    Private Function TempTables() As List(Of String)
        Return RunSqlite("SELECT name FROM temp.sqlite_master WHERE type = 'table'").Rows.Select(Function(r) CStr(r(0))).ToList()
    End Function

    ' Where a SELECT puts its rows INTO a #table: the index of INTO, else -1.
    Private Function TempInto(t As List(Of Token)) As Integer
        Dim i As Integer = 1
        While i < t.Count - 1
            If t(i).IsOp("(") Then i = Match(t, i) + 1 : Continue While
            If t(i).Kw("INTO") AndAlso t(i + 1).Text.StartsWith("#") Then Return i
            i += 1
        End While
        Return -1
    End Function

    Private Class Stmt
        Public Kind As String
        Public Toks As List(Of Token)
        Public Body As Stmt
        Public ElseBody As Stmt
        Public Children As List(Of Stmt)
    End Class

    Private Function ParseList(t As List(Of Token), ByRef i As Integer, inBlock As Boolean) As List(Of Stmt)
        Dim r As New List(Of Stmt)
        While i < t.Count
            If inBlock AndAlso t(i).Kw("END") Then Return r
            Dim s As Stmt = ParseOne(t, i)
            If s IsNot Nothing Then r.Add(s)
        End While
        If inBlock Then Throw New TsqlException(102, "Incorrect syntax near the end of the batch: BEGIN without END.")
        Return r
    End Function

    Private Function ParseOne(t As List(Of Token), ByRef i As Integer) As Stmt
        Dim tok As Token = t(i)
        If tok.IsOp(";") Then i += 1 : Return Nothing
        Dim isTran As Boolean = i + 1 < t.Count AndAlso (t(i + 1).Kw("TRAN") OrElse t(i + 1).Kw("TRANSACTION"))
        If tok.Kw("BEGIN") AndAlso Not isTran Then
            i += 1
            Dim b As New Stmt With {.Kind = "BLOCK", .Children = ParseList(t, i, True)}
            i += 1
            Return b
        End If
        If tok.Kw("IF") OrElse tok.Kw("WHILE") Then
            i += 1
            Dim s As New Stmt With {.Kind = tok.Up, .Toks = TakeCondition(t, i)}
            s.Body = ParseBody(t, i)
            While i < t.Count AndAlso t(i).IsOp(";") : i += 1 : End While
            If s.Kind = "IF" AndAlso i < t.Count AndAlso t(i).Kw("ELSE") Then
                i += 1
                s.ElseBody = ParseBody(t, i)
            End If
            Return s
        End If
        If tok.Kw("BREAK") OrElse tok.Kw("CONTINUE") OrElse tok.Kw("RETURN") Then
            i += 1
            Return New Stmt With {.Kind = tok.Up}
        End If
        Dim start As Integer = i
        i = StatementEnd(t, i)
        Return New Stmt With {.Kind = "SQL", .Toks = t.GetRange(start, i - start)}
    End Function

    Private Function ParseBody(t As List(Of Token), ByRef i As Integer) As Stmt
        While i < t.Count
            Dim s As Stmt = ParseOne(t, i)
            If s IsNot Nothing Then Return s
        End While
        Throw New TsqlException(102, "Incorrect syntax near the end of the batch.")
    End Function

    ' The condition of IF / WHILE: tokens up to the next statement.
    Private Function TakeCondition(t As List(Of Token), ByRef i As Integer) As List(Of Token)
        Dim start As Integer = i
        Dim cases As Integer = 0
        While i < t.Count
            If t(i).IsOp("(") Then i = Match(t, i) + 1 : Continue While
            If t(i).Kw("CASE") Then cases += 1
            If t(i).Kw("END") AndAlso cases > 0 Then
                cases -= 1
            ElseIf t(i).Kind = TK.Ident AndAlso cases = 0 AndAlso Starters.Contains(t(i).Text) Then
                Exit While
            End If
            i += 1
        End While
        Return t.GetRange(start, i - start)
    End Function

    ' Where the statement starting at start ends: at ";" or at the keyword that starts the next one.
    Private Function StatementEnd(t As List(Of Token), start As Integer) As Integer
        Dim first As String = If(t(start).IsOp("("), "(", t(start).Up)
        Dim i As Integer = If(first = "(", Match(t, start) + 1, start + 1)
        Dim cases As Integer = 0
        Dim seenSet As Boolean = False, seenValues As Boolean = False, seenSelect As Boolean = False
        Dim prev As String = first
        While i < t.Count
            Dim tok As Token = t(i)
            If tok.IsOp("(") Then
                i = Match(t, i) + 1 : prev = ")" : Continue While
            End If
            If tok.IsOp(";") Then Exit While
            Dim u As String = tok.Up
            If u = "CASE" Then cases += 1
            If u = "END" AndAlso cases > 0 Then
                cases -= 1
            ElseIf u <> "" AndAlso cases = 0 AndAlso Starters.Contains(u) Then
                Dim belongs As Boolean = False
                If u = "SELECT" AndAlso {"UNION", "ALL", "EXCEPT", "INTERSECT"}.Contains(prev) Then belongs = True
                If first = "UPDATE" AndAlso u = "SET" AndAlso Not seenSet Then belongs = True : seenSet = True
                If first = "INSERT" AndAlso u = "SELECT" AndAlso Not seenValues AndAlso Not seenSelect Then belongs = True : seenSelect = True
                If first = "CREATE" AndAlso u = "SELECT" AndAlso prev = "AS" Then belongs = True
                If first = "DROP" AndAlso u = "IF" Then belongs = True
                If Not belongs Then Exit While
            End If
            If u = "VALUES" Then seenValues = True
            prev = If(u = "", tok.Text, u)
            i += 1
        End While
        Return i
    End Function

    Private Sub ExecStmt(s As Stmt)
        Select Case s.Kind
            Case "BLOCK"
                For Each c As Stmt In s.Children
                    ExecStmt(c)
                    If flow <> "" Then Exit For
                Next
            Case "IF"
                If Condition(s.Toks) Then
                    ExecStmt(s.Body)
                ElseIf s.ElseBody IsNot Nothing Then
                    ExecStmt(s.ElseBody)
                End If
            Case "WHILE"
                While Condition(s.Toks)
                    ExecStmt(s.Body)
                    If flow = "BREAK" Then flow = "" : Exit While
                    If flow = "CONTINUE" Then flow = ""
                    If flow = "RETURN" Then Exit While
                End While
            Case "BREAK", "CONTINUE", "RETURN"
                flow = s.Kind
            Case Else
                RunStatement(s.Toks)
        End Select
    End Sub

    Private Function Condition(cond As List(Of Token)) As Boolean
        Dim r As RawResult = RunSqlite("SELECT CASE WHEN " & tr.Tr(cond) & " THEN 1 ELSE 0 END")
        Return CLng(r.Rows(0)(0)) = 1
    End Function

    Private Function Eval(t As List(Of Token), s As Integer, e As Integer) As Object
        Dim r As RawResult = RunSqlite("SELECT " & tr.Tr(t, s, e))
        Return r.Rows(0)(0)
    End Function

    Private Sub RunStatement(t As List(Of Token))
        Dim first As String = If(t(0).IsOp("("), "(", t(0).Up)
        Select Case first
            Case "DECLARE" : DeclareVars(t)
            Case "SET" : SetStatement(t)
            Case "PRINT" : Output.Add(Functions.ToText(Eval(t, 1, t.Count)))
            Case "USE"
                Dim old As String = mainName
                Open(t(1).Text, False)
                Output.Add(New String() {t(1).Text, old})
            ' Any transaction name after BEGIN TRAN is dropped. SQLite refuses a BEGIN inside an
            ' open transaction, so a nested BEGIN TRAN fails here with error 50000 carrying
            ' SQLite's message. SQL Server nests it and raises @@TRANCOUNT.
            Case "BEGIN" : Exec("BEGIN")
            Case "COMMIT" : Exec("COMMIT")
            ' ROLLBACK here always undoes the whole open transaction, and any savepoint name after
            ' it is ignored. SQL Server's ROLLBACK TRANSACTION with a savepoint name rolls back
            ' only to that savepoint.
            Case "ROLLBACK" : Exec("ROLLBACK")
            Case "EXEC", "EXECUTE"
                ' Every EXEC fails with error 2812, whatever procedure it names. SQL Server runs a
                ' stored procedure that exists.
                Throw New TsqlException(2812, "Could not find stored procedure '" & If(t.Count > 1, t(1).Text, "") & "'.")
            Case "TRUNCATE"
                Dim schema As String = Nothing, table As String = Nothing
                TableRef(t, 2, schema, table)
                Exec("DELETE FROM " & schema & Bracket(table))
                If CLng(RunSqlite("SELECT count(*) FROM " & schema & "sqlite_master WHERE name = 'sqlite_sequence'").Rows(0)(0)) <> 0 Then
                    Exec("DELETE FROM " & schema & "sqlite_sequence WHERE name = " & Quote(table) & " COLLATE NOCASE")
                End If
            Case "CREATE", "DROP", "ALTER"
                insertCols.Clear()
                If first = "CREATE" AndAlso t(1).Kw("TABLE") Then
                    For Each s As String In tr.CreateTable(t)
                        Exec(s)
                    Next
                ElseIf first = "CREATE" AndAlso t(1).Kw("SYNONYM") Then
                    CreateSynonym(t)
                ElseIf first = "CREATE" AndAlso t(1).Kw("VIEW") Then
                    ' SQLite keeps a view beside its tables: one whose tables all stand in one other database goes there.
                    Dim parts As New List(Of String)
                    Dim i As Integer = tr.ReadChain(t, 2, parts)
                    tr.Referenced.Clear()
                    Dim body As String = tr.Tr(t, i, t.Count)
                    tr.CreatingDb = True
                    Dim name As String = tr.ChainSql(parts, False)
                    tr.CreatingDb = False
                    If Not name.Contains(".") AndAlso tr.Referenced.Count = 1 Then name = tr.Referenced.First() & "." & name
                    Exec("CREATE VIEW " & name & " " & body)
                Else
                    tr.CreatingDb = (first = "CREATE")
                    Try
                        Exec(tr.Tr(tr.StripStorage(t)))
                    Finally
                        tr.CreatingDb = False
                    End Try
                End If
            Case "SELECT", "("
                If first = "(" AndAlso Match(t, 0) = t.Count - 1 Then t = t.GetRange(1, t.Count - 2)
                Dim into As Integer = TempInto(t)
                If t.Count > 2 AndAlso t(1).Kind = TK.Var AndAlso t(2).IsOp("=") Then
                    SelectAssign(t)
                ElseIf into > 0 Then
                    Dim name As String = Bracket(t(into + 1).Text)
                    Exec("CREATE TEMP TABLE " & name & " AS " & tr.Tr(t.Take(into).Concat(t.Skip(into + 2)).ToList()))
                    Dim n As Long = CLng(RunSqlite("SELECT count(*) FROM temp." & name).Rows(0)(0))
                    vars("__rowcount") = n
                    Output.Add(New DoneInfo With {.Cmd = &HC1, .Count = n, .HasCount = Not noCount})
                Else
                    Dim rs As ResultSet = ToResultSet(RunSqlite(tr.Tr(t)))
                    vars("__rowcount") = CLng(rs.Rows.Count)
                    Output.Add(rs)
                End If
            Case "INSERT", "UPDATE", "DELETE"
                t = New List(Of Token)(t)
                If first = "INSERT" AndAlso Not t(1).Kw("INTO") Then t.Insert(1, New Token(TK.Ident, "INTO"))
                If first = "DELETE" AndAlso Not t(1).Kw("FROM") Then t.Insert(1, New Token(TK.Ident, "FROM"))
                If first = "INSERT" Then AddInsertColumns(t)
                RunSqlite(tr.Tr(t))
                Dim n As Long = raw.sqlite3_changes(db)
                vars("__rowcount") = n
                Dim cmd As Integer = If(first = "INSERT", &HC3, If(first = "UPDATE", &HC5, &HC4))
                Output.Add(New DoneInfo With {.Cmd = cmd, .Count = n, .HasCount = Not noCount})
            Case Else
                Exec(tr.Tr(t))
        End Select
    End Sub

    Private Sub DeclareVars(t As List(Of Token))
        Dim i As Integer = 1
        While i < t.Count
            Dim name As String = t(i).Text.TrimStart("@"c)
            i += 1
            If i < t.Count AndAlso t(i).Kw("AS") Then i += 1
            i += 1
            ' A type's parenthesised part is skipped whole, so DECLARE @t TABLE (id int) only sets
            ' the scalar t to NULL: name t, "TABLE" taken as the type, the column list jumped
            ' over. SQL Server creates a table variable instead.
            If i < t.Count AndAlso t(i).IsOp("(") Then i = Match(t, i) + 1
            vars(name) = Nothing
            If i < t.Count AndAlso t(i).IsOp("=") Then
                Dim e As Integer = i + 1
                While e < t.Count AndAlso Not t(e).IsOp(",")
                    If t(e).IsOp("(") Then e = Match(t, e)
                    e += 1
                End While
                vars(name) = Eval(t, i + 1, e)
                i = e
            End If
            If i < t.Count AndAlso t(i).IsOp(",") Then i += 1 Else Exit While
        End While
    End Sub

    Private Sub SetStatement(t As List(Of Token))
        If t.Count > 2 AndAlso t(1).Kind = TK.Var AndAlso t(2).IsOp("=") Then
            vars(t(1).Text.TrimStart("@"c)) = Eval(t, 3, t.Count)
        ElseIf t.Count > 2 AndAlso t(1).Kw("NOCOUNT") Then
            noCount = t(2).Kw("ON")
        End If
        ' other SET options (ANSI_NULLS, QUOTED_IDENTIFIER, DATEFORMAT, ...) change nothing here
    End Sub

    ' SELECT @a = x, @b = y FROM ...: each row assigns in turn, so the last row's values stay.
    Private Sub SelectAssign(t As List(Of Token))
        Dim names As New List(Of String)
        Dim q As New List(Of Token) From {t(0)}
        Dim i As Integer = 1
        While i < t.Count
            names.Add(t(i).Text.TrimStart("@"c))
            i += 2
            While i < t.Count AndAlso Not t(i).IsOp(",") AndAlso Not t(i).Kw("FROM")
                If t(i).IsOp("(") Then
                    Dim j As Integer = Match(t, i)
                    q.AddRange(t.GetRange(i, j - i + 1)) : i = j + 1
                Else
                    q.Add(t(i)) : i += 1
                End If
            End While
            If i < t.Count AndAlso t(i).IsOp(",") AndAlso i + 2 < t.Count AndAlso t(i + 1).Kind = TK.Var AndAlso t(i + 2).IsOp("=") Then
                q.Add(t(i)) : i += 1
            Else
                q.AddRange(t.GetRange(i, t.Count - i))
                Exit While
            End If
        End While
        Dim r As RawResult = RunSqlite(tr.Tr(q))
        For Each row As Object() In r.Rows
            For k As Integer = 0 To names.Count - 1
                vars(names(k)) = row(k)
            Next
        Next
        vars("__rowcount") = CLng(r.Rows.Count)
    End Sub

    ' The table named at t(i), synonyms followed: its schema ("[db]." or "") and name; returns the index after it.
    Private Function TableRef(t As List(Of Token), i As Integer, ByRef schema As String, ByRef table As String) As Integer
        Dim parts As New List(Of String)
        Dim e As Integer = tr.ReadChain(t, i, parts)
        Dim m As Match = Regex.Match(tr.ChainSql(parts, False, True), "^(?:(\[[^\]]*\])\.)?\[(.*)\]$")
        schema = If(m.Groups(1).Success, m.Groups(1).Value & ".", "")
        table = If(m.Success, m.Groups(2).Value, parts(parts.Count - 1))
        Return e
    End Function

    ' INSERT INTO t VALUES (...) without a column list: SQL Server leaves the IDENTITY column out.
    Private Sub AddInsertColumns(t As List(Of Token))
        Dim schema As String = Nothing, table As String = Nothing
        Dim p As Integer = TableRef(t, 2, schema, table)
        If p >= t.Count OrElse t(p).IsOp("(") Then Return
        Dim name As String = schema & table
        Dim cols As String = Nothing
        If Not insertCols.TryGetValue(name, cols) Then
            Dim ddl As RawResult = RunSqlite("SELECT sql FROM " & schema & "sqlite_master WHERE type = 'table' AND name = " & Quote(table) & " COLLATE NOCASE")
            If ddl.Rows.Count = 1 AndAlso CStr(ddl.Rows(0)(0)).Contains("AUTOINCREMENT") Then
                Dim info As RawResult = RunSqlite("PRAGMA " & schema & "table_info(" & Bracket(table) & ")")
                cols = String.Join(",", info.Rows.Where(Function(r) CLng(r(5)) = 0).Select(Function(r) Bracket(CStr(r(1)))))
            End If
            insertCols(name) = cols
        End If
        If cols Is Nothing Then Return
        Dim toks As List(Of Token) = Tokenize("(" & cols & ")")
        t.InsertRange(p, toks)
    End Sub

    ' ---- SQLite ----

    Private Class RawResult
        Public Names As New List(Of String)
        Public Decls As New List(Of String)
        Public Rows As New List(Of Object())
    End Class

    Private Sub Exec(sqlText As String)
        RunSqlite(sqlText)
    End Sub

    Private Shared ReadOnly Trace As Boolean = Environment.GetEnvironmentVariable("SQLSTANDIN_TRACE") = "1"

    Private Function RunSqlite(sqlText As String) As RawResult
        If Trace Then Console.Error.WriteLine("sqlite: " & sqlText)
        Dim stmt As sqlite3_stmt = Nothing
        Dim tail As String = Nothing
        If raw.sqlite3_prepare_v2(db, sqlText, stmt, tail) <> raw.SQLITE_OK Then Throw SqliteError()
        Try
            For k As Integer = 1 To raw.sqlite3_bind_parameter_count(stmt)
                Dim pname As String = raw.sqlite3_bind_parameter_name(stmt, k).utf8_to_string().Substring(1)
                Dim v As Object = Nothing
                If Not vars.TryGetValue(pname, v) Then Throw New TsqlException(137, "Must declare the scalar variable ""@" & pname & """.")
                If v Is Nothing Then
                    raw.sqlite3_bind_null(stmt, k)
                ElseIf TypeOf v Is Long Then
                    raw.sqlite3_bind_int64(stmt, k, CLng(v))
                ElseIf TypeOf v Is Double Then
                    raw.sqlite3_bind_double(stmt, k, CDbl(v))
                ElseIf TypeOf v Is Byte() Then
                    raw.sqlite3_bind_blob(stmt, k, DirectCast(v, Byte()))
                Else
                    raw.sqlite3_bind_text(stmt, k, CStr(v))
                End If
            Next
            Dim r As New RawResult()
            Dim n As Integer = raw.sqlite3_column_count(stmt)
            For k As Integer = 0 To n - 1
                r.Names.Add(raw.sqlite3_column_name(stmt, k).utf8_to_string())
                r.Decls.Add(raw.sqlite3_column_decltype(stmt, k).utf8_to_string())
            Next
            Do
                Dim rc As Integer = raw.sqlite3_step(stmt)
                If rc = raw.SQLITE_DONE Then Exit Do
                If rc <> raw.SQLITE_ROW Then Throw SqliteError()
                Dim row(n - 1) As Object
                For k As Integer = 0 To n - 1
                    Select Case raw.sqlite3_column_type(stmt, k)
                        Case raw.SQLITE_INTEGER : row(k) = raw.sqlite3_column_int64(stmt, k)
                        Case raw.SQLITE_FLOAT : row(k) = raw.sqlite3_column_double(stmt, k)
                        Case raw.SQLITE_TEXT : row(k) = raw.sqlite3_column_text(stmt, k).utf8_to_string()
                        Case raw.SQLITE_BLOB : row(k) = raw.sqlite3_column_blob(stmt, k).ToArray()
                        Case Else : row(k) = Nothing
                    End Select
                Next
                r.Rows.Add(row)
            Loop
            Return r
        Finally
            raw.sqlite3_finalize(stmt)
        End Try
    End Function

    ' SQLite's message in the words and numbers SQL Server uses for the same fault.
    Private Function SqliteError() As TsqlException
        Dim msg As String = raw.sqlite3_errmsg(db).utf8_to_string()
        Dim m As Match
        m = Regex.Match(msg, "^no such table: (?:\w+\.)?(.+)$")
        If m.Success Then Return New TsqlException(208, "Invalid object name '" & m.Groups(1).Value & "'.")
        m = Regex.Match(msg, "^(?:no such column: (?:.*\.)?|table \S+ has no column named )(.+)$")
        If m.Success Then Return New TsqlException(207, "Invalid column name '" & m.Groups(1).Value & "'.")
        m = Regex.Match(msg, "^UNIQUE constraint failed: (\w+)\.")
        ' Every SQLite UNIQUE failure, from a key or from a unique column alike, is reported as a
        ' PRIMARY KEY violation naming only the table. SQL Server says whether a PRIMARY KEY or
        ' UNIQUE KEY constraint failed, names the constraint and lists the duplicate key value.
        If m.Success Then Return New TsqlException(2627, "Violation of PRIMARY KEY constraint. Cannot insert duplicate key in object 'dbo." & m.Groups(1).Value & "'.")
        m = Regex.Match(msg, "^NOT NULL constraint failed: (\w+)\.(.+)$")
        If m.Success Then Return New TsqlException(515, "Cannot insert the value NULL into column '" & m.Groups(2).Value & "', table '" & m.Groups(1).Value & "'; column does not allow nulls. INSERT fails.")
        m = Regex.Match(msg, "^(?:table|view|index|trigger) (.+) already exists$")
        If m.Success Then Return New TsqlException(2714, "There is already an object named '" & m.Groups(1).Value.Trim("""[]".ToCharArray()) & "' in the database.")
        m = Regex.Match(msg, "^near ""(.*)"": syntax error$")
        If m.Success Then Return New TsqlException(102, "Incorrect syntax near '" & m.Groups(1).Value & "'.")
        m = Regex.Match(msg, "^no such function: (.+)$")
        If m.Success Then Return New TsqlException(195, "'" & m.Groups(1).Value & "' is not a recognized built-in function name.")
        If msg.Contains("values were supplied") OrElse msg.Contains("values for") Then
            Return New TsqlException(213, "Column name or number of supplied values does not match table definition.")
        End If
        If msg = "incomplete input" Then Return New TsqlException(102, "Incorrect syntax near the end of the batch.")
        If msg.StartsWith("cannot rollback") Then Return New TsqlException(3903, "The ROLLBACK TRANSACTION request has no corresponding BEGIN TRANSACTION.")
        If msg.StartsWith("cannot commit") Then Return New TsqlException(3902, "The COMMIT TRANSACTION request has no corresponding BEGIN TRANSACTION.")
        If msg.StartsWith("database is locked") Then Return New TsqlException(1222, "Lock request time out period exceeded.")
        m = Regex.Match(msg, "^#(\d+) (.*)$", RegexOptions.Singleline)
        If m.Success Then Return New TsqlException(CInt(m.Groups(1).Value), m.Groups(2).Value)
        ' A SQLite error not matched above, and not in the "#number text" form, comes back as
        ' number 50000 with SQLite's own wording. SQL Server would report its own error number and
        ' message.
        Return New TsqlException(50000, msg)
    End Function

    ' ---- results ----

    Private Function ToResultSet(r As RawResult) As ResultSet
        Dim rs As New ResultSet()
        For k As Integer = 0 To r.Names.Count - 1
            Dim c As ColInfo = If(FromDecl(r.Decls(k)), Infer(r.Rows, k))
            c.Name = If(Regex.IsMatch(If(r.Names(k), ""), "^[^0-9'(*+/=<>-][^('*+/=<>]*$"), r.Names(k), "")
            For Each row As Object() In r.Rows
                row(k) = Functions.ToColumn(c, row(k))
                If c.Kind = ColKind.Str AndAlso row(k) IsNot Nothing AndAlso CStr(row(k)).Length > 4000 Then c.IsMax = True
            Next
            rs.Cols.Add(c)
        Next
        rs.Rows = r.Rows
        Return rs
    End Function

    ' The TDS type of a column from its declared T-SQL type (kept in the SQLite schema).
    Private Shared Function FromDecl(decl As String) As ColInfo
        If String.IsNullOrEmpty(decl) Then Return Nothing
        Dim m As Match = Regex.Match(decl.ToLowerInvariant(), "^\s*(\w+)\s*(?:\(\s*(\d+)\s*(?:,\s*(\d+)\s*)?\))?")
        Dim a1 As Integer = If(m.Groups(2).Success, CInt(m.Groups(2).Value), 0)
        Dim a2 As Integer = If(m.Groups(3).Success, CInt(m.Groups(3).Value), 0)
        Dim c As New ColInfo()
        Select Case m.Groups(1).Value
            Case "char", "nchar" : c.Kind = ColKind.Str : c.PadTo = a1
            ' uniqueidentifier, xml and time columns are typed as strings here. SQL Server returns
            ' each of them as its own type.
            Case "varchar", "nvarchar", "text", "ntext", "sysname", "xml", "uniqueidentifier", "time" : c.Kind = ColKind.Str
            Case "int", "integer" : c.Kind = ColKind.Int
            Case "bigint" : c.Kind = ColKind.BigInt
            Case "smallint" : c.Kind = ColKind.SmallInt
            Case "tinyint" : c.Kind = ColKind.TinyInt
            Case "bit" : c.Kind = ColKind.Bit
            Case "float", "double" : c.Kind = ColKind.Float
            Case "real" : c.Kind = ColKind.Real
            Case "decimal", "numeric"
                c.Kind = ColKind.Decimal : c.Precision = If(a1 > 0, a1, 18) : c.Scale = a2
            Case "money" : c.Kind = ColKind.Decimal : c.Precision = 19 : c.Scale = 4
            Case "smallmoney" : c.Kind = ColKind.Decimal : c.Precision = 10 : c.Scale = 4
            ' date, datetime2 and datetimeoffset columns are all typed as datetime here. SQL
            ' Server returns each as a distinct type, with its own range and precision, and keeps
            ' the offset.
            Case "datetime", "smalldatetime", "date", "datetime2", "datetimeoffset" : c.Kind = ColKind.DateTime
            Case Else : Return Nothing
        End Select
        Return c
    End Function

    ' An expression column has no declared type: it follows from the values.
    Private Shared Function Infer(rows As List(Of Object()), k As Integer) As ColInfo
        Dim c As New ColInfo With {.Kind = ColKind.Str}
        Dim allLong As Boolean = True, allNum As Boolean = True, allDate As Boolean = True, any As Boolean = False
        Dim big As Boolean = False
        For Each row As Object() In rows
            Dim v As Object = row(k)
            If v Is Nothing Then Continue For
            any = True
            If TypeOf v Is Long Then
                If CLng(v) > Integer.MaxValue OrElse CLng(v) < Integer.MinValue Then big = True
                allDate = False
            ElseIf TypeOf v Is Double Then
                allLong = False : allDate = False
            Else
                allLong = False : allNum = False
                If Not (TypeOf v Is String AndAlso Functions.IsCanonical(CStr(v))) Then allDate = False
            End If
        Next
        If Not any Then Return c
        If allLong Then
            c.Kind = If(big, ColKind.BigInt, ColKind.Int)
        ElseIf allNum Then
            c.Kind = ColKind.Float
        ElseIf allDate Then
            c.Kind = ColKind.DateTime
        End If
        Return c
    End Function
End Class
