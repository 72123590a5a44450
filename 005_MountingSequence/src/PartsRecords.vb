' Maps one PartsRecords row, keyed by SerialNum, and moves parts between status values. The
' serial-number constructor fills the properties from the table and sets Exist, while the
' parameterless one leaves every field at its default. The functions act on the table straight
' from their arguments rather than from loaded properties: issue and issue2 set 'PDN', mount sets
' 'SMT', and updateStatus writes any status and remark. Each call opens and closes its own
' SqlConnection and reports errors in a message box instead of throwing them.
Imports System.Data.SqlClient
Imports System.Data
Public Class PartsRecords
    Private _serialnum As String
    Private _ionicspn As String
    Private _epsonpn As String
    Private _supplierpn As String
    Private _description As String
    Private _lotno As String
    Private _rack As String
    Private _qty As Integer
    Private _status As String
    Private _mfgdate As Date
    Private _rcvdate As Date
    Private _printeddate As Date
    Private _printedby As String
    ''' <summary>
    ''' Set only by the lookup constructor: True once every column has loaded and False when no row
    ''' matched. It keeps its default False after the parameterless constructor or a caught error.
    ''' </summary>
    Private _exist As Boolean
    Private _remarks As String

    ''' <summary>
    ''' Field initializers run before either constructor body, so the lookup constructor can already
    ''' use this value.
    ''' </summary>
    Private cnstr As String = mainForm.cnstr

#Region "properties"


    Property SerialNum() As String
        Get
            Return _serialnum
        End Get
        Set(ByVal value As String)
            _serialnum = value
        End Set
    End Property
    ''' <summary>
    ''' Loaded from the JalvivexPN column, the same column issue searches to find older stock of a
    ''' part.
    ''' </summary>
    Property JalvivexPN() As String
        Get
            Return _ionicspn
        End Get
        Set(ByVal value As String)
            _ionicspn = value
        End Set
    End Property
    Property MivolixPN() As String
        Get
            Return _epsonpn
        End Get
        Set(ByVal value As String)
            _epsonpn = value
        End Set
    End Property
    Property SupplierPN() As String
        Get
            Return _supplierpn
        End Get
        Set(ByVal value As String)
            _supplierpn = value
        End Set
    End Property
    Property Description() As String
        Get
            Return _description
        End Get
        Set(ByVal value As String)
            _description = value
        End Set
    End Property
    Property LotNo() As String
        Get
            Return _lotno
        End Get
        Set(ByVal value As String)
            _lotno = value
        End Set
    End Property
    Property Rack() As String
        Get
            Return _rack
        End Get
        Set(ByVal value As String)
            _rack = value
        End Set
    End Property
    ''' <summary>
    ''' Loaded from the Qty column, not from a column named Quantity.
    ''' </summary>
    Property Quantity() As Integer
        Get
            Return _qty
        End Get
        Set(ByVal value As Integer)
            _qty = value
        End Set
    End Property
    Property Status() As String
        Get
            Return _status
        End Get
        Set(ByVal value As String)
            _status = value
        End Set
    End Property
    Property MFGDate() As Date
        Get
            Return _mfgdate
        End Get
        Set(ByVal value As Date)
            _mfgdate = value
        End Set
    End Property
    Property RCVDate() As Date
        Get
            Return _rcvdate
        End Get
        Set(ByVal value As Date)
            _rcvdate = value
        End Set
    End Property
    Property PrintedDate() As Date
        Get
            Return _printeddate
        End Get
        Set(ByVal value As Date)
            _printeddate = value
        End Set
    End Property
    Property PrintedBy() As String
        Get
            Return _printedby
        End Get
        Set(ByVal value As String)
            _printedby = value
        End Set
    End Property
    Property Remarks() As String
        Get
            Return _remarks
        End Get
        Set(ByVal value As String)
            _remarks = value
        End Set
    End Property
    Property Exist() As Boolean
        Get
            Return _exist
        End Get
        Set(ByVal value As Boolean)
            _exist = value
        End Set
    End Property

#End Region

#Region "constructor"

    Public Sub New()

    End Sub

    ''' <summary>
    ''' Looks up the PartsRecords row whose SerialNum equals serial and loads every column into the
    ''' properties. Callers check Exist afterwards to tell a found part from a missing one.
    ''' </summary>
    Public Sub New(ByVal serial As String)

        Dim con1 As New SqlConnection(cnstr)
        Dim myquery As String
        Dim cmd1 As SqlCommand
        Dim dreader As SqlDataReader

        myquery = "SELECT * from PartsRecords WHERE SerialNum = @serial"
        cmd1 = New SqlCommand(myquery, con1)
        ' A Nothing serial is sent as an empty string, so the query still runs and matches only a
        ' row with an empty SerialNum.
        cmd1.Parameters.AddWithValue("@serial", If(serial, String.Empty))

        Try
            con1.Open()

            dreader = cmd1.ExecuteReader

            If dreader.HasRows Then

                ' Only the first matching row is read; any further rows with the same SerialNum
                ' are ignored.
                dreader.Read()

                ' CStr, CInt and CDate throw on a DBNull column. The Catch then shows the message,
                ' Exist stays False, and properties set before the failing column keep their
                ' values.
                SerialNum = CStr(dreader.Item("SerialNum"))
                JalvivexPN = CStr(dreader.Item("JalvivexPN"))
                MivolixPN = CStr(dreader.Item("MivolixPN"))
                SupplierPN = CStr(dreader.Item("SupplierPN"))
                Description = CStr(dreader.Item("Description"))
                LotNo = CStr(dreader.Item("LotNo"))
                Rack = CStr(dreader.Item("Rack"))
                Quantity = CInt(dreader.Item("Qty"))
                Status = CStr(dreader.Item("Status"))
                MFGDate = CDate(dreader.Item("MFGDate"))
                RCVDate = CDate(dreader.Item("RCVDate"))
                PrintedDate = CDate(dreader.Item("PrintedDate"))
                PrintedBy = CStr(dreader.Item("PrintedBy"))
                Remarks = CStr(dreader.Item("Remarks"))
                Exist = True

            Else

                Exist = False

            End If
            dreader.Close()

        Catch ex As exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            con1.Close()
            con1.Dispose()
        End Try


    End Sub

#End Region

#Region "functions"

    ''' <summary>
    ''' Sets serial to 'PDN' only when no part with the same JalvivexPN is still in 'WHS' with an
    ''' MFGDate earlier than dval, so older warehouse stock must go first. Example: a WHS row with
    ''' MFGDate on day 10 blocks a call with dval on day 12, but not one with dval on day 10,
    ''' because the comparison is strict. The return type is undeclared, so callers receive the
    ''' Boolean as an Object.
    ''' </summary>
    Public Function issue(ByVal serial As String, ByVal pn As String, ByVal dval As Date)

        Dim con1 As New SqlConnection(cnstr)
        Dim myquery As String
        Dim cmd1 As SqlCommand
        Dim dreader As SqlDataReader

        Dim res As Boolean = False

        myquery = "SELECT * from PartsRecords WHERE JalvivexPN = @pn AND Status = 'WHS' AND MFGDate < @dval"

        cmd1 = New SqlCommand(myquery, con1)
        cmd1.Parameters.AddWithValue("@pn", If(pn, String.Empty))
        cmd1.Parameters.AddWithValue("@dval", dval)

        Try
            con1.Open()

            dreader = cmd1.ExecuteReader

            ' Older stock exists, so nothing is updated and res stays False, the same result a
            ' caught error gives.
            If dreader.HasRows Then
                dreader.Close()

            Else

                ' The reader must be closed before the UPDATE runs on the same connection, which
                ' allows only one open reader at a time unless multiple active result sets are
                ' enabled.
                dreader.Close()

                myquery = "UPDATE PartsRecords SET Status = 'PDN' WHERE SerialNum = @serial"
                cmd1 = New SqlCommand(myquery, con1)
                cmd1.Parameters.AddWithValue("@serial", If(serial, String.Empty))

                cmd1.ExecuteNonQuery()

                ' True means the UPDATE ran. Its affected-row count is not read, so a serial with
                ' no matching row also yields True.
                res = True

            End If

        Catch ex As exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            con1.Close()
            con1.Dispose()
        End Try

        Return res

    End Function

    ''' <summary>
    ''' Sets serial to 'PDN' unconditionally, with none of issue's older-stock checking. Returns
    ''' True once the UPDATE has run and False after a caught error.
    ''' </summary>
    Public Function issue2(ByVal serial As String, ByVal pn As String, ByVal dval As Date)

        Dim con1 As New SqlConnection(cnstr)
        Dim myquery As String
        Dim cmd1 As SqlCommand

        Dim res As Boolean = False

        Try
            con1.Open()

            myquery = "UPDATE PartsRecords SET Status = 'PDN' WHERE SerialNum = @serial"
            cmd1 = New SqlCommand(myquery, con1)
            cmd1.Parameters.AddWithValue("@serial", If(serial, String.Empty))

            cmd1.ExecuteNonQuery()

            res = True

        Catch ex As exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            con1.Close()
            con1.Dispose()
        End Try

        Return res

    End Function

    ''' <summary>
    ''' Overwrites both Status and Remarks for serial. A Nothing status or remark is written as an
    ''' empty string, replacing the old text.
    ''' </summary>
    Public Function updateStatus(ByVal serial As String, ByVal status As String, ByVal remarks As String)

        Dim con1 As New SqlConnection(cnstr)
        Dim myquery As String
        Dim cmd1 As SqlCommand
        Dim res As Boolean = False

        Try

            con1.Open()

            myquery = "UPDATE PartsRecords SET Status = @status, Remarks = @remarks WHERE SerialNum = @serial"
            cmd1 = New SqlCommand(myquery, con1)
            cmd1.Parameters.AddWithValue("@status", If(status, String.Empty))
            cmd1.Parameters.AddWithValue("@remarks", If(remarks, String.Empty))
            cmd1.Parameters.AddWithValue("@serial", If(serial, String.Empty))

            cmd1.ExecuteNonQuery()

            res = True

        Catch ex As exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            con1.Close()
            con1.Dispose()
        End Try
        Return res
    End Function

    ''' <summary>
    ''' Sets serial to 'SMT' whatever its current status; the earlier status is not checked.
    ''' </summary>
    Public Function mount(ByVal serial As String)
        Dim con1 As New SqlConnection(cnstr)
        Dim myquery As String
        Dim cmd1 As SqlCommand
        Dim res As Boolean = False

        Try
            con1.Open()

            myquery = "UPDATE PartsRecords SET Status = 'SMT' WHERE SerialNum = @serial"
            cmd1 = New SqlCommand(myquery, con1)
            cmd1.Parameters.AddWithValue("@serial", If(serial, String.Empty))

            cmd1.ExecuteNonQuery()
            res = True
        Catch ex As exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            con1.Close()
            con1.Dispose()
        End Try
        Return res
    End Function

#End Region


End Class
