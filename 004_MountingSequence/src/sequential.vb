' Checks scanned material IDs against the ordered part-number list of a chosen line, marking
' accepted rows green in the grid. Every accepted or rejected scan is logged to KSEQ_HISTORY. A
' rejected scan, or an hour change before completion, sends the single character "B" to the line's
' relay serial port. Choosing a line in cmbLine loads the grid, resets the counters and sets up
' SerialPort1. Each Enter in txtDID either processes one scan or, once filledRows reaches the
' grid's row count minus one, runs btnComplete and sets complete. Timer1 reads the server clock on
' every tick and uses complete to decide what happens on the hour.
Imports System.Data.SqlClient
Imports System.IO.Ports
Imports System.Text


Public Class sequential
    ''' <summary>
    ''' Number of grid rows accepted since the last line selection; the Enter handler compares it
    ''' with dgPN.Rows.Count - 1 to decide when to run completion.
    ''' </summary>
    Private filledRows As Integer = 0
    Public count2 As Integer = 0
    ''' <summary>
    ''' Set only after completion has been triggered from a scan; Timer1_Tick reads it at the top of
    ''' each hour.
    ''' </summary>
    Private complete As Boolean = False
    ''' <summary>
    ''' Relay port name read from RelayCom for the selected line and mirrored in ComTextBox.
    ''' </summary>
    Private ComPort As String = ""

    Private Sub sequential_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Opens as a child window of mainForm.
        Me.MdiParent = mainForm
        ' Turns off the cross-thread access check for this form's controls.
        CheckForIllegalCrossThreadCalls = False
        dgPN.Rows.Clear()
        dgPN.DefaultCellStyle.Font = New Font("Arial", 18, FontStyle.Bold, GraphicsUnit.Point)
        txtDID.Focus()
        ' One style object is shared by the three column headers, so changing it changes all
        ' three.
        Dim dataGridViewCellStyle As DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        dataGridViewCellStyle.Font = New Font("Arial", 18, FontStyle.Bold, GraphicsUnit.Point)
        dgPN.Columns(0).HeaderCell.Style = dataGridViewCellStyle
        dgPN.Columns(1).HeaderCell.Style = dataGridViewCellStyle
        dgPN.Columns(2).HeaderCell.Style = dataGridViewCellStyle
        ' Server-time polling starts as soon as the form loads, before any line is chosen.
        Timer1.Start()
    End Sub

    Private Sub cmbLine_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbLine.SelectedIndexChanged
        ' Grid and counters are reset only when a line is actually selected; the relay lookup and
        ' port setup below run regardless.
        If cmbLine.Text <> vbNullString Then
            dgPN.Rows.Clear()
            filledRows = 0
            complete = False
            ' Revision and sequence labels and the part list are all read through Mounting for the
            ' selected line.
            lblrev.Text = New Mounting().getSettings(cmbLine.SelectedItem.ToString)
            getSeq.Text = New Mounting().getKseq(cmbLine.SelectedItem.ToString)

            Dim partNumbers() As String = New Mounting().getSequencePN(cmbLine.SelectedItem.ToString)
            ' Any exception while filling the grid, including a missing part list, is swallowed
            ' and leaves the grid as it was cleared.
            Try
                ' Empty entries are skipped, but the array index is kept as the sequence number.
                ' For example, {"A", "", "C"} gives rows with sequences 0 and 2. Only the first
                ' grid row is exempt from the previous-row check.
                For i As Integer = 0 To partNumbers.Length - 1
                    If partNumbers(i) <> "" Then
                        ' Cells are part number, material ID (empty until scanned) and the integer
                        ' sequence index that the scan checks compare against "0".
                        dgPN.Rows.Add(partNumbers(i), "", i)
                    End If
                Next

            Catch ex As Exception

            End Try

        End If

        ' Looks up the relay COM port for the line; when no RelayCom row exists, ComTextBox keeps
        ' whatever port it showed before.
        Dim conString As String = mainForm.cnstr
        Dim conn As SqlConnection = New SqlConnection(conString)
        Try
            conn.Open()

            Dim sql As String
            sql = "SELECT * FROM [dbo].[RelayCom] WHERE LineId = @LineId"

            Dim cmd As SqlCommand = New SqlCommand(sql, conn)
            cmd.Parameters.AddWithValue("@LineId", cmbLine.Text)
            Dim dr As SqlDataReader
            dr = cmd.ExecuteReader
            dr.Close()
            dr = cmd.ExecuteReader
            If dr.HasRows Then
                dr.Read()
                ComPort = CStr(dr("ComPort"))
                ComTextBox.Text = ComPort
            End If
            dr.Close()
            conn.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            conn.Close()
        End Try
        ' The port is closed first because SerialPort rejects a PortName change while open.
        ' Settings are 9600 baud, 8 data bits, no parity, one stop bit, no handshake.
        SerialPort1.Close()
        SerialPort1.PortName = ComTextBox.Text
        SerialPort1.BaudRate = 9600
        SerialPort1.DataBits = 8
        SerialPort1.Parity = Parity.None
        SerialPort1.StopBits = StopBits.One
        SerialPort1.Handshake = Handshake.None
        SerialPort1.Encoding = Encoding.Default
    End Sub

    ''' <summary>
    ''' Each tick asks the database for GETDATE() and acts only when the server time is exactly
    ''' minute 0, second 0. Whether that second is ever seen depends on the timer interval.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        Dim conString As String = mainForm.cnstr
        Dim conn As New SqlConnection(conString)
        Dim servertime As String = ""
        Dim sqlS = "SELECT GETDATE() AS SERVERTIME "
        Dim cmds As New SqlCommand(sqlS, conn)
        Try
            conn.Open()
            Dim dr As SqlDataReader
            dr = cmds.ExecuteReader
            If dr.HasRows Then
                dr.Read()
                servertime = CStr(dr("SERVERTIME"))
            End If
            conn.Close()
        Catch ex As Exception
            ' The timer is stopped while the modal error box is open so further ticks cannot stack
            ' more boxes. It is restarted afterwards and the tick ends without a time check.
            Timer1.Stop()
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            conn.Close()
            Timer1.Start()
            Exit Sub
        End Try
        Dim Tempdate As Date
        ' The server time goes through a string and back, so both conversions use the current
        ' culture.
        Tempdate = CDate(servertime)
        Dim hourNow As Integer = Tempdate.Hour
        Dim minuteNow As Integer = Tempdate.Minute
        Dim secondNow As Integer = Tempdate.Second
        If minuteNow = 0 And secondNow = 0 Then
            ' Once completion has run, this form stops polling and hands off to
            ' mountingForm.Timer3.
            If complete = True Then
                Timer1.Stop()
                mountingForm.Timer3.Start()
            Else

                ' Otherwise the port is reconfigured from ComTextBox, so an edited port name takes
                ' effect here. It is opened just long enough to send "B", and failform is shown.
                UpdateComPort()
                SerialPort1.Open()
                SerialPort1.Write("B")
                SerialPort1.Close()

                failform.Show()
            End If
        End If
    End Sub

    Private Sub txtDID_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtDID.KeyPress
        If Asc(e.KeyChar) = Keys.Enter Then
            ' Enter submits a scan. IDs not starting with "LA" are cut to their first 10
            ' characters and uppercased, for example "abcdefghijkl" becomes "ABCDEFGHIJ".
            If Not txtDID.Text.StartsWith("LA") Then
                txtDID.Text = txtDID.Text.Substring(0, Math.Min(10, txtDID.Text.Length)).ToUpper
            End If

            ' The completion check comes before the lookup. With 4 grid rows, once 3 are filled
            ' the next Enter runs btnComplete instead of checking the scan. complete is set
            ' afterwards whatever the pass count.
            If filledRows = dgPN.Rows.Count - 1 Then
                btnComplete.PerformClick()
                complete = True
            Else
                Dim conString As String = mainForm.cnstr
                Dim conn As SqlConnection = New SqlConnection(conString)
                Dim i As Integer = 0
                Dim partno As String = ""
                Dim matid As String = ""
                Dim sql As String
                sql = "SELECT * FROM PartsLog WHERE MaterialID = @MaterialID"

                Dim cmd As SqlCommand = New SqlCommand(sql, conn)
                ' The lookup is always uppercased, but an ID starting with "LA" is logged as
                ' typed, since txtDID.Text itself is not uppercased for it.
                cmd.Parameters.AddWithValue("@MaterialID", txtDID.Text.ToUpper)
                conn.Open()
                Dim dr As SqlDataReader
                dr = cmd.ExecuteReader
                ' If the material ID is unknown, partno stays empty. Rows loaded from the part
                ' list never hold an empty part number, because load skips those entries.
                If dr.HasRows Then
                    dr.Read()
                    partno = CStr(dr("JalvivexPN"))
                    matid = CStr(dr("MaterialID"))
                    dr.Close()
                End If
                conn.Close()
                ' Every row with the scanned part number is visited in grid order. Filled rows are
                ' skipped, and the first unfilled match decides the outcome.
                For i = 0 To dgPN.Rows.Count - 1
                    If dgPN.Rows(i).Cells(0).Value = partno Then
                        If dgPN.Rows(i).Cells(1).Value = "" Then
                            ' A row with sequence 0 is accepted without the previous-row check,
                            ' wherever it sits in the grid.
                            If dgPN.Rows(i).Cells(2).Value = "0" Then
                                If dgPN.Rows(i).Cells(1).Value <> "" Then

                                    SerialPort1.Open()
                                    SerialPort1.Write("B")
                                    SerialPort1.Close()

                                    dr.Close()
                                    ' Finds the first unfilled row, which is the part that should
                                    ' have been scanned. A FAIL is logged against its part number
                                    ' and sequence, with the scanned material ID.
                                    Dim j As Integer
                                    For j = 0 To dgPN.Rows.Count - 1
                                        If dgPN.Rows(j).Cells(1).Value = "" Then
                                            If dgPN.Rows(j).Cells(2).Value = "0" Then
                                                conn.Open()
                                                sql = "INSERT INTO KSEQ_HISTORY(LineNum, ModelRev, MaterialID, JalvivexPN, SequenceNo, Result, ScannedBy, DateScan) VALUES (@LineNum, @ModelRev, @MaterialID, @JalvivexPN, @SequenceNo, @Result, @ScannedBy, @DateScan)"
                                                cmd = New SqlCommand(sql, conn)
                                                cmd.Parameters.AddWithValue("@LineNum", cmbLine.Text)
                                                cmd.Parameters.AddWithValue("@ModelRev", lblrev.Text)
                                                cmd.Parameters.AddWithValue("@MaterialID", txtDID.Text)
                                                cmd.Parameters.AddWithValue("@JalvivexPN", "" & dgPN.Rows(j).Cells(0).Value)
                                                cmd.Parameters.AddWithValue("@SequenceNo", "" & dgPN.Rows(j).Cells(2).Value)
                                                cmd.Parameters.AddWithValue("@Result", "FAIL")
                                                cmd.Parameters.AddWithValue("@ScannedBy", "" & loginForm.username)
                                                ' DateScan is the local clock, while the hourly
                                                ' check reads the server clock.
                                                cmd.Parameters.AddWithValue("@DateScan", Date.Now)
                                                cmd.ExecuteNonQuery()
                                                conn.Close()
                                            Else
                                                conn.Open()
                                                sql = "INSERT INTO KSEQ_HISTORY(LineNum, ModelRev, MaterialID, JalvivexPN, SequenceNo, Result, ScannedBy, DateScan) VALUES (@LineNum, @ModelRev, @MaterialID, @JalvivexPN, @SequenceNo, @Result, @ScannedBy, @DateScan)"
                                                cmd = New SqlCommand(sql, conn)
                                                cmd.Parameters.AddWithValue("@LineNum", cmbLine.Text)
                                                cmd.Parameters.AddWithValue("@ModelRev", lblrev.Text)
                                                cmd.Parameters.AddWithValue("@MaterialID", txtDID.Text)
                                                cmd.Parameters.AddWithValue("@JalvivexPN", "" & dgPN.Rows(j).Cells(0).Value)
                                                cmd.Parameters.AddWithValue("@SequenceNo", "" & dgPN.Rows(j).Cells(2).Value)
                                                cmd.Parameters.AddWithValue("@Result", "FAIL")
                                                cmd.Parameters.AddWithValue("@ScannedBy", "" & loginForm.username)
                                                cmd.Parameters.AddWithValue("@DateScan", Date.Now)
                                                cmd.ExecuteNonQuery()
                                                conn.Close()
                                            End If
                                            Exit For
                                        End If
                                    Next
                                    ' ShowDialog blocks until the notification is closed, then
                                    ' failverification opens modeless. The outer loop carries on
                                    ' and txtDID is not cleared.
                                    NotificationForm.text = "WRONG SEQUENCE OF SCANNING!"
                                    NotificationForm.ShowDialog()
                                    failverification.Show()
                                Else
                                    ' Acceptance stores the material ID, paints all three cells
                                    ' green, counts the row, logs PASS and clears the input for
                                    ' the next scan.
                                    dgPN.Rows(i).Cells(1).Value = matid
                                    dgPN.Rows(i).Cells(0).Style.BackColor = Color.Green
                                    dgPN.Rows(i).Cells(1).Style.BackColor = Color.Green
                                    dgPN.Rows(i).Cells(2).Style.BackColor = Color.Green
                                    filledRows = filledRows + 1
                                    conn.Open()
                                    sql = "INSERT INTO KSEQ_HISTORY(LineNum, ModelRev, MaterialID, JalvivexPN, SequenceNo, Result, ScannedBy, DateScan) VALUES (@LineNum, @ModelRev, @MaterialID, @JalvivexPN, @SequenceNo, @Result, @ScannedBy, @DateScan)"
                                    cmd = New SqlCommand(sql, conn)
                                    cmd.Parameters.AddWithValue("@LineNum", cmbLine.Text)
                                    cmd.Parameters.AddWithValue("@ModelRev", lblrev.Text)
                                    cmd.Parameters.AddWithValue("@MaterialID", txtDID.Text)
                                    cmd.Parameters.AddWithValue("@JalvivexPN", "" & dgPN.Rows(i).Cells(0).Value)
                                    cmd.Parameters.AddWithValue("@SequenceNo", "" & dgPN.Rows(i).Cells(2).Value)
                                    cmd.Parameters.AddWithValue("@Result", "PASS")
                                    cmd.Parameters.AddWithValue("@ScannedBy", "" & loginForm.username)
                                    cmd.Parameters.AddWithValue("@DateScan", Date.Now)
                                    cmd.ExecuteNonQuery()
                                    conn.Close()
                                    txtDID.Text = ""
                                    Exit For
                                End If

                            Else
                                ' A row with any other sequence needs the grid row directly above
                                ' it to be filled. With sequences 0, 1, 2 and only row 0 filled,
                                ' scanning the part for sequence 2 fails, because row 1 is still
                                ' empty.
                                If i = 0 OrElse dgPN.Rows(i - 1).Cells(1).Value <> "" Then
                                    dgPN.Rows(i).Cells(1).Value = matid
                                    dgPN.Rows(i).Cells(0).Style.BackColor = Color.Green
                                    dgPN.Rows(i).Cells(1).Style.BackColor = Color.Green
                                    dgPN.Rows(i).Cells(2).Style.BackColor = Color.Green
                                    filledRows = filledRows + 1
                                    conn.Open()
                                    sql = "INSERT INTO KSEQ_HISTORY(LineNum, ModelRev, MaterialID, JalvivexPN, SequenceNo, Result, ScannedBy, DateScan) VALUES (@LineNum, @ModelRev, @MaterialID, @JalvivexPN, @SequenceNo, @Result, @ScannedBy, @DateScan)"
                                    cmd = New SqlCommand(sql, conn)
                                    cmd.Parameters.AddWithValue("@LineNum", cmbLine.Text)
                                    cmd.Parameters.AddWithValue("@ModelRev", lblrev.Text)
                                    cmd.Parameters.AddWithValue("@MaterialID", txtDID.Text)
                                    cmd.Parameters.AddWithValue("@JalvivexPN", "" & dgPN.Rows(i).Cells(0).Value)
                                    cmd.Parameters.AddWithValue("@SequenceNo", "" & dgPN.Rows(i).Cells(2).Value)
                                    cmd.Parameters.AddWithValue("@Result", "PASS")
                                    cmd.Parameters.AddWithValue("@ScannedBy", "" & loginForm.username)
                                    cmd.Parameters.AddWithValue("@DateScan", Date.Now)
                                    cmd.ExecuteNonQuery()
                                    conn.Close()
                                    txtDID.Text = ""
                                    Exit For
                                Else
                                    ' On an out-of-order scan, "B" is sent with the port settings
                                    ' last applied, then FAIL is logged against the first unfilled
                                    ' row.
                                    SerialPort1.Open()
                                    SerialPort1.Write("B")
                                    SerialPort1.Close()
                                    Dim j As Integer
                                    ' Both branches below write the same FAIL record; the
                                    ' sequence-0 test does not change what is stored.
                                    For j = 0 To dgPN.Rows.Count - 1
                                        If dgPN.Rows(j).Cells(1).Value = "" Then
                                            If dgPN.Rows(j).Cells(2).Value = "0" Then
                                                conn.Open()
                                                sql = "INSERT INTO KSEQ_HISTORY(LineNum, ModelRev, MaterialID, JalvivexPN, SequenceNo, Result, ScannedBy, DateScan) VALUES (@LineNum, @ModelRev, @MaterialID, @JalvivexPN, @SequenceNo, @Result, @ScannedBy, @DateScan)"
                                                cmd = New SqlCommand(sql, conn)
                                                cmd.Parameters.AddWithValue("@LineNum", cmbLine.Text)
                                                cmd.Parameters.AddWithValue("@ModelRev", lblrev.Text)
                                                cmd.Parameters.AddWithValue("@MaterialID", txtDID.Text)
                                                cmd.Parameters.AddWithValue("@JalvivexPN", "" & dgPN.Rows(j).Cells(0).Value)
                                                cmd.Parameters.AddWithValue("@SequenceNo", "" & dgPN.Rows(j).Cells(2).Value)
                                                cmd.Parameters.AddWithValue("@Result", "FAIL")
                                                cmd.Parameters.AddWithValue("@ScannedBy", "" & loginForm.username)
                                                cmd.Parameters.AddWithValue("@DateScan", Date.Now)
                                                cmd.ExecuteNonQuery()
                                                conn.Close()
                                            Else
                                                conn.Open()
                                                sql = "INSERT INTO KSEQ_HISTORY(LineNum, ModelRev, MaterialID, JalvivexPN, SequenceNo, Result, ScannedBy, DateScan) VALUES (@LineNum, @ModelRev, @MaterialID, @JalvivexPN, @SequenceNo, @Result, @ScannedBy, @DateScan)"
                                                cmd = New SqlCommand(sql, conn)
                                                cmd.Parameters.AddWithValue("@LineNum", cmbLine.Text)
                                                cmd.Parameters.AddWithValue("@ModelRev", lblrev.Text)
                                                cmd.Parameters.AddWithValue("@MaterialID", txtDID.Text)
                                                cmd.Parameters.AddWithValue("@JalvivexPN", "" & dgPN.Rows(j).Cells(0).Value)
                                                cmd.Parameters.AddWithValue("@SequenceNo", "" & dgPN.Rows(j).Cells(2).Value)
                                                cmd.Parameters.AddWithValue("@Result", "FAIL")
                                                cmd.Parameters.AddWithValue("@ScannedBy", "" & loginForm.username)
                                                cmd.Parameters.AddWithValue("@DateScan", Date.Now)
                                                cmd.ExecuteNonQuery()
                                                conn.Close()
                                            End If
                                            Exit For
                                        End If
                                    Next
                                    NotificationForm.text = "WRONG SEQUENCE OF SCANNING!"
                                    NotificationForm.ShowDialog()
                                    failverification.Show()
                                End If

                            End If

                        Else
                            ' The matching row is already filled, so focus returns to the input
                            ' and the search moves on to later rows.
                            txtDID.Focus()
                        End If
                    End If
                Next
            End If
        End If
    End Sub

    Private Sub btnReload_Click(sender As Object, e As EventArgs) Handles btnReload.Click
        ' Closing the form discards the grid, the counters and the complete flag.
        Me.Close()
    End Sub

    ''' <summary>
    ''' Tallies filled and empty rows among all grid rows except the last, shows the totals, and
    ''' opens completeform only when every counted row is filled.
    ''' </summary>
    Private Sub btnComplete_Click(sender As Object, e As EventArgs) Handles btnComplete.Click
        Dim count As Integer
        Dim ScanMessage As String = ""
        count = 0
        Dim totalCount As Integer = 0
        Dim passedCount As Integer = 0
        Dim failedCount As Integer = 0

        If (dgPN.Rows.Count > 0) Then
            ' The grid's last row is left out, matching the Rows.Count - 1 limit used by the Enter
            ' handler.
            While (count < dgPN.Rows.Count - 1)
                If dgPN.Rows(count).Cells(1).Value <> "" Then
                    passedCount += 1
                End If
                If dgPN.Rows(count).Cells(1).Value = "" Then
                    failedCount += 1
                End If
                totalCount += 1
                count += 1
            End While
        End If
        ' totalCount and count both end at the number of rows counted, so the text reads like "3
        ' of 3 checked". With 2 filled it then shows PASSED = 2 and FAILED = 1.
        ScanMessage = vbNewLine + "RESULT :" + vbNewLine + totalCount.ToString + "   of   " + count.ToString + "  checked" + vbNewLine + vbNewLine + "PASSED = " + passedCount.ToString + vbNewLine + "FAILED = " + failedCount.ToString
        myMessageBox.Show(ScanMessage)

        ' Requires at least one pass and all counted rows passed; for example 3 of 3 opens
        ' completeform, while 2 of 3 or 0 of 0 only shows the message.
        If Not passedCount.ToString = "0" Then
            If passedCount.ToString = count.ToString Then
                completeform.Show()
            End If
        End If
    End Sub

    Private Sub dgPN_DoubleClick(sender As Object, e As EventArgs) Handles dgPN.DoubleClick
        ' After a double-click the grid stays read-only for the rest of the form's life.
        dgPN.ReadOnly = True
    End Sub

    ''' <summary>
    ''' Applies the same 9600-8-N-1 settings as line selection, taking the port name from
    ''' ComTextBox. It leaves the port closed.
    ''' </summary>
    Private Sub UpdateComPort()
        SerialPort1.Close()
        SerialPort1.PortName = ComTextBox.Text
        SerialPort1.BaudRate = 9600
        SerialPort1.DataBits = 8
        SerialPort1.Parity = Parity.None
        SerialPort1.StopBits = StopBits.One
        SerialPort1.Handshake = Handshake.None
        SerialPort1.Encoding = Encoding.Default
    End Sub
End Class
