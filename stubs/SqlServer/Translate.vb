' Part of the SQL Server stand-in (not a SQL Server): T-SQL tokens and their translation to SQLite.

Public Enum TK
    Ident
    QIdent
    Str
    Num
    Var
    Op
End Enum

Public Class Token
    Public Kind As TK
    Public Text As String

    Public Sub New(k As TK, t As String)
        Kind = k : Text = t
    End Sub

    Public Function Kw(word As String) As Boolean
        Return Kind = TK.Ident AndAlso String.Equals(Text, word, StringComparison.OrdinalIgnoreCase)
    End Function

    Public Function IsOp(op As String) As Boolean
        Return Kind = TK.Op AndAlso Text = op
    End Function

    Public ReadOnly Property Up As String
        Get
            Return If(Kind = TK.Ident, Text.ToUpperInvariant(), "")
        End Get
    End Property

    Public ReadOnly Property IsName As Boolean
        Get
            Return Kind = TK.Ident OrElse Kind = TK.QIdent
        End Get
    End Property
End Class

Public Module Sql

    Public Function Tokenize(s As String) As List(Of Token)
        Dim r As New List(Of Token)
        Dim i As Integer = 0
        Dim n As Integer = s.Length
        While i < n
            Dim c As Char = s(i)
            If Char.IsWhiteSpace(c) Then
                i += 1
            ElseIf c = "-"c AndAlso i + 1 < n AndAlso s(i + 1) = "-"c Then
                While i < n AndAlso s(i) <> vbLf : i += 1 : End While
            ElseIf c = "/"c AndAlso i + 1 < n AndAlso s(i + 1) = "*"c Then
                Dim e As Integer = s.IndexOf("*/", i + 2)
                i = If(e < 0, n, e + 2)
            ElseIf c = "'"c OrElse ((c = "N"c OrElse c = "n"c) AndAlso i + 1 < n AndAlso s(i + 1) = "'"c) Then
                If c <> "'"c Then i += 1
                r.Add(New Token(TK.Str, ReadQuoted(s, i, "'"c)))
            ElseIf c = "["c Then
                r.Add(New Token(TK.QIdent, ReadQuoted(s, i, "]"c)))
            ElseIf c = """"c Then
                r.Add(New Token(TK.QIdent, ReadQuoted(s, i, """"c)))
            ElseIf Char.IsDigit(c) OrElse (c = "."c AndAlso i + 1 < n AndAlso Char.IsDigit(s(i + 1)) AndAlso (r.Count = 0 OrElse Not r(r.Count - 1).IsName)) Then
                Dim st As Integer = i
                If c = "0"c AndAlso i + 1 < n AndAlso (s(i + 1) = "x"c OrElse s(i + 1) = "X"c) Then i += 2
                While i < n AndAlso (Char.IsLetterOrDigit(s(i)) OrElse s(i) = "."c OrElse
                        ((s(i) = "+"c OrElse s(i) = "-"c) AndAlso (s(i - 1) = "e"c OrElse s(i - 1) = "E"c)))
                    i += 1
                End While
                r.Add(New Token(TK.Num, s.Substring(st, i - st)))
            ElseIf Char.IsLetter(c) OrElse c = "_"c OrElse c = "#"c OrElse c = "@"c Then
                Dim st As Integer = i
                i += 1
                While i < n AndAlso (Char.IsLetterOrDigit(s(i)) OrElse "_@#$".IndexOf(s(i)) >= 0)
                    i += 1
                End While
                Dim w As String = s.Substring(st, i - st)
                r.Add(New Token(If(c = "@"c, TK.Var, TK.Ident), w))
            Else
                Dim two As String = If(i + 1 < n, s.Substring(i, 2), "")
                If two = "<>" OrElse two = "!=" OrElse two = "<=" OrElse two = ">=" OrElse two = "!<" OrElse two = "!>" Then
                    r.Add(New Token(TK.Op, two)) : i += 2
                Else
                    r.Add(New Token(TK.Op, c.ToString())) : i += 1
                End If
            End If
        End While
        Return r
    End Function

    Private Function ReadQuoted(s As String, ByRef i As Integer, close As Char) As String
        Dim sb As New StringBuilder()
        i += 1
        While i < s.Length
            If s(i) = close Then
                If i + 1 < s.Length AndAlso s(i + 1) = close Then
                    sb.Append(close) : i += 2 : Continue While
                End If
                i += 1
                Return sb.ToString()
            End If
            sb.Append(s(i)) : i += 1
        End While
        Throw New TsqlException(105, "Unclosed quotation mark after the character string '" & sb.ToString() & "'.")
    End Function

    ' Index of the ")" that closes the "(" at i.
    Public Function Match(t As List(Of Token), i As Integer) As Integer
        Dim depth As Integer = 0
        For k As Integer = i To t.Count - 1
            If t(k).IsOp("(") Then depth += 1
            If t(k).IsOp(")") Then
                depth -= 1
                If depth = 0 Then Return k
            End If
        Next
        Throw New TsqlException(102, "Incorrect syntax near '('.")
    End Function

    Public Function Bracket(name As String) As String
        If name.Contains("]") Then Return """" & name.Replace("""", """""") & """"
        Return "[" & name & "]"
    End Function

    Public Function Quote(s As String) As String
        Return "'" & s.Replace("'", "''") & "'"
    End Function

    ' Splits t(s..e-1) at commas outside parentheses: a list of (start, end) pairs.
    Public Function SplitCommas(t As List(Of Token), s As Integer, e As Integer) As List(Of Integer())
        Dim r As New List(Of Integer())
        Dim st As Integer = s
        Dim k As Integer = s
        While k < e
            If t(k).IsOp("(") Then
                k = Match(t, k)
            ElseIf t(k).IsOp(",") Then
                r.Add(New Integer() {st, k}) : st = k + 1
            End If
            k += 1
        End While
        If e > s Then r.Add(New Integer() {st, e})
        Return r
    End Function

    ' A type written as tokens, e.g. "nvarchar(50)", "decimal(18,2)", "varchar(max)".
    Public Function TypeText(t As List(Of Token), s As Integer, e As Integer) As String
        Dim sb As New StringBuilder()
        For k As Integer = s To e - 1
            sb.Append(t(k).Text)
        Next
        Return sb.ToString().ToLowerInvariant()
    End Function

    ' "text" for character types, "date" for date/time types, "num" for numbers and bit, "" otherwise.
    Public Function TypeFamily(typeText As String) As String
        Dim p As Integer = typeText.IndexOf("("c)
        Dim name As String = If(p < 0, typeText, typeText.Substring(0, p)).Trim().ToLowerInvariant()
        Select Case name
            Case "char", "varchar", "nchar", "nvarchar", "text", "ntext", "sysname", "xml", "uniqueidentifier", "time"
                Return "text"
            Case "datetime", "smalldatetime", "date", "datetime2", "datetimeoffset"
                Return "date"
            Case "int", "integer", "bigint", "smallint", "tinyint", "bit", "decimal", "numeric", "money", "smallmoney", "float", "real"
                Return "num"
        End Select
        Return ""
    End Function
End Module

' Turns T-SQL tokens into SQLite text: [names], three/four-part names, TOP, + on strings, T-SQL functions.
Public Class Translator
    Private ReadOnly engine As Engine
    Public CreatingDb As Boolean
    ' The databases whose tables the translated text names (to place a view beside its tables).
    Public ReadOnly Referenced As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase)

    Private Const Operand As Integer = 0, Arith As Integer = 1, Boundary As Integer = 2
    Private Shared ReadOnly Keywords As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase) From {
        "SELECT", "FROM", "WHERE", "AND", "OR", "NOT", "AS", "ON", "JOIN", "INNER", "LEFT", "RIGHT", "OUTER",
        "FULL", "CROSS", "GROUP", "ORDER", "BY", "HAVING", "UNION", "ALL", "DISTINCT", "CASE", "WHEN", "THEN",
        "ELSE", "END", "LIKE", "IN", "IS", "BETWEEN", "EXISTS", "INTO", "VALUES", "SET", "UPDATE", "DELETE",
        "INSERT", "ASC", "DESC", "ESCAPE", "COLLATE", "DEFAULT", "PRIMARY", "KEY", "CREATE", "TABLE", "VIEW",
        "DROP", "IF", "UNIQUE", "CHECK", "FOREIGN", "REFERENCES", "CONSTRAINT", "INDEX", "TOP", "PERCENT",
        "EXCEPT", "INTERSECT", "WITH"}

    Public Sub New(e As Engine)
        engine = e
    End Sub

    Private Structure Item
        Public Text As String
        Public Kind As Integer
        Public Sub New(t As String, k As Integer)
            Text = t : Kind = k
        End Sub
    End Structure

    ' Reads a dotted name at i (db.schema.object, alias.column, a..b, t.*); returns the index after it.
    Public Function ReadChain(t As List(Of Token), i As Integer, parts As List(Of String)) As Integer
        parts.Add(t(i).Text)
        i += 1
        While i < t.Count AndAlso t(i).IsOp(".")
            i += 1
            If i < t.Count AndAlso t(i).IsName Then
                parts.Add(t(i).Text) : i += 1
            ElseIf i < t.Count AndAlso t(i).IsOp("*") Then
                parts.Add("*") : i += 1 : Exit While
            ElseIf i < t.Count AndAlso t(i).IsOp(".") Then
                parts.Add("")
            Else
                Exit While
            End If
        End While
        Return i
    End Function

    ' The SQLite text of a dotted name; the database part becomes an attached database ([main] for the current
    ' one). Where a table stands (tablePos), a synonym gives way to its target.
    Public Function ChainSql(parts As List(Of String), bareSingle As Boolean, Optional tablePos As Boolean = False) As String
        Dim p As New List(Of String)(parts)
        If p.Count = 4 Then p.RemoveAt(0)
        If p.Count >= 2 AndAlso p(0).Equals("dbo", StringComparison.OrdinalIgnoreCase) Then p.RemoveAt(0)
        If p.Count = 2 AndAlso p(0) = "" Then p.RemoveAt(0)
        If tablePos AndAlso (p.Count = 1 OrElse p.Count = 3) Then
            Dim target As List(Of String) = engine.Synonym(If(p.Count = 3, p(0), Nothing), p(p.Count - 1))
            If target IsNot Nothing Then
                Dim r As String = ChainSql(target, False)
                Referenced.Add(If(r.Contains("].["), r.Substring(0, r.IndexOf("].[") + 1), "[main]"))
                Return r
            End If
            If p.Count = 1 Then Referenced.Add("[main]")
        End If
        If p.Count = 3 Then
            Dim schema As String = engine.DbRef(p(0), CreatingDb)
            If tablePos Then Referenced.Add(schema)
            Return schema & "." & Bracket(p(2))
        End If
        If p.Count = 1 Then Return If(bareSingle AndAlso Not p(0).StartsWith("#"), p(0), Bracket(p(0)))
        Return String.Join(".", p.Select(Function(x) If(x = "*", x, Bracket(x))))
    End Function

    Public Function Tr(t As List(Of Token)) As String
        Return Tr(t, 0, t.Count)
    End Function

    Public Function Tr(t As List(Of Token), s As Integer, e As Integer) As String
        Dim items As New List(Of Item)
        Dim limit As String = Nothing
        Dim i As Integer = s
        While i < e
            Dim tok As Token = t(i)
            Select Case tok.Kind
                Case TK.Op
                    If tok.Text = "(" Then
                        Dim j As Integer = Match(t, i)
                        items.Add(New Item("(" & Tr(t, i + 1, j) & ")", Operand))
                        i = j + 1 : Continue While
                    End If
                    Select Case tok.Text
                        Case "+", "-", "*", "/", "%" : items.Add(New Item(tok.Text, Arith))
                        Case "!<" : items.Add(New Item(">=", Boundary))
                        Case "!>" : items.Add(New Item("<=", Boundary))
                        Case Else : items.Add(New Item(tok.Text, Boundary))
                    End Select
                Case TK.Str
                    items.Add(New Item(Quote(tok.Text), Operand))
                Case TK.Num
                    items.Add(New Item(tok.Text, Operand))
                Case TK.Var
                    items.Add(New Item(VarSql(tok.Text), Operand))
                Case Else
                    Dim up As String = tok.Up
                    Dim nextIsParen As Boolean = i + 1 < e AndAlso t(i + 1).IsOp("(")
                    If up = "TOP" AndAlso items.Count > 0 AndAlso {"SELECT", "DISTINCT", "ALL"}.Contains(items(items.Count - 1).Text.ToUpperInvariant()) Then
                        Dim expr As String
                        If nextIsParen Then
                            Dim j As Integer = Match(t, i + 1)
                            expr = Tr(t, i + 2, j) : i = j + 1
                        Else
                            expr = Tr(t, i + 1, i + 2) : i += 2
                        End If
                        ' With PERCENT the stub drops the limit entirely and returns every row,
                        ' unlike SQL Server, which returns that percentage of the rows.
                        If i < e AndAlso t(i).Kw("PERCENT") Then
                            i += 1
                        Else
                            limit = expr
                        End If
                        ' WITH TIES is skipped, so the LIMIT stops at exactly n rows, unlike SQL
                        ' Server, which also returns the rows that tie with the last one on the
                        ' ORDER BY columns.
                        If i + 1 < e AndAlso t(i).Kw("WITH") AndAlso t(i + 1).Kw("TIES") Then i += 2
                        Continue While
                    End If
                    If tok.Kind = TK.Ident AndAlso nextIsParen AndAlso (Not Keywords.Contains(up) OrElse up = "LEFT" OrElse up = "RIGHT") Then
                        Dim j As Integer = Match(t, i + 1)
                        items.Add(New Item(FunctionSql(up, tok.Text, t, i + 2, j), Operand))
                        i = j + 1 : Continue While
                    End If
                    If tok.Kind = TK.Ident AndAlso Keywords.Contains(up) Then
                        items.Add(New Item(tok.Text, Boundary))
                    ElseIf tok.Kind = TK.Ident AndAlso up = "CURRENT_TIMESTAMP" Then
                        items.Add(New Item("getdate()", Operand))
                    ElseIf tok.Kind = TK.Ident AndAlso (up = "CLUSTERED" OrElse up = "NONCLUSTERED") Then
                        ' SQL Server storage words: nothing in SQLite
                    Else
                        Dim parts As New List(Of String)
                        Dim j As Integer = ReadChain(t, i, parts)
                        Dim tablePos As Boolean = items.Count > 0 AndAlso items(items.Count - 1).Kind = Boundary AndAlso
                            {"FROM", "JOIN", "INTO", "UPDATE", "TABLE"}.Contains(items(items.Count - 1).Text.ToUpperInvariant())
                        items.Add(New Item(ChainSql(parts, tok.Kind = TK.Ident, tablePos), Operand))
                        i = j : Continue While
                    End If
            End Select
            i += 1
        End While

        ' "+" joins strings in T-SQL: each run of operands and arithmetic with a "+" becomes tsql_add(...).
        Dim out As New StringBuilder()
        Dim k As Integer = 0
        While k < items.Count
            If items(k).Kind = Boundary Then
                out.Append(items(k).Text).Append(" "c) : k += 1 : Continue While
            End If
            Dim st As Integer = k
            Dim prevOperand As Boolean = False
            While k < items.Count AndAlso items(k).Kind <> Boundary
                If items(k).Kind = Operand AndAlso prevOperand Then Exit While
                prevOperand = (items(k).Kind = Operand)
                k += 1
            End While
            out.Append(RunSql(items, st, k)).Append(" "c)
        End While
        If limit IsNot Nothing Then out.Append("LIMIT ").Append(limit)
        Return out.ToString().TrimEnd()
    End Function

    Private Function RunSql(items As List(Of Item), s As Integer, e As Integer) As String
        Dim hasPlus As Boolean = False
        For k As Integer = s To e - 1
            If items(k).Kind = Arith AndAlso items(k).Text = "+" AndAlso k > s AndAlso items(k - 1).Kind = Operand Then hasPlus = True
        Next
        If Not hasPlus Then Return String.Join(" ", items.Skip(s).Take(e - s).Select(Function(x) x.Text))
        Dim terms As New List(Of String)
        Dim ops As New List(Of String)
        Dim cur As New StringBuilder()
        Dim lastOperand As Boolean = False
        For k As Integer = s To e - 1
            Dim it As Item = items(k)
            If it.Kind = Arith AndAlso (it.Text = "+" OrElse it.Text = "-") AndAlso lastOperand Then
                terms.Add(cur.ToString()) : ops.Add(it.Text) : cur.Clear() : lastOperand = False
            Else
                cur.Append(" ").Append(it.Text) : lastOperand = (it.Kind = Operand)
            End If
        Next
        terms.Add(cur.ToString())
        Dim acc As String = terms(0).Trim()
        For k As Integer = 0 To ops.Count - 1
            acc = If(ops(k) = "+", "tsql_add(" & acc & ", " & terms(k + 1).Trim() & ")", "(" & acc & " - " & terms(k + 1).Trim() & ")")
        Next
        Return acc & " COLLATE TSQL"
    End Function

    Private Function VarSql(v As String) As String
        Select Case v.ToUpperInvariant()
            Case "@@IDENTITY" : Return "last_insert_rowid()"
            Case "@@ROWCOUNT" : Return "@__rowcount"
            ' @@ERROR is always 0 in this stub, unlike SQL Server, where it holds the error number
            ' of the previous statement.
            Case "@@ERROR" : Return "0"
            Case "@@VERSION" : Return "'SQL Server stand-in on SQLite'"
        End Select
        ' Any other @@ name raises error 137 here, including ones SQL Server defines, such as
        ' @@TRANCOUNT or @@SPID.
        If v.StartsWith("@@") Then Throw New TsqlException(137, "Must declare the scalar variable """ & v & """.")
        Return v.ToLowerInvariant()
    End Function

    Private Function FunctionSql(up As String, name As String, t As List(Of Token), s As Integer, e As Integer) As String
        Select Case up
            Case "CAST"
                For k As Integer = s To e - 1
                    If t(k).IsOp("(") Then k = Match(t, k) : Continue For
                    If t(k).Kw("AS") Then Return "tsql_convert(" & Quote(TypeText(t, k + 1, e)) & ", " & Tr(t, s, k) & ")"
                Next
                Throw New TsqlException(102, "Incorrect syntax near 'CAST'.")
            Case "CONVERT"
                Dim a As List(Of Integer()) = SplitCommas(t, s, e)
                Dim r As String = "tsql_convert(" & Quote(TypeText(t, a(0)(0), a(0)(1))) & ", " & Tr(t, a(1)(0), a(1)(1))
                If a.Count > 2 Then r &= ", " & Tr(t, a(2)(0), a(2)(1))
                Return r & ")"
            Case "DATEADD", "DATEDIFF", "DATEPART", "DATENAME"
                Dim a As List(Of Integer()) = SplitCommas(t, s, e)
                Dim r As String = up.ToLowerInvariant() & "(" & Quote(TypeText(t, a(0)(0), a(0)(1)))
                For k As Integer = 1 To a.Count - 1
                    r &= ", " & Tr(t, a(k)(0), a(k)(1))
                Next
                Return r & ")"
            Case "ISNULL" : Return "ifnull(" & Tr(t, s, e) & ")"
            Case "LEFT" : Return "tsql_left(" & Tr(t, s, e) & ")"
            Case "RIGHT" : Return "tsql_right(" & Tr(t, s, e) & ")"
            Case "SUBSTRING" : Return "substr(" & Tr(t, s, e) & ")"
            ' IDENT_CURRENT ignores its table argument and returns the connection's last inserted
            ' rowid, unlike SQL Server, which returns the last identity value made for the named
            ' table by any session.
            Case "SCOPE_IDENTITY", "IDENT_CURRENT" : Return "last_insert_rowid()"
            Case "GETDATE", "SYSDATETIME", "CURRENT_TIMESTAMP" : Return "getdate()"
            Case "LTRIM", "RTRIM", "UPPER", "LOWER", "REPLACE" : Return name & "(" & Tr(t, s, e) & ") COLLATE TSQL"
        End Select
        Return name & "(" & Tr(t, s, e) & ")"
    End Function

    ' CREATE TABLE name (columns...): SQLite statements for the table and the triggers that store
    ' each typed column in its one canonical form (dates as 'yyyy-MM-dd HH:mm:ss.fff', ints, decimals rounded).
    Public Function CreateTable(t As List(Of Token)) As List(Of String)
        Dim parts As New List(Of String)
        Dim i As Integer = ReadChain(t, 2, parts)
        CreatingDb = True
        Dim nameSql As String = ChainSql(parts, False)
        CreatingDb = False
        Dim table As String = parts(parts.Count - 1)
        Dim schema As String = If(nameSql.Contains("."), nameSql.Substring(0, nameSql.LastIndexOf("."c) + 1), "")
        If i >= t.Count OrElse Not t(i).IsOp("(") Then Throw New TsqlException(102, "Incorrect syntax near '" & table & "'.")
        Dim close As Integer = Match(t, i)
        Dim defs As List(Of Integer()) = SplitCommas(t, i + 1, close)

        Dim identity As String = Nothing
        Dim seed As String = "1"
        For Each d As Integer() In defs
            For k As Integer = d(0) To d(1) - 1
                If t(k).Kw("IDENTITY") Then
                    identity = t(d(0)).Text
                    ' Only the seed is read and any increment is ignored, so IDENTITY(1,5) still
                    ' steps by one through AUTOINCREMENT, unlike SQL Server, which steps by the
                    ' given increment.
                    If k + 1 < d(1) AndAlso t(k + 1).IsOp("(") Then seed = t(k + 2).Text
                End If
            Next
        Next

        Dim cols As New List(Of String)
        Dim norm As New List(Of String)
        For Each d As Integer() In defs
            Dim first As Token = t(d(0))
            Dim up As String = first.Up
            If {"CONSTRAINT", "PRIMARY", "UNIQUE", "FOREIGN", "CHECK", "INDEX"}.Contains(up) Then
                Dim toks As List(Of Token) = StripStorage(t.GetRange(d(0), d(1) - d(0)))
                Dim pk As Integer = toks.FindIndex(Function(x) x.Kw("PRIMARY"))
                If pk >= 0 AndAlso identity IsNot Nothing Then
                    Dim keyCols As List(Of Token) = toks.Skip(pk + 2).Where(Function(x) x.IsName AndAlso Not {"ASC", "DESC", "CLUSTERED", "NONCLUSTERED"}.Contains(x.Up)).ToList()
                    If keyCols.Count = 1 AndAlso keyCols(0).Text.Equals(identity, StringComparison.OrdinalIgnoreCase) Then Continue For
                    toks(pk) = New Token(TK.Ident, "UNIQUE") : toks.RemoveAt(pk + 1)
                End If
                ' An inline INDEX definition is dropped, so no index is built, unlike SQL Server,
                ' which creates it along with the table.
                If toks(0).Kw("INDEX") Then Continue For
                cols.Add(Tr(toks))
                Continue For
            End If
            Dim colName As String = first.Text
            Dim k2 As Integer = d(0) + 1
            Dim typeEnd As Integer = k2 + 1
            If typeEnd < d(1) AndAlso t(typeEnd).IsOp("(") Then typeEnd = Match(t, typeEnd) + 1
            Dim type As String = TypeText(t, k2, typeEnd)
            Dim family As String = TypeFamily(type)
            Dim sb As New StringBuilder(Bracket(colName))
            If colName.Equals(identity, StringComparison.OrdinalIgnoreCase) Then
                sb.Append(" INTEGER PRIMARY KEY AUTOINCREMENT")
            Else
                sb.Append(" ").Append(type.Replace("(max)", ""))
                If family = "text" Then sb.Append(" COLLATE TSQL")
                If family = "date" Then sb.Append(" COLLATE TSQLDT")
                If family = "date" OrElse family = "num" Then norm.Add(Bracket(colName) & " = tsql_convert(" & Quote(type) & ", " & Bracket(colName) & ")")
            End If
            Dim k As Integer = typeEnd
            While k < d(1)
                Dim w As Token = t(k)
                If w.Kw("IDENTITY") Then
                    k += 1
                    If k < d(1) AndAlso t(k).IsOp("(") Then k = Match(t, k) + 1
                    Continue While
                ElseIf w.Kw("NOT") AndAlso k + 1 < d(1) AndAlso t(k + 1).Kw("NULL") Then
                    sb.Append(" NOT NULL") : k += 2 : Continue While
                ElseIf w.Kw("DEFAULT") Then
                    Dim de As Integer = k + 2
                    If t(k + 1).IsOp("(") Then
                        de = Match(t, k + 1) + 1
                    ElseIf t(k + 1).IsOp("-") Then
                        de = k + 3
                    ElseIf de < d(1) AndAlso t(de).IsOp("(") Then
                        de = Match(t, de) + 1
                    End If
                    sb.Append(" DEFAULT (").Append(Tr(t, k + 1, de)).Append(")")
                    k = de : Continue While
                ElseIf w.Kw("PRIMARY") Then
                    If Not colName.Equals(identity, StringComparison.OrdinalIgnoreCase) Then sb.Append(If(identity Is Nothing, " PRIMARY KEY", " UNIQUE"))
                    k += 2 : Continue While
                ElseIf w.Kw("UNIQUE") Then
                    sb.Append(" UNIQUE")
                ElseIf w.Kw("CHECK") Then
                    Dim ce As Integer = Match(t, k + 1)
                    sb.Append(" CHECK ").Append(Tr(t, k + 1, ce + 1))
                    k = ce + 1 : Continue While
                ElseIf w.Kw("REFERENCES") Then
                    ' A column's REFERENCES clause is skipped, so no foreign key is kept and
                    ' values are never checked against the referenced table, unlike SQL Server,
                    ' which enforces it.
                    k += 2
                    If k < d(1) AndAlso t(k).IsOp(".") Then k += 2
                    If k < d(1) AndAlso t(k).IsOp("(") Then k = Match(t, k) + 1
                    Continue While
                ElseIf w.Kw("CONSTRAINT") OrElse w.Kw("COLLATE") Then
                    k += 2 : Continue While
                End If
                k += 1
            End While
            cols.Add(sb.ToString())
        Next

        Dim r As New List(Of String)
        r.Add("CREATE TABLE " & nameSql & " (" & String.Join(", ", cols) & ")")
        If identity IsNot Nothing AndAlso seed <> "1" Then
            r.Add("INSERT INTO " & schema & "sqlite_sequence (name, seq) VALUES (" & Quote(table) & ", " & (CLng(seed) - 1) & ")")
        End If
        If norm.Count > 0 Then
            Dim body As String = " ON " & Bracket(table) & " BEGIN UPDATE " & Bracket(table) & " SET " & String.Join(", ", norm) & " WHERE rowid = NEW.rowid; END"
            r.Add("CREATE TRIGGER " & schema & Bracket("tsql_ins_" & table) & " AFTER INSERT" & body)
            r.Add("CREATE TRIGGER " & schema & Bracket("tsql_upd_" & table) & " AFTER UPDATE" & body)
        End If
        Return r
    End Function

    ' Drops SQL Server storage clauses: CLUSTERED, WITH (PAD_INDEX = ...), ON [PRIMARY], TEXTIMAGE_ON [PRIMARY].
    Public Function StripStorage(toks As List(Of Token)) As List(Of Token)
        Dim r As New List(Of Token)
        Dim k As Integer = 0
        While k < toks.Count
            If toks(k).Kw("WITH") AndAlso k + 1 < toks.Count AndAlso toks(k + 1).IsOp("(") Then
                k = Match(toks, k + 1) + 1 : Continue While
            End If
            If (toks(k).Kw("ON") OrElse toks(k).Kw("TEXTIMAGE_ON")) AndAlso k + 2 >= toks.Count AndAlso k + 1 < toks.Count AndAlso toks(k + 1).Kind = TK.QIdent Then
                k += 2 : Continue While
            End If
            If toks(k).Kw("TEXTIMAGE_ON") Then k += 2 : Continue While
            r.Add(toks(k)) : k += 1
        End While
        Return r
    End Function
End Class
