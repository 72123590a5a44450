Imports System.Data.SqlClient
Imports System.Security.Cryptography
Imports System.Text
''' <summary>
''' Loads and saves rows of the Users table: most getters re-query the database for the current
''' username, and add, edit and delete write rows, with user feedback given through message boxes
''' rather than return values.
''' </summary>
Public Class User

	''' <summary>
	''' Holds the key for every lookup; each database-backed getter filters on it, and edit uses it
	''' as the old name to find the row.
	''' </summary>
	Private _username As String
    Private _password As String
    Private _plant As String
    ''' <summary>
    ''' A cache that the account getter overwrites whenever an active row is found, so a value
    ''' assigned through the setter lasts only until the next read that finds a row.
    ''' </summary>
    Private _account As String
    Private _usertype As String
    Private _active As Boolean

	Public Property username() As String
		Get
			Return _username
		End Get
		Set(ByVal value As String)
			_username = value
		End Set
	End Property
	''' <summary>
	''' Each read opens a new connection and fetches the stored value, which add and edit store as a
	''' hash. If no active row matches, or the query fails, the last cached value is returned, which
	''' may be Nothing.
	''' </summary>
	Public ReadOnly Property password() As String
		Get
            Dim loginConnection As SqlConnection = New SqlConnection(cnstr)
			Dim loginCommand As SqlCommand
			Dim loginQuery As String = "SELECT password FROM Users WHERE username = @username AND active = 1"
			loginCommand = New SqlCommand(loginQuery, loginConnection)
            ' A Nothing username is sent as an empty string, so the query simply matches no row
            ' instead of failing on a null parameter.
            loginCommand.Parameters.AddWithValue("@username", If(_username, String.Empty))

			Try
                loginConnection.Open()

                Dim reader As SqlDataReader = loginCommand.ExecuteReader
                ' Only the first row is read; the query assumes username identifies at most one
                ' active row.
                If reader.HasRows Then
                    reader.Read()
                    _password = reader("password")
                End If

                loginConnection.Close()
			Catch ex As Exception
                MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                loginConnection.Close()
			End Try

            Return _password
		End Get
	End Property
	''' <summary>
	''' The getter reloads from the database on every access, so the setter's value only survives
	''' when no active row exists for the username.
	''' </summary>
	Public Property plant() As String
		Get
            Dim loginConnection As SqlConnection = New SqlConnection(cnstr)
            Dim loginCommand As SqlCommand
            Dim loginQuery As String = "SELECT plant FROM Users WHERE username = @username AND active = 1"
			loginCommand = New SqlCommand(loginQuery, loginConnection)
            loginCommand.Parameters.AddWithValue("@username", If(_username, String.Empty))

			Try
                loginConnection.Open()

                Dim reader As SqlDataReader = loginCommand.ExecuteReader
                If reader.HasRows Then
                    reader.Read()
                    _plant = reader("plant")
                End If

                loginConnection.Close()
            Catch ex As Exception
                MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                loginConnection.Close()
            End Try

            Return _plant
        End Get
        Set(ByVal value As String)
            _plant = value
        End Set
    End Property
    ''' <summary>
    ''' Works the same way as plant, reading the account column for the active row.
    ''' </summary>
    Public Property account() As String
        Get
            Dim loginConnection As SqlConnection = New SqlConnection(cnstr)
            Dim loginCommand As SqlCommand
            Dim loginQuery As String = "SELECT account FROM Users WHERE username = @username AND active = 1"
            loginCommand = New SqlCommand(loginQuery, loginConnection)
            loginCommand.Parameters.AddWithValue("@username", If(_username, String.Empty))

            Try
                loginConnection.Open()

                Dim reader As SqlDataReader = loginCommand.ExecuteReader
                If reader.HasRows Then
                    reader.Read()
                    _account = reader("account")
                End If

                loginConnection.Close()
            Catch ex As Exception
                MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                loginConnection.Close()
            End Try

            Return _account
        End Get
        Set(ByVal value As String)
            _account = value
        End Set
    End Property
    ''' <summary>
    ''' Read-only and always fetched from the database; there is no setter, so the type can only be
    ''' changed through add or edit.
    ''' </summary>
    Public ReadOnly Property usertype() As String
		Get
            Dim loginConnection As SqlConnection = New SqlConnection(cnstr)
            Dim loginCommand As SqlCommand
            Dim loginQuery As String = "SELECT userType FROM Users WHERE username = @username AND active = 1"
			loginCommand = New SqlCommand(loginQuery, loginConnection)
            loginCommand.Parameters.AddWithValue("@username", If(_username, String.Empty))

			Try
                loginConnection.Open()

                Dim reader As SqlDataReader = loginCommand.ExecuteReader
                If reader.HasRows Then
                    reader.Read()
                    _usertype = reader("userType")
                End If

                loginConnection.Close()
			Catch ex As Exception
                MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                loginConnection.Close()
			End Try

            Return _usertype
        End Get
    End Property
    ''' <summary>
    ''' A plain field: no getter loads it from the database, and it is not passed to add or edit
    ''' automatically.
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
    ''' Reuses the connection string already stored on mainForm, so this constructor only has a
    ''' working connection if that value was set beforehand, for example by the other constructor.
    ''' </summary>
    Public Sub New()
		cnstr = mainForm.cnstr
    End Sub
    ''' <summary>
    ''' Builds the connection string from the saved settings and publishes it to mainForm.cnstr,
    ''' which is where parameterless instances later pick it up.
    ''' </summary>
    Public Sub New(ByVal username As String)
		connection = New Connection
        connection.server = My.Settings.server
        connection.database = My.Settings.database
        connection.username = My.Settings.username
        connection.password = My.Settings.password
        connection.dbserver = My.Settings.dbserver
        connection.isTrusted = My.Settings.isTrusted
        cnstr = connection.cnStr
        mainForm.cnstr = cnstr
        _username = username
    End Sub

    ''' <summary>
    ''' Hashes the UTF-16 bytes of the text with MD5 and returns the 16 hash bytes as
    ''' hyphen-separated hex pairs. That gives a 47-character string (32 hex digits plus 15
    ''' hyphens), and this text form is what gets stored in the password column.
    ''' </summary>
    Function EncryptString(ByVal sourceString As String) As String
        '1. Convert the string into a byte array
        Dim tmpSource As Byte() = (New UnicodeEncoding).GetBytes(sourceString)
        '2. Create the provider 
        Dim provider As New MD5CryptoServiceProvider
        '3. Compute hash, one-way encryption
        Dim EncryptedBytes As Byte() = provider.ComputeHash(tmpSource)
        '4. Convert the hashed bytes to a string
        Return BitConverter.ToString(EncryptedBytes)
    End Function

    ''' <summary>
    ''' Counts only active rows, so an inactive user with the same name reports False. The Finally
    ''' block closes the connection, but any exception still reaches the caller, where add and
    ''' delete catch it.
    ''' </summary>
    Private Function userExists(ByVal name As String) As Boolean
        Dim existsConnection As SqlConnection = New SqlConnection(cnstr)
        Dim existsCommand As SqlCommand = New SqlCommand("SELECT * FROM Users WHERE username = @username AND active = 1", existsConnection)
        existsCommand.Parameters.AddWithValue("@username", If(name, String.Empty))
        Try
            existsConnection.Open()
            Return existsCommand.ExecuteReader.HasRows
        Finally
            existsConnection.Close()
            existsConnection.Dispose()
        End Try
    End Function
    ''' <summary>
    ''' Returns True when an active row exists for the current username. If the query throws, the
    ''' message is shown and the function ends without a Return, so Visual Basic returns the default
    ''' value, False.
    ''' </summary>
    Function check_user() As Boolean
        Dim userCheckerConnection As SqlConnection = New SqlConnection(cnstr)
        Dim userCheckerCommand As SqlCommand
        Dim userCheckerQuery As String = "SELECT * FROM Users WHERE username = @username AND active = 1"
        userCheckerCommand = New SqlCommand(userCheckerQuery, userCheckerConnection)
        userCheckerCommand.Parameters.AddWithValue("@username", If(_username, String.Empty))
        Try
            userCheckerConnection.Open()
            Dim reader As SqlDataReader = userCheckerCommand.ExecuteReader
            If reader.HasRows Then
                Return True
            Else
                Return False
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            userCheckerConnection.Close()
            userCheckerConnection.Dispose()
        End Try
    End Function
    ''' <summary>
    ''' The password is hashed before storing, and active is written as 1 or 0. A row is only
    ''' inserted when no active row with that username already exists.
    ''' </summary>
    Sub add(ByVal username As String, ByVal password As String, ByVal plant As String, ByVal account As String, ByVal type As String, ByVal isActive As Boolean)
        Dim addConnection As SqlConnection = New SqlConnection(cnstr)
        Dim addCommand As SqlCommand
        Dim addQuery As String
        Dim intActiveStatus As Integer = 0

        If isActive Then
            intActiveStatus = 1
        Else
            intActiveStatus = 0
        End If

        ' Because the INSERT has no column list, the Users table's columns must be in this order:
        ' username, password, plant, account, type, active.
        addQuery = "INSERT INTO Users VALUES(@username,@password,@plant,@account,@type,@active)"
        addCommand = New SqlCommand(addQuery, addConnection)
        addCommand.Parameters.AddWithValue("@username", If(username, String.Empty))
        addCommand.Parameters.AddWithValue("@password", EncryptString(password))
        addCommand.Parameters.AddWithValue("@plant", If(plant, String.Empty))
        addCommand.Parameters.AddWithValue("@account", If(account, String.Empty))
        addCommand.Parameters.AddWithValue("@type", If(type, String.Empty))
        addCommand.Parameters.AddWithValue("@active", intActiveStatus)
        Try
            addConnection.Open()
            ' The duplicate check runs on its own connection; addConnection is opened first, so a
            ' failure to connect shows its error before any check is made.
            If userExists(username) = False Then
                addCommand.ExecuteNonQuery()
                MessageBox.Show("Successfully Saved.", "System User", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Else
                MessageBox.Show("User already exists in the database.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            addConnection.Close()
            addConnection.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Finds the row by the username this instance holds, not by the username argument, so passing
    ''' a different name renames the user. No existence check is made; if no row matches, nothing
    ''' changes but the success message is still shown.
    ''' </summary>
    Sub edit(ByVal username As String, ByVal password As String, ByVal plant As String, ByVal account As String, ByVal type As String, ByVal isActive As Boolean)
        Dim editConnection As SqlConnection = New SqlConnection(cnstr)
        Dim editCommand As SqlCommand
        Dim editQuery As String
        Dim intActiveStatus As Integer = 0

        If isActive Then
            intActiveStatus = 1
        Else
            intActiveStatus = 0
        End If

        editQuery = "UPDATE Users SET username = @username,password = @password,plant = @plant,account = @account,userType = @type,active = @active WHERE username = @oldUsername"
        editCommand = New SqlCommand(editQuery, editConnection)
        editCommand.Parameters.AddWithValue("@username", If(username, String.Empty))
        ' Me.password queries the stored value for the instance's username. If the caller passes
        ' back that stored hash unchanged, it is written as is; any other text, such as a newly
        ' typed password, is hashed first. This keeps an unchanged password from being hashed a
        ' second time.
        editCommand.Parameters.AddWithValue("@password", If(password = Me.password, password, EncryptString(password)))
        editCommand.Parameters.AddWithValue("@plant", If(plant, String.Empty))
        editCommand.Parameters.AddWithValue("@account", If(account, String.Empty))
        editCommand.Parameters.AddWithValue("@type", If(type, String.Empty))
        editCommand.Parameters.AddWithValue("@active", intActiveStatus)
        ' The instance field is the match key, so the instance must have been created with, or
        ' assigned, the user's current name before edit is called.
        editCommand.Parameters.AddWithValue("@oldUsername", If(_username, String.Empty))
        Try
            editConnection.Open()
            editCommand.ExecuteNonQuery()
            MessageBox.Show("Successfully Saved.", "System User", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            editConnection.Close()
            editConnection.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' The DELETE matches inactive rows as well, but it only runs when userExists finds an active
    ''' row. An inactive user therefore gets the "does not exist" message and is left in the table.
    ''' </summary>
    Sub delete(ByVal username As String)
        Dim deleteConnection As SqlConnection = New SqlConnection(cnstr)
        Dim deleteCommand As SqlCommand
        Dim deleteQuery As String = "DELETE FROM Users WHERE username = @username"
        deleteCommand = New SqlCommand(deleteQuery, deleteConnection)
        deleteCommand.Parameters.AddWithValue("@username", If(username, String.Empty))
        Try
            deleteConnection.Open()
            If userExists(username) = True Then
                deleteCommand.ExecuteNonQuery()
                MessageBox.Show("Successfully Deleted.", "System User", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Else
                MessageBox.Show("User does not exists in the database.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            deleteConnection.Close()
            deleteConnection.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Returns plant names in alphabetical order. If a read fails, the error is shown and the names
    ''' read so far are returned, which may be an empty list but is never Nothing.
    ''' </summary>
    Function getPlants() As List(Of String)
        Dim plant As New List(Of String)

        Dim plantConnection As SqlConnection = New SqlConnection(cnstr)
        Dim plantCommand As SqlCommand
        Dim plantQuery As String = "SELECT * FROM Plants ORDER BY plantName"
        plantCommand = New SqlCommand(plantQuery, plantConnection)
        Try
            plantConnection.Open()
            Dim reader As SqlDataReader = plantCommand.ExecuteReader
            While reader.Read
                ' Only the plantName column is used, even though the query selects every column.
                plant.Add(reader("plantName"))
            End While
            plantConnection.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            plantConnection.Close()
        End Try

        Return plant
    End Function
    ''' <summary>
    ''' Returns account names sorted by accountName. It handles errors the same way as getPlants,
    ''' returning a partial or empty list.
    ''' </summary>
    Function getAccounts() As List(Of String)
        Dim account As New List(Of String)

        Dim accountConnection As SqlConnection = New SqlConnection(cnstr)
        Dim accountCommand As SqlCommand
        Dim accountQuery As String = "SELECT * FROM Accounts ORDER BY accountName"
        accountCommand = New SqlCommand(accountQuery, accountConnection)
        Try
            accountConnection.Open()
            Dim reader As SqlDataReader = accountCommand.ExecuteReader
            While reader.Read
                account.Add(reader("accountName"))
            End While
            accountConnection.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            accountConnection.Close()
        End Try

        Return account
    End Function

	''' <summary>
	''' Set by both constructors. Every method opens and closes its own SqlConnection from this
	''' string, so no connection is shared between calls.
	''' </summary>
	Private cnstr As String
	''' <summary>
	''' Only assigned by the username constructor, which uses it to build cnstr; no other method
	''' reads it.
	''' </summary>
	Private connection As Connection
End Class
