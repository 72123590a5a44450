' Loads, checks and changes the status of part reels in the PartsRecords table, each keyed by its
' serial number. A screen can build an instance with a serial to fill the properties from one row.
' It can also use the parameterless constructor and call the query and update methods. Issuing
' sets a reel to 'PDN' and appends rows to partsPrepLog and PartsLog, mount sets it to 'SMT', and
' reset turns PDN, WHS and SMT rows into their INV variants. checkFifo counts older WHS reels, and
' checkThreshold compares today's issuances with a per-line limit. Each method opens and disposes
' its own connection built from cnstr, and most of them show errors in a message box and return a
' flag instead of throwing.
Imports System.Data.SqlClient

Public Class PartsRecords

    Private _serialnum As String
    Private _ionicspn As String
    Private _solvimexpn As String
    Private _supplierpn As String
    Private _description As String
    Private _lotno As String
    Private _rack As String
    ''' <summary>
    ''' Filled by the serial constructor through CInt on the Qty column.
    ''' </summary>
    Private _qty As Integer
    Private _status As String
    Private _mfgdate As Date
    Private _rcvdate As Date
    Private _printeddate As Date
    Private _printedby As String
    ''' <summary>
    ''' Set only by the serial constructor: True when a row with that serial was read in full, and
    ''' False when none exists. It also keeps its default False when the load throws.
    ''' </summary>
    Private _exist As Boolean
    Private _remarks As String
    Private _Family As String
    Private _Makercode As String
    Private _modelCode As String
    ''' <summary>
    ''' Holds checkFifo's last count; the Integer count is stored here as text.
    ''' </summary>
    Dim _result As String
    ''' <summary>
    ''' Written by checkFifo as today's local date in yyyy-MM-dd form on every call.
    ''' </summary>
    Dim _today As String
    Dim _thaw As Date

    Public Property SerialNum() As String
        Get
            Return _serialnum
        End Get
        Set(ByVal Value As String)
            _serialnum = Value
        End Set
    End Property

    Public Property JalvivexPN() As String
        Get
            Return _ionicspn
        End Get
        Set(ByVal Value As String)
            _ionicspn = Value
        End Set
    End Property
    Public Property modelCode() As String
        Get
            Return _modelCode
        End Get
        Set(ByVal Value As String)
            _modelCode = Value
        End Set
    End Property
    Public Property SolvimexPN() As String
        Get
            Return _solvimexpn
        End Get
        Set(ByVal Value As String)
            _solvimexpn = Value
        End Set
    End Property

    Public Property SupplierPN() As String
        Get
            Return _supplierpn
        End Get
        Set(ByVal Value As String)
            _supplierpn = Value
        End Set
    End Property

    Public Property Description() As String
        Get
            Return _description
        End Get
        Set(ByVal Value As String)
            _description = Value
        End Set
    End Property

    Public Property LotNo() As String
        Get
            Return _lotno
        End Get
        Set(ByVal Value As String)
            _lotno = Value
        End Set
    End Property

    Public Property Rack() As String
        Get
            Return _rack
        End Get
        Set(ByVal Value As String)
            _rack = Value
        End Set
    End Property

    Public Property Quantity() As Integer
        Get
            Return _qty
        End Get
        Set(ByVal Value As Integer)
            _qty = Value
        End Set
    End Property

    Public Property Status() As String
        Get
            Return _status
        End Get
        Set(ByVal Value As String)
            _status = Value
        End Set
    End Property

    Public Property MFGDate() As Date
        Get
            Return _mfgdate
        End Get
        Set(ByVal Value As Date)
            _mfgdate = Value
        End Set
    End Property

    Public Property RCVDate() As Date
        Get
            Return _rcvdate
        End Get
        Set(ByVal Value As Date)
            _rcvdate = Value
        End Set
    End Property

    Public Property PrintedDate() As Date
        Get
            Return _printeddate
        End Get
        Set(ByVal Value As Date)
            _printeddate = Value
        End Set
    End Property

    Public Property PrintedBy() As String
        Get
            Return _printedby
        End Get
        Set(ByVal Value As String)
            _printedby = Value
        End Set
    End Property

    Public Property Remarks() As String
        Get
            Return _remarks
        End Get
        Set(ByVal Value As String)
            _remarks = Value
        End Set
    End Property
    Public Property Family() As String
        Get
            Return _Family
        End Get
        Set(ByVal Value As String)
            _Family = Value
        End Set
    End Property
    Public Property MakerCode() As String
        Get
            Return _Makercode
        End Get
        Set(ByVal Value As String)
            _Makercode = Value
        End Set
    End Property


    Public Property Exist() As Boolean
        Get
            Return _exist
        End Get
        Set(ByVal Value As Boolean)
            _exist = Value
        End Set
    End Property
    Public Property Result() As String
        Get
            Return _result
        End Get
        Set(ByVal Value As String)
            _result = Value
        End Set
    End Property
    Public Property Today() As String
        Get
            Return _today
        End Get
        Set(ByVal Value As String)
            _today = Value
        End Set
    End Property
    ''' <summary>
    ''' Filled by the serial constructor from the ThawDate column.
    ''' </summary>
    Public Property Thaw() As Date
        Get
            Return _thaw
        End Get
        Set(ByVal Value As Date)
            _thaw = Value
        End Set
    End Property
    ''' <summary>
    ''' Read from mainForm when the instance is created. Field initializers run before the
    ''' constructor bodies, so New(serial) can already use it, and every query of this instance uses
    ''' the value mainForm held at that moment.
    ''' </summary>
    Dim cnstr As String = mainForm.cnstr

    ''' <summary>
    ''' Leaves every field at its default, so the instance can run the query and update methods
    ''' without loading a reel; cnstr is still set by its initializer.
    ''' </summary>
    Public Sub New()
        'do nothing
    End Sub

    ''' <summary>
    ''' Nothing becomes an empty string, so the parameter always carries a value; AddWithValue
    ''' infers a text type from the String.
    ''' </summary>
    Private Shared Sub AddText(cmd As SqlCommand, name As String, value As String)
        cmd.Parameters.AddWithValue(name, If(value, ""))
    End Sub

    ''' <summary>
    ''' Copies the seven columns shared by the partsPrepLog and PartsLog inserts from the reader's
    ''' current row. The reader must already be positioned by Read. Every value goes through
    ''' ToString, so Qty is sent as text and a DBNull column becomes an empty string.
    ''' </summary>
    Private Shared Sub AddLogParameters(cmd As SqlCommand, reader As SqlDataReader)
        cmd.Parameters.AddWithValue("@serialnum", reader("SerialNum").ToString)
        cmd.Parameters.AddWithValue("@ionicspn", reader("JalvivexPN").ToString)
        cmd.Parameters.AddWithValue("@description", reader("Description").ToString)
        cmd.Parameters.AddWithValue("@supplierpn", reader("SupplierPN").ToString)
        cmd.Parameters.AddWithValue("@lotno", reader("LotNO").ToString)
        cmd.Parameters.AddWithValue("@qty", reader("Qty").ToString)
        cmd.Parameters.AddWithValue("@family", reader("Family").ToString)
    End Sub

    ''' <summary>
    ''' Loads the PartsRecords row whose SerialNum matches. If several rows match, only the first
    ''' one returned is used.
    ''' </summary>
    Public Sub New(ByVal serial As String)
        Dim cn As New SqlConnection(cnstr)
        Dim sql As String = "SELECT * from [Solvimex_kanban].[dbo].[PartsRecords] WHERE SerialNum = @serial"

        Dim cmd As New SqlCommand(sql, cn)
        AddText(cmd, "@serial", serial)
        Try
            cn.Open()
            Dim reader As SqlDataReader = cmd.ExecuteReader
            If reader.HasRows Then
                reader.Read()
                ' Columns are assigned without null handling. A NULL in any string or date column
                ' throws, and the Catch shows the message and leaves the later properties unset.
                SerialNum = reader("SerialNum")
                JalvivexPN = reader("JalvivexPN")
                SolvimexPN = reader("SolvimexPN")
                SupplierPN = reader("SupplierPN")
                Description = reader("Description")
                LotNo = reader("LotNo")
                Quantity = CInt(reader("Qty"))
                Status = reader("Status")
                MFGDate = CDate(reader("MFGDate"))
                RCVDate = CDate(reader("RCVDate"))
                PrintedDate = CDate(reader("PrintedDate"))
                PrintedBy = reader("PrintedBy")
                Remarks = reader("Remarks")
                MakerCode = reader("MakerCode")
                Family = reader("Family")
                modelCode = reader("ModelCode")
                Thaw = reader("ThawDate")
                ' Set after every column has been copied, so True means the whole row loaded; a
                ' throw on any column above leaves Exist False.
                Exist = True
            Else
                Exist = False
            End If
            reader.Close()

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            cn.Close()
            cn.Dispose()

        End Try

    End Sub
    ''' <summary>
    ''' Returns the latestRev of every active model, in ascending order, as a List(Of String). It
    ''' queries a model table in another database, and it has no Try, so connection or query errors
    ''' reach the caller.
    ''' </summary>
    Public Function getAllModel()
        Dim dList As New List(Of String)
        Dim cn As New SqlConnection(cnstr)
        Dim reader As SqlDataReader
        cn.Open()
        Dim sql As String = "SELECT [latestRev] FROM [Solvimex_cats].[dbo].[model] WHERE active = '1' ORDER BY [latestRev]"
        Dim cmd As New SqlCommand(sql, cn)
        reader = cmd.ExecuteReader

        While reader.Read

            ' Column 0 is latestRev; a NULL value is added as an empty string.
            dList.Add(reader(0).ToString)

        End While
        cn.Close()

        Return dList
    End Function

    ''' <summary>
    ''' Returns True only when one more issuance of pn today stays within the line's limit in
    ''' PartsThreshold. No threshold row, or any error, gives False. Example: with 4 issued today
    ''' and a limit of 5, 4 + 1 = 5 is not above 5, so it is allowed; with 5 issued, 6 &gt; 5 and it
    ''' is refused.
    ''' </summary>
    Public Function checkThreshold(pn As String, line As String)
        'issuedCount is for the current issued parts
        'ThresholdQty is for the threshold of each line
        Dim cn As New SqlConnection(cnstr)
        Dim issuedCount As Integer
        Dim sql As String
        Dim allowed As Boolean = False
        Dim ThresholdQty As Integer

        Dim cmd As SqlCommand
        Dim reader As SqlDataReader
        ' The window runs from midnight today to midnight tomorrow, both in local time. Only
        ' partsPrepLog rows with status 'Issuance' are counted.
        sql = "SELECT COUNT(*) as numexist from [Solvimex_kanban].[dbo].[partsPrepLog] WHERE part_no = @pn AND lastupdate BETWEEN '" & Date.Now.ToString("yyyy-MM-dd 00:00") & "' AND '" & Date.Now.AddDays(1).ToString("yyyy-MM-dd 00:00") & "' and status = 'Issuance'"
        ' Only @pn is a parameter; the window bounds are written into the text from the client's
        ' clock.
        cmd = New SqlCommand(sql, cn)
        AddText(cmd, "@pn", pn)
        Try

            cn.Open()
            reader = cmd.ExecuteReader
            ' COUNT(*) always returns one row, so this branch is the normal path even when nothing
            ' was issued today.
            If reader.HasRows Then

                reader.Read()
                issuedCount = CInt(reader("numexist"))
                reader.Close()

                ' Each line has its own column, named "line" followed by the line value, so line
                ' "3" reads column [line3]. Doubling any ] keeps the value inside the bracketed
                ' name, and a line with no such column makes the query throw, which returns False.
                sql = "SELECT [" & ("line" & line).Replace("]", "]]") & "] from [Solvimex_kanban].[dbo].[PartsThreshold] WHERE part_number = @pn"
                cmd = New SqlCommand(sql, cn)
                AddText(cmd, "@pn", pn)
                reader = cmd.ExecuteReader

                If reader.HasRows Then

                    reader.Read()

                    ' A NULL threshold cell makes CInt throw; the Catch then leaves allowed False.
                    ThresholdQty = CInt(reader("line" & line))
                    reader.Close()

                    If issuedCount + 1 > ThresholdQty Then
                        allowed = False
                    Else
                        allowed = True
                    End If
                Else
                    reader.Close()
                    allowed = False
                End If

            Else
                reader.Close()
                allowed = False


            End If


        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            cn.Close()
            cn.Dispose()

        End Try


        Return allowed

    End Function

    ''' <summary>
    ''' Counts WHS reels of the same part and family printed before this reel. The count is returned
    ''' as a string through Result, and "0" means no older stock is waiting. It is also "0" when the
    ''' serial is not found or a query fails. family is the asking screen's family; without it
    ''' issuanceForm's is used.
    ''' </summary>
    Public Function checkFifo(serial As String, pn As String, Optional family As String = Nothing)

        Dim cn As New SqlConnection(cnstr)
        Dim sql As String
        Dim reader As SqlDataReader
        Dim printDate As Date
        Dim reel As Integer
        Dim dateFormat = "yyyy-MM-dd"
        ' Writes today's date into the Today property on every call, before any query runs.
        Today = DateTime.Now().ToString("yyyy-MM-dd")

        sql = "SELECT * FROM [Solvimex_kanban].[dbo].[PartsRecords] WHERE SerialNum = @serial"
        Dim cmd As New SqlCommand(sql, cn)
        AddText(cmd, "@serial", serial)
        Try
            cn.Open()
            reader = cmd.ExecuteReader
            If reader.HasRows Then

                reader.Read()
                ' Only the printed date comes from this reel's row. The part number compared below
                ' is the pn argument, not the reel's own column.
                printDate = reader("PrintedDate")
                reader.Close()
                sql = "SELECT COUNT(*) as numexist from [Solvimex_kanban].[dbo].[PartsRecords] WHERE JalvivexPN = @pn AND PrintedDate < @printed  and status = 'WHS' and Family = @family"
                cmd = New SqlCommand(sql, cn)
                AddText(cmd, "@pn", pn)
                ' The date is sent without its time, so the comparison is against midnight of the
                ' print day. A reel printed at 14:00 is compared with 00:00 of that day, so
                ' another WHS reel printed at 09:00 on the same day is not counted.
                AddText(cmd, "@printed", printDate.ToString(dateFormat))
                ' The family is the one the asking screen shows (issuanceForm unless given), not
                ' this reel's row, so that field must be filled in before this is called.
                AddText(cmd, "@family", If(family, issuanceForm.txtFamily.Text))
                reader = cmd.ExecuteReader

                If reader.HasRows Then

                    reader.Read()

                    reel = CInt(reader("numexist"))
                    reader.Close()

                End If

            Else
                reader.Close()

            End If


        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            cn.Close()
            cn.Dispose()
        End Try


        Result = reel

        Return Result

    End Function

    ''' <summary>
    ''' Issues the reel only when no WHS reel of pn was printed before today. If one exists, nothing
    ''' is written and False is returned. Otherwise the reel is set to PDN and one row is added to
    ''' each of partsPrepLog and PartsLog, and the method returns True.
    ''' </summary>
    Public Function issue(serial As String, pn As String, ByVal dval As Date, user As String, line As String, rev As String, received As String)
        Dim cn As New SqlConnection(cnstr)
        Dim issued As Boolean = False
        Dim cmd As SqlCommand
        Dim sql As String
        Dim reader As SqlDataReader

        ' The passed date is replaced with today at midnight, so "before today" means printed on
        ' an earlier calendar day.
        dval = DateTime.Now.Date()

        ' Only whether a row exists matters here; the rows themselves are never read.
        sql = "SELECT * from [Solvimex_kanban].[dbo].[PartsRecords] WHERE JalvivexPN = @pn AND Status = 'WHS' AND PrintedDate < @dval"
        cmd = New SqlCommand(sql, cn)
        AddText(cmd, "@pn", pn)
        cmd.Parameters.AddWithValue("@dval", dval)

        Try
            cn.Open()

            reader = cmd.ExecuteReader
            If reader.HasRows Then
                reader.Close()
            Else
                reader.Close()
                ' The status change comes first, and the row is then read back so that the log
                ' rows copy the reel's stored values. The steps do not share a transaction, so a
                ' failure after this UPDATE leaves the new status without log rows.
                sql = "UPDATE [Solvimex_kanban].[dbo].[PartsRecords] SET Status = 'PDN'," & _
                    "Remarks = @remarks," & _
                    "RCVDate = GETDATE(),PrintedBy = @user WHERE SerialNum = @serial"
                cmd = New SqlCommand(sql, cn)
                AddText(cmd, "@remarks", Remarks)
                AddText(cmd, "@user", user)
                AddText(cmd, "@serial", serial)
                cmd.ExecuteNonQuery()

                sql = "SELECT * from [Solvimex_kanban].[dbo].[PartsRecords] WHERE SerialNum = @serial"
                cmd = New SqlCommand(sql, cn)
                AddText(cmd, "@serial", serial)
                reader = cmd.ExecuteReader
                ' The result of Read is not checked. If no row has this serial, the UPDATE changes
                ' nothing, the column reads throw, and the Catch returns False.
                reader.Read()
                ' The INSERT names no columns, so the order of the values must match
                ' partsPrepLog's column order.
                sql = "INSERT INTO [Solvimex_kanban].[dbo].[partsPrepLog] VALUES(@serialnum,'Issuance',@ionicspn,@user,GETDATE(),@supplierpn,@lotno,@qty,@rev,@line,@received)"
                cmd = New SqlCommand(sql, cn)
                AddLogParameters(cmd, reader)
                AddText(cmd, "@user", user)
                AddText(cmd, "@rev", rev)
                AddText(cmd, "@line", line)
                AddText(cmd, "@received", received)
                ' Closed before ExecuteNonQuery because a command can't run on a connection with
                ' an open reader unless multiple active result sets are enabled. The parameter
                ' values were already copied out.
                reader.Close()
                cmd.ExecuteNonQuery()

                ' 01.04.2022
                sql = "SELECT * from [Solvimex_kanban].[dbo].[PartsRecords] WHERE SerialNum = @serial"
                ' The row is read again for the PartsLog insert, whose value order is likewise
                ' fixed by that table's columns.
                cmd = New SqlCommand(sql, cn)
                AddText(cmd, "@serial", serial)
                reader = cmd.ExecuteReader
                reader.Read()
                sql = "INSERT INTO [Solvimex_kanban].[dbo].[PartsLog] VALUES (@serialnum,@ionicspn,@description,@supplierpn,@lotno,@qty,'Issued',@family,@line,@rev,GETDATE(),@user)"
                cmd = New SqlCommand(sql, cn)
                AddLogParameters(cmd, reader)
                AddText(cmd, "@line", line)
                AddText(cmd, "@rev", rev)
                AddText(cmd, "@user", user)
                reader.Close()
                cmd.ExecuteNonQuery()

                issued = True
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            cn.Close()
            cn.Dispose()

        End Try

        Return issued

    End Function

    ''' <summary>
    ''' Performs the same writes as issue, in the same order, but runs no older-stock check first,
    ''' so the reel is issued whatever other WHS stock exists. It returns True once all three
    ''' statements finish, and False after an error.
    ''' </summary>
    Public Function issue2(serial As String, pn As String, ByVal dval As Date, user As String, line As String, rev As String, pet As String, received As String)
        Dim cn As New SqlConnection(cnstr)
        Dim cmd As SqlCommand
        Dim sql As String
        Dim reader As SqlDataReader
        Dim issued As Boolean = False

        Try
            cn.Open()


            ' Remarks comes from this instance's Remarks property, so the caller sets it before
            ' calling.
            sql = "UPDATE [Solvimex_kanban].[dbo].[PartsRecords] SET Status = 'PDN', Remarks = @remarks,RCVDate = GETDATE(),PrintedBy = @user WHERE SerialNum = @serial"
            cmd = New SqlCommand(sql, cn)
            AddText(cmd, "@remarks", Remarks)
            AddText(cmd, "@user", user)
            AddText(cmd, "@serial", serial)
            cmd.ExecuteNonQuery()

            sql = "SELECT * from [Solvimex_kanban].[dbo].[PartsRecords] WHERE SerialNum = @serial"
            cmd = New SqlCommand(sql, cn)
            AddText(cmd, "@serial", serial)
            reader = cmd.ExecuteReader

            reader.Read()
            sql = "INSERT INTO [Solvimex_kanban].[dbo].[partsPrepLog] VALUES(@serialnum,'Issuance',@ionicspn,@user,GETDATE(),@supplierpn,@lotno,@qty,@rev,@line,@received)"
            cmd = New SqlCommand(sql, cn)
            AddLogParameters(cmd, reader)
            AddText(cmd, "@user", user)
            AddText(cmd, "@rev", rev)
            AddText(cmd, "@line", line)
            AddText(cmd, "@received", received)
            reader.Close()
            cmd.ExecuteNonQuery()

            ' 01.04.2022
            sql = "SELECT * from [Solvimex_kanban].[dbo].[PartsRecords] WHERE SerialNum = @serial"
            cmd = New SqlCommand(sql, cn)
            AddText(cmd, "@serial", serial)
            reader = cmd.ExecuteReader
            reader.Read()
            sql = "INSERT INTO [Solvimex_kanban].[dbo].[PartsLog] VALUES (@serialnum,@ionicspn,@description,@supplierpn,@lotno,@qty,'Issued',@family,@line,@rev,GETDATE(),@user)"
            cmd = New SqlCommand(sql, cn)
            AddLogParameters(cmd, reader)
            AddText(cmd, "@line", line)
            AddText(cmd, "@rev", rev)
            AddText(cmd, "@user", user)
            reader.Close()
            cmd.ExecuteNonQuery()

            issued = True

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            cn.Close()
            cn.Dispose()

        End Try

        Return issued

    End Function
    'Function for kit only
    Public Function issue3(serial As String, pn As String, ByVal dval As Date, user As String, line As String, rev As String, received As String)
        Dim cn As New SqlConnection(cnstr)
        Dim cmd As SqlCommand
        Dim sql As String
        Dim reader As SqlDataReader
        ' Starts True and is never set False, so a call that returns always returns True.
        Dim issued As Boolean = True

        cn.Open()

        sql = "UPDATE [Solvimex_kanban].[dbo].[PartsRecords] SET Status = 'PDN', Remarks = 'KIT',RCVDate = GETDATE(),PrintedBy = @user WHERE SerialNum = @serial"
        cmd = New SqlCommand(sql, cn)
        AddText(cmd, "@user", user)
        AddText(cmd, "@serial", serial)
        cmd.ExecuteNonQuery()

        sql = "SELECT * from [Solvimex_kanban].[dbo].[PartsRecords] WHERE SerialNum = @serial"
        cmd = New SqlCommand(sql, cn)
        AddText(cmd, "@serial", serial)
        reader = cmd.ExecuteReader

        reader.Read()
        sql = "INSERT INTO [Solvimex_kanban].[dbo].[partsPrepLog] VALUES(@serialnum,'Issuance',@ionicspn,@user,GETDATE(),@supplierpn,@lotno,@qty,@rev,@line,@received)"
        cmd = New SqlCommand(sql, cn)
        AddLogParameters(cmd, reader)
        AddText(cmd, "@user", user)
        AddText(cmd, "@rev", rev)
        AddText(cmd, "@line", line)
        AddText(cmd, "@received", received)
        reader.Close()
        cmd.ExecuteNonQuery()

        ' 01.04.2022
        sql = "SELECT * from [Solvimex_kanban].[dbo].[PartsRecords] WHERE SerialNum = @serial"
        cmd = New SqlCommand(sql, cn)
        AddText(cmd, "@serial", serial)
        reader = cmd.ExecuteReader
        reader.Read()
        sql = "INSERT INTO [Solvimex_kanban].[dbo].[PartsLog] VALUES (@serialnum,@ionicspn,@description,@supplierpn,@lotno,@qty,'Issued',@family,@line,@rev,GETDATE(),@user)"
        cmd = New SqlCommand(sql, cn)
        AddLogParameters(cmd, reader)
        AddText(cmd, "@line", line)
        AddText(cmd, "@rev", rev)
        AddText(cmd, "@user", user)
        reader.Close()
        cmd.ExecuteNonQuery()

        ' 06.01.2022
        sql = "SELECT * from [Solvimex_kanban].[dbo].[PartsRecords] WHERE SerialNum = @serial"
        ' The row is read a third time. The 'Kit' entry gets the same copied values as the
        ' 'Issued' one, and differs only in its action text and GETDATE time.
        cmd = New SqlCommand(sql, cn)
        AddText(cmd, "@serial", serial)
        reader = cmd.ExecuteReader
        reader.Read()
        sql = "INSERT INTO [Solvimex_kanban].[dbo].[PartsLog] VALUES (@serialnum,@ionicspn,@description,@supplierpn,@lotno,@qty,'Kit',@family,@line,@rev,GETDATE(),@user)"
        cmd = New SqlCommand(sql, cn)
        AddLogParameters(cmd, reader)
        AddText(cmd, "@line", line)
        AddText(cmd, "@rev", rev)
        AddText(cmd, "@user", user)
        reader.Close()
        cmd.ExecuteNonQuery()


        issued = True


        cn.Close()
        cn.Dispose()

        Return issued

    End Function


    ''' <summary>
    ''' Moves every row in the three working statuses to its INV counterpart. Each target status is
    ''' matched by none of the later statements, so no row is moved twice and the order doesn't
    ''' change the outcome. Each UPDATE commits on its own, so a failure part way keeps the earlier
    ''' changes and returns False.
    ''' </summary>
    Public Function reset()

        Dim cn As New SqlConnection(cnstr)
        Dim succeeded As Boolean = True
        Dim cmd As SqlCommand
        Dim sql As String

        Try
            cn.Open()
            sql = "UPDATE [Solvimex_kanban].[dbo].[PartsRecords] SET Status = 'INV-PDN' WHERE Status = 'PDN'"
            cmd = New SqlCommand(sql, cn) : cmd.ExecuteNonQuery()

            sql = "UPDATE [Solvimex_kanban].[dbo].[PartsRecords] SET Status = 'INV' WHERE Status = 'WHS'"
            cmd = New SqlCommand(sql, cn) : cmd.ExecuteNonQuery()

            sql = "UPDATE [Solvimex_kanban].[dbo].[PartsRecords] SET Status = 'INV-SMT' WHERE Status = 'SMT'"
            cmd = New SqlCommand(sql, cn) : cmd.ExecuteNonQuery()

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            succeeded = False
        Finally
            cn.Close()
            cn.Dispose()

        End Try

        Return succeeded
    End Function

    ''' <summary>
    ''' Sets any status and remarks text for one serial. It returns True once the statement runs,
    ''' even when no row has that serial.
    ''' </summary>
    Public Function updateStatus(serial As String, status As String, remarks As String)
        Dim cn As New SqlConnection(cnstr)
        Dim updated As Boolean = False
        Dim cmd As SqlCommand
        Dim sql As String
        Try
            cn.Open()
            sql = "UPDATE [Solvimex_kanban].[dbo].[PartsRecords] SET Status = @status, Remarks = @remarks WHERE SerialNum = @serial"
            cmd = New SqlCommand(sql, cn)
            AddText(cmd, "@status", status)
            AddText(cmd, "@remarks", remarks)
            AddText(cmd, "@serial", serial)
            cmd.ExecuteNonQuery()
            updated = True

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            cn.Close()
            cn.Dispose()

        End Try
        Return updated
    End Function

    ''' <summary>
    ''' Sets the reel to SMT whatever its current status. It returns True when the statement runs,
    ''' even if no row matches, and False only after an error.
    ''' </summary>
    Public Function mount(serial As String)

        Dim cn As New SqlConnection(cnstr)
        Dim mounted As Boolean = False
        Dim cmd As SqlCommand
        Dim sql As String

        Try
            cn.Open()

            sql = "UPDATE [Solvimex_kanban].[dbo].[PartsRecords] SET Status = 'SMT' WHERE SerialNum = @serial"
            cmd = New SqlCommand(sql, cn)
            AddText(cmd, "@serial", serial)
            cmd.ExecuteNonQuery()
            mounted = True


        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            cn.Close()
            cn.Dispose()

        End Try

        Return mounted
    End Function
End Class
