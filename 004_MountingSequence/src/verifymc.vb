' Checks a scanned secret against the maker code on this form and, if they match, issues the part
' loaded on issuanceForm. Pressing Enter in txtsecret builds a maker code from issuanceForm's part
' number and the secret, then compares it with txtmc. For cmbLine values 7 and 9 through 13, a CSV
' label record is first written to a local folder and a shared folder, with paths built by
' labelPath; other lines call part.issue first. Each path then asks checkFifo for older stock. If
' there is older stock it offers fifoverify; otherwise it calls issue2, resets issuanceForm and
' closes.
Imports System.Data.SqlClient

Public Class verifymc
    Dim proceed As Boolean = False
    Dim conn As SqlConnection
    Dim cmd As SqlCommand
    ''' <summary>
    ''' Holds the result of the most recent maker code comparison. It is set again on every Enter
    ''' press, so a result left from an earlier press never carries over.
    ''' </summary>
    Dim success As Boolean = False
    Private Sub txtsecret_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtsecret.KeyDown

        If e.KeyCode = Keys.Enter Then

            ' PartsRecords is created from the secret text and used for every FIFO check and issue
            ' call below.
            Dim part As New PartsRecords(txtsecret.Text)
            Dim mc As New makerCode()
            Dim mc_code As String
            ' The maker code depends on both the part number on issuanceForm and the scanned
            ' secret. The same secret can therefore give different codes for different part
            ' numbers.
            mc_code = mc.getmakercode(issuanceForm.txtPN.Text, txtsecret.Text).ToString()
            ' Both sides are upper-cased, so the match ignores case; for example "ab12" matches
            ' "AB12".
            If mc_code.ToUpper = txtmc.Text.ToUpper Then
                success = True
            Else
                success = False
                ' On a mismatch the secret box is cleared and refocused so the operator can scan
                ' again. Nothing is written or issued.
                NotificationForm.text = "Maker Code Mismatch"
                NotificationForm.ShowDialog()
                txtsecret.Text = ""
                txtsecret.Focus()
            End If

            If success = True Then
                ' Only these line values go through the label-writing branch. Any other line,
                ' including 8, goes to the part.issue branch below.
                If issuanceForm.cmbLine.Text.ToString() = "7" Or issuanceForm.cmbLine.Text.ToString() = "9" Or issuanceForm.cmbLine.Text.ToString() = "10" Or issuanceForm.cmbLine.Text.ToString() = "11" Or issuanceForm.cmbLine.Text.ToString() = "12" Or issuanceForm.cmbLine.Text.ToString() = "13" Then
                    Dim checkPN1() As Char = issuanceForm.txtPN.Text
                    ' Part numbers starting with M or G are written to the label unchanged. All
                    ' others are shortened first in the Else branch.
                    If checkPN1(0) = "M" Or checkPN1(0) = "G" Then
                        Dim tempDesc As String = issuanceForm.txtDesc.Text
                        tempDesc = tempDesc.Trim
                        'label Receiver Exporter
                        Dim labelFile As String
                        ' labelPath throws an IOException, before any file is opened, if the
                        ' serial would resolve to a path outside the configured folder.
                        labelFile = labelPath(My.Settings.MaterialIDFolder, issuanceForm.txtSerial.Text)
                        Dim outputLabel1 As System.IO.StreamWriter
                        ' Opening with append set to False replaces any existing label for this
                        ' serial instead of adding a second record.
                        outputLabel1 = My.Computer.FileSystem.OpenTextFileWriter(labelFile, False, System.Text.Encoding.ASCII)
                        ' Record layout: serial, part number, supplier, lot, trimmed description,
                        ' maker code, three blank fields, quantity.
                        outputLabel1.WriteLine(issuanceForm.txtSerial.Text + "," + issuanceForm.txtPN.Text + "," + issuanceForm.SupplierTextBox.Text + "," + issuanceForm.txtLot.Text + "," + tempDesc + "," + issuanceForm.txtMC.Text + ", , , ," + issuanceForm.txtQuantity.Text)
                        outputLabel1.Close()

                        Dim sharedLabelFile As String
                        ' An identical record goes to the shared folder, so each label exists in
                        ' two places.
                        sharedLabelFile = labelPath(My.Settings.SharedMaterialIDFolder, issuanceForm.txtSerial.Text)
                        Dim outputLabel2 As System.IO.StreamWriter
                        outputLabel2 = My.Computer.FileSystem.OpenTextFileWriter(sharedLabelFile, False, System.Text.Encoding.ASCII)
                        outputLabel2.WriteLine(issuanceForm.txtSerial.Text + "," + issuanceForm.txtPN.Text + "," + issuanceForm.SupplierTextBox.Text + "," + issuanceForm.txtLot.Text + "," + tempDesc + "," + issuanceForm.txtMC.Text + ", , , ," + issuanceForm.txtQuantity.Text)
                        outputLabel2.Close()

                        Dim fifo2 As String
                        fifo2 = part.checkFifo(issuanceForm.txtSerial.Text, issuanceForm.txtPN.Text)
                        ' fifo2 is a String, so VB converts it to a number for this comparison.
                        ' The returned count must therefore be numeric text.
                        If fifo2 > 0 Then
                            ' Answering Yes only opens fifoverify without waiting for it, and
                            ' nothing is issued here. Answering No leaves this form open with
                            ' nothing issued.
                            If MessageBox.Show("There are older " + fifo2 + " items are you sure you want to continue?", "Error", MessageBoxButtons.YesNo, MessageBoxIcon.Error) = Windows.Forms.DialogResult.Yes Then
                                fifoverify.Show()
                            End If

                        Else
                            ' DateTime.Parse reads the issuance date from lblPDate's text and
                            ' throws if that text is not a valid date.
                            part.issue2(issuanceForm.txtSerial.Text, issuanceForm.txtPN.Text, DateTime.Parse(issuanceForm.lblPDate.Text), loginForm.username, issuanceForm.cmbLine.SelectedItem.ToString, issuanceForm.cmbRev.SelectedItem.ToString, issuanceForm.cbopetname.Text.ToString, issuanceForm.txtOperator.Text)
                            MessageBox.Show("Parts Successfully Issued.", "Success")
                            ' issuanceForm is reset before this form closes, and focus then
                            ' returns to its serial box for the next scan.
                            issuanceForm.reset()
                            Me.Close()
                            issuanceForm.txtSerial.Focus()
                        End If
                    Else
                        ' Keeps characters 2 through 13 (twelve characters) and drops the first
                        ' two. For example, "XY123456789012" becomes "123456789012". The part
                        ' number needs at least 14 characters, or the indexing throws.
                        Dim checkPN2 As String = checkPN1(2) + checkPN1(3) + checkPN1(4) + checkPN1(5) + checkPN1(6) + checkPN1(7) + checkPN1(8) + checkPN1(9) + checkPN1(10) + checkPN1(11) + checkPN1(12) + checkPN1(13)
                        'label Receiver Exporter
                        Dim tempDesc As String = issuanceForm.txtDesc.Text
                        tempDesc = tempDesc.Trim
                        Dim labelFile As String
                        labelFile = labelPath(My.Settings.MaterialIDFolder, issuanceForm.txtSerial.Text)
                        Dim outputLabel1 As System.IO.StreamWriter
                        outputLabel1 = My.Computer.FileSystem.OpenTextFileWriter(labelFile, False, System.Text.Encoding.ASCII)
                        ' Only the label gets the shortened part number. The FIFO check and issue2
                        ' below still receive the full txtPN text.
                        outputLabel1.WriteLine(issuanceForm.txtSerial.Text + "," + checkPN2 + "," + issuanceForm.SupplierTextBox.Text + "," + issuanceForm.txtLot.Text + "," + tempDesc + "," + issuanceForm.txtMC.Text + ", , , ," + issuanceForm.txtQuantity.Text)
                        outputLabel1.Close()

                        Dim sharedLabelFile As String
                        sharedLabelFile = labelPath(My.Settings.SharedMaterialIDFolder, issuanceForm.txtSerial.Text)
                        Dim outputLabel2 As System.IO.StreamWriter
                        outputLabel2 = My.Computer.FileSystem.OpenTextFileWriter(sharedLabelFile, False, System.Text.Encoding.ASCII)
                        outputLabel2.WriteLine(issuanceForm.txtSerial.Text + "," + checkPN2 + "," + issuanceForm.SupplierTextBox.Text + "," + issuanceForm.txtLot.Text + "," + tempDesc + "," + issuanceForm.txtMC.Text + ", , , ," + issuanceForm.txtQuantity.Text)
                        outputLabel2.Close()

                        Dim fifo2 As String
                        fifo2 = part.checkFifo(issuanceForm.txtSerial.Text, issuanceForm.txtPN.Text)
                        If fifo2 > 0 Then
                            proceed = True
                            If MessageBox.Show("There are older " + fifo2 + " items are you sure you want to continue?", "Error", MessageBoxButtons.YesNo, MessageBoxIcon.Error) = Windows.Forms.DialogResult.Yes Then
                                fifoverify.Show()
                            End If

                        Else
                            part.issue2(issuanceForm.txtSerial.Text, issuanceForm.txtPN.Text, DateTime.Parse(issuanceForm.lblPDate.Text), loginForm.username, issuanceForm.cmbLine.SelectedItem.ToString, issuanceForm.cmbRev.SelectedItem.ToString, issuanceForm.cbopetname.Text.ToString, issuanceForm.txtOperator.Text)
                            MessageBox.Show("Parts Successfully Issued.", "Success")
                            issuanceForm.reset()
                            Me.Close()
                            issuanceForm.txtSerial.Focus()
                        End If
                    End If
                Else
                    ' issue2 and the FIFO prompt are only reached when part.issue returns False.
                    ' When it returns True, this handler does nothing further and the form stays
                    ' open.
                    If Not part.issue(issuanceForm.txtSerial.Text, issuanceForm.txtPN.Text, DateTime.Parse(issuanceForm.lblPDate.Text), loginForm.username, issuanceForm.cmbLine.SelectedItem.ToString, issuanceForm.cmbRev.SelectedItem.ToString, issuanceForm.txtOperator.Text) Then
                        Dim fifo22 As String
                        fifo22 = part.checkFifo(issuanceForm.txtSerial.Text, issuanceForm.txtPN.Text)
                        If fifo22 > 0 Then
                            If MessageBox.Show("There are older " + fifo22 + " items are you sure you want to continue?", "Error", MessageBoxButtons.YesNo, MessageBoxIcon.Error) = Windows.Forms.DialogResult.Yes Then
                                fifoverify.Show()
                            End If

                        Else
                            part.issue2(issuanceForm.txtSerial.Text, issuanceForm.txtPN.Text, DateTime.Parse(issuanceForm.lblPDate.Text), loginForm.username, issuanceForm.cmbLine.SelectedItem.ToString, issuanceForm.cmbRev.SelectedItem.ToString, issuanceForm.cbopetname.Text.ToString, issuanceForm.txtOperator.Text)
                            MessageBox.Show("Parts Successfully Issued.", "Success")
                            issuanceForm.reset()
                            Me.Close()
                            issuanceForm.txtSerial.Focus()
                        End If

                    End If


                End If


            End If

        End If
    End Sub

    ''' <summary>
    ''' Resolves the folder to a full path and makes sure it ends in a separator. It then appends
    ''' serial plus ".csv" and resolves that path again. For example, folder "C:\labels" with serial
    ''' "A1" gives "C:\labels\A1.csv". A serial of "..\A1" resolves to "C:\A1.csv", which fails the
    ''' prefix test.
    ''' </summary>
    Private Function labelPath(ByVal folder As String, ByVal serial As String) As String
        Dim baseDir As String = System.IO.Path.GetFullPath(folder)
        ' Without the trailing separator, a sibling folder such as "C:\labels2" would also pass
        ' the StartsWith test.
        If Not baseDir.EndsWith(System.IO.Path.DirectorySeparatorChar.ToString()) Then
            baseDir &= System.IO.Path.DirectorySeparatorChar
        End If
        Dim target As String = System.IO.Path.GetFullPath(baseDir & serial & ".csv")
        ' The prefix is compared ignoring case, so a resolved path that differs from the folder
        ' only in letter case is still accepted.
        If Not target.StartsWith(baseDir, StringComparison.OrdinalIgnoreCase) Then
            Throw New System.IO.IOException("Invalid serial number for label file: " & serial)
        End If
        Return target
    End Function

    ''' <summary>
    ''' Whenever textbox1 changes, its text is overwritten with txtsecret's current text, so
    ''' textbox1 always ends up showing the secret box's contents.
    ''' </summary>
    Private Sub textbox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles textbox1.TextChanged
        textbox1.Text = txtsecret.Text
    End Sub
    Private Sub verifymc_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
