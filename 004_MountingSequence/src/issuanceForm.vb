' Drives the issuing of a scanned part (a DID) to a production line. A serial scan loads the part
' record and, for solder paste, checks that it has not outlived its issue or mount window. The
' line choice loads the expected part sequence and model family. Issuing then runs thaw, sequence,
' family, part-number and maker-code checks, writes label CSV files for some lines, enforces FIFO
' through the part record, and records the issue. The Update button either edits status and
' remarks in two presses or sends INV items back to WHS. Most steps query SQL Server through a new
' connection on mainForm.cnstr.
Imports System.ComponentModel
Imports System.Data.Sql
Imports System.Data.SqlClient
Imports System.IO
Imports Microsoft.SqlServer

Public Class issuanceForm
    ''' <summary>
    ''' Chooses what the Update button does: False enters edit mode through updatemode, True saves.
    ''' reset sets it back to False.
    ''' </summary>
    Dim isUpdate = False
    Dim family As String
    ''' <summary>
    ''' Set from the model-family check in btnIssue_Click and cleared once that issue attempt ends,
    ''' so each attempt must pass the family check again.
    ''' </summary>
    Dim pass As Boolean = False
    Dim proceed As Boolean = False
    ''' <summary>
    ''' Set True when the scanned serial exists in PartsRecords and read before the record is
    ''' loaded. It is only ever set to True in this class.
    ''' </summary>
    Dim tuloy As Boolean = False

    ''' <summary>
    ''' Connection, command and reader used by the serial lookup in txtSerial_KeyPress. They are
    ''' reassigned on every scan.
    ''' </summary>
    Private conn As SqlConnection
    Private cmd As SqlCommand
    Private reader As SqlDataReader

    Private conn2 As SqlConnection
    Private cmd2 As SqlCommand
    Private reader2 As SqlDataReader

    ''' <summary>
    ''' Runs when Enter is pressed in the serial box. It validates the DID, loads the part into the
    ''' form, runs the paste expiry checks, then enables the actions that suit the part's status.
    ''' </summary>
    Private Sub txtSerial_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles txtSerial.KeyPress
        Dim expired As Boolean = False
        If (Microsoft.VisualBasic.Asc(e.KeyChar) = Keys.Enter) Then

            ' A DID shorter than 10 characters is rejected with "Wrong DID format!" and the form
            ' is reset.
            If (txtSerial.Text.Length >= 10) Then

                ' Serials not starting with "LA" are cut to their first 10 characters, so a
                ' 12-character scan "ABCDEFGHIJKL" is looked up as "ABCDEFGHIJ". Serials starting
                ' with "LA" keep their full length.
                If Not (txtSerial.Text.StartsWith("LA")) Then
                    txtSerial.Text = txtSerial.Text.Substring(0, 10)
                End If

                Try
                    conn = New SqlConnection(mainForm.cnstr)
                    conn.Open()
                    ' Only confirms that a row exists. The fields are then read through
                    ' PartsRecords.
                    cmd = New SqlCommand("Select * from PartsRecords where SerialNum = @serial", conn)
                    cmd.Parameters.AddWithValue("@serial", txtSerial.Text)
                    reader = cmd.ExecuteReader
                    If (reader.HasRows) Then
                        tuloy = True
                    Else
                        MsgBox("DID is not yet registered!")
                        reset()
                    End If
                Catch ex As Exception
                    MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Finally
                    ' Runs even when the query throws, so the connection is closed on every path.
                    conn.Close()
                End Try

                If tuloy = True Then
                    Dim parts As New PartsRecords(txtSerial.Text)
                    ' Copies the part record into the form. txtOperator starts as the printer and
                    ' may later be replaced by the PartsLog row or the remarks.
                    If (parts.Exist) Then
                        txtPN.Text = parts.JalvivexPN
                        txtDesc.Text = parts.Description
                        txtLot.Text = parts.LotNo
                        txtBox.Text = parts.Rack
                        txtQuantity.Text = parts.Quantity
                        SupplierTextBox.Text = parts.SupplierPN
                        lblStatus.Text = parts.Status
                        lblMFGDate.Text = parts.MFGDate
                        lblRCVDate.Text = parts.RCVDate
                        lblPDate.Text = parts.PrintedDate
                        lblBy.Text = parts.PrintedBy
                        txtFamily.Text = parts.Family
                        txtMC.Text = parts.MakerCode
                        lblthaw.Text = parts.Thaw
                        cbopetname.Text = parts.modelCode
                        txtOperator.Text = parts.PrintedBy

                        ' And binds tighter than Or, so this branch runs for the paste part number
                        ' in INV-PDN or PDN, or for any part whose status is PDN.
                        If (txtPN.Text = "M705PCIS4000" And lblStatus.Text = "INV-PDN" Or txtPN.Text = "M705PCIS4000" And lblStatus.Text = "PDN" Or parts.Status = "PDN") Then

                            Dim connstr = mainForm.cnstr
                            Dim cn70 As New SqlConnection(connstr)
                            ' Latest 'Issued' log row first, so Read picks the most recent issue
                            ' of this DID.
                            Dim sqlstr70 = ("SELECT * FROM PartsLog WHERE MaterialID = @serial and Status = 'Issued' order by lastupdated desc")
                            Dim cmd70 = New SqlCommand(sqlstr70, cn70)
                            cmd70.Parameters.AddWithValue("@serial", txtSerial.Text)
                            Dim reader70 As SqlDataReader
                            Dim dateofissue As Date
                            Try
                                cn70.Open()
                                reader70 = cmd70.ExecuteReader()
                                ' If no row matches, Read returns False and the next Item call
                                ' throws. The handler below catches it and expired stays False.
                                reader70.Read()

                                spdid.Text = reader70.Item("MaterialID")
                                splotno.Text = reader70.Item("LotNo")
                                lbldo.Text = reader70.Item("lastupdated")

                                txtOperator.Text = reader70.Item("lastupdatedby")
                                cmbLine.Text = (reader70.Item("line"))
                                lblFam.Text = reader70.Item("family")

                                cn70.Close()
                                ' The issue time goes through the label text and back into a Date,
                                ' so it must be in a format the current culture can parse.
                                dateofissue = lbldo.Text
                                ' Paste in production expires 3 days (72 hours) after issue.
                                ' Issued on day 1 at 10:00, it expires on day 4 at 10:00. From
                                ' then on the comparison below sets expired and shows the notice.
                                lbled.Text = dateofissue.AddDays(3)
                                If (lbled.Text <= Date.Now) Then
                                    expired = True
                                    NotificationForm.text = "72 HOURS EXPIRED SOLDER PASTE"
                                    NotificationForm.ShowDialog()
                                    ' Once expired, only Reset is enabled. The enabling block
                                    ' below is skipped.
                                    btnReset.Enabled = True
                                Else
                                    expired = False
                                End If
                            Catch ex As Exception
                            End Try
                            cn70.Close()

                        ElseIf (txtPN.Text = "M705PCIS4000" And lblStatus.Text = "INV-SMT" Or txtPN.Text = "M705PCIS4000" And lblStatus.Text = "SMT" Or parts.Status = "SMT") Then
                            Dim connstr = mainForm.cnstr
                            Dim cn70 As New SqlConnection(connstr)
                            ' For SMT status the latest 'Mounted' row is used, and the window
                            ' below is 2 days (48 hours) from that time.
                            Dim sqlstr70 = ("SELECT * FROM PartsLog WHERE MaterialID = @serial and Status = 'Mounted' order by lastupdated desc")
                            Dim cmd70 = New SqlCommand(sqlstr70, cn70)
                            cmd70.Parameters.AddWithValue("@serial", txtSerial.Text)
                            Dim reader70 As SqlDataReader
                            Dim dateofissue As Date
                            Try
                                cn70.Open()
                                reader70 = cmd70.ExecuteReader()
                                reader70.Read()

                                spdid.Text = reader70.Item("MaterialID")
                                splotno.Text = reader70.Item("LotNo")
                                lbldo.Text = reader70.Item("lastupdated")

                                txtOperator.Text = reader70.Item("lastupdatedby")
                                cmbLine.Text = (reader70.Item("line"))
                                ' Unlike the PDN branch, the family from the log goes to Label15,
                                ' not lblFam.
                                Label15.Text = reader70.Item("family")

                                cn70.Close()
                                dateofissue = lbldo.Text
                                lbled.Text = dateofissue.AddDays(2)
                                If (lbled.Text <= Date.Now) Then
                                    expired = True
                                    NotificationForm.text = "48 HOURS EXPIRED SOLDER PASTE"
                                    NotificationForm.ShowDialog()
                                    btnReset.Enabled = True
                                Else
                                    expired = False
                                End If
                            Catch ex As Exception
                            End Try
                            cn70.Close()
                        Else
                            expired = False


                        End If
                        If (expired = False) Then
                            Dim remarkParts() As String = parts.Remarks.Split("-")
                            cmbStatus.Text = parts.Status
                            enable(parts)
                            If (remarkParts.Length = 3) Then
                                cmbLine.Text = remarkParts(0)
                                cmbRev.Text = remarkParts(1)
                                txtOperator.Text = remarkParts(2)
                            End If

                            ' A status outside WHS, SMT, INV, INV-PDN, INV-SMT and THAW cannot be
                            ' issued. Users who are not Administrator or Super Administrator also
                            ' lose Update for it.
                            If (parts.Status <> "WHS" And parts.Status <> "SMT" And parts.Status <> "INV" And parts.Status <> "INV-PDN" And parts.Status <> "INV-SMT" And parts.Status <> "THAW") Then
                                btnIssue.Enabled = False
                                If (loginForm.userType <> "Administrator" And loginForm.userType <> "Super Administrator") Then
                                    btnUpdate.Enabled = False
                                End If
                            ElseIf (parts.Status = "RTN" Or parts.Status = "SCR" Or parts.Status = "PDN") Then
                                btnIssue.Enabled = False
                            End If
                            ' An empty remark is shown as "N/A". btnUpdate_Click treats "N/A" as
                            ' missing when the status is LST.
                            If (parts.Remarks <> "") Then
                                txtRemarks.Text = parts.Remarks

                            Else
                                txtRemarks.Text = "N/A"
                            End If
                        Else
                            ' Reached when the paste has expired, after its notification has
                            ' already been shown.
                            MessageBox.Show("Item not found.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        End If

                    End If
                End If

            Else
                MsgBox("Wrong DID format!")
                reset()
            End If

        End If
    End Sub

    ''' <summary>
    ''' Turns on the actions and inputs that reset turns off: issue, reset, update, line choice and
    ''' operator editing.
    ''' </summary>
    Public Sub enable(ByVal parts As PartsRecords)

        btnIssue.Enabled = True
        btnReset.Enabled = True
        btnUpdate.Enabled = True
        cmbLine.Enabled = True
        txtOperator.ReadOnly = False

    End Sub

    ''' <summary>
    ''' Returns the form to its idle state. It clears every field, hides the remarks box, disables
    ''' the buttons and line choice, leaves edit mode, empties the sequence grid and puts the cursor
    ''' back on the serial box for the next scan.
    ''' </summary>
    Public Sub reset()
        txtSerial.Text = Nothing
        txtPN.Text = Nothing
        txtDesc.Text = Nothing
        txtLot.Text = Nothing
        txtBox.Text = Nothing
        txtQuantity.Text = Nothing
        SupplierTextBox.Text = Nothing
        txtRemarks.ReadOnly = False
        txtRemarks.Text = Nothing
        txtRemarks.Visible = False
        lblRemarks.Visible = False
        lblLine.Visible = True
        cmbLine.Visible = True
        cmbLine.Text = Nothing
        cmbLine.Enabled = False
        lblRev.Visible = True
        cmbRev.Visible = True
        cmbRev.Text = Nothing
        cbopetname.Enabled = True
        cbopetname.Text = Nothing
        lblOperator.Visible = True
        txtOperator.Visible = True
        txtOperator.Text = Nothing
        txtOperator.ReadOnly = True
        ' Both SelectedText and Text are cleared so that no status is carried into the next scan.
        cmbStatus.SelectedText = Nothing
        cmbStatus.Text = Nothing
        cmbStatus.Enabled = False
        lblStatus.Text = Nothing

        lblMFGDate.Text = Nothing
        lblRCVDate.Text = Nothing
        lblPDate.Text = Nothing
        lblBy.Text = Nothing

        lblupdateddate.Text = Nothing
        lblupdatedby.Text = Nothing

        btnIssue.Enabled = False
        btnReset.Enabled = False
        isUpdate = False
        btnUpdate.Text = "Update"
        btnUpdate.Enabled = False
        txtFamily.Text = Nothing
        lblFam.Text = Nothing
        txtMC.Text = Nothing
        ' Clears the expected-part sequence, so a line must be chosen again before the sequence
        ' check in btnIssue_Click can pass.
        dgPN.Rows.Clear()
        spdid.Text = Nothing
        splotno.Text = Nothing
        lbldo.Text = Nothing
        lbled.Text = Nothing
        lblthaw.Text = Nothing

        txtSerial.Focus()
    End Sub

    ''' <summary>
    ''' First press of Update: unlocks remarks and status and relabels the button "Save". Issue
    ''' stays disabled until reset.
    ''' </summary>
    Public Sub updatemode()
        txtRemarks.ReadOnly = False
        cmbStatus.Enabled = True
        btnUpdate.Text = "Save"
        btnIssue.Enabled = False
        isUpdate = True
    End Sub

    ''' <summary>
    ''' Opens the form as a child of mainForm, then fills the revision list from
    ''' PartsRecords.getAllModel and the line list from the kanban_line table.
    ''' </summary>
    Private Sub issuanceForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.MdiParent = mainForm
        ' Turns off WinForms cross-thread checks for all forms, not only this one.
        Form.CheckForIllegalCrossThreadCalls = False

        Dim parts As New PartsRecords
        For Each str As String In parts.getAllModel()
            cmbRev.Items.Add(str)
        Next
        btnUpdate.Visible = True
        txtSerial.Focus()

        Dim connstr = mainForm.cnstr
        Dim cn As New SqlConnection(connstr)
        Dim sqlstr As String = "SELECT * FROM kanban_line"
        Dim cmdcn As New SqlCommand(sqlstr, cn)
        Dim readerCN As SqlDataReader

        ' Cleared first so that reloading the form does not list the same lines twice.
        cmbLine.Items.Clear()
        Try
            cn.Open()
            readerCN = cmdcn.ExecuteReader
            Do While (readerCN.Read)
                cmbLine.Items.Add(readerCN.Item("line"))
            Loop
            readerCN.Close()
            cn.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    Private Sub btnReset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReset.Click
        reset()
        txtSerial.Focus()
    End Sub

    ''' <summary>
    ''' Returns True when the makerCode table has a row for the part number in txtPN whose MakerCode
    ''' contains the text in txtMC. The mc argument is not used, and an empty txtMC matches any
    ''' maker code for that part.
    ''' </summary>
    Private Function checkMC(ByVal mc) As Object
        Dim result = False
        Dim connstr = mainForm.cnstr
        Dim cn As New SqlConnection(connstr)
        Dim sqlstr As String = "SELECT * From makerCode where Jalvivex_PN = @pn and MakerCode like '%' + @mc + '%' "
        Dim cmdcn As New SqlCommand(sqlstr, cn)
        cmdcn.Parameters.AddWithValue("@pn", txtPN.Text)
        cmdcn.Parameters.AddWithValue("@mc", txtMC.Text)
        Dim readerCN As SqlDataReader
        Try
            cn.Open()
            readerCN = cmdcn.ExecuteReader
            If readerCN.HasRows Then
                readerCN.Read()
                result = True
            Else
                result = False
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
        cn.Close()
        Return result
    End Function

    ''' <summary>
    ''' Same test as checkMC, run against the partsprep table.
    ''' </summary>
    Private Function checkMC2(ByVal mc) As Object
        Dim result = False
        Dim connstr = mainForm.cnstr
        Dim cn As New SqlConnection(connstr)
        Dim sqlstr As String = "SELECT * From partsprep where Jalvivex_PN = @pn and MakerCode like '%' + @mc + '%' "
        Dim cmdcn As New SqlCommand(sqlstr, cn)
        cmdcn.Parameters.AddWithValue("@pn", txtPN.Text)
        cmdcn.Parameters.AddWithValue("@mc", txtMC.Text)
        Dim readerCN As SqlDataReader
        Try
            cn.Open()
            readerCN = cmdcn.ExecuteReader
            If readerCN.HasRows Then
                readerCN.Read()
                result = True
            Else
                result = False
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
        cn.Close()
        Return result
    End Function
    ''' <summary>
    ''' Issues the scanned part to the chosen line. The gates run in order: paste thaw time, line
    ''' sequence, model family, scanned part number and, for some parts, maker code. Any failure
    ''' stops the issue and usually resets the form. On success it writes label files on some lines,
    ''' checks FIFO and records the issue.
    ''' </summary>
    Private Sub btnIssue_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnIssue.Click
        If txtSerial.Text = "" Then
            MsgBox("please input DID")
            reset()
            Exit Sub
        End If
        Dim mount As New Mounting
        Dim sequencecn = 0
        Dim seqconfirmation = False
        Dim ptnverification = False
        Dim thawDone As Date
        Dim validpn As Boolean = False
        If (txtDesc.Text.Trim = "PWB") Then
            validpn = True
        Else
            validpn = True
        End If
        If validpn = True Then
            ' Paste must have THAW status before it can be issued.
            If (txtPN.Text.Trim = "M705PCIS4000" And lblStatus.Text.Trim.ToUpper <> "THAW") Then
                MsgBox("Please thaw the solder paste first!")
                reset()
                Exit Sub
            ElseIf (txtPN.Text.Trim = "M705PCIS4000" And lblStatus.Text.Trim.ToUpper = "THAW") Then
                ' Paste needs 2 hours after the thaw time. Thawed at 08:00, it is refused until
                ' 10:00.
                thawDone = lblthaw.Text
                thawDone = thawDone.AddHours(2)
                If thawDone > Date.Now Then
                    MsgBox("Thawing time is not yet complete!")
                    reset()
                    Exit Sub
                Else
                    ptnverification = True
                End If
            Else
                ptnverification = True
            End If
            If ptnverification = True Then
                'Seq Confirm If model is in sequence
                Do While (sequencecn < dgPN.Rows.Count - 1)
                    If cmbLine.Text.ToString = "7" Or cmbLine.Text.ToString = "9" Or _
                                   cmbLine.Text.ToString = "10" Or cmbLine.Text.ToString = "11" Or cmbLine.Text.ToString = "12" Or cmbLine.Text.ToString = "13" Then
                        seqconfirmation = True
                    ElseIf dgPN.Rows(sequencecn).Cells(0).Value = txtPN.Text Then
                        seqconfirmation = True
                        Exit Do
                    Else
                        seqconfirmation = False
                    End If
                    sequencecn += 1
                Loop
                If seqconfirmation = True Then
                    'Get Family
                    Dim connstring = mainForm.cnstr
                    Dim cmod As New SqlConnection(connstring)
                    ' Takes the family of the first model whose minRev and modelDesc1 contain the
                    ' chosen revision and name. The part's family must match it.
                    Dim sqlmod As String = "SELECT * FROM model WHERE minRev like '%' + @rev + '%' AND modelDesc1 like '%' + @pet + '%'"
                    Dim cmdmod As New SqlCommand(sqlmod, cmod)
                    cmdmod.Parameters.AddWithValue("@rev", cmbRev.Text.Trim)
                    cmdmod.Parameters.AddWithValue("@pet", cbopetname.Text.Trim)
                    Dim readermod As SqlDataReader
                    Try
                        cmod.Open()
                        readermod = cmdmod.ExecuteReader
                        readermod.Read()
                        ' With no matching model, Read returns False and this throws. The handler
                        ' shows the error and pass keeps its last value, which is False at the
                        ' start of each attempt.
                        lblFam.Text = readermod.Item("modelFamily")
                        cmod.Close()

                        'MODEL VERIFICATION
                        If txtFamily.Text = lblFam.Text Then
                            pass = True
                        Else
                            MessageBox.Show("DID is not for: " & lblFam.Text, "Error!")
                            pass = False
                        End If

                    Catch ex As Exception
                        MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Finally
                        cmod.Close()
                    End Try

                    'Issuing
                    Dim part As New PartsRecords(txtSerial.Text)
                    Dim goodpn = False
                    Dim gotVerify = False

                    Dim maker As New makerCode
                    If (pass) Then

                        ' Shows the expected supplier part number so the operator knows what to
                        ' scan.
                        verifypn.Show()
                        verifypn.txtpn.Text = Trim(part.SolvimexPN)
                        verifymc.txtmc.Text = Trim(part.MakerCode)
                        ' Remarks built here have four parts, line-rev-name-operator. updateStatus
                        ' builds only three.
                        part.Remarks = cmbLine.SelectedItem.ToString & "-" & cmbRev.Text.ToString & "-" & cbopetname.Text.ToString & "-" & txtOperator.Text
                        Dim arr() As Char
                        Dim str As String
                        Do
                            ' arr holds the internal part number as characters. Indexes 5 and 6
                            ' (the sixth and seventh characters) choose whether a maker code must
                            ' also be verified.
                            arr = txtPN.Text
                            ' Asks for a scan until the scan matches the supplier part number or
                            ' is empty. An empty entry leaves the loop with neither flag set, so
                            ' nothing is issued.
                            str = InputBox("Enter part number : ", "Message")
                            If str = "" Then
                                Exit Do
                            End If

                            ' A scanned label may carry extra text. The 12 characters from the
                            ' GDM, G5B or G5D prefix onward are taken, otherwise the first 12.
                            ' Fewer than 12 characters from a prefix onward throws.
                            If (str.Contains("GDM")) Then
                                str = Trim(str).Substring(Trim(str).IndexOf("GDM"), 12)

                                ' After the cut above, the prefix is at index 0, so this compares
                                ' the same 12 characters with the record's supplier number.
                                If Trim(str).Substring(Trim(str).IndexOf("GDM"), 12) = Trim(part.SolvimexPN) Then

                                    ' For the Enterprise family, characters "46", "47" or "10" at
                                    ' indexes 5 and 6 need maker-code verification. For example, a
                                    ' part number such as "ABCDE46…" sets gotVerify. All other
                                    ' matching parts pass at once.
                                    If (arr(5) = "4" And arr(6) = "6") And txtFamily.Text = "Enterprise" Then
                                        gotVerify = True
                                    ElseIf (arr(5) = "4" And arr(6) = "7") And txtFamily.Text = "Enterprise" Then
                                        gotVerify = True
                                    ElseIf (arr(5) = "1" And arr(6) = "0") And txtFamily.Text = "Enterprise" Then
                                        gotVerify = True
                                    Else
                                        goodpn = True
                                    End If
                                Else
                                    NotificationForm.text = "Part Number Mismatch"
                                    NotificationForm.ShowDialog()

                                End If
                            ElseIf (str.Contains("G5B")) Then
                                str = Trim(str).Substring(Trim(str).IndexOf("G5B"), 12)

                                If Trim(str).Substring(Trim(str).IndexOf("G5B"), 12) = Trim(part.SolvimexPN) Then

                                    If (arr(5) = "4" And arr(6) = "6") And txtFamily.Text = "Enterprise" Then
                                        gotVerify = True

                                    ElseIf (arr(5) = "4" And arr(6) = "7") And txtFamily.Text = "Enterprise" Then
                                        gotVerify = True
                                    ElseIf (arr(5) = "1" And arr(6) = "0") And txtFamily.Text = "Enterprise" Then
                                        gotVerify = True
                                    ElseIf (arr(5) = "9" And arr(6) = "0") And txtFamily.Text = "Enterprise" Then
                                        gotVerify = True
                                    Else
                                        goodpn = True
                                    End If
                                Else
                                    NotificationForm.text = "Part Number Mismatch"
                                    NotificationForm.ShowDialog()

                                End If
                            ElseIf (str.Contains("G5D")) Then
                                str = Trim(str).Substring(Trim(str).IndexOf("G5D"), 12)

                                If Trim(str).Substring(Trim(str).IndexOf("G5D"), 12) = Trim(part.SolvimexPN) Then

                                    If (arr(5) = "4" And arr(6) = "6") And txtFamily.Text = "Enterprise" Then
                                        gotVerify = True
                                    ElseIf (arr(5) = "4" And arr(6) = "7") And txtFamily.Text = "Enterprise" Then
                                        gotVerify = True
                                    ElseIf (arr(5) = "1" And arr(6) = "0") And txtFamily.Text = "Enterprise" Then
                                        gotVerify = True
                                    Else
                                        goodpn = True
                                    End If
                                Else
                                    NotificationForm.text = "Part Number Mismatch"
                                    NotificationForm.ShowDialog()

                                End If
                            Else
                                ' With no known prefix, at most the first 12 trimmed characters
                                ' are compared, so shorter scans are compared whole.
                                str = Trim(str).Substring(0, Math.Min(12, Trim(str).Length))

                                If Trim(str) = Trim(part.SolvimexPN) Then

                                    If (arr(5) = "4" And arr(6) = "6") And txtFamily.Text = "Enterprise" Then
                                        gotVerify = True

                                    ElseIf (arr(5) = "4" And arr(6) = "7") And txtFamily.Text = "Enterprise" Then
                                        gotVerify = True
                                    ElseIf (arr(5) = "1" And arr(6) = "0") And txtFamily.Text = "Enterprise" Then
                                        gotVerify = True
                                    Else
                                        goodpn = True
                                    End If
                                Else
                                    NotificationForm.text = "Part Number Mismatch"
                                    NotificationForm.ShowDialog()

                                End If
                            End If

                        Loop While (str <> Trim(part.SolvimexPN) And str <> Nothing)


                        If (gotVerify) Then

                            ' The entered code is resolved through makerCode.getmakercode for this
                            ' part number and compared with the record's maker code, ignoring
                            ' case. A mismatch resets the form.
                            Dim code As String = InputBox("Enter maker code : ", "Message")
                            Dim verifiedmaker As String = maker.getmakercode(txtPN.Text, code).ToString
                            If (verifiedmaker.ToUpper = part.MakerCode.ToUpper) Then
                                goodpn = True
                            Else
                                NotificationForm.text = "Maker Code Mismatch"
                                NotificationForm.ShowDialog()
                                Me.reset()
                                txtSerial.Focus()
                            End If
                        End If

                        If (goodpn) Then
                            verifypn.Close()
                            ' These lines get label CSV files. Other lines go through part.issue
                            ' first.
                            If cmbLine.Text.ToString = "7" Or cmbLine.Text.ToString = "9" Or cmbLine.Text.ToString = "10" Or cmbLine.Text.ToString = "11" Or cmbLine.Text.ToString = "12" Or cmbLine.Text.ToString = "13" Then
                                Dim arrstr() As Char = txtPN.Text
                                ' Part numbers starting with M or G are written in full. Others
                                ' are written as a 12-character short form.
                                If arrstr(0) = "M" Or arrstr(0) = "G" Then
                                    Dim desc As String
                                    Dim labelFile As String
                                    Dim sharedLabelFile As String
                                    desc = txtDesc.Text
                                    desc = desc.Trim
                                    ' One line per DID, overwritten on each issue and
                                    ' ASCII-encoded: serial, part number, supplier PN, lot,
                                    ' description, maker code, three blank fields, quantity. The
                                    ' same line goes to the local folder and to the shared folder.
                                    labelFile = My.Settings.MaterialIDFolder + txtSerial.Text + ".csv"
                                    Dim sw As StreamWriter = My.Computer.FileSystem.OpenTextFileWriter(labelFile, False, System.Text.Encoding.ASCII)
                                    sw.WriteLine(txtSerial.Text & "," & txtPN.Text & "," & SupplierTextBox.Text & "," & txtLot.Text & "," & desc & "," & txtMC.Text & ", , , ," & txtQuantity.Text)
                                    sw.Close()
                                    sharedLabelFile = My.Settings.SharedMaterialIDFolder + txtSerial.Text + ".csv"
                                    Dim sw2 As StreamWriter = My.Computer.FileSystem.OpenTextFileWriter(sharedLabelFile, False, System.Text.Encoding.ASCII)
                                    sw2.WriteLine(txtSerial.Text & "," & txtPN.Text & "," & SupplierTextBox.Text & "," & txtLot.Text & "," & desc & "," & txtMC.Text & ", , , ," & txtQuantity.Text)
                                    sw2.Close()
                                    ' checkFifo returns a count as a string, and VB converts it
                                    ' for the > 0 test. When older items exist, the issue is
                                    ' refused and the form is reset once the box is closed. The
                                    ' label files are already written by then.
                                    Dim rcount As String = part.checkFifo(txtSerial.Text, txtPN.Text)
                                    If (rcount > 0) Then
                                        proceed = True
                                        If MessageBox.Show("There are older " & rcount & " items that you need issuE21C103416e!", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error) = Windows.Forms.DialogResult.OK Then
                                            reset()
                                        End If
                                    Else
                                        part.issue2(txtSerial.Text, txtPN.Text, Date.Parse(lblPDate.Text), loginForm.username, cmbLine.SelectedItem.ToString, cmbRev.Text.ToString, cbopetname.Text.ToString, txtOperator.Text)
                                        MessageBox.Show("Parts Successfully Issued.", "Success")
                                        reset()
                                        txtSerial.Focus()
                                    End If
                                Else
                                    Dim desc As String
                                    Dim shortPN As String
                                    Dim labelFile As String
                                    Dim sharedLabelFile As String
                                    ' Characters at indexes 2 to 13 form the short part number, so
                                    ' the number must have at least 14 characters.
                                    ' "XY1234567890AB" becomes "1234567890AB".
                                    shortPN = arrstr(2) & arrstr(3) & arrstr(4) & arrstr(5) & arrstr(6) & arrstr(7) & arrstr(8) & arrstr(9) & arrstr(10) & arrstr(11) & arrstr(12) & arrstr(13)
                                    desc = txtDesc.Text
                                    desc = desc.Trim
                                    labelFile = My.Settings.MaterialIDFolder + txtSerial.Text + ".csv"
                                    Dim sw As StreamWriter = My.Computer.FileSystem.OpenTextFileWriter(labelFile, False, System.Text.Encoding.ASCII)
                                    sw.WriteLine(txtSerial.Text & "," & shortPN & "," & SupplierTextBox.Text & "," & txtLot.Text & "," & desc & "," & txtMC.Text & ", , , ," & txtQuantity.Text)
                                    sw.Close()
                                    sharedLabelFile = My.Settings.SharedMaterialIDFolder + txtSerial.Text + ".csv"
                                    Dim sw2 As StreamWriter = My.Computer.FileSystem.OpenTextFileWriter(sharedLabelFile, False, System.Text.Encoding.ASCII)
                                    sw2.WriteLine(txtSerial.Text & "," & shortPN & "," & SupplierTextBox.Text & "," & txtLot.Text & "," & desc & "," & txtMC.Text & ", , , ," & txtQuantity.Text)
                                    sw2.Close()
                                    Dim rcount As String = part.checkFifo(txtSerial.Text, txtPN.Text)
                                    If (rcount > 0) Then
                                        proceed = True
                                        If MessageBox.Show("There are older " & rcount & " items that you need issue!", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error) = Windows.Forms.DialogResult.OK Then
                                            reset()
                                        End If
                                    Else
                                        part.issue2(txtSerial.Text, txtPN.Text, Date.Parse(lblPDate.Text), loginForm.username, cmbLine.SelectedItem.ToString, cmbRev.Text.ToString, cbopetname.Text.ToString, txtOperator.Text)
                                        MessageBox.Show("Parts Successfully Issued.", "Success")
                                        reset()
                                        txtSerial.Focus()
                                    End If
                                End If
                            Else
                                ' On other lines the FIFO check and issue2 run only when
                                ' part.issue returns False. When it returns True, nothing more is
                                ' shown and the form is not reset here.
                                If Not part.issue(txtSerial.Text, txtPN.Text, Date.Parse(lblPDate.Text), loginForm.username, cmbLine.SelectedItem.ToString, cmbRev.Text.ToString, txtOperator.Text) Then
                                    Dim rcount As String = part.checkFifo(txtSerial.Text, txtPN.Text)
                                    If (rcount > 0) Then
                                        proceed = True
                                        If MessageBox.Show("There are older " & rcount & " items that you need issue!", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error) = Windows.Forms.DialogResult.OK Then
                                            reset()
                                        End If
                                    Else
                                        part.issue2(txtSerial.Text, txtPN.Text, Date.Parse(lblPDate.Text), loginForm.username, cmbLine.SelectedItem.ToString, cmbRev.Text.ToString, cbopetname.Text.ToString, txtOperator.Text)
                                        MessageBox.Show("Parts Successfully Issued.", "Success")
                                        reset()
                                        txtSerial.Focus()
                                    End If
                                End If
                            End If

                        End If
                        ' Cleared so the next attempt must pass the family check again.
                        pass = False
                    End If
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' INV, INV-PDN and INV-SMT items go straight back to WHS on any press. Otherwise the first
    ''' press enters edit mode and the second saves the chosen status with remarks in
    ''' line-rev-operator form.
    ''' </summary>
    Private Sub btnUpdate_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnUpdate.Click
        Dim part As New PartsRecords(txtSerial.Text)
        If part.Status = "INV" Or part.Status = "INV-PDN" Or part.Status = "INV-SMT" Then
            If part.updateStatus(txtSerial.Text, "WHS", cmbLine.Text & "-" & cmbRev.Text.ToString & "-" & txtOperator.Text) Then
                MessageBox.Show("Successfully Saved.", "Message", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            reset()
            Exit Sub
        End If

        If (isUpdate) Then
            part = New PartsRecords()
            ' Status LST needs a real remark. Empty text or "N/A" is refused and the form stays in
            ' edit mode.
            If (cmbStatus.SelectedItem = "LST") And (txtRemarks.Text = "N/A" Or txtRemarks.Text = "") Then
                MessageBox.Show("Please provide proper remarks.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Else
                ' SelectedItem on cmbLine must be set here. A line typed in but not chosen from
                ' the list makes ToString throw.
                If (part.updateStatus(txtSerial.Text, cmbStatus.SelectedItem, cmbLine.SelectedItem.ToString & "-" & cmbRev.Text.ToString & "-" & txtOperator.Text)) Then
                    MessageBox.Show("Successfully Saved.", "Message", MessageBoxButtons.OK, MessageBoxIcon.Information)
                End If
                reset()
            End If
        Else
            updatemode()
        End If
    End Sub

    ''' <summary>
    ''' Looks up the model family for the chosen revision and name, shows it in lblFam, then moves
    ''' the cursor to the operator box.
    ''' </summary>
    Private Sub cmbRev_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cmbRev.SelectedIndexChanged
        'modelDesc
        Dim connstring = mainForm.cnstr
        Dim cmod As New SqlConnection(connstring)
        Dim sqlmod As String = "SELECT * FROM model WHERE modelDesc1 like '%' + @pet + '%' and minRev like '%' + @rev + '%'"
        Dim cmdmod As New SqlCommand(sqlmod, cmod)
        cmdmod.Parameters.AddWithValue("@pet", cbopetname.Text.Trim)
        cmdmod.Parameters.AddWithValue("@rev", cmbRev.Text.Trim)
        Dim readermod As SqlDataReader
        Try
            cmod.Open()
            readermod = cmdmod.ExecuteReader
            readermod.Read()
            lblFam.Text = readermod.Item("modelFamily")
            cmod.Close()
        Catch ex As Exception
        Finally
            cmod.Close()
        End Try
        txtOperator.Focus()
    End Sub

    ''' <summary>
    ''' Loads the line's defaults through Mounting: revision, name, sequence label and expected part
    ''' numbers. It then looks up the family and highlights the scanned part in the sequence grid.
    ''' </summary>
    Private Sub cmbLine_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cmbLine.SelectedIndexChanged
        If cmbLine.Text <> Nothing Then
            dgPN.Rows.Clear()
            cmbRev.Text = New Mounting().getSettings(cmbLine.SelectedItem.ToString)
            cbopetname.Text = New Mounting().getSettings2(cmbLine.SelectedItem.ToString)
            getSeq.Text = New Mounting().getKseq(cmbLine.SelectedItem.ToString)
            Dim pn() As String = New Mounting().getSequencePN(cmbLine.SelectedItem.ToString)
            Try
                For i = 0 To pn.Length - 1
                    ' Empty entries from getSequencePN are skipped, so the grid holds only real
                    ' part numbers.
                    If pn(i) <> "" Then
                        dgPN.Rows.Add(pn(i))
                    End If
                Next
            Catch ex As Exception
            End Try
        End If
        Dim connstr = mainForm.cnstr
        Dim cnpet As New SqlConnection(connstr)
        Dim sqlpet As String = "SELECT * FROM model WHERE modelDesc1 like '%' + @pet + '%' and minRev like '%' + @rev + '%'"
        Dim cmdpet As New SqlCommand(sqlpet, cnpet)
        cmdpet.Parameters.AddWithValue("@pet", cbopetname.Text.Trim)
        cmdpet.Parameters.AddWithValue("@rev", cmbRev.Text.Trim)
        Dim readerpet As SqlDataReader
        Try
            cnpet.Open()
            readerpet = cmdpet.ExecuteReader
            readerpet.Read()
            lblFam.Text = readerpet.Item("modelFamily")
            readerpet.Close()
            cnpet.Close()
        Catch ex As Exception
        Finally
            cnpet.Close()
        End Try

        ' For paste, the part takes the line's family, so the family check in btnIssue_Click
        ' passes for whatever line is chosen.
        If txtPN.Text = "M705PCIS4000" Then
            txtFamily.Text = lblFam.Text
        End If

        updateDG()
    End Sub

    ''' <summary>
    ''' Finds the latest paste issue on the selected line, shows its DID, lot and issue time, and
    ''' shows a notice when 3 days have passed since that issue.
    ''' </summary>
    Private Sub getExpirationDate()
        Dim connstr = mainForm.cnstr
        Dim cn70 As New SqlConnection(connstr)
        Dim sqlstr70 = "SELECT * FROM PartsLog WHERE JalvivexPN = '" & "M705PCIS4000" & "' AND " & " line = @line AND Status  = 'Issued'" & " ORDER BY lastupdated DESC"
        Dim cmd70 = New SqlCommand(sqlstr70, cn70)
        cmd70.Parameters.AddWithValue("@line", cmbLine.Text)
        Dim reader70 As SqlDataReader
        Dim dateofissue As Date
        Try
            cn70.Open()
            reader70 = cmd70.ExecuteReader()
            reader70.Read()

            spdid.Text = reader70.Item("MaterialID")
            splotno.Text = reader70.Item("LotNo")
            lbldo.Text = reader70.Item("lastupdated")

            cn70.Close()
            dateofissue = lbldo.Text
            lbled.Text = dateofissue.AddDays(3)
            If (txtPN.Text = "M705PCIS4000" And lbled.Text <= Date.Now) Then
                NotificationForm.text = "EXPIRED SOLDER PASTE"
                NotificationForm.ShowDialog()

            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try
        cn70.Close()
    End Sub

    ''' <summary>
    ''' Colours the grid row that equals the scanned part number green and makes it the current
    ''' cell. Other rows with text turn white. Empty cells and the last row are left as they are.
    ''' </summary>
    Private Sub updateDG()
        Dim i As Integer = 0
        Do While i < dgPN.Rows.Count - 1
            If dgPN.Rows(i).Cells(0).Value <> "" Then
                If dgPN.Rows(i).Cells(0).Value = txtPN.Text Then
                    dgPN.Rows(i).Cells(0).Style.BackColor = Color.Green
                    dgPN.CurrentCell = dgPN.Item(0, i)
                Else
                    dgPN.Rows(i).Cells(0).Style.BackColor = Color.White
                End If
            End If
            i += 1
        Loop
    End Sub
End Class
