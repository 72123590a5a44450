' Part of the SQL Server stand-in (not a SQL Server): the TDS 7.4 side, one session per TCP client.

Public Class TdsSession
    Private ReadOnly client As TcpClient
    Private ReadOnly net As NetworkStream
    Private ReadOnly spid As Integer
    Private packetSize As Integer = 4096
    Private engine As New Engine()
    Private tranId As Long = 0
    Private Shared nextTran As Long = 1

    Public Sub New(c As TcpClient, id As Integer)
        client = c
        net = c.GetStream()
        spid = id
    End Sub

    Public Sub Run()
        Try
            Do
                Dim type As Integer, status As Integer
                Dim msg As Byte() = ReadMessage(type, status)
                If msg Is Nothing Then Exit Do
                If (status And &H18) <> 0 Then engine.ResetSession() : tranId = 0
                Select Case type
                    Case &H12 : SendPrelogin()
                    Case &H10 : Login(msg)
                    Case &H1 : Batch(msg)
                    Case &H3 : Rpc(msg)
                    Case &HE : TransactionManager(msg)
                    Case &H6
                        Dim w As New TokenWriter()
                        w.Done(&HFD, &H20, 0, 0)
                        Send(w)
                    ' Any other message type, such as bulk load, ends the session here, while SQL
                    ' Server would serve it.
                    Case Else
                        Exit Do
                End Select
            Loop
        Catch ex As IOException
        Catch ex As SocketException
        Catch ex As ObjectDisposedException
        Catch ex As Exception
            Console.Error.WriteLine("stand-in session ended: " & ex.ToString())
        Finally
            engine.Close()
            client.Close()
        End Try
    End Sub

    ' ---- packets ----

    Private Function ReadMessage(ByRef type As Integer, ByRef status As Integer) As Byte()
        Dim all As New MemoryStream()
        Dim header(7) As Byte
        Dim first As Boolean = True
        Do
            If Not ReadFull(header, 8) Then Return Nothing
            Dim len As Integer = header(2) * 256 + header(3)
            Dim body(len - 9) As Byte
            If Not ReadFull(body, len - 8) Then Return Nothing
            all.Write(body, 0, len - 8)
            If first Then type = header(0) : status = header(1) : first = False
            If (header(1) And 1) <> 0 Then Exit Do
        Loop
        Return all.ToArray()
    End Function

    Private Function ReadFull(buf As Byte(), count As Integer) As Boolean
        Dim got As Integer = 0
        While got < count
            Dim n As Integer = net.Read(buf, got, count - got)
            If n <= 0 Then Return False
            got += n
        End While
        Return True
    End Function

    Private Sub Send(w As TokenWriter)
        Dim data As Byte() = w.ToArray()
        Dim max As Integer = packetSize - 8
        Dim pos As Integer = 0
        Dim packetId As Integer = 1
        Do
            Dim n As Integer = Math.Min(max, data.Length - pos)
            Dim last As Boolean = pos + n >= data.Length
            Dim p(n + 7) As Byte
            p(0) = 4 : p(1) = If(last, CByte(1), CByte(0))
            p(2) = CByte((n + 8) >> 8) : p(3) = CByte((n + 8) And 255)
            p(4) = CByte(spid >> 8) : p(5) = CByte(spid And 255)
            p(6) = CByte(packetId And 255) : p(7) = 0
            Array.Copy(data, pos, p, 8, n)
            net.Write(p, 0, p.Length)
            pos += n : packetId += 1
            If last Then Exit Do
        Loop
    End Sub

    ' ---- login ----

    Private Sub SendPrelogin()
        ' options: VERSION (6 bytes), ENCRYPTION (1 byte: 2 = not supported), INSTOPT, MARS; then 0xFF
        Dim w As New TokenWriter()
        Dim dataStart As Integer = 4 * 5 + 1
        w.B(0) : w.U16BE(dataStart) : w.U16BE(6)
        w.B(1) : w.U16BE(dataStart + 6) : w.U16BE(1)
        w.B(2) : w.U16BE(dataStart + 7) : w.U16BE(1)
        w.B(4) : w.U16BE(dataStart + 8) : w.U16BE(1)
        w.B(&HFF)
        w.B(16) : w.B(0) : w.B(&H7) : w.B(&HD0) : w.B(0) : w.B(0)
        w.B(2) : w.B(0) : w.B(0)
        Send(w)
    End Sub

    ''' <summary>
    ''' Only the packet size and database name are read from the login record; user name and
    ''' password are never checked, whereas SQL Server authenticates each login before opening a
    ''' database.
    ''' </summary>
    Private Sub Login(msg As Byte())
        Dim size As Integer = BitConverter.ToInt32(msg, 8)
        Dim dbOffset As Integer = BitConverter.ToUInt16(msg, 68)
        Dim dbLen As Integer = BitConverter.ToUInt16(msg, 70)
        Dim database As String = Encoding.Unicode.GetString(msg, dbOffset, dbLen * 2)
        If database = "" Then database = Program.DefaultDatabase
        Dim w As New TokenWriter()
        Try
            engine.Open(database, False)
        Catch ex As TsqlException
            w.Message(&HAA, ex.Number, 1, 11, ex.Message)
            w.Message(&HAA, 18456, 1, 14, "Login failed for user.")
            w.Done(&HFD, 2, 0, 0)
            Send(w)
            Return
        End Try
        packetSize = If(size >= 512 AndAlso size <= 32767, size, 4096)
        w.EnvChange(1, database, "master")
        w.Message(&HAB, 5701, 2, 0, "Changed database context to '" & database & "'.")
        w.EnvChangeBytes(7, New Byte() {9, 4, &HD0, 0, &H34}, New Byte() {})
        w.EnvChange(2, "us_english", "")
        w.Message(&HAB, 5703, 1, 0, "Changed language setting to us_english.")
        ' LOGINACK: interface 1, TDS 7.4, program name, version 16.0.2000
        Dim prog As String = "Microsoft SQL Server"
        w.B(&HAD) : w.U16(1 + 4 + 1 + prog.Length * 2 + 4)
        w.B(1) : w.B(&H74) : w.B(0) : w.B(0) : w.B(4)
        w.BVarchar(prog)
        w.B(16) : w.B(0) : w.B(7) : w.B(&HD0)
        w.EnvChange(4, packetSize.ToString(), "4096")
        w.Done(&HFD, 0, 0, 0)
        Send(w)
    End Sub

    ' ---- requests ----

    Private Shared Function SkipHeaders(msg As Byte()) As Integer
        Return BitConverter.ToInt32(msg, 0)
    End Function

    Private Sub Batch(msg As Byte())
        Dim start As Integer = SkipHeaders(msg)
        Dim sql As String = Encoding.Unicode.GetString(msg, start, msg.Length - start)
        Run(sql, Nothing, False)
    End Sub

    Private Sub Rpc(msg As Byte())
        Dim r As New TdsReader(msg, SkipHeaders(msg))
        Dim nameLen As Integer = r.U16()
        Dim procName As String
        If nameLen = &HFFFF Then
            Dim id As Integer = r.U16()
            ' Of the well-known procedure ids only 10 is named, so requests like sp_prepare or
            ' sp_execute fall through to error 2812 below; SQL Server runs them.
            procName = If(id = 10, "sp_executesql", "proc " & id)
        Else
            procName = r.Str(nameLen)
        End If
        ' The RPC option flags are read and ignored, so options such as no-metadata or recompile
        ' have no effect here, unlike in SQL Server.
        r.U16()
        Dim values As New List(Of KeyValuePair(Of String, Object))
        Dim missing As String = Nothing
        While r.Pos < msg.Length
            Dim pname As String = r.Str(r.B())
            Dim flags As Integer = r.B()
            values.Add(New KeyValuePair(Of String, Object)(pname, r.Value()))
            ' a parameter whose value is Nothing comes flagged "default": sp_executesql has no defaults
            If (flags And 2) <> 0 AndAlso missing Is Nothing Then missing = pname
        End While
        If missing IsNot Nothing AndAlso values.Count > 1 Then
            Dim w As New TokenWriter()
            w.Message(&HAA, 8178, 1, 16, "The parameterized query '(" & CStr(values(1).Value) & ")" & CStr(values(0).Value) & "' expects the parameter '" & missing & "', which was not supplied.")
            w.Done(&HFE, 2, 0, 0)
            Send(w)
            Return
        End If
        If Not procName.Equals("sp_executesql", StringComparison.OrdinalIgnoreCase) OrElse values.Count = 0 Then
            Dim w As New TokenWriter()
            w.Message(&HAA, 2812, 62, 16, "Could not find stored procedure '" & procName & "'.")
            w.Done(&HFE, 2, 0, 0)
            Send(w)
            Return
        End If
        Dim params As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)
        For k As Integer = 2 To values.Count - 1
            ' Parameter flags are used only for the default bit; output parameters are treated as
            ' input and no RETURNVALUE tokens are sent back, whereas SQL Server returns their
            ' values.
            params(values(k).Key.TrimStart("@"c)) = values(k).Value
        Next
        Run(CStr(values(0).Value), params, True)
    End Sub

    Private Sub Run(sql As String, params As Dictionary(Of String, Object), isRpc As Boolean)
        Dim w As New TokenWriter()
        Dim doneToken As Integer = If(isRpc, &HFF, &HFD)
        Dim failed As TsqlException = Nothing
        engine.Output.Clear()
        Try
            engine.Execute(sql, params)
        Catch ex As TsqlException
            failed = ex
        Catch ex As Exception
            Console.Error.WriteLine("stand-in fault on: " & sql & vbLf & ex.ToString())
            failed = New TsqlException(50000, "The SQL Server stand-in could not run this statement: " & ex.Message)
        End Try
        For Each o As Object In engine.Output
            If TypeOf o Is ResultSet Then
                Dim rs As ResultSet = DirectCast(o, ResultSet)
                w.ColMetadata(rs.Cols)
                For Each row As Object() In rs.Rows
                    w.Row(rs.Cols, row)
                Next
                w.Done(doneToken, &H11, &HC1, rs.Rows.Count)
            ElseIf TypeOf o Is DoneInfo Then
                Dim d As DoneInfo = DirectCast(o, DoneInfo)
                w.Done(doneToken, If(d.HasCount, &H11, &H1), d.Cmd, d.Count)
            ElseIf TypeOf o Is String Then
                w.Message(&HAB, 0, 1, 0, CStr(o))
            ElseIf TypeOf o Is String() Then
                Dim dbs As String() = DirectCast(o, String())
                w.EnvChange(1, dbs(0), dbs(1))
            End If
        Next
        If failed IsNot Nothing Then
            ' Every failure is reported with state 1 and severity 16, whatever its number, while
            ' SQL Server sends the state and severity of each error.
            w.Message(&HAA, failed.Number, 1, 16, failed.Message)
        End If
        Dim status As Integer = If(failed IsNot Nothing, 2, 0)
        If isRpc Then
            w.B(&H79) : w.I32(If(failed IsNot Nothing, -6, 0))
            w.Done(&HFE, status, &HE0, 0)
        Else
            w.Done(&HFD, status, 0, 0)
        End If
        Send(w)
    End Sub

    Private Sub TransactionManager(msg As Byte())
        Dim r As New TdsReader(msg, SkipHeaders(msg))
        Dim req As Integer = r.U16()
        Dim w As New TokenWriter()
        Try
            Select Case req
                Case 5
                    ' A begin request's isolation level and transaction name are not read; SQL
                    ' Server applies them.
                    engine.Transaction("BEGIN")
                    tranId = Threading.Interlocked.Increment(nextTran)
                    w.EnvChangeBytes(8, BitConverter.GetBytes(tranId), New Byte() {})
                Case 7, 8
                    engine.Transaction(If(req = 7, "COMMIT", "ROLLBACK"))
                    w.EnvChangeBytes(If(req = 7, 9, 10), New Byte() {}, BitConverter.GetBytes(tranId))
                    tranId = 0
                ' Savepoints and the other transaction-manager requests are refused here, though
                ' SQL Server supports them.
                Case Else
                    Throw New TsqlException(50000, "Transaction request " & req & " is not supported by the stand-in.")
            End Select
            w.Done(&HFD, 0, 0, 0)
        Catch ex As TsqlException
            w.Message(&HAA, ex.Number, 1, 16, ex.Message)
            w.Done(&HFD, 2, 0, 0)
        End Try
        Send(w)
    End Sub
End Class

' Reads request fields (little-endian) and parameter values with their TYPE_INFO.
Public Class TdsReader
    Private ReadOnly d As Byte()
    Public Pos As Integer

    Public Sub New(data As Byte(), start As Integer)
        d = data : Pos = start
    End Sub

    Public Function B() As Integer
        Pos += 1 : Return d(Pos - 1)
    End Function
    Public Function U16() As Integer
        Pos += 2 : Return BitConverter.ToUInt16(d, Pos - 2)
    End Function
    Public Function Bytes(n As Integer) As Byte()
        Dim r(n - 1) As Byte
        Array.Copy(d, Pos, r, 0, n) : Pos += n
        Return r
    End Function
    Public Function Str(chars As Integer) As String
        Pos += chars * 2 : Return Encoding.Unicode.GetString(d, Pos - chars * 2, chars * 2)
    End Function

    Private Function Plp() As Byte()
        Dim total As ULong = BitConverter.ToUInt64(d, Pos) : Pos += 8
        If total = ULong.MaxValue Then Return Nothing
        Dim ms As New MemoryStream()
        Do
            Dim n As Integer = BitConverter.ToInt32(d, Pos) : Pos += 4
            If n = 0 Then Exit Do
            ms.Write(d, Pos, n) : Pos += n
        Loop
        Return ms.ToArray()
    End Function

    ' Returns the value as a .NET object; a typed NULL gives Nothing.
    Public Function Value() As Object
        Dim t As Integer = B()
        Select Case t
            Case &H26, &H68, &H6D, &H6F, &H6E, &H24   ' INTN BITN FLTN DATETIMN MONEYN GUID
                B()
                Dim len As Integer = B()
                If len = 0 Then Return Nothing
                Dim v As Byte() = Bytes(len)
                Select Case t
                    Case &H26
                        Select Case len
                            Case 1 : Return CInt(v(0))
                            Case 2 : Return CInt(BitConverter.ToInt16(v, 0))
                            Case 4 : Return BitConverter.ToInt32(v, 0)
                            Case Else : Return BitConverter.ToInt64(v, 0)
                        End Select
                    Case &H68 : Return v(0) <> 0
                    Case &H6D : Return If(len = 4, CDbl(BitConverter.ToSingle(v, 0)), BitConverter.ToDouble(v, 0))
                    Case &H6F
                        If len = 4 Then Return New DateTime(1900, 1, 1).AddDays(BitConverter.ToUInt16(v, 0)).AddMinutes(BitConverter.ToUInt16(v, 2))
                        Return New DateTime(1900, 1, 1).AddDays(BitConverter.ToInt32(v, 0)).AddMilliseconds(Math.Round(BitConverter.ToUInt32(v, 4) * 10 / 3.0))
                    Case &H6E
                        If len = 4 Then Return BitConverter.ToInt32(v, 0) / 10000D
                        Return ((CLng(BitConverter.ToInt32(v, 0)) << 32) Or BitConverter.ToUInt32(v, 4)) / 10000D
                    Case Else : Return New Guid(v).ToString().ToUpperInvariant()
                End Select
            Case &H6A, &H6C   ' DECIMALN NUMERICN
                B() : B()
                Dim scale As Integer = B()
                Dim len As Integer = B()
                If len = 0 Then Return Nothing
                Dim sign As Integer = B()
                Dim m(15) As Byte
                Array.Copy(d, Pos, m, 0, len - 1) : Pos += len - 1
                Return New Decimal(BitConverter.ToInt32(m, 0), BitConverter.ToInt32(m, 4), BitConverter.ToInt32(m, 8), sign = 0, CByte(scale))
            Case &H28   ' DATEN
                Dim len As Integer = B()
                If len = 0 Then Return Nothing
                Dim v As Byte() = Bytes(3)
                Return New DateTime(1, 1, 1).AddDays(v(0) Or (CInt(v(1)) << 8) Or (CInt(v(2)) << 16))
            Case &H29, &H2A, &H2B   ' TIMEN DATETIME2N DATETIMEOFFSETN
                Dim scale As Integer = B()
                Dim len As Integer = B()
                If len = 0 Then Return Nothing
                Dim v As Byte() = Bytes(len)
                Dim tlen As Integer = If(scale <= 2, 3, If(scale <= 4, 4, 5))
                Dim units As Long = 0
                For k As Integer = tlen - 1 To 0 Step -1
                    units = (units << 8) Or v(k)
                Next
                Dim time As TimeSpan = TimeSpan.FromTicks(units * CLng(Math.Pow(10, 7 - scale)))
                If t = &H29 Then Return time.ToString()
                ' For DATETIMEOFFSETN the two offset bytes after the date are skipped and a plain
                ' DateTime is returned, so the offset is lost, unlike SQL Server.
                Dim days As Integer = v(tlen) Or (CInt(v(tlen + 1)) << 8) Or (CInt(v(tlen + 2)) << 16)
                Return New DateTime(1, 1, 1).AddDays(days).Add(time)
            Case &HE7, &HA7, &HEF, &HAF, &HA5, &HAD   ' (N)VARCHAR (N)CHAR VARBINARY BINARY
                Dim maxLen As Integer = U16()
                Dim binary As Boolean = (t = &HA5 OrElse t = &HAD)
                If Not binary Then Bytes(5)
                Dim v As Byte()
                If maxLen = &HFFFF Then
                    v = Plp()
                Else
                    Dim len As Integer = U16()
                    v = If(len = &HFFFF, Nothing, Bytes(len))
                End If
                If v Is Nothing Then Return Nothing
                If binary Then Return v
                ' The five collation bytes were skipped above, and all non-Unicode text is decoded
                ' as code page 1252, whereas SQL Server decodes it by the collation it was sent
                ' with.
                Return If(t = &HE7 OrElse t = &HEF, Encoding.Unicode.GetString(v), Encoding.GetEncoding(1252).GetString(v))
            Case Else
                ' Parameter types not listed above, such as xml or table-valued ones, are rejected
                ' here; SQL Server accepts them.
                Throw New TsqlException(8016, "The stand-in does not read parameters of TDS type 0x" & t.ToString("X2") & ".")
        End Select
    End Function
End Class

' Builds a tabular-result token stream (little-endian).
Public Class TokenWriter
    Private ReadOnly ms As New MemoryStream()

    Public Function ToArray() As Byte()
        Return ms.ToArray()
    End Function
    Public Sub B(v As Integer)
        ms.WriteByte(CByte(v And 255))
    End Sub
    Public Sub U16(v As Integer)
        B(v) : B(v >> 8)
    End Sub
    Public Sub U16BE(v As Integer)
        B(v >> 8) : B(v)
    End Sub
    Public Sub I32(v As Integer)
        ms.Write(BitConverter.GetBytes(v), 0, 4)
    End Sub
    Public Sub I64(v As Long)
        ms.Write(BitConverter.GetBytes(v), 0, 8)
    End Sub
    Public Sub Raw(v As Byte())
        ms.Write(v, 0, v.Length)
    End Sub
    Public Sub BVarchar(s As String)
        If s.Length > 255 Then s = s.Substring(0, 255)
        B(s.Length) : Raw(Encoding.Unicode.GetBytes(s))
    End Sub
    Public Sub UsVarchar(s As String)
        U16(s.Length) : Raw(Encoding.Unicode.GetBytes(s))
    End Sub

    Public Sub EnvChange(type As Integer, newValue As String, oldValue As String)
        B(&HE3) : U16(3 + 2 * (newValue.Length + oldValue.Length))
        B(type) : BVarchar(newValue) : BVarchar(oldValue)
    End Sub
    Public Sub EnvChangeBytes(type As Integer, newValue As Byte(), oldValue As Byte())
        B(&HE3) : U16(3 + newValue.Length + oldValue.Length)
        B(type) : B(newValue.Length) : Raw(newValue) : B(oldValue.Length) : Raw(oldValue)
    End Sub

    ' ERROR (0xAA) or INFO (0xAB)
    Public Sub Message(token As Integer, number As Integer, state As Integer, cls As Integer, text As String)
        Dim server As String = "SQLSTANDIN"
        B(token) : U16(4 + 1 + 1 + 2 + text.Length * 2 + 1 + server.Length * 2 + 1 + 4)
        I32(number) : B(state) : B(cls)
        ' The procedure name is always empty and the line number always 1, whereas SQL Server
        ' reports where in the batch or procedure the message arose.
        UsVarchar(text) : BVarchar(server) : BVarchar("") : I32(1)
    End Sub

    Public Sub Done(token As Integer, status As Integer, cmd As Integer, count As Long)
        B(token) : U16(status) : U16(cmd) : I64(count)
    End Sub

    Public Sub ColMetadata(cols As List(Of ColInfo))
        B(&H81) : U16(cols.Count)
        For Each c As ColInfo In cols
            ' Every column is sent as nullable with unknown updatability, even if its source is
            ' NOT NULL; SQL Server reports the real nullability.
            I32(0) : U16(&H9)   ' user type; flags: nullable, updatable unknown
            Select Case c.Kind
                Case ColKind.Str
                    ' Every string column is described as nvarchar, sized 8000 bytes or max,
                    ' whatever type it was declared with, while SQL Server reports the declared
                    ' type and length.
                    B(&HE7) : U16(If(c.IsMax, &HFFFF, 8000)) : Raw(New Byte() {9, 4, &HD0, 0, &H34})
                Case ColKind.Int : B(&H26) : B(4)
                Case ColKind.BigInt : B(&H26) : B(8)
                Case ColKind.SmallInt : B(&H26) : B(2)
                Case ColKind.TinyInt : B(&H26) : B(1)
                Case ColKind.Bit : B(&H68) : B(1)
                Case ColKind.Float : B(&H6D) : B(8)
                Case ColKind.Real : B(&H6D) : B(4)
                Case ColKind.Decimal : B(&H6A) : B(17) : B(c.Precision) : B(c.Scale)
                Case ColKind.DateTime : B(&H6F) : B(8)
            End Select
            BVarchar(c.Name)
        Next
    End Sub

    Public Sub Row(cols As List(Of ColInfo), values As Object())
        B(&HD1)
        For k As Integer = 0 To cols.Count - 1
            Dim c As ColInfo = cols(k)
            Dim v As Object = values(k)
            If c.Kind = ColKind.Str Then
                If c.IsMax Then
                    If v Is Nothing Then I64(-1) : Continue For
                    Dim bytes As Byte() = Encoding.Unicode.GetBytes(CStr(v))
                    I64(bytes.Length)
                    If bytes.Length > 0 Then I32(bytes.Length) : Raw(bytes)
                    I32(0)
                Else
                    If v Is Nothing Then U16(&HFFFF) : Continue For
                    Dim bytes As Byte() = Encoding.Unicode.GetBytes(CStr(v))
                    U16(bytes.Length) : Raw(bytes)
                End If
                Continue For
            End If
            If v Is Nothing Then B(0) : Continue For
            Select Case c.Kind
                Case ColKind.Int : B(4) : I32(CInt(v))
                Case ColKind.BigInt : B(8) : I64(CLng(v))
                Case ColKind.SmallInt : B(2) : U16(CShort(v))
                Case ColKind.TinyInt : B(1) : B(CByte(v))
                Case ColKind.Bit : B(1) : B(If(CBool(v), 1, 0))
                Case ColKind.Float : B(8) : Raw(BitConverter.GetBytes(CDbl(v)))
                Case ColKind.Real : B(4) : Raw(BitConverter.GetBytes(CSng(v)))
                Case ColKind.Decimal
                    Dim m As Decimal = Decimal.Truncate(Math.Abs(Decimal.Round(CDec(v), c.Scale)) * CDec(Math.Pow(10, c.Scale)))
                    Dim bits As Integer() = Decimal.GetBits(m)
                    B(17) : B(If(CDec(v) < 0, 0, 1)) : I32(bits(0)) : I32(bits(1)) : I32(bits(2)) : I32(0)
                Case ColKind.DateTime
                    Dim d As DateTime = CDate(v)
                    Dim days As Integer = CInt((d.Date - New DateTime(1900, 1, 1)).TotalDays)
                    Dim ticks As Long = CLng(Math.Round(d.TimeOfDay.TotalMilliseconds * 0.3, MidpointRounding.AwayFromZero))
                    If ticks >= 25920000 Then days += 1 : ticks = 0
                    B(8) : I32(days) : I32(CInt(ticks))
            End Select
        Next
    End Sub
End Class
