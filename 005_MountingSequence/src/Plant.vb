' Reads and maintains rows of the PLANTS table. getplant loads the first returned row into the
' properties, and retrievePlant lists every plantCode. The add, update and delete methods write
' from the properties or their arguments after asking checkExistplant, so duplicate codes are
' refused and missing ones are reported. Each method opens its own SqlConnection from the
' connection string set in the constructor and shows errors in a message box instead of throwing
' them. The read methods name KANBAN.DBO.PLANTS, while the others use PLANTS in the connection's
' default database.
Imports System.Data.SqlClient
Public Class Plant

    Private cnstr As String
    Private _plantCode As String
    Private _plantName As String
    Private _createdby As String
    Private _createddate As Date
    ''' <summary>
    ''' Query text shared by the maintenance methods and checkExistplant, each of which assigns it
    ''' before building a command. getplant and retrievePlant declare a local of the same name that
    ''' hides it.
    ''' </summary>
    Private myquery As String

#Region "Properties"

    Property plantCode() As String
        Get
            Return _plantCode
        End Get
        Set(ByVal value As String)
            _plantCode = value
        End Set
    End Property

    Property plantName() As String
        Get
            Return _plantName
        End Get
        Set(ByVal value As String)
            _plantName = value
        End Set
    End Property

    Property createdby() As String
        Get
            Return _createdby
        End Get
        Set(ByVal value As String)
            _createdby = value
        End Set
    End Property

    Property createddate() As Date
        Get
            Return _createddate
        End Get
        Set(ByVal value As Date)
            _createddate = value
        End Set
    End Property

#End Region

    Public Sub New()
        ' Every method builds its connection from cnstr, so it is set here before any of them can
        ' run.
        cnstr = mainForm.cnstr
    End Sub

    ''' <summary>
    ''' Fills the properties from the first row PLANTS returns. With no WHERE or ORDER BY, the
    ''' server chooses which row that is, and on an empty table the properties keep their earlier
    ''' values.
    ''' </summary>
    Public Sub getplant()
        Dim con1 As New SqlConnection(cnstr)
        Dim myquery As String
        Dim cmd1 As SqlCommand
        Dim dreader As SqlDataReader


        myquery = "SELECT * FROM KANBAN.DBO.PLANTS"
        cmd1 = New SqlCommand(myquery, con1)

        Try
            con1.Open()

            dreader = cmd1.ExecuteReader
            If dreader.HasRows Then
                dreader.Read()
                ' Item returns Object, so these assignments convert implicitly. A DBNull column
                ' throws into the Catch, and the properties set before it keep their values.
                plantCode = dreader.Item("plantCode")
                plantName = dreader.Item("plantName")
                createdby = dreader.Item("createdby")
                createddate = dreader.Item("createddate")
            End If

        Catch ex As exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

        ' Closing sits after the Try rather than in a Finally. Because the Catch takes every
        ' exception, it is still reached after a caught error.
        con1.Close()
        con1.Dispose()

    End Sub

    ''' <summary>
    ''' Returns every plantCode in the order the server yields rows. After a caught error it returns
    ''' the codes read so far, possibly none.
    ''' </summary>
    Public Function retrievePlant() As List(Of String)
        Dim plantCodeList As New List(Of String)
        Dim con1 As New SqlConnection(cnstr)
        Dim myquery As String
        Dim cmd1 As SqlCommand
        Dim dreader As SqlDataReader


        myquery = "SELECT * FROM KANBAN.DBO.PLANTS"
        cmd1 = New SqlCommand(myquery, con1)

        Try
            con1.Open()

            dreader = cmd1.ExecuteReader

            While (dreader.Read())
                plantCodeList.Add(dreader.Item("plantCode"))
            End While

        Catch ex As exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            con1.Close()
            con1.Dispose()
        End Try
        'returns all the plantCode from the sql server-database
        Return plantCodeList
    End Function

#Region "Plant Maintenance"
    '.....Maintenance for Plant CRUD....
    Public Sub AddRecordPlant()
        ' Inserts the current property values as a new plant unless a row with the same plantCode
        ' already exists. createddate is sent exactly as the caller set it.
        Dim con1 As New SqlConnection(cnstr)
        myquery = "INSERT INTO PLANTS (plantCode, plantName, createdby, createddate) VALUES (@plantCode, @plantName, @createdby, @createddate)"

        Dim cmd1 As New SqlCommand(myquery, con1)
        cmd1.Parameters.AddWithValue("@plantCode", If(plantCode, String.Empty))
        cmd1.Parameters.AddWithValue("@plantName", If(plantName, String.Empty))
        cmd1.Parameters.AddWithValue("@createdby", If(createdby, String.Empty))
        cmd1.Parameters.AddWithValue("@createddate", createddate)

        Try
            con1.Open()
            ' checkExistplant opens a second connection of its own and reassigns myquery, but cmd1
            ' already holds the INSERT text, so the insert is unaffected.
            If Not (checkExistplant(plantCode)) Then
                cmd1.ExecuteNonQuery()
            Else
                MessageBox.Show("Plant already exists in the database.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        Catch ex As exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            con1.Close()
            con1.Dispose()
        End Try
    End Sub


    ''' <summary>
    ''' Rewrites the row keyed by oldPlant with all four property values, which is how a plantCode
    ''' gets renamed.
    ''' </summary>
    Public Sub UpdateRecordPlant(ByVal oldPlant As String)
        Dim con1 As New SqlConnection(cnstr)

        myquery = "Update PLANTS SET plantCode = @plantCode,plantName = @plantName,createdby = " & _
                    "@createdby,createddate = @createddate WHERE plantCode = @oldPlant"

        Dim cmd1 As New SqlCommand(myquery, con1)
        cmd1.Parameters.AddWithValue("@plantCode", If(plantCode, String.Empty))
        cmd1.Parameters.AddWithValue("@plantName", If(plantName, String.Empty))
        cmd1.Parameters.AddWithValue("@createdby", If(createdby, String.Empty))
        cmd1.Parameters.AddWithValue("@createddate", createddate)
        cmd1.Parameters.AddWithValue("@oldPlant", If(oldPlant, String.Empty))

        Try
            con1.Open()
            ' The update runs when the code is kept, or when no row already has the new plantCode.
            If plantCode = oldPlant OrElse Not (checkExistplant(plantCode)) Then
                ' Example: with oldPlant "A", a plantCode of "A" updates at once, since
                ' checkExistplant would find A's own row. A plantCode of "B" updates only if no B
                ' row exists; otherwise the message below appears.
                cmd1.ExecuteNonQuery()
            Else
                MessageBox.Show("Plant already exists in the database.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        Catch ex As exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            con1.Close()
            con1.Dispose()
        End Try
    End Sub


    ''' <summary>
    ''' The parameter hides the plantCode property, so the row deleted is the one named by the
    ''' argument, not the loaded one.
    ''' </summary>
    Public Sub deleteRecordPlant(ByVal plantCode As String)
        Dim con1 As New SqlConnection(cnstr)
        myquery = "DELETE FROM PLANTS where plantCode = @plantCode"

        Dim cmd2 As New SqlCommand(myquery, con1)
        cmd2.Parameters.AddWithValue("@plantCode", If(plantCode, String.Empty))

        Try
            con1.Open()
            If (checkExistplant(plantCode)) Then
                cmd2.ExecuteNonQuery()
            Else
                MessageBox.Show("Plant does not exists in the database.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        Catch ex As exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            con1.Close()
            con1.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Returns True when any PLANTS row has the given code, and False when none does or the query
    ''' fails. It uses its own connection, so callers can call it while their own connection is
    ''' open.
    ''' </summary>
    Function checkExistplant(ByVal plantCode As String) As Boolean

        Dim con1 As New SqlConnection(cnstr)
        Dim cmd1 As SqlCommand
        Dim existplant As Boolean = False

        myquery = "SELECT * FROM PLANTS WHERE plantCode = @plantCode"
        cmd1 = New SqlCommand(myquery, con1)
        cmd1.Parameters.AddWithValue("@plantCode", If(plantCode, String.Empty))

        Try
            con1.Open()

            Dim dreader As SqlDataReader
            dreader = cmd1.ExecuteReader
            If (dreader.HasRows) Then
                existplant = True
            Else
                existplant = False
            End If
        Catch ex As exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            con1.Close()
            con1.Dispose()
        End Try

        Return existplant
    End Function
#End Region


End Class
