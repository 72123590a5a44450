' A stand-in for Microsoft SQL Server, for this program's tests and runs only: it is NOT a SQL Server.
' It listens on TCP 127.0.0.1, speaks enough TDS 7.4 for Mono's System.Data.SqlClient, and runs the
' T-SQL that the program sends on SQLite (Microsoft.Data.Sqlite), one SQLite file per database in the
' data folder. Every answer is computed by SQLite from what was stored.
'
'   dotnet SqlServer.dll [--port N] [--data DIR] [--init FILE]
'     --port N     TCP port on 127.0.0.1 (default 14330)
'     --data DIR   data folder, one DIR/<database>.db per database (default ./data)
'     --init FILE  on a data folder without databases, first run this T-SQL script (batches split on GO lines)
'   SQLSTANDIN_TRACE=1 in the environment prints each SQLite statement to stderr.

Module Program

    Public DataDir As String = "data"
    Public Const DefaultDatabase As String = "Solvimex2"

    Function Main(args As String()) As Integer
        Dim port As Integer = 14330
        Dim init As String = Nothing
        Dim i As Integer = 0
        While i < args.Length
            Select Case args(i)
                Case "--port" : port = CInt(args(i + 1)) : i += 1
                Case "--data" : DataDir = args(i + 1) : i += 1
                Case "--init" : init = args(i + 1) : i += 1
                Case Else
                    Console.Error.WriteLine("usage: SqlServer [--port N] [--data DIR] [--init FILE]")
                    Return 2
            End Select
            i += 1
        End While
        Encoding.RegisterProvider(CodePagesEncodingProvider.Instance)
        DataDir = Path.GetFullPath(DataDir)
        Directory.CreateDirectory(DataDir)
        If init IsNot Nothing AndAlso Directory.GetFiles(DataDir, "*.db").Length = 0 Then
            If Not RunScript(init) Then Return 1
        End If

        Dim listener As New TcpListener(IPAddress.Loopback, port)
        listener.Start()
        Console.WriteLine("SQL Server stand-in listening on 127.0.0.1:" & port & ", data in " & DataDir)
        Dim spid As Integer = 51
        Do
            Dim client As TcpClient = listener.AcceptTcpClient()
            Dim session As New TdsSession(client, spid)
            spid += 1
            Dim th As New Threading.Thread(AddressOf session.Run)
            th.IsBackground = True
            th.Start()
        Loop
    End Function

    ' Runs the schema script batch by batch; on a failure the databases it made are removed again.
    Private Function RunScript(file As String) As Boolean
        Dim batches As New List(Of String)
        Dim sb As New StringBuilder()
        For Each line As String In IO.File.ReadAllLines(file)
            If line.Trim().Equals("GO", StringComparison.OrdinalIgnoreCase) Then
                batches.Add(sb.ToString()) : sb.Clear()
            Else
                sb.AppendLine(line)
            End If
        Next
        batches.Add(sb.ToString())
        Dim engine As New Engine()
        Try
            engine.Open(DefaultDatabase, True)
            For n As Integer = 0 To batches.Count - 1
                If batches(n).Trim() = "" Then Continue For
                Try
                    engine.Execute(batches(n), Nothing)
                Catch ex As TsqlException
                    Console.Error.WriteLine("init: batch " & (n + 1) & " of " & file & ": " & ex.Message)
                    engine.Close()
                    SqliteConnection.ClearAllPools()
                    For Each f As String In Directory.GetFiles(DataDir, "*.db*")
                        IO.File.Delete(f)
                    Next
                    Return False
                End Try
            Next
        Finally
            engine.Close()
        End Try
        Console.WriteLine("init: ran " & file)
        Return True
    End Function

End Module
