Imports System.Data.SqlClient
Imports System.Security
Imports System.Text
Imports System.Security.Cryptography
Imports System.BitConverter

''' <summary>
''' Represents one entry of the Users table, identified by the username held in the instance, and
''' runs user maintenance against SQL Server. The connection string comes from one of two places.
''' The username constructor builds it from application settings and stores it back into
''' mainForm.cnstr. The parameterless constructor reads mainForm.cnstr, so it relies on that value
''' having been set first. The password, plant, employeecode and authentication getters each open a
''' connection and query the active row for _username on every read, caching the result in a backing
''' field. The add, edit and delete routines report success or failure in message boxes instead of
''' throwing, so callers learn nothing from a return value.
''' </summary>
Public Class User
    ''' <summary>
    ''' Key for every per-user query and the row that edit updates; set only by the constructor or
    ''' the username property.
    ''' </summary>
    Private _username As String
    Private _password As String
    Private _plant As String
    Private _employeecode As String
    Private _authentication As String
    Private _active As Boolean
    ''' <summary>
    ''' Connection string shared by every method; each method opens and closes its own SqlConnection
    ''' with it.
    ''' </summary>
    Private cnstr As String
    ''' <summary>
    ''' Assigned only by the username constructor, which uses it to build cnstr.
    ''' </summary>
    Private connection As Connection

    Public Property username() As String
        Get
            Return _username
        End Get
        Set(ByVal value As String)
            _username = value
        End Set
    End Property

    ''' <summary>
    ''' Returns the password column exactly as stored, with no hashing or other change applied here.
    ''' </summary>
    Public ReadOnly Property password() As String
        Get
            Dim sqlConnection As New SqlConnection(cnstr)
            Dim command As SqlCommand
            Dim sql As String = "SELECT password FROM Users WHERE username = @username AND active = 1"

            command = New SqlCommand(sql, sqlConnection)
            ' If supplies an empty string in place of Nothing, so the parameter always has a value
            ' and a missing username simply matches no row.
            command.Parameters.AddWithValue("@username", If(_username, String.Empty))
            Dim reader As SqlDataReader
            Try
                sqlConnection.Open()
                reader = command.ExecuteReader()
                ' When no active row matches, the field keeps its earlier value. A user
                ' deactivated after a first read still returns the old cached password on the next
                ' read.
                If (reader.HasRows = True) Then
                    reader.Read()
                    ' A NULL column cannot convert to String, so it raises an exception that the
                    ' Catch below reports.
                    _password = reader("password")
                End If
                sqlConnection.Close()
            Catch ex As Exception
                ' The error is shown and swallowed, so the getter returns whatever _password held
                ' before.
                MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                sqlConnection.Close()
            End Try

            Return _password
        End Get
    End Property

    ''' <summary>
    ''' Follows the same query-and-cache pattern as password. A value assigned through the setter is
    ''' overwritten by the next read whenever an active row exists.
    ''' </summary>
    Public Property plant() As String
        Get
            Dim sqlConnection As New SqlConnection(cnstr)
            Dim command As SqlCommand
            Dim sql As String = "SELECT plant FROM Users WHERE username = @username AND active = 1"

            command = New SqlCommand(sql, sqlConnection)
            command.Parameters.AddWithValue("@username", If(_username, String.Empty))
            Dim reader As SqlDataReader
            Try
                sqlConnection.Open()
                reader = command.ExecuteReader()
                If (reader.HasRows = True) Then
                    reader.Read()
                    _plant = reader("plant")
                End If
                sqlConnection.Close()
            Catch ex As Exception
                MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                sqlConnection.Close()
            End Try

            Return _plant
        End Get
        Set(ByVal value As String)
            _plant = value
        End Set
    End Property

    ''' <summary>
    ''' The setter's value survives a read only when the query finds no active row or fails.
    ''' </summary>
    Public Property employeecode() As String
        Get
            Dim sqlConnection As New SqlConnection(cnstr)

            Dim command As SqlCommand
            Dim sql As String = "SELECT employeecode FROM Users WHERE username = @username AND active = 1"

            command = New SqlCommand(sql, sqlConnection)
            command.Parameters.AddWithValue("@username", If(_username, String.Empty))
            Dim reader As SqlDataReader
            Try
                sqlConnection.Open()
                reader = command.ExecuteReader()
                If (reader.HasRows = True) Then
                    reader.Read()
                    _employeecode = reader("employeecode")
                End If
                sqlConnection.Close()
            Catch ex As Exception
                MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                sqlConnection.Close()
            End Try

            Return _employeecode
        End Get
        Set(ByVal value As String)
            _employeecode = value
        End Set
    End Property

    ''' <summary>
    ''' Read-only, and loaded the same way as password, from the active row for _username.
    ''' </summary>
    Public ReadOnly Property authentication() As String
        Get
            Dim sqlConnection As New SqlConnection(cnstr)
            Dim command As SqlCommand
            Dim sql As String = "SELECT authentication FROM Users WHERE username = @username AND active = 1"
            command = New SqlCommand(sql, sqlConnection)
            command.Parameters.AddWithValue("@username", If(_username, String.Empty))

            Dim reader As SqlDataReader
            Try
                sqlConnection.Open()
                reader = command.ExecuteReader()
                If (reader.HasRows = True) Then
                    reader.Read()
                    _authentication = reader("authentication")
                End If
                sqlConnection.Close()
            Catch ex As Exception
                MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                sqlConnection.Close()
            End Try
            Return _authentication
        End Get

    End Property

    ''' <summary>
    ''' Never loaded from the database; add and edit take their own isActive argument rather than
    ''' reading this field.
    ''' </summary>
    Public Property isActive() As Boolean
        Get
            Return _active
        End Get
        Set(ByVal value As Boolean)
            _active = value
        End Set
    End Property

    ''' <summary>
    ''' Depends on mainForm.cnstr already holding a connection string, normally set by the username
    ''' constructor.
    ''' </summary>
    Public Sub New()
        cnstr = mainForm.cnstr
    End Sub

    ''' <summary>
    ''' Builds the connection string from saved settings. CBool converts the stored isTrusted
    ''' setting to a Boolean.
    ''' </summary>
    Public Sub New(ByVal username As String)
        connection = New Connection
        connection.server = My.Settings.server
        connection.database = My.Settings.database
        connection.username = My.Settings.username
        connection.password = My.Settings.password
        connection.dbserver = My.Settings.dbserver
        connection.isTrusted = CBool(My.Settings.isTrusted)
        cnstr = connection.cnStr
        ' Publishes the string so later instances made with the parameterless constructor use the
        ' same database.
        mainForm.cnstr = cnstr
        _username = username

    End Sub

    ''' <summary>
    ''' Encodes the text as UTF-16 little-endian bytes, hashes them to a 16-byte MD5 digest, and
    ''' formats the digest as uppercase hex pairs joined by hyphens. For example, bytes 0A FF become
    ''' "0A-FF", so a full digest is always 47 characters long (32 hex digits plus 15 hyphens).
    ''' </summary>
    Public Function EncryptString(ByVal sourceString As String) As String
        Dim encrypter As UnicodeEncoding = New UnicodeEncoding()
        Dim byteSource() As Byte = encrypter.GetBytes(sourceString)
        Dim md5 As MD5CryptoServiceProvider = New MD5CryptoServiceProvider()
        Dim byteTarget() As Byte = md5.ComputeHash(byteSource)
        Return BitConverter.ToString(byteTarget)
    End Function


    ''' <summary>
    ''' Returns True when an active row exists for _username. The Finally block still closes the
    ''' connection after the Return inside Try. On an exception the function ends without a Return
    ''' and yields False.
    ''' </summary>
    Public Function check_user() As Boolean
        Dim sqlConnection As New SqlConnection(cnstr)
        Dim command As SqlCommand
        Dim sql As String = "SELECT * FROM Users WHERE username = @username AND active = 1"
        command = New SqlCommand(sql, sqlConnection)
        command.Parameters.AddWithValue("@username", If(_username, String.Empty))

        Dim reader As SqlDataReader
        Try
            sqlConnection.Open()
            reader = command.ExecuteReader()
            If (reader.HasRows) Then
                Return True
            Else
                Return False
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            sqlConnection.Close()
            sqlConnection.Dispose()
        End Try
    End Function

    ''' <summary>
    ''' Opens its own connection through Using and has no Catch, so its errors surface in the
    ''' caller's Try block. Rows with active = 0 are not counted.
    ''' </summary>
    Private Function user_exists(ByVal name As String) As Boolean
        Using sqlConnection As New SqlConnection(cnstr)
            Dim command As New SqlCommand("SELECT * FROM Users WHERE username = @username AND active = 1", sqlConnection)
            command.Parameters.AddWithValue("@username", If(name, String.Empty))
            sqlConnection.Open()
            Using reader As SqlDataReader = command.ExecuteReader()
                Return reader.HasRows
            End Using
        End Using
    End Function

    ''' <summary>
    ''' Inserts a new user after checking that no active row already uses the name. isActive is
    ''' stored as 1 or 0. A matching row with active = 0 does not block the insert, so the result
    ''' then depends on the table's own constraints.
    ''' </summary>
    Public Sub add(ByVal username As String, ByVal password As String, ByVal employeecode As String, ByVal type As String, ByVal isActive As Boolean)
        Dim sqlConnection As New SqlConnection(cnstr)
        Dim active As Integer = 0

        If isActive = True Then
            active = 1
        Else
            active = 0
        End If

        Dim sql As String = "INSERT INTO Users (username,password,employeecode,authentication,active) VALUES(@username,@password,@employeecode,@type,@active)"
        Dim command As New SqlCommand(sql, sqlConnection)
        command.Parameters.AddWithValue("@username", If(username, String.Empty))
        command.Parameters.AddWithValue("@password", If(password, String.Empty))
        command.Parameters.AddWithValue("@employeecode", If(employeecode, String.Empty))
        command.Parameters.AddWithValue("@type", If(type, String.Empty))
        command.Parameters.AddWithValue("@active", active)

        Try
            ' The existence check runs on a second connection from user_exists, while this one
            ' stays open for the insert.
            sqlConnection.Open()

            If user_exists(username) = False Then
                command.ExecuteNonQuery()
                MessageBox.Show("Successfully Saved.", "System User", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Else
                MessageBox.Show("User already exists in the database.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            sqlConnection.Close()
            sqlConnection.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Updates the row whose username equals this instance's _username, not the username argument.
    ''' To rename, construct the object with the old name and pass the new name here. No existence
    ''' check is made, so the success message appears whenever the statement runs without error,
    ''' even if it matched no rows.
    ''' </summary>
    Public Sub edit(ByVal username As String, ByVal password As String, ByVal employeecode As String, ByVal type As String, ByVal isActive As Boolean)
        Dim sqlConnection As New SqlConnection(cnstr)
        Dim active As Integer = 0
        If isActive = True Then
            active = 1
        Else
            active = 0
        End If

        ' The WHERE clause has no active filter, so inactive rows can be edited as well.
        Dim sql As String = "UPDATE Users SET username = @username,password = @password,employeecode = @employeecode,authentication = @type,active = @active WHERE username = @oldUsername"

        Dim command As New SqlCommand(sql, sqlConnection)
        command.Parameters.AddWithValue("@username", If(username, String.Empty))
        command.Parameters.AddWithValue("@password", If(password, String.Empty))
        command.Parameters.AddWithValue("@employeecode", If(employeecode, String.Empty))
        command.Parameters.AddWithValue("@type", If(type, String.Empty))
        command.Parameters.AddWithValue("@active", active)
        command.Parameters.AddWithValue("@oldUsername", If(_username, String.Empty))
        Try
            sqlConnection.Open()
            command.ExecuteNonQuery()
            MessageBox.Show("Successfully Saved.", "System User", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            sqlConnection.Close()
            sqlConnection.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Deletes only after user_exists finds an active row. An inactive user with that name is
    ''' reported as missing and stays in the table, even though the DELETE itself would match it.
    ''' </summary>
    Public Sub delete(ByVal username As String)

        Dim sqlConnection As New SqlConnection(cnstr)

        Dim sql As String = "DELETE FROM Users WHERE username = @username"
        Dim command As New SqlCommand(sql, sqlConnection)
        command.Parameters.AddWithValue("@username", If(username, String.Empty))
        Try
            sqlConnection.Open()

            If user_exists(username) = True Then
                command.ExecuteNonQuery()
                MessageBox.Show("Successfully Deleted.", "System User", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Else
                MessageBox.Show("User does not exists in the database.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            sqlConnection.Close()
            sqlConnection.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Collects every plantName in alphabetical order. The list is empty when the table has no
    ''' rows. If an error occurs partway through reading, the list holds only the names read before
    ''' it.
    ''' </summary>
    Public Function getPlants() As List(Of String)
        Dim plant As New List(Of String)
        Dim sqlConnection1 As New SqlConnection(cnstr)
        Dim sql As String = "SELECT * FROM Plants ORDER BY plantName"
        Dim command As New SqlCommand(sql, sqlConnection1)

        Dim reader As SqlDataReader
        Try
            sqlConnection1.Open()

            reader = command.ExecuteReader()
            While reader.Read()
                ' The reader returns an Object, which is converted implicitly to String when
                ' added; a NULL plantName would fail this conversion and be reported by the Catch.
                plant.Add(reader("plantName"))
            End While
            sqlConnection1.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            sqlConnection1.Close()
        End Try

        Return plant
    End Function

    ''' <summary>
    ''' Works the same way as getPlants, but reads accountName from the Accounts table, sorted by
    ''' name.
    ''' </summary>
    Public Function getAccounts() As List(Of String)
        Dim accounts As New List(Of String)
        Dim sqlConnection As New SqlConnection(cnstr)
        Dim sql As String = "SELECT * FROM Accounts ORDER BY accountName"
        Dim command As New SqlCommand(sql, sqlConnection)

        Dim reader As SqlDataReader
        Try
            sqlConnection.Open()
            reader = command.ExecuteReader()
            While reader.Read
                accounts.Add(reader("accountName"))
            End While
            sqlConnection.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            sqlConnection.Close()
        End Try

        Return accounts
    End Function

End Class
