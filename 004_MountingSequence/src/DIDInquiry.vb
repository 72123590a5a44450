' Shows, in the grid dg, every parts log entry in a chosen date range whose status is not Mounted,
' joined with its part record. Search opens a fresh connection from mainForm.cnstr, runs a
' parameterized query and adds one grid row per result. Clear only empties the grid. On load the
' form becomes an MDI child of mainForm at its top-left corner.
Imports System.Data.SqlClient
Public Class DIDInquiry
    Dim conn As SqlConnection
    Dim cmd As SqlCommand
    Dim reader As SqlDataReader
    Private Sub txtClear_Click(sender As System.Object, e As System.EventArgs) Handles txtClear.Click
        dg.Rows.Clear()
    End Sub

    Private Sub DIDInquiry_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Me.MdiParent = mainForm
        Control.CheckForIllegalCrossThreadCalls = False
        Me.Top = 0
        Me.Left = 0
    End Sub

    Private Sub txtSearch_Click(sender As System.Object, e As System.EventArgs) Handles txtSearch.Click
        dg.Rows.Clear()
        Try
            conn = New SqlConnection(mainForm.cnstr)
            conn.Open()
            ' Both picker texts are converted to DateTime implicitly, so text that does not parse
            ' throws and is shown by the Catch as a message.
            Dim datefromtext As DateTime = datefrom.Text
            Dim datetotext As DateTime = dateto.Text
            cmd = New SqlCommand("SELECT a.SerialNum , a.JalvivexPN , b.Description, b.Supplier , a.MakerCode ,b.LotNo , b.qty , b.status , b.family , b.line , b.rev , b.lastupdated , b.lastupdatedby from PartsRecords as a inner join PartsLog as b on a.SerialNum = b.MaterialID where b.lastupdated >= @datefrom AND b.lastupdated < @dateto and b.status <> 'Mounted' order by a.SerialNum , b.lastupdated asc", conn)
            cmd.Parameters.Add("@datefrom", SqlDbType.Date).Value = datefromtext.Date
            ' One day is added and the query uses a strict less-than, so the whole end day is
            ' included: choosing the same day for both gives midnight of that day up to, but not
            ' including, midnight of the next.
            cmd.Parameters.Add("@dateto", SqlDbType.Date).Value = datetotext.Date.AddDays(1)
            reader = cmd.ExecuteReader()

            Do While reader.Read()
                ' Values go in positionally, so their order must match the grid's column order.
                dg.Rows.Add(reader("SerialNum").ToString, reader("JalvivexPN").ToString, reader("Description").ToString, reader("Supplier").ToString, reader("MakerCode").ToString, reader("LotNo").ToString, reader("qty").ToString, reader("Status").ToString, reader("family").ToString, reader("line").ToString, reader("rev").ToString, reader("lastupdated").ToString, reader("lastupdatedby").ToString)
            Loop
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
        conn.Close()
    End Sub
End Class
