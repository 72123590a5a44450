' Records mounting entries, built from the properties, into kmounting and kmounting_hist, and
' stores a per-line sequence value in KSETTINGS. add and add_hist take the same three flags
' (reload, QA check and pass/fail) but turn them into different remark strings for their tables.
' Each method opens its own connection from the string copied from mainForm.cnstr. It shows any
' exception in a message box instead of throwing and closes the connection in Finally.
Imports System.Data.SqlClient
Imports Mounting_Sequence.mainForm

Public Class Mounting
    Dim _date As DateTime
    Dim _machine As String
    Dim _revision As String
    Dim _feeder As String
    Dim _partNo As String
    Dim _quantity As Double
    Dim _lotNumber As String
    Dim _operator As String
    Dim _verify As Integer
    ''' <summary>
    ''' Read only by add_hist, where it becomes the remark prefix in the fallback case. add ignores
    ''' it.
    ''' </summary>
    Dim _3pL As String
    Dim cnstr As String
    ''' <summary>
    ''' These two values, and lblserial below, are written only by add. The kmounting_hist inserts
    ''' have no place for them.
    ''' </summary>
    Dim _sequenceno As String
    Dim _lblserial As String

    Public Property mDate As DateTime
        Get
            Return _date
        End Get
        Set(ByVal value As DateTime)
            _date = value
        End Set
    End Property
    Public Property machine As String
        Get
            Return _machine
        End Get
        Set(ByVal value As String)
            _machine = value
        End Set
    End Property
    Public Property lblserial As String
        Get
            Return _lblserial
        End Get
        Set(ByVal value As String)
            _lblserial = value
        End Set
    End Property
    Public Property sequenceno As String
        Get
            Return _sequenceno
        End Get
        Set(ByVal value As String)
            _sequenceno = value
        End Set
    End Property

    Public Property revision As String
        Get
            Return _revision
        End Get
        Set(ByVal value As String)
            _revision = value
        End Set
    End Property
    Public Property feeder As String
        Get
            Return _feeder
        End Get
        Set(ByVal value As String)
            _feeder = value
        End Set
    End Property
    Public Property partno As String
        Get
            Return _partNo
        End Get
        Set(ByVal value As String)
            _partNo = value
        End Set
    End Property
    Public Property quantity As Double
        Get
            Return _quantity
        End Get
        Set(ByVal value As Double)
            _quantity = value
        End Set
    End Property
    Public Property lotNumber As String
        Get
            Return _lotNumber
        End Get
        Set(ByVal value As String)
            _lotNumber = value
        End Set
    End Property
    Public Property mOperator As String
        Get
            Return _operator
        End Get
        Set(ByVal value As String)
            _operator = value
        End Set
    End Property
    Public Property verify As Integer
        Get
            Return _verify
        End Get
        Set(ByVal value As Integer)
            _verify = value
        End Set
    End Property
    Public Property threePL As String
        Get
            Return _3pL
        End Get
        Set(ByVal value As String)
            _3pL = value
        End Set
    End Property

    Public Sub New()
        cnstr = mainForm.cnstr
    End Sub

    ''' <summary>
    ''' Inserts one kmounting row. Its remarks column is built in SQL from a prefix chosen by the
    ''' flags plus 'pass' or 'fail' taken from status. qacheck takes precedence over reload:
    ''' qacheck=True with status=False gives 'qa-fail'. reload=True with qacheck=False and
    ''' status=True gives 'reload-pass'. With both flags False the result is 'op-pass' or 'op-fail'.
    ''' </summary>
    Public Sub add(ByVal reload As Boolean, ByVal qacheck As Boolean, ByVal status As Boolean)
        Dim myConnection As New SqlConnection(cnstr)
        Dim strSQL As String
        Dim myCommand As SqlCommand
        Dim myException As Exception
        Dim stat As Integer = 0
        Dim remarks As String = ""

        If status = False Then
            remarks = "fail"
        Else
            remarks = "pass"
        End If

        ' Only the prefix literal differs between the three statements. All of them give twelve
        ' values in the table's column order, since there is no column list.
        If qacheck = True Then
            strSQL = "INSERT INTO kmounting VALUES (@mdate,@machine,@revision,@feeder,@partno,@quantity,@lotnumber,@moperator,@verify,'qa-' + @remarks,@sequenceno,@lblserial)"
        Else
            If reload = True Then
                strSQL = "INSERT INTO kmounting VALUES (@mdate,@machine,@revision,@feeder,@partno,@quantity,@lotnumber,@moperator,@verify,'reload-' + @remarks,@sequenceno,@lblserial)"
            Else
                strSQL = "INSERT INTO kmounting VALUES (@mdate,@machine,@revision,@feeder,@partno,@quantity,@lotnumber,@moperator,@verify,'op-' + @remarks,@sequenceno,@lblserial)"
            End If
        End If

        myCommand = New SqlCommand(strSQL, myConnection)
        ' The date is sent as a typed date value.
        myCommand.Parameters.AddWithValue("@mdate", mDate)
        ' Strings that are Nothing are sent as empty strings, so every parameter has a value.
        myCommand.Parameters.AddWithValue("@machine", If(machine, ""))
        myCommand.Parameters.AddWithValue("@revision", If(revision, ""))
        myCommand.Parameters.AddWithValue("@feeder", If(feeder, ""))
        myCommand.Parameters.AddWithValue("@partno", If(partno, ""))
        myCommand.Parameters.AddWithValue("@quantity", quantity)
        myCommand.Parameters.AddWithValue("@lotnumber", If(lotNumber, ""))
        myCommand.Parameters.AddWithValue("@moperator", If(mOperator, ""))
        myCommand.Parameters.AddWithValue("@verify", verify)
        myCommand.Parameters.AddWithValue("@remarks", remarks)
        myCommand.Parameters.AddWithValue("@sequenceno", If(sequenceno, ""))
        myCommand.Parameters.AddWithValue("@lblserial", If(lblserial, ""))

        Try
            myConnection.Open()
            ' Unlike Machine, no success message is shown here. Only errors reach the user.
            myCommand.ExecuteNonQuery()
        Catch myException
            MessageBox.Show(myException.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            myConnection.Close()
            myConnection.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Inserts one kmounting_hist row. Here remarks is empty on pass and '-fail' on fail. reload
    ''' alone gives 'reload' or 'reload-fail'. qacheck alone gives 'check' or 'check-fail' and
    ''' writes quantity 0 and an empty lot number whatever the properties hold. Both flags True, or
    ''' both False, fall to the last branch, which uses threePL as the prefix: threePL 'ABC' with a
    ''' failure gives 'ABC-fail'.
    ''' </summary>
    Public Sub add_hist(ByVal reload As Boolean, ByVal qacheck As Boolean, ByVal status As Boolean)
        Dim myConnection As New SqlConnection(cnstr)
        Dim strSQL As String
        Dim myCommand As SqlCommand
        Dim myException As Exception
        Dim stat As Integer = 0
        Dim remarks As String = ""

        If status = False Then
            remarks = "-fail"
        End If

        If reload = True And qacheck = False Then
            strSQL = "INSERT INTO kmounting_hist VALUES (@mdate,@machine,@revision,@feeder,@partno,@quantity,@lotnumber,@moperator,@verify,'reload' + @remarks)"
        ElseIf reload = False And qacheck = True Then
            ' The check branch does not use @quantity, @lotnumber or @threepl, but they are still
            ' bound below. SQL Server accepts parameters that a statement does not reference.
            strSQL = "INSERT INTO kmounting_hist VALUES (@mdate,@machine,@revision,@feeder,@partno,0,'',@moperator,@verify,'check' + @remarks)"
        Else
            strSQL = "INSERT INTO kmounting_hist VALUES (@mdate,@machine,@revision,@feeder,@partno,@quantity,@lotnumber,@moperator,@verify,@threepl + @remarks)"
        End If
        myCommand = New SqlCommand(strSQL, myConnection)
        myCommand.Parameters.AddWithValue("@mdate", mDate)
        myCommand.Parameters.AddWithValue("@machine", If(machine, ""))
        myCommand.Parameters.AddWithValue("@revision", If(revision, ""))
        myCommand.Parameters.AddWithValue("@feeder", If(feeder, ""))
        myCommand.Parameters.AddWithValue("@partno", If(partno, ""))
        myCommand.Parameters.AddWithValue("@quantity", quantity)
        myCommand.Parameters.AddWithValue("@lotnumber", If(lotNumber, ""))
        myCommand.Parameters.AddWithValue("@moperator", If(mOperator, ""))
        myCommand.Parameters.AddWithValue("@verify", verify)
        ' Bound in every branch, though only the last statement reads it. A threePL of Nothing
        ' gives an empty prefix, so the remark is just '' or '-fail'.
        myCommand.Parameters.AddWithValue("@threepl", If(threePL, ""))
        myCommand.Parameters.AddWithValue("@remarks", remarks)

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

    ''' <summary>
    ''' Saves ksequence for a line in KSETTINGS. If any row with that line exists, every such row is
    ''' updated; otherwise one row is inserted. The caller's line and ksequence are used, not the
    ''' object's properties.
    ''' </summary>
    Public Sub addSettings(ByVal line As String, ByVal ksequence As String)
        Dim myConnection As New SqlConnection(cnstr)
        Dim strSQL As String
        Dim myCommand As SqlCommand
        Dim myException As Exception
        Dim stat As Integer = 0
        Dim remarks As String = ""

        strSQL = "SELECT * from KSETTINGS WHERE line = @line"
        myCommand = New SqlCommand(strSQL, myConnection)
        myCommand.Parameters.AddWithValue("@line", If(line, ""))

        Try
            myConnection.Open()
            Dim rdr As SqlDataReader
            rdr = myCommand.ExecuteReader
            ' The reader is closed before the next command runs on the same connection, because by
            ' default SqlClient allows only one open reader per connection.
            If rdr.HasRows = True Then
                rdr.Close()
                strSQL = "UPDATE KSETTINGS SET ksequence = @ksequence WHERE line = @line"
                myCommand = New SqlCommand(strSQL, myConnection)
                myCommand.Parameters.AddWithValue("@ksequence", If(ksequence, ""))
                myCommand.Parameters.AddWithValue("@line", If(line, ""))
                myCommand.ExecuteNonQuery()
            Else
                rdr.Close()
                strSQL = "INSERT INTO KSETTINGS(line,ksequence) VALUES(@line,@ksequence)"
                myCommand = New SqlCommand(strSQL, myConnection)
                myCommand.Parameters.AddWithValue("@line", If(line, ""))
                myCommand.Parameters.AddWithValue("@ksequence", If(ksequence, ""))
                myCommand.ExecuteNonQuery()
            End If
        Catch myException
            MessageBox.Show(myException.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            myConnection.Close()
            myConnection.Dispose()
        End Try
    End Sub

End Class
