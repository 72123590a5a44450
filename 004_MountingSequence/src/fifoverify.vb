Imports System.Data.SqlClient

''' <summary>
''' Opened when the operator answers Yes to "There are older N items are you sure you want to
''' continue?" (verifypn, verifymc, issuanceFormMobile). It lists the older WHS reels that checkFifo counted
''' and lets the operator continue: Continue issues the scanned reel through issue2, Cancel leaves
''' everything as it is.
''' </summary>
Public Class fifoverify

    ''' <summary>
    ''' The issuance screen that asked: issuanceForm while its verifypn or verifymc is open,
    ''' otherwise the mobile screen when it is open.
    ''' </summary>
    Private Function screen() As Form
        If Not Application.OpenForms.OfType(Of verifymc)().Any(Function(f) f.Visible) AndAlso Not Application.OpenForms.OfType(Of verifypn)().Any(Function(f) f.Visible) Then
            Dim mobile = Application.OpenForms.OfType(Of issuanceFormMobile)().FirstOrDefault()
            If mobile IsNot Nothing Then
                Return mobile
            End If
        End If
        Return issuanceForm
    End Function

    ''' <summary>
    ''' The text of the asking screen's control of that name. Its controls are Friend, so they are
    ''' found by name rather than reached late-bound.
    ''' </summary>
    Private Function field(ByVal name As String) As String
        Return screen().Controls.Find(name, True)(0).Text
    End Function

    Private Sub fifoverify_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        txtSerial.Text = field("txtSerial")
        dgOlder.Rows.Clear()

        ' Same reels as checkFifo counts: WHS, same part and family, registered before this
        ' reel's registration day.
        Dim part As New PartsRecords(txtSerial.Text)
        Dim cn As New SqlConnection(mainForm.cnstr)
        Dim sql As String = "SELECT SerialNum, LotNo, PrintedDate FROM [Solvimex_kanban].[dbo].[PartsRecords] WHERE JalvivexPN = @pn AND PrintedDate < @printed AND Status = 'WHS' AND Family = @family ORDER BY PrintedDate"
        Dim cmd As New SqlCommand(sql, cn)
        cmd.Parameters.AddWithValue("@pn", field("txtPN"))
        cmd.Parameters.AddWithValue("@printed", part.PrintedDate.Date)
        cmd.Parameters.AddWithValue("@family", field("txtFamily"))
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
        Dim f As Object = screen()
        Dim part As New PartsRecords(field("txtSerial"))
        part.Remarks = field("cmbLine") & "-" & field("cmbRev") & "-" & field("txtOperator")
        part.issue2(field("txtSerial"), field("txtPN"), Date.Parse(field("lblPDate")), loginForm.username, field("cmbLine"), field("cmbRev"), "", field("txtOperator"))
        MessageBox.Show("Parts Successfully Issued.", "Success")
        For Each v In Application.OpenForms.OfType(Of verifymc)().ToList()
            v.Close()
        Next
        For Each v In Application.OpenForms.OfType(Of verifypn)().ToList()
            v.Close()
        Next
        f.reset()
        f.Controls.Find("txtSerial", True)(0).Focus()
        Me.Close()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub
End Class
