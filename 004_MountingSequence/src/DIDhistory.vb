''' <summary>
''' Looks up every PartsLog entry for one material ID and lists them in a grid. The ID typed in
''' txtDid is passed as a query parameter, the rows come back oldest update first, and each row
''' fills twelve grid columns. The search runs from the search button and again on each key release
''' in the ID box, with the same query; only the button path reports errors. The connection, command
''' and reader are form-level fields that each search replaces.
''' </summary>
Public Class DIDhistory
    Dim conn As SqlClient.SqlConnection
    Dim cmd As SqlClient.SqlCommand
    Dim reader As SqlClient.SqlDataReader

    Private Sub txtClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtClear.Click
        dg.Rows.Clear()
        txtDid.Text = ""
    End Sub

    Private Sub DIDhistory_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Opens the form inside the main MDI window at its top-left corner, with the cursor
        ' already in the ID box.
        Me.MdiParent = My.Forms.mainForm
        Control.CheckForIllegalCrossThreadCalls = False
        Me.Top = 0
        Me.Left = 0
        txtDid.Focus()
    End Sub

    Private Sub txtSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSearch.Click
        ' An empty ID runs no query and moves focus to the search button, so the grid keeps what
        ' it already showed.
        If txtDid.Text = "" Then
            txtSearch.Focus()
            Exit Sub
        End If

        ' Cleared first so a new search never appends to the previous results.
        dg.Rows.Clear()
        Try
            conn = New SqlClient.SqlConnection(mainForm.cnstr)
            conn.Open()
            ' Ascending lastupdated puts the oldest entry at the top, so the last row is the most
            ' recent state.
            cmd = New SqlClient.SqlCommand("Select * from PartsLog where MaterialID = @MaterialID order by lastupdated asc", conn)
            cmd.Parameters.AddWithValue("@MaterialID", txtDid.Text)
            reader = cmd.ExecuteReader
            Do While reader.Read()
                ' Values must be in the grid's column order; ToString turns a database null into
                ' an empty cell.
                dg.Rows.Add(reader.Item("MaterialID").ToString, reader.Item("JalvivexPN").ToString, reader.Item("Description").ToString, _
                            reader.Item("Supplier").ToString, reader.Item("LotNo").ToString, reader.Item("qty").ToString, reader.Item("Status").ToString, _
                            reader.Item("family").ToString, reader.Item("line").ToString, reader.Item("rev").ToString, reader.Item("lastupdated").ToString, reader.Item("lastupdatedby").ToString)

            Loop
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        conn.Close()
    End Sub

    ''' <summary>
    ''' Lets the grid refresh as the ID is typed or scanned, without pressing search; any error is
    ''' dropped without a message.
    ''' </summary>
    Private Sub txtDid_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtDid.KeyUp
        If txtDid.Text = "" Then
            txtSearch.Focus()
            Exit Sub
        End If

        dg.Rows.Clear()
        Try
            conn = New SqlClient.SqlConnection(mainForm.cnstr)
            conn.Open()
            cmd = New SqlClient.SqlCommand("Select * from PartsLog where MaterialID = @MaterialID order by lastupdated asc", conn)
            cmd.Parameters.AddWithValue("@MaterialID", txtDid.Text)
            reader = cmd.ExecuteReader
            Do While reader.Read()
                dg.Rows.Add(reader.Item("MaterialID").ToString, reader.Item("JalvivexPN").ToString, reader.Item("Description").ToString, _
                            reader.Item("Supplier").ToString, reader.Item("LotNo").ToString, reader.Item("qty").ToString, reader.Item("Status").ToString, _
                            reader.Item("family").ToString, reader.Item("line").ToString, reader.Item("rev").ToString, reader.Item("lastupdated").ToString, reader.Item("lastupdatedby").ToString)

            Loop
        Catch ex As Exception

        End Try
        conn.Close()
    End Sub

    Private Sub dg_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dg.CellContentClick

    End Sub
End Class
