' Maintains the kparts list of part numbers and descriptions: add inserts a part, edit changes a
' part's number or description, and delete removes a part after an existence check. The object's
' partNo identifies the existing row for edit and check_part, while the new values come in as
' arguments. The parameterless constructor reuses mainForm.cnstr. The constructor that takes a
' part number builds the string from saved settings through Connection and writes it back to
' mainForm.cnstr.
Imports System.Data.SqlClient
Imports Mounting_Sequence.mainForm
Imports Mounting_Sequence.Connection

Public Class Parts
    Dim _partNo As String
    Dim _partDesc As String
    Dim cnstr As String
    ''' <summary>
    ''' Set only by the constructor that takes a part number.
    ''' </summary>
    Dim dbConnection As Connection

    Public Property partNo As String
        Get
            Return _partNo
        End Get
        Set(ByVal value As String)
            _partNo = value
        End Set
    End Property
    Public Property partDesc As String
        Get
            Return _partDesc
        End Get
        Set(ByVal value As String)
            _partDesc = value
        End Set
    End Property

    Public Sub New()
        cnstr = mainForm.cnstr
    End Sub

    ''' <summary>
    ''' Copies server, database, username, password, dbserver and isTrusted from My.Settings into a
    ''' Connection and takes its cnStr. Assigning it to mainForm.cnstr means that Machine, Mounting,
    ''' PartsPrep and Parts objects later built with New() use this same string.
    ''' </summary>
    Public Sub New(ByVal partno As String)
        dbConnection = New Connection
        dbConnection.server = My.Settings.Item("server")
        dbConnection.database = My.Settings.Item("database")
        dbConnection.username = My.Settings.Item("username")
        dbConnection.password = My.Settings.Item("password")
        dbConnection.dbserver = My.Settings.Item("dbserver")
        dbConnection.isTrusted = My.Settings.Item("isTrusted")
        cnstr = dbConnection.cnStr
        Mounting_Sequence.mainForm.cnstr = cnstr
        _partNo = partno
    End Sub

    ''' <summary>
    ''' Uses only its arguments, not the partNo property, and shows no success message.
    ''' </summary>
    Public Sub add(ByVal kptpartno As String, ByVal kptdesc As String)
        Dim myConnection As New SqlConnection(cnstr)
        Dim strSQL As String
        Dim myCommand As SqlCommand
        Dim myException As Exception

        strSQL = "INSERT INTO kparts([KPTPARTNUM],[KPTDESCRIPTION]) VALUES (@kptpartno,@kptdesc)"
        myCommand = New SqlCommand(strSQL, myConnection)
        myCommand.Parameters.AddWithValue("@kptpartno", If(kptpartno, ""))
        myCommand.Parameters.AddWithValue("@kptdesc", If(kptdesc, ""))

        Try
            myConnection.Open()
            myCommand.ExecuteNonQuery()
        Catch myException
            MessageBox.Show(myException.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            myConnection.Close()
            myConnection.Dispose()
        End Try
    End Sub

    Public Sub edit(ByVal kptpartno As String, ByVal kptdesc As String)
        Dim myConnection As New SqlConnection(cnstr)
        Dim strSQL As String
        Dim myCommand As SqlCommand
        Dim myException As Exception

        ' Finds the row by the part number the object holds and can change that key itself. An
        ' object built with New("P1") that calls edit("P2", "Cap") turns row P1 into P2 with
        ' description Cap. partNo is not updated afterwards, so a second edit on the same object
        ' still looks for P1.
        strSQL = "UPDATE kparts SET kptpartnum = @kptpartno, kptdescription = " & _
                  "@kptdesc WHERE kptpartnum = @partno"
        myCommand = New SqlCommand(strSQL, myConnection)
        myCommand.Parameters.AddWithValue("@kptpartno", If(kptpartno, ""))
        myCommand.Parameters.AddWithValue("@kptdesc", If(kptdesc, ""))
        myCommand.Parameters.AddWithValue("@partno", If(_partNo, ""))

        Try
            myConnection.Open()
            myCommand.ExecuteNonQuery()
            MessageBox.Show("Successfully Saved.", "System User", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Catch myException
            MessageBox.Show(myException.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            myConnection.Close()
            myConnection.Dispose()
        End Try
    End Sub

    Public Sub delete(ByVal kptpartno As String)
        Dim myConnection As New SqlConnection(cnstr)
        Dim strSQL As String
        Dim myCommand As SqlCommand
        Dim myException As Exception

        strSQL = "DELETE FROM kparts WHERE kptpartnum = @kptpartno"
        myCommand = New SqlCommand(strSQL, myConnection)
        myCommand.Parameters.AddWithValue("@kptpartno", If(kptpartno, ""))
        Try
            myConnection.Open()

            ' check_part opens a second connection of its own and looks up the object's partNo,
            ' not kptpartno. The row that is tested and the row that is deleted are the same only
            ' when these two values match.
            If check_part() = True Then
                myCommand.ExecuteNonQuery()
                MessageBox.Show("Successfully Deleted.", "System User", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Else
                MessageBox.Show("User does not exists in the database.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        Catch myException
            MessageBox.Show(myException.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            myConnection.Close()
            myConnection.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Returns whether any kparts row has the object's partNo. On an exception the message is shown
    ''' and no Return is reached, so the function yields False, the Boolean default.
    ''' </summary>
    Public Function check_part() As Boolean
        Dim myConnection As New SqlConnection(cnstr)
        Dim strSQL As String
        Dim myCommand As SqlCommand
        Dim myException As Exception

        strSQL = "SELECT * FROM kparts WHERE kptpartnum = @partno"
        myCommand = New SqlCommand(strSQL, myConnection)
        myCommand.Parameters.AddWithValue("@partno", If(_partNo, ""))

        Try
            myConnection.Open()
            Dim rdr As SqlDataReader
            rdr = myCommand.ExecuteReader
            If rdr.HasRows = True Then
                Return True
            Else
                Return False
            End If
        Catch myException
            MessageBox.Show(myException.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            ' Finally runs after Return has already chosen the result, and closing the connection
            ' also ends the reader.
            myConnection.Close()
            myConnection.Dispose()
        End Try
    End Function

End Class
