' Checks a scanned label against the expected part number and, when they match, either sends the
' operator to maker-code verification or issues the part. When Enter is pressed, the handler cuts
' a 12-character part number out of the scan and compares it with txtpn. The cut starts at the
' first of GDM, G5B or G5D found in the scan, or at the start of the scan when none of them
' appears. Matching Enterprise-family numbers go to verifymc. When cmbLine reads 7, 9, 10, 11, 12
' or 13, the handler writes a CSV row to two folders and asks the PartsRecords instance how many
' older items exist before calling issue2. On any other line value it calls issue first. Every
' other input comes from fields on issuanceForm and loginForm, so those forms must already be
' filled in when this one receives Enter.
Imports System.IO
Imports System.Data.SqlClient
Public Class verifypn
    Dim proceed As Boolean = False
    Dim conn As SqlConnection
    Dim cmd As SqlCommand
    ''' <summary>
    ''' Does nothing for any key except Enter, so the scan can build up in txtsecret and is
    ''' processed once at the end. The prefix branches are tried in the order GDM, G5B, G5D, then
    ''' the fallback. The first prefix found anywhere in the scan wins, so a scan that contains both
    ''' GDM and G5B is cut at GDM.
    ''' </summary>
    Private Sub txtsecret_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtsecret.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Taken from the raw scan and refilled from the 12-character cut in each branch, so
            ' chars(3) and chars(4) index the extracted part number.
            Dim chars() As Char = txtsecret.Text
            ' The PartsRecords object is built from the raw, uncut scan text. Later calls to it
            ' pass the serial and part number from issuanceForm explicitly.
            Dim records As New PartsRecords(txtsecret.Text)


            Dim cans As New makerCode



            ' Copies the raw scan into txtshow before any cutting, so the operator still sees what
            ' was read after txtsecret is replaced by the 12-character cut.
            txtshow.Text = txtsecret.Text

            If txtsecret.Text.Contains("GDM") Then
                ' Cuts 12 characters starting at the first GDM in the trimmed scan. Trim is
                ' applied inside both IndexOf and Substring, so the offset refers to the same
                ' string. Example: trimmed text LOT1GDM460ABCDEF9Q gives IndexOf 4, and
                ' Substring(4, 12) returns GDM460ABCDEF. If fewer than 12 characters run from GDM
                ' to the end, Substring throws ArgumentOutOfRangeException.
                txtsecret.Text = Trim(txtsecret.Text).Substring(Trim(txtsecret.Text).IndexOf("GDM"), 12)
                ' With the example above, chars(3) is 4 and chars(4) is 6, which are the two
                ' characters right after the prefix.
                chars = txtsecret.Text.ToCharArray()
                ' txtsecret now holds the cut text, which begins with GDM, so IndexOf returns 0
                ' and this second cut yields the same 12 characters. The comparison with txtpn is
                ' exact and case-sensitive, and only txtpn is trimmed.
                If (Trim(txtsecret.Text).Substring(Trim(txtsecret.Text).IndexOf("GDM"), 12)) = txtpn.Text.Trim Then
                    ' For the Enterprise family, part number characters 3-4 of "46", "47" or "10"
                    ' need maker-code verification. The form is hidden rather than closed, so its
                    ' instance and fields stay alive for that step.
                    If chars(3) = "4" And chars(4) = "6" And issuanceForm.txtFamily.Text = "Enterprise" Then
                        verifymc.Show()
                        Me.Hide()
                    ElseIf chars(3) = "4" And chars(4) = "7" And issuanceForm.txtFamily.Text = "Enterprise" Then
                        verifymc.Show()
                        Me.Hide()
                    ElseIf chars(3) = "1" And chars(4) = "0" And issuanceForm.txtFamily.Text = "Enterprise" Then
                        verifymc.Show()
                        Me.Hide()
                    ElseIf issuanceForm.cmbLine.Text.ToString = "7"Or issuanceForm.cmbLine.Text.ToString = "9" Or issuanceForm.cmbLine.Text.ToString = "10" Or issuanceForm.cmbLine.Text.ToString = "11"Or issuanceForm.cmbLine.Text.ToString = "12" Or issuanceForm.cmbLine.Text.ToString = "13" Then
                        ' Turning the issuance form's part number into a Char array lets the next
                        ' test read its first character. An empty part number makes chars1(0)
                        ' throw IndexOutOfRangeException.
                        Dim chars1() As Char = issuanceForm.txtPN.Text

                        ' Part numbers beginning with M or G go into the CSV unchanged. Any other
                        ' first character takes the shortened form built in the Else branch.
                        If chars1(0) = "M" Or chars1(0) = "G" Then

                            Dim desc As String = issuanceForm.txtDesc.Text
                            ' Only the description is trimmed before writing. Every other field
                            ' goes into the CSV exactly as it appears on the issuance form.
                            desc = desc.Trim

                            ' The file is named after the serial number, so issuing the same
                            ' serial again replaces its file instead of adding a second one.
                            ' MaterialIDFolder is concatenated directly with the serial, so the
                            ' setting must already end with a path separator.
                            Dim path As String = My.Settings.MaterialIDFolder & issuanceForm.txtSerial.Text & ".csv"

                            ' Append is False, so any existing file at this path is overwritten.
                            ' ASCII encoding writes characters outside the ASCII range as question
                            ' marks.
                            Dim objWriterA As IO.StreamWriter = My.Computer.FileSystem.OpenTextFileWriter(path, False, System.Text.Encoding.ASCII)
                            ' Writes one 10-column row in this order: serial, part number,
                            ' supplier, lot, trimmed description, txtMC, three columns each
                            ' holding a single space, then quantity. Values are joined with commas
                            ' and are not quoted.
                            objWriterA.WriteLine(issuanceForm.txtSerial.Text & "," & issuanceForm.txtPN.Text & "," & issuanceForm.SupplierTextBox.Text & "," & issuanceForm.txtLot.Text & "," & desc & "," & issuanceForm.txtMC.Text & ", , , ," & issuanceForm.txtQuantity.Text)
                            ' Closing flushes the row and releases the file before the shared copy
                            ' is written.
                            objWriterA.Close()


                            ' The same row goes to SharedMaterialIDFolder, which also needs a
                            ' trailing separator because the serial is appended to it directly.
                            Dim path1 As String = My.Settings.SharedMaterialIDFolder & issuanceForm.txtSerial.Text & ".csv"

                            Dim objWriterA1 As IO.StreamWriter = My.Computer.FileSystem.OpenTextFileWriter(path1, False, System.Text.Encoding.ASCII)
                            objWriterA1.WriteLine(issuanceForm.txtSerial.Text & "," & issuanceForm.txtPN.Text & "," & issuanceForm.SupplierTextBox.Text & "," & issuanceForm.txtLot.Text & "," & desc & "," & issuanceForm.txtMC.Text & ", , , ," & issuanceForm.txtQuantity.Text)
                            objWriterA1.Close()


                            ' Both CSV files already exist at this point, whether or not the part
                            ' ends up issued. The checkFifo result is treated as a count of older
                            ' items, and comparing it with 0 converts the returned string to a
                            ' number.
                            Dim olderCount As String = records.checkFifo(issuanceForm.txtSerial.Text, issuanceForm.txtPN.Text)
                            If olderCount > 0 Then
                                ' Yes opens fifoverify and leaves this form open. No does nothing
                                ' further. Neither answer calls issue2 from here.
                                If MessageBox.Show("There are older " & olderCount & " items are you sure you want to continue?", "Error", MessageBoxButtons.YesNo, MessageBoxIcon.Error) = System.Windows.Forms.DialogResult.Yes Then
                                    fifoverify.Show()
                                End If
                            Else

                                ' Issues the part when no older items are reported. lblPDate must
                                ' hold text that Date.Parse accepts under the current culture.
                                ' cmbLine must have an item selected from its list, because with
                                ' no selection SelectedItem.ToString throws
                                ' NullReferenceException.
                                records.issue2(issuanceForm.txtSerial.Text, issuanceForm.txtPN.Text, Date.Parse(issuanceForm.lblPDate.Text), loginForm.username, issuanceForm.cmbLine.SelectedItem.ToString, issuanceForm.cmbRev.Text.ToString, issuanceForm.cbopetname.Text.ToString, issuanceForm.txtOperator.Text)
                                MessageBox.Show("Parts Successfully Issued.", "Success")
                                ' reset clears the issuance form for the next serial. Focus
                                ' returns to its serial box before this form closes.
                                issuanceForm.reset()
                                issuanceForm.txtSerial.Focus()
                                Me.Close()
                            End If


                        Else
                            ' Drops the first two characters and keeps the next twelve, at indexes
                            ' 2 to 13. Example: XYGDM460ABCDEF becomes GDM460ABCDEF. A part number
                            ' shorter than 14 characters throws IndexOutOfRangeException, and any
                            ' characters past index 13 are left out.
                            Dim shortPN As String = chars1(2) & chars1(3) & chars1(4) & chars1(5) & chars1(6) & chars1(7) & chars1(8) & chars1(9) & chars1(10) & chars1(11) & chars1(12) & chars1(13)
                            Dim desc As String = issuanceForm.txtDesc.Text
                            desc = desc.Trim

                            Dim path As String = My.Settings.MaterialIDFolder & issuanceForm.txtSerial.Text & ".csv"

                            Dim objWriterA As IO.StreamWriter = My.Computer.FileSystem.OpenTextFileWriter(path, False, System.Text.Encoding.ASCII)
                            ' Same 10-column row as the M/G path, except the second column holds
                            ' the shortened part number.
                            objWriterA.WriteLine(issuanceForm.txtSerial.Text & "," & shortPN & "," & issuanceForm.SupplierTextBox.Text & "," & issuanceForm.txtLot.Text & "," & desc & "," & issuanceForm.txtMC.Text & ", , , ," & issuanceForm.txtQuantity.Text)
                            objWriterA.Close()


                            Dim path1 As String = My.Settings.SharedMaterialIDFolder & issuanceForm.txtSerial.Text & ".csv"

                            Dim objWriterA1 As IO.StreamWriter = My.Computer.FileSystem.OpenTextFileWriter(path1, False, System.Text.Encoding.ASCII)
                            objWriterA1.WriteLine(issuanceForm.txtSerial.Text & "," & shortPN & "," & issuanceForm.SupplierTextBox.Text & "," & issuanceForm.txtLot.Text & "," & desc & "," & issuanceForm.txtMC.Text & ", , , ," & issuanceForm.txtQuantity.Text)
                            objWriterA1.Close()



                            ' The FIFO check still uses the full txtPN value rather than shortPN,
                            ' so only the CSV files carry the shortened form.
                            Dim myfifo As String = records.checkFifo(issuanceForm.txtSerial.Text, issuanceForm.txtPN.Text)

                            If myfifo > 0 Then
                                ' proceed is set here, on the shortened-number paths when older
                                ' items exist, before the operator answers the prompt.
                                proceed = True
                                If MessageBox.Show("There are older " & myfifo & " items are you sure you want to continue?", "Error", MessageBoxButtons.YesNo, MessageBoxIcon.Error) = System.Windows.Forms.DialogResult.Yes Then
                                    fifoverify.Show()
                                End If
                            Else
                                ' Same issue2 call as the M/G path, and it also passes the full
                                ' txtPN value.
                                records.issue2(issuanceForm.txtSerial.Text, issuanceForm.txtPN.Text, Date.Parse(issuanceForm.lblPDate.Text), loginForm.username, issuanceForm.cmbLine.SelectedItem.ToString, issuanceForm.cmbRev.Text.ToString, issuanceForm.cbopetname.Text.ToString, issuanceForm.txtOperator.Text)
                                MessageBox.Show("Parts Successfully Issued.", "Success")
                                issuanceForm.reset()
                                ' On this path the form closes before focus moves to the serial
                                ' box, which is the reverse of the M/G path above.
                                Me.Close()
                                issuanceForm.txtSerial.Focus()
                            End If


                        End If
                    Else
                        ' For any other line value, issue is tried first. It receives cmbLine.Text
                        ' rather than SelectedItem and no cbopetname value. Only a False result
                        ' leads to the FIFO check and issue2. A True result ends the handler with
                        ' this form still open and no message shown.
                        If Not records.issue(issuanceForm.txtSerial.Text, issuanceForm.txtPN.Text, Date.Parse(issuanceForm.lblPDate.Text), loginForm.username, issuanceForm.cmbLine.Text.ToString, issuanceForm.cmbRev.Text.ToString, issuanceForm.txtOperator.Text) Then
                            Dim olderCount As String = records.checkFifo(issuanceForm.txtSerial.Text, issuanceForm.txtPN.Text)
                            If olderCount > 0 Then
                                If MessageBox.Show("There are older " & olderCount & " items are you sure you want to continue?", "Error", MessageBoxButtons.YesNo, MessageBoxIcon.Error) = System.Windows.Forms.DialogResult.Yes Then
                                    fifoverify.Show()
                                End If
                            Else

                                ' Follows the same order as the line-specific paths: issue2,
                                ' success message, reset, close, then refocus the serial box.
                                records.issue2(issuanceForm.txtSerial.Text, issuanceForm.txtPN.Text, Date.Parse(issuanceForm.lblPDate.Text), loginForm.username, issuanceForm.cmbLine.SelectedItem.ToString, issuanceForm.cmbRev.Text.ToString, issuanceForm.cbopetname.Text.ToString, issuanceForm.txtOperator.Text)
                                MessageBox.Show("Parts Successfully Issued.", "Success")
                                issuanceForm.reset()
                                Me.Close()
                                issuanceForm.txtSerial.Focus()
                            End If
                        End If
                    End If
                Else
                    ' The cut scan differs from txtpn. NotificationForm is shown modally with the
                    ' mismatch text, then the scan box is cleared and refocused for a new scan.
                    ' Nothing is written or issued in this case.
                    NotificationForm.text = "Part Number Mismatch"
                    NotificationForm.ShowDialog()
                    txtsecret.Text = ""
                    txtsecret.Focus()
                End If

            ElseIf txtsecret.Text.Contains("G5B") Then
                ' Same 12-character cut as the GDM branch, anchored on G5B. This branch is reached
                ' only when the scan contains no GDM at all.
                txtsecret.Text = Trim(txtsecret.Text).Substring(Trim(txtsecret.Text).IndexOf("G5B"), 12)
                chars = txtsecret.Text.ToCharArray()
                ' As in the GDM branch, the second cut starts at index 0 and returns the text
                ' unchanged before it is compared with txtpn.
                If (Trim(txtsecret.Text).Substring(Trim(txtsecret.Text).IndexOf("G5B"), 12)) = txtpn.Text.Trim Then
                    ' Same maker-code rule as the GDM branch, reading the cut part number.
                    If chars(3) = "4" And chars(4) = "6" And issuanceForm.txtFamily.Text = "Enterprise" Then
                        verifymc.Show()
                        Me.Hide()
                    ElseIf chars(3) = "4" And chars(4) = "7" And issuanceForm.txtFamily.Text = "Enterprise" Then
                        verifymc.Show()
                        Me.Hide()
                    ElseIf chars(3) = "1" And chars(4) = "0" And issuanceForm.txtFamily.Text = "Enterprise" Then
                        verifymc.Show()
                        Me.Hide()
                    ElseIf issuanceForm.cmbLine.Text.ToString = "7"Or issuanceForm.cmbLine.Text.ToString = "9" Or issuanceForm.cmbLine.Text.ToString = "10" Or issuanceForm.cmbLine.Text.ToString = "11"Or issuanceForm.cmbLine.Text.ToString = "12" Or issuanceForm.cmbLine.Text.ToString = "13" Then


                        ' For line values 7 and 9 to 13, this branch follows the same
                        ' write-then-FIFO sequence as the GDM branch, reading the issuance form's
                        ' part number rather than the scan.
                        Dim chars1() As Char = issuanceForm.txtPN.Text

                        If chars1(0) = "M" Or chars1(0) = "G" Then

                            Dim desc As String = issuanceForm.txtDesc.Text
                            desc = desc.Trim

                            Dim path As String = My.Settings.MaterialIDFolder & issuanceForm.txtSerial.Text & ".csv"

                            ' Overwrites the serial's CSV in MaterialIDFolder with an ASCII row.
                            ' The shared copy follows with the identical row.
                            Dim objWriterA As IO.StreamWriter = My.Computer.FileSystem.OpenTextFileWriter(path, False, System.Text.Encoding.ASCII)
                            objWriterA.WriteLine(issuanceForm.txtSerial.Text & "," & issuanceForm.txtPN.Text & "," & issuanceForm.SupplierTextBox.Text & "," & issuanceForm.txtLot.Text & "," & desc & "," & issuanceForm.txtMC.Text & ", , , ," & issuanceForm.txtQuantity.Text)
                            objWriterA.Close()


                            Dim path1 As String = My.Settings.SharedMaterialIDFolder & issuanceForm.txtSerial.Text & ".csv"

                            Dim objWriterA1 As IO.StreamWriter = My.Computer.FileSystem.OpenTextFileWriter(path1, False, System.Text.Encoding.ASCII)
                            objWriterA1.WriteLine(issuanceForm.txtSerial.Text & "," & issuanceForm.txtPN.Text & "," & issuanceForm.SupplierTextBox.Text & "," & issuanceForm.txtLot.Text & "," & desc & "," & issuanceForm.txtMC.Text & ", , , ," & issuanceForm.txtQuantity.Text)
                            objWriterA1.Close()


                            ' The older-item count from checkFifo decides between the confirmation
                            ' prompt and an immediate issue2.
                            Dim olderCount As String = records.checkFifo(issuanceForm.txtSerial.Text, issuanceForm.txtPN.Text)
                            If olderCount > 0 Then
                                If MessageBox.Show("There are older " & olderCount & " items are you sure you want to continue?", "Error", MessageBoxButtons.YesNo, MessageBoxIcon.Error) = System.Windows.Forms.DialogResult.Yes Then
                                    fifoverify.Show()
                                End If
                            Else

                                records.issue2(issuanceForm.txtSerial.Text, issuanceForm.txtPN.Text, Date.Parse(issuanceForm.lblPDate.Text), loginForm.username, issuanceForm.cmbLine.SelectedItem.ToString, issuanceForm.cmbRev.Text.ToString, issuanceForm.cbopetname.Text.ToString, issuanceForm.txtOperator.Text)
                                MessageBox.Show("Parts Successfully Issued.", "Success")
                                issuanceForm.reset()
                                Me.Close()
                                issuanceForm.txtSerial.Focus()
                            End If


                        Else
                            ' Same twelve-character slice at indexes 2 to 13 as in the GDM branch,
                            ' so txtPN needs at least 14 characters here.
                            Dim shortPN As String = chars1(2) & chars1(3) & chars1(4) & chars1(5) & chars1(6) & chars1(7) & chars1(8) & chars1(9) & chars1(10) & chars1(11) & chars1(12) & chars1(13)
                            Dim desc As String = issuanceForm.txtDesc.Text
                            desc = desc.Trim

                            Dim path As String = My.Settings.MaterialIDFolder & issuanceForm.txtSerial.Text & ".csv"

                            Dim objWriterA As IO.StreamWriter = My.Computer.FileSystem.OpenTextFileWriter(path, False, System.Text.Encoding.ASCII)
                            objWriterA.WriteLine(issuanceForm.txtSerial.Text & "," & shortPN & "," & issuanceForm.SupplierTextBox.Text & "," & issuanceForm.txtLot.Text & "," & desc & "," & issuanceForm.txtMC.Text & ", , , ," & issuanceForm.txtQuantity.Text)
                            objWriterA.Close()


                            Dim path1 As String = My.Settings.SharedMaterialIDFolder & issuanceForm.txtSerial.Text & ".csv"

                            Dim objWriterA1 As IO.StreamWriter = My.Computer.FileSystem.OpenTextFileWriter(path1, False, System.Text.Encoding.ASCII)
                            objWriterA1.WriteLine(issuanceForm.txtSerial.Text & "," & shortPN & "," & issuanceForm.SupplierTextBox.Text & "," & issuanceForm.txtLot.Text & "," & desc & "," & issuanceForm.txtMC.Text & ", , , ," & issuanceForm.txtQuantity.Text)
                            objWriterA1.Close()

                            ' The FIFO check again uses the full txtPN, so the CSV and the issue
                            ' records receive different part number forms on this path.
                            Dim myfifo As String = records.checkFifo(issuanceForm.txtSerial.Text, issuanceForm.txtPN.Text)
                            If myfifo > 0 Then
                                proceed = True
                                If MessageBox.Show("There are older " & myfifo & " items are you sure you want to continue?", "Error", MessageBoxButtons.YesNo, MessageBoxIcon.Error) = System.Windows.Forms.DialogResult.Yes Then
                                    fifoverify.Show()
                                End If
                            Else

                                records.issue2(issuanceForm.txtSerial.Text, issuanceForm.txtPN.Text, Date.Parse(issuanceForm.lblPDate.Text), loginForm.username, issuanceForm.cmbLine.SelectedItem.ToString, issuanceForm.cmbRev.Text.ToString, issuanceForm.cbopetname.Text.ToString, issuanceForm.txtOperator.Text)
                                MessageBox.Show("Parts Successfully Issued.", "Success")
                                issuanceForm.reset()
                                Me.Close()
                                issuanceForm.txtSerial.Focus()
                            End If
                        End If


                    Else
                        ' issue is tried first. A True result ends handling with the form left
                        ' open, and a False result falls through to the FIFO check below.
                        If Not records.issue(issuanceForm.txtSerial.Text, issuanceForm.txtPN.Text, Date.Parse(issuanceForm.lblPDate.Text), loginForm.username, issuanceForm.cmbLine.Text.ToString, issuanceForm.cmbRev.Text.ToString, issuanceForm.txtOperator.Text) Then

                            Dim myfifo As String = records.checkFifo(issuanceForm.txtSerial.Text, issuanceForm.txtPN.Text)
                            If myfifo > 0 Then
                                If MessageBox.Show("There are older " & myfifo & " items are you sure you want to continue?", "Error", MessageBoxButtons.YesNo, MessageBoxIcon.Error) = System.Windows.Forms.DialogResult.Yes Then
                                    fifoverify.Show()
                                End If
                            Else
                                records.issue2(issuanceForm.txtSerial.Text, issuanceForm.txtPN.Text, Date.Parse(issuanceForm.lblPDate.Text), loginForm.username, issuanceForm.cmbLine.SelectedItem.ToString, issuanceForm.cmbRev.Text.ToString, issuanceForm.cbopetname.Text.ToString, issuanceForm.txtOperator.Text)
                                MessageBox.Show("Parts Successfully Issued.", "Success")
                                issuanceForm.reset()
                                Me.Close()
                                issuanceForm.txtSerial.Focus()
                            End If
                        End If

                    End If
                Else
                    ' Mismatch handling matches the GDM branch: a modal notice, then the scan box
                    ' is cleared and refocused.
                    NotificationForm.text = "Part Number Mismatch"
                    NotificationForm.ShowDialog()
                    txtsecret.Text = ""
                    txtsecret.Focus()
                End If
            ElseIf txtsecret.Text.Contains("G5D") Then
                ' G5D branch, reached only when the scan contains neither GDM nor G5B. The cut
                ' starts at the first G5D and needs 12 characters from there to the end.
                txtsecret.Text = Trim(txtsecret.Text).Substring(Trim(txtsecret.Text).IndexOf("G5D"), 12)
                chars = txtsecret.Text.ToCharArray()
                ' The second cut again starts at index 0, so this compares the stored 12-character
                ' cut with the trimmed txtpn.
                If (Trim(txtsecret.Text).Substring(Trim(txtsecret.Text).IndexOf("G5D"), 12)) = txtpn.Text.Trim Then
                    ' Same maker-code rule, reading the cut part number.
                    If chars(3) = "4" And chars(4) = "6" And issuanceForm.txtFamily.Text = "Enterprise" Then
                        verifymc.Show()
                        Me.Hide()
                    ElseIf chars(3) = "4" And chars(4) = "7" And issuanceForm.txtFamily.Text = "Enterprise" Then
                        verifymc.Show()
                        Me.Hide()
                    ElseIf chars(3) = "1" And chars(4) = "0" And issuanceForm.txtFamily.Text = "Enterprise" Then
                        verifymc.Show()
                        Me.Hide()
                    ElseIf issuanceForm.cmbLine.Text.ToString = "7"Or issuanceForm.cmbLine.Text.ToString = "9" Or issuanceForm.cmbLine.Text.ToString = "10" Or issuanceForm.cmbLine.Text.ToString = "11"Or issuanceForm.cmbLine.Text.ToString = "12" Or issuanceForm.cmbLine.Text.ToString = "13" Then


                        ' Line values 7 and 9 to 13 take the CSV path here too. The first
                        ' character of the issuance form's part number selects the full or
                        ' shortened column value.
                        Dim chars1() As Char = issuanceForm.txtPN.Text

                        If chars1(0) = "M" Or chars1(0) = "G" Then

                            Dim desc As String = issuanceForm.txtDesc.Text
                            desc = desc.Trim

                            Dim path As String = My.Settings.MaterialIDFolder & issuanceForm.txtSerial.Text & ".csv"

                            ' Replaces any earlier CSV for this serial in MaterialIDFolder with
                            ' the current issuance form values.
                            Dim objWriterA As IO.StreamWriter = My.Computer.FileSystem.OpenTextFileWriter(path, False, System.Text.Encoding.ASCII)
                            objWriterA.WriteLine(issuanceForm.txtSerial.Text & "," & issuanceForm.txtPN.Text & "," & issuanceForm.SupplierTextBox.Text & "," & issuanceForm.txtLot.Text & "," & desc & "," & issuanceForm.txtMC.Text & ", , , ," & issuanceForm.txtQuantity.Text)
                            objWriterA.Close()


                            Dim path1 As String = My.Settings.SharedMaterialIDFolder & issuanceForm.txtSerial.Text & ".csv"

                            Dim objWriterA1 As IO.StreamWriter = My.Computer.FileSystem.OpenTextFileWriter(path1, False, System.Text.Encoding.ASCII)
                            objWriterA1.WriteLine(issuanceForm.txtSerial.Text & "," & issuanceForm.txtPN.Text & "," & issuanceForm.SupplierTextBox.Text & "," & issuanceForm.txtLot.Text & "," & desc & "," & issuanceForm.txtMC.Text & ", , , ," & issuanceForm.txtQuantity.Text)
                            objWriterA1.Close()


                            ' If checkFifo reports older items, the operator is asked first.
                            ' Otherwise the part is issued at once.
                            Dim olderCount As String = records.checkFifo(issuanceForm.txtSerial.Text, issuanceForm.txtPN.Text)
                            If olderCount > 0 Then
                                If MessageBox.Show("There are older " & olderCount & " items are you sure you want to continue?", "Error", MessageBoxButtons.YesNo, MessageBoxIcon.Error) = System.Windows.Forms.DialogResult.Yes Then
                                    fifoverify.Show()
                                End If
                            Else

                                records.issue2(issuanceForm.txtSerial.Text, issuanceForm.txtPN.Text, Date.Parse(issuanceForm.lblPDate.Text), loginForm.username, issuanceForm.cmbLine.SelectedItem.ToString, issuanceForm.cmbRev.Text.ToString, issuanceForm.cbopetname.Text.ToString, issuanceForm.txtOperator.Text)
                                MessageBox.Show("Parts Successfully Issued.", "Success")
                                issuanceForm.reset()
                                Me.Close()
                                issuanceForm.txtSerial.Focus()
                            End If


                        Else
                            ' Shortened part number taken from indexes 2 to 13 of txtPN, as in the
                            ' branches above.
                            Dim shortPN As String = chars1(2) & chars1(3) & chars1(4) & chars1(5) & chars1(6) & chars1(7) & chars1(8) & chars1(9) & chars1(10) & chars1(11) & chars1(12) & chars1(13)
                            Dim desc As String = issuanceForm.txtDesc.Text
                            desc = desc.Trim

                            Dim path As String = My.Settings.MaterialIDFolder & issuanceForm.txtSerial.Text & ".csv"

                            Dim objWriterA As IO.StreamWriter = My.Computer.FileSystem.OpenTextFileWriter(path, False, System.Text.Encoding.ASCII)
                            objWriterA.WriteLine(issuanceForm.txtSerial.Text & "," & shortPN & "," & issuanceForm.SupplierTextBox.Text & "," & issuanceForm.txtLot.Text & "," & desc & "," & issuanceForm.txtMC.Text & ", , , ," & issuanceForm.txtQuantity.Text)
                            objWriterA.Close()


                            Dim path1 As String = My.Settings.SharedMaterialIDFolder & issuanceForm.txtSerial.Text & ".csv"

                            Dim objWriterA1 As IO.StreamWriter = My.Computer.FileSystem.OpenTextFileWriter(path1, False, System.Text.Encoding.ASCII)
                            objWriterA1.WriteLine(issuanceForm.txtSerial.Text & "," & shortPN & "," & issuanceForm.SupplierTextBox.Text & "," & issuanceForm.txtLot.Text & "," & desc & "," & issuanceForm.txtMC.Text & ", , , ," & issuanceForm.txtQuantity.Text)
                            objWriterA1.Close()

                            ' The FIFO check uses the full part number, and proceed is set when
                            ' older items are reported.
                            Dim myfifo As String = records.checkFifo(issuanceForm.txtSerial.Text, issuanceForm.txtPN.Text)
                            If myfifo > 0 Then
                                proceed = True
                                If MessageBox.Show("There are older " & myfifo & " items are you sure you want to continue?", "Error", MessageBoxButtons.YesNo, MessageBoxIcon.Error) = System.Windows.Forms.DialogResult.Yes Then
                                    fifoverify.Show()
                                End If
                            Else

                                records.issue2(issuanceForm.txtSerial.Text, issuanceForm.txtPN.Text, Date.Parse(issuanceForm.lblPDate.Text), loginForm.username, issuanceForm.cmbLine.SelectedItem.ToString, issuanceForm.cmbRev.Text.ToString, issuanceForm.cbopetname.Text.ToString, issuanceForm.txtOperator.Text)
                                MessageBox.Show("Parts Successfully Issued.", "Success")
                                issuanceForm.reset()
                                Me.Close()
                                issuanceForm.txtSerial.Focus()
                            End If
                        End If


                    Else
                        ' Unlike the GDM and G5B branches, this issue call passes
                        ' cmbLine.SelectedItem. A line value that is typed but not selected from
                        ' the list throws NullReferenceException here instead of being issued.
                        If Not records.issue(issuanceForm.txtSerial.Text, issuanceForm.txtPN.Text, Date.Parse(issuanceForm.lblPDate.Text), loginForm.username, issuanceForm.cmbLine.SelectedItem.ToString, issuanceForm.cmbRev.Text.ToString, issuanceForm.txtOperator.Text) Then

                            Dim myfifo As String = records.checkFifo(issuanceForm.txtSerial.Text, issuanceForm.txtPN.Text)
                            If myfifo > 0 Then
                                If MessageBox.Show("There are older " & myfifo & " items are you sure you want to continue?", "Error", MessageBoxButtons.YesNo, MessageBoxIcon.Error) = System.Windows.Forms.DialogResult.Yes Then
                                    fifoverify.Show()
                                End If
                            Else
                                ' Issued only when issue returned False and checkFifo reported no
                                ' older items.
                                records.issue2(issuanceForm.txtSerial.Text, issuanceForm.txtPN.Text, Date.Parse(issuanceForm.lblPDate.Text), loginForm.username, issuanceForm.cmbLine.SelectedItem.ToString, issuanceForm.cmbRev.Text.ToString, issuanceForm.cbopetname.Text.ToString, issuanceForm.txtOperator.Text)
                                MessageBox.Show("Parts Successfully Issued.", "Success")
                                issuanceForm.reset()
                                Me.Close()
                                issuanceForm.txtSerial.Focus()
                            End If
                        End If
                    End If
                Else
                    ' Same mismatch handling as the other prefixes. The scan is cleared so the
                    ' next Enter processes a fresh scan.
                    NotificationForm.text = "Part Number Mismatch"
                    NotificationForm.ShowDialog()
                    txtsecret.Text = ""
                    txtsecret.Focus()
                End If
            Else

                ' Fallback for scans that contain none of the three prefixes: the first 12
                ' characters of the trimmed scan are kept. Example: trimmed ABC4612345XYZ9 becomes
                ' ABC4612345XY. A trimmed scan shorter than 12 characters makes Substring throw
                ' ArgumentOutOfRangeException.
                txtsecret.Text = Trim(txtsecret.Text).Substring(0, 12)
                chars = txtsecret.Text.ToCharArray()
                ' Compares the cut directly because no prefix offset applies, and leading spaces
                ' were already removed by the Trim inside the cut.
                If Trim(txtsecret.Text) = txtpn.Text.Trim Then
                    ' Same maker-code rule, reading the cut part number.
                    If chars(3) = "4" And chars(4) = "6" And issuanceForm.txtFamily.Text = "Enterprise" Then
                        verifymc.Show()
                        Me.Hide()
                    ElseIf chars(3) = "4" And chars(4) = "7" And issuanceForm.txtFamily.Text = "Enterprise" Then
                        verifymc.Show()
                        Me.Hide()
                    ElseIf chars(3) = "1" And chars(4) = "0" And issuanceForm.txtFamily.Text = "Enterprise" Then
                        verifymc.Show()
                        Me.Hide()
                    ElseIf issuanceForm.cmbLine.Text.ToString = "7"Or issuanceForm.cmbLine.Text.ToString = "9" Or issuanceForm.cmbLine.Text.ToString = "10" Or issuanceForm.cmbLine.Text.ToString = "11"Or issuanceForm.cmbLine.Text.ToString = "12" Or issuanceForm.cmbLine.Text.ToString = "13" Then




                        ' For line values 7 and 9 to 13, the fallback branch also writes the CSV
                        ' files before checking FIFO, using the issuance form's part number.
                        Dim chars1() As Char = issuanceForm.txtPN.Text

                        ' An M or G first character keeps the full part number in the CSV. Any
                        ' other first character leads to the shortened form.
                        If chars1(0) = "M" Or chars1(0) = "G" Then

                            Dim desc As String = issuanceForm.txtDesc.Text
                            desc = desc.Trim

                            Dim path As String = My.Settings.MaterialIDFolder & issuanceForm.txtSerial.Text & ".csv"

                            ' Overwrites the serial's file in MaterialIDFolder. The same row is
                            ' then written to SharedMaterialIDFolder.
                            Dim objWriterA As IO.StreamWriter = My.Computer.FileSystem.OpenTextFileWriter(path, False, System.Text.Encoding.ASCII)
                            objWriterA.WriteLine(issuanceForm.txtSerial.Text & "," & issuanceForm.txtPN.Text & "," & issuanceForm.SupplierTextBox.Text & "," & issuanceForm.txtLot.Text & "," & desc & "," & issuanceForm.txtMC.Text & ", , , ," & issuanceForm.txtQuantity.Text)
                            objWriterA.Close()


                            Dim path1 As String = My.Settings.SharedMaterialIDFolder & issuanceForm.txtSerial.Text & ".csv"

                            Dim objWriterA1 As IO.StreamWriter = My.Computer.FileSystem.OpenTextFileWriter(path1, False, System.Text.Encoding.ASCII)
                            objWriterA1.WriteLine(issuanceForm.txtSerial.Text & "," & issuanceForm.txtPN.Text & "," & issuanceForm.SupplierTextBox.Text & "," & issuanceForm.txtLot.Text & "," & desc & "," & issuanceForm.txtMC.Text & ", , , ," & issuanceForm.txtQuantity.Text)
                            objWriterA1.Close()


                            ' A positive count of older items triggers the confirmation prompt.
                            ' Zero leads straight to issue2.
                            Dim olderCount As String = records.checkFifo(issuanceForm.txtSerial.Text, issuanceForm.txtPN.Text)
                            If olderCount > 0 Then
                                If MessageBox.Show("There are older " & olderCount & " items are you sure you want to continue?", "Error", MessageBoxButtons.YesNo, MessageBoxIcon.Error) = System.Windows.Forms.DialogResult.Yes Then
                                    fifoverify.Show()
                                End If
                            Else

                                records.issue2(issuanceForm.txtSerial.Text, issuanceForm.txtPN.Text, Date.Parse(issuanceForm.lblPDate.Text), loginForm.username, issuanceForm.cmbLine.SelectedItem.ToString, issuanceForm.cmbRev.Text.ToString, issuanceForm.cbopetname.Text.ToString, issuanceForm.txtOperator.Text)
                                MessageBox.Show("Parts Successfully Issued.", "Success")
                                issuanceForm.reset()
                                ' Focus moves to the serial box before this form closes, the same
                                ' order as the GDM M/G path.
                                issuanceForm.txtSerial.Focus()
                                Me.Close()

                            End If


                        Else
                            ' Keeps indexes 2 to 13 of txtPN, which needs at least 14 characters,
                            ' and writes that slice into the second CSV column.
                            Dim shortPN As String = chars1(2) & chars1(3) & chars1(4) & chars1(5) & chars1(6) & chars1(7) & chars1(8) & chars1(9) & chars1(10) & chars1(11) & chars1(12) & chars1(13)
                            Dim desc As String = issuanceForm.txtDesc.Text
                            desc = desc.Trim

                            Dim path As String = My.Settings.MaterialIDFolder & issuanceForm.txtSerial.Text & ".csv"

                            Dim objWriterA As IO.StreamWriter = My.Computer.FileSystem.OpenTextFileWriter(path, False, System.Text.Encoding.ASCII)
                            objWriterA.WriteLine(issuanceForm.txtSerial.Text & "," & shortPN & "," & issuanceForm.SupplierTextBox.Text & "," & issuanceForm.txtLot.Text & "," & desc & "," & issuanceForm.txtMC.Text & ", , , ," & issuanceForm.txtQuantity.Text)
                            objWriterA.Close()


                            Dim path1 As String = My.Settings.SharedMaterialIDFolder & issuanceForm.txtSerial.Text & ".csv"

                            Dim objWriterA1 As IO.StreamWriter = My.Computer.FileSystem.OpenTextFileWriter(path1, False, System.Text.Encoding.ASCII)
                            objWriterA1.WriteLine(issuanceForm.txtSerial.Text & "," & shortPN & "," & issuanceForm.SupplierTextBox.Text & "," & issuanceForm.txtLot.Text & "," & desc & "," & issuanceForm.txtMC.Text & ", , , ," & issuanceForm.txtQuantity.Text)
                            objWriterA1.Close()

                            ' The FIFO check runs on the full txtPN, and proceed is set when older
                            ' items exist.
                            Dim myfifo As String = records.checkFifo(issuanceForm.txtSerial.Text, issuanceForm.txtPN.Text)
                            If myfifo > 0 Then
                                proceed = True
                                If MessageBox.Show("There are older " & myfifo & " items are you sure you want to continue?", "Error", MessageBoxButtons.YesNo, MessageBoxIcon.Error) = System.Windows.Forms.DialogResult.Yes Then
                                    fifoverify.Show()
                                End If
                            Else
                                ' issue2 receives cmbLine.SelectedItem, so a list selection is
                                ' required here.
                                records.issue2(issuanceForm.txtSerial.Text, issuanceForm.txtPN.Text, Date.Parse(issuanceForm.lblPDate.Text), loginForm.username, issuanceForm.cmbLine.SelectedItem.ToString, issuanceForm.cmbRev.Text.ToString, issuanceForm.cbopetname.Text.ToString, issuanceForm.txtOperator.Text)
                                MessageBox.Show("Parts Successfully Issued.", "Success")
                                issuanceForm.reset()
                                issuanceForm.txtSerial.Focus()
                                Me.Close()

                            End If
                        End If

                    Else
                        ' Other line values call issue first with cmbLine.Text. A True result ends
                        ' the handler with this form still open.
                        If Not records.issue(issuanceForm.txtSerial.Text, issuanceForm.txtPN.Text, Date.Parse(issuanceForm.lblPDate.Text), loginForm.username, issuanceForm.cmbLine.Text.ToString, issuanceForm.cmbRev.Text.ToString, issuanceForm.txtOperator.Text) Then

                            Dim myfifo As String = records.checkFifo(issuanceForm.txtSerial.Text, issuanceForm.txtPN.Text)
                            If myfifo > 0 Then
                                If MessageBox.Show("There are older " & myfifo & " items are you sure you want to continue?", "Error", MessageBoxButtons.YesNo, MessageBoxIcon.Error) = System.Windows.Forms.DialogResult.Yes Then
                                    fifoverify.Show()
                                End If
                            Else
                                ' Reached only after issue returns False and no older items are
                                ' found. It records the issue, shows success, resets, and closes.
                                records.issue2(issuanceForm.txtSerial.Text, issuanceForm.txtPN.Text, Date.Parse(issuanceForm.lblPDate.Text), loginForm.username, issuanceForm.cmbLine.SelectedItem.ToString, issuanceForm.cmbRev.Text.ToString, issuanceForm.cbopetname.Text.ToString, issuanceForm.txtOperator.Text)
                                MessageBox.Show("Parts Successfully Issued.", "Success")
                                issuanceForm.reset()
                                Me.Close()
                                issuanceForm.txtSerial.Focus()
                            End If
                        End If

                    End If
                Else
                    ' The fallback cut does not equal txtpn. The operator sees the mismatch
                    ' notice, and the emptied scan box waits for the next scan.
                    NotificationForm.text = "Part Number Mismatch"
                    NotificationForm.ShowDialog()
                    txtsecret.Text = ""
                    txtsecret.Focus()
                End If
            End If

        End If


    End Sub

    ''' <summary>
    ''' Puts the cursor in the scan box when the form loads, so the first scan lands there and Enter
    ''' triggers the check.
    ''' </summary>
    Private Sub verifypn_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        txtsecret.Focus()
    End Sub
End Class
