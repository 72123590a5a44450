Imports System.Data.SqlClient

''' <summary>
''' Opened when the operator answers Yes to "There are older N items are you sure you want to
''' continue?" (verifymc, issuanceFormMobile). It lists the older WHS reels that checkFifo counted
''' and lets the operator continue: Continue issues the scanned reel through issue2, Cancel leaves
''' everything as it is.
''' </summary>
Public Class fifoverify

    ''' <summary>
    ''' The issuance screen that asked: issuanceForm while its verifymc is open, otherwise the
    ''' mobile screen when it is open.
    ''' </summary>
    Private Function screen() As Object
        If Not Application.OpenForms.OfType(Of verifymc)().Any(Function(f) f.Visible) Then
            Dim mobile = Application.OpenForms.OfType(Of issuanceFormMobile)().FirstOrDefault()
            If mobile IsNot Nothing Then
                Return mobile
            End If
        End If
        Return issuanceForm
    End Function

    Private Sub fifoverify_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim f = screen()
        txtSerial.Text = f.txtSerial.Text
        dgOlder.Rows.Clear()

        ' Same reels as checkFifo counts: WHS, same part and family, registered before this
        ' reel's registration day.
        Dim part As New PartsRecords(f.txtSerial.Text)
        Dim cn As New SqlConnection(mainForm.cnstr)
        Dim sql As String = "SELECT SerialNum, LotNo, PrintedDate FROM [Solvimex_kanban].[dbo].[PartsRecords] WHERE JalvivexPN = @pn AND PrintedDate < @printed AND Status = 'WHS' AND Family = @family ORDER BY PrintedDate"
        Dim cmd As New SqlCommand(sql, cn)
        cmd.Parameters.AddWithValue("@pn", f.txtPN.Text)
        cmd.Parameters.AddWithValue("@printed", part.PrintedDate.Date)
        cmd.Parameters.AddWithValue("@family", f.txtFamily.Text)
        Try
            cn.Open()
            Dim reader As SqlDataReader = cmd.ExecuteReader
            Do While reader.Read
                dgOlder.Rows.Add(reader("SerialNum"), reader("LotNo"), reader("PrintedDate"))
            Loop
            reader.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            cn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Issues the scanned reel as the issuance screens do after a passed check, then clears the
    ''' screen and closes the verification windows.
    ''' </summary>
    Private Sub btnContinue_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnContinue.Click
        Dim f = screen()
        Dim part As New PartsRecords(f.txtSerial.Text)
        part.Remarks = f.cmbLine.Text & "-" & f.cmbRev.Text & "-" & f.txtOperator.Text
        part.issue2(f.txtSerial.Text, f.txtPN.Text, Date.Parse(f.lblPDate.Text), loginForm.username, f.cmbLine.Text, f.cmbRev.Text, "", f.txtOperator.Text)
        MessageBox.Show("Parts Successfully Issued.", "Success")
        For Each v In Application.OpenForms.OfType(Of verifymc)().ToList()
            v.Close()
        Next
        f.reset()
        f.txtSerial.Focus()
        Me.Close()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub
End Class
