' Holds one machine record, writes it to or removes it from the KMACHINE table, and lists machine
' names for a plant. Each of add, update and delete opens its own SqlConnection from the string
' copied at construction. Each runs one parameterized statement, closes the connection in Finally,
' and reports success or the exception text in a message box instead of throwing. Set the
' properties before add or update, and set code before delete, because these methods read the
' backing fields at the moment they are called.
Imports System.Data.SqlClient
Imports Mounting_Sequence.mainForm

Public Class Machine
    Dim _mCode As String
    Dim _mName As String
    Dim _mModel As String
    Dim _plant As String
    Dim _line As String
    Dim _isActive As Boolean
    ''' <summary>
    ''' Copied from mainForm.cnstr once, in New, so a later change to mainForm.cnstr does not reach
    ''' an instance that already exists.
    ''' </summary>
    Dim cnstr As String

    Public Property code As String
        Get
            Return _mCode
        End Get
        Set(ByVal value As String)
            _mCode = value
        End Set
    End Property
    Public Property name As String
        Get
            Return _mName
        End Get
        Set(ByVal value As String)
            _mName = value
        End Set
    End Property
    Public Property model As String
        Get
            Return _mModel
        End Get
        Set(ByVal value As String)
            _mModel = value
        End Set
    End Property
    Public Property plant As String
        Get
            Return _plant
        End Get
        Set(ByVal value As String)
            _plant = value
        End Set
    End Property
    Public Property line As String
        Get
            Return _line
        End Get
        Set(ByVal value As String)
            _line = value
        End Set
    End Property
    Public Property active As Boolean
        Get
            Return _isActive
        End Get
        Set(ByVal value As Boolean)
            _isActive = value
        End Set
    End Property

    Public Sub New()
        cnstr = mainForm.cnstr
    End Sub

    Public Sub add()
        Dim myConnection As New SqlConnection(cnstr)
        Dim strSQL As String
        Dim myCommand As SqlCommand
        Dim myException As Exception
        ' KACTIVE is stored as an integer flag: True becomes 1 and False stays 0.
        Dim is_Active As Integer = 0

        If _isActive = True Then
            is_Active = 1
        Else
            is_Active = 0
        End If

        ' There is no column list, so the seven values must be in KMACHINE's column order.
        strSQL = "INSERT INTO KMACHINE VALUES(@code,@name,@model,@plant,@line,@updtime,@active)"
        myCommand = New SqlCommand(strSQL, myConnection)
        ' Nothing is turned into an empty string because a parameter whose value is Nothing counts
        ' as not supplied, and the command would fail.
        myCommand.Parameters.AddWithValue("@code", If(_mCode, ""))
        myCommand.Parameters.AddWithValue("@name", If(_mName, ""))
        myCommand.Parameters.AddWithValue("@model", If(_mModel, ""))
        myCommand.Parameters.AddWithValue("@plant", If(_plant, ""))
        myCommand.Parameters.AddWithValue("@line", If(_line, ""))
        ' The timestamp is sent as a typed date, so the PC's regional settings do not change it.
        myCommand.Parameters.AddWithValue("@updtime", DateTime.Now)
        myCommand.Parameters.AddWithValue("@active", is_Active)

        Try
            myConnection.Open()
            myCommand.ExecuteNonQuery()
            ' Any SqlException is caught and only shown to the user, so the caller is not told
            ' whether the insert worked.
            MessageBox.Show("Successfully Saved.", "Add Machine", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Catch myException
            MessageBox.Show(myException.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            ' Close and Dispose run after both success and error, so the connection is not left
            ' open.
            myConnection.Close()
            myConnection.Dispose()
        End Try
    End Sub

    Public Sub update()
        Dim myConnection As New SqlConnection(cnstr)
        Dim strSQL As String
        Dim myCommand As SqlCommand
        Dim myException As Exception
        Dim is_Active As Integer = 0

        If _isActive = True Then
            is_Active = 1
        Else
            is_Active = 0
        End If

        ' Every column except the key is overwritten. KMCHCODE only selects the row, so this
        ' method cannot change a machine's code.
        strSQL = "UPDATE KMACHINE SET KMCHNAME = @name,KMCHMODEL = @model,KMCHPLANT = @plant,KMCHLINE = @line,KUPDTTIME = @updtime,KACTIVE = @active WHERE KMCHCODE = @code"
        myCommand = New SqlCommand(strSQL, myConnection)
        myCommand.Parameters.AddWithValue("@name", If(_mName, ""))
        myCommand.Parameters.AddWithValue("@model", If(_mModel, ""))
        myCommand.Parameters.AddWithValue("@plant", If(_plant, ""))
        myCommand.Parameters.AddWithValue("@line", If(_line, ""))
        myCommand.Parameters.AddWithValue("@updtime", DateTime.Now)
        myCommand.Parameters.AddWithValue("@active", is_Active)
        ' SqlClient binds parameters by name, so it does not matter that @code is added last.
        myCommand.Parameters.AddWithValue("@code", If(_mCode, ""))

        Try
            myConnection.Open()
            ' The affected-row count is not read, so the success message appears even when no row
            ' has this code.
            myCommand.ExecuteNonQuery()
            MessageBox.Show("Successfully Saved.", "Update Machine", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Catch myException
            MessageBox.Show(myException.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            myConnection.Close()
            myConnection.Dispose()
        End Try
    End Sub

    Public Sub delete()
        Dim myConnection As New SqlConnection(cnstr)
        Dim strSQL As String
        Dim myCommand As SqlCommand
        Dim myException As Exception

        ' Deletes by code only. A code that matches nothing deletes no rows and still shows the
        ' success message.
        strSQL = "DELETE FROM KMACHINE WHERE KMCHCODE = @code"
        myCommand = New SqlCommand(strSQL, myConnection)
        myCommand.Parameters.AddWithValue("@code", If(_mCode, ""))
        Try
            myConnection.Open()
            myCommand.ExecuteNonQuery()
            MessageBox.Show("Successfully Deleted.", "Delete Machine", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Catch myException
            MessageBox.Show(myException.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            myConnection.Close()
            myConnection.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Returns the names of the machines in the given plant, not their codes, ordered by machine
    ''' code. The argument shadows the plant property, so the object's own plant is not used. A
    ''' plant with no machines, or a failed query, gives an empty list, and any rows read before an
    ''' error stay in it.
    ''' </summary>
    Public Function getMachines(ByVal plant As String) As List(Of String)
        Dim strSQL As String
        Dim myCommand As SqlCommand
        Dim myException As Exception
        Dim machine_list As New List(Of String)
        Dim myConnection As New SqlConnection(cnstr)

        strSQL = "SELECT * FROM KMACHINE WHERE KMCHPLANT = @plant ORDER BY KMCHCODE"
        myCommand = New SqlCommand(strSQL, myConnection)
        myCommand.Parameters.AddWithValue("@plant", If(plant, ""))

        Try
            myConnection.Open()
            Dim rdr As SqlDataReader
            rdr = myCommand.ExecuteReader
            While rdr.Read
                machine_list.Add(rdr("KMCHNAME"))
            End While
            ' Closing the connection also closes the reader that is still open on it.
            myConnection.Close()
        Catch myException
            MessageBox.Show(myException.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            myConnection.Close()
        End Try

        Return machine_list
    End Function

End Class
