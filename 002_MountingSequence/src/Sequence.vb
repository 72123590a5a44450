' Holds one mounting-sequence record (header fields plus the fields of one detail line) as string
' properties, and reads and writes the KSEQUENCE_HEADER and KSEQUENCE_DETAIL tables from them.
' Callers set the properties first, then call addHeader, addDetail, the delete methods, verify,
' approve or disApprove, all of which take sequence and revision from the stored properties as the
' key. getRevisions, isVerified and verificationDetails instead take the key as arguments and
' ignore the stored properties, and the list readers take no key. Each method opens and disposes
' its own SqlConnection, so no connection is shared between calls. Database errors are not thrown:
' they are shown in a message box and reported as False, an empty or partial list, or nothing.
Imports System.Data.SqlClient
Public Class Sequence
    ''' <summary>
    ''' Backing fields for the properties, all strings, including the quantity and the dates; each
    ''' is Nothing until set, and every SQL method sends "" in place of Nothing.
    ''' </summary>
    Dim _ksqsequence, _ksqmodel, _ksqpcbside, _ksqpartno, _ksqmachine, _ksqrevision, _ksqtopsdloc, _ksqfsbsqty, _ksqdesc1, _ksqdesc2, _ksqtopmark, _ksqmodule, _ksqfeeder, _ksqfeederType, _ksqprepby, _ksqupdtime, _ksqcheckby, _ksqchkdate, _ksqremarks As String
    ''' <summary>
    ''' The methods here never read this field: addHeader writes a literal 0 and approve writes 1
    ''' directly.
    ''' </summary>
    Dim _ksqStatus As Integer
    ''' <summary>
    ''' Copied from mainForm when the object is constructed, so a later change to mainForm.cnstr
    ''' does not reach instances that already exist.
    ''' </summary>
    Dim cnstr As String = mainForm.cnstr
    ''' <summary>
    ''' Together with revision, this forms the key that the delete, verify, approve and disApprove
    ''' methods put in their WHERE clauses.
    ''' </summary>
    Property sequence() As String
        Get
            Return _ksqsequence
        End Get
        Set(ByVal value As String)
            _ksqsequence = value
        End Set
    End Property
    Property model() As String
        Get
            Return _ksqmodel
        End Get
        Set(ByVal value As String)
            _ksqmodel = value
        End Set
    End Property
    Property pcbside() As String
        Get
            Return _ksqpcbside
        End Get
        Set(ByVal value As String)
            _ksqpcbside = value
        End Set
    End Property
    Property partno() As String
        Get
            Return _ksqpartno
        End Get
        Set(ByVal value As String)
            _ksqpartno = value
        End Set
    End Property
    Property machine() As String
        Get
            Return _ksqmachine
        End Get
        Set(ByVal value As String)
            _ksqmachine = value
        End Set
    End Property
    Property revision() As String
        Get
            Return _ksqrevision
        End Get
        Set(ByVal value As String)
            _ksqrevision = value
        End Set
    End Property
    Property topsdloc() As String
        Get
            Return _ksqtopsdloc
        End Get
        Set(ByVal value As String)
            _ksqtopsdloc = value
        End Set
    End Property
    Property fsbsqty() As String
        Get
            Return _ksqfsbsqty
        End Get
        Set(ByVal value As String)
            _ksqfsbsqty = value
        End Set
    End Property
    Property desc1() As String
        Get
            Return _ksqdesc1
        End Get
        Set(ByVal value As String)
            _ksqdesc1 = value
        End Set
    End Property
    Property desc2() As String
        Get
            Return _ksqdesc2
        End Get
        Set(ByVal value As String)
            _ksqdesc2 = value
        End Set
    End Property
    Property topmark() As String
        Get
            Return _ksqtopmark
        End Get
        Set(ByVal value As String)
            _ksqtopmark = value
        End Set
    End Property
    Property modules() As String
        Get
            Return _ksqmodule
        End Get
        Set(ByVal value As String)
            _ksqmodule = value
        End Set
    End Property
    Property feeder() As String
        Get
            Return _ksqfeeder
        End Get
        Set(ByVal value As String)
            _ksqfeeder = value
        End Set
    End Property
    Property feederType() As String
        Get
            Return _ksqfeederType
        End Get
        Set(ByVal value As String)
            _ksqfeederType = value
        End Set
    End Property
    Property prepby() As String
        Get
            Return _ksqprepby
        End Get
        Set(ByVal value As String)
            _ksqprepby = value
        End Set
    End Property
    Property updtime() As String
        Get
            Return _ksqupdtime
        End Get
        Set(ByVal value As String)
            _ksqupdtime = value
        End Set
    End Property
    Property checkby() As String
        Get
            Return _ksqcheckby
        End Get
        Set(ByVal value As String)
            _ksqcheckby = value
        End Set
    End Property
    ''' <summary>
    ''' Kept as text and sent as a string parameter by addHeader, approve and disApprove, so its
    ''' format is whatever the caller put in.
    ''' </summary>
    Property chkdate() As String
        Get
            Return _ksqchkdate
        End Get
        Set(ByVal value As String)
            _ksqchkdate = value
        End Set
    End Property
    Property remarks() As String
        Get
            Return _ksqremarks
        End Get
        Set(ByVal value As String)
            _ksqremarks = value
        End Set
    End Property
    ''' <summary>
    ''' Mirrors KSQSTATUS, where getValidSequence and isVerified treat 1 as approved; no method here
    ''' sets this property.
    ''' </summary>
    Property status() As Integer
        Get
            Return _ksqStatus
        End Get
        Set(ByVal value As Integer)
            _ksqStatus = value
        End Set
    End Property
    ''' <summary>
    ''' Inserts one header row with positional VALUES, so the parameter order must match the column
    ''' order of KSEQUENCE_HEADER. The last column is the literal 0, which leaves a new header
    ''' unapproved until approve sets it to 1. Returns True once ExecuteNonQuery completes and False
    ''' after showing the error.
    ''' </summary>
    Public Function addHeader() As Boolean
        Dim cn As New SqlConnection(cnstr)
        Dim strIns As String = "INSERT INTO KSEQUENCE_HEADER VALUES(@sequence,@revision,@machine,@pcbside,@prepby,@checkby,@chkdate,@model,@updtime,0)"
        Dim cmdIns As New SqlCommand(strIns, cn)
        ' If(x, "") replaces Nothing with an empty string, so an unset property is stored as ""
        ' rather than NULL.
        cmdIns.Parameters.AddWithValue("@sequence", If(_ksqsequence, ""))
        cmdIns.Parameters.AddWithValue("@revision", If(_ksqrevision, ""))
        cmdIns.Parameters.AddWithValue("@machine", If(_ksqmachine, ""))
        cmdIns.Parameters.AddWithValue("@pcbside", If(_ksqpcbside, ""))
        cmdIns.Parameters.AddWithValue("@prepby", If(_ksqprepby, ""))
        cmdIns.Parameters.AddWithValue("@checkby", If(_ksqcheckby, ""))
        cmdIns.Parameters.AddWithValue("@chkdate", If(_ksqchkdate, ""))
        cmdIns.Parameters.AddWithValue("@model", If(_ksqmodel, ""))
        ' The update time is always the current local time, not the updtime property, sent as a
        ' typed date value.
        cmdIns.Parameters.AddWithValue("@updtime", DateTime.Now)
        Try
            cn.Open()
            cmdIns.ExecuteNonQuery()
            Return True
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return False
        Finally
            ' Finally runs after either Return, so the connection is closed on both the success
            ' and the error path.
            cn.Close()
            cn.Dispose()
        End Try
    End Function
    ''' <summary>
    ''' Inserts one detail row per call, positionally into twelve columns in this order. A sequence
    ''' with many feeder lines needs one call per line, with the detail properties changed between
    ''' calls while sequence and revision stay the same.
    ''' </summary>
    Public Function addDetail() As Boolean
        Dim cn As New SqlConnection(cnstr)
        Dim strIns As String = "INSERT INTO KSEQUENCE_DETAIL VALUES(@sequence,@revision,@module,@feeder,@feederType,@partno,@topsdloc,@fsbsqty,@desc1,@desc2,@topmark,@remarks)"
        Dim cmdIns As New SqlCommand(strIns, cn)
        cmdIns.Parameters.AddWithValue("@sequence", If(_ksqsequence, ""))
        cmdIns.Parameters.AddWithValue("@revision", If(_ksqrevision, ""))
        cmdIns.Parameters.AddWithValue("@module", If(_ksqmodule, ""))
        cmdIns.Parameters.AddWithValue("@feeder", If(_ksqfeeder, ""))
        cmdIns.Parameters.AddWithValue("@feederType", If(_ksqfeederType, ""))
        cmdIns.Parameters.AddWithValue("@partno", If(_ksqpartno, ""))
        cmdIns.Parameters.AddWithValue("@topsdloc", If(_ksqtopsdloc, ""))
        cmdIns.Parameters.AddWithValue("@fsbsqty", If(_ksqfsbsqty, ""))
        cmdIns.Parameters.AddWithValue("@desc1", If(_ksqdesc1, ""))
        cmdIns.Parameters.AddWithValue("@desc2", If(_ksqdesc2, ""))
        cmdIns.Parameters.AddWithValue("@topmark", If(_ksqtopmark, ""))
        cmdIns.Parameters.AddWithValue("@remarks", If(_ksqremarks, ""))

        Try
            cn.Open()
            cmdIns.ExecuteNonQuery()
            Return True
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return False
        Finally
            cn.Close()
            cn.Dispose()
        End Try
    End Function

    ''' <summary>
    ''' Removes every header row matching the stored sequence and revision. No result is returned,
    ''' so the caller cannot tell whether a row was removed or an error was shown.
    ''' </summary>
    Public Sub deleteHeader()
        Dim cn As New SqlConnection(cnstr)
        Dim strDel As String = "DELETE FROM KSEQUENCE_HEADER WHERE KSEQUENCE = @sequence AND KSQREVISION = @revision"
        Dim cmdDel As New SqlCommand(strDel, cn)
        cmdDel.Parameters.AddWithValue("@sequence", If(sequence, ""))
        cmdDel.Parameters.AddWithValue("@revision", If(revision, ""))

        Try
            cn.Open()
            cmdDel.ExecuteNonQuery()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            cn.Close()
            cn.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Removes all detail lines of the stored sequence and revision in one statement, not a single
    ''' feeder line.
    ''' </summary>
    Public Sub deleteDetail()
        Dim cn As New SqlConnection(cnstr)
        Dim strDel As String = "DELETE FROM KSEQUENCE_DETAIL WHERE KSEQUENCE = @sequence AND KSQREVISION = @revision"
        Dim cmdDel As New SqlCommand(strDel, cn)
        cmdDel.Parameters.AddWithValue("@sequence", If(sequence, ""))
        cmdDel.Parameters.AddWithValue("@revision", If(revision, ""))

        Try
            cn.Open()
            cmdDel.ExecuteNonQuery()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            cn.Close()
            cn.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Checks whether the stored sequence and revision contain a detail line with this part, module
    ''' and feeder. For example, with sequence "S1" and revision "A", verify("P100", "M2", "F5") is
    ''' True only if a KSEQUENCE_DETAIL row has all five of those values.
    ''' </summary>
    Public Function verify(ByVal partNo As String, ByVal sqModule As String, ByVal feeder As String) As Boolean
        Dim cn As New SqlConnection(cnstr)
        Dim found As Boolean = False
        Dim strSrc As String = "SELECT * FROM KSEQUENCE_DETAIL WHERE KSEQUENCE = @sequence AND KSQREVISION = @revision AND KSQPARTNO = @partno AND KSQMODULE = @module AND KSQFEEDERNO = @feeder"
        Dim cmdSrc As New SqlCommand(strSrc, cn)
        cmdSrc.Parameters.AddWithValue("@sequence", If(sequence, ""))
        cmdSrc.Parameters.AddWithValue("@revision", If(revision, ""))
        cmdSrc.Parameters.AddWithValue("@partno", If(partNo, ""))
        cmdSrc.Parameters.AddWithValue("@module", If(sqModule, ""))
        ' This is the feeder argument, which shadows the feeder property inside this method.
        cmdSrc.Parameters.AddWithValue("@feeder", If(feeder, ""))

        Try
            cn.Open()
            Dim dtrSrc As SqlDataReader
            dtrSrc = cmdSrc.ExecuteReader
            ' Only tests whether any row exists; no row is read. found stays False on no match and
            ' on error.
            If dtrSrc.HasRows Then
                found = True
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            cn.Close()
            cn.Dispose()
        End Try
        Return found
    End Function
    ''' <summary>
    ''' Marks the header approved (status 1) and records who checked it and when. The function name
    ''' serves as the result variable and is set False first, so an error returns False.
    ''' </summary>
    Public Function approve() As Boolean
        Dim cn As New SqlConnection(cnstr)
        approve = False
        Dim strUpdt As String = "UPDATE KSEQUENCE_HEADER SET KSQSTATUS = 1,KSQCHECKBY = @checkby,KSQCHKDATE = @chkdate WHERE KSEQUENCE = @sequence AND KSQREVISION = @revision"
        Dim cmdUpdt As New SqlCommand(strUpdt, cn)
        cmdUpdt.Parameters.AddWithValue("@checkby", If(checkby, ""))
        cmdUpdt.Parameters.AddWithValue("@chkdate", If(chkdate, ""))
        cmdUpdt.Parameters.AddWithValue("@sequence", If(sequence, ""))
        cmdUpdt.Parameters.AddWithValue("@revision", If(revision, ""))
        Try
            cn.Open()
            ' The affected row count is not checked, so a key matching no header still returns
            ' True.
            cmdUpdt.ExecuteNonQuery()
            approve = True
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            cn.Close()
            cn.Dispose()
        End Try
        Return approve
    End Function
    ''' <summary>
    ''' Same update as approve but sets status back to 0. The result variable is never set before
    ''' the Try, so it keeps Boolean's default False when an error occurs.
    ''' </summary>
    Public Function disApprove() As Boolean
        Dim cn As New SqlConnection(cnstr)
        Dim strUpdt As String = "UPDATE KSEQUENCE_HEADER SET KSQSTATUS = 0,KSQCHECKBY = @checkby,KSQCHKDATE = @chkdate WHERE KSEQUENCE = @sequence AND KSQREVISION = @revision"
        Dim cmdUpdt As New SqlCommand(strUpdt, cn)
        cmdUpdt.Parameters.AddWithValue("@checkby", If(checkby, ""))
        cmdUpdt.Parameters.AddWithValue("@chkdate", If(chkdate, ""))
        cmdUpdt.Parameters.AddWithValue("@sequence", If(sequence, ""))
        cmdUpdt.Parameters.AddWithValue("@revision", If(revision, ""))

        Try
            cn.Open()
            cmdUpdt.ExecuteNonQuery()
            disApprove = True
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            cn.Close()
            cn.Dispose()
        End Try
        Return disApprove
    End Function
    ''' <summary>
    ''' Returns the KSEQUENCE value of each approved header, sorted. Each row gives one entry, so a
    ''' sequence approved in two revisions appears twice.
    ''' </summary>
    Public Function getValidSequence() As List(Of String)
        Dim arrayString As New List(Of String)
        Dim cn As New SqlConnection(cnstr)
        Dim strSrc As String = "SELECT * FROM KSEQUENCE_HEADER WHERE KSQSTATUS = 1 ORDER BY KSEQUENCE"
        Dim cmdSrc As New SqlCommand(strSrc, cn)

        Try
            cn.Open()
            Dim dtrSrc As SqlDataReader
            dtrSrc = cmdSrc.ExecuteReader
            Do While dtrSrc.Read()
                arrayString.Add(dtrSrc.Item("KSEQUENCE"))
            Loop
            ' The connection is closed here and in the Catch rather than in a Finally, and it is
            ' not disposed.
            cn.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            cn.Close()
        End Try
        Return arrayString
    End Function
    ''' <summary>
    ''' Returns KSEQUENCE for every header row regardless of status, in no guaranteed order, because
    ''' there is no ORDER BY. A sequence appears once per revision.
    ''' </summary>
    Public Function getAllSequence() As List(Of String)
        Dim arrayString As New List(Of String)
        Dim cn As New SqlConnection(cnstr)
        Dim strSrc As String = "SELECT * FROM KSEQUENCE_HEADER"
        Dim cmdSrc As New SqlCommand(strSrc, cn)

        Try
            cn.Open()
            Dim dtrSrc As SqlDataReader
            dtrSrc = cmdSrc.ExecuteReader
            Do While dtrSrc.Read()
                arrayString.Add(dtrSrc.Item("KSEQUENCE"))
            Loop
            cn.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            cn.Close()
        End Try
        Return arrayString
    End Function
    ''' <summary>
    ''' DISTINCT gives each revision of the sequence only once, sorted by the column's own ordering.
    ''' Returns an empty list when the sequence has no headers.
    ''' </summary>
    Public Function getRevisions(ByVal sequence As String) As List(Of String)
        Dim arrayString As New List(Of String)
        Dim cn As New SqlConnection(cnstr)
        Dim strSrc As String = "SELECT DISTINCT KSQREVISION FROM KSEQUENCE_HEADER WHERE KSEQUENCE = @sequence ORDER BY KSQREVISION"
        Dim cmdSrc As New SqlCommand(strSrc, cn)
        cmdSrc.Parameters.AddWithValue("@sequence", If(sequence, ""))

        Try
            cn.Open()
            Dim dtrSrc As SqlDataReader
            dtrSrc = cmdSrc.ExecuteReader
            Do While dtrSrc.Read()
                arrayString.Add(dtrSrc.Item("KSQREVISION"))
            Loop
            cn.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            cn.Close()
        End Try
        Return arrayString
    End Function
    Public Function isVerified(ByVal sequence As String, ByVal revision As String) As Boolean
        Dim cn As New SqlConnection(cnstr)
        ' Starts as False by default, so both an error and a missing header give False.
        Dim verified As Boolean
        Dim strSrc As String = "SELECT KSQSTATUS FROM KSEQUENCE_HEADER WHERE KSEQUENCE = @sequence AND KSQREVISION = @revision"
        Dim cmdSrc As New SqlCommand(strSrc, cn)
        cmdSrc.Parameters.AddWithValue("@sequence", If(sequence, ""))
        cmdSrc.Parameters.AddWithValue("@revision", If(revision, ""))
        Try
            cn.Open()
            Dim dtrVerified As SqlDataReader
            dtrVerified = cmdSrc.ExecuteReader
            ' If no header matches, Read returns False and the method returns False.
            ' Only the first matching row is checked, and only status 1 counts as verified.
            If dtrVerified.Read() AndAlso dtrVerified.Item("KSQSTATUS") = 1 Then
                verified = True
            Else
                verified = False
            End If
            cn.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            cn.Close()
        End Try
        Return verified
    End Function
    ''' <summary>
    ''' Returns checker and check date for the header as a flat list, two items per matching row.
    ''' For example, one matching row checked by "Ana" on "2/3" gives {"Ana", "2/3"}, so the checker
    ''' is at index 0 and the date at index 1. No matching header gives an empty list.
    ''' </summary>
    Public Function verificationDetails(ByVal sequence As String, ByVal revision As String) As List(Of String)
        Dim details As New List(Of String)
        Dim cn As New SqlConnection(cnstr)
        Dim strSrc As String = "SELECT * FROM KSEQUENCE_HEADER WHERE KSEQUENCE = @sequence AND KSQREVISION = @revision"
        Dim cmdSrc As New SqlCommand(strSrc, cn)
        cmdSrc.Parameters.AddWithValue("@sequence", If(sequence, ""))
        cmdSrc.Parameters.AddWithValue("@revision", If(revision, ""))

        Try
            cn.Open()
            Dim dtrVDetails As SqlDataReader
            dtrVDetails = cmdSrc.ExecuteReader
            Do While dtrVDetails.Read()
                ' Both items are added in this order for every row, so the list length is always
                ' even unless an error stops the loop between the two Adds.
                details.Add(dtrVDetails.Item("KSQCHECKBY"))
                details.Add(dtrVDetails.Item("KSQCHKDATE"))
            Loop
            cn.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            cn.Close()
        End Try

        Return details
    End Function

End Class
