''' <summary>
''' Holds connection settings and builds a connection string from them each time cnStr is read. The
''' dbserver value chooses the format. "DBF" gives an OLE DB string whose data source is the server
''' folder joined to the database name with a backslash. "SQL Server" gives a SqlClient-style string
''' that uses Windows authentication when isTrusted is set, and the user name and password
''' otherwise. Any other dbserver value, including Nothing, gives an empty string.
''' </summary>
Public Class Connection

    Private _server As String
    Private _database As String
    Private _dbserver As String
    Private _username As String
    Private _password As String
    Private _isActive As Boolean
    Private _trusted As Boolean

    Public Property server() As String
        Get
            Return _server
        End Get
        Set(ByVal value As String)
            _server = value
        End Set
    End Property
    Public Property database() As String
        Get
            Return _database
        End Get
        Set(ByVal value As String)
            _database = value
        End Set
    End Property
    Public Property dbserver() As String
        Get
            Return _dbserver
        End Get
        Set(ByVal value As String)
            _dbserver = value
        End Set
    End Property
    Public Property username() As String
        Get
            Return _username
        End Get
        Set(ByVal value As String)
            _username = value
        End Set
    End Property
    Public Property password() As String
        Get
            Return _password
        End Get
        Set(ByVal value As String)
            _password = value
        End Set
    End Property

    Public Property isTrusted() As Boolean
        Get
            Return _trusted
        End Get
        Set(ByVal value As Boolean)
            _trusted = value
        End Set
    End Property

    ''' <summary>
    ''' Fields are joined in as they stand, without quoting: server "C:\data" with database "parts"
    ''' gives Data Source=C:\data\parts.
    ''' </summary>
    Public ReadOnly Property cnStr() As String
        Get
            Dim constr As String = String.Empty

            Select Case dbserver
                Case "DBF"
                    constr = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & server & "\" & database & ";Extended Properties=""dBASE IV;text;HDR=Yes;FMT=Delimited(,);CharacterSet=65001"";" & "User ID=" & username & ";Password=" & password & ";"
                Case "SQL Server"
                    ' When true, username and password are left out of the string entirely.
                    If isTrusted = True Then
                        constr = "Data Source=" & server & ";Initial Catalog=" & database & ";Trusted_Connection=True"
                    Else
                        constr = "Data Source=" & server & ";Initial Catalog=" & database & ";User ID=" & username & ";Password=" & password & ";"
                    End If
            End Select

            Return constr
        End Get
    End Property

End Class
