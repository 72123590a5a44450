' Shows an inventory window for parts of the 'Enterprise' family, read from the PartsRecords table
' on SQL Server. In the normal mode it lists one row per part number with quantity totals per
' status; clicking a total swaps the grid for the serial records of that part and status, and the
' Back button brings the totals back. With serialOnly set it skips the totals and lists serial
' records whose serial number matches the search text, joined to mounting data. Every query
' refills the shared DataSet ds, and a matching grid fill then copies ds.Tables(0) into
' dg_inventory by column position, so each column layout method must be paired with the fill that
' writes the same positions. Pressing Enter in the search box re-runs whichever query fits the
' current mode.
Imports System.Data.sqlclient
Public Class PPInventoryForm2

    ''' <summary>
    ''' Connection string taken from mainForm; each query builds, opens and disposes its own
    ''' SqlConnection from it.
    ''' </summary>
    Dim cnstr = mainForm.cnstr
    Dim conn As New SqlConnection(cnstr)
    Dim myQuery As String = String.Empty
    Dim myCommand As SqlCommand
    ''' <summary>
    ''' adapter and ds are shared by every query method: each query clears and refills ds, and every
    ''' grid fill reads only ds.Tables(0).
    ''' </summary>
    Dim adapter As New SqlDataAdapter
    Dim ds As New DataSet("Machines")
    ''' <summary>
    ''' row receives the index returned by Rows.Add in the grid fills and is reused to index both
    ''' the grid row and the table row.
    ''' </summary>
    Dim i, limit, row As Integer
    Dim oldMchCode As String = String.Empty
    Dim addMode, editMode As Integer
    ''' <summary>
    ''' partnumber and statuses hold the drilled-down part and status so that Enter in drill-down
    ''' mode can rerun the query with a serial filter; currstat chooses the drill-down column
    ''' layout.
    ''' </summary>
    Dim partnumber, statuses, currstat As String
    ''' <summary>
    ''' Indexed by summary column index minus one: column 1 Received gives WHS, 2 Issued gives PDN,
    ''' 3 Mounted gives SMT, 4 Hold, 5 Scrap. A click in column 3 gives status(2) = "SMT". This
    ''' order must follow the column order built in initializeDG_inventory.
    ''' </summary>
    Dim status() = {"WHS", "PDN", "SMT", "Hold", "Scrap"}
    ''' <summary>
    ''' True while the grid shows drill-down serial records instead of the per-part totals.
    ''' </summary>
    Dim rawData As Boolean = False
    ''' <summary>
    ''' Read in Load to choose the starting layout, so it has to be set before the form loads; cell
    ''' clicks and Enter presses also check it.
    ''' </summary>
    Public serialOnly As Boolean = False

    ''' <summary>
    ''' Joins mainForm as an MDI child at the top-left, then builds the layout for the mode before
    ''' filling, because the grid fills write cells by column index.
    ''' </summary>
    Private Sub PPInventoryForm2_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Me.MdiParent = mainForm
        Form.CheckForIllegalCrossThreadCalls = False
        Me.Top = 0
        Me.Left = 0
        If serialOnly Then
            initializeDG_inventory3()
            fillDataSet_inventory2()
            fillDataGridView_inventory3()
        Else
            initializeDG_inventory()
            fillDataSet_inventory()
            fillDataGridView_inventory()
        End If


    End Sub

    ''' <summary>
    ''' Builds the six-column summary layout: a text column for the part number and five link
    ''' columns, so each total is clickable and raises CellContentClick for the drill-down.
    ''' </summary>
    Private Sub initializeDG_inventory()

        Dim column1 As New System.Windows.Forms.DataGridViewTextBoxColumn
        column1.HeaderText = "Part Number"
        Dim column2 As New DataGridViewLinkColumn
        column2.HeaderText = "Received"
        Dim column3 As New DataGridViewLinkColumn
        column3.HeaderText = "Mounted"
        Dim column4 As New DataGridViewLinkColumn
        column4.HeaderText = "Issued"
        Dim column5 As New DataGridViewLinkColumn
        column5.HeaderText = "Hold"
        Dim column6 As New DataGridViewLinkColumn
        column6.HeaderText = "Scrap"

        dg_inventory.Columns.Add(column1)
        dg_inventory.Columns.Add(column2)
        ' Issued (column4) goes in before Mounted (column3), giving the order Received, Issued,
        ' Mounted, Hold, Scrap that the status array and the writes at cells 2 and 3 in
        ' fillDataGridView_inventory expect.
        dg_inventory.Columns.Add(column4)
        dg_inventory.Columns.Add(column3)
        dg_inventory.Columns.Add(column5)
        dg_inventory.Columns.Add(column6)
        ' Set once the columns are in the grid: Mono's LinkColor setter reads the column's grid.
        column2.LinkColor = Color.Black
        column3.LinkColor = Color.Black
        column4.LinkColor = Color.Black
        column5.LinkColor = Color.Black
        column6.LinkColor = Color.Black

        dg_inventory.Columns(0).ReadOnly = True
        dg_inventory.Columns(1).ReadOnly = True
        dg_inventory.Columns(2).ReadOnly = True
        dg_inventory.Columns(3).ReadOnly = True
        dg_inventory.Columns(4).ReadOnly = True
        dg_inventory.Columns(5).ReadOnly = True


        dg_inventory.Columns(0).Width = 150
        dg_inventory.Columns(1).Width = 150
        dg_inventory.Columns(2).Width = 120
        dg_inventory.Columns(3).Width = 150
        dg_inventory.Columns(4).Width = 150
        dg_inventory.Columns(5).Width = 150

        dg_inventory.SelectionMode = DataGridViewSelectionMode.FullRowSelect

        ' Programmatic sort mode means a header click does not sort rows on its own, and nothing
        ' in this form sorts them.
        dg_inventory.Columns(0).SortMode = DataGridViewColumnSortMode.Programmatic
        dg_inventory.Columns(1).SortMode = DataGridViewColumnSortMode.Programmatic
        dg_inventory.Columns(2).SortMode = DataGridViewColumnSortMode.Programmatic
        dg_inventory.Columns(3).SortMode = DataGridViewColumnSortMode.Programmatic
        dg_inventory.Columns(4).SortMode = DataGridViewColumnSortMode.Programmatic
        dg_inventory.Columns(5).SortMode = DataGridViewColumnSortMode.Programmatic
    End Sub

    ''' <summary>
    ''' Builds the drill-down layout. Five shared columns come first; for "SMT" the mounting columns
    ''' Line, Model, Time, Operator sit at 5 to 8 and Invoice at 9, while any other status gets
    ''' Invoice at 5. fillDataGridView_inventory2 must get the same status so it writes these same
    ''' positions.
    ''' </summary>
    Private Sub initializeDG_inventory2(status As String)

        Dim column1 As New System.Windows.Forms.DataGridViewTextBoxColumn
        column1.HeaderText = "Serial No."
        Dim column2 As New DataGridViewTextBoxColumn
        column2.HeaderText = "Jalvivex PN"
        Dim column3 As New DataGridViewTextBoxColumn
        column3.HeaderText = "Solvimex PN"
        Dim column4 As New DataGridViewTextBoxColumn
        column4.HeaderText = "Supplier Name"
        Dim column5 As New DataGridViewTextBoxColumn
        column5.HeaderText = "Quantity"
        Dim column6 As New DataGridViewTextBoxColumn
        column6.HeaderText = "Line"
        Dim column7 As New DataGridViewTextBoxColumn
        column7.HeaderText = "Model"
        Dim column8 As New DataGridViewTextBoxColumn
        column8.HeaderText = "Time"
        Dim column9 As New DataGridViewTextBoxColumn
        column9.HeaderText = "Operator"
        Dim column10 As New DataGridViewTextBoxColumn
        column10.HeaderText = "Invoice"


        dg_inventory.Columns.Add(column1)
        dg_inventory.Columns.Add(column2)
        dg_inventory.Columns.Add(column3)
        dg_inventory.Columns.Add(column4)
        dg_inventory.Columns.Add(column5)

        dg_inventory.Columns(0).ReadOnly = True
        dg_inventory.Columns(1).ReadOnly = True
        dg_inventory.Columns(2).ReadOnly = True
        dg_inventory.Columns(3).ReadOnly = True
        dg_inventory.Columns(4).ReadOnly = True

        dg_inventory.Columns(0).Width = 150
        dg_inventory.Columns(1).Width = 150
        dg_inventory.Columns(2).Width = 120
        dg_inventory.Columns(3).Width = 150
        dg_inventory.Columns(4).Width = 150

        dg_inventory.SelectionMode = DataGridViewSelectionMode.FullRowSelect

        dg_inventory.Columns(0).SortMode = DataGridViewColumnSortMode.Programmatic
        dg_inventory.Columns(1).SortMode = DataGridViewColumnSortMode.Programmatic
        dg_inventory.Columns(2).SortMode = DataGridViewColumnSortMode.Programmatic
        dg_inventory.Columns(3).SortMode = DataGridViewColumnSortMode.Programmatic
        dg_inventory.Columns(4).SortMode = DataGridViewColumnSortMode.Programmatic

        ' Any status other than exactly "SMT" takes the six-column layout, leaving columns 6 to 9
        ' unused.
        If status = "SMT" Then

            dg_inventory.Columns.Add(column6)
            dg_inventory.Columns.Add(column7)
            dg_inventory.Columns.Add(column8)
            dg_inventory.Columns.Add(column9)
            dg_inventory.Columns(5).ReadOnly = True
            dg_inventory.Columns(6).ReadOnly = True
            dg_inventory.Columns(7).ReadOnly = True
            dg_inventory.Columns(8).ReadOnly = True
            dg_inventory.Columns(5).Width = 150
            dg_inventory.Columns(6).Width = 150
            dg_inventory.Columns(7).Width = 150
            dg_inventory.Columns(8).Width = 150
            dg_inventory.Columns(5).SortMode = DataGridViewColumnSortMode.Programmatic
            dg_inventory.Columns(6).SortMode = DataGridViewColumnSortMode.Programmatic
            dg_inventory.Columns(7).SortMode = DataGridViewColumnSortMode.Programmatic
            dg_inventory.Columns(8).SortMode = DataGridViewColumnSortMode.Programmatic

            dg_inventory.Columns.Add(column10)
            dg_inventory.Columns(9).ReadOnly = True
            dg_inventory.Columns(9).Width = 150
            dg_inventory.Columns(9).SortMode = DataGridViewColumnSortMode.Programmatic

        Else
            dg_inventory.Columns.Add(column10)
            dg_inventory.Columns(5).ReadOnly = True
            dg_inventory.Columns(5).Width = 150
            dg_inventory.Columns(5).SortMode = DataGridViewColumnSortMode.Programmatic

        End If


    End Sub

    ''' <summary>
    ''' Serial-only layout: always the same ten columns as the SMT drill-down, matching the ten
    ''' cells written by fillDataGridView_inventory3.
    ''' </summary>
    Private Sub initializeDG_inventory3()

        Dim column1 As New System.Windows.Forms.DataGridViewTextBoxColumn
        column1.HeaderText = "Serial No."
        Dim column2 As New DataGridViewTextBoxColumn
        column2.HeaderText = "Jalvivex PN"
        Dim column3 As New DataGridViewTextBoxColumn
        column3.HeaderText = "Solvimex PN"
        Dim column4 As New DataGridViewTextBoxColumn
        column4.HeaderText = "Supplier Name"
        Dim column5 As New DataGridViewTextBoxColumn
        column5.HeaderText = "Quantity"
        Dim column6 As New DataGridViewTextBoxColumn
        column6.HeaderText = "Line"
        Dim column7 As New DataGridViewTextBoxColumn
        column7.HeaderText = "Model"
        Dim column8 As New DataGridViewTextBoxColumn
        column8.HeaderText = "Time"
        Dim column9 As New DataGridViewTextBoxColumn
        column9.HeaderText = "Operator"
        Dim column10 As New DataGridViewTextBoxColumn
        column10.HeaderText = "Invoice"


        dg_inventory.Columns.Add(column1)
        dg_inventory.Columns.Add(column2)
        dg_inventory.Columns.Add(column3)
        dg_inventory.Columns.Add(column4)
        dg_inventory.Columns.Add(column5)

        dg_inventory.Columns(0).ReadOnly = True
        dg_inventory.Columns(1).ReadOnly = True
        dg_inventory.Columns(2).ReadOnly = True
        dg_inventory.Columns(3).ReadOnly = True
        dg_inventory.Columns(4).ReadOnly = True

        dg_inventory.Columns(0).Width = 150
        dg_inventory.Columns(1).Width = 150
        dg_inventory.Columns(2).Width = 120
        dg_inventory.Columns(3).Width = 150
        dg_inventory.Columns(4).Width = 150

        dg_inventory.SelectionMode = DataGridViewSelectionMode.FullRowSelect

        dg_inventory.Columns(0).SortMode = DataGridViewColumnSortMode.Programmatic
        dg_inventory.Columns(1).SortMode = DataGridViewColumnSortMode.Programmatic
        dg_inventory.Columns(2).SortMode = DataGridViewColumnSortMode.Programmatic
        dg_inventory.Columns(3).SortMode = DataGridViewColumnSortMode.Programmatic
        dg_inventory.Columns(4).SortMode = DataGridViewColumnSortMode.Programmatic


        dg_inventory.Columns.Add(column6)
        dg_inventory.Columns.Add(column7)
        dg_inventory.Columns.Add(column8)
        dg_inventory.Columns.Add(column9)
        dg_inventory.Columns(5).ReadOnly = True
        dg_inventory.Columns(6).ReadOnly = True
        dg_inventory.Columns(7).ReadOnly = True
        dg_inventory.Columns(8).ReadOnly = True
        dg_inventory.Columns(5).Width = 150
        dg_inventory.Columns(6).Width = 150
        dg_inventory.Columns(7).Width = 150
        dg_inventory.Columns(8).Width = 150
        dg_inventory.Columns(5).SortMode = DataGridViewColumnSortMode.Programmatic
        dg_inventory.Columns(6).SortMode = DataGridViewColumnSortMode.Programmatic
        dg_inventory.Columns(7).SortMode = DataGridViewColumnSortMode.Programmatic
        dg_inventory.Columns(8).SortMode = DataGridViewColumnSortMode.Programmatic

        dg_inventory.Columns.Add(column10)
        dg_inventory.Columns(9).ReadOnly = True
        dg_inventory.Columns(9).Width = 150
        dg_inventory.Columns(9).SortMode = DataGridViewColumnSortMode.Programmatic


    End Sub

    ''' <summary>
    ''' Summary query: one row per Enterprise part number that contains the search text, each status
    ''' total coming from a correlated subquery. An empty search matches every non-null part number;
    ''' a search of "45" matches "AB456".
    ''' </summary>
    Private Sub fillDataSet_inventory()

        Dim myConnection As New SqlConnection(cnstr)
        ' CAST to BIGINT keeps the sum from overflowing int, and COALESCE turns the null sum of a
        ' status with no rows into 0, which the grid shading compares against. Parts with WHS rows
        ' of 100 and 50 and no PDN rows show Received 150 and Issued 0. The subqueries match on
        ' part number alone, so Family only decides which part numbers are listed.
        myQuery = "SELECT s.[JalvivexPN] AS PartNumber " & _
            ",COALESCE((SELECT SUM(CAST(QTY AS BIGINT)) FROM PartsRecords a WHERE a.Status = 'WHS' AND a.jalvivexPN = s.JalvivexPN),0) as [Received] " & _
            ",COALESCE((SELECT SUM(CAST(QTY AS BIGINT)) FROM PartsRecords a WHERE a.Status = 'PDN' AND a.jalvivexPN = s.JalvivexPN),0) as [Issued] " & _
            ",COALESCE((SELECT SUM(CAST(QTY AS BIGINT)) FROM PartsRecords a WHERE a.Status = 'SMT' AND a.jalvivexPN = s.JalvivexPN),0) as [Mounted] " & _
            ",COALESCE((SELECT SUM(CAST(QTY AS BIGINT)) FROM PartsRecords a WHERE a.Status = 'Hold' AND a.jalvivexPN = s.JalvivexPN),0) as [Hold] " & _
            ",COALESCE((SELECT SUM(CAST(QTY AS BIGINT)) FROM PartsRecords a WHERE a.Status = 'Scrap' AND a.jalvivexPN = s.JalvivexPN),0) as [Scrap] " & _
            "FROM [dbo].[PartsRecords] s " & _
            "WHERE s.[JalvivexPN] LIKE '%' + @search + '%' AND s.[Family] = 'Enterprise'" & _
            "GROUP BY s.[JalvivexPN]"


        myCommand = New SqlCommand(myQuery, myConnection)
        ' The search text is sent as a parameter, yet any % or _ typed into it still acts as a
        ' LIKE wildcard.
        myCommand.Parameters.AddWithValue("@search", txtSearch.Text)
        Try

            myConnection.Open()
            adapter.SelectCommand = myCommand
            ' Clear runs only after Open succeeds. On any failure the Catch leaves ds with one
            ' empty table, so the grid fill that follows shows no rows.
            ds.Clear()
            adapter.Fill(ds)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            ds.Reset()
            ds.Tables.Add("Table")
        Finally
            myConnection.Close()
            myConnection.Dispose()
        End Try

    End Sub
    ''' <summary>
    ''' Serial-only query across all statuses. The LEFT JOIN adds mounting data from KMOUNTING rows
    ''' marked 'op-pass' whose label equals the serial; a serial with no such row keeps null Line,
    ''' Model, Date and Operator. The inner GROUP BY folds identical mounting rows, but a serial
    ''' with several distinct ones appears once per row.
    ''' </summary>
    Private Sub fillDataSet_inventory2()

        Dim myConnection As New SqlConnection(cnstr)
        myQuery = "SELECT [SerialNum],[JalvivexPN],[SolvimexPN],[SupplierPN] AS [Supplier_Name],[Qty],d.[KSQLINE] AS [Line],d.[KSQREVISION] AS [Model],d.[KMTDATE] AS [Date],d.[KMTOPERATOR] AS [Operator],[InvoiceNum] FROM PartsRecords k LEFT JOIN (SELECT b.KSQLINE ,a.KMTOPERATOR,b.KSQREVISION ,[KMTLABEL],a.KMTDATE  FROM [dbo].[KMOUNTING] a  INNER JOIN [dbo].[KSEQUENCE_HEADER] b ON a.KSEQUENCENO = b.KSEQUENCENO where KMT3PL = 'op-pass' GROUP BY  b.KSQLINE,a.KMTLABEL,b.KSQREVISION,a.KMTOPERATOR,a.KMTDATE ) d ON d.KMTLABEL = k.SerialNum WHERE [SerialNum] LIKE '%' + @search + '%' AND k.[Family] = 'Enterprise'"
        myCommand = New SqlCommand(myQuery, myConnection)
        myCommand.Parameters.AddWithValue("@search", txtSearch.Text)
        Try

            myConnection.Open()
            adapter.SelectCommand = myCommand
            ds.Clear()
            adapter.Fill(ds)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            ds.Reset()
            ds.Tables.Add("Table")
        Finally
            myConnection.Close()
            myConnection.Dispose()
        End Try

    End Sub

    ''' <summary>
    ''' Drill-down query for one exact part number and status with the same mounting join; it stores
    ''' both in fields so a later Enter search can reuse them.
    ''' </summary>
    Private Sub fillDataSet_inventory(partnumber As String, status As String)

        Dim myConnection As New SqlConnection(cnstr)
        Me.partnumber = partnumber
        Me.statuses = status

        myQuery = "SELECT [SerialNum],[JalvivexPN],[SolvimexPN],[SupplierPN] AS [Supplier_Name],[Qty],d.[KSQLINE] AS [Line],d.[KSQREVISION] AS [Model],d.[KMTDATE] AS [Date],d.[KMTOPERATOR] AS [Operator],[InvoiceNum] FROM PartsRecords k LEFT JOIN (SELECT b.KSQLINE ,a.KMTOPERATOR,b.KSQREVISION ,[KMTLABEL],a.KMTDATE  FROM [dbo].[KMOUNTING] a  INNER JOIN [dbo].[KSEQUENCE_HEADER] b ON a.KSEQUENCENO = b.KSEQUENCENO where KMT3PL = 'op-pass' GROUP BY  b.KSQLINE,a.KMTLABEL,b.KSQREVISION,a.KMTOPERATOR,a.KMTDATE ) d ON d.KMTLABEL = k.SerialNum WHERE [JalvivexPN] = @partnumber AND [Status] = @status AND k.[Family] = 'Enterprise'"


        myCommand = New SqlCommand(myQuery, myConnection)
        ' If(x, String.Empty) swaps Nothing for an empty string, because ADO.NET does not send a
        ' parameter whose value is Nothing and the command would then fail; an empty part number
        ' just matches rows whose part number is empty.
        myCommand.Parameters.AddWithValue("@partnumber", If(partnumber, String.Empty))
        myCommand.Parameters.AddWithValue("@status", If(status, String.Empty))
        Try

            myConnection.Open()
            adapter.SelectCommand = myCommand
            ds.Clear()
            adapter.Fill(ds)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            ds.Reset()
            ds.Tables.Add("Table")
        Finally
            myConnection.Close()
            myConnection.Dispose()
        End Try

    End Sub

    ''' <summary>
    ''' Drill-down query narrowed by serial text, run by Enter in drill-down mode; an empty serial
    ''' keeps every row of that part and status with a non-null serial.
    ''' </summary>
    Private Sub fillDataSet_inventory(partnumber As String, serial As String, status As String)

        Dim myConnection As New SqlConnection(cnstr)
        Me.partnumber = partnumber
        Me.statuses = status
        myQuery = "SELECT [SerialNum],[JalvivexPN],[SolvimexPN],[SupplierPN] AS [Supplier_Name],[Qty],d.[KSQLINE] AS [Line],d.[KSQREVISION] AS [Model],d.[KMTDATE] AS [Date],d.[KMTOPERATOR] AS [Operator],[InvoiceNum] FROM PartsRecords k LEFT JOIN (SELECT b.KSQLINE ,a.KMTOPERATOR,b.KSQREVISION ,[KMTLABEL],a.KMTDATE  FROM [dbo].[KMOUNTING] a  INNER JOIN [dbo].[KSEQUENCE_HEADER] b ON a.KSEQUENCENO = b.KSEQUENCENO where KMT3PL = 'op-pass' GROUP BY  b.KSQLINE,a.KMTLABEL,b.KSQREVISION,a.KMTOPERATOR,a.KMTDATE ) d ON d.KMTLABEL = k.SerialNum WHERE [JalvivexPN] = @partnumber AND [Status] = @status AND [SerialNum] LIKE '%' + @serial + '%' " & _
            " AND k.[Family] = 'Enterprise'"
        myCommand = New SqlCommand(myQuery, myConnection)
        myCommand.Parameters.AddWithValue("@partnumber", If(partnumber, String.Empty))
        myCommand.Parameters.AddWithValue("@status", If(status, String.Empty))
        myCommand.Parameters.AddWithValue("@serial", If(serial, String.Empty))
        Try

            myConnection.Open()
            adapter.SelectCommand = myCommand
            ds.Clear()
            adapter.Fill(ds)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            ds.Reset()
            ds.Tables.Add("Table")
        Finally
            myConnection.Close()
            myConnection.Dispose()
        End Try

    End Sub

    ''' <summary>
    ''' Copies the summary table into the grid. Rows.Clear runs first, so Rows.Add returns 0, 1, 2
    ''' and so on and row always equals the loop index.
    ''' </summary>
    Private Sub fillDataGridView_inventory()

        Dim index As Integer = 0

        dg_inventory.Rows.Clear()

        For index = 0 To ds.Tables(0).Rows.Count - 1

            row = dg_inventory.Rows.Add()
            dg_inventory.Rows(row).Cells(0).Value = ds.Tables(0).Rows(row)("PartNumber")
            dg_inventory.Rows(row).Cells(1).Value = ds.Tables(0).Rows(row)("Received")
            dg_inventory.Rows(row).Cells(2).Value = ds.Tables(0).Rows(row)("Issued")
            dg_inventory.Rows(row).Cells(3).Value = ds.Tables(0).Rows(row)("Mounted")
            dg_inventory.Rows(row).Cells(4).Value = ds.Tables(0).Rows(row)("Hold")
            dg_inventory.Rows(row).Cells(5).Value = ds.Tables(0).Rows(row)("Scrap")

            ' Only the first zero total in the order Received, Issued, Mounted, Hold, Scrap is
            ' shaded: Received 10, Issued 0, Mounted 0 shades Issued alone. The comparisons rely
            ' on COALESCE giving 0 rather than DBNull.
            If ds.Tables(0).Rows(row)("Received") = 0 Then
                dg_inventory.Rows(row).Cells(1).Style.BackColor = Color.LightCoral
            ElseIf ds.Tables(0).Rows(row)("Issued") = 0 Then
                dg_inventory.Rows(row).Cells(2).Style.BackColor = Color.LightCoral
            ElseIf ds.Tables(0).Rows(row)("Mounted") = 0 Then
                dg_inventory.Rows(row).Cells(3).Style.BackColor = Color.LightCoral
            ElseIf ds.Tables(0).Rows(row)("Hold") = 0 Then
                dg_inventory.Rows(row).Cells(4).Style.BackColor = Color.LightCoral
            ElseIf ds.Tables(0).Rows(row)("Scrap") = 0 Then
                dg_inventory.Rows(row).Cells(5).Style.BackColor = Color.LightCoral

            End If
        Next
    End Sub
    ''' <summary>
    ''' Fills the drill-down grid; status must equal the value given to initializeDG_inventory2,
    ''' because "SMT" writes cells 5 to 9 and any other status writes only cell 5, and writing a
    ''' cell the layout lacks would throw.
    ''' </summary>
    Private Sub fillDataGridView_inventory2(status As String)

        Dim index As Integer = 0

        dg_inventory.Rows.Clear()

        For index = 0 To ds.Tables(0).Rows.Count - 1

            row = dg_inventory.Rows.Add()
            dg_inventory.Rows(row).Cells(0).Value = ds.Tables(0).Rows(row)("SerialNum")
            dg_inventory.Rows(row).Cells(1).Value = ds.Tables(0).Rows(row)("JalvivexPN")
            dg_inventory.Rows(row).Cells(2).Value = ds.Tables(0).Rows(row)("SolvimexPN")
            dg_inventory.Rows(row).Cells(3).Value = ds.Tables(0).Rows(row)("Supplier_Name")
            dg_inventory.Rows(row).Cells(4).Value = ds.Tables(0).Rows(row)("Qty")
            If status = "SMT" Then
                dg_inventory.Rows(row).Cells(5).Value = ds.Tables(0).Rows(row)("Line")
                dg_inventory.Rows(row).Cells(6).Value = ds.Tables(0).Rows(row)("Model")
                ' The query's Date column is shown under the "Time" header.
                dg_inventory.Rows(row).Cells(7).Value = ds.Tables(0).Rows(row)("Date")
                dg_inventory.Rows(row).Cells(8).Value = ds.Tables(0).Rows(row)("Operator")
                dg_inventory.Rows(row).Cells(9).Value = ds.Tables(0).Rows(row)("InvoiceNum")
            Else
                dg_inventory.Rows(row).Cells(5).Value = ds.Tables(0).Rows(row)("InvoiceNum")
            End If

        Next
    End Sub

    ''' <summary>
    ''' Serial-only fill writing all ten positions built by initializeDG_inventory3.
    ''' </summary>
    Private Sub fillDataGridView_inventory3()

        Dim index As Integer = 0

        dg_inventory.Rows.Clear()

        For index = 0 To ds.Tables(0).Rows.Count - 1

            row = dg_inventory.Rows.Add()
            dg_inventory.Rows(row).Cells(0).Value = ds.Tables(0).Rows(row)("SerialNum")
            dg_inventory.Rows(row).Cells(1).Value = ds.Tables(0).Rows(row)("JalvivexPN")
            dg_inventory.Rows(row).Cells(2).Value = ds.Tables(0).Rows(row)("SolvimexPN")
            dg_inventory.Rows(row).Cells(3).Value = ds.Tables(0).Rows(row)("Supplier_Name")
            dg_inventory.Rows(row).Cells(4).Value = ds.Tables(0).Rows(row)("Qty")

            dg_inventory.Rows(row).Cells(5).Value = ds.Tables(0).Rows(row)("Line")
            dg_inventory.Rows(row).Cells(6).Value = ds.Tables(0).Rows(row)("Model")
            dg_inventory.Rows(row).Cells(7).Value = ds.Tables(0).Rows(row)("Date")
            dg_inventory.Rows(row).Cells(8).Value = ds.Tables(0).Rows(row)("Operator")
            dg_inventory.Rows(row).Cells(9).Value = ds.Tables(0).Rows(row)("InvoiceNum")

        Next
    End Sub

    Private Sub dg_inventory_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles dg_inventory.CellClick

    End Sub

    ''' <summary>
    ''' Drill-down runs only in normal mode while totals are shown, for a data row and a total
    ''' column. The query runs before Columns.Clear because it reads the part number from the
    ''' clicked row, which clearing the columns removes.
    ''' </summary>
    Private Sub dg_inventory_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles dg_inventory.CellContentClick
        If Not serialOnly Then
            If Not rawData Then
                If e.RowIndex >= 0 And Not e.ColumnIndex = 0 Then
                    btnBack.Visible = True
                    rawData = True
                    currstat = status(e.ColumnIndex - 1)
                    fillDataSet_inventory(dg_inventory.Rows(e.RowIndex).Cells(0).Value, currstat)
                    dg_inventory.Columns.Clear()
                    initializeDG_inventory2(currstat)
                    fillDataGridView_inventory2(currstat)
                    ' Empties the search box so that text typed next filters serials within this
                    ' drill-down; setting Text raises TextChanged, whose handler does nothing.
                    txtSearch.Text = Nothing
                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' Leaves drill-down mode and rebuilds the summary. The summary query reads txtSearch before it
    ''' is cleared, so text typed as a serial filter is applied here as a part-number filter; the
    ''' stored part and status are reset afterwards.
    ''' </summary>
    Private Sub btnBack_Click(sender As Object, e As EventArgs) Handles btnBack.Click
        rawData = False
        dg_inventory.Columns.Clear()
        initializeDG_inventory()
        fillDataSet_inventory()
        fillDataGridView_inventory()

        txtSearch.Text = Nothing
        btnBack.Visible = False
        partnumber = Nothing
        statuses = Nothing
    End Sub

    Private Sub txtSearch_TextChanged(sender As Object, e As EventArgs) Handles txtSearch.TextChanged

    End Sub

    Private Sub txtSearch_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtSearch.KeyPress
        ' Asc returns 13 for Enter, the same value as Keys.Return. Modes are checked in order:
        ' serial-only first, then drill-down, else summary.
        If Asc(e.KeyChar) = Keys.Return Then
            If serialOnly Then
                dg_inventory.Columns.Clear()
                initializeDG_inventory3()
                fillDataSet_inventory2()
                fillDataGridView_inventory3()
            ElseIf rawData Then
                ' Reruns with the stored part and status and the search text as serial filter; it
                ' runs before Columns.Clear since it does not read the grid, and currstat rebuilds
                ' the same layout.
                fillDataSet_inventory(partnumber, txtSearch.Text, statuses)
                dg_inventory.Columns.Clear()
                initializeDG_inventory2(currstat)
                fillDataGridView_inventory2(currstat)
            Else
                dg_inventory.Columns.Clear()
                initializeDG_inventory()
                fillDataSet_inventory()
                fillDataGridView_inventory()
            End If

        End If
    End Sub
End Class
