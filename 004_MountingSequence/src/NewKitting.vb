' Drives a kitting screen where the operator picks line, model, type and revision in cascading
' combo boxes, then scans feeder, operator and part-serial barcodes into one text box. Each combo
' change asks a Sequence object for the next level's choices, filtered by everything picked so
' far, until the revision fixes the sequence text. Every Enter in the scan box updates one of the
' three scanned values and then runs the same check. When all three are present and the part
' matches the feeder's expected part, the part is recorded as issued and may be exported as CSV.
' The clear routines reset different subsets of this shared form state.
Imports System.IO
Imports System.Text
Public Class NewKitting


    Private Sub NewKitting_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.MdiParent = My.Forms.mainForm
        ' This turns off the runtime's cross-thread access check for every control in the process,
        ' not only this form.
        Control.CheckForIllegalCrossThreadCalls = False
        ' Only the line list is filled at load; each lower combo is filled by the change handler
        ' of the combo above it.
        getLines()
    End Sub

    ''' <summary>
    ''' Picking a line unlocks the model combo and refills it for that line; type and revision are
    ''' only refilled when their own parent changes.
    ''' </summary>
    Private Sub cmbLine_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbLine.SelectedIndexChanged
        cmbModel.Enabled = True
        getModels()
    End Sub

    Private Sub cmbModel_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbModel.SelectedIndexChanged
        cmbType.Enabled = True
        getTypes()
    End Sub

    Private Sub cmbType_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbType.SelectedIndexChanged
        cmbRev.Enabled = True
        getRevisions()
    End Sub

    ''' <summary>
    ''' An empty revision text sends focus back to the combo, so scanning stays locked until a real
    ''' revision is chosen.
    ''' </summary>
    Private Sub cmbRev_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbRev.SelectedIndexChanged
        If (cmbRev.Text = "") Then
            cmbRev.Focus()
        Else
            ' Once the sequence text is loaded, all five selectors are disabled, so a different
            ' selection needs the reset button, which re-enables the line combo.
            cmbSeq.Enabled = True
            getSequence()
            Dim seq As New Sequence
            txtSerial.Enabled = True
            txtSerial.Focus()
            ClearButton.Enabled = True
            cmbModel.Enabled = False
            cmbType.Enabled = False
            cmbRev.Enabled = False
            cmbSeq.Enabled = False
            cmbLine.Enabled = False
        End If
    End Sub

        Private Sub cmbSeq_SelectedIndexChanged(sender As Object, e As EventArgs)

        End Sub

        ''' <summary>
        ''' Every getter passes the same fixed first argument to Sequence and copies the returned
        ''' list into a combo in order; an empty list leaves the combo empty.
        ''' </summary>
        Sub getLines()
            Dim seq As New Sequence
            Dim list As New List(Of String)
            Dim i = 0
            list = seq.getLines("Solvimex")
            cmbLine.Items.Clear()
            While i < list.Count
                cmbLine.Items.Add(list(i))
                i = i + 1
            End While
        End Sub

        Sub getModels()
            Dim seq As New Sequence
            Dim list As New List(Of String)
            Dim i = 0
            list = seq.getModel("Solvimex", CStr(cmbLine.SelectedItem))
            cmbModel.Items.Clear()
            While i < list.Count
                cmbModel.Items.Add(list(i))
                i = i + 1
            End While
        End Sub

        Sub getTypes()
            Dim seq As New Sequence
            Dim list As New List(Of String)
            Dim i = 0
            list = seq.getTypes("Solvimex", CStr(cmbLine.SelectedItem), CStr(cmbModel.SelectedItem))
            cmbType.Items.Clear()
            While i < list.Count
                cmbType.Items.Add(list(i))
                i = i + 1
            End While
        End Sub

        Sub getRevisions()
            Dim seq As New Sequence
            Dim list As New List(Of String)
            Dim i = 0
            list = seq.getRevisions("Solvimex", CStr(cmbLine.SelectedItem), CStr(cmbModel.SelectedItem), CStr(cmbType.SelectedItem))
            cmbRev.Items.Clear()
            While i < list.Count
                cmbRev.Items.Add(list(i))
                i = i + 1
            End While

        End Sub

        ''' <summary>
        ''' The sequence is a single text value, not a list, and is later passed to Sequence.Part to
        ''' look up a feeder's expected part.
        ''' </summary>
        Sub getSequence()
            Dim seq As New Sequence
            Dim sequenceText As String = ""
            sequenceText = seq.getSeq("Solvimex", CStr(cmbLine.SelectedItem), CStr(cmbModel.SelectedItem), CStr(cmbType.SelectedItem), CStr(cmbRev.SelectedItem))
            cmbSeq.Clear()
            cmbSeq.Text = sequenceText
        End Sub

        ''' <summary>
        ''' Clears the whole selection and scan state and puts the form back to needing a line.
        ''' </summary>
        Private Sub btnReset_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnReset.Click
            ' When an index actually changes, its change handler runs and may enable the next
            ' combo; the Enabled assignments at the end override that.
            cmbLine.SelectedIndex = -1
            getLines()
            cmbModel.SelectedIndex = -1
            cmbType.SelectedIndex = -1
            cmbRev.SelectedIndex = -1
            cmbSeq.Text = ""
            txtSerial.Text = ""
            txtPN.Text = ""
            txtDesc.Text = ""
            txtLot.Text = ""
            txtQuantity.Text = ""
            txtMC.Text = ""
            SupplierTextBox.Text = ""
            lblStatus.Text = ""
            lblPDate.Text = ""
            lblBy.Text = ""
            lblFam.Text = ""
            txtMC.Text = ""
            btnKit.Enabled = False
            txtOperator.Text = ""
            txtFeeder.Text = ""
            PartLabel.Text = ""
            cmbLine.Enabled = True
            cmbModel.Enabled = False
            cmbType.Enabled = False
            cmbRev.Enabled = False
            cmbSeq.Enabled = False
            txtSerial.Enabled = False
            ClearButton.Enabled = False
            txtfinalSerial.Text = ""
            StatusPanel.BackColor = Color.Transparent
            statuslabel.Text = "IDLE"
        End Sub

    Private Sub btnKit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnKit.Click

    End Sub


    ''' <summary>
    ''' One scan box takes three kinds of barcode, told apart by content: text containing "*" is a
    ''' feeder, text starting with "@" is an operator, anything else is treated as a part serial.
    ''' </summary>
    Private Sub txtSerial_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtSerial.KeyPress
        ' Keys.Enter is 13, the carriage return that scanners usually send at the end of a
        ' barcode.
        If (Asc(e.KeyChar) = Keys.Enter) Then
            StatusPanel.BackColor = Color.Transparent
            statuslabel.Text = "IDLE"

            Dim firstChar As String = String.Empty
            Dim serial As String = txtSerial.Text
            firstChar = Mid(serial, 1, 1)

            If (txtSerial.Text <> "") Then
                ' The "*" test runs first, so a scan containing both "*" and a leading "@" is
                ' taken as a feeder.
                If (serial.Contains("*")) Then
                    txtFeeder.Text = serial.Replace("*", "")
                    ' After the asterisks are removed, the feeder text splits on "-", e.g.
                    ' "*A-12*" becomes "A-12", then "A" and "12"; with no "-", index 1 is out of
                    ' range and the catch below shows FEEDER NOT EXIST.
                    Dim feedersplit() As String = Split(txtFeeder.Text, "-")
                    Dim seq As New Sequence
                    Try
                        PartLabel.Text = CStr(seq.Part(cmbSeq.Text, feedersplit(0), feedersplit(1)))
                    Catch ex As Exception
                        StatusPanel.BackColor = Color.Red
                        statuslabel.Text = "FEEDER NOT EXIST"
                        ' clear() empties the serial and part fields but leaves the operator; the
                        ' feeder fields are emptied right after.
                        clear()
                        txtFeeder.Text = ""
                        PartLabel.Text = ""
                    End Try
                    txtSerial.Text = String.Empty
                    txtSerial.Focus()

                ElseIf firstChar = "@" Then
                    ' Mid from position 2 keeps everything after the "@", e.g. "@1234" gives
                    ' operator "1234".
                    txtOperator.Text = Mid(serial, 2, Len(serial))
                    txtSerial.Text = String.Empty
                    txtSerial.Focus()

                Else
                    'Get Serial
                    If (txtSerial.TextLength = 10 Or txtSerial.TextLength = 13) Then
                        ' Only lengths 10 and 13 are accepted; a serial not starting with "LA" is
                        ' cut to its first 10 characters (a 13-character "ABCDEFGHIJ123" becomes
                        ' "ABCDEFGHIJ"), while an "LA" serial is kept whole at either length.
                        If serial.StartsWith("LA") = False Then
                            txtSerial.Text = serial.Substring(0, 10)
                        Else
                            txtSerial.Text = serial
                        End If

                        ' The lookup uses the trimmed serial, and on success it is kept in
                        ' txtfinalSerial, which the kitting check below needs.
                        Dim Parts As PartsRecords = New PartsRecords(txtSerial.Text)
                        If (Parts.Exist = True) Then

                            txtPN.Text = Parts.JalvivexPN
                            txtDesc.Text = Parts.Description
                            txtLot.Text = Parts.LotNo
                            txtQuantity.Text = CStr(Parts.Quantity)
                            SupplierTextBox.Text = Parts.SupplierPN
                            lblStatus.Text = Parts.Status
                            lblPDate.Text = CStr(Parts.PrintedDate)
                            lblBy.Text = Parts.PrintedBy
                            lblFam.Text = Parts.Family
                            txtMC.Text = Parts.MakerCode
                            txtfinalSerial.Text = txtSerial.Text
                            txtSerial.Text = ""

                        Else

                            StatusPanel.BackColor = Color.Red
                            statuslabel.Text = "DID NOT EXIST"
                            clear()

                        End If


                    Else 'Serial Condition

                        StatusPanel.BackColor = Color.Red
                        statuslabel.Text = "DID NOT EXIST"
                        clear()

                    End If

                    txtSerial.Text = ""
                    txtSerial.Focus()

                End If

                'check partnumber
                If (txtOperator.Text <> "" And txtFeeder.Text <> "" And txtfinalSerial.Text <> "") Then

                    ' This check runs after every scan type, so feeder, operator and serial can be
                    ' scanned in any order and kitting happens on whichever scan completes the
                    ' set.
                    If txtPN.Text = PartLabel.Text Then

                        ' Only a part with status WHS is issued; PDN and SMT show their own
                        ' messages, and any other status shows nothing and leaves the panel as
                        ' reset above.
                        If lblStatus.Text = "WHS" Then

                            If (lblFam.Text.Trim = "Enterprise") Then

                                ' Enterprise-family parts get the same one-line CSV in two
                                ' folders, named after the serial; the False argument overwrites
                                ' any earlier file of that name.
                                Dim path1 As String = My.Settings.KittingFolder & txtfinalSerial.Text & ".csv"
                                Dim writer As StreamWriter = My.Computer.FileSystem.OpenTextFileWriter(path1, False, Encoding.ASCII)
                                ' Columns are serial, part number, supplier part number, lot,
                                ' trimmed description, maker code, three single-space fields and
                                ' quantity, e.g. "S1,P1,SP1,L1,Desc,MC, , , ,100".
                                writer.WriteLine(txtfinalSerial.Text & "," & txtPN.Text & "," & SupplierTextBox.Text & "," & txtLot.Text & "," & txtDesc.Text.Trim & "," & txtMC.Text & ", , , ," & txtQuantity.Text)
                                writer.Close()

                                Dim path2 As String = My.Settings.KittingFolder2 & txtfinalSerial.Text & ".csv"
                                Dim writer1 As StreamWriter = My.Computer.FileSystem.OpenTextFileWriter(path2, False, Encoding.ASCII)
                                writer1.WriteLine(txtfinalSerial.Text & "," & txtPN.Text & "," & SupplierTextBox.Text & "," & txtLot.Text & "," & txtDesc.Text.Trim & "," & txtMC.Text & ", , , ," & txtQuantity.Text)
                                writer1.Close()

                            End If

                            Dim parts As PartsRecords = New PartsRecords
                            ' The printed date goes back through Date.Parse after it was shown
                            ' with CStr, so the round trip relies on both using the same culture;
                            ' the line and revision combos must still have a selection here.
                            parts.issue3(txtfinalSerial.Text, txtPN.Text, Date.Parse(lblPDate.Text), loginForm.username, cmbLine.SelectedItem.ToString, cmbRev.SelectedItem.ToString, txtOperator.Text)
                            btnKit.Enabled = True
                            StatusPanel.BackColor = Color.Green
                            statuslabel.Text = "PASS"
                            MessageBox.Show("Parts Successfully Kit.", "Success")
                            ' clear2() also empties the operator, feeder and expected part, so the
                            ' next kit needs all three scans again.
                            clear2()


                        ElseIf lblStatus.Text = "PDN" Then
                            StatusPanel.BackColor = Color.Red
                            statuslabel.Text = "PARTNO ALREADY ISSUED"

                        ElseIf lblStatus.Text = "SMT" Then
                            StatusPanel.BackColor = Color.Red
                            statuslabel.Text = "PARTNO ALREADY MOUNTED"

                        End If

                    Else
                        StatusPanel.BackColor = Color.Red
                        statuslabel.Text = "PARTNO NOT EQUAL"

                    End If
                End If

            Else
                txtSerial.Text = ""
                txtSerial.Focus()

            End If

        End If

    End Sub

  ''' <summary>
  ''' Empties scan, part, operator and feeder fields but keeps the expected part label and the
  ''' locked selection, so scanning can restart on the same sequence.
  ''' </summary>
  Private Sub ClearButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClearButton.Click
        txtSerial.Text = ""
        txtPN.Text = ""
        txtDesc.Text = ""
        txtLot.Text = ""
        txtQuantity.Text = ""
        txtMC.Text = ""
        SupplierTextBox.Text = ""
        lblStatus.Text = ""
        lblPDate.Text = ""
        lblBy.Text = ""
        lblFam.Text = ""
        txtMC.Text = ""
        txtSerial.Enabled = True
        txtSerial.Focus()
        txtfinalSerial.Text = ""
        txtOperator.Text = ""
        txtFeeder.Text = ""
        btnKit.Enabled = False
        StatusPanel.BackColor = Color.Transparent
        statuslabel.Text = "IDLE"

    End Sub


    ''' <summary>
    ''' Empties only serial and part details, so the operator, feeder and expected part survive a
    ''' failed serial scan.
    ''' </summary>
    Private Sub clear()

        txtSerial.Text = ""
        txtPN.Text = ""
        txtDesc.Text = ""
        txtLot.Text = ""
        txtQuantity.Text = ""
        txtMC.Text = ""
        SupplierTextBox.Text = ""
        lblStatus.Text = ""
        lblPDate.Text = ""
        lblBy.Text = ""
        lblFam.Text = ""
        txtMC.Text = ""
        txtSerial.Enabled = True
        txtSerial.Focus()
        txtfinalSerial.Text = ""
        btnKit.Enabled = False

    End Sub

    ''' <summary>
    ''' Like clear(), but also empties operator, feeder and expected part, for use after a
    ''' successful kit.
    ''' </summary>
    Private Sub clear2()

        txtSerial.Text = ""
        txtPN.Text = ""
        txtDesc.Text = ""
        txtLot.Text = ""
        txtQuantity.Text = ""
        txtMC.Text = ""
        SupplierTextBox.Text = ""
        lblStatus.Text = ""
        lblPDate.Text = ""
        lblBy.Text = ""
        lblFam.Text = ""
        txtMC.Text = ""
        txtSerial.Enabled = True
        txtSerial.Focus()
        txtfinalSerial.Text = ""
        btnKit.Enabled = False
        txtFeeder.Text = ""
        txtOperator.Text = ""
        PartLabel.Text = ""

    End Sub

    ''' <summary>
    ''' Clicking the form background returns focus to the scan box so the next barcode lands there.
    ''' </summary>
    Private Sub NewKitting_Click(sender As Object, e As EventArgs) Handles Me.Click
        txtSerial.Focus()
    End Sub

End Class
