' Drives a scan-based mounting check, where one entry box receives every barcode and each scan is
' routed into a field by its content. A sequence and revision must first be locked in with the
' set-sequence button. Once all five fields are filled, the part number and the feeder's two
' dash-separated pieces are checked against that sequence. The result blinks as a pass or fail
' label and is saved as a mounting record when the user is an operator. The next scan after a
' result clears the form for a new cycle.
Imports System.Data.SqlClient

Public Class mountingForm

    ''' <summary>
    ''' Set only by the set-sequence button; while False, scans fill fields but nothing is verified
    ''' or saved.
    ''' </summary>
    Public mountStart As Boolean = False
    ''' <summary>
    ''' Result of the last verification, read by the timer to pick which label blinks.
    ''' </summary>
    Public status As Boolean = False
    ''' <summary>
    ''' True once a result is shown, so the next Enter first wipes the previous entry.
    ''' </summary>
    Public mountAfter As Boolean = False
    ''' <summary>
    ''' Passed to the record's add call, so toggling reload mode changes how records are saved.
    ''' </summary>
    Public reload As Boolean = False

    ''' <summary>
    ''' Holds the locked sequence and revision; its verify call checks each mount against them.
    ''' </summary>
    Dim mountSequence As New Sequence

    Private Sub mountingForm_Load(
                                 ByVal sender As System.Object, 
                                 ByVal e As System.EventArgs
                                 ) Handles MyBase.Load
        
        Me.MdiParent = mainForm
        ' Turns off the runtime check that throws when a control is touched from a thread other
        ' than the one that created it.
        CheckForIllegalCrossThreadCalls = False
        getSequence()

        ' Start followed by disabling leaves the timer set to 500 ms but idle until a scan result
        ' enables it.
        Me.Timer1.Interval = 500
        Me.Timer1.Start()
        Me.Timer1.Enabled = False


    End Sub

    Private Sub getSequence()

        Dim obj As New Sequence
        Dim seq As New List(Of String)
        Dim i As Integer = 0


        seq = obj.getValidSequence()

        ' Cleared first so repeated loads do not duplicate entries.
        Me.cmbSeq.Items.Clear()


        While i < seq.Count
            Me.cmbSeq.Items.Add(seq(i))
            i += 1
        End While

    End Sub

    Private Sub getRevisions()

        Dim obj As New Sequence
        Dim revisions As New List(Of String)
        Dim i As Integer = 0


        ' Revisions depend on the chosen sequence, so this list is rebuilt on every sequence
        ' change.
        revisions = obj.getRevisions(cmbSeq.SelectedItem)

        Me.cmbRev.Items.Clear()

        While i < revisions.Count
            Me.cmbRev.Items.Add(revisions(i))
            i += 1
        End While

    End Sub

    Private Sub txtStart_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtStart.KeyUp

        If e.KeyCode = Windows.Forms.Keys.Enter Then

            Dim firstChar As String = String.Empty
            Dim scanned As String = Me.txtStart.Text


            ' First Enter after a result resets the form before the new scan is routed, so stale
            ' fields never join a new record.
            If mountAfter Then
                clear()
                mountAfter = False
                Me.Timer1.Enabled = False

                lbl_Pass.Visible = False
                lbl_fail.Visible = False
            End If

            ' Tests run in a fixed order and the first match wins, so a scan that parses as a
            ' number always becomes a quantity, even if it is also a part number.
            firstChar = Mid(scanned, 1, 1)

            If (scanned.Contains("*")) Then
                ' Every asterisk is stripped, e.g. "*A12-3*" becomes feeder "A12-3".
                Me.txtFeeder.Text = scanned.Replace("*", "")
                Me.txtStart.Text = String.Empty
                Me.txtStart.Focus()
            ElseIf firstChar = "@" Then
                ' Drops the leading "@", e.g. "@OP7" gives operator "OP7".
                Me.txtOperator.Text = Mid(scanned, 2, Len(scanned))
                Me.txtStart.Text = String.Empty
                Me.txtStart.Focus()
            ElseIf (IsNumeric(scanned)) Then
                Me.txtQuantity.Text = scanned
                Me.txtStart.Text = String.Empty
                Me.txtStart.Focus()
            ElseIf (IsPartNumber(scanned)) Then
                Me.txtPartNo.Text = scanned
                Me.txtPartDesc.Text = getDesc(scanned)
                Me.txtStart.Text = String.Empty
                Me.txtStart.Focus()
            Else
                Me.txtLotNum.Text = scanned
                Me.txtStart.Text = String.Empty
                Me.txtStart.Focus()
            End If

            If mountStart AndAlso validateInput() Then

                ' "A12-3" splits into "A12" and "3", which become verify's second and third
                ' arguments; a feeder with no dash gives one piece and goes straight to the fail
                ' branch.
                Dim feederParts() As String = Split(Me.txtFeeder.Text, "-")
                Dim obj As New Mounting

                obj.mDate = DateTime.Now
                obj.sequence = Me.mountSequence.sequence
                obj.revision = Me.mountSequence.revision
                obj.feeder = Me.txtFeeder.Text
                obj.partno = Me.txtPartNo.Text
                obj.quantity = Me.txtQuantity.Text
                obj.lotNumber = Me.txtLotNum.Text
                obj.mOperator = Me.txtOperator.Text
                obj.threePL = 0

                If feederParts.Length > 1 AndAlso Me.mountSequence.verify(
                    Me.txtPartNo.Text,
                    feederParts(0),
                    feederParts(1)
                    ) Then
                    Me.lbl_Pass.Visible = True
                    Me.lbl_fail.Visible = False
                    obj.verify = 1
                    status = True
                    mountAfter = True
                    Me.Timer1.Enabled = True
                Else
                    Me.lbl_Pass.Visible = False
                    Me.lbl_fail.Visible = True
                    obj.verify = 0
                    status = False
                    mountAfter = True
                    Me.Timer1.Enabled = True
                End If

                ' Verification and the blinking label happen for every user, but only operators
                ' write a record.
                If loginForm.userType = "Operator" Then
                    obj.add(reload)
                End If


            End If

        End If

    End Sub

    Public Shared Function IsNumeric(ByVal sText As String) As Boolean

        ' TryParse always overwrites this value, so only its Boolean result matters.
        Dim dValue As Double = 32
        Return Double.TryParse(sText, dValue)

    End Function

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

            ' Any matching row counts, and on a database error the message is shown and False is
            ' returned, so the scan is treated as a lot number.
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

    Private Function getDesc(ByVal partNum As String) As String
        Dim desc As String = String.Empty
        Dim connString As String = mainForm.cnstr
        Dim conn As New SqlConnection(connString)
        Dim comString As String = "SELECT * FROM KPARTS WHERE KPTPARTNUM = @partNum"
        Dim comm As New SqlCommand(comString, conn)
        comm.Parameters.AddWithValue("@partNum", partNum)

        Try
            conn.Open()
            Dim reader As SqlDataReader = comm.ExecuteReader()
            ' Only called after IsPartNumber found the part, so the first row is read; an error is
            ' shown and an empty description returned.
            reader.Read()

            desc = reader("KPTDESCRIPTION")
            conn.Close()

        Catch ex As Exception
            MessageBox.Show(ex.Message,
                            "Error",
                            MessageBoxButtons.OK,
                            MessageBoxIcon.Error)
            conn.Close()
        End Try

        Return desc

    End Function


    Private Function validateInput() As Boolean
        Dim status As Boolean = False

        ' All five fields must be non-empty before a scan can be verified.
        If Me.txtPartNo.Text <> "" And
           Me.txtFeeder.Text <> "" And
           Me.txtLotNum.Text <> "" And
           Me.txtQuantity.Text <> "" And
           Me.txtOperator.Text <> "" Then

            Return True

        End If

        Return status

    End Function

    Private Sub clear()
        Me.txtFeeder.Text = String.Empty
        Me.txtPartNo.Text = String.Empty
        Me.txtPartDesc.Text = String.Empty
        Me.txtQuantity.Text = String.Empty
        Me.txtLotNum.Text = String.Empty
        Me.txtOperator.Text = String.Empty
        Me.txtStart.Text = String.Empty

    End Sub

    Private Sub Timer1_Tick(
                           ByVal sender As Object,
                           ByVal e As System.EventArgs
                           ) Handles Timer1.Tick

        If Me.Timer1.Enabled = True Then
            ' Tag flips on each tick, so the chosen label is shown and hidden on alternate 500 ms
            ' ticks, a one-second blink.
            If Me.Timer1.Tag = True Then
                If status = True Then
                    Me.lbl_Pass.Visible = True
                Else
                    Me.lbl_fail.Visible = True
                End If
                Me.Timer1.Tag = False
            Else
                If status = True Then
                    Me.lbl_Pass.Visible = False
                Else
                    Me.lbl_fail.Visible = False
                End If
                Me.Timer1.Tag = True
            End If
        End If

    End Sub

    Private Sub btn_setSequence_Click(
                                     ByVal sender As System.Object, 
                                     ByVal e As System.EventArgs
                                     ) Handles btn_setSequence.Click
        
        ' Acts as a toggle: locking copies the selection into the sequence used by verify and
        ' disables the lists; unlocking re-enables them and stops verification but keeps entered
        ' fields.
        If mountStart = False Then

            If Me.cmbSeq.SelectedItem <> "" And Me.cmbRev.SelectedItem <> "" Then
                mountSequence.sequence = Me.cmbSeq.SelectedItem()
                mountSequence.revision = Me.cmbRev.SelectedItem()
                Me.cmbSeq.Enabled = False
                Me.cmbRev.Enabled = False
                Me.btn_setSequence.Text = "Change Sequence"

                Me.txtStart.Focus()
                mountStart = True
            Else
                MessageBox.Show("Please select the machine and revision " &
                                "to use.",
                                "Set Machine",
                                MessageBoxButtons.OK,
                                MessageBoxIcon.Error)
            End If
        Else
            Me.btn_setSequence.Text = "Set Sequence"
            Me.cmbSeq.Enabled = True
            Me.cmbRev.Enabled = True
            mountStart = False
        End If

    End Sub

    Private Sub cmbSeq_SelectedIndexChanged(
                                           ByVal sender As Object, 
                                           ByVal e As System.EventArgs
) Handles cmbSeq.SelectedIndexChanged
        ' Each sequence choice refills the revision list, so a revision always belongs to the
        ' chosen sequence.
        getRevisions()
    End Sub

    Private Sub btn_reload_Click(
                      ByVal sender As System.Object, 
                      ByVal e As System.EventArgs
                      ) Handles btn_reload.Click

        
        ' Flips between reload and normal mode; the button text names the mode a click will switch
        ' to.
        If reload = False Then
            btn_reload.Text = "Set Normal Mode"
            reload = True
        Else
            btn_reload.Text = "Set Reload Mode"
            reload = False
        End If

    End Sub
End Class
