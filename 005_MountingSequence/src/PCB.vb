''' <summary>
''' Holds a serial number, a last-update time and the updater's name, and add writes them as one new
''' KPCB row. Callers set the properties first. add then opens its own SqlConnection from the
''' connection string read from mainForm when the object was created, runs the insert, and closes
''' the connection whatever the outcome.
''' </summary>
Public Class PCB

    Private _serialno As String
    Private _lastupdate As Date
    Private _lastupdatedby As String

    Private cnstr As String = mainForm.cnstr

#Region "properties"

    Property serialno() As String
        Get
            Return _serialno
        End Get
        Set(ByVal value As String)
            _serialno = value
        End Set
    End Property
    Property lastupdate() As Date
        Get
            Return _lastupdate
        End Get
        Set(ByVal value As Date)
            _lastupdate = value
        End Set
    End Property
    Property lastupdatedby() As String
        Get
            Return _lastupdatedby
        End Get
        Set(ByVal value As String)
            _lastupdatedby = value
        End Set
    End Property


#End Region

    Public Sub add()

        Dim con1 As New SqlClient.SqlConnection(cnstr)
        Dim qstr As String
        Dim cmdx As SqlClient.SqlCommand

        Dim res As Integer = 0

        ' With no column list, the three values fill KPCB's columns by position, so they must
        ' follow the table's column order.
        qstr = "INSERT INTO KPCB VALUES (@serialno, @lastupdate, @lastupdatedby)"
        cmdx = New SqlClient.SqlCommand(qstr, con1)
        ' A Nothing serial or name is sent as an empty string, and an unset lastupdate is sent as
        ' the Date default.
        cmdx.Parameters.AddWithValue("@serialno", If(serialno, String.Empty))
        cmdx.Parameters.AddWithValue("@lastupdate", lastupdate)
        cmdx.Parameters.AddWithValue("@lastupdatedby", If(lastupdatedby, String.Empty))

        ' Failures show a message and are then rethrown, so the caller can tell the row was not
        ' written.
        Try
            con1.Open()
            cmdx.ExecuteNonQuery()
        Catch ex As exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Throw
        Finally
            con1.Close()
            con1.Dispose()
        End Try


    End Sub

End Class
