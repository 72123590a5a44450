''' <summary>
''' Parts Preparation > Rework Issuance: a reel goes to the rework station instead of a line. It
''' is issued like on the issuance screen (PDN, partsPrepLog and PartsLog through issue2) with line
''' REWORK and remark REWORK; the statuses that may be issued are those of the issuance screen.
''' </summary>
Public Class ReworkissuanceForm

    ''' <summary>
    ''' Setting MdiParent opens this screen inside mainForm's MDI area; reset then clears every
    ''' field and leaves Issue disabled until a scanned DID passes the checks below.
    ''' </summary>
    Private Sub ReworkissuanceForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.MdiParent = mainForm
        reset()
    End Sub

    Private Sub txtSerial_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles txtSerial.KeyPress
        ' Only Enter runs the lookup, so a scanner that ends its input with Enter triggers it,
        ' while other keys just type into the box.
        If (Microsoft.VisualBasic.Asc(e.KeyChar) = Keys.Enter) Then
            ' Input shorter than 10 characters is refused; longer input not starting with LA is
            ' cut to its first 10, e.g. a 14-character scan keeps characters 1 to 10, while an LA
            ' scan keeps its full length.
            If (txtSerial.Text.Length < 10) Then
                MsgBox("Wrong DID format!")
                reset()
                Exit Sub
            End If
            If Not (txtSerial.Text.StartsWith("LA")) Then
                txtSerial.Text = txtSerial.Text.Substring(0, 10)
            End If

            Dim parts As New PartsRecords(txtSerial.Text)
            If Not (parts.Exist) Then
                MsgBox("DID is not yet registered!")
                reset()
                Exit Sub
            End If
            txtPN.Text = parts.JalvivexPN
            txtDesc.Text = parts.Description
            txtLot.Text = parts.LotNo
            txtQuantity.Text = parts.Quantity
            txtStatus.Text = parts.Status

            ' Any status other than these six only shows the message, and btnIssue stays disabled,
            ' so the reel cannot be issued from here.
            If (parts.Status <> "WHS" And parts.Status <> "SMT" And parts.Status <> "INV" And parts.Status <> "INV-PDN" And parts.Status <> "INV-SMT" And parts.Status <> "THAW") Then
                MsgBox("DID cannot be issued: status " & parts.Status)
            Else
                btnIssue.Enabled = True
                txtOperator.Focus()
            End If
        End If
    End Sub

    Private Sub btnIssue_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnIssue.Click
        ' The record is read again from txtSerial at click time; reset runs whether issue2 returns
        ' True or False, and only True shows the success message.
        Dim part As New PartsRecords(txtSerial.Text)
        part.Remarks = "REWORK"
        If (part.issue2(txtSerial.Text, txtPN.Text, part.PrintedDate, loginForm.username, "REWORK", "", "", txtOperator.Text)) Then
            MessageBox.Show("Parts Successfully Issued.", "Success")
        End If
        reset()
    End Sub

    Private Sub btnReset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReset.Click
        reset()
    End Sub

    Public Sub reset()
        txtSerial.Text = Nothing
        txtPN.Text = Nothing
        txtDesc.Text = Nothing
        txtLot.Text = Nothing
        txtQuantity.Text = Nothing
        txtStatus.Text = Nothing
        txtOperator.Text = Nothing
        btnIssue.Enabled = False
        txtSerial.Focus()
    End Sub
End Class
