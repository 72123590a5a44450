' Saves one machine record to the KMACHINE table through the connection string held by
' mainForm.cnstr. Callers set the properties and then call add, update or delete. Each of these
' opens its own connection, runs one parameterised command and shows either a success message or
' the exception text in a message box, so the caller gets no return value to detect failure.
' getMachines does not use the instance's fields; it lists machine names for a given plant.
Imports System.Data.SqlClient

Public Class Machine

    Private _mCode As String
    Private _mName As String
    Private _mModel As String
    Private _plant As String
    Private _line As String
    Private _isActive As Boolean

    ''' <summary>
    ''' The value is copied when the instance is created, so a later reassignment of mainForm.cnstr
    ''' does not reach existing instances.
    ''' </summary>
    Private cnstr As String = mainForm.cnstr

    Public Property code() As String
        Get
            Return _mCode
        End Get
        Set(ByVal value As String)
            _mCode = value
        End Set
    End Property

    Public Property name() As String
        Get
            Return _mName
        End Get
        Set(ByVal value As String)
            _mName = value
        End Set
    End Property

    Public Property model() As String
        Get
            Return _mModel
        End Get
        Set(ByVal value As String)
            _mModel = value
        End Set
    End Property

    Public Property plant() As String
        Get
            Return _plant
        End Get
        Set(ByVal value As String)
            _plant = value
        End Set
    End Property

    Public Property line() As String
        Get
            Return _line
        End Get
        Set(ByVal value As String)
            _line = value
        End Set
    End Property

    Public Property active() As Boolean
        Get
            Return _isActive
        End Get
        Set(ByVal value As Boolean)
            _isActive = value
        End Set
    End Property


    Public Sub add()
        Dim cn As New SqlConnection(cnstr)
        ' The flag goes into the SQL text as a literal 1 or 0, the only two values it can take.
        Dim isActive As Integer = 0

        If _isActive Then
            isActive = 1
        Else
            isActive = 0
        End If

        ' No column list is given, so values bind by position: code, name, model, plant, line,
        ' time, active. The table's column order must match. The time is the client clock, sent as
        ' a typed parameter.
        Dim sqlStr As String = "INSERT INTO KMACHINE VALUES(@code,@name,@model,@plant,@line,@time," & isActive & ")"
        Dim cmd As New SqlCommand(sqlStr, cn)
        cmd.Parameters.AddWithValue("@time", DateTime.Now)
        ' A property left as Nothing is sent as an empty string, because a parameter added with a
        ' Nothing value would be treated as not supplied.
        cmd.Parameters.AddWithValue("@code", If(_mCode, String.Empty))
        cmd.Parameters.AddWithValue("@name", If(_mName, String.Empty))
        cmd.Parameters.AddWithValue("@model", If(_mModel, String.Empty))
        cmd.Parameters.AddWithValue("@plant", If(_plant, String.Empty))
        cmd.Parameters.AddWithValue("@line", If(_line, String.Empty))

        Try
            cn.Open()
            cmd.ExecuteNonQuery()
            MessageBox.Show("Successfully Saved.", "Add Machine", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Catch excpt As Exception
            MessageBox.Show(excpt.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            cn.Close()
            cn.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Rows are matched on KMCHCODE, so the code property chooses the row and cannot itself be
    ''' changed here. If no row has that code, nothing changes and the success message still shows.
    ''' </summary>
    Public Sub update()
        Dim cn As New SqlConnection(cnstr)
        Dim isActive As Integer = 0

        If _isActive Then
            isActive = 1
        Else
            isActive = 0
        End If

        ' KUPDTTIME receives the client clock, the same source add uses for its time column.
        Dim sqlStr As String = "UPDATE KMACHINE SET KMCHNAME = @name,KMCHMODEL = @model,KMCHPLANT = @plant,KMCHLINE = @line,KUPDTTIME = @time,KACTIVE = " & isActive & " WHERE KMCHCODE = @code"
        Dim cmd As New SqlCommand(sqlStr, cn)
        cmd.Parameters.AddWithValue("@time", DateTime.Now)
        cmd.Parameters.AddWithValue("@name", If(_mName, String.Empty))
        cmd.Parameters.AddWithValue("@model", If(_mModel, String.Empty))
        cmd.Parameters.AddWithValue("@plant", If(_plant, String.Empty))
        cmd.Parameters.AddWithValue("@line", If(_line, String.Empty))
        cmd.Parameters.AddWithValue("@code", If(_mCode, String.Empty))

        Try
            cn.Open()
            cmd.ExecuteNonQuery()
            MessageBox.Show("Successfully Saved.", "Update Machine", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Catch excpt As Exception
            MessageBox.Show(excpt.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            cn.Close()
            cn.Dispose()
        End Try

    End Sub

    ''' <summary>
    ''' Removes every row with the current code. The success message appears even when zero rows
    ''' matched.
    ''' </summary>
    Public Sub delete()
        Dim cn As New SqlConnection(cnstr)
        Dim sqlStr As String = "DELETE FROM KMACHINE WHERE KMCHCODE = @code"
        Dim cmd As New SqlCommand(sqlStr, cn)
        cmd.Parameters.AddWithValue("@code", If(_mCode, String.Empty))

        Try
            cn.Open()
            cmd.ExecuteNonQuery()
            MessageBox.Show("Successfully Deleted.", "Delete Machine", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Catch excpt As Exception
            MessageBox.Show(excpt.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            cn.Close()
            cn.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Returns the KMCHNAME of each row for the plant, ordered by code rather than by name. After
    ''' an error it shows the message and returns the names read before the failure, or an empty
    ''' list.
    ''' </summary>
    Public Function getMachines(ByVal plant As String) As List(Of String)
        Dim machines As New List(Of String)
        Dim cn As New SqlConnection(cnstr)
        Dim sqlStr As String = "SELECT * FROM KMACHINE WHERE KMCHPLANT = @plant ORDER BY KMCHCODE"
        Dim cmd As New SqlCommand(sqlStr, cn)
        cmd.Parameters.AddWithValue("@plant", If(plant, String.Empty))

        Try
            cn.Open()

            Dim dr As SqlDataReader = cmd.ExecuteReader

            While dr.Read
                ' The reader gives back an Object. A NULL name arrives as DBNull, fails the
                ' conversion to String and ends the loop through the Catch.
                machines.Add(dr("KMCHNAME"))
            End While

            cn.Close()

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            cn.Close()
        End Try
        Return machines
    End Function

End Class
