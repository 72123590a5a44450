Public Class issuanceFormMobile
    ''' <summary>
    ''' updatemode sets this to True and reset sets it back to False. btnUpdate_Click reads it to
    ''' decide whether a click enters edit mode or saves the chosen status.
    ''' </summary>
    Dim isUpdate = False
    Dim family As String
    ''' <summary>
    ''' The model family check in btnIssue_Click sets this value, and the threshold step reads it
    ''' later in the same click. It is cleared only after a threshold pass, so in any other case it
    ''' keeps its value into the next click.
    ''' </summary>
    Dim pass As Boolean = False
    Dim proceed As Boolean = False
    Dim conn As SqlClient.SqlConnection
    Dim cmd As SqlClient.SqlCommand
    Dim reader As SqlClient.SqlDataReader
    Dim conn2 As SqlClient.SqlConnection
    Dim cmd2 As SqlClient.SqlCommand
    Dim reader2 As SqlClient.SqlDataReader

    ''' <summary>
    ''' Acts only on Enter. It shortens the serial if needed, loads the record into the controls,
    ''' and decides whether to hold a paste item. It then enables the controls and narrows them by
    ''' status.
    ''' </summary>
    Private Sub txtSerial_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtSerial.KeyPress

        ' Becomes True only when a paste expiry time has already passed. A failed or empty log
        ' query leaves it False, so the item is not held.
        Dim hold As Boolean = False
        ' Enter arrives as character code 13, which equals the value of Keys.Enter, so this
        ' integer comparison works without converting the key.
        If Asc(e.KeyChar) = Keys.Enter Then

            If txtSerial.Text.StartsWith("LA") = False Then
                ' Serials that do not start with "LA" are cut to their first 10 characters before
                ' the lookup. A shorter serial is looked up as it is.
                txtSerial.Text = txtSerial.Text.Substring(0, Math.Min(10, txtSerial.Text.Length))
            End If

            ' When Exist is False nothing more runs, so the controls keep whatever the previous
            ' scan put in them.
            Dim obj As New PartsRecords(txtSerial.Text)

            If obj.Exist Then
                ' btnIssue_Click reads back txtPN, txtDesc, txtMC, txtFamily, txtSerial and
                ' lblPDate, so its checks use the values loaded here unless the user edits them.
                txtPN.Text = obj.JalvivexPN
                txtDesc.Text = obj.Description
                txtLot.Text = obj.LotNo
                txtBox.Text = obj.Rack
                txtQuantity.Text = obj.Quantity
                SupplierTextBox.Text = obj.SupplierPN
                lblStatus.Text = obj.Status
                lblMFGDate.Text = obj.MFGDate
                lblRCVDate.Text = obj.RCVDate
                lblPDate.Text = obj.PrintedDate
                lblBy.Text = obj.PrintedBy

                txtFamily.Text = obj.Family
                txtMC.Text = obj.MakerCode
                ' cbopetname later filters the model query in btnIssue_Click and is passed to
                ' issue2 as the model name.
                cbopetname.Text = obj.modelCode

                ' For solder paste not at SMT, the earliest "Issued" log row for this material sets
                ' the expiry, three days after that row's last update. For example, an issue
                ' logged at 08:00 expires at 08:00 three days later. If no row exists, Read finds
                ' nothing, the Item access throws, and the empty Catch leaves hold False. Paste at
                ' SMT goes to the next branch, two days after its earliest "Mounted" row.
                If Me.txtPN.Text = "M705PCIS4000" And Me.lblStatus.Text <> "SMT" Then
                    Dim constr As String = mainForm.cnstr
                    Dim conn As New SqlClient.SqlConnection(constr)
                    Dim sql As String = "SELECT * FROM PartsLog WHERE MaterialID = @MaterialID and Status = 'Issued' order by lastupdated asc"
                    Dim cmd As New SqlClient.SqlCommand(sql, conn)
                    cmd.Parameters.AddWithValue("@MaterialID", txtSerial.Text)
                    Try
                        conn.Open()
                        Dim reader As SqlClient.SqlDataReader = cmd.ExecuteReader()
                        reader.Read()
                        Dim dateTime2 As DateTime
                        spdid.Text = reader.Item("MaterialID")
                        splotno.Text = reader.Item("LotNo")
                        lbldo.Text = reader.Item("lastupdated")
                        conn.Close()
                        ' The timestamp is converted to label text and then back through CDate, so
                        ' both conversions use the current culture's date format.
                        dateTime2 = CDate(lbldo.Text)
                        lbled.Text = dateTime2.AddDays(3)

                        ' An expiry equal to the current time already counts as expired. For
                        ' example, an expiry at 10:00 that is checked at 10:00 sets hold.
                        If CDate(lbled.Text) <= Date.Now Then
                            hold = True
                            NotificationForm.text = "72 HOURS EXPIRED SOLDER PASTE"
                            NotificationForm.ShowDialog()
                            ' When hold is set, enable() is not called, so Reset is the only
                            ' button this path turns on.
                            btnReset.Enabled = True
                        Else
                            hold = False
                        End If
                    Catch ex As Exception

                    End Try
                    ' This second Close covers the case where an exception skipped the Close
                    ' inside the Try.
                    conn.Close()

                ElseIf Me.txtPN.Text = "M705PCIS4000" And Me.lblStatus.Text = "SMT" Then
                    Dim constr As String = mainForm.cnstr
                    Dim conn As New SqlClient.SqlConnection(constr)
                    Dim sql As String = "SELECT * FROM PartsLog WHERE MaterialID = @MaterialID and Status = 'Mounted' order by lastupdated asc"
                    Dim cmd As New SqlClient.SqlCommand(sql, conn)
                    cmd.Parameters.AddWithValue("@MaterialID", txtSerial.Text)
                    Try
                        conn.Open()
                        Dim reader As SqlClient.SqlDataReader = cmd.ExecuteReader()
                        reader.Read()
                        Dim dateTime2 As DateTime
                        spdid.Text = reader.Item("MaterialID")
                        splotno.Text = reader.Item("LotNo")
                        lbldo.Text = reader.Item("lastupdated")
                        conn.Close()
                        dateTime2 = CDate(lbldo.Text)
                        ' This branch uses two days where the other uses three. A Mounted row
                        ' updated at 14:00 therefore expires at 14:00 two days later.
                        lbled.Text = dateTime2.AddDays(2)

                        If CDate(lbled.Text) <= Date.Now Then
                            hold = True
                            NotificationForm.text = "48 HOURS EXPIRED SOLDER PASTE"
                            NotificationForm.ShowDialog()
                            btnReset.Enabled = True
                        Else
                            hold = False
                        End If
                    Catch ex As Exception

                    End Try
                    conn.Close()
                Else
                    ' Items with any other part number are never held.
                    hold = False
                End If

                If hold = False Then
                    Dim Details() As String = obj.Remarks.Split("-")
                    cmbStatus.SelectedItem = obj.Status
                    ' enable turns every action button on, and the status checks that follow turn
                    ' some of them off again.
                    enable(obj)

                    If Details.Length = 3 Then
                        cmbLine.Text = Details(0)
                        cmbRev.Text = Details(1)
                        txtOperator.Text = Details(2)
                    End If

                    ' Any status other than these five turns off Issue, and non-administrators
                    ' also lose Update. A status of "RTN", for example, takes this branch.
                    If obj.Status <> "WHS" And obj.Status <> "SMT" And obj.Status <> "INV" And obj.Status <> "INV-PDN" And obj.Status <> "INV-SMT" Then
                        btnIssue.Enabled = False
                        If (loginForm.userType <> "Administrator") And (loginForm.userType <> "Super Administrator") Then
                            btnUpdate.Enabled = False
                        End If
                    ElseIf obj.Status = "RTN" Or obj.Status = "SCR" Then
                        btnIssue.Enabled = False
                    End If

                    ' An empty remark is shown as "N/A". btnUpdate_Click treats "N/A" the same as
                    ' an empty remark when the status is LST.
                    If obj.Remarks <> "" Then
                        txtRemarks.Text = obj.Remarks
                    Else
                        txtRemarks.Text = "N/A"
                    End If

                Else
                    ' This branch is reached only when hold is True, after the expiry notification
                    ' has been shown.
                    MessageBox.Show("Item not found.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                End If

            End If

        End If
    End Sub

    ''' <summary>
    ''' Turns on Issue, Reset, Update, the line choice and operator entry. Callers narrow these
    ''' afterwards according to the record's status.
    ''' </summary>
    Public Sub enable(ByVal parts As PartsRecords)
        btnIssue.Enabled = True
        btnReset.Enabled = True
        btnUpdate.Enabled = True
        cmbLine.Enabled = True
        txtOperator.ReadOnly = False
    End Sub

    ''' <summary>
    ''' Returns the form to its pre-scan state. Clearing isUpdate and restoring the "Update" caption
    ''' makes the next Update click enter edit mode again.
    ''' </summary>
    Public Sub reset()
        txtSerial.Text = Nothing
        txtPN.Text = Nothing
        txtDesc.Text = Nothing
        txtLot.Text = Nothing
        txtBox.Text = Nothing
        txtQuantity.Text = Nothing
        SupplierTextBox.Text = Nothing
        txtRemarks.ReadOnly = True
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
        cmbRev.Enabled = False
        lblOperator.Visible = True
        txtOperator.Visible = True
        txtOperator.Text = Nothing
        txtOperator.ReadOnly = True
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
        ' Clearing dgPN removes the allowed part list, so the line must be chosen again before
        ' btnIssue_Click can find any match.
        dgPN.Rows.Clear()
        spdid.Text = Nothing
        splotno.Text = Nothing
        lbldo.Text = Nothing
        lbled.Text = Nothing
    End Sub

    ''' <summary>
    ''' Lets the status and remarks be edited and disables Issue, so the next Update click, now
    ''' captioned "Save", saves the change.
    ''' </summary>
    Public Sub updatemode()
        txtRemarks.ReadOnly = False
        cmbStatus.Enabled = True
        btnUpdate.Text = "Save"
        btnIssue.Enabled = False
        isUpdate = True
    End Sub

    Private Sub issuanceFormMobile_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        MdiParent = mainForm
        Control.CheckForIllegalCrossThreadCalls = False

        Dim obj As New PartsRecords
        ' cmbRev is filled once at load. reset clears only its text, so the list items stay.
        For Each record As String In obj.getAllModel
            cmbRev.Items.Add(record)
        Next
        btnUpdate.Visible = True
        txtSerial.Focus()

    End Sub

    Private Sub btnReset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReset.Click
        reset()
        txtSerial.Focus()
    End Sub

    ''' <summary>
    ''' Returns True when the makerCode table has a row for the current txtPN whose description
    ''' contains txtDesc. The mc argument does not enter the query. If the query fails, it shows the
    ''' error and returns False.
    ''' </summary>
    Private Function checkMC(ByVal mc)
        Dim exist As Boolean = False
        Dim constr As String = mainForm.cnstr
        Dim conn As New SqlClient.SqlConnection(constr)
        ' The wildcards on both sides make this a substring match. For example, the description
        ' "SOC" matches a stored "SOC CHIP".
        Dim sql As String = "SELECT * From makerCode where Jalvivex_PN = @PN and Description like '%' + @Desc + '%'"
        Dim cmd As New SqlClient.SqlCommand(sql, conn)
        cmd.Parameters.AddWithValue("@PN", txtPN.Text)
        cmd.Parameters.AddWithValue("@Desc", txtDesc.Text)
        Try
            conn.Open()
            Dim reader As SqlClient.SqlDataReader = cmd.ExecuteReader()
            If reader.HasRows Then
                reader.Read()
                exist = True
            Else
                exist = False
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
        conn.Close()
        Return exist
    End Function

    ''' <summary>
    ''' Runs the issue checks in order: refused maker codes, the dgPN allow list, model family,
    ''' daily threshold, a re-typed part number and an optional maker code prompt. It then records
    ''' the issue and resets the form when it succeeds.
    ''' </summary>
    Private Sub btnIssue_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnIssue.Click
        ' Each of these six part and description pairs is refused when the maker code is "NA".
        ' Trim on the description lets trailing spaces still match.
        If txtPN.Text = "A3GDM4600031470" And Trim(txtDesc.Text) = "SOC" And txtMC.Text = "NA" Then
            MsgBox("Invalid maker code!")
            Exit Sub
        End If
        If txtPN.Text = "A3GDM4600031630" And Trim(txtDesc.Text) = "1G(8MX16X8BANKS)BIT SDRAM" And txtMC.Text = "NA" Then
            MsgBox("Invalid maker code!")
            Exit Sub
        End If
        If txtPN.Text = "A3GDM4600031780" And Trim(txtDesc.Text) = "8MBIT FLASH MEMORY" And txtMC.Text = "NA" Then
            MsgBox("Invalid maker code!")
            Exit Sub
        End If
        If txtPN.Text = "A3GDM4600037620" And Trim(txtDesc.Text) = "MOTOR DRIVER" And txtMC.Text = "NA" Then
            MsgBox("Invalid maker code!")
            Exit Sub
        End If
        If txtPN.Text = "A3GDM4600032380" And Trim(txtDesc.Text) = "8M(1024KX8)BIT FLASH MEMORY" And txtMC.Text = "NA" Then
            MsgBox("Invalid maker code!")
            Exit Sub
        End If
        If txtPN.Text = "A3GDM1000004020" And Trim(txtDesc.Text) = "CHIP CRYSTAL RESONATOR" And txtMC.Text = "NA" Then
            MsgBox("Invalid maker code!")
            Exit Sub
        End If

        Dim i As Integer = 0
        Dim allowed As Boolean = False

        ' The loop checks rows 0 to Count-2, leaving out the last row. With three rows only rows 0
        ' and 1 are compared. With one row or none the loop never runs, allowed stays False, and
        ' the click does nothing visible.
        Do While i < dgPN.Rows.Count - 1
            If cmbLine.SelectedItem.ToString = "7" Or cmbLine.SelectedItem.ToString = "9" Then
                allowed = True
            Else
                If dgPN.Rows(i).Cells(0).Value = txtPN.Text Then
                    allowed = True
                    Exit Do
                Else
                    allowed = False
                End If
            End If
            i = i + 1

        Loop

        If allowed = True Then
            Dim constr As String = mainForm.cnstr
            Dim conn As New SqlClient.SqlConnection(constr)
            ' The first model row whose minRev contains the revision and whose modelDesc1 contains
            ' the model name gives the family that txtFamily must equal.
            Dim sql As String = "SELECT * FROM model WHERE minRev like '%' + @Rev + '%' AND modelDesc1 like '%' + @Desc + '%'"
            Dim cmd As New SqlClient.SqlCommand(sql, conn)
            cmd.Parameters.AddWithValue("@Rev", cmbRev.Text.Trim)
            cmd.Parameters.AddWithValue("@Desc", cbopetname.Text.Trim)
            Try
                conn.Open()
                Dim reader As SqlClient.SqlDataReader = cmd.ExecuteReader()
                reader.Read()
                lblFam.Text = reader.Item("modelFamily")
                conn.Close()

                If txtFamily.Text = lblFam.Text Then
                    pass = True
                Else
                    MessageBox.Show("DID is not for: " + lblFam.Text, "Error!")
                    pass = False
                End If
            Catch ex As Exception
                MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Finally
                conn.Close()
            End Try

            ' The record is reloaded from the serial, so the Remarks set below apply to this fresh
            ' instance.
            Dim obj As New PartsRecords(txtSerial.Text)

            Dim toshPN As String
            Dim getpn As String
            Dim hitpn As Boolean = False
            Dim hitmc As Boolean = False
            Dim getMC As String
            Dim makerCode As New makerCode

            If pass = True Then
                ' Remarks take the form line-revision-operator, for example "9-R2-OP1".
                obj.Remarks = cmbLine.SelectedItem.ToString + "-" + cmbRev.Text.ToString + "-" + txtOperator.Text
                If obj.checkThreshold(txtPN.Text, (cmbLine.SelectedItem.ToString)) Then
                    ' The prompt repeats until the normalised entry equals the record's expected
                    ' part number. A blank or cancelled prompt returns "" and leaves the loop at
                    ' once. Each match sets exactly one flag: hitmc when checkMC finds a maker
                    ' code row for this part, and hitpn otherwise.
                    Do
                        toshPN = InputBox("Enter part number : ", "Message")
                        If toshPN = "" Then Exit Do
                        ' Text containing GDM, G5B or G5D is cut to the 12 characters starting at
                        ' that marker. Other text keeps its first 12 characters. For example,
                        ' "12GDM123456789XYZ" becomes "GDM123456789". Fewer than 12 characters
                        ' from a marker onward makes Substring throw.
                        If toshPN.Contains("GDM") Then
                            toshPN = Trim(toshPN).Substring(Trim(toshPN).IndexOf("GDM"), 12)
                            ' Because toshPN now starts with the marker, IndexOf returns 0 and
                            ' this second cut gives the same 12 characters. For example,
                            ' "GDM123456789" is compared unchanged.
                            If Trim(toshPN).Substring(Trim(toshPN).IndexOf("GDM"), 12) = Trim(obj.SolvimexPN) Then
                                If checkMC(obj.SolvimexPN) = True Then
                                    hitmc = True
                                Else
                                    hitpn = True
                                End If
                            Else
                                NotificationForm.text = "Part Number Mismatch"
                                NotificationForm.ShowDialog()
                            End If
                        ElseIf toshPN.Contains("G5B") Then
                            toshPN = Trim(toshPN).Substring(Trim(toshPN).IndexOf("G5B"), 12)
                            If Trim(toshPN).Substring(Trim(toshPN).IndexOf("G5B"), 12) = Trim(obj.SolvimexPN) Then
                                If checkMC(obj.SolvimexPN) = True Then
                                    hitmc = True
                                Else
                                    hitpn = True
                                End If
                            Else
                                NotificationForm.text = "Part Number Mismatch"
                                NotificationForm.ShowDialog()
                            End If
                        ElseIf toshPN.Contains("G5D") Then
                            toshPN = Trim(toshPN).Substring(Trim(toshPN).IndexOf("G5D"), 12)
                            If Trim(toshPN).Substring(Trim(toshPN).IndexOf("G5D"), 12) = Trim(obj.SolvimexPN) Then
                                If checkMC(obj.SolvimexPN) = True Then
                                    hitmc = True
                                Else
                                    hitpn = True
                                End If
                            Else
                                NotificationForm.text = "Part Number Mismatch"
                                NotificationForm.ShowDialog()
                            End If
                        Else
                            ' Text shorter than 12 characters is kept whole. For example, "ABC" is
                            ' compared as "ABC".
                            toshPN = Trim(toshPN).Substring(0, Math.Min(12, Trim(toshPN).Length))
                            If Trim(toshPN) = Trim(obj.SolvimexPN) Then
                                If checkMC(obj.SolvimexPN) = True Then
                                    hitmc = True
                                Else
                                    hitpn = True
                                End If
                            Else
                                NotificationForm.text = "Part Number Mismatch"
                                NotificationForm.ShowDialog()
                            End If
                        End If

                    Loop Until toshPN = Trim(obj.SolvimexPN) Or toshPN = ""

                    ' For parts listed in makerCode, the operator must also enter a maker code.
                    ' This value is accepted only when getmakercode maps it to the record's
                    ' MakerCode. A mismatch resets the form, and with hitpn still False nothing is
                    ' issued.
                    If hitmc = True Then
                        getMC = InputBox("Enter maker code : ", "Message")
                        getpn = makerCode.getmakercode(txtPN.Text, getMC).ToString
                        If makerCode.getmakercode(txtPN.Text, getMC).ToString = Trim(obj.MakerCode) Then
                            hitpn = True
                        Else
                            NotificationForm.text = "Maker Code Mismatch"
                            NotificationForm.ShowDialog()
                            reset()
                            txtSerial.Focus()
                        End If
                    End If

                    If hitpn = True Then
                        If cmbLine.SelectedItem.ToString = "7" Or cmbLine.SelectedItem.ToString = "9" Then
                            ' A part number starting with M or G is written in full. Any other
                            ' part number is written as characters 2 to 13, so "A3GDM4600031470"
                            ' becomes "GDM460003147". A part number shorter than 14 characters
                            ' makes that indexing throw.
                            Dim a() As Char = txtPN.Text
                            If a(0) = "M" Or a(0) = "G" Then
                                Dim desc, str As String
                                desc = txtDesc.Text
                                desc = desc.Trim
                                ' The folder setting is joined directly to the serial, so it must
                                ' end with a path separator.
                                str = My.Settings.MaterialIDFolder + txtSerial.Text + ".csv"
                                ' Passing False overwrites any file for this serial. ASCII
                                ' encoding writes any non-ASCII character as "?".
                                Dim objWriter As System.IO.StreamWriter = My.Computer.FileSystem.OpenTextFileWriter(str, False, System.Text.Encoding.ASCII)
                                ' The line holds serial, part number, supplier part, lot,
                                ' description, maker code, three single-space fields and quantity.
                                ' Nothing is quoted, so a comma inside any value adds a column.
                                objWriter.WriteLine(txtSerial.Text + "," + txtPN.Text + "," + SupplierTextBox.Text + "," + txtLot.Text + "," + desc + "," + txtMC.Text + ", , , ," + txtQuantity.Text)
                                objWriter.Close()

                                ' The same line is written again to the shared folder setting.
                                str = My.Settings.SharedMaterialIDFolder + txtSerial.Text + ".csv"
                                Dim objWriter2 As System.IO.StreamWriter = My.Computer.FileSystem.OpenTextFileWriter(str, False, System.Text.Encoding.ASCII)
                                objWriter2.WriteLine(txtSerial.Text + "," + txtPN.Text + "," + SupplierTextBox.Text + "," + txtLot.Text + "," + desc + "," + txtMC.Text + ", , , ," + txtQuantity.Text)
                                objWriter2.Close()

                                obj.issue2(txtSerial.Text, txtPN.Text, Date.Parse(lblPDate.Text), loginForm.username, cmbLine.SelectedItem.ToString, cmbRev.Text.ToString(), cbopetname.Text.ToString(), txtOperator.Text)
                            Else
                                Dim shortPN, desc As String
                                shortPN = a(2) + a(3) + a(4) + a(5) + a(6) + a(7) + a(8) + a(9) + a(10) + a(11) + a(12) + a(13)
                                desc = txtDesc.Text
                                desc = desc.Trim

                                Dim str As String
                                str = My.Settings.MaterialIDFolder + txtSerial.Text + ".csv"
                                Dim objWriter As System.IO.StreamWriter = My.Computer.FileSystem.OpenTextFileWriter(str, False, System.Text.Encoding.ASCII)
                                objWriter.WriteLine(txtSerial.Text + "," + shortPN + "," + SupplierTextBox.Text + "," + txtLot.Text + "," + desc + "," + txtMC.Text + ", , , ," + txtQuantity.Text)
                                objWriter.Close()

                                str = My.Settings.SharedMaterialIDFolder + txtSerial.Text + ".csv"
                                Dim objWriter2 As System.IO.StreamWriter = My.Computer.FileSystem.OpenTextFileWriter(str, False, System.Text.Encoding.ASCII)
                                objWriter2.WriteLine(txtSerial.Text + "," + shortPN + "," + SupplierTextBox.Text + "," + txtLot.Text + "," + desc + "," + txtMC.Text + ", , , ," + txtQuantity.Text)
                                objWriter2.Close()

                                obj.issue2(txtSerial.Text, txtPN.Text, Date.Parse(lblPDate.Text), loginForm.username, cmbLine.SelectedItem.ToString, cmbRev.Text.ToString(), cbopetname.Text.ToString(), txtOperator.Text)
                            End If
                        End If

                        If Not obj.issue(txtSerial.Text, txtPN.Text, Date.Parse(lblPDate.Text), loginForm.username, cmbLine.SelectedItem.ToString, cmbRev.Text.ToString(), txtOperator.Text) Then
                            Dim olderCount As String
                            olderCount = obj.checkFifo(txtSerial.Text, txtPN.Text, txtFamily.Text)
                            ' olderCount is a string compared with a number, so "2" counts as
                            ' greater than 0, and text that is not a number throws.
                            If olderCount > 0 Then
                                proceed = True
                                ' Choosing Yes opens fifoverify without a modal wait. Neither
                                ' answer calls issue2 or resets the form here.
                                If MessageBox.Show("There are older " + olderCount + " items are you sure you want to continue?", "Error", MessageBoxButtons.YesNo, MessageBoxIcon.Error) = DialogResult.Yes Then
                                    fifoverify.Show()
                                End If
                            Else
                                ' With no older items, issue2 records the issue, then the form is
                                ' reset for the next scan.
                                obj.issue2(txtSerial.Text, txtPN.Text, Date.Parse(lblPDate.Text), loginForm.username, cmbLine.SelectedItem.ToString, cmbRev.Text.ToString(), cbopetname.Text.ToString(), txtOperator.Text)
                                MessageBox.Show("Parts Successfully Issued.", "Success")
                                reset()
                                txtSerial.Focus()
                            End If
                        Else
                            MessageBox.Show("Parts Successfully Issued.", "Success")
                            reset()
                            txtSerial.Focus()
                        End If
                    End If
                    ' Cleared only on this path. A threshold failure leaves pass as it was.
                    pass = False
                Else
                    MessageBox.Show("This part number is exceeding the allowed threshold per day or not exist on threshold maintenance. Please try again.")
                    reset()
                    txtSerial.Focus()
                End If

            Else
                ' This is shown when the family check failed or did not set pass, in addition to
                ' any message that check already gave.
                MessageBox.Show("MaterialID is not for: " + cmbRev.Text, "Error!")
            End If

        End If
    End Sub


    ''' <summary>
    ''' Items with an INV status move to WHS in a single click, whatever isUpdate holds. For other
    ''' statuses the first click enters edit mode and the second saves the chosen status.
    ''' </summary>
    Private Sub btnUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUpdate.Click
        Dim obj As New PartsRecords(txtSerial.Text)
        ' The status is read from a freshly loaded record, not from lblStatus.
        If obj.Status = "INV" Or obj.Status = "INV-PDN" Or obj.Status = "INV-SMT" Then
            ' The saved remark has four parts: line, revision, model name and operator.
            If obj.updateStatus(txtSerial.Text, "WHS", cmbLine.Text + "-" + cmbRev.Text.ToString + "-" + cbopetname.Text.ToString + "-" + txtOperator.Text) Then
                MessageBox.Show("Successfully Saved.", "Message", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' The form resets after the attempt, whether or not updateStatus reported success.
            reset()
        Else
            If isUpdate Then
                ' An empty record is enough here, because updateStatus receives the serial as an
                ' argument.
                obj = New PartsRecords
                ' txtRemarks is checked only for LST. The remark actually saved is built from
                ' line, revision, model name and operator, not from txtRemarks.
                If cmbStatus.SelectedItem = "LST" And (txtRemarks.Text = "N/A" Or txtRemarks.Text = "") Then
                    MessageBox.Show("Please provide proper remarks.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Else
                    If obj.updateStatus(txtSerial.Text, cmbStatus.SelectedItem, cmbLine.SelectedItem.ToString + "-" + cmbRev.Text.ToString + "-" + cbopetname.Text.ToString + "-" + txtOperator.Text) Then
                        MessageBox.Show("Successfully Saved.", "Message", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    End If
                    reset()
                End If
            Else
                updatemode()
            End If
        End If

    End Sub

    ''' <summary>
    ''' Sets lblFam from the first model whose minRev contains the chosen revision, then moves focus
    ''' to the operator box. An empty revision matches every row, so the first row is used.
    ''' </summary>
    Private Sub cmbRev_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbRev.SelectedIndexChanged
        Dim constr As String = mainForm.cnstr
        Dim conn As New SqlClient.SqlConnection(constr)
        Dim sql As String = "SELECT * FROM model WHERE minRev like '%' + @Rev + '%'"
        Dim cmd As New SqlClient.SqlCommand(sql, conn)
        cmd.Parameters.AddWithValue("@Rev", cmbRev.Text)
        Try
            conn.Open()
            Dim reader As SqlClient.SqlDataReader = cmd.ExecuteReader()
            reader.Read()
            lblFam.Text = reader.Item("modelFamily")
            conn.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            conn.Close()
        End Try
        txtOperator.Focus()

    End Sub

    ''' <summary>
    ''' Loads the line's revision, model name, sequence and allowed part numbers, resolves the
    ''' family from the revision, and highlights the current part in dgPN.
    ''' </summary>
    Private Sub cmbLine_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbLine.SelectedIndexChanged

        ' VB treats Nothing as an empty string here, so an empty line skips the loading, but the
        ' family query below still runs.
        If cmbLine.Text <> Nothing Then
            dgPN.Rows.Clear()
            cmbRev.Text = New Mounting().getSettings(cmbLine.SelectedItem.ToString)
            cbopetname.Text = New Mounting().getSettings2(cmbLine.SelectedItem.ToString)
            getSeq.Text = New Mounting().getKseq(cmbLine.SelectedItem.ToString)

            ' Blank entries are skipped. If the array is Nothing, its Length throws, the empty
            ' Catch swallows the error, and dgPN stays empty.
            Dim str() As String = New Mounting().getSequencePN(cmbLine.SelectedItem.ToString)

            Try
                For n As Integer = 0 To str.Length - 1
                    If str(n) <> "" Then
                        dgPN.Rows.Add(str(n))
                    End If
                Next
            Catch ex As Exception

            End Try

        End If

        Dim constr As String = mainForm.cnstr
        Dim conn As New SqlClient.SqlConnection(constr)
        Dim sql As String = "SELECT * FROM model WHERE minRev like '%' + @Rev + '%'"
        Dim cmd As New SqlClient.SqlCommand(sql, conn)
        cmd.Parameters.AddWithValue("@Rev", cmbRev.Text)
        Try
            conn.Open()
            Dim reader As SqlClient.SqlDataReader = cmd.ExecuteReader()
            reader.Read()
            lblFam.Text = reader.Item("modelFamily")
            conn.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            conn.Close()
        End Try

        ' For paste, the record's family is replaced by the line's family, so the family check in
        ' btnIssue_Click compares against this line's model.
        If txtPN.Text = "M705PCIS4000" Then
            txtFamily.Text = lblFam.Text
        End If
        updateDG()
    End Sub

    ''' <summary>
    ''' Looks up the newest Issued paste row for the chosen line and shows its expiry, three days
    ''' after that row's last update. Any failure, such as no matching row, is swallowed silently.
    ''' </summary>
    Private Sub getExpirationDate()
        Dim constr As String = mainForm.cnstr
        Dim conn As New SqlClient.SqlConnection(constr)
        Dim sql As String = "SELECT * FROM PartsLog WHERE JalvivexPN = 'M705PCIS4000' AND  line = @Line AND Status  = 'Issued' ORDER BY lastupdated DESC"
        Dim cmd As New SqlClient.SqlCommand(sql, conn)
        cmd.Parameters.AddWithValue("@Line", cmbLine.Text)
        Dim dateTime2 As DateTime
        Try
            conn.Open()
            Dim reader As SqlClient.SqlDataReader = cmd.ExecuteReader()
            reader.Read()
            spdid.Text = reader.Item("MaterialID")
            splotno.Text = reader.Item("LotNo")
            lbldo.Text = reader.Item("lastupdated")
            conn.Close()
            dateTime2 = CDate(lbldo.Text)
            lbled.Text = dateTime2.AddDays(3)

            If txtPN.Text = "M705PCIS4000" And CDate(lbled.Text) <= Date.Now Then
                NotificationForm.text = "EXPIRED SOLDER PASTE"
                NotificationForm.ShowDialog()
            End If
        Catch ex As Exception

        End Try
        conn.Close()
    End Sub

    ''' <summary>
    ''' Colours green each row matching txtPN and colours other non-blank rows white, leaving out
    ''' the last row as the issue loop does. Blank cells keep their colour.
    ''' </summary>
    Private Sub updateDG()
        Dim i As Integer = 0
        Do While i < dgPN.Rows.Count - 1
            If dgPN.Rows(i).Cells(0).Value <> "" Then
                If dgPN.Rows(i).Cells(0).Value = txtPN.Text Then
                    dgPN.Rows(i).Cells(0).Style.BackColor = Color.Green
                    ' When several rows match, the last one becomes the current cell.
                    dgPN.CurrentCell = dgPN(0, i)
                Else
                    dgPN.Rows(i).Cells(0).Style.BackColor = Color.White
                End If
            End If
            i = i + 1
        Loop
    End Sub

End Class
