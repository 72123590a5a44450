' Holds the columns of one mounting-sequence header row and one detail row, and reads and writes
' them in the KSEQUENCE_HEADER and KSEQUENCE_DETAIL tables. A caller fills the properties and then
' calls addHeader and addDetail. Both rows are linked only by the sequence number, which
' generateNo builds from a code prefix. approve and disApprove switch the header's KSQSTATUS
' between 1 and 0. The lookup functions narrow the headers step by step: getLines, getModel,
' getTypes and getRevisions by account, line, model and PCB side, and getSeq then adds revision.
' Each database method opens its own connection from the string captured in the constructor. When
' a query fails, the method shows a message box and returns a default result, because the
' exception is caught there.
Imports System.Data.SqlClient

Public Class Sequence
    ''' <summary>
    ''' Connection string copied from mainForm when the object is built. Every method creates a
    ''' fresh SqlConnection from it and disposes of that connection when done.
    ''' </summary>
    Private cnstr As String
    ''' <summary>
    ''' The sequence number links a header to its detail rows. addHeader, addDetail, deleteHeader,
    ''' deleteDetail, verify, approve and disApprove all read this value, so set it before calling
    ''' any of them.
    ''' </summary>
    Private _kseqno As String
    ''' <summary>
    ''' addHeader writes these header fields: account, model, line, PCB side, machine, revision,
    ''' preparer, checker and check date.
    ''' </summary>
    Private _ksqaccount As String
    Private _ksqmodel As String
    Private _ksqline As String
    Private _ksqpcbside As String
    ''' <summary>
    ''' The part number and the fields from topsdloc through feederType below are written only by
    ''' addDetail, as one row of the detail table.
    ''' </summary>
    Private _ksqpartno As String
    Private _ksqmachine As String
    Private _ksqrevision As String
    Private _ksqtopsdloc As String
    Private _ksqfsbsqty As String
    Private _ksqdesc1 As String
    Private _ksqdesc2 As String
    Private _ksqtopmark As String
    Private _ksqmodule As String
    Private _ksqfeeder As String
    Private _ksqfeederType As String
    Private _ksqprepby As String
    ''' <summary>
    ''' addHeader does not read this field. It sends DateTime.Now for the update time instead.
    ''' </summary>
    Private _ksqupdtime As String
    Private _ksqcheckby As String
    Private _ksqchkdate As String
    Private _ksqremarks As String
    ''' <summary>
    ''' addHeader does not read this field either. It always inserts the literal 0, and only approve
    ''' and disApprove change the stored status.
    ''' </summary>
    Private _ksqStatus As Integer

    ''' <summary>
    ''' These properties store and return the backing fields with no checks. Any field left as
    ''' Nothing is later sent to the database as an empty string.
    ''' </summary>
    Public Property sequenceno() As String
        Get
            Return _kseqno
        End Get
        Set(ByVal value As String)
            _kseqno = value
        End Set
    End Property

    Public Property account() As String
        Get
            Return _ksqaccount
        End Get
        Set(ByVal value As String)
            _ksqaccount = value
        End Set
    End Property

    Public Property line() As String
        Get
            Return _ksqline
        End Get
        Set(ByVal value As String)
            _ksqline = value
        End Set
    End Property

    Public Property model() As String
        Get
            Return _ksqmodel
        End Get
        Set(ByVal value As String)
            _ksqmodel = value
        End Set
    End Property

    Public Property pcbside() As String
        Get
            Return _ksqpcbside
        End Get
        Set(ByVal value As String)
            _ksqpcbside = value
        End Set
    End Property

    Public Property partno() As String
        Get
            Return _ksqpartno
        End Get
        Set(ByVal value As String)
            _ksqpartno = value
        End Set
    End Property

    Public Property machine() As String
        Get
            Return _ksqmachine
        End Get
        Set(ByVal value As String)
            _ksqmachine = value
        End Set
    End Property

    Public Property revision() As String
        Get
            Return _ksqrevision
        End Get
        Set(ByVal value As String)
            _ksqrevision = value
        End Set
    End Property

    Public Property topsdloc() As String
        Get
            Return _ksqtopsdloc
        End Get
        Set(ByVal value As String)
            _ksqtopsdloc = value
        End Set
    End Property

    Public Property fsbsqty() As String
        Get
            Return _ksqfsbsqty
        End Get
        Set(ByVal value As String)
            _ksqfsbsqty = value
        End Set
    End Property

    Public Property desc1() As String
        Get
            Return _ksqdesc1
        End Get
        Set(ByVal value As String)
            _ksqdesc1 = value
        End Set
    End Property

    Public Property desc2() As String
        Get
            Return _ksqdesc2
        End Get
        Set(ByVal value As String)
            _ksqdesc2 = value
        End Set
    End Property

    Public Property topmark() As String
        Get
            Return _ksqtopmark
        End Get
        Set(ByVal value As String)
            _ksqtopmark = value
        End Set
    End Property

    Public Property modules() As String
        Get
            Return _ksqmodule
        End Get
        Set(ByVal value As String)
            _ksqmodule = value
        End Set
    End Property

    Public Property feeder() As String
        Get
            Return _ksqfeeder
        End Get
        Set(ByVal value As String)
            _ksqfeeder = value
        End Set
    End Property

    Public Property feederType() As String
        Get
            Return _ksqfeederType
        End Get
        Set(ByVal value As String)
            _ksqfeederType = value
        End Set
    End Property

    Public Property prepby() As String
        Get
            Return _ksqprepby
        End Get
        Set(ByVal value As String)
            _ksqprepby = value
        End Set
    End Property

    Public Property updtime() As String
        Get
            Return _ksqupdtime
        End Get
        Set(ByVal value As String)
            _ksqupdtime = value
        End Set
    End Property

    Public Property checkby() As String
        Get
            Return _ksqcheckby
        End Get
        Set(ByVal value As String)
            _ksqcheckby = value
        End Set
    End Property

    Public Property chkdate() As String
        Get
            Return _ksqchkdate
        End Get
        Set(ByVal value As String)
            _ksqchkdate = value
        End Set
    End Property

    Public Property remarks() As String
        Get
            Return _ksqremarks
        End Get
        Set(ByVal value As String)
            _ksqremarks = value
        End Set
    End Property

    Public Property status() As Integer
        Get
            Return _ksqStatus
        End Get
        Set(ByVal value As Integer)
            _ksqStatus = value
        End Set
    End Property

    Public Sub New()
        ' The connection string is read once, here. mainForm.cnstr must therefore be set before
        ' any Sequence is created, and later changes to it do not reach objects that already
        ' exist.
        cnstr = mainForm.cnstr
    End Sub

    ''' <summary>
    ''' Inserts one header row, always as unapproved (status 0). Returns True when the statement
    ''' runs, or False after showing the error.
    ''' </summary>
    Public Function addHeader() As Boolean
        Dim cn As New SqlConnection(cnstr)
        Dim cmd As SqlCommand
        Dim sql As String

        ' VALUES has no column list, so the twelve values bind by position. The table's columns
        ' must appear in exactly this order, with status tenth and the sequence number last.
        sql = "INSERT INTO [Solvimex_kanban].[dbo].[KSEQUENCE_HEADER]  VALUES(@account,@revision,@machine,@pcbside,@prepby,@checkby,@chkdate,@model,@updtime,0,@line,@seqno)"

        cmd = New SqlCommand(sql, cn)
        ' If(field, "") turns an unset field into empty text, so that no parameter is added with a
        ' Nothing value.
        cmd.Parameters.AddWithValue("@account", If(_ksqaccount, ""))
        cmd.Parameters.AddWithValue("@revision", If(_ksqrevision, ""))
        cmd.Parameters.AddWithValue("@machine", If(_ksqmachine, ""))
        cmd.Parameters.AddWithValue("@pcbside", If(_ksqpcbside, ""))
        cmd.Parameters.AddWithValue("@prepby", If(_ksqprepby, ""))
        cmd.Parameters.AddWithValue("@checkby", If(_ksqcheckby, ""))
        cmd.Parameters.AddWithValue("@chkdate", If(_ksqchkdate, ""))
        cmd.Parameters.AddWithValue("@model", If(_ksqmodel, ""))
        ' The time is sent as a typed date value.
        cmd.Parameters.AddWithValue("@updtime", DateTime.Now)
        cmd.Parameters.AddWithValue("@line", If(_ksqline, ""))
        cmd.Parameters.AddWithValue("@seqno", If(_kseqno, ""))
        Try
            ' The Finally block closes and disposes of the connection on both paths, even though
            ' Return runs inside Try.
            cn.Open()
            cmd.ExecuteNonQuery()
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
    ''' Inserts one detail row (a module, feeder and part slot). The row belongs to a header only
    ''' through the sequence number in the eleventh and last position.
    ''' </summary>
    Public Function addDetail() As Boolean
        Dim cn As New SqlConnection(cnstr)
        Dim cmd As SqlCommand
        Dim sql As String

        ' This insert is also positional. The detail table's columns must match this order of
        ' module, feeder, feeder type, part and so on, ending with the sequence number.
        sql = "INSERT INTO [Solvimex_kanban].[dbo].[KSEQUENCE_DETAIL] VALUES(@module,@feeder,@feederType,@partno,@topsdloc,@fsbsqty,@desc1,@desc2,@topmark,@remarks,@seqno)"

        cmd = New SqlCommand(sql, cn)
        cmd.Parameters.AddWithValue("@module", If(_ksqmodule, ""))
        cmd.Parameters.AddWithValue("@feeder", If(_ksqfeeder, ""))
        cmd.Parameters.AddWithValue("@feederType", If(_ksqfeederType, ""))
        cmd.Parameters.AddWithValue("@partno", If(_ksqpartno, ""))
        cmd.Parameters.AddWithValue("@topsdloc", If(_ksqtopsdloc, ""))
        cmd.Parameters.AddWithValue("@fsbsqty", If(_ksqfsbsqty, ""))
        cmd.Parameters.AddWithValue("@desc1", If(_ksqdesc1, ""))
        cmd.Parameters.AddWithValue("@desc2", If(_ksqdesc2, ""))
        cmd.Parameters.AddWithValue("@topmark", If(_ksqtopmark, ""))
        cmd.Parameters.AddWithValue("@remarks", If(_ksqremarks, ""))
        cmd.Parameters.AddWithValue("@seqno", If(_kseqno, ""))
        Try
            ' Each call opens and closes its own connection. Adding many detail rows therefore
            ' costs one connection open per row, and no transaction joins them.
            cn.Open()
            cmd.ExecuteNonQuery()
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
    ''' Returns the next free number for a prefix in the form code-NNNNN. For example, if the
    ''' highest stored number is "ABC-00041", the result is "ABC-00042". If no number exists for the
    ''' prefix, the result is "ABC-00001".
    ''' </summary>
    Public Function generateNo(code As String) As String
        Dim cn As New SqlConnection(cnstr)
        Dim seqno As String = String.Empty
        Dim cmd As SqlCommand
        Dim sql As String

        ' LIKE treats % and _ inside code as wildcards. Any existing number that starts with the
        ' code text followed by a hyphen is a candidate, and the highest in text order is taken.
        sql = "SELECT TOP 1 KSEQUENCENO FROM [Solvimex_kanban].[dbo].[KSEQUENCE_HEADER] WHERE KSEQUENCENO LIKE @code + '-%' ORDER BY KSEQUENCENO DESC"
        cmd = New SqlCommand(sql, cn)
        ' A Nothing code becomes empty text, so the pattern becomes just '-%'.
        cmd.Parameters.AddWithValue("@code", If(code, ""))
        Try
            cn.Open()
            Dim dr As SqlDataReader
            dr = cmd.ExecuteReader
            ' TOP 1 with DESC returns at most one row, so a single Read is enough.
            If dr.HasRows Then
                dr.Read()
                Dim lastNo As String = dr("KSEQUENCENO").ToString
                ' Takes the text between the first and second hyphen. For "ABC-00041" that is
                ' "00041".
                seqno = lastNo.Split("-"c)(1)
                ' Integer.Parse drops the leading zeros: "00041" gives 41, and adding 1 gives 42.
                Dim num As Integer = Integer.Parse(seqno) + 1
                ' Pads the new number to five digits. For example, 7 becomes "-00007" and 123
                ' becomes "-00123". A number of five or more digits is appended unpadded, so 99999
                ' + 1 gives "-100000".
                If num.ToString.Length = 1 Then
                    seqno = code & "-0000" & num
                ElseIf num.ToString.Length = 2 Then
                    seqno = code & "-000" & num
                ElseIf num.ToString.Length = 3 Then
                    seqno = code & "-00" & num
                ElseIf num.ToString.Length = 4 Then
                    seqno = code & "-0" & num
                Else
                    seqno = code & "-" & num
                End If
            Else
                ' No stored number has this prefix, so the series starts at 1.
                seqno = code & "-00001"
            End If
            dr.Close()
        Catch ex As Exception
            ' A failure is shown to the user and is not rethrown. The caller then receives
            ' whatever seqno held at that point.
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            cn.Close()
            cn.Dispose()
        End Try
        Return seqno
    End Function

    ''' <summary>
    ''' Deletes every header row whose number equals sequenceno. Nothing here removes the matching
    ''' detail rows; that is deleteDetail's job.
    ''' </summary>
    Public Sub deleteHeader()
        Dim cn As New SqlConnection(cnstr)
        Dim cmd As SqlCommand
        Dim sql As String
        sql = "DELETE FROM [Solvimex_kanban].[dbo].[KSEQUENCE_HEADER] WHERE KSEQUENCENO = @seqno"

        cmd = New SqlCommand(sql, cn)
        cmd.Parameters.AddWithValue("@seqno", If(Me.sequenceno, ""))
        Try
            cn.Open()
            cmd.ExecuteNonQuery()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            ' Exit Sub still runs the Finally block, so the connection is released on the error
            ' path too.
            Exit Sub
        Finally
            cn.Close()
            cn.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Deletes all detail rows for the current sequenceno. When there are none it does nothing and
    ''' shows no message.
    ''' </summary>
    Public Sub deleteDetail()
        Dim cn As New SqlConnection(cnstr)
        Dim cmd As SqlCommand
        Dim sql As String
        sql = "DELETE FROM [Solvimex_kanban].[dbo].[KSEQUENCE_DETAIL] WHERE KSEQUENCENO = @seqno"

        cmd = New SqlCommand(sql, cn)
        cmd.Parameters.AddWithValue("@seqno", If(Me.sequenceno, ""))
        Try
            cn.Open()
            cmd.ExecuteNonQuery()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        Finally
            cn.Close()
            cn.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Checks one slot against the stored sequence. The result is True when at least one detail row
    ''' of this object's sequenceno has the given part, module and feeder. It is False when no row
    ''' matches or the query fails.
    ''' </summary>
    Public Function verify(partNo As String, sqModule As String, feeder As String) As Boolean
        Dim cn As New SqlConnection(cnstr)
        Dim cmd As SqlCommand
        Dim sql As String
        Dim ok As Boolean = False
        sql = "SELECT * FROM [Solvimex_kanban].[dbo].[KSEQUENCE_DETAIL] WHERE KSEQUENCENO = @seqno AND KSQPARTNO = @partno AND KSQMODULE = @module AND KSQFEEDERNO = @feeder"

        cmd = New SqlCommand(sql, cn)
        cmd.Parameters.AddWithValue("@seqno", If(Me.sequenceno, ""))
        cmd.Parameters.AddWithValue("@partno", If(partNo, ""))
        cmd.Parameters.AddWithValue("@module", If(sqModule, ""))
        cmd.Parameters.AddWithValue("@feeder", If(feeder, ""))
        Try
            cn.Open()
            Dim dr As SqlDataReader
            dr = cmd.ExecuteReader
            ' Only the existence of a row matters. No column is read.
            If dr.HasRows Then
                ok = True
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            cn.Close()
            cn.Dispose()
        End Try
        Return ok
    End Function

    ''' <summary>
    ''' Unlike verify, this takes the sequence number as an argument rather than using the property.
    ''' It has no As clause, so the caller receives the part number as an Object.
    ''' </summary>
    Public Function Part(sequenceno As String, sqModule As String, feeder As String)
        Dim cn As New SqlConnection(cnstr)
        Dim cmd As SqlCommand
        Dim sql As String
        Dim partValue As String = ""
        sql = "SELECT * FROM [Solvimex_kanban].[dbo].[KSEQUENCE_DETAIL] WHERE KSEQUENCENO = @seqno AND KSQMODULE = @module AND KSQFEEDERNO = @feeder"

        cmd = New SqlCommand(sql, cn)
        cmd.Parameters.AddWithValue("@seqno", If(sequenceno, ""))
        cmd.Parameters.AddWithValue("@module", If(sqModule, ""))
        cmd.Parameters.AddWithValue("@feeder", If(feeder, ""))
        Try
            Dim dr As SqlDataReader
            cn.Open()
            dr = cmd.ExecuteReader
            ' If several rows share the module and feeder, the first row returned gives the part.
            ' If none match, the result stays "".
            If dr.HasRows Then
                dr.Read()
                partValue = dr("KSQPARTNO")
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            cn.Close()
            cn.Dispose()
        End Try
        Return partValue
    End Function

    ''' <summary>
    ''' Marks every header row with this sequenceno as approved (status 1) and records checkby and
    ''' chkdate from the properties. The result is True whenever the statement runs, including when
    ''' no row matched.
    ''' </summary>
    Public Function approve() As Boolean
        Dim cn As New SqlConnection(cnstr)
        Dim cmd As SqlCommand
        Dim sql As String
        Dim result As Boolean = False
        sql = "UPDATE [Solvimex_kanban].[dbo].[KSEQUENCE_HEADER] SET KSQSTATUS = 1,KSQCHECKBY = @checkby,KSQCHKDATE = @chkdate WHERE KSEQUENCENO = @seqno "

        cmd = New SqlCommand(sql, cn)
        cmd.Parameters.AddWithValue("@checkby", If(Me.checkby, ""))
        cmd.Parameters.AddWithValue("@chkdate", If(Me.chkdate, ""))
        cmd.Parameters.AddWithValue("@seqno", If(Me.sequenceno, ""))
        Try
            cn.Open()
            cmd.ExecuteNonQuery()
            result = True
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            cn.Close()
            cn.Dispose()
        End Try
        Return result
    End Function

    ''' <summary>
    ''' Sets status back to 0 while still writing the checker and date. result starts as False and
    ''' becomes True only after the update runs.
    ''' </summary>
    Public Function disApprove() As Boolean
        Dim cn As New SqlConnection(cnstr)
        Dim cmd As SqlCommand
        Dim sql As String
        Dim result As Boolean
        ' Like approve, this resets exactly one sequence number.
        sql = "UPDATE [Solvimex_kanban].[dbo].[KSEQUENCE_HEADER] SET KSQSTATUS = 0,KSQCHECKBY = @checkby,KSQCHKDATE = @chkdate WHERE KSEQUENCENO = @seqno"

        cmd = New SqlCommand(sql, cn)
        cmd.Parameters.AddWithValue("@checkby", If(Me.checkby, ""))
        cmd.Parameters.AddWithValue("@chkdate", If(Me.chkdate, ""))
        cmd.Parameters.AddWithValue("@seqno", If(Me.sequenceno, ""))
        Try
            cn.Open()
            cmd.ExecuteNonQuery()
            result = True
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            cn.Close()
            cn.Dispose()
        End Try
        Return result
    End Function

    ''' <summary>
    ''' Despite its name, this returns accounts: each distinct account with at least one approved
    ''' header (status 1), sorted. The list is empty when none qualify or the query fails.
    ''' </summary>
    Public Function getValidSequence() As List(Of String)
        Dim cn As New SqlConnection(cnstr)
        Dim lst As New List(Of String)
        Dim cmd As SqlCommand
        Dim sql As String
        Dim account As String

        sql = "SELECT DISTINCT KSACCOUNT FROM [Solvimex_kanban].[dbo].[KSEQUENCE_HEADER]  WHERE KSQSTATUS = 1  ORDER BY KSACCOUNT"
        cmd = New SqlCommand(sql, cn)
        Try
            cn.Open()
            Dim dr As SqlDataReader
            dr = cmd.ExecuteReader()
            While dr.Read
                account = dr("KSACCOUNT")
                lst.Add(account)
            End While
            ' The connection is closed inside Try on success and in Catch on failure, and the open
            ' reader goes with it.
            cn.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            cn.Close()
        End Try

        Return lst
    End Function


    ''' <summary>
    ''' Returns every distinct account, whatever its status. With no ORDER BY, the order is whatever
    ''' the server returns.
    ''' </summary>
    Public Function getAllSequence() As List(Of String)
        Dim cn As New SqlConnection(cnstr)
        Dim lst As New List(Of String)
        Dim cmd As SqlCommand
        Dim sql As String
        Dim account As String

        sql = "SELECT DISTINCT KSACCOUNT FROM [Solvimex_kanban].[dbo].[KSEQUENCE_HEADER]"
        cmd = New SqlCommand(sql, cn)
        Try
            cn.Open()
            Dim dr As SqlDataReader
            dr = cmd.ExecuteReader()
            While dr.Read
                account = dr("KSACCOUNT")
                lst.Add(account)
            End While
            cn.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            cn.Close()
        End Try

        Return lst
    End Function
    ''' <summary>
    ''' Returns each distinct revision across all headers, sorted, with no filter on account or
    ''' status.
    ''' </summary>
    Public Function getRevisions() As List(Of String)
        Dim cn As New SqlConnection(cnstr)
        Dim lst As New List(Of String)
        Dim cmd As SqlCommand
        Dim sql As String
        Dim rev As String

        sql = "SELECT DISTINCT KSQREVISION FROM  [Solvimex_kanban].[dbo].[KSEQUENCE_HEADER] ORDER BY KSQREVISION"
        cmd = New SqlCommand(sql, cn)
        Try
            cn.Open()
            Dim dr As SqlDataReader
            dr = cmd.ExecuteReader()
            While dr.Read
                rev = dr("KSQREVISION")
                lst.Add(rev)
            End While
            cn.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            cn.Close()
        End Try

        Return lst
    End Function

    ''' <summary>
    ''' Lines for one account, each once, sorted.
    ''' </summary>
    Public Function getLines(account As String) As List(Of String)
        Dim cn As New SqlConnection(cnstr)
        Dim lst As New List(Of String)
        Dim cmd As SqlCommand
        Dim sql As String
        Dim line As String

        ' This is the first step of the narrowing chain. Account gives lines here, account plus
        ' line gives models in getModel, adding model gives PCB sides in getTypes, and adding side
        ' gives revisions in the getRevisions overload.
        sql = "SELECT DISTINCT KSQLINE FROM  [Solvimex_kanban].[dbo].[KSEQUENCE_HEADER] WHERE KSACCOUNT = @account ORDER BY KSQLINE"
        cmd = New SqlCommand(sql, cn)
        cmd.Parameters.AddWithValue("@account", If(account, ""))
        Try
            cn.Open()
            Dim dr As SqlDataReader
            dr = cmd.ExecuteReader()
            While dr.Read
                line = dr("KSQLINE")
                lst.Add(line)
            End While
            cn.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            cn.Close()
        End Try

        Return lst
    End Function

    ''' <summary>
    ''' Revisions available for one account, line, model and PCB side. The parameter named type is
    ''' matched against KSQPCBSIDE.
    ''' </summary>
    Public Function getRevisions(account As String, line As String, model As String, type As String) As List(Of String)
        Dim cn As New SqlConnection(cnstr)
        Dim lst As New List(Of String)
        Dim cmd As SqlCommand
        Dim sql As String
        Dim rev As String

        sql = "SELECT DISTINCT KSQREVISION FROM  [Solvimex_kanban].[dbo].[KSEQUENCE_HEADER] WHERE KSACCOUNT = @account AND KSQLINE = @line AND KSQMODEL = @model AND KSQPCBSIDE = @type ORDER BY KSQREVISION"
        cmd = New SqlCommand(sql, cn)
        cmd.Parameters.AddWithValue("@account", If(account, ""))
        cmd.Parameters.AddWithValue("@line", If(line, ""))
        cmd.Parameters.AddWithValue("@model", If(model, ""))
        cmd.Parameters.AddWithValue("@type", If(type, ""))
        Try
            cn.Open()
            Dim dr As SqlDataReader
            dr = cmd.ExecuteReader()
            While dr.Read
                rev = dr("KSQREVISION")
                lst.Add(rev)
            End While
            cn.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            cn.Close()
        End Try

        Return lst
    End Function

    ''' <summary>
    ''' Returns a part number for one sequence, module and feeder slot, or "" when the slot is
    ''' empty. The loop overwrites partno each time, so if the slot holds two distinct parts, the
    ''' last row read wins.
    ''' </summary>
    Public Function getPartno(sequence As String, sqModule As String, feeder As String) As String
        Dim cn As New SqlConnection(cnstr)

        Dim cmd As SqlCommand
        Dim sql As String
        Dim partno As String = ""

        sql = "SELECT DISTINCT KSQPARTNO FROM  [Solvimex_kanban].[dbo].[KSEQUENCE_DETAIL] WHERE KSEQUENCENO = @seqno AND KSQMODULE = @module AND KSQFEEDERNO = @feeder"
        cmd = New SqlCommand(sql, cn)
        cmd.Parameters.AddWithValue("@seqno", If(sequence, ""))
        cmd.Parameters.AddWithValue("@module", If(sqModule, ""))
        cmd.Parameters.AddWithValue("@feeder", If(feeder, ""))
        Try
            cn.Open()
            Dim dr As SqlDataReader
            dr = cmd.ExecuteReader()
            While dr.Read
                partno = dr("KSQPARTNO")
            End While
            cn.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            cn.Close()
        End Try

        Return partno
    End Function

    ''' <summary>
    ''' Returns the lowest sequence number, in text order, among approved headers that match all
    ''' five keys. An unapproved or missing match gives "".
    ''' </summary>
    Public Function getSeq(account As String, line As String, model As String, type As String, rev As String) As String
        Dim cn As New SqlConnection(cnstr)

        Dim cmd As SqlCommand
        Dim sql As String
        Dim seq As String = ""

        ' Status is compared with '1' as text, so only approved headers are candidates, as in
        ' getValidSequence.
        sql = "SELECT DISTINCT KSEQUENCENO FROM  [Solvimex_kanban].[dbo].[KSEQUENCE_HEADER] WHERE KSACCOUNT = @account AND KSQLINE = @line AND KSQMODEL = @model AND KSQPCBSIDE = @type AND KSQREVISION = @revision AND KSQSTATUS = '1' ORDER BY KSEQUENCENO"
        cmd = New SqlCommand(sql, cn)
        cmd.Parameters.AddWithValue("@account", If(account, ""))
        cmd.Parameters.AddWithValue("@line", If(line, ""))
        cmd.Parameters.AddWithValue("@model", If(model, ""))
        cmd.Parameters.AddWithValue("@type", If(type, ""))
        cmd.Parameters.AddWithValue("@revision", If(rev, ""))
        Try
            cn.Open()
            Dim dr As SqlDataReader
            dr = cmd.ExecuteReader()
            If dr.HasRows Then
                dr.Read()
                seq = dr("KSEQUENCENO")
            End If
            cn.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            cn.Close()
        End Try

        Return seq
    End Function

    ''' <summary>
    ''' Results are ordered by module, then feeder.
    ''' </summary>
    Public Function getFeederno(sequenceno As String) As List(Of String)
        Dim cn As New SqlConnection(cnstr)
        Dim lst As New List(Of String)
        Dim cmd As SqlCommand
        Dim sql As String
        Dim feederNo As String

        sql = "SELECT DISTINCT [KSQMODULE], [KSQFEEDERNO] FROM  [Solvimex_kanban].[dbo].[KSEQUENCE_DETAIL] WHERE KSEQUENCENO = @seqno order by KSQMODULE, KSQFEEDERNO ASC "
        cmd = New SqlCommand(sql, cn)
        cmd.Parameters.AddWithValue("@seqno", If(sequenceno, ""))
        Try
            cn.Open()
            Dim dr As SqlDataReader
            dr = cmd.ExecuteReader()
            While dr.Read
                feederNo = dr("KSQMODULE") & "-" & dr("KSQFEEDERNO")
                lst.Add(feederNo)
            End While
            cn.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            cn.Close()
        End Try

        Return lst
    End Function
    ''' <summary>
    ''' Models found under one account and line, each once, sorted. This is the second step of the
    ''' narrowing chain.
    ''' </summary>
    Public Function getModel(account As String, line As String) As List(Of String)
        Dim cn As New SqlConnection(cnstr)
        Dim lst As New List(Of String)
        Dim cmd As SqlCommand
        Dim sql As String
        Dim model As String

        sql = "SELECT DISTINCT KSQMODEL FROM  [Solvimex_kanban].[dbo].[KSEQUENCE_HEADER] WHERE KSACCOUNT = @account AND KSQLINE = @line ORDER BY KSQMODEL"
        cmd = New SqlCommand(sql, cn)
        cmd.Parameters.AddWithValue("@account", If(account, ""))
        cmd.Parameters.AddWithValue("@line", If(line, ""))
        Try
            cn.Open()
            Dim dr As SqlDataReader
            dr = cmd.ExecuteReader()
            While dr.Read
                model = dr("KSQMODEL")
                lst.Add(model)
            End While
            cn.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            cn.Close()
        End Try

        Return lst
    End Function

    ''' <summary>
    ''' PCB sides found for an account, line and model, each once, sorted. These values feed the
    ''' type argument of getRevisions, getSeq and isVerified.
    ''' </summary>
    Public Function getTypes(account As String, line As String, model As String) As List(Of String)
        Dim cn As New SqlConnection(cnstr)
        Dim lst As New List(Of String)
        Dim cmd As SqlCommand
        Dim sql As String
        Dim type As String

        sql = "SELECT DISTINCT KSQPCBSIDE FROM  [Solvimex_kanban].[dbo].[KSEQUENCE_HEADER] WHERE KSACCOUNT = @account AND KSQLINE = @line AND KSQMODEL = @model ORDER BY KSQPCBSIDE"
        cmd = New SqlCommand(sql, cn)
        cmd.Parameters.AddWithValue("@account", If(account, ""))
        cmd.Parameters.AddWithValue("@line", If(line, ""))
        cmd.Parameters.AddWithValue("@model", If(model, ""))
        Try
            cn.Open()
            Dim dr As SqlDataReader
            dr = cmd.ExecuteReader()
            While dr.Read
                type = dr("KSQPCBSIDE")
                lst.Add(type)
            End While
            cn.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            cn.Close()
        End Try

        Return lst
    End Function

    ''' <summary>
    ''' The parameter order is account, line, rev, model, so rev comes before model, unlike the
    ''' other lookups. PCB side is not filtered, so machines for both sides of a model are returned
    ''' together.
    ''' </summary>
    Public Function getMachine(account As String, line As String, rev As String, model As String) As List(Of String)
        Dim cn As New SqlConnection(cnstr)
        Dim lst As New List(Of String)
        Dim cmd As SqlCommand
        Dim sql As String
        Dim mach As String

        sql = "SELECT DISTINCT KSQMACHINE FROM  [Solvimex_kanban].[dbo].[KSEQUENCE_HEADER] WHERE KSACCOUNT = @account AND KSQREVISION = @revision AND KSQMODEL = @model AND KSQLINE = @line ORDER BY KSQMACHINE"
        cmd = New SqlCommand(sql, cn)
        cmd.Parameters.AddWithValue("@account", If(account, ""))
        cmd.Parameters.AddWithValue("@revision", If(rev, ""))
        cmd.Parameters.AddWithValue("@model", If(model, ""))
        cmd.Parameters.AddWithValue("@line", If(line, ""))
        Try
            cn.Open()
            Dim dr As SqlDataReader
            dr = cmd.ExecuteReader()
            While dr.Read
                mach = dr("KSQMACHINE")
                lst.Add(mach)
            End While
            cn.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            cn.Close()
        End Try

        Return lst
    End Function

    ''' <summary>
    ''' Reports whether the header for these five keys is approved. Only the first row returned is
    ''' examined, and with no ORDER BY, the row taken is whichever one the server gives first.
    ''' </summary>
    Public Function isVerified(account As String, line As String, model As String, type As String, revision As String) As Boolean
        Dim cn As New SqlConnection(cnstr)
        Dim verified As Boolean
        Dim cmd As SqlCommand
        Dim sql As String

        sql = "SELECT KSQSTATUS FROM  [Solvimex_kanban].[dbo].[KSEQUENCE_HEADER] WHERE KSACCOUNT = @account AND KSQLINE = @line AND KSQMODEL = @model AND KSQPCBSIDE = @type AND KSQREVISION = @revision "
        cmd = New SqlCommand(sql, cn)
        cmd.Parameters.AddWithValue("@account", If(account, ""))
        cmd.Parameters.AddWithValue("@line", If(line, ""))
        cmd.Parameters.AddWithValue("@model", If(model, ""))
        cmd.Parameters.AddWithValue("@type", If(type, ""))
        cmd.Parameters.AddWithValue("@revision", If(revision, ""))
        Try
            cn.Open()
            Dim dr As SqlDataReader
            dr = cmd.ExecuteReader()
            ' If no header matches, the result is False.
            If dr.Read() AndAlso dr("KSQSTATUS") = 1 Then
                verified = True
            Else
                verified = False
            End If
            cn.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Verification Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            cn.Close()
        End Try
        ' verified is False by default, so a failed query also reports False.
        Return verified
    End Function
    ''' <summary>
    ''' Like getSeq, but status is ignored and there is no ORDER BY, so an unapproved header can be
    ''' returned. With no As clause, the result comes back as an Object.
    ''' </summary>
    Public Function getSequenceNo(account As String, line As String, model As String, type As String, revision As String)
        Dim cn As New SqlConnection(cnstr)
        Dim seqNo As String = ""
        Dim cmd As SqlCommand
        Dim sql As String
        sql = "SELECT KSEQUENCENO FROM  [Solvimex_kanban].[dbo].[KSEQUENCE_HEADER] WHERE KSACCOUNT = @account AND KSQLINE = @line AND KSQMODEL = @model AND KSQPCBSIDE = @type AND KSQREVISION = @revision "
        cmd = New SqlCommand(sql, cn)
        cmd.Parameters.AddWithValue("@account", If(account, ""))
        cmd.Parameters.AddWithValue("@line", If(line, ""))
        cmd.Parameters.AddWithValue("@model", If(model, ""))
        cmd.Parameters.AddWithValue("@type", If(type, ""))
        cmd.Parameters.AddWithValue("@revision", If(revision, ""))
        Try
            cn.Open()
            Dim dr As SqlDataReader
            dr = cmd.ExecuteReader()
            If dr.HasRows Then
                dr.Read()
                seqNo = dr("KSEQUENCENO")
            End If
            ' The reader is closed before the connection on the success path. On the error path,
            ' closing the connection alone releases it.
            dr.Close()
            cn.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Sequence No Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            cn.Close()
        End Try
        Return seqNo
    End Function

    ''' <summary>
    ''' Returns the checker and check date of matching headers as a flat list of pairs. Items 0 and
    ''' 1 belong to the first row, items 2 and 3 to the second, and so on. The list is empty when
    ''' nothing matches.
    ''' </summary>
    Public Function verificationDetails(account As String, line As String, model As String, type As String, rev As String) As List(Of String)
        Dim cn As New SqlConnection(cnstr)
        Dim lst As New List(Of String)
        Dim cmd As SqlCommand
        Dim sql As String
        sql = "SELECT * FROM  [Solvimex_kanban].[dbo].[KSEQUENCE_HEADER] WHERE KSACCOUNT = @account AND KSQLINE = @line AND KSQMODEL = @model AND KSQPCBSIDE = @type AND KSQREVISION = @revision "
        cmd = New SqlCommand(sql, cn)
        cmd.Parameters.AddWithValue("@account", If(account, ""))
        cmd.Parameters.AddWithValue("@line", If(line, ""))
        cmd.Parameters.AddWithValue("@model", If(model, ""))
        cmd.Parameters.AddWithValue("@type", If(type, ""))
        cmd.Parameters.AddWithValue("@revision", If(rev, ""))
        Try
            cn.Open()
            Dim dr As SqlDataReader
            dr = cmd.ExecuteReader()

            While dr.Read
                ' The checker is always added before the check date, so callers can read the pairs
                ' by even and odd index.
                lst.Add(dr("KSQCHECKBY"))
                lst.Add(dr("KSQCHKDATE"))
            End While
            cn.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Verification Detail Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            cn.Close()
        End Try
        Return lst
    End Function

End Class
