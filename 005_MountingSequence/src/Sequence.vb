' Keeps one in-memory record of a mounting sequence's header and detail values and moves it to and
' from the KSEQUENCE_HEADER and KSEQUENCE_DETAIL tables, where KSEQUENCENO links a header to its
' detail rows. Callers fill the properties and then call addHeader or addDetail. generateNo
' supplies the next number for a prefix, and the deletes, verify, approve and disApprove act on
' whatever sequenceno holds. The remaining queries take their filters as arguments and nest them:
' getLines takes an account, getModel adds a line, getTypes adds a model, and the filtered
' getRevisions adds the PCB side. Every database method opens and closes its own connection, shows
' failures in a message box and does not rethrow them.
Imports System.Data.SqlClient
Imports System.Collections.Generic
Imports System.Windows.Forms

Public Class Sequence

    ''' <summary>
    ''' Backing fields for the public properties, all held as strings whatever the column stores. A
    ''' field that is never set stays Nothing, and each string parameter below sends Nothing as an
    ''' empty string.
    ''' </summary>
    Private _ksqaccount, _ksqmodel, _ksqline As String
    Private _ksqpcbside, _ksqpartno, _ksqmachine, _ksqrevision As String
    Private _ksqtopsdloc, _ksqfsbsqty, _ksqdesc1, _ksqdesc2 As String
    Private _ksqtopmark, _ksqmodule, _ksqfeeder, _ksqfeederType As String
    Private _ksqprepby, _ksqupdtime, _ksqcheckby, _ksqchkdate, _ksqremarks As String
    ''' <summary>
    ''' Only the status property stores and returns this value; the SQL writes the header status as
    ''' the literals 0 and 1.
    ''' </summary>
    Private _ksqStatus As Integer
    Private _kseqno As String
    ''' <summary>
    ''' Each method builds a fresh SqlConnection from this string, so the value read in the
    ''' constructor is the one used for the life of the instance, even if mainForm's value changes
    ''' later.
    ''' </summary>
    Private cnstr As String

    ''' <summary>
    ''' The connection string must be ready on mainForm before any Sequence is created, because it
    ''' is read only here.
    ''' </summary>
    Public Sub New()
        cnstr = mainForm.cnstr
    End Sub

    ''' <summary>
    ''' Inserts one header row from the current property values and returns True when the insert
    ''' runs without error. The INSERT names no columns, so the VALUES list must stay in the table's
    ''' column order: account, revision, machine, PCB side, preparer, checker, check date, model,
    ''' update time, status, line and sequence number. Status is always written as 0, which leaves a
    ''' new sequence unapproved until approve sets it to 1.
    ''' </summary>
    Public Function addHeader() As Boolean
        Dim cn As New SqlConnection(cnstr)
        Dim query As String = "INSERT INTO KSEQUENCE_HEADER " & _
                              " VALUES(@account,@revision,@machine,@pcbside,@prepby,@checkby," & _
                              "@chkdate,@model,@updtime,0,@line,@seqno)"

        Dim cmd As New SqlCommand(query, cn)
        ' If(x, String.Empty) replaces Nothing, because SqlClient treats a parameter whose value
        ' is Nothing as not supplied, and the command would then fail.
        cmd.Parameters.AddWithValue("@account", If(_ksqaccount, String.Empty))
        cmd.Parameters.AddWithValue("@revision", If(_ksqrevision, String.Empty))
        cmd.Parameters.AddWithValue("@machine", If(_ksqmachine, String.Empty))
        cmd.Parameters.AddWithValue("@pcbside", If(_ksqpcbside, String.Empty))
        cmd.Parameters.AddWithValue("@prepby", If(_ksqprepby, String.Empty))
        cmd.Parameters.AddWithValue("@checkby", If(_ksqcheckby, String.Empty))
        cmd.Parameters.AddWithValue("@chkdate", If(_ksqchkdate, String.Empty))
        cmd.Parameters.AddWithValue("@model", If(_ksqmodel, String.Empty))
        ' The update time is always the current clock, sent as a typed date value.
        ' The updtime property is never used here.
        cmd.Parameters.AddWithValue("@updtime", Date.Now)
        cmd.Parameters.AddWithValue("@line", If(_ksqline, String.Empty))
        cmd.Parameters.AddWithValue("@seqno", If(_kseqno, String.Empty))
        Try
            ' The connection is opened inside Try so that an unreachable server is reported in the
            ' message box and turns into a False result; Finally closes and disposes it on both
            ' paths.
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
    ''' Inserts one detail row for the sequence in sequenceno from the detail properties. To build a
    ''' sequence with several rows, the caller sets the properties and calls this once per row,
    ''' keeping the same sequenceno as the header. As in addHeader, no columns are named, so the
    ''' VALUES order (module, feeder, feeder type, part number, location, quantity, two
    ''' descriptions, top mark, remarks, sequence number) must match the table.
    ''' </summary>
    Public Function addDetail() As Boolean
        Dim cn As New SqlConnection(cnstr)
        Dim query As String = "INSERT INTO KSEQUENCE_DETAIL" & _
                            " VALUES(@module,@feeder,@feederType,@partno,@topsdloc," & _
                            "@fsbsqty,@desc1,@desc2,@topmark,@remarks,@seqno)"

        Dim cmd As New SqlCommand(query, cn)
        cmd.Parameters.AddWithValue("@module", If(_ksqmodule, String.Empty))
        cmd.Parameters.AddWithValue("@feeder", If(_ksqfeeder, String.Empty))
        cmd.Parameters.AddWithValue("@feederType", If(_ksqfeederType, String.Empty))
        cmd.Parameters.AddWithValue("@partno", If(_ksqpartno, String.Empty))
        cmd.Parameters.AddWithValue("@topsdloc", If(_ksqtopsdloc, String.Empty))
        cmd.Parameters.AddWithValue("@fsbsqty", If(_ksqfsbsqty, String.Empty))
        cmd.Parameters.AddWithValue("@desc1", If(_ksqdesc1, String.Empty))
        cmd.Parameters.AddWithValue("@desc2", If(_ksqdesc2, String.Empty))
        cmd.Parameters.AddWithValue("@topmark", If(_ksqtopmark, String.Empty))
        cmd.Parameters.AddWithValue("@remarks", If(_ksqremarks, String.Empty))
        cmd.Parameters.AddWithValue("@seqno", If(_kseqno, String.Empty))
        Try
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
    ''' Returns the next sequence number for a prefix in the form code-NNNNN; nothing is written
    ''' here. The query picks the highest existing number that starts with the prefix and a hyphen.
    ''' Because ordering is by text, the five-digit zero padding is what keeps text order equal to
    ''' numeric order. With no match the result is code-00001.
    ''' </summary>
    Public Function generateNo(ByVal code As String) As String
        Dim no As String = String.Empty
        Dim cn As New SqlConnection(cnstr)
        Dim query As String = "SELECT TOP 1 KSEQUENCENO FROM KSEQUENCE_HEADER WHERE KSEQUENCENO" & _
                              " LIKE @code + '-%' ORDER BY KSEQUENCENO DESC"

        Dim cmd As New SqlCommand(query, cn)
        cmd.Parameters.AddWithValue("@code", If(code, String.Empty))
        Try
            cn.Open()
            Dim dr As SqlDataReader = cmd.ExecuteReader()
            If dr.HasRows Then
                dr.Read()
                Dim lastNo As String = dr("KSEQUENCENO").ToString()
                ' The counter is the second hyphen-separated segment: for a last value of
                ' ABC-00042 it is 00042, which parses to 42 and becomes 43.
                no = lastNo.Split("-"c)(1)
                Dim val As Integer = Integer.Parse(no) + 1
                ' The digit count of the new value decides how many zeros are added to reach five
                ' digits: 43 has two digits, gets three zeros and gives ABC-00043. Values of
                ' 100000 and above are appended without padding.
                If val.ToString().Length = 1 Then
                    no = code & "-0000" & val
                ElseIf val.ToString().Length = 2 Then
                    no = code & "-000" & val
                ElseIf val.ToString().Length = 3 Then
                    no = code & "-00" & val
                ElseIf val.ToString().Length = 4 Then
                    no = code & "-0" & val
                Else
                    no = code & "-" & val
                End If

            Else
                no = code & "-" & "00001"
            End If
            dr.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            cn.Close()
            cn.Dispose()
        End Try

        ' If the query fails before a row is read, the message box has been shown and the empty
        ' string is returned.
        Return no
    End Function

    ''' <summary>
    ''' Deletes every header row whose number equals sequenceno. Nothing is returned, so a failure
    ''' is visible only through the message box. deleteDetail removes the matching detail rows in a
    ''' separate call with its own connection, so the two deletes do not form one transaction.
    ''' </summary>
    Public Sub deleteHeader()
        Dim cn As New SqlConnection(cnstr)
        Dim query As String = "DELETE FROM KSEQUENCE_HEADER WHERE " & _
                            "KSEQUENCENO = @seqno"

        Dim cmd As New SqlCommand(query, cn)
        cmd.Parameters.AddWithValue("@seqno", If(sequenceno, String.Empty))
        Try
            cn.Open()
            cmd.ExecuteNonQuery()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            cn.Close()
            cn.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Removes all detail rows of the sequence in sequenceno, which may be many because addDetail
    ''' adds one row per call. With no match, nothing is deleted and no error is raised.
    ''' </summary>
    Public Sub deleteDetail()
        Dim cn As New SqlConnection(cnstr)
        Dim query As String = "DELETE FROM KSEQUENCE_DETAIL WHERE " & _
                            "KSEQUENCENO = @seqno"
        Dim cmd As New SqlCommand(query, cn)
        cmd.Parameters.AddWithValue("@seqno", If(sequenceno, String.Empty))
        Try
            cn.Open()
            cmd.ExecuteNonQuery()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            cn.Close()
            cn.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Checks whether the sequence in sequenceno has a detail row with exactly this part number,
    ''' module and feeder number. The result is True as soon as the reader reports at least one row;
    ''' no column is read. An error shows the message box and leaves the result False.
    ''' </summary>
    Public Function verify(ByVal partNo As String, ByVal sqModule As String, ByVal feeder As String) As Boolean
        Dim cn As New SqlConnection(cnstr)
        Dim query As String = "SELECT * FROM KSEQUENCE_DETAIL WHERE KSEQUENCENO = " & _
                            "@seqno AND KSQPARTNO = @partno AND " & _
                            "KSQMODULE = @module AND KSQFEEDERNO = " & _
                            "@feeder"
        Dim bResult As Boolean = False
        Dim cmd As New SqlCommand(query, cn)
        cmd.Parameters.AddWithValue("@seqno", If(sequenceno, String.Empty))
        cmd.Parameters.AddWithValue("@partno", If(partNo, String.Empty))
        cmd.Parameters.AddWithValue("@module", If(sqModule, String.Empty))
        cmd.Parameters.AddWithValue("@feeder", If(feeder, String.Empty))
        Try
            cn.Open()
            Dim dr As SqlDataReader = cmd.ExecuteReader()
            If dr.HasRows Then
                bResult = True
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            cn.Close()
            cn.Dispose()
        End Try

        Return bResult
    End Function

    ''' <summary>
    ''' Marks the sequence in sequenceno as approved by setting status 1 and writing checkby and
    ''' chkdate from the properties, so both should be set first. The result is True whenever the
    ''' UPDATE runs without error, including when no row has that number, because the affected-row
    ''' count is not checked.
    ''' </summary>
    Public Function approve() As Boolean
        Dim cn As New SqlConnection(cnstr)
        Dim bResult As Boolean = False
        Dim query As String = "UPDATE KSEQUENCE_HEADER SET " & _
                            "KSQSTATUS = 1," & _
                            "KSQCHECKBY = @checkby," & _
                            "KSQCHKDATE = @chkdate " & _
                            "WHERE KSEQUENCENO = @seqno "

        Dim cmd As New SqlCommand(query, cn)
        cmd.Parameters.AddWithValue("@checkby", If(checkby, String.Empty))
        ' chkdate is a string property and goes to the database as text, unlike the update time in
        ' addHeader, which is sent as a Date.
        cmd.Parameters.AddWithValue("@chkdate", If(chkdate, String.Empty))
        cmd.Parameters.AddWithValue("@seqno", If(sequenceno, String.Empty))
        Try
            cn.Open()
            cmd.ExecuteNonQuery()
            bResult = True
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            cn.Close()
            cn.Dispose()
        End Try

        Return bResult
    End Function

    ''' <summary>
    ''' Resets one sequence, selected by its sequence number as in approve, to status 0 and
    ''' overwrites its checker and check date.
    ''' </summary>
    Public Function disApprove() As Boolean
        Dim cn As New SqlConnection(cnstr)
        Dim query As String = "UPDATE KSEQUENCE_HEADER SET KSQSTATUS = 0," & _
                              "KSQCHECKBY = @checkby," & _
                              "KSQCHKDATE = @chkdate WHERE KSEQUENCENO = @seqno"
        Dim cmd As New SqlCommand(query, cn)
        cmd.Parameters.AddWithValue("@checkby", If(checkby, String.Empty))
        cmd.Parameters.AddWithValue("@chkdate", If(chkdate, String.Empty))
        cmd.Parameters.AddWithValue("@seqno", If(sequenceno, String.Empty))
        Try
            cn.Open()
            cmd.ExecuteNonQuery()
            Return True
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            cn.Close()
            cn.Dispose()
        End Try
        ' Reached only after the Catch has run, since the Try returns True once the update
        ' executes.
        Return False
    End Function

    ''' <summary>
    ''' Lists each account that has at least one approved header (status 1), once each and in
    ''' ascending order. An error shows the message box and returns whatever was read before it.
    ''' </summary>
    Public Function getValidSequence() As List(Of String)
        Dim accounts As New List(Of String)
        Dim cn As New SqlConnection(cnstr)
        Dim query As String = "SELECT DISTINCT KSACCOUNT FROM KSEQUENCE_HEADER WHERE KSQSTATUS = 1 " & _
                            " ORDER BY KSACCOUNT"

        Dim cmd As New SqlCommand(query, cn)
        Try
            cn.Open()
            Dim dr As SqlDataReader = cmd.ExecuteReader()
            While dr.Read()
                accounts.Add(CStr(dr("KSACCOUNT")))
            End While
            cn.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            cn.Close()
        End Try
        Return accounts
    End Function

    ''' <summary>
    ''' Same as getValidSequence, but without the status filter and without ORDER BY, so every
    ''' account appears once in whatever order the server returns.
    ''' </summary>
    Public Function getAllSequence() As List(Of String)
        Dim accounts As New List(Of String)
        Dim cn As New SqlConnection(cnstr)
        Dim query As String = "SELECT DISTINCT KSACCOUNT FROM KSEQUENCE_HEADER"

        Dim cmd As New SqlCommand(query, cn)
        Try
            cn.Open()
            Dim dr As SqlDataReader = cmd.ExecuteReader()
            While dr.Read()
                accounts.Add(CStr(dr("KSACCOUNT")))
            End While
            cn.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            cn.Close()
        End Try
        Return accounts
    End Function

    ''' <summary>
    ''' Returns every distinct revision across all headers, sorted; the overload below limits the
    ''' list to one account, line, model and PCB side.
    ''' </summary>
    Public Function getRevisions() As List(Of String)
        Dim revisions As New List(Of String)
        Dim cn As New SqlConnection(cnstr)
        Dim query As String = "SELECT DISTINCT KSQREVISION FROM KSEQUENCE_HEADER" & _
                              " ORDER BY KSQREVISION"

        Dim cmd As New SqlCommand(query, cn)
        Try
            cn.Open()
            Dim dr As SqlDataReader = cmd.ExecuteReader()
            While dr.Read()
                revisions.Add(CStr(dr("KSQREVISION")))
            End While
            cn.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            cn.Close()
        End Try
        Return revisions
    End Function

    ''' <summary>
    ''' The sequence argument is compared with KSACCOUNT, so it takes an account value such as one
    ''' returned by getValidSequence or getAllSequence. The result is each line that account uses,
    ''' sorted.
    ''' </summary>
    Public Function getLines(ByVal sequence As String) As List(Of String)
        Dim lines As New List(Of String)
        Dim cn As New SqlConnection(cnstr)
        Dim query As String = "SELECT DISTINCT KSQLINE FROM" & _
                              " KSEQUENCE_HEADER" & _
                              " WHERE KSACCOUNT = @account" & _
                              " ORDER BY KSQLINE"
        Dim cmd As New SqlCommand(query, cn)
        cmd.Parameters.AddWithValue("@account", If(sequence, String.Empty))
        Try
            cn.Open()
            Dim dr As SqlDataReader = cmd.ExecuteReader()
            While dr.Read()
                lines.Add(CStr(dr("KSQLINE")))
            End While
            cn.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            cn.Close()
        End Try
        Return lines
    End Function

    ''' <summary>
    ''' Distinct revisions for one account, line, model and PCB side, where type is matched against
    ''' KSQPCBSIDE. These four values plus a revision make up the key used by isVerified,
    ''' getSequenceNo and verificationDetails.
    ''' </summary>
    Public Function getRevisions(ByVal sequence As String, ByVal line As String, ByVal model As String, ByVal type As String) As List(Of String)
        Dim revisions As New List(Of String)
        Dim cn As New SqlConnection(cnstr)
        Dim query As String = "SELECT DISTINCT KSQREVISION FROM KSEQUENCE_HEADER" & _
                              " WHERE KSACCOUNT = @account AND KSQLINE = @line AND " & _
                              "KSQMODEL = @model AND KSQPCBSIDE = @type" & _
                              " ORDER BY KSQREVISION"
        Dim cmd As New SqlCommand(query, cn)
        cmd.Parameters.AddWithValue("@account", If(sequence, String.Empty))
        cmd.Parameters.AddWithValue("@line", If(line, String.Empty))
        cmd.Parameters.AddWithValue("@model", If(model, String.Empty))
        cmd.Parameters.AddWithValue("@type", If(type, String.Empty))
        Try
            cn.Open()
            Dim dr As SqlDataReader = cmd.ExecuteReader()
            While dr.Read()
                revisions.Add(CStr(dr("KSQREVISION")))
            End While
            cn.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            cn.Close()
        End Try
        Return revisions
    End Function

    ''' <summary>
    ''' Distinct models for one account, passed as sequence, on one line, sorted by model.
    ''' </summary>
    Public Function getModel(ByVal sequence As String, ByVal line As String) As List(Of String)
        Dim models As New List(Of String)
        Dim cn As New SqlConnection(cnstr)
        Dim query As String = "SELECT DISTINCT KSQMODEL FROM KSEQUENCE_HEADER" & _
                              " WHERE KSACCOUNT = @account AND KSQLINE = @line ORDER BY KSQMODEL"
        Dim cmd As New SqlCommand(query, cn)
        cmd.Parameters.AddWithValue("@account", If(sequence, String.Empty))
        cmd.Parameters.AddWithValue("@line", If(line, String.Empty))
        Try
            cn.Open()
            Dim dr As SqlDataReader = cmd.ExecuteReader()
            While dr.Read()
                models.Add(CStr(dr("KSQMODEL")))
            End While
            cn.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            cn.Close()
        End Try
        Return models
    End Function

    ''' <summary>
    ''' Distinct PCB sides for an account, line and model; the type argument of the filtered
    ''' getRevisions and of isVerified expects one of these values.
    ''' </summary>
    Public Function getTypes(ByVal sequence As String, ByVal line As String, ByVal model As String) As List(Of String)
        Dim types As New List(Of String)
        Dim cn As New SqlConnection(cnstr)
        Dim query As String = "SELECT DISTINCT KSQPCBSIDE FROM KSEQUENCE_HEADER" & _
                              " WHERE KSACCOUNT = @account AND KSQLINE = @line AND " & _
                              "KSQMODEL = @model ORDER BY KSQPCBSIDE"
        Dim cmd As New SqlCommand(query, cn)
        cmd.Parameters.AddWithValue("@account", If(sequence, String.Empty))
        cmd.Parameters.AddWithValue("@line", If(line, String.Empty))
        cmd.Parameters.AddWithValue("@model", If(model, String.Empty))
        Try
            cn.Open()
            Dim dr As SqlDataReader = cmd.ExecuteReader()
            While dr.Read()
                types.Add(CStr(dr("KSQPCBSIDE")))
            End While
            cn.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            cn.Close()
        End Try
        Return types
    End Function

    ''' <summary>
    ''' Distinct machines for an account, line, model and revision. Unlike the other revision-level
    ''' queries, this one does not filter by PCB side, so machines from every side of that revision
    ''' appear together.
    ''' </summary>
    Public Function getMachine(ByVal sequence As String, ByVal line As String, ByVal rev As String, ByVal model As String) As List(Of String)
        Dim machines As New List(Of String)
        Dim cn As New SqlConnection(cnstr)
        Dim query As String = "SELECT DISTINCT KSQMACHINE FROM KSEQUENCE_HEADER" & _
                              " WHERE KSACCOUNT = @account AND KSQREVISION = @revision AND " & _
                              "KSQMODEL = @model AND KSQLINE = @line ORDER BY KSQMACHINE"
        Dim cmd As New SqlCommand(query, cn)
        cmd.Parameters.AddWithValue("@account", If(sequence, String.Empty))
        cmd.Parameters.AddWithValue("@revision", If(rev, String.Empty))
        cmd.Parameters.AddWithValue("@model", If(model, String.Empty))
        cmd.Parameters.AddWithValue("@line", If(line, String.Empty))
        Try
            cn.Open()
            Dim dr As SqlDataReader = cmd.ExecuteReader()
            While dr.Read()
                machines.Add(CStr(dr("KSQMACHINE")))
            End While
            cn.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            cn.Close()
        End Try
        Return machines
    End Function

    ''' <summary>
    ''' Reports whether the header for this account, line, model, PCB side and revision is approved.
    ''' Only the first row read decides, and no matching row gives False. The result is assigned to
    ''' the function name, whose Boolean default is False, so the error path also returns False.
    ''' </summary>
    Public Function isVerified(ByVal account As String, ByVal line As String, ByVal model As String, ByVal type As String, ByVal revision As String) As Boolean
        Dim cn As New SqlConnection(cnstr)
        Dim query As String = "SELECT KSQSTATUS FROM KSEQUENCE_HEADER" & _
                              " WHERE KSACCOUNT = @account AND KSQLINE = @line AND " & _
                              "KSQMODEL = @model" & _
                              " AND KSQPCBSIDE = @type" & _
                              " AND KSQREVISION = @revision "
        Dim cmd As New SqlCommand(query, cn)
        cmd.Parameters.AddWithValue("@account", If(account, String.Empty))
        cmd.Parameters.AddWithValue("@line", If(line, String.Empty))
        cmd.Parameters.AddWithValue("@model", If(model, String.Empty))
        cmd.Parameters.AddWithValue("@type", If(type, String.Empty))
        cmd.Parameters.AddWithValue("@revision", If(revision, String.Empty))
        Try
            cn.Open()
            Dim dr As SqlDataReader = cmd.ExecuteReader()
            ' AndAlso skips the column read when there is no row; the comparison of the Object
            ' column with 1 relies on late binding.
            If dr.Read() AndAlso dr("KSQSTATUS") = 1 Then
                isVerified = True
            Else
                isVerified = False
            End If
            cn.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Verification Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            cn.Close()
        End Try
    End Function

    ''' <summary>
    ''' Looks up the sequence number for the same five-part key as isVerified. With no match, or
    ''' after an error has been shown, it returns Nothing, so callers must check the result before
    ''' assigning it to sequenceno.
    ''' </summary>
    Public Function getSequenceNo(ByVal account As String, ByVal line As String, ByVal model As String, _
                                  ByVal type As String, ByVal revision As String) As String
        Dim cn As New SqlConnection(cnstr)
        Dim seqNo As String = Nothing
        Dim query As String = "SELECT KSEQUENCENO FROM KSEQUENCE_HEADER" & _
                              " WHERE KSACCOUNT = @account AND KSQLINE = @line AND " & _
                              "KSQMODEL = @model" & _
                              " AND KSQPCBSIDE = @type" & _
                              " AND KSQREVISION = @revision "
        Dim cmd As New SqlCommand(query, cn)
        cmd.Parameters.AddWithValue("@account", If(account, String.Empty))
        cmd.Parameters.AddWithValue("@line", If(line, String.Empty))
        cmd.Parameters.AddWithValue("@model", If(model, String.Empty))
        cmd.Parameters.AddWithValue("@type", If(type, String.Empty))
        cmd.Parameters.AddWithValue("@revision", If(revision, String.Empty))
        Try
            cn.Open()
            Dim dr As SqlDataReader = cmd.ExecuteReader()
            ' When several headers share the key, only the first row read is used.
            If dr.HasRows Then
                dr.Read()
                seqNo = CStr(dr("KSEQUENCENO"))
            End If
            dr.Close()

            cn.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Sequence No Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            cn.Close()
        End Try
        Return seqNo
    End Function

    ''' <summary>
    ''' Returns, for every header matching the five-part key, the checker followed by the check
    ''' date, so the items alternate. One match gives two items (index 0 is the checker, index 1 the
    ''' date), and two matches give four. No match gives an empty list.
    ''' </summary>
    Public Function verificationDetails(ByVal sequence As String, ByVal line As String, ByVal model As String, _
                                  ByVal type As String, ByVal rev As String) As List(Of String)
        Dim data As New List(Of String)
        Dim cn As New SqlConnection(cnstr)
        Dim query As String = "SELECT * FROM KSEQUENCE_HEADER" & _
                              " WHERE KSACCOUNT = @account AND KSQLINE = @line AND " & _
                              "KSQMODEL = @model" & _
                              " AND KSQPCBSIDE = @type" & _
                              " AND KSQREVISION = @revision "
        Dim cmd As New SqlCommand(query, cn)
        cmd.Parameters.AddWithValue("@account", If(sequence, String.Empty))
        cmd.Parameters.AddWithValue("@line", If(line, String.Empty))
        cmd.Parameters.AddWithValue("@model", If(model, String.Empty))
        cmd.Parameters.AddWithValue("@type", If(type, String.Empty))
        cmd.Parameters.AddWithValue("@revision", If(rev, String.Empty))
        Try
            cn.Open()
            Dim dr As SqlDataReader = cmd.ExecuteReader()
            While dr.Read()
                data.Add(CStr(dr("KSQCHECKBY")))
                data.Add(CStr(dr("KSQCHKDATE")))
            End While
            cn.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Verification Detail Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            cn.Close()
        End Try
        Return data
    End Function

#Region "Header"
    ''' <summary>
    ''' The sequence number is the key used by addHeader, addDetail, the deletes, verify, approve
    ''' and disApprove. Set it before calling them.
    ''' </summary>
    Public Property sequenceno() As String
        Get
            Return _kseqno
        End Get
        Set(ByVal value As String)
            _kseqno = value
        End Set
    End Property

    ''' <summary>
    ''' The account that addHeader writes to the header row.
    ''' </summary>
    Public Property account() As String
        Get
            Return _ksqaccount
        End Get
        Set(ByVal value As String)
            _ksqaccount = value
        End Set
    End Property

    ''' <summary>
    ''' line, model, pcbside, machine and revision are written to the header by addHeader; the query
    ''' methods take these values as arguments instead of reading the properties.
    ''' </summary>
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
#End Region

#Region "Detail"
    ''' <summary>
    ''' The detail properties from topsdloc through feederType are read only by addDetail, one row
    ''' per call. Each keeps its value afterwards, so any field that is not reset is repeated in the
    ''' next row.
    ''' </summary>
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
#End Region

#Region "Verification"
    ''' <summary>
    ''' prepby is written only once, into the header row by addHeader.
    ''' </summary>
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

    ''' <summary>
    ''' checkby and chkdate go into the header on insert and are overwritten by approve and
    ''' disApprove.
    ''' </summary>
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

    ''' <summary>
    ''' remarks, despite this region, is read by addDetail into each detail row.
    ''' </summary>
    Public Property remarks() As String
        Get
            Return _ksqremarks
        End Get
        Set(ByVal value As String)
            _ksqremarks = value
        End Set
    End Property

    ''' <summary>
    ''' No method in this class reads or writes status; the header status comes from the literals in
    ''' addHeader, approve and disApprove.
    ''' </summary>
    Public Property status() As Integer
        Get
            Return _ksqStatus
        End Get
        Set(ByVal value As Integer)
            _ksqStatus = value
        End Set
    End Property
#End Region

End Class
