' Lists the warehouse stock records for one part number and family in the grid dg, with the most
' recently printed records first. Clicking the view button or pressing Enter in the part-number
' box runs the same parameterized query on PartsRecords, after clearing the grid. The Enter path
' first shortens long input to 12 characters. The connection, command and reader are form-level
' fields that each lookup replaces; reset empties the grid and both inputs.
Imports System.Data.SqlClient

Public Class partsstock

    ''' <summary>
    ''' The connection string is copied from mainForm when this form is created.
    ''' </summary>
    Dim cnstr As String = mainForm.cnstr
    Dim conn As SqlConnection
    Dim cmd As SqlCommand
    Dim reader As SqlDataReader

    Private Sub btnview_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnview.Click
        dg.Rows.Clear()
        Try
            conn = New SqlConnection(cnstr)
            conn.Open()
            ' Only rows with Status 'WHS' that match both the typed part number and the combo text
            ' are returned.
            cmd = New SqlCommand("SELECT * from [PartsRecords] WHERE SolvimexPN = @pn AND Status = 'WHS' AND Family = @family ORDER BY PrintedDate desc", conn)
            cmd.Parameters.AddWithValue("@pn", txtpn.Text)
            cmd.Parameters.AddWithValue("@family", cmbfamily.Text)
            reader = cmd.ExecuteReader
            While reader.Read()
                ' The twelve values fill the grid's columns by position, so their order must
                ' follow the grid's column order.
                dg.Rows.Add(reader("SerialNum").ToString, reader("SolvimexPN").ToString, reader("SupplierPN").ToString, reader("MakerCode").ToString, reader("Description").ToString, reader("LotNO").ToString, reader("PrintedDate").ToString, reader("PrintedBy").ToString, reader("Status").ToString, reader("Qty").ToString, reader("InvoiceNum").ToString, reader("Family").ToString)
            End While
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
        ' This sits after the Try, so it runs whether the query succeeded or its error was shown.
        conn.Close()
    End Sub

    Private Sub btnreset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnreset.Click
        dg.Rows.Clear()
        ' An index of -1 leaves the combo with no selected family.
        cmbfamily.SelectedIndex = -1
        txtpn.Text = Nothing
    End Sub

    Private Sub txtpn_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtpn.TextChanged

    End Sub

    Private Sub partsstock_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        txtpn.Focus()
    End Sub

    Private Sub txtpn_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtpn.KeyUp
        If e.KeyCode = Keys.Enter Then
            ' The length is checked before trimming. For example, a 15-character entry
            ' "ABCDEFGHIJKL123" becomes "ABCDEFGHIJKL".
            If txtpn.Text.Length >= 13 Then
                txtpn.Text = txtpn.Text.Trim.Substring(0, 12)
            End If
            dg.Rows.Clear()
            Try
                conn = New SqlConnection(cnstr)
                conn.Open()
                ' This is the same query and column mapping as the view button.
                cmd = New SqlCommand("SELECT * from [PartsRecords] WHERE SolvimexPN = @pn AND Status = 'WHS' AND Family = @family ORDER BY PrintedDate desc", conn)
                cmd.Parameters.AddWithValue("@pn", txtpn.Text)
                cmd.Parameters.AddWithValue("@family", cmbfamily.Text)
                reader = cmd.ExecuteReader
                While reader.Read()
                    dg.Rows.Add(reader("SerialNum").ToString, reader("SolvimexPN").ToString, reader("SupplierPN").ToString, reader("MakerCode").ToString, reader("Description").ToString, reader("LotNO").ToString, reader("PrintedDate").ToString, reader("PrintedBy").ToString, reader("Status").ToString, reader("Qty").ToString, reader("InvoiceNum").ToString, reader("Family").ToString)
                End While
            Catch ex As Exception
                MessageBox.Show(ex.Message)
            End Try
            conn.Close()
        End If
    End Sub
End Class
