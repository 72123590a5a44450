Imports System.Data.SqlClient

''' <summary>
''' Shows every PartsThreshold row in the grid, ordered by part_number, and writes the grid rows
''' back on Save: the table is emptied and every grid row inserted again.
''' </summary>
Public Class ThresholdMaintenance
    Dim cnstr As String
    Dim conn As SqlConnection
    Dim command As SqlCommand
    Dim ds As DataSet
    Dim da As SqlDataAdapter
    Dim myQuery As String

    Private Sub ThresholdMaintenance_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.MdiParent = mainForm
        Form.CheckForIllegalCrossThreadCalls = False

        cnstr = mainForm.cnstr
        conn = New SqlConnection(cnstr)
        ' The connection is closed again once the grid is filled; btnSave_Click opens its own.
        conn.Open()

        myQuery = "SELECT * FROM PartsThreshold ORDER BY part_number"
        ds = New DataSet()
        da = New SqlDataAdapter(myQuery, conn)
        da.Fill(ds, "PartsThreshold")

        ' Mono's DataGridView cannot size AllCells columns while binding adds them (index out of range).
        DataGridView1.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.None
        DataGridView1.DataSource = ds.Tables(0)

        conn.Close()
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Try
            conn = New SqlConnection(cnstr)
            conn.Open()
            command = New SqlCommand("DELETE FROM PartsThreshold", conn)
            command.ExecuteNonQuery()
            For i = 0 To DataGridView1.RowCount - 1
                If DataGridView1.Rows(i).IsNewRow Then Exit For
                ' With no column list, the table must have exactly six columns, in the same order
                ' as grid cells 0 to 5.
                myQuery = "INSERT INTO PartsThreshold VALUES (@c0,@c1,@c2,@c3,@c4,@c5)"
                command = New SqlCommand(myQuery, conn)
                ' Every value is sent as a string, so SQL Server converts it to each column's
                ' type.
                command.Parameters.AddWithValue("@c0", DataGridView1.Rows(i).Cells(0).Value.ToString)
                command.Parameters.AddWithValue("@c1", DataGridView1.Rows(i).Cells(1).Value.ToString)
                command.Parameters.AddWithValue("@c2", DataGridView1.Rows(i).Cells(2).Value.ToString)
                command.Parameters.AddWithValue("@c3", DataGridView1.Rows(i).Cells(3).Value.ToString)
                command.Parameters.AddWithValue("@c4", DataGridView1.Rows(i).Cells(4).Value.ToString)
                command.Parameters.AddWithValue("@c5", DataGridView1.Rows(i).Cells(5).Value.ToString)
                command.ExecuteNonQuery()
            Next
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            Exit Sub
        Finally
            conn.Close()
            conn.Dispose()
        End Try

        MessageBox.Show("Threshold successfully updated!")

    End Sub

    Private Sub DataGridView1_CellContentClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick

    End Sub
End Class
