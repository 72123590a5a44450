' Runs a Windows Forms screen where operators scan feeder, operator and part-label barcodes, and
' checks each completed set against the feeder list of a chosen mounting sequence. The sequence is
' picked through cascading combo boxes for account, line, model, type and revision; each one
' refills the next from a Sequence object, and setting the sequence fixes kseqno for later checks.
' Each scan ended with Enter goes to txtStart_KeyUp. That handler sorts the scan by its markers,
' looks the label up in SQL Server tables and blocks expired paste, then asks Sequence.verify for
' a pass or fail, logs a Mounting record and updates the grid and the blinking labels. Mode flags
' (reload, qacheck, isQA, isVerification) switch between normal, reload and QA scanning, and the
' Shared label check reports problems back through public fields of the form's default instance. A
' timer that reads server time locks the form and opens another form at half past each even hour.
Imports System.Data.SqlClient
Imports System.Drawing.Printing
Imports Microsoft.Reporting
Imports Microsoft.Reporting.WinForms
Imports System.Text
Imports System.Text.RegularExpressions
Imports System.ComponentModel

''' <summary>
''' Keeps all mode and result flags as form fields, so the scan handler, the timers and the mode
''' buttons read and change the same state. The public ones are also written by the Shared
''' validation functions through the form's default instance.
''' </summary>
Public Class mountingForm
  ''' <summary>
  ''' mountStart becomes true once a sequence is set and gates all mount processing. status holds
  ''' the last verify result and match the last old-label check, and together they choose which
  ''' label the blink timer toggles.
  ''' </summary>
  Public mountStart As Boolean = False
  Public status As Boolean = False
  ''' <summary>
  ''' mountAfter marks that a result is on screen, so the next Enter clears every field before the
  ''' new scan is read.
  ''' </summary>
  Public mountAfter As Boolean = False
  ''' <summary>
  ''' reload selects the scan-handler branch that also compares the new label with the one that was
  ''' on the feeder before. It is set by the resume answer, by reloadMode and by the reload buttons.
  ''' </summary>
  Public reload As Boolean = False
  Public match As Boolean = True
  ''' <summary>
  ''' qacheck is true in QA mode, where validateInput skips lot and quantity and checkComplete shows
  ''' the summary before finishing.
  ''' </summary>
  Public qacheck As Boolean = False
  ''' <summary>
  ''' notissued and wrongline are raised by IsSerialNumber, and mismatch by the old-label check;
  ''' each is cleared after its message is shown.
  ''' </summary>
  Public notissued As Boolean = False
  Public wrongline As Boolean = False
  Public mismatch As Boolean = False
    ''' <summary>
    ''' This Sequence instance lives as long as the form. btn_setSequence_Click stores account and
    ''' revision on it, and the scan handler stores sequenceno on it just before verify; the fill
    ''' methods use fresh local instances instead.
    ''' </summary>
    Dim sequence As Sequence = New Sequence
    Dim currentsequence As String
    Dim currentrev As String
    Dim currentline As String
    Dim currentmodel As String
    Dim currenttype As String
    Dim verificationTime As DateTime
    Dim expirationDate As DateTime
    ''' <summary>
    ''' isQA and isVerification are both set by btnQA_Click. isQA stops PartsRecords.mount in the
    ''' normal pass branch; isVerification makes IsSerialNumber accept only SMT labels and triggers
    ''' the QA name prompt when a check completes.
    ''' </summary>
    Dim isQA As Boolean = False
    Dim isVerification As Boolean = False
    ''' <summary>
    ''' Sequence number looked up from the five combo choices. It is set by btn_setSequence_Click
    ''' and again by fillDataSet, and is passed to the old-label check and to each Mounting record.
    ''' </summary>
    Dim kseqno As String
    ''' <summary>
    ''' Set by IsSerialNumber, through the default instance, to whether the label's status is SMT;
    ''' it is then passed to Mounting.add.
    ''' </summary>
    Public mounted As Boolean = False

    Dim checkVerification As Boolean = True
    ''' <summary>
    ''' proceed True blocks the mount step for the current scan. Only the label-scan path assigns
    ''' it, so feeder and operator scans reuse the value left by the last label.
    ''' </summary>
    Dim proceed As Boolean
    Dim cnstr As String
    ''' <summary>
    ''' Sets the form up as an MDI child and fills the first combo. Calling Timer1.Start and then
    ''' setting Enabled = False leaves the blink timer configured at 500 ms but idle until a scan
    ''' result enables it. Grid columns are built once here, and Timer3 begins polling server time.
    ''' With cross-thread checks off, controls can be touched from non-UI threads without an
    ''' exception.
    ''' </summary>
    Private Sub mountingForm_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        Me.MdiParent = mainForm
        Control.CheckForIllegalCrossThreadCalls = False
        getSequence()
        Timer1.Interval = 500
        Timer1.Start()
        Timer1.Enabled = False
        btn_reload.Enabled = False
        btn_Check.Enabled = False
        btnComplete.Visible = False
        dg.Visible = False
        initializeDG()
        Timer3.Start()

    End Sub

    ''' <summary>
    ''' Refills the account combo from Sequence.getValidSequence and empties the revision combo, so
    ''' no revision from an earlier account stays selectable. This is the top of the cascade that
    ''' continues through the SelectedIndexChanged handlers.
    ''' </summary>
    Private Sub getSequence()
        Dim sequence As New Sequence
        Dim accounts As List(Of String) = New List(Of String)
        Dim i As Integer = 0
        cmbRev.Items.Clear()
        accounts = sequence.getValidSequence
        cmbSeq.Items.Clear()
        Do While i < accounts.Count
            cmbSeq.Items.Add(accounts.Item(i))
            i += 1
        Loop
    End Sub
    ''' <summary>
    ''' Last link of the cascade, run when a type is picked. It passes all four current selections,
    ''' so a combo with nothing selected passes Nothing to getRevisions.
    ''' </summary>
    Public Sub getRevisions()
        Dim sequence As New Sequence
        Dim revisions As List(Of String) = New List(Of String)
        Dim i As Integer = 0
        revisions = sequence.getRevisions(cmbSeq.SelectedItem, cmbLine.SelectedItem, cmbModel.SelectedItem, cmbType.SelectedItem)
        cmbRev.Items.Clear()
        Do While i < revisions.Count
            cmbRev.Items.Add(revisions.Item(i))
            i += 1
        Loop
    End Sub

    ''' <summary>
    ''' Run from the line handler; models depend only on account and line.
    ''' </summary>
    Public Sub getModels()
        Dim sequence As New Sequence
        Dim models As List(Of String) = New List(Of String)
        Dim i As Integer = 0
        models = sequence.getModel(cmbSeq.SelectedItem, cmbLine.SelectedItem)
        cmbModel.Items.Clear()
        Do While i < models.Count
            cmbModel.Items.Add(models.Item(i))
            i += 1
        Loop
    End Sub
    ''' <summary>
    ''' Run when a model is picked. Each fill method clears only its own combo, so lower combos keep
    ''' their items until their own parent changes.
    ''' </summary>
    Public Sub getTypes()
        Dim sequence As New Sequence
        Dim types As List(Of String) = New List(Of String)
        Dim i As Integer = 0
        types = sequence.getTypes(cmbSeq.SelectedItem, cmbLine.SelectedItem, cmbModel.SelectedItem)
        cmbType.Items.Clear()
        Do While i < types.Count
            cmbType.Items.Add(types.Item(i))
            i += 1
        Loop
    End Sub

    'Get lines available for the selected account:
    Public Sub getLines()
        ' Run when an account is picked. The line chosen afterwards also selects the serial port
        ' in cmbLine_SelectedIndexChanged.
        Dim sequence As New Sequence
        Dim lines As List(Of String) = New List(Of String)
        Dim i As Integer = 0
        lines = sequence.getLines(cmbSeq.SelectedItem)
        cmbLine.Items.Clear()
        Do While i < lines.Count
            cmbLine.Items.Add(lines.Item(i))
            i += 1
        Loop
    End Sub

    ''' <summary>
    ''' Handles each scan when Enter is pressed in txtStart. A scan containing "*" is a feeder code,
    ''' one starting with "@" is an operator code, and anything else is treated as a part label if
    ''' IsSerialNumber accepts it for the selected line. Label scans fill the part fields, run the
    ''' paste expiry check and, in reload mode, the old-label check. After that, if the sequence is
    ''' set and all needed fields are present, the set is verified and recorded, whatever kind of
    ''' scan came last.
    ''' </summary>
    Private Sub txtStart_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtStart.KeyUp
        If e.KeyCode = Keys.Enter Then

            Dim prefix As String = String.Empty
            ' The scan is copied here, before clear() below empties txtStart, so the code that
            ' starts a new set is kept.
            Dim scanned As String = txtStart.Text

            ' A result from the previous set is still showing: wipe all fields, operator included,
            ' and stop the blink so this scan starts a fresh set.
            If mountAfter Then
                clear()
                mountAfter = False
                Timer1.Enabled = False
                lbl_Pass.Visible = False
                lbl_fail.Visible = False
                lblMatch.Visible = False
            End If
            ' Takes the first character only; for an empty scan Mid returns an empty string, so
            ' the scan falls through to the label check.
            prefix = Mid(scanned, 1, 1)
            ' In reload mode a label is accepted only after a feeder has been scanned, because the
            ' old-label check needs the machine and feeder. In normal mode the three scans may
            ' come in any order.
            If reload Then
                If scanned.Contains("*") Then
                    ' Every "*" is removed, and the rest should be "module-feeder". For example,
                    ' "*01-23*" becomes "01-23", giving machine "01" and feeder "23". The Split
                    ' below appends a hyphen, so a code without one gives an empty feeder that no
                    ' sequence row matches.
                    txtFeeder.Text = scanned.Replace("*", "")
                    txtStart.Text = String.Empty
                    txtStart.Focus()
                ElseIf prefix = "@" Then
                    ' Mid from position 2 to the end drops the "@", so "@A123" gives operator
                    ' "A123". Mid accepts a length that runs past the end of the string.
                    txtOperator.Text = Mid(scanned, 2, Len(scanned))
                    txtStart.Text = String.Empty
                    txtStart.Focus()
                ElseIf IsSerialNumber(scanned, isVerification, cmbLine.SelectedItem.ToString) And (txtFeeder.Text.Length > 0) Then

                        Dim labelChecker As Mounting = New Mounting
                        ' Splits the feeder scanned before this label into machine and feeder, so
                        ' checkOldLabel compares against that feeder.
                        Dim part() As String = Split(Me.txtFeeder.Text & "-", "-")
                        'check if serial starts with LA
                        If scanned.StartsWith("LA") = False Then
                            ' Labels not starting with "LA" keep only their first 10 characters,
                            ' matching IsSerialNumber, so "ABCDEFGHIJKLMN" is stored as
                            ' "ABCDEFGHIJ". Math.Min keeps shorter codes whole.
                            txtSerial.Text = scanned.Substring(0, Math.Min(10, scanned.Length))
                        Else
                            txtSerial.Text = scanned
                        End If
                        ' Loads the label's record once and copies it into the text boxes;
                        ' validateInput and the mount record read those boxes later.
                        Dim partsM As PartsRecords = New PartsRecords(txtSerial.Text)
                        txtPartNo.Text = partsM.JalvivexPN
                        txtPartDesc.Text = partsM.Description
                        txtLotNum.Text = partsM.LotNo
                        txtQuantity.Text = partsM.Quantity
                        lblstatus.Text = partsM.Status
                        txtStart.Text = String.Empty
                        txtStart.Focus()

                        ' Only PDN changes the caption; every other status, SMT included, shows
                        ' the open-date caption.
                        If lblstatus.Text = "PDN" Then
                            Label15.Text = "Date Registered: "
                        Else
                            Label15.Text = "Date Open: "
                        End If

                        ' For the one part number whose expiry messages name solder paste, an SMT
                        ' label is timed from its earliest Mounted log row and expires 2 days
                        ' later. For example, if that row was logged 50 hours ago, the expiry is 2
                        ' hours in the past, so proceed becomes True and the mount step is skipped
                        ' for this scan.
                        If txtPartNo.Text = "M705PCIS4000" And lblstatus.Text = "SMT" Then

                            Dim cnstr As String = mainForm.cnstr
                            Dim conn As SqlConnection = New SqlConnection(cnstr)
                            ' Ascending order makes the first row read the earliest mount, so the
                            ' window runs from the first time the label was mounted, not the
                            ' latest.
                            Dim sql As String = "SELECT * FROM PartsLog WHERE MaterialID = @serial and status = 'Mounted' order by lastupdated asc"
                            Dim cmd As SqlCommand
                            cmd = New SqlCommand(sql, conn)
                            cmd.Parameters.AddWithValue("@serial", txtSerial.Text)
                            Try
                                conn.Open()
                                Dim reader As SqlDataReader = cmd.ExecuteReader
                                ' Only one row is read. If no row matches, reading its columns
                                ' throws and the empty Catch ends the check with proceed
                                ' unchanged.
                                reader.Read()

                                spdid.Text = reader("MaterialID")
                                splotno.Text = reader("LotNo")
                                lbldo.Text = reader("lastupdated")
                                conn.Close()

                                Dim open As DateTime
                                open = lbldo.Text
                                ' The expiry is stored in lbled as text; the comparison below
                                ' converts it back to a date under the current culture.
                                lbled.Text = open.AddDays(2)

                                If lbled.Text <= DateTime.Now Then
                                    proceed = True
                                    ' ShowDialog holds the handler until the notice is closed.
                                    NotificationForm.text = "48 HOURS EXPIRED SOLDER PASTE"
                                    NotificationForm.ShowDialog()
                                Else
                                    proceed = False
                                End If
                            Catch ex As Exception
                            End Try
                            conn.Close()

                        ElseIf txtPartNo.Text = "M705PCIS4000" And lblstatus.Text = "PDN" Then

                            ' A PDN label of the same part is timed from its earliest Issued row
                            ' and expires after 3 days instead of 2. For an Issued row logged 70
                            ' hours ago the expiry is 2 hours ahead, so proceed stays False.
                            Dim cnstr As String = mainForm.cnstr
                            Dim conn As SqlConnection = New SqlConnection(cnstr)
                            Dim sql As String = "SELECT * FROM PartsLog WHERE MaterialID = @serial and status = 'Issued' order by lastupdated asc"
                            Dim cmd As SqlCommand
                            cmd = New SqlCommand(sql, conn)
                            cmd.Parameters.AddWithValue("@serial", txtSerial.Text)
                            Try
                                conn.Open()
                                Dim reader As SqlDataReader = cmd.ExecuteReader
                                reader.Read()

                                spdid.Text = reader("MaterialID")
                                splotno.Text = reader("LotNo")
                                lbldo.Text = reader("lastupdated")
                                conn.Close()

                                Dim open As DateTime
                                open = lbldo.Text
                                lbled.Text = open.AddDays(3)


                                If lbled.Text <= DateTime.Now Then
                                    proceed = True
                                    NotificationForm.text = "72 HOURS EXPIRED SOLDER PASTE"
                                    NotificationForm.ShowDialog()
                                Else
                                    proceed = False
                                End If


                            Catch ex As Exception

                            End Try
                            conn.Close()
                        Else
                            ' Any other part or status skips the expiry check and lets the scan
                            ' continue.
                            proceed = False
                        End If
                        'End of Check Expiration Date

                        If proceed = False Then
                            ' Compares the new label with what the feeder held before; the result
                            ' goes into match and mismatch, which choose the reload outcome below.
                            ' A revision must be selected.
                            If labelChecker.checkOldLabel(txtPartNo.Text, txtSerial.Text, part(0), part(1), cmbRev.SelectedItem.ToString, kseqno) Then
                                match = True
                                mismatch = False
                            Else
                                match = False
                                mismatch = True
                            End If
                        End If

                End If
            Else
                ' Normal mode sorts scans the same way, but it accepts a label without a feeder
                ' and runs no old-label check, so match keeps whatever value it last had.
                If scanned.Contains("*") Then

                    txtFeeder.Text = scanned.Replace("*", "")
                    txtStart.Text = String.Empty
                    txtStart.Focus()
                ElseIf prefix = "@" Then
                    txtOperator.Text = Mid(scanned, 2, Len(scanned))
                    txtStart.Text = String.Empty
                    txtStart.Focus()
                ElseIf IsSerialNumber(scanned, isVerification, cmbLine.SelectedItem.ToString) Then


                        'check if serial starts with LA
                        If scanned.StartsWith("LA") = False Then
                            txtSerial.Text = scanned.Substring(0, Math.Min(10, scanned.Length))
                        Else
                            txtSerial.Text = scanned
                        End If
                        Dim partsM As PartsRecords = New PartsRecords(txtSerial.Text)
                        txtPartNo.Text = partsM.JalvivexPN
                        txtPartDesc.Text = partsM.Description
                        txtLotNum.Text = partsM.LotNo
                        txtQuantity.Text = partsM.Quantity
                        lblstatus.Text = partsM.Status
                        txtStart.Text = String.Empty
                        txtStart.Focus()

                        If lblstatus.Text = "PDN" Then
                            Label15.Text = "Date Registered: "
                        Else
                            Label15.Text = "Date Open: "
                        End If

                        ' Same paste rules as in the reload branch: 2 days from the first Mounted
                        ' row for SMT, 3 days from the first Issued row for PDN.
                        If txtPartNo.Text = "M705PCIS4000" And lblstatus.Text = "SMT" Then

                            Dim cnstr As String = mainForm.cnstr
                            Dim conn As SqlConnection = New SqlConnection(cnstr)
                            Dim sql As String = "SELECT * FROM PartsLog WHERE MaterialID = @serial and status = 'Mounted' order by lastupdated asc"
                            Dim cmd As SqlCommand
                            cmd = New SqlCommand(sql, conn)
                            cmd.Parameters.AddWithValue("@serial", txtSerial.Text)
                            Try
                                conn.Open()
                                Dim reader As SqlDataReader = cmd.ExecuteReader
                                reader.Read()

                                spdid.Text = reader("MaterialID")
                                splotno.Text = reader("LotNo")
                                lbldo.Text = reader("lastupdated")
                                conn.Close()

                                Dim open As DateTime
                                open = lbldo.Text
                                lbled.Text = open.AddDays(2)

                                If lbled.Text <= DateTime.Now Then
                                    proceed = True
                                    NotificationForm.text = "48 HOURS EXPIRED SOLDER PASTE"
                                    NotificationForm.ShowDialog()
                                Else
                                    proceed = False
                                End If
                            Catch ex As Exception
                            End Try
                            conn.Close()

                        ElseIf txtPartNo.Text = "M705PCIS4000" And lblstatus.Text = "PDN" Then

                            Dim cnstr As String = mainForm.cnstr
                            Dim conn As SqlConnection = New SqlConnection(cnstr)
                            Dim sql As String = "SELECT * FROM PartsLog WHERE MaterialID = @serial and status = 'Issued' order by lastupdated asc"
                            Dim cmd As SqlCommand
                            cmd = New SqlCommand(sql, conn)
                            cmd.Parameters.AddWithValue("@serial", txtSerial.Text)
                            Try
                                conn.Open()
                                Dim reader As SqlDataReader = cmd.ExecuteReader
                                reader.Read()

                                spdid.Text = reader("MaterialID")
                                splotno.Text = reader("LotNo")
                                lbldo.Text = reader("lastupdated")
                                conn.Close()

                                Dim open As DateTime
                                open = lbldo.Text
                                lbled.Text = open.AddDays(3)

                                If lbled.Text <= DateTime.Now Then
                                    proceed = True
                                    NotificationForm.text = "72 HOURS EXPIRED SOLDER PASTE"
                                    NotificationForm.ShowDialog()
                                Else
                                    proceed = False
                                End If


                            Catch ex As Exception

                            End Try
                            conn.Close()
                        Else
                            proceed = False
                        End If

                End If
            End If

            'end check expiration
            If proceed = False Then
                ' This block only runs once a sequence is set and the paste check did not block
                ' the scan. validateInput also has to pass, so a feeder or operator scan alone
                ' reaches the else branch, which reports any pending flags.
                If mountStart AndAlso validateInput() Then
                    ' The pieces of this set's feeder become machine and feeder, both on the
                    ' record and in verify.
                    Dim part() As String = Split(Me.txtFeeder.Text & "-", "-")
                    Dim mountRecord As Mounting = New Mounting
                    ' The record is built from the text boxes, so it reflects the latest scan of
                    ' each kind. threePL is set to 0 for every record this form writes.
                    mountRecord.mDate = DateTime.Now
                    mountRecord.machine = part(0)
                    mountRecord.revision = sequence.revision
                    mountRecord.feeder = part(1)
                    mountRecord.partno = txtPartNo.Text
                    mountRecord.quantity = txtQuantity.Text
                    mountRecord.lotNumber = txtLotNum.Text
                    mountRecord.mOperator = txtOperator.Text
                    mountRecord.lblserial = txtSerial.Text
                    mountRecord.sequenceno = kseqno
                    mountRecord.threePL = 0

                    ' verify reads the sequence number from the shared Sequence object, so it is
                    ' stored just before the call.
                    sequence.sequenceno = kseqno
                    ' Sequence.verify gives pass or fail from part number, machine and feeder, and
                    ' reload and match then choose the outcome. In reload mode, a passing part
                    ' whose label did not match the old one is still shown as a failure and
                    ' disables the form.
                    If sequence.verify(txtPartNo.Text, part(0), part(1)) Then      'PASS
                        If reload Then
                            If match Then
                                lbl_Pass.Visible = True
                                lbl_fail.Visible = False
                                lblMatch.Visible = False
                                mountRecord.verify = 1
                                status = True
                                mountAfter = True
                                Timer1.Enabled = True
                                updateDGPass(txtFeeder.Text)
                                Dim partsM As PartsRecords = New PartsRecords
                                partsM.mount(txtSerial.Text)
                            Else
                                ' UpdateComPort closes the port and reapplies its settings for the
                                ' current line, because the port name cannot change while it is
                                ' open. The port is opened only for this single write.
                                UpdateComPort()
                                SerialPort1.Open()
                                SerialPort1.Write(("B"))
                                SerialPort1.Close()
                                lblMatch.Visible = True
                                lbl_Pass.Visible = False
                                lbl_fail.Visible = True
                                Timer1.Enabled = True
                                status = False
                                match = False
                                ' Shows the failure form and disables this one, so no further
                                ' scans are taken here while it stays disabled.
                                failverification.Show()
                                Me.Enabled = False
                            End If
                        Else
                            lbl_Pass.Visible = True
                            lbl_fail.Visible = False
                            lblMatch.Visible = False
                            mountRecord.verify = 1
                            status = True
                            mountAfter = True
                            Timer1.Enabled = True
                            updateDGPass(txtFeeder.Text)
                            ' In normal mode the label is marked mounted only when the logged-in
                            ' user is an Operator and the form is not in QA; other users just
                            ' record the pass.
                            If loginForm.userType = "Operator" Then
                                If Not (isQA) Then

                                    Dim partsM As PartsRecords = New PartsRecords
                                    partsM.mount(txtSerial.Text)
                                End If
                            Else
                            End If

                        End If

                    Else  'FAIL
                        ' A failed verify in reload mode goes two ways. With a matching old label
                        ' it signals the port and disables the form; with a label mismatch it
                        ' shows lblMatch, and escalates only when checkOldLabel raised mismatch.
                        If reload Then
                            If match Then
                                UpdateComPort()
                                SerialPort1.Open()
                                SerialPort1.Write(("B"))
                                SerialPort1.Close()
                                lbl_Pass.Visible = False
                                lbl_fail.Visible = True
                                lblMatch.Visible = False
                                mountRecord.verify = 0
                                status = False
                                mountAfter = True
                                Timer1.Enabled = True
                                updateDGFail(txtFeeder.Text)
                                failverification.Show()
                                Me.Enabled = False
                            Else
                                lblMatch.Visible = True
                                lbl_Pass.Visible = False
                                lbl_fail.Visible = False

                                mountRecord.verify = 0
                                status = False
                                mountAfter = True
                                Timer1.Enabled = True
                                updateDGFail(txtFeeder.Text)
                                If mismatch Then
                                    UpdateComPort()
                                    SerialPort1.Open()
                                    SerialPort1.Write(("B"))
                                    SerialPort1.Close()
                                    NotificationForm.text = "New and Old Part Number Mismatch!"
                                    NotificationForm.ShowDialog()
                                    mismatch = False
                                    failverification.Show()
                                    Me.Enabled = False
                                End If
                            End If
                        Else
                            ' A normal-mode failure shows the failure form but leaves this form
                            ' enabled.
                            lbl_Pass.Visible = False
                            lbl_fail.Visible = True
                            lblMatch.Visible = False
                            mountRecord.verify = 0
                            status = False
                            mountAfter = True
                            Timer1.Enabled = True
                            updateDGFail(txtFeeder.Text)
                            failverification.Show()

                        End If
                    End If
                    ' Logged for both outcomes, with status as the pass flag; checkComplete then
                    ' decides whether every grid row has been checked.
                    mountRecord.add(Me.mounted, Me.isQA, status)
                    checkComplete()
                Else
                    ' Each pending flag from IsSerialNumber is reported once and then cleared.
                    ' Each writes its own one-character code to the line's serial port and shows
                    ' the failure form without disabling this one.
                    If notissued Then
                        UpdateComPort()
                        SerialPort1.Open()
                        SerialPort1.Write(("B"))
                        SerialPort1.Close()
                        NotificationForm.text = "Parts not issued!"
                        NotificationForm.ShowDialog()
                        notissued = False
                        failverification.Show()
                    End If
                    If wrongline Then
                        UpdateComPort()
                        SerialPort1.Open()
                        SerialPort1.Write(("A"))
                        SerialPort1.Close()
                        NotificationForm.text = "Wrong line!"
                        NotificationForm.ShowDialog()
                        wrongline = False
                        failverification.Show()
                    End If
                    ' Empties only the scan box; field values already scanned for the set stay.
                    txtStart.Text = String.Empty
                    txtStart.Focus()
                End If
            End If
        End If


    End Sub

    ''' <summary>
    ''' True when the text parses as a Double under the current culture. TryParse overwrites the
    ''' initial 32 whether or not it succeeds.
    ''' </summary>
    Public Shared Function IsNumeric(ByVal sText As String) As Boolean
        Dim Number As Double
        Number = 32
        If Double.TryParse(sText, Number) Then
            Return True
        End If
        Return False
    End Function


    ''' <summary>
    ''' Decides whether a scan is a usable part label for the line, and records why not. The code is
    ''' trimmed the same way as in the scan handler, must exist in PartsRecords with status PDN or
    ''' SMT, and its latest Issuance row in PartsPrepLog must name the same line. In verification
    ''' mode only SMT labels pass; otherwise both statuses pass, and mounted records whether the
    ''' status was SMT. As a Shared method it writes mounted, wrongline and notissued through the
    ''' form's default instance.
    ''' </summary>
    Public Shared Function IsSerialNumber(ByVal sText As String, ByVal isVerification As Boolean, ByVal line As String) As Boolean
        Dim isTrue As Boolean = False
        Dim cnstr As String = mainForm.cnstr
        Dim conn As SqlConnection = New SqlConnection(cnstr)
        Dim sql As String
        Dim serial As String

        If sText.StartsWith("LA") Then
            serial = sText
        Else
            serial = sText.Substring(0, Math.Min(10, sText.Length))
        End If
        sql = "SELECT * FROM PartsRecords WHERE SerialNum = @serial AND (Status = 'PDN' OR Status = 'SMT') "
        Dim cmd As SqlCommand
        cmd = New SqlCommand(sql, conn)
        cmd.Parameters.AddWithValue("@serial", serial)
        Try
            conn.Open()
            Dim reader As SqlDataReader = cmd.ExecuteReader

            Dim status As String
            If reader.HasRows Then

                reader.Read()
                status = reader("Status").ToString
                ' Looks the serial up as lot_no in the preparation log and takes only the newest
                ' issuance, so a label issued again to another line is judged by its newest line.
                sql = "SELECT TOP 1 line FROM [dbo].[PartsPrepLog] WHERE status = 'Issuance' and lot_no = @serial order by lastupdate desc"


                ' The first reader must be closed before the second command runs, because a
                ' SqlClient connection allows only one open reader unless multiple active result
                ' sets are enabled.
                reader.Close()
                cmd = New SqlCommand(sql, conn)
                cmd.Parameters.AddWithValue("@serial", serial)
                reader = cmd.ExecuteReader

                ' With no issuance row, reading line throws; the Catch shows the message, and the
                ' method returns False without raising a flag.
                reader.Read()
                ' The line must match the combo text passed in, as an exact string.
                If reader("line") = line Then
                    If isVerification Then

                        If status = "SMT" Then
                            mountingForm.mounted = True
                            isTrue = True
                        Else
                            mountingForm.mounted = False
                            isTrue = False
                        End If
                    Else
                        If status = "SMT" Then
                            mountingForm.mounted = True
                        Else
                            mountingForm.mounted = False
                        End If

                        isTrue = True
                    End If

                Else
                    isTrue = False
                    mountingForm.wrongline = True
                End If

            Else
                ' No PDN or SMT record at all: the label counts as not issued, and the scan
                ' handler reports that when the mount step is skipped.
                isTrue = False
                mountingForm.notissued = True
            End If


            reader.Close()
            conn.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            conn.Close()
        End Try
        Return isTrue
    End Function

    ''' <summary>
    ''' True when at least one KPARTS row has this part number; a query failure shows the error and
    ''' returns False.
    ''' </summary>
    Public Shared Function IsPartNumber(ByVal sText As String) As Boolean
        Dim state As Boolean = False
        Dim connString As String = mainForm.cnstr
        Dim conn As New SqlConnection(connString)
        Dim comString As String = "SELECT * FROM KPARTS WHERE KPTPARTNUM = @partNum"
        Dim comm As New SqlCommand(comString, conn)
        comm.Parameters.AddWithValue("@partNum", sText)

        Try
            conn.Open()
            Dim reader As SqlDataReader = comm.ExecuteReader()

            If reader.HasRows Then
                state = True
            End If
            conn.Close()

        Catch ex As Exception
            MessageBox.Show(ex.Message,
                            "Error",
                            MessageBoxButtons.OK,
                            MessageBoxIcon.Error)
            conn.Close()

        End Try


        Return state
    End Function

    ''' <summary>
    ''' Returns the description from the first KPARTS row for the part, and sends a Nothing part as
    ''' an empty string. With no matching row the read throws, the error is shown and an empty
    ''' string is returned.
    ''' </summary>
    Public Shared Function getDesc(ByVal partNum As String) As String
        Dim desc As String = String.Empty

        Dim cnstr As String = mainForm.cnstr
        Dim conn As SqlConnection = New SqlConnection(cnstr)
        Dim sql As String = "SELECT * FROM KPARTS WHERE KPTPARTNUM = @partnum"
        Dim cmd As SqlCommand
        cmd = New SqlCommand(sql, conn)
        cmd.Parameters.AddWithValue("@partnum", If(partNum, String.Empty))

        Try
            conn.Open()
            Dim reader As SqlDataReader = cmd.ExecuteReader
            reader.Read()

            desc = reader.Item("KPTDESCRIPTION")
            conn.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            conn.Close()
        End Try

        Return desc

    End Function

    ''' <summary>
    ''' qaMode hides lot and quantity, so QA mode needs only part, feeder and operator; otherwise
    ''' all five fields must be non-empty. Part number is filled only by an accepted label scan, so
    ''' a set is never complete without one.
    ''' </summary>
    Private Function validateInput() As Boolean

        Dim validated As Boolean = False

        If qacheck Then
            If txtPartNo.Text <> "" And txtFeeder.Text <> "" And txtOperator.Text <> "" Then
                validated = True
            End If
        Else
            If txtPartNo.Text <> "" And txtFeeder.Text <> "" And txtLotNum.Text <> "" And txtQuantity.Text <> "" And txtOperator.Text <> "" Then
                validated = True
            End If
        End If


        Return validated

    End Function

    ''' <summary>
    ''' Empties every scan field, operator included, so after each result the operator must be
    ''' scanned again before the next mount.
    ''' </summary>
    Private Sub clear()
        txtSerial.Text = String.Empty
        txtFeeder.Text = String.Empty
        txtPartNo.Text = String.Empty
        txtPartDesc.Text = String.Empty
        txtQuantity.Text = String.Empty
        txtLotNum.Text = String.Empty
        txtOperator.Text = String.Empty
        txtStart.Text = String.Empty

    End Sub

    ''' <summary>
    ''' Blinks the result label by flipping Timer1.Tag on each 500 ms tick. Tag starts as Nothing,
    ''' which compares as False, so the first tick hides the label and the next shows it. match and
    ''' status pick the label, just as the scan handler set them.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Timer1.Tick
        If Timer1.Enabled = True Then
            If Timer1.Tag = True Then
                If match = True Then
                    If status = True Then
                        lbl_Pass.Visible = True
                    Else
                        lbl_fail.Visible = True
                    End If
                Else
                    lblMatch.Visible = True
                End If
                Timer1.Tag = False

            Else
                If match = True Then
                    If status = True Then
                        lbl_Pass.Visible = False
                    Else
                        lbl_fail.Visible = False
                    End If
                Else
                    lblMatch.Visible = False
                End If
                Timer1.Tag = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Toggles on mountStart. Setting a sequence needs all five combos; an unselected combo's
    ''' Nothing compares equal to "" in Visual Basic, so it fails the check. It then fixes kseqno,
    ''' stores the settings through Mounting.addSettings, locks the combos and asks whether to
    ''' resume: Yes starts reload mode with the next verification two hours ahead, No starts QA mode
    ''' with the grid filled.
    ''' </summary>
    Private Sub btn_setSequence_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btn_setSequence.Click
        If mountStart = False Then

            If (cmbSeq.SelectedItem <> "" And cmbRev.SelectedItem <> "" And cmbModel.SelectedItem <> "" And cmbLine.SelectedItem <> "" And cmbType.SelectedItem <> "") Then


                kseqno = sequence.getSequenceNo(cmbSeq.SelectedItem, cmbLine.SelectedItem, cmbModel.SelectedItem, cmbType.SelectedItem, cmbRev.SelectedItem)
                sequence.account = cmbSeq.SelectedItem
                sequence.revision = cmbRev.SelectedItem

                Dim mounting As Mounting = New Mounting
                mounting.addSettings(cmbLine.SelectedItem.ToString, kseqno)

                cmbSeq.Enabled = False
                cmbRev.Enabled = False
                cmbModel.Enabled = False
                cmbLine.Enabled = False
                cmbType.Enabled = False
                btn_reload.Enabled = True
                btn_Check.Enabled = True
                If isQA Then
                    btnReload.Visible = True
                Else
                    btnQA.Visible = True
                End If
                btn_setSequence.Text = "Change Sequence"
                txtStart.Focus()
                Dim answer As DialogResult = MessageBox.Show("Do you want to resume mounting sequence?", "Message", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
                If answer = Windows.Forms.DialogResult.Yes Then
                    ' checkComplete runs before reloadMode, so a grid whose rows all have a status
                    ' already is finished and reset first.
                    checkComplete()
                    reloadMode()
                    reload = True
                    Me.verificationTime = DateTime.Now.AddHours(2)
                    lblVerification.Text = "Next Verification: " & verificationTime.ToString
                    checkVerification = True
                    Timer2.Start()

                Else
                    qaMode()
                    clear()
                    Timer1.Stop()
                    Timer2.Stop()
                    checkVerification = False
                    lbl_fail.Visible = False
                    lbl_Pass.Visible = False
                    lblMatch.Visible = False
                    btnReload.Visible = False

                End If

                currentsequence = sequence.account
                currentrev = sequence.revision
                currentline = sequence.line
                currentmodel = sequence.model
                currenttype = sequence.pcbside
                mountStart = True
            Else
                MessageBox.Show("Please select the machine and revision to use.", "Set Machine", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        Else
            ' Change Sequence unlocks the combos and stops mount processing; mode flags such as
            ' reload and qacheck keep their values.
            btn_setSequence.Text = "Set Sequence"
            btnQA.Visible = False
            cmbSeq.Enabled = True
            cmbRev.Enabled = True
            cmbModel.Enabled = True
            cmbLine.Enabled = True
            cmbType.Enabled = True
            btn_reload.Enabled = False
            btn_Check.Enabled = False
            btnReload.Visible = False
            mountStart = False


        End If
    End Sub

    ''' <summary>
    ''' Warns if the solder-paste part on this line's machine was last mounted 2 or more days ago,
    ''' judged by the newest KMOUNTING row. The machine key is "0" followed by the line text, so
    ''' line "3" looks up machine "03". With no row the read throws and the empty Catch skips the
    ''' warning.
    ''' </summary>
    Private Sub getExpirationDate()
        Dim cnstr As String = mainForm.cnstr
        Dim conn As SqlConnection = New SqlConnection(cnstr)

        Dim sql As String = "SELECT * FROM KMOUNTING WHERE KMTPARTNO = 'M705PCIS4000' AND KMTMACHINE = @machine ORDER BY KMTDATE DESC"
        Dim cmd As SqlCommand
        cmd = New SqlCommand(sql, conn)
        cmd.Parameters.AddWithValue("@machine", "0" & cmbLine.Text)
        Try

            conn.Open()

            Dim reader As SqlDataReader = cmd.ExecuteReader

            reader.Read()

            spdid.Text = reader("KMTLABEL")
            splotno.Text = reader("KMTLOT")
            lbldo.Text = reader("KMTDATE")
            conn.Close()

            Dim open As DateTime
            open = lbldo.Text
            lbled.Text = open.AddDays(2)


            If lbled.Text <= DateTime.Now Then
                NotificationForm.text = "EXPIRED SOLDER PASTE"
                NotificationForm.ShowDialog()
            End If


        Catch ex As Exception

        End Try
        conn.Close()
    End Sub

    ''' <summary>
    ''' Changing the account rebuilds the line list and disables reload and check until a sequence
    ''' is set again.
    ''' </summary>
    Private Sub cmbSeq_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cmbSeq.SelectedIndexChanged
        getLines()
        btn_reload.Enabled = False
        btn_Check.Enabled = False

    End Sub

    ''' <summary>
    ''' Toggles reload mode by hand, with the pink background marking reload; btn_Check is hidden in
    ''' both directions.
    ''' </summary>
    Private Sub btn_reload_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btn_reload.Click
        If reload = False Then
            btn_reload.Text = "Set Normal Mode"
            reload = True
            btn_Check.Visible = False
            txtStart.Focus()
            Me.BackColor = Color.HotPink

        Else
            btn_reload.Text = "Set Reload Mode"
            reload = False
            btn_Check.Visible = False
            txtStart.Focus()
            Me.BackColor = Control.DefaultBackColor
        End If
    End Sub

    Private Sub GroupBox1_Enter(ByVal sender As Object, ByVal e As EventArgs) Handles GroupBox1.Enter

    End Sub

    ''' <summary>
    ''' Switches to QA checking. It sets qacheck and hides lot and quantity to match validateInput,
    ''' and shows the grid freshly filled from the sequence detail so each feeder can be ticked off.
    ''' The background colour tells verification apart from plain QA, and UpdateComPort prepares the
    ''' port for the chosen line.
    ''' </summary>
    Public Sub qaMode()
        btnReload.Text = "Normal Mode"
        btnComplete.Visible = True
        qacheck = True
        btnQA.Visible = False
        btnReload.Visible = False
        btn_reload.Visible = False
        txtLotNum.Visible = False
        Label8.Visible = False
        txtQuantity.Visible = False
        Label7.Visible = False
        If isVerification Then
            Me.BackColor = Color.PaleVioletRed
        Else
            Me.BackColor = Color.Goldenrod
        End If

        dg.Visible = True
        fillDataSet()
        fillDataGridView()
        txtStart.Focus()
        UpdateComPort()
    End Sub
    ''' <summary>
    ''' qacheck decides the direction: from normal into QA, or from QA back to reload mode.
    ''' </summary>
    Private Sub btn_Check_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btn_Check.Click
        If qacheck = False Then

            qaMode()
        Else
            reloadMode()
        End If
    End Sub


    ''' <summary>
    ''' Returns to reload scanning: reload on, qacheck off, lot and quantity shown again and the
    ''' grid hidden. The grid is not cleared, so statuses from a QA pass stay until fillDataGridView
    ''' runs.
    ''' </summary>
    Public Sub reloadMode()
        btnReload.Text = "Normal Mode"
        btnComplete.Visible = False
        btnQA.Visible = True
        btnReload.Visible = False
        reload = True
        qacheck = False
        btn_reload.Visible = False
        txtLotNum.Visible = True
        Label8.Visible = True
        txtQuantity.Visible = True
        Label7.Visible = True
        Me.BackColor = Control.DefaultBackColor
        dg.Visible = False
        txtStart.Focus()
    End Sub

    ''' <summary>
    ''' Columns are added in the order Feeder, PartNumber, Status, Serial, so indices 0 to 3 mean
    ''' those four whatever the declaration order; the update and count routines depend on these
    ''' indices. Programmatic sort mode stops header clicks from reordering rows.
    ''' </summary>
    Private Sub initializeDG()

        Dim cSerial As New DataGridViewTextBoxColumn
        Dim cFeeder As New DataGridViewTextBoxColumn
        Dim cPartNumber As New DataGridViewTextBoxColumn
        Dim cStatus As New DataGridViewTextBoxColumn

        cSerial.HeaderText = "Serial"
        cFeeder.HeaderText = "Feeder"
        cPartNumber.HeaderText = "PartNumber"
        cStatus.HeaderText = "Status"

        dg.Columns.Add(cFeeder)
        dg.Columns.Add(cPartNumber)
        dg.Columns.Add(cStatus)
        dg.Columns.Add(cSerial)

        dg.Columns(0).ReadOnly = True
        dg.Columns(1).ReadOnly = True
        dg.Columns(2).ReadOnly = True
        dg.Columns(3).ReadOnly = True

        dg.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.None
        dg.Columns(0).Width = 75
        dg.Columns(1).Width = 180
        dg.Columns(2).Width = 100
        dg.Columns(3).Width = 150

        dg.Columns(0).SortMode = DataGridViewColumnSortMode.Programmatic
        dg.Columns(1).SortMode = DataGridViewColumnSortMode.Programmatic
        dg.Columns(2).SortMode = DataGridViewColumnSortMode.Programmatic
        dg.Columns(3).SortMode = DataGridViewColumnSortMode.Programmatic

    End Sub

    ''' <summary>
    ''' Recomputes kseqno from the combos and reloads the sequence detail rows into the designer
    ''' dataset ds. Clearing ds first keeps rows from earlier fills from piling up, and a Nothing
    ''' kseqno is sent as an empty string.
    ''' </summary>
    Private Sub fillDataSet()
        Dim cnstr As String = mainForm.cnstr
        Dim conn As SqlConnection = New SqlConnection(cnstr)
        Dim da As New SqlDataAdapter
        kseqno = sequence.getSequenceNo(cmbSeq.SelectedItem, cmbLine.SelectedItem, cmbModel.SelectedItem, cmbType.SelectedItem, cmbRev.SelectedItem)
        Dim sql As String = "SELECT * FROM KSEQUENCE_DETAIL WHERE KSEQUENCENO = @seqno"
        Dim cmd As SqlCommand
        cmd = New SqlCommand(sql, conn)
        cmd.Parameters.AddWithValue("@seqno", If(kseqno, String.Empty))

        Try
            conn.Open()

            da.SelectCommand = cmd
            ds.Clear()
            da.Fill(ds)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            conn.Close()
        End Try

    End Sub

    ''' <summary>
    ''' Rebuilds the grid with one row per detail row. The column-0 key is module, hyphen, feeder
    ''' number, the same form as a feeder scan without its stars, so "*01-23*" matches the row built
    ''' from module "01" and feeder "23". Status and serial start empty, which the completion counts
    ''' treat as unchecked.
    ''' </summary>
    Private Sub fillDataGridView()
        Dim i As Integer = 0
        dg.Rows.Clear()
        For i = 0 To ds.Tables(0).Rows.Count - 1
            dg.Rows.Add()
            dg.Rows(i).Cells(0).Value = ds.Tables(0).Rows(i)("KSQMODULE") + "-" + ds.Tables(0).Rows(i)("KSQFEEDERNO")
            dg.Rows(i).Cells(1).Value = ds.Tables(0).Rows(i)("KSQPARTNO")
            dg.Rows(i).Cells(2).Value = ""
            dg.Rows(i).Cells(3).Value = ""

        Next
    End Sub

    ''' <summary>
    ''' Marks every row whose key equals the scanned feeder as PASS with the label serial, in green,
    ''' and makes the last matching row current so the grid scrolls to it. A feeder missing from the
    ''' list changes nothing.
    ''' </summary>
    Private Sub updateDGPass(ByVal Feeder As String)

        Dim i As Integer = 0

        If dg.Rows.Count > 0 Then

            Do While i < dg.Rows.Count
                If dg.Rows(i).Cells(0).Value = Feeder Then

                    dg.Rows(i).Cells(2).Value = "PASS"
                    dg.Rows(i).Cells(3).Value = txtSerial.Text

                    dg.Rows(i).Cells(0).Style.BackColor = Color.Green
                    dg.Rows(i).Cells(1).Style.BackColor = Color.Green
                    dg.Rows(i).Cells(2).Style.BackColor = Color.Green
                    dg.Rows(i).Cells(3).Style.BackColor = Color.Green

                    dg.CurrentCell = dg.Item(0, i)
                End If
                i += 1
            Loop

        End If

    End Sub
    ''' <summary>
    ''' Same as updateDGPass but FAIL in red; a later scan of the same feeder overwrites the earlier
    ''' result.
    ''' </summary>
    Private Sub updateDGFail(ByVal Feeder As String)

        Dim i As Integer = 0

        If dg.Rows.Count > 0 Then

            Do While i < dg.Rows.Count
                If dg.Rows(i).Cells(0).Value = Feeder Then

                    dg.Rows(i).Cells(2).Value = "FAIL"
                    dg.Rows(i).Cells(3).Value = txtSerial.Text

                    dg.Rows(i).Cells(0).Style.BackColor = Color.Red
                    dg.Rows(i).Cells(1).Style.BackColor = Color.Red
                    dg.Rows(i).Cells(2).Style.BackColor = Color.Red
                    dg.Rows(i).Cells(3).Style.BackColor = Color.Red

                    dg.CurrentCell = dg.Item(0, i)
                End If
                i += 1
            Loop

        End If

    End Sub


    ''' <summary>
    ''' Counts rows that have a status and how many of them are PASS or FAIL, then shows the totals.
    ''' The loop stops before the last row, and i, the number of rows looked at, is the total shown:
    ''' with five grid rows it checks rows 0 to 3 and reports "x of 4 checked".
    ''' </summary>
    Private Sub btnComplete_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnComplete.Click
        Dim i As Integer
        Dim checked As Integer
        Dim passeds As Integer = 0
        Dim failures As Integer = 0
        Dim message As String = ""

        i = 0
        passeds = 0
        failures = 0
        checked = 0
        If dg.Rows.Count > 0 Then
            Do While i < dg.Rows.Count - 1
                If dg.Rows(i).Cells(2).Value <> "" Then
                    If dg.Rows(i).Cells(2).Value = "PASS" Then
                        passeds = passeds + 1
                    End If
                    If dg.Rows(i).Cells(2).Value = "FAIL" Then
                        failures = failures + 1
                    End If
                    checked = checked + 1
                End If
                i += 1
            Loop
        End If
        message = vbNewLine & "RESULT :" & vbNewLine & checked.ToString & _
        "   of   " & i.ToString & _
        "  checked" & vbNewLine & vbNewLine & _
        "PASSED = " & passeds.ToString & vbNewLine & _
        "FAILED = " & failures.ToString

        myMessageBox.Show(message)
        txtStart.Focus()
    End Sub
    ''' <summary>
    ''' Runs after each mount and on resume, counting rows that have a status over the same range as
    ''' btnComplete_Click. It finishes only when every row in that range has a status; an empty
    ''' range counts as complete, since both counts stay 0. In QA mode it shows the summary and
    ''' finishes only with no failures, asking for a QA name first in verification mode. Outside QA
    ''' mode, finishing just clears the fields and returns to reload mode.
    ''' </summary>
    Private Sub checkComplete()
        Dim i As Integer
        Dim checked As Integer
        Dim passeds As Integer = 0
        Dim failures As Integer = 0

        i = 0
        passeds = 0
        failures = 0
        checked = 0

        If dg.Rows.Count > 0 Then
            Do While i < dg.Rows.Count - 1
                If dg.Rows(i).Cells(2).Value <> "" Then
                    checked = checked + 1
                End If
                i += 1
            Loop
        End If
        If i = checked Then
            If qacheck = True Then
                ' Shows the same summary the button gives; the counts are then rebuilt here,
                ' because the button handler keeps its totals to itself.
                btnComplete_Click(Me, EventArgs.Empty)
                passeds = 0
                failures = 0
                i = 0
                checked = 0
                If dg.Rows.Count > 0 Then
                    Do While i < dg.Rows.Count - 1
                        If dg.Rows(i).Cells(2).Value <> "" Then
                            If dg.Rows(i).Cells(2).Value = "PASS" Then
                                passeds = passeds + 1
                            End If
                            If dg.Rows(i).Cells(2).Value = "FAIL" Then
                                failures = failures + 1
                            End If
                            checked = checked + 1
                        End If
                        i += 1
                    Loop
                End If

                ' Any FAIL row leaves the grid and the mode as they are, so failed feeders can be
                ' rescanned until all pass.
                If failures = 0 Then
                    If isVerification Then
                        Dim qa As String
                        qa = InputBox("Enter QA username", "QA Verification")
                        ' Repeats the prompt while the answer is empty or not one of the nine
                        ' names listed. And binds tighter than Or, so the condition reads as empty
                        ' Or (not the first And not the second and so on). Cancel returns an empty
                        ' string, so the prompt keeps coming back.
                        Do While ((qa = "") Or (Not (qa = "900001QAUSERA")) And Not (qa = "900002QAUSERB") And Not (qa = "900003QAUSERC") And Not (qa = "900004QAUSERD") And Not (qa = "900005QAUSERE") And Not (qa = "900006QAUSERF") And Not (qa = "900007QAUSERG") And Not (qa = "900008QAUSERH") And Not (qa = "900009QAUSERI"))
                            qa = InputBox("Enter QA username", "QA Verification")
                        Loop

                        ' The name is asked once per QA session; later completions skip the prompt
                        ' until btnQA_Click sets the flag again.
                        isVerification = False
                    End If
                    MsgBox("Complete!")

                    clear()
                    reloadMode()
                    reload = True

                End If

            Else
                clear()
                reloadMode()
                reload = True

            End If
        End If

    End Sub

    ''' <summary>
    ''' Grid clicks hand focus back to the scan box, so the next barcode goes into txtStart.
    ''' </summary>
    Private Sub dg_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dg.CellContentClick
        txtStart.Focus()
    End Sub

    Private Sub dg_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dg.CellClick
        txtStart.Focus()
    End Sub

    Private Sub dg_Click(ByVal sender As Object, ByVal e As EventArgs) Handles dg.Click
        txtStart.Focus()
    End Sub

    Private Sub cmbPlant_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs)

        getSequence()
    End Sub

    ''' <summary>
    ''' Checking the box reloads the sequence detail and rebuilds the grid, wiping any PASS or FAIL
    ''' marks; unchecking does nothing.
    ''' </summary>
    Private Sub chkstart_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles chkstart.CheckedChanged
        If chkstart.Checked Then

            fillDataSet()
            fillDataGridView()

            txtStart.Focus()
        Else


        End If


    End Sub

    ''' <summary>
    ''' Leaves QA: isQA off, reload mode on, fields cleared. isVerification is not reset here.
    ''' </summary>
    Private Sub btnReload_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnReload.Click
        isQA = False
        reload = True
        reloadMode()
        clear()

    End Sub

    ''' <summary>
    ''' Enters QA verification. isQA stops the normal-mode mount marking, reload off sends scans
    ''' through the normal branch, and isVerification limits accepted labels to SMT and adds the QA
    ''' name prompt on completion. btnReload is shown again after qaMode hid it, as the way back.
    ''' </summary>
    Private Sub btnQA_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnQA.Click
        isQA = True
        reload = False
        isVerification = True
        qaMode()
        clear()
        btnReload.Visible = True
    End Sub

    ''' <summary>
    ''' Picking a line points the serial port at that line's KPORT entry, at 9600 baud, 8 data bits,
    ''' no parity and one stop bit, then fills the models. The port is closed first because its name
    ''' cannot change while it is open.
    ''' </summary>
    Private Sub cmbLine_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cmbLine.SelectedIndexChanged
        SerialPort1.Close()
        SerialPort1.PortName = getPort(cmbLine.Text).ToString
        SerialPort1.BaudRate = 9600
        SerialPort1.DataBits = 8
        SerialPort1.Parity = System.IO.Ports.Parity.None
        SerialPort1.StopBits = System.IO.Ports.StopBits.One
        SerialPort1.Handshake = System.IO.Ports.Handshake.None
        SerialPort1.Encoding = System.Text.Encoding.Default
        ComportTextBox.Text = getPort(cmbLine.Text).ToString
        getModels()
    End Sub

    ''' <summary>
    ''' Same port settings as the line handler, without refreshing the models; it runs before each
    ''' write so the port matches the current line.
    ''' </summary>
    Private Sub UpdateComPort()
        SerialPort1.Close()
        SerialPort1.PortName = getPort(cmbLine.Text).ToString
        SerialPort1.BaudRate = 9600
        SerialPort1.DataBits = 8
        SerialPort1.Parity = System.IO.Ports.Parity.None
        SerialPort1.StopBits = System.IO.Ports.StopBits.One
        SerialPort1.Handshake = System.IO.Ports.Handshake.None
        SerialPort1.Encoding = System.Text.Encoding.Default
    End Sub

    Private Sub cmbModel_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbModel.SelectedIndexChanged
        getTypes()
    End Sub

    Private Sub cmbType_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbType.SelectedIndexChanged
        getRevisions()
    End Sub

    ''' <summary>
    ''' Opens the sequential form as another MDI child and leaves this form enabled.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        sequential.MdiParent = mainForm
        sequential.Show()
    End Sub

    ''' <summary>
    ''' Returns the first KPortnum stored for the line, or an empty string when none matches or the
    ''' query fails. With no declared return type the result is an Object, so callers call ToString
    ''' on it.
    ''' </summary>
    Function getPort(ByVal line As String)
        Dim port As String = ""
        Dim cnstr As String = mainForm.cnstr
        Dim conn As SqlConnection = New SqlConnection(cnstr)
        Dim sql As String = "SELECT KPortnum FROM KPORT WHERE KLine = @line "
        Dim cmd As SqlCommand
        cmd = New SqlCommand(sql, conn)
        cmd.Parameters.AddWithValue("@line", If(line, String.Empty))
        Try
            conn.Open()

            Dim reader As SqlDataReader = cmd.ExecuteReader
            If reader.HasRows Then
                reader.Read()
                port = reader("KPortnum")
            End If
            conn.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            conn.Close()
        End Try
        Return port

    End Function

    Private Sub lblVerification_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblVerification.Click

    End Sub

    ''' <summary>
    ''' Reads the SQL Server clock with GETDATE, so the trigger follows the database time rather
    ''' than the local one. At half past any even hour, from 00:30 to 22:30, it disables this form,
    ''' opens the sequential form and stops Timer3, so this timer triggers no more until started
    ''' again. Only hour and minute are compared, so a tick must fall within that minute: a server
    ''' time of 14:30:12 triggers, 14:31:00 does not.
    ''' </summary>
    Private Sub Timer3_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer3.Tick
        Dim cnstr As String = mainForm.cnstr
        Dim conn As SqlConnection = New SqlConnection(cnstr)
        Dim today As String = ""
        Dim sql As String
        sql = "SELECT GETDATE() AS SERVERTIME "
        Dim cmd As SqlCommand = New SqlCommand(sql, conn)
        Try
            conn.Open()

            Dim reader As SqlDataReader = cmd.ExecuteReader
            If reader.HasRows Then
                reader.Read()
                today = reader("SERVERTIME")

            End If


            conn.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            conn.Close()
        End Try

        ' The server time was kept as text and is converted back to a date here.
        Dim processTime As DateTime = today
        Dim hours1, minutes1 As Integer
        hours1 = processTime.Hour
        minutes1 = processTime.Minute

        If hours1 = 2 And minutes1 = 30 Then
            Me.Enabled = False
            sequential.MdiParent = mainForm
            sequential.Show()
            Timer3.Stop()

        ElseIf hours1 = 4 And minutes1 = 30 Then
            Me.Enabled = False
            sequential.MdiParent = mainForm
            sequential.Show()
            Timer3.Stop()

        ElseIf hours1 = 6 And minutes1 = 30 Then
            Me.Enabled = False
            sequential.MdiParent = mainForm
            sequential.Show()
            Timer3.Stop()

        ElseIf hours1 = 8 And minutes1 = 30 Then
            Me.Enabled = False
            sequential.MdiParent = mainForm
            sequential.Show()
            Timer3.Stop()

        ElseIf hours1 = 10 And minutes1 = 30 Then
            Me.Enabled = False
            sequential.MdiParent = mainForm
            sequential.Show()
            Timer3.Stop()

        ElseIf hours1 = 12 And minutes1 = 30 Then
            Me.Enabled = False
            sequential.MdiParent = mainForm
            sequential.Show()
            Timer3.Stop()

        ElseIf hours1 = 14 And minutes1 = 30 Then
            Me.Enabled = False
            sequential.MdiParent = mainForm
            sequential.Show()
            Timer3.Stop()

        ElseIf hours1 = 16 And minutes1 = 30 Then
            Me.Enabled = False
            sequential.MdiParent = mainForm
            sequential.Show()
            Timer3.Stop()

        ElseIf hours1 = 18 And minutes1 = 30 Then
            Me.Enabled = False
            sequential.MdiParent = mainForm
            sequential.Show()
            Timer3.Stop()

        ElseIf hours1 = 20 And minutes1 = 30 Then
            Me.Enabled = False
            sequential.MdiParent = mainForm
            sequential.Show()
            Timer3.Stop()

        ElseIf hours1 = 22 And minutes1 = 30 Then
            Me.Enabled = False
            sequential.MdiParent = mainForm
            sequential.Show()
            Timer3.Stop()

        ElseIf hours1 = 0 And minutes1 = 30 Then
            Me.Enabled = False
            sequential.MdiParent = mainForm
            sequential.Show()
            Timer3.Stop()

        End If
    End Sub
End Class
