' Part of the SQL Server stand-in (not a SQL Server): the T-SQL functions, collations and conversions
' registered on each SQLite connection. Dates are stored as text 'yyyy-MM-dd HH:mm:ss.fff' (1/300 s steps).

Public Module Functions
    Private ReadOnly Inv As CultureInfo = CultureInfo.InvariantCulture
    Private ReadOnly LikeCache As New Concurrent.ConcurrentDictionary(Of String, Regex)
    Private ReadOnly Day0 As New DateTime(1900, 1, 1)

    Public Sub Register(c As SqliteConnection)
        ' Compares by ordinal character codes after folding case, so punctuation and accented
        ' letters sort by code value, unlike SQL Server's collations, which order text by language
        ' rules.
        c.CreateCollation("TSQL", Function(a As String, b As String) String.Compare(a.TrimEnd(" "c), b.TrimEnd(" "c), StringComparison.OrdinalIgnoreCase))
        c.CreateCollation("TSQLDT", AddressOf CompareDates)
        c.CreateFunction("like", Function(p As Object, v As Object) Safe(Function() SqlLike(p, v, Nothing)))
        c.CreateFunction("like", Function(p As Object, v As Object, e As Object) Safe(Function() SqlLike(p, v, e)))
        c.CreateFunction(Of Object)("charindex", New Func(Of Object(), Object)(Function(a) Safe(Function() CharIndex(a))))
        c.CreateFunction("len", Function(a As Object) If(Nz(a) Is Nothing, Nothing, CObj(CLng(ToText(a).TrimEnd(" "c).Length))))
        c.CreateFunction(Of Object)("getdate", New Func(Of Object)(Function() Canonical(DateTime.Now)))
        c.CreateFunction(Of Object)("getutcdate", New Func(Of Object)(Function() Canonical(DateTime.UtcNow)))
        c.CreateFunction("dateadd", Function(p As Object, n As Object, d As Object) Safe(Function() DateAdd(CStr(p), Nz(n), Nz(d))))
        c.CreateFunction("datediff", Function(p As Object, a As Object, b As Object) Safe(Function() DateDiff(CStr(p), Nz(a), Nz(b))))
        c.CreateFunction("datepart", Function(p As Object, d As Object) Safe(Function() DatePart(CStr(p), Nz(d))))
        c.CreateFunction("year", Function(d As Object) Safe(Function() DatePart("year", Nz(d))))
        c.CreateFunction("month", Function(d As Object) Safe(Function() DatePart("month", Nz(d))))
        c.CreateFunction("day", Function(d As Object) Safe(Function() DatePart("day", Nz(d))))
        c.CreateFunction(Of Object)("tsql_convert", New Func(Of Object(), Object)(Function(a) Safe(Function() Convert(CStr(a(0)), Nz(a(1)), If(a.Length > 2, Nz(a(2)), Nothing)))))
        c.CreateFunction("tsql_add", Function(a As Object, b As Object) Safe(Function() Add(Nz(a), Nz(b))))
        c.CreateFunction("tsql_left", Function(s As Object, n As Object) Safe(Function() Part(Nz(s), Nz(n), True)))
        c.CreateFunction("tsql_right", Function(s As Object, n As Object) Safe(Function() Part(Nz(s), Nz(n), False)))
        c.CreateFunction("upper", Function(s As Object) If(Nz(s) Is Nothing, Nothing, CObj(ToText(s).ToUpperInvariant())))
        c.CreateFunction("lower", Function(s As Object) If(Nz(s) Is Nothing, Nothing, CObj(ToText(s).ToLowerInvariant())))
        ' A NULL search or replacement string returns the input unchanged in this stub, while SQL
        ' Server's REPLACE returns NULL when any argument is NULL.
        c.CreateFunction("replace", Function(s As Object, f As Object, r As Object) _
            If(Nz(s) Is Nothing OrElse Nz(f) Is Nothing OrElse Nz(r) Is Nothing OrElse ToText(f) = "", Nz(s),
               CObj(Regex.Replace(ToText(s), Regex.Escape(ToText(f)), ToText(r).Replace("$", "$$"), RegexOptions.IgnoreCase))))
    End Sub

    ' Errors leave SQLite as text; "#number " carries the SQL Server error number through it.
    Private Function Safe(f As Func(Of Object)) As Object
        Try
            Return f()
        Catch ex As TsqlException
            Throw New Exception("#" & ex.Number & " " & ex.Message)
        End Try
    End Function

    Private Function Nz(v As Object) As Object
        Return If(TypeOf v Is DBNull, Nothing, v)
    End Function

    ' A .NET parameter value as SQLite stores it.
    Public Function ToSqlite(v As Object) As Object
        If v Is Nothing OrElse TypeOf v Is DBNull Then Return Nothing
        If TypeOf v Is String OrElse TypeOf v Is Byte() Then Return v
        If TypeOf v Is Boolean Then Return If(CBool(v), 1L, 0L)
        If TypeOf v Is DateTime Then Return Canonical(CDate(v))
        If TypeOf v Is Double OrElse TypeOf v Is Single OrElse TypeOf v Is Decimal Then Return CDbl(v)
        If TypeOf v Is Integer OrElse TypeOf v Is Long OrElse TypeOf v Is Short OrElse TypeOf v Is Byte Then Return CLng(v)
        Return v.ToString()
    End Function

    ' A stored value as the .NET value of its result column.
    Public Function ToColumn(c As ColInfo, v As Object) As Object
        If v Is Nothing Then Return Nothing
        Select Case c.Kind
            Case ColKind.Str
                Dim s As String = If(TypeOf v Is Byte(), "0x" & BitConverter.ToString(DirectCast(v, Byte())).Replace("-", ""), ToText(v))
                Return If(c.PadTo > 0, s.PadRight(c.PadTo), s)
            Case ColKind.Int : Return CInt(ToLong(v, "int"))
            Case ColKind.BigInt : Return ToLong(v, "bigint")
            Case ColKind.SmallInt : Return CShort(ToLong(v, "smallint"))
            Case ColKind.TinyInt : Return CByte(ToLong(v, "tinyint"))
            Case ColKind.Bit : Return ToLong(v, "bit") <> 0
            Case ColKind.Float : Return ToDouble(v)
            Case ColKind.Real : Return CSng(ToDouble(v))
            Case ColKind.Decimal : Return Math.Round(ToDecimal(v), c.Scale)
            Case Else : Return ToDate(v, Nothing)
        End Select
    End Function

    Public Function ToText(v As Object) As String
        v = Nz(v)
        If v Is Nothing Then Return Nothing
        If TypeOf v Is Double Then Return CDbl(v).ToString("R", Inv)
        If TypeOf v Is Byte() Then Return Encoding.Unicode.GetString(DirectCast(v, Byte()))
        Return System.Convert.ToString(v, Inv)
    End Function

    ' ---- numbers ----

    Private Function ToLong(v As Object, type As String) As Long
        Dim r As Long
        If TypeOf v Is Long Then
            r = CLng(v)
        ElseIf TypeOf v Is Double Then
            r = CLng(Math.Truncate(CDbl(v)))
        Else
            Dim s As String = ToText(v).Trim()
            If type = "bit" AndAlso s.Equals("true", StringComparison.OrdinalIgnoreCase) Then Return 1
            If type = "bit" AndAlso s.Equals("false", StringComparison.OrdinalIgnoreCase) Then Return 0
            If s = "" Then Return 0
            If Not Long.TryParse(s, NumberStyles.AllowLeadingSign, Inv, r) Then
                Dim d As Double
                If type = "bit" AndAlso Double.TryParse(s, NumberStyles.Float, Inv, d) Then Return If(d <> 0, 1, 0)
                Throw New TsqlException(245, "Conversion failed when converting the varchar value '" & s & "' to data type " & type & ".")
            End If
        End If
        Select Case type
            Case "bit" : Return If(r <> 0, 1, 0)
            Case "int" : If r > Integer.MaxValue OrElse r < Integer.MinValue Then Throw Overflow(type)
            Case "smallint" : If r > Short.MaxValue OrElse r < Short.MinValue Then Throw Overflow(type)
            Case "tinyint" : If r > Byte.MaxValue OrElse r < Byte.MinValue Then Throw Overflow(type)
        End Select
        Return r
    End Function

    Private Function Overflow(type As String) As TsqlException
        Return New TsqlException(8115, "Arithmetic overflow error converting expression to data type " & type & ".")
    End Function

    Private Function ToDouble(v As Object) As Double
        If TypeOf v Is Long OrElse TypeOf v Is Double Then Return CDbl(v)
        Dim d As Double
        Dim s As String = ToText(v).Trim()
        If s = "" Then Return 0
        If Not Double.TryParse(s, NumberStyles.Float, Inv, d) Then Throw New TsqlException(8114, "Error converting data type varchar to float.")
        Return d
    End Function

    Private Function ToDecimal(v As Object) As Decimal
        If TypeOf v Is Long Then Return CDec(CLng(v))
        If TypeOf v Is Double Then Return CDec(CDbl(v))
        Dim d As Decimal
        If Not Decimal.TryParse(ToText(v).Trim(), NumberStyles.Float, Inv, d) Then Throw New TsqlException(8114, "Error converting data type varchar to numeric.")
        Return d
    End Function

    ' T-SQL "+": joins two strings; with a number on one side the string is read as a number (or a date plus days).
    Private Function Add(a As Object, b As Object) As Object
        If a Is Nothing OrElse b Is Nothing Then Return Nothing
        Dim sa As Boolean = TypeOf a Is String, sb As Boolean = TypeOf b Is String
        If sa AndAlso sb Then Return CStr(a) & CStr(b)
        If sa AndAlso IsCanonical(CStr(a)) Then Return Canonical(ToDate(a, Nothing).AddDays(ToDouble(b)))
        If sb AndAlso IsCanonical(CStr(b)) Then Return Canonical(ToDate(b, Nothing).AddDays(ToDouble(a)))
        If sa Then a = If(TypeOf b Is Long, CObj(ToLong(a, "int")), ToDouble(a))
        If sb Then b = If(TypeOf a Is Long, CObj(ToLong(b, "int")), ToDouble(b))
        If TypeOf a Is Long AndAlso TypeOf b Is Long Then Return CLng(a) + CLng(b)
        ' Two integers are added as Long, so an int sum past 2147483647 goes through here, unlike
        ' SQL Server, which raises an arithmetic overflow for int operands.
        Return CDbl(a) + CDbl(b)
    End Function

    Private Function Part(s As Object, n As Object, left As Boolean) As Object
        If s Is Nothing OrElse n Is Nothing Then Return Nothing
        Dim t As String = ToText(s)
        ' A negative length is clamped to zero and gives an empty string, unlike SQL Server, where
        ' LEFT or RIGHT with a negative length raises an invalid length error.
        Dim k As Integer = CInt(Math.Max(0, Math.Min(t.Length, ToLong(n, "int"))))
        Return If(left, t.Substring(0, k), t.Substring(t.Length - k))
    End Function

    ' ---- text ----

    Private Function CharIndex(a As Object()) As Object
        Dim f As Object = Nz(a(0)), s As Object = Nz(a(1))
        If f Is Nothing OrElse s Is Nothing Then Return Nothing
        Dim find As String = ToText(f), text As String = ToText(s)
        Dim start As Integer = If(a.Length > 2 AndAlso Nz(a(2)) IsNot Nothing, CInt(ToLong(a(2), "int")), 1)
        If start < 1 Then start = 1
        If find = "" OrElse start > text.Length Then Return 0L
        Return CLng(text.IndexOf(find, start - 1, StringComparison.OrdinalIgnoreCase) + 1)
    End Function

    ' LIKE with %, _, [set] and [^set], ignoring case as SQL Server's default collation does.
    Private Function SqlLike(p As Object, v As Object, esc As Object) As Object
        p = Nz(p) : v = Nz(v)
        If p Is Nothing OrElse v Is Nothing Then Return Nothing
        Dim pattern As String = ToText(p)
        Dim e As String = If(Nz(esc) Is Nothing, "", ToText(esc))
        Dim rx As Regex = LikeCache.GetOrAdd(pattern & ChrW(0) & e, Function(key)
            Dim sb As New StringBuilder("^")
            Dim i As Integer = 0
            While i < pattern.Length
                Dim ch As Char = pattern(i)
                If e <> "" AndAlso ch = e(0) AndAlso i + 1 < pattern.Length Then
                    sb.Append(Regex.Escape(pattern(i + 1).ToString())) : i += 2 : Continue While
                End If
                Dim close As Integer = If(ch = "["c, pattern.IndexOf("]"c, i + 1), -1)
                If ch = "%"c Then
                    sb.Append(".*")
                ElseIf ch = "_"c Then
                    sb.Append(".")
                ElseIf close > i + 1 Then
                    Dim body As String = pattern.Substring(i + 1, close - i - 1)
                    Dim neg As Boolean = body.StartsWith("^")
                    If neg Then body = body.Substring(1)
                    sb.Append("[").Append(If(neg, "^", "")).Append(body.Replace("\", "\\").Replace("[", "\[")).Append("]")
                    i = close
                Else
                    sb.Append(Regex.Escape(ch.ToString()))
                End If
                i += 1
            End While
            Return New Regex(sb.Append("$").ToString(), RegexOptions.IgnoreCase Or RegexOptions.Singleline Or RegexOptions.CultureInvariant)
        End Function)
        Return If(rx.IsMatch(ToText(v)), 1L, 0L)
    End Function

    ' ---- dates ----

    Public Function IsCanonical(s As String) As Boolean
        Return s.Length = 23 AndAlso s(4) = "-"c AndAlso s(7) = "-"c AndAlso s(10) = " "c AndAlso s(13) = ":"c AndAlso s(19) = "."c AndAlso Char.IsDigit(s(0))
    End Function

    ' The stored form of a date: SQL Server's datetime keeps 1/300 s, shown as .000/.003/.007.
    Public Function Canonical(d As DateTime) As String
        Dim t300 As Long = CLng(Math.Round(d.TimeOfDay.Ticks / 10000.0 * 0.3, MidpointRounding.AwayFromZero))
        Dim ms As Long = CLng(Math.Round(t300 * 10 / 3.0, MidpointRounding.AwayFromZero))
        Return d.Date.AddMilliseconds(ms).ToString("yyyy-MM-dd HH:mm:ss.fff", Inv)
    End Function

    Private ReadOnly IsoFormats As String() = {"yyyy-MM-dd HH:mm:ss.FFFFFFF", "yyyy-MM-dd HH:mm:ss", "yyyy-MM-dd HH:mm", "yyyy-MM-dd",
        "yyyy-MM-ddTHH:mm:ss.FFFFFFF", "yyyy-MM-ddTHH:mm:ss", "yyyyMMdd", "yyyyMMdd HH:mm:ss", "yyyyMMdd HH:mm", "yyyy/MM/dd", "yyyy/MM/dd HH:mm:ss"}
    Private ReadOnly DayFirst As String() = {"d/M/yyyy", "d/M/yyyy H:mm:ss", "d/M/yyyy H:mm", "d.M.yyyy", "d-M-yyyy", "d/M/yy", "d.M.yy", "d-M-yy"}

    Private Function TryDate(s As String, style As Object, ByRef d As DateTime) As Boolean
        s = s.Trim()
        If s = "" Then d = Day0 : Return True
        If DateTime.TryParseExact(s, IsoFormats, Inv, DateTimeStyles.AllowWhiteSpaces, d) Then Return True
        Dim st As Long = If(style Is Nothing, 0, CLng(style))
        If {3L, 4L, 5L, 103L, 104L, 105L}.Contains(st) AndAlso DateTime.TryParseExact(s, DayFirst, Inv, DateTimeStyles.AllowWhiteSpaces, d) Then Return True
        Return DateTime.TryParse(s, Inv, DateTimeStyles.AllowWhiteSpaces, d)
    End Function

    Public Function ToDate(v As Object, style As Object) As DateTime
        If TypeOf v Is Long OrElse TypeOf v Is Double Then Return Day0.AddDays(CDbl(v))
        Dim s As String = ToText(v)
        Dim d As DateTime
        If IsCanonical(s) AndAlso DateTime.TryParseExact(s, "yyyy-MM-dd HH:mm:ss.fff", Inv, DateTimeStyles.None, d) Then Return d
        If TryDate(s, style, d) Then Return d
        Throw New TsqlException(241, "Conversion failed when converting date and/or time from character string.")
    End Function

    ' Collation of datetime columns: compares as dates, so '2024-01-02' equals '2024-01-02 00:00:00.000'.
    Private Function CompareDates(a As String, b As String) As Integer
        If IsCanonical(a) AndAlso IsCanonical(b) Then Return String.CompareOrdinal(a, b)
        Dim da As DateTime, db As DateTime
        If TryDate(a, Nothing, da) AndAlso TryDate(b, Nothing, db) Then Return DateTime.Compare(da, db)
        Return String.CompareOrdinal(a, b)
    End Function

    Private Function PartName(p As String) As String
        Select Case p.Trim().Trim("'"c).ToLowerInvariant()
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
        End Select
        ' Datepart names such as microsecond, nanosecond and iso_week end here with error 155,
        ' though SQL Server accepts them.
        Throw New TsqlException(155, "'" & p & "' is not a recognized datepart option.")
    End Function

    Private Function DateAdd(p As String, n As Object, d As Object) As Object
        If n Is Nothing OrElse d Is Nothing Then Return Nothing
        Dim x As DateTime = ToDate(d, Nothing)
        Dim k As Long = ToLong(n, "int")
        Select Case PartName(p)
            Case "year" : x = x.AddYears(CInt(k))
            Case "quarter" : x = x.AddMonths(CInt(k * 3))
            Case "month" : x = x.AddMonths(CInt(k))
            Case "week" : x = x.AddDays(k * 7)
            Case "hour" : x = x.AddHours(k)
            Case "minute" : x = x.AddMinutes(k)
            Case "second" : x = x.AddSeconds(k)
            Case "millisecond" : x = x.AddMilliseconds(k)
            Case Else : x = x.AddDays(k)
        End Select
        Return Canonical(x)
    End Function

    ' DATEDIFF counts the boundaries crossed: DATEDIFF(year, '2023-12-31', '2024-01-01') = 1.
    Private Function DateDiff(p As String, a As Object, b As Object) As Object
        If a Is Nothing OrElse b Is Nothing Then Return Nothing
        Dim x As DateTime = ToDate(a, Nothing), y As DateTime = ToDate(b, Nothing)
        Select Case PartName(p)
            Case "year" : Return CLng(y.Year - x.Year)
            Case "quarter" : Return CLng((y.Year * 4 + (y.Month - 1) \ 3) - (x.Year * 4 + (x.Month - 1) \ 3))
            Case "month" : Return CLng((y.Year * 12 + y.Month) - (x.Year * 12 + x.Month))
            Case "week"
                Dim sunday As New DateTime(1899, 12, 31)
                Return CLng(Math.Floor((y.Date - sunday).TotalDays / 7) - Math.Floor((x.Date - sunday).TotalDays / 7))
            Case "hour" : Return y.Ticks \ TimeSpan.TicksPerHour - x.Ticks \ TimeSpan.TicksPerHour
            Case "minute" : Return y.Ticks \ TimeSpan.TicksPerMinute - x.Ticks \ TimeSpan.TicksPerMinute
            Case "second" : Return y.Ticks \ TimeSpan.TicksPerSecond - x.Ticks \ TimeSpan.TicksPerSecond
            ' Results come back as Long with no range check, while SQL Server's DATEDIFF returns
            ' int and fails with an overflow error once a count passes the int range, as a
            ' millisecond count does after about 24.8 days.
            Case "millisecond" : Return y.Ticks \ TimeSpan.TicksPerMillisecond - x.Ticks \ TimeSpan.TicksPerMillisecond
            Case Else : Return CLng((y.Date - x.Date).TotalDays)
        End Select
    End Function

    Private Function DatePart(p As String, d As Object) As Object
        If d Is Nothing Then Return Nothing
        Dim x As DateTime = ToDate(d, Nothing)
        Select Case PartName(p)
            Case "year" : Return CLng(x.Year)
            Case "quarter" : Return CLng((x.Month - 1) \ 3 + 1)
            Case "month" : Return CLng(x.Month)
            Case "dayofyear" : Return CLng(x.DayOfYear)
            ' Week and weekday always count Sunday as the first day, as SQL Server does only under
            ' SET DATEFIRST 7; SQL Server itself follows the session's DATEFIRST setting.
            Case "week" : Return CLng((x.DayOfYear + CInt(New DateTime(x.Year, 1, 1).DayOfWeek) - 1) \ 7 + 1)
            Case "weekday" : Return CLng(x.DayOfWeek) + 1
            Case "hour" : Return CLng(x.Hour)
            Case "minute" : Return CLng(x.Minute)
            Case "second" : Return CLng(x.Second)
            Case "millisecond" : Return CLng(x.Millisecond)
            Case Else : Return CLng(x.Day)
        End Select
    End Function

    ' ---- CONVERT / CAST ----

    Private Function FormatDate(d As DateTime, style As Long) As String
        Dim h12 As String = (If(d.Hour Mod 12 = 0, 12, d.Hour Mod 12)).ToString().PadLeft(2)
        Dim ampm As String = If(d.Hour < 12, "AM", "PM")
        Select Case style
            Case 0, 100 : Return d.ToString("MMM", Inv) & " " & d.Day.ToString().PadLeft(2) & " " & d.ToString("yyyy", Inv) & " " & h12 & ":" & d.ToString("mm", Inv) & ampm
            Case 9, 109 : Return d.ToString("MMM", Inv) & " " & d.Day.ToString().PadLeft(2) & " " & d.ToString("yyyy", Inv) & " " & h12 & d.ToString(":mm:ss:fff", Inv) & ampm
        End Select
        Dim f As String
        Select Case style
            Case 1 : f = "MM/dd/yy"
            Case 101 : f = "MM/dd/yyyy"
            Case 2 : f = "yy.MM.dd"
            Case 102 : f = "yyyy.MM.dd"
            Case 3 : f = "dd/MM/yy"
            Case 103 : f = "dd/MM/yyyy"
            Case 4 : f = "dd.MM.yy"
            Case 104 : f = "dd.MM.yyyy"
            Case 5 : f = "dd-MM-yy"
            Case 105 : f = "dd-MM-yyyy"
            Case 6 : f = "dd MMM yy"
            Case 106 : f = "dd MMM yyyy"
            Case 7 : f = "MMM dd, yy"
            Case 107 : f = "MMM dd, yyyy"
            Case 8, 108, 24 : f = "HH:mm:ss"
            Case 10 : f = "MM-dd-yy"
            Case 110 : f = "MM-dd-yyyy"
            Case 11 : f = "yy/MM/dd"
            Case 111 : f = "yyyy/MM/dd"
            Case 12 : f = "yyMMdd"
            Case 112 : f = "yyyyMMdd"
            Case 13, 113 : f = "dd MMM yyyy HH:mm:ss:fff"
            Case 14, 114 : f = "HH:mm:ss:fff"
            Case 20, 120 : f = "yyyy-MM-dd HH:mm:ss"
            Case 23 : f = "yyyy-MM-dd"
            Case 126, 127 : f = "yyyy-MM-ddTHH:mm:ss.fff"
            ' Any style not listed falls back to the stored form with milliseconds, whereas SQL
            ' Server rejects a style number it does not know with an error.
            Case Else : f = "yyyy-MM-dd HH:mm:ss.fff"
        End Select
        Return d.ToString(f, Inv)
    End Function

    ' CONVERT(type, value [, style]) and CAST(value AS type); also stores typed columns in their one form.
    Public Function Convert(type As String, v As Object, style As Object) As Object
        If v Is Nothing Then Return Nothing
        Dim m As Match = Regex.Match(type.ToLowerInvariant(), "^\s*(\w+)\s*(?:\(\s*(\w+)\s*(?:,\s*(\d+)\s*)?\))?")
        Dim name As String = m.Groups(1).Value
        Dim len As Integer = 30
        If m.Groups(2).Success Then len = If(m.Groups(2).Value = "max", Integer.MaxValue, CInt(m.Groups(2).Value))
        Dim scale As Integer = If(m.Groups(3).Success, CInt(m.Groups(3).Value), 0)
        Select Case name
            Case "char", "varchar", "nchar", "nvarchar", "text", "ntext", "sysname"
                Dim s As String
                If TypeOf v Is String AndAlso IsCanonical(CStr(v)) Then
                    s = FormatDate(ToDate(v, Nothing), If(style Is Nothing, 0L, ToLong(style, "int")))
                Else
                    s = ToText(v)
                End If
                Return If(s.Length > len, s.Substring(0, len), s)
            Case "int", "integer", "bigint", "smallint", "tinyint", "bit"
                Return ToLong(v, If(name = "integer", "int", name))
            Case "decimal", "numeric", "money", "smallmoney"
                If name.EndsWith("money") Then scale = 4
                ' The precision in decimal(p, s) is parsed into len but never checked for these
                ' types, while SQL Server raises an arithmetic overflow when the value needs more
                ' integer digits than p allows.
                Dim d As Decimal = Math.Round(ToDecimal(v), scale, MidpointRounding.AwayFromZero)
                Return If(scale = 0, CObj(CLng(d)), CObj(CDbl(d)))
            Case "float", "real", "double"
                Return ToDouble(v)
            Case "datetime", "smalldatetime", "datetime2", "datetimeoffset"
                Return Canonical(ToDate(v, style))
            Case "date"
                Return Canonical(ToDate(v, style).Date)
        End Select
        ' Type names not matched above return the value untouched, while SQL Server rejects a type
        ' name it does not define.
        Return v
    End Function
End Module
