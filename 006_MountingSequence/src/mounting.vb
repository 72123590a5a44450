' Mounting holds the values of one feeder reel-mounting event in properties and writes them as
' rows to the KMOUNTING or kmounting_hist tables, adding a PartsLog row in some cases. The
' remaining methods read a production line's settings. Each one starts from the line's ksequence
' value in KSETTINGS and then reads that sequence's header or detail rows to return a revision, a
' model, a model code or a part-number list. Callers set the properties before calling add or
' add_hist, because those methods bind the current property values as SQL parameters. Every method
' opens its own SqlConnection and closes and disposes it in Finally. Errors are either shown in a
' message box or ignored, and the method then returns its default value.
Imports System.Data.SqlClient

Public Class Mounting

    Private _date As Date
    Public Property mDate() As Date
        Get
            Return _date
        End Get
        Set(ByVal value As Date)
            _date = value
        End Set
    End Property

    Private _machine As String
    Public Property machine() As String
        Get
            Return _machine
        End Get
        Set(ByVal value As String)
            _machine = value
        End Set
    End Property

    Private _description As String
    Public Property Description() As String
        Get
            Return _description
        End Get
        Set(ByVal value As String)
            _description = value
        End Set
    End Property


    Private _lblserial As String
    Public Property lblserial() As String
        Get
            Return _lblserial
        End Get
        Set(ByVal value As String)
            _lblserial = value
        End Set
    End Property

    Private _sequenceno As String
    Public Property sequenceno() As String
        Get
            Return _sequenceno
        End Get
        Set(ByVal value As String)
            _sequenceno = value
        End Set
    End Property


    Private _revision As String
    Public Property revision() As String
        Get
            Return _revision
        End Get
        Set(ByVal value As String)
            _revision = value
        End Set
    End Property

    Private _feeder As String
    Public Property feeder() As String
        Get
            Return _feeder
        End Get
        Set(ByVal value As String)
            _feeder = value
        End Set
    End Property

    Private _partNo As String
    Public Property partno() As String
        Get
            Return _partNo
        End Get
        Set(ByVal value As String)
            _partNo = value
        End Set
    End Property


    Private _quantity As Double
    Public Property quantity() As Double
        Get
            Return _quantity
        End Get
        Set(ByVal value As Double)
            _quantity = value
        End Set
    End Property

    Private _lotNumber As String
    Public Property lotNumber() As String
        Get
            Return _lotNumber
        End Get
        Set(ByVal value As String)
            _lotNumber = value
        End Set
    End Property

    Private _operator As String
    Public Property mOperator() As String
        Get
            Return _operator
        End Get
        Set(ByVal value As String)
            _operator = value
        End Set
    End Property


    Private _verify As Integer
    Public Property verify() As Integer
        Get
            Return _verify
        End Get
        Set(ByVal value As Integer)
            _verify = value
        End Set
    End Property

    Private _3pL As String
    ''' <summary>
    ''' Only add_hist reads this, in its last branch, where it becomes the stored status text with
    ''' "-fail" appended when status is False.
    ''' </summary>
    Public Property threePL() As String
        Get
            Return _3pL
        End Get
        Set(ByVal value As String)
            _3pL = value
        End Set
    End Property


    Private _petname As String
    Public Property petname() As Integer
        Get
            Return _petname
        End Get
        Set(ByVal value As Integer)
            _petname = value
        End Set
    End Property
    

    ''' <summary>
    ''' Assigned from mainForm.cnstr when the instance is constructed, so a later reassignment of
    ''' mainForm.cnstr does not reach an existing Mounting.
    ''' </summary>
    Dim cnstr As String = mainForm.cnstr

    ''' <summary>
    ''' Builds one SQL batch from the three flags and runs it with a single ExecuteNonQuery. The
    ''' status column is a prefix plus "pass" or "fail". With qacheck and not reload, it writes an
    ''' "op-" row carrying the quantity and a "qa-" row with quantity 0. With qacheck and reload, it
    ''' writes only the "qa-" row. Without qacheck, it writes one "reload-" or "op-" row. For
    ''' example, qacheck=True, reload=False, status=False stores "op-fail" and "qa-fail".
    ''' </summary>
    Sub add(ByVal reload As Boolean, ByVal qacheck As Boolean, ByVal status As Boolean)
        Dim cnx As New SqlConnection(cnstr)

        Dim query As String
        Dim pass As String = ""
        Dim logDesc As String = ""
        Dim logLine As String = ""
        Dim logModel As String = ""
        If status = False Then
            pass = "fail"
        Else
            pass = "pass"
        End If

        If qacheck = True Then
            If reload = False Then
                ' Both INSERT statements sit in one command text, so they go to the server as a
                ' single batch.
                query = "INSERT INTO [Solvimex_kanban].[dbo].[KMOUNTING] VALUES (@date,@machine,@revision,@feeder,@partno,@quantity,@lot,@operator,@verify,'op-" & pass & "',@seqno,@serial) INSERT INTO [Solvimex_kanban].[dbo].[KMOUNTING] VALUES (@date,@machine,@revision,@feeder,@partno,0,@lot,@operator,@verify,'qa-" & pass & "',@seqno,@serial) "
            Else
                query = "INSERT INTO [Solvimex_kanban].[dbo].[KMOUNTING] VALUES (@date,@machine,@revision,@feeder,@partno,0,@lot,@operator,@verify,'qa-" & pass & "',@seqno,@serial)"
                ' A PartsLog "Mounted" row is appended only when status is True, so a failed check
                ' leaves the parts log unchanged.
                If status Then query &= " INSERT INTO [Solvimex_kanban].[dbo].[PartsLog] VALUES (@serial,@partno,@logdesc,'',@lot,@qtytext,'Mounted','',@logline,@logmodel,@date,@operator)"
                ' The log fields are read from mountingForm only in the branches that can append a
                ' PartsLog row. In the other branches they stay "".
                logDesc = mountingForm.txtPartDesc.Text
                logLine = mountingForm.cmbLine.Text
                logModel = mountingForm.cmbRev.Text
            End If

        Else

            If reload = True Then
                query = "INSERT INTO [Solvimex_kanban].[dbo].[KMOUNTING] VALUES (@date,@machine,@revision,@feeder,@partno,@quantity,@lot,@operator,@verify,'reload-" & pass & "',@seqno,@serial)"

            Else
                query = "INSERT INTO [Solvimex_kanban].[dbo].[KMOUNTING] VALUES (@date,@machine,@revision,@feeder,@partno,@quantity,@lot,@operator,@verify,'op-" & pass & "',@seqno,@serial)"
                If status Then query &= " INSERT INTO [Solvimex_kanban].[dbo].[PartsLog] VALUES (@serial,@partno,@logdesc,'',@lot,@qtytext,'Mounted','',@logline,@logmodel,@date,@operator)"
                logDesc = mountingForm.txtPartDesc.Text
                logLine = mountingForm.cmbLine.Text
                logModel = mountingForm.cmbRev.Text
            End If

        End If

        ' Every parameter is bound whatever branch built the query, and parameters the text does
        ' not reference go unused. NoNull turns Nothing into "" so that each string parameter
        ' carries a value.
        Dim cmd As New SqlCommand(query, cnx)
        ' The date is sent as a typed date value.
        cmd.Parameters.AddWithValue("@date", mDate)
        cmd.Parameters.AddWithValue("@machine", NoNull(machine))
        cmd.Parameters.AddWithValue("@revision", NoNull(revision))
        cmd.Parameters.AddWithValue("@feeder", NoNull(feeder))
        cmd.Parameters.AddWithValue("@partno", NoNull(partno))
        cmd.Parameters.AddWithValue("@quantity", quantity)
        ' The PartsLog row stores the quantity as text. CStr formats it with the current culture,
        ' so 2.5 becomes "2.5", or "2,5" under a comma-decimal culture.
        cmd.Parameters.AddWithValue("@qtytext", CStr(quantity))
        cmd.Parameters.AddWithValue("@lot", NoNull(lotNumber))
        cmd.Parameters.AddWithValue("@operator", NoNull(mOperator))
        cmd.Parameters.AddWithValue("@verify", verify)
        cmd.Parameters.AddWithValue("@seqno", NoNull(sequenceno))
        cmd.Parameters.AddWithValue("@serial", NoNull(lblserial))
        cmd.Parameters.AddWithValue("@logdesc", NoNull(logDesc))
        cmd.Parameters.AddWithValue("@logline", NoNull(logLine))
        cmd.Parameters.AddWithValue("@logmodel", NoNull(logModel))

        ' A failure is reported only through the message box and is not rethrown, so the caller
        ' cannot tell whether any row was written.
        Try
            cnx.Open()
            cmd.ExecuteNonQuery()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            cnx.Close()
            cnx.Dispose()
        End Try

    End Sub


    ''' <summary>
    ''' Writes a history row to kmounting_hist and always appends a PartsLog "Mounted" row, whatever
    ''' the status. The status suffix is "-fail" or nothing; unlike add, this method has no "-pass".
    ''' The flags choose one of three branches: reload only, qacheck only, or the remaining cases
    ''' where both flags are equal. For example, reload=True, qacheck=False, status=False stores
    ''' "reload-fail".
    ''' </summary>
    Sub add_hist(ByVal reload As Boolean, ByVal qacheck As Boolean, ByVal status As Boolean)
        Dim cnx As New SqlConnection(cnstr)

        Dim query As String
        Dim pass As String = ""
        Dim logDesc As String = ""
        Dim logLine As String = ""
        Dim logModel As String = ""
        If status = False Then
            pass = "-fail"
        End If

        If reload = True And qacheck = False Then
            query = "INSERT INTO kmounting_hist VALUES (@date,@machine,@revision,@feeder,@partno,@quantity,@lot,@operator,@verify,'reload" & pass & "')"
            query &= " INSERT INTO [Solvimex_kanban].[dbo].[PartsLog] VALUES (@serial,@partno,@logdesc,'',@lot,@qtytext,'Mounted','',@logline,@logmodel,@date,@operator)"
            logDesc = mountingForm.txtPartDesc.Text
            logLine = mountingForm.cmbLine.Text
            logModel = mountingForm.cmbRev.Text
        ElseIf reload = False And qacheck = True Then
            ' The check row stores quantity 0 and an empty lot, but the PartsLog row appended
            ' below still receives @lot and @qtytext from the properties.
            query = "INSERT INTO kmounting_hist VALUES (@date,@machine,@revision,@feeder,@partno,0,'',@operator,@verify,'check" & pass & "')"
            query &= " INSERT INTO [Solvimex_kanban].[dbo].[PartsLog] VALUES (@serial,@partno,@logdesc,'',@lot,@qtytext,'Mounted','',@logline,@logmodel,@date,@operator)"
            logDesc = mountingForm.txtPartDesc.Text
            logLine = mountingForm.cmbLine.Text
            logModel = mountingForm.cmbRev.Text
        Else
            '3PL
            query = "INSERT INTO kmounting_hist VALUES (@date,@machine,@revision,@feeder,@partno,@quantity,@lot,@operator,@verify,@status)"
            query &= " INSERT INTO [Solvimex_kanban].[dbo].[PartsLog] VALUES (@serial,@partno,@logdesc,'',@lot,@qtytext,'Mounted','',@logline,@logmodel,@date,@operator)"
            logDesc = mountingForm.txtPartDesc.Text
            ' This branch takes the combos' selected items and reads the model from cmbModel,
            ' while the other branches use cmbLine.Text and cmbRev.Text.
            logLine = CStr(mountingForm.cmbLine.SelectedItem)
            logModel = CStr(mountingForm.cmbModel.SelectedItem)

        End If

        Dim cmd As New SqlCommand(query, cnx)
        cmd.Parameters.AddWithValue("@date", mDate)
        cmd.Parameters.AddWithValue("@machine", NoNull(machine))
        cmd.Parameters.AddWithValue("@revision", NoNull(revision))
        cmd.Parameters.AddWithValue("@feeder", NoNull(feeder))
        cmd.Parameters.AddWithValue("@partno", NoNull(partno))
        cmd.Parameters.AddWithValue("@quantity", quantity)
        cmd.Parameters.AddWithValue("@qtytext", CStr(quantity))
        cmd.Parameters.AddWithValue("@lot", NoNull(lotNumber))
        cmd.Parameters.AddWithValue("@operator", NoNull(mOperator))
        cmd.Parameters.AddWithValue("@verify", verify)
        ' threePL is concatenated without NoNull. For example, threePL "X" with status False gives
        ' "X-fail".
        cmd.Parameters.AddWithValue("@status", threePL & pass)
        cmd.Parameters.AddWithValue("@serial", NoNull(lblserial))
        cmd.Parameters.AddWithValue("@logdesc", NoNull(logDesc))
        cmd.Parameters.AddWithValue("@logline", NoNull(logLine))
        cmd.Parameters.AddWithValue("@logmodel", NoNull(logModel))

        Try
            cnx.Open()
            cmd.ExecuteNonQuery()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            cnx.Close()
            cnx.Dispose()
        End Try

    End Sub

    ''' <summary>
    ''' Stores the sequence assigned to a line. It checks with a SELECT whether a KSETTINGS row
    ''' exists, then runs an UPDATE or an INSERT on the same open connection.
    ''' </summary>
    Sub addSettings(ByVal line As String, ByVal ksequence As String)

        Dim cnx As New SqlConnection(cnstr)

        Dim query As String
        query = "SELECT * from [Solvimex_kanban].[dbo].[KSETTINGS] WHERE line = @line"
        Dim cmd As New SqlCommand(query, cnx)
        cmd.Parameters.AddWithValue("@line", NoNull(line))

        Try
            cnx.Open()
            Dim dr As SqlDataReader = cmd.ExecuteReader()
            'IF EXISTS
            If dr.HasRows = True Then
                ' The reader must be closed before another command runs on the same connection, so
                ' it is closed in both branches before the write.
                dr.Close()
                query = "UPDATE [Solvimex_kanban].[dbo].[KSETTINGS] SET ksequence = @ksequence WHERE line = @line"
                cmd = New SqlCommand(query, cnx)
                cmd.Parameters.AddWithValue("@ksequence", NoNull(ksequence))
                cmd.Parameters.AddWithValue("@line", NoNull(line))
                cmd.ExecuteNonQuery()
            Else
                dr.Close()
                'INSERT IF NOT EXISTS
                query = "INSERT INTO [Solvimex_kanban].[dbo].[KSETTINGS] (line,ksequence) VALUES(@line,@ksequence)"
                cmd = New SqlCommand(query, cnx)
                cmd.Parameters.AddWithValue("@line", NoNull(line))
                cmd.Parameters.AddWithValue("@ksequence", NoNull(ksequence))
                cmd.ExecuteNonQuery()
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            cnx.Close()
            cnx.Dispose()
        End Try

    End Sub

    

    ''' <summary>
    ''' Follows line to ksequence in KSETTINGS, then ksequence to KSQREVISION in KSEQUENCE_HEADER.
    ''' If either lookup finds no row, Read returns False and the Item access throws. The catch then
    ''' shows the message and the method returns "".
    ''' </summary>
    Function getSettings(ByVal line As String) As String
        Dim cnx As New SqlConnection(cnstr)

        Dim query As String
        Dim revision As String = ""

        query = "SELECT * from [Solvimex_kanban].[dbo].[KSETTINGS] WHERE line = @line"
        Dim cmd As New SqlCommand(query, cnx)
        cmd.Parameters.AddWithValue("@line", NoNull(line))

        Try
            cnx.Open()
            Dim dr As SqlDataReader = cmd.ExecuteReader()
            dr.Read()
            Dim kseq As String = dr.Item("ksequence").ToString
            dr.Close()

            query = "SELECT * from [Solvimex_kanban].[dbo].[KSEQUENCE_HEADER] WHERE KSEQUENCENO = @kseq"
            cmd = New SqlCommand(query, cnx)
            ' The sequence key is trimmed here before the header lookup, while getSequencePN and
            ' getKseq pass it untrimmed.
            cmd.Parameters.AddWithValue("@kseq", kseq.Trim)
            dr = cmd.ExecuteReader()
            dr.Read()

            revision = dr.Item("KSQREVISION").ToString

            dr.Close()

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            cnx.Close()
            cnx.Dispose()
        End Try

        Return revision

    End Function


    ''' <summary>
    ''' Follows the same two-step path as getSettings but returns the header's KSQMODEL, and returns
    ''' "" after a message box when either row is missing.
    ''' </summary>
    Function getSettings2(ByVal line As String) As String
        Dim cnx As New SqlConnection(cnstr)

        Dim query As String
        Dim model As String = ""

        query = "SELECT * from [Solvimex_kanban].[dbo].[KSETTINGS] WHERE line = @line"
        Dim cmd As New SqlCommand(query, cnx)
        cmd.Parameters.AddWithValue("@line", NoNull(line))

        Try
            cnx.Open()
            Dim dr As SqlDataReader = cmd.ExecuteReader()
            dr.Read()
            Dim kseq As String = dr.Item("ksequence").ToString
            dr.Close()

            query = "SELECT * from [Solvimex_kanban].[dbo].[KSEQUENCE_HEADER] WHERE KSEQUENCENO = @kseq"
            cmd = New SqlCommand(query, cnx)
            cmd.Parameters.AddWithValue("@kseq", kseq.Trim)
            dr = cmd.ExecuteReader()
            dr.Read()

            model = dr.Item("KSQMODEL").ToString

            dr.Close()

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            cnx.Close()
            cnx.Dispose()
        End Try

        Return model

    End Function

    ''' <summary>
    ''' Returns the part numbers of the line's sequence detail, ordered by module and then feeder
    ''' number. When no rows are read, it returns a one-element array holding Nothing.
    ''' </summary>
    Function getSequencePN(ByVal line As String) As String()
        Dim cnx As New SqlConnection(cnstr)

        Dim parts(0) As String
        Dim query As String
        Dim c As Integer = 0

        query = "SELECT * from [Solvimex_kanban].[dbo].[KSETTINGS] WHERE line = @line"
        Dim cmd As New SqlCommand(query, cnx)
        cmd.Parameters.AddWithValue("@line", NoNull(line))

        Try
            cnx.Open()
            Dim dr As SqlDataReader = cmd.ExecuteReader()
            dr.Read()
            Dim kseq As String = dr.Item("ksequence").ToString
            dr.Close()

            query = "SELECT KSQPARTNO AS KSQPARTNO from [Solvimex_kanban].[dbo].[KSEQUENCE_DETAIL] WHERE KSEQUENCENO = @kseq order by KSQMODULE, KSQFEEDERNO ASC"
            cmd = New SqlCommand(query, cnx)
            cmd.Parameters.AddWithValue("@kseq", kseq)
            dr = cmd.ExecuteReader()
            If dr.HasRows = True Then
                While (dr.Read())

                    ' The array grows to c+1 slots on every row, but c advances only for a
                    ' non-empty part, so the next part overwrites the slot left by a blank. For
                    ' example, rows "A","","B" give ["A","B"], while rows "A","B","" give
                    ' ["A","B",Nothing].
                    ReDim Preserve parts(c)
                    If Not dr.Item("KSQPARTNO").ToString = "" Then
                        parts(c) = dr.Item("KSQPARTNO").ToString
                        c = c + 1
                    End If


                End While

            End If

            dr.Close()

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            cnx.Close()
            cnx.Dispose()
        End Try

        Return parts

    End Function

    ''' <summary>
    ''' Returns the raw ksequence value stored for the line. If no settings row exists, the Item
    ''' access throws, a message box is shown, and kseq is returned as Nothing.
    ''' </summary>
    Function getKseq(ByVal line As String) As String
        Dim cnx As New SqlConnection(cnstr)

        Dim query As String
        Dim kseq As String
        query = "SELECT * from [Solvimex_kanban].[dbo].[KSETTINGS] WHERE line = @line"
        Dim cmd As New SqlCommand(query, cnx)
        cmd.Parameters.AddWithValue("@line", NoNull(line))

        Try
            cnx.Open()
            Dim dr As SqlDataReader = cmd.ExecuteReader()
            dr.Read()
            kseq = dr.Item("ksequence").ToString
            dr.Close()

            query = "SELECT DISTINCT(KSQPARTNO) AS KSQPARTNO from [Solvimex_kanban].[dbo].[KSEQUENCE_DETAIL] WHERE KSEQUENCENO = @kseq"
            cmd = New SqlCommand(query, cnx)
            cmd.Parameters.AddWithValue("@kseq", kseq)
            dr = cmd.ExecuteReader()
            'get only distinct data
            dr.Close()

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            cnx.Close()
            cnx.Dispose()
        End Try

        Return kseq

    End Function

    ''' <summary>
    ''' True only when the newest passing KMOUNTING row (the reel Mounting.add last logged) for this
    ''' machine, feeder, revision and sequence has the same part number.
    ''' </summary>
    Function checkOldLabel(ByVal part_no As String, ByVal label As String, ByVal machine As String, ByVal feeder As String, ByVal rev As String, ByVal kseqno As String) As Boolean
        Dim cnx As New SqlConnection(cnstr)
        Dim result As Boolean = False
        Dim query As String
        Dim pn As String
        ' The LIKE pattern matches any status ending in "-pass", such as "op-pass", "qa-pass" or
        ' "reload-pass" written by add. Only the latest row by kmtdate is examined.
        query = "SELECT TOP 1 * from [Solvimex_kanban].[dbo].[KMOUNTING] WHERE  KMTMACHINE = @machine AND KMTFEEDER = @feeder AND KMTREVISION = @rev AND KMT3PL like '%-pass' and KSEQUENCENO = @kseqno ORDER BY kmtdate desc"

        Dim cmd As New SqlCommand(query, cnx)
        cmd.Parameters.AddWithValue("@machine", NoNull(machine))
        cmd.Parameters.AddWithValue("@feeder", NoNull(feeder))
        cmd.Parameters.AddWithValue("@rev", NoNull(rev))
        cmd.Parameters.AddWithValue("@kseqno", NoNull(kseqno))

        Try
            cnx.Open()
            Dim dr As SqlDataReader = cmd.ExecuteReader()
            If dr.HasRows = True Then
                dr.Read()
                ' The stored part number goes through ToString and is compared with no trimming,
                ' so any padding in the column makes the match fail.
                pn = dr.Item("KMTPARTNO").ToString
                dr.Close()
                If pn = part_no Then
                    result = True
                Else
                    result = False

                End If

            Else
                dr.Close()
                result = False

            End If

        Catch ex As Exception
            ' A query error reports the message and counts as no match.
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            result = False
        Finally
            cnx.Close()
            cnx.Dispose()
        End Try

        Return result

    End Function
    

    ''' <summary>
    ''' Gives the same value as getKseq, but returns "" when the line has no row, and ignores errors
    ''' silently without a message box.
    ''' </summary>
    Function GetLineSeq(ByVal line As String) As String
        Dim kseq As String = ""
        Dim query As String = "SELECT * from [Solvimex_kanban].[dbo].[KSETTINGS] WHERE  line = @line"
        Dim cnx As New SqlConnection(cnstr)
        Dim cmd As New SqlCommand(query, cnx)
        cmd.Parameters.AddWithValue("@line", NoNull(line))
        Try
            cnx.Open()
            Dim dr As SqlDataReader = cmd.ExecuteReader()
            'IF EXISTS
            If dr.HasRows = True Then
                dr.Read()

                kseq = dr.Item("ksequence").ToString

            End If

            cnx.Close()
        Catch ex As Exception
        Finally
            cnx.Close()
            cnx.Dispose()
        End Try

        Return kseq
    End Function
    ''' <summary>
    ''' Joins the header's trimmed model and revision with one space, so "M1" and "R2" give "M1 R2".
    ''' Returns "" when the sequence has no header row or the query fails.
    ''' </summary>
    Function GetModelCode(ByVal seq As String) As String
        Dim modelCode As String = ""
        Dim query As String = "SELECT * from [Solvimex_kanban].[dbo].[KSEQUENCE_HEADER] WHERE KSEQUENCENO = @seq"
        Dim cnx As New SqlConnection(cnstr)
        Dim cmd As New SqlCommand(query, cnx)
        cmd.Parameters.AddWithValue("@seq", NoNull(seq))
        Try
            cnx.Open()
            Dim dr As SqlDataReader = cmd.ExecuteReader()
            'IF EXISTS
            If dr.HasRows = True Then
                dr.Read()

                modelCode = dr.Item("KSQMODEL").ToString.Trim & " " & dr.Item("KSQREVISION").ToString.Trim

            End If

            cnx.Close()
        Catch ex As Exception
        Finally
            cnx.Close()
            cnx.Dispose()
        End Try

        Return modelCode
    End Function

    ''' <summary>
    ''' Reads from the Solvimex_cats database with the same connection string. Only the first
    ''' matching row is used, and "" means no match or an error.
    ''' </summary>
    Function GetModelNo(ByVal model As String, ByVal rev As String) As String
        Dim modelNo As String = ""
        Dim query As String = "SELECT * from [Solvimex_cats].[dbo].[model] where modelDesc1 = @model and latestRev = @rev"
        Dim cnx As New SqlConnection(cnstr)
        Dim cmd As New SqlCommand(query, cnx)
        cmd.Parameters.AddWithValue("@model", NoNull(model))
        cmd.Parameters.AddWithValue("@rev", NoNull(rev))
        Try
            cnx.Open()
            Dim dr As SqlDataReader = cmd.ExecuteReader()
            'IF EXISTS
            If dr.HasRows = True Then
                dr.Read()

                ' Trimmed, so spaces stored around the value do not reach the caller.
                modelNo = dr.Item("modelno").ToString.Trim

            End If

            cnx.Close()
        Catch ex As Exception
        Finally
            cnx.Close()
            cnx.Dispose()
        End Try

        Return modelNo
    End Function

    ''' <summary>
    ''' Only Nothing is replaced. Empty or whitespace strings are returned unchanged, so a blank
    ''' value still reaches SQL as "".
    ''' </summary>
    Private Shared Function NoNull(ByVal value As String) As String
        If value Is Nothing Then
            Return ""
        End If
        Return value
    End Function

End Class
