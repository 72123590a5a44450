' Shows Mobile-family parts records from PartsRecords in one grid, dg_inventory, in three layouts:
' a summary of quantity totals per part number and status, a detail list of serial records for one
' part and status, and a serial-only list. Each view takes the same two steps on the shared
' DataSet ds. First a fillDataSet method runs a query through the shared adapter into
' ds.Tables(0). Then a fillDataGridView method copies that table, cell by cell, into columns that
' the matching initializeDG method built. serialOnly picks the serial-only layout at load and on
' search; otherwise rawData tracks whether the summary or the detail view is showing, switching on
' a click on a total and back through btnBack.
Imports System.Data.SqlClient

Public Class PPInventoryForm
    ''' <summary>
    ''' Connection string taken from mainForm when the form is created; each fill method opens and
    ''' disposes its own connection with it.
    ''' </summary>
    Private cnstr = mainForm.cnstr
    Private conn As SqlConnection = New SqlConnection(cnstr)
    Private myQuery As String = String.Empty
    Private myCommand As SqlCommand
    ''' <summary>
    ''' Shared by every fill method; each one replaces SelectCommand with its own command just
    ''' before Fill.
    ''' </summary>
    Private adapter As New SqlDataAdapter
    ''' <summary>
    ''' Holds only the latest query result, and the grid fill methods always read Tables(0), so a
    ''' fill method must run before the matching grid fill.
    ''' </summary>
    Private ds As New DataSet("Machines")
    Private i, limit As Integer
    Private oldMchCode As String = String.Empty
    Private addMode, editMode As Integer
    Private row As Integer
    ''' <summary>
    ''' Part number of the detail view now shown, stored by the detail fill methods so Enter can
    ''' rerun the same query; btnBack sets it back to Nothing.
    ''' </summary>
    Private partnumber As String
    Private statuses As String
    ''' <summary>
    ''' Status code chosen by the last click on a summary total; it picks which detail layout is
    ''' built.
    ''' </summary>
    Private currstat As String
    ''' <summary>
    ''' True while the detail view is showing; set by a click on a summary total, cleared by
    ''' btnBack, and read on Enter to pick which query to rerun.
    ''' </summary>
    Private rawData As Boolean = False
    ''' <summary>
    ''' Read at load and on every Enter, so it takes effect only if set before the form loads; while
    ''' True, clicks on cells do nothing.
    ''' </summary>
    Public serialOnly As Boolean = False
    ''' <summary>
    ''' Status codes in the same order as summary columns 1 to 5, so the clicked column index minus
    ''' 1 gives the code: column 3, Mounted, gives index 2, SMT.
    ''' </summary>
    Private status() = {"WHS", "PDN", "SMT", "Hold", "Scrap"}

    ''' <summary>
    ''' Builds the columns, runs the query and copies the rows, in that order. The search box feeds
    ''' a LIKE '%' + text + '%' pattern, so an empty box lists every Mobile record.
    ''' </summary>
    Private Sub PPInventoryForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.MdiParent = mainForm
        Control.CheckForIllegalCrossThreadCalls = False

        ' Places the child form at the top-left corner of the MDI parent's client area.
        Me.Top = 0
        Me.Left = 0

        If serialOnly = True Then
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
    ''' Builds the six summary columns: the part number as plain text and the five totals as link
    ''' columns.
    ''' </summary>
    Private Sub initializeDG_inventory()
        'for inventory
        Dim part_number As New DataGridViewTextBoxColumn()
        Dim received As New DataGridViewLinkColumn()
        Dim mounted As New DataGridViewLinkColumn()
        Dim issued As New DataGridViewLinkColumn()
        Dim hold As New DataGridViewLinkColumn()
        Dim scrap As New DataGridViewLinkColumn()

        part_number.HeaderText = "Part Number"
        received.HeaderText = "Received"
        mounted.HeaderText = "Mounted"
        issued.HeaderText = "Issued"
        hold.HeaderText = "Hold"
        scrap.HeaderText = "Scrap"

        dg_inventory.Columns.Add(part_number)
        dg_inventory.Columns.Add(received)
        ' Issued is added before Mounted, so the grid order is Received, Issued, Mounted, Hold,
        ' Scrap, which matches the status array and the cell indexes in
        ' fillDataGridView_inventory.
        dg_inventory.Columns.Add(issued)
        dg_inventory.Columns.Add(mounted)
        dg_inventory.Columns.Add(hold)
        dg_inventory.Columns.Add(scrap)
        ' Set once the columns are in the grid: Mono's LinkColor setter reads the column's grid.
        received.LinkColor = Color.Black
        mounted.LinkColor = Color.Black
        issued.LinkColor = Color.Black
        hold.LinkColor = Color.Black
        scrap.LinkColor = Color.Black

        ' These Columns(n) indexes assume the grid had no columns before this method ran, so every
        ' caller after load clears Columns first.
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

        ' Programmatic sort mode stops a header click from reordering the rows by itself.
        dg_inventory.Columns(0).SortMode = DataGridViewColumnSortMode.Programmatic
        dg_inventory.Columns(1).SortMode = DataGridViewColumnSortMode.Programmatic
        dg_inventory.Columns(2).SortMode = DataGridViewColumnSortMode.Programmatic
        dg_inventory.Columns(3).SortMode = DataGridViewColumnSortMode.Programmatic
        dg_inventory.Columns(4).SortMode = DataGridViewColumnSortMode.Programmatic
        dg_inventory.Columns(5).SortMode = DataGridViewColumnSortMode.Programmatic
    End Sub

    ''' <summary>
    ''' Builds the detail layout for one status. Every status gets serial, the two part numbers,
    ''' supplier and quantity. Invoice always comes last, at index 9 for SMT and at index 5 for any
    ''' other status, and fillDataGridView_inventory2 must get the same status so its cell indexes
    ''' match.
    ''' </summary>
    Private Sub initializeDG_inventory2(ByVal status As String)
        'for raw data for SMT
        Dim serialNo As New DataGridViewTextBoxColumn()
        Dim ionicspn As New DataGridViewTextBoxColumn()
        Dim solvimexpn As New DataGridViewTextBoxColumn()
        Dim supplierPN As New DataGridViewTextBoxColumn()
        Dim qty As New DataGridViewTextBoxColumn()
        Dim line As New DataGridViewTextBoxColumn()
        Dim model As New DataGridViewTextBoxColumn()
        Dim dated As New DataGridViewTextBoxColumn()
        Dim operator1 As New DataGridViewTextBoxColumn()
        Dim invoice_no As New DataGridViewTextBoxColumn()

        serialNo.HeaderText = "Serial No."
        ionicspn.HeaderText = "Jalvivex PN"
        solvimexpn.HeaderText = "Solvimex PN"
        supplierPN.HeaderText = "Supplier Name"
        qty.HeaderText = "Quantity"
        line.HeaderText = "Line"
        model.HeaderText = "Model"
        dated.HeaderText = "Time"
        operator1.HeaderText = "Operator"
        invoice_no.HeaderText = "Invoice"

        dg_inventory.Columns.Add(serialNo)
        dg_inventory.Columns.Add(ionicspn)
        dg_inventory.Columns.Add(solvimexpn)
        dg_inventory.Columns.Add(supplierPN)
        dg_inventory.Columns.Add(qty)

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

        ' Only the SMT layout adds line, model, time and operator, filled from the mounting data
        ' the detail query joins in.
        If status = "SMT" Then
            dg_inventory.Columns.Add(line)
            dg_inventory.Columns.Add(model)
            dg_inventory.Columns.Add(dated)
            dg_inventory.Columns.Add(operator1)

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

            dg_inventory.Columns.Add(invoice_no)
            dg_inventory.Columns(9).ReadOnly = True
            dg_inventory.Columns(9).Width = 150
            dg_inventory.Columns(9).SortMode = DataGridViewColumnSortMode.Programmatic
        Else
            ' Without the four mount columns the invoice column lands at index 5.
            dg_inventory.Columns.Add(invoice_no)
            dg_inventory.Columns(5).ReadOnly = True
            dg_inventory.Columns(5).Width = 150
            dg_inventory.Columns(5).SortMode = DataGridViewColumnSortMode.Programmatic
        End If
    End Sub

    ''' <summary>
    ''' Builds the same ten columns as the SMT detail layout, for every status;
    ''' fillDataGridView_inventory3 writes to cells 0 to 9 to match.
    ''' </summary>
    Private Sub initializeDG_inventory3()
        'for serial only
        Dim serialNo As New DataGridViewTextBoxColumn()
        Dim ionicspn As New DataGridViewTextBoxColumn()
        Dim solvimexpn As New DataGridViewTextBoxColumn()
        Dim supplierPN As New DataGridViewTextBoxColumn()
        Dim qty As New DataGridViewTextBoxColumn()
        Dim line As New DataGridViewTextBoxColumn()
        Dim model As New DataGridViewTextBoxColumn()
        Dim dated As New DataGridViewTextBoxColumn()
        Dim operator1 As New DataGridViewTextBoxColumn()
        Dim invoice_no As New DataGridViewTextBoxColumn()

        serialNo.HeaderText = "Serial No."
        ionicspn.HeaderText = "Jalvivex PN"
        solvimexpn.HeaderText = "Solvimex PN"
        supplierPN.HeaderText = "Supplier Name"
        qty.HeaderText = "Quantity"
        line.HeaderText = "Line"
        model.HeaderText = "Model"
        dated.HeaderText = "Time"
        operator1.HeaderText = "Operator"
        invoice_no.HeaderText = "Invoice"

        dg_inventory.Columns.Add(serialNo)
        dg_inventory.Columns.Add(ionicspn)
        dg_inventory.Columns.Add(solvimexpn)
        dg_inventory.Columns.Add(supplierPN)
        dg_inventory.Columns.Add(qty)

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

        dg_inventory.Columns.Add(line)
        dg_inventory.Columns.Add(model)
        dg_inventory.Columns.Add(dated)
        dg_inventory.Columns.Add(operator1)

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

        dg_inventory.Columns.Add(invoice_no)
        dg_inventory.Columns(9).ReadOnly = True
        dg_inventory.Columns(9).Width = 150
        dg_inventory.Columns(9).SortMode = DataGridViewColumnSortMode.Programmatic

    End Sub

    ''' <summary>
    ''' Summary query: one row per Mobile-family part number containing the search text, with five
    ''' status totals.
    ''' </summary>
    Private Sub fillDataSet_inventory()
        Dim conn As New SqlConnection(cnstr)

        ' Each total is a correlated subquery that sums Qty for that part and one status. The CAST
        ' to BIGINT keeps a large sum from overflowing int, and COALESCE turns the NULL for a
        ' status with no rows into 0. For example, WHS rows of 100 and 200 and no Hold rows give
        ' Received 300 and Hold 0.
        myQuery = "SELECT s.[JalvivexPN] AS PartNumber " &
           ",COALESCE((SELECT SUM(CAST(QTY AS BIGINT)) FROM PartsRecords a WHERE a.Status = 'WHS' AND a.jalvivexPN = s.JalvivexPN),0) as [Received] " &
           ",COALESCE((SELECT SUM(CAST(QTY AS BIGINT)) FROM PartsRecords a WHERE a.Status = 'PDN' AND a.jalvivexPN = s.JalvivexPN),0) as [Issued] " &
           ",COALESCE((SELECT SUM(CAST(QTY AS BIGINT)) FROM PartsRecords a WHERE a.Status = 'SMT' AND a.jalvivexPN = s.JalvivexPN),0) as [Mounted] " &
           ",COALESCE((SELECT SUM(CAST(QTY AS BIGINT)) FROM PartsRecords a WHERE a.Status = 'Hold' AND a.jalvivexPN = s.JalvivexPN),0) as [Hold] " &
           ",COALESCE((SELECT SUM(CAST(QTY AS BIGINT)) FROM PartsRecords a WHERE a.Status = 'Scrap' AND a.jalvivexPN = s.JalvivexPN),0) as [Scrap] " &
            "FROM [dbo].[PartsRecords] s " &
            "WHERE s.[JalvivexPN] LIKE '%' + @search + '%' AND s.[Family] = 'Mobile'" &
            "GROUP BY s.[JalvivexPN]"

        myCommand = New SqlCommand(myQuery, conn)
        ' Sent as a parameter, so the text is matched literally, except for LIKE wildcards such as
        ' % or _ that the user types.
        myCommand.Parameters.AddWithValue("@search", txtSearch.Text)

        Try
            conn.Open()
            adapter.SelectCommand() = myCommand
            ' ds is cleared only after Open succeeds. On any failure the Catch leaves ds with a
            ' single empty table, so the grid fill that follows shows no rows.
            ds.Clear()
            adapter.Fill(ds)

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            ds.Reset()
            ds.Tables.Add("Table")

        Finally
            ' Close and Dispose run whether or not Open or Fill failed; Close on a connection that
            ' never opened does nothing.
            conn.Close()
            conn.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Serial-only query: every Mobile record whose serial contains the search text, with mount
    ''' details joined in.
    ''' </summary>
    Private Sub fillDataSet_inventory2()
        Dim conn As New SqlConnection(cnstr)

        ' The LEFT JOIN keeps records that have no 'op-pass' mounting entry, leaving Line, Model,
        ' Date and Operator as DBNull. The subquery's GROUP BY over all its columns drops exact
        ' duplicates, but a serial with two distinct mounting entries still shows twice.
        myQuery = "SELECT [SerialNum],[JalvivexPN],[SolvimexPN],[SupplierPN] AS [Supplier_Name],[Qty],d.[KSQLINE] AS [Line],d.[KSQREVISION] AS [Model],d.[KMTDATE] AS [Date],d.[KMTOPERATOR] AS [Operator],[InvoiceNum] " &
                  "FROM PartsRecords k " &
                  "LEFT JOIN (SELECT b.KSQLINE ,a.KMTOPERATOR,b.KSQREVISION ,[KMTLABEL],a.KMTDATE  FROM [dbo].[KMOUNTING] a " &
                            "INNER JOIN [dbo].[KSEQUENCE_HEADER] b ON a.KSEQUENCENO = b.KSEQUENCENO where KMT3PL = 'op-pass' GROUP BY  " &
                            "b.KSQLINE,a.KMTLABEL,b.KSQREVISION,a.KMTOPERATOR,a.KMTDATE " &
                  ") d ON d.KMTLABEL = k.SerialNum " &
                  "WHERE [SerialNum] LIKE '%' + @search + '%' AND k.[Family] = 'Mobile'"

        myCommand = New SqlCommand(myQuery, conn)
        myCommand.Parameters.AddWithValue("@search", txtSearch.Text)

        Try
            conn.Open()
            adapter.SelectCommand() = myCommand
            ds.Clear()
            adapter.Fill(ds)

        Catch ex As Exception
            ' Same recovery as in the summary fill: the grid fill then finds an empty Tables(0)
            ' and adds no rows.
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            ds.Reset()
            ds.Tables.Add("Table")

        Finally
            conn.Close()
            conn.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Detail query for one part number and one status, as chosen by a click on a summary total; it
    ''' uses the same join as the serial-only query.
    ''' </summary>
    Private Sub fillDataSet_inventory(ByVal partnumber As String, ByVal status As String)
        Dim conn As New SqlConnection(cnstr)

        ' Stored so that Enter in the detail view can rerun this query with a serial filter.
        Me.partnumber = partnumber
        statuses = status

        myQuery = "SELECT [SerialNum],[JalvivexPN],[SolvimexPN],[SupplierPN] AS [Supplier_Name]," &
                  "[Qty],d.[KSQLINE] AS [Line],d.[KSQREVISION] AS [Model],d.[KMTDATE] AS [Date]," &
                  "d.[KMTOPERATOR] AS [Operator],[InvoiceNum] " &
                  "FROM PartsRecords k " &
                  "LEFT JOIN (SELECT b.KSQLINE ,a.KMTOPERATOR,b.KSQREVISION ,[KMTLABEL],a.KMTDATE  " &
                            "FROM [dbo].[KMOUNTING] a  " &
                            "INNER JOIN [dbo].[KSEQUENCE_HEADER] b ON a.KSEQUENCENO = b.KSEQUENCENO " &
                            "where KMT3PL = 'op-pass' " &
                            "GROUP BY  b.KSQLINE,a.KMTLABEL,b.KSQREVISION,a.KMTOPERATOR,a.KMTDATE " &
                  ") d ON d.KMTLABEL = k.SerialNum " &
                  "WHERE [JalvivexPN] = @partnumber AND [Status] = @status AND k.[Family] = 'Mobile'"

        myCommand = New SqlCommand(myQuery, conn)
        ' If(x, String.Empty) swaps Nothing for an empty string, so the parameter always has a
        ' value; an empty part number then matches only rows whose part number is empty.
        myCommand.Parameters.AddWithValue("@partnumber", If(partnumber, String.Empty))
        myCommand.Parameters.AddWithValue("@status", If(status, String.Empty))

        Try
            conn.Open()
            adapter.SelectCommand() = myCommand
            ds.Clear()
            adapter.Fill(ds)

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            ds.Reset()
            ds.Tables.Add("Table")

        Finally
            conn.Close()
            conn.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Used on Enter in the detail view: the same query plus a SerialNum LIKE filter, so an empty
    ''' box brings back the full detail list.
    ''' </summary>
    Private Sub fillDataSet_inventory(ByVal partnumber As String, ByVal serial As String, ByVal status As String)
        Dim conn As New SqlConnection(cnstr)

        ' Stores the same values again so later Enter presses keep filtering the same part and
        ' status.
        Me.partnumber = partnumber
        statuses = status

        myQuery = "SELECT [SerialNum],[JalvivexPN],[SolvimexPN],[SupplierPN] AS [Supplier_Name]," &
                  "[Qty],d.[KSQLINE] AS [Line],d.[KSQREVISION] AS [Model],d.[KMTDATE] AS [Date]," &
                  "d.[KMTOPERATOR] AS [Operator],[InvoiceNum] " &
                  "FROM PartsRecords k " &
                  "LEFT JOIN (SELECT b.KSQLINE ,a.KMTOPERATOR,b.KSQREVISION ,[KMTLABEL],a.KMTDATE  " &
                            "FROM [dbo].[KMOUNTING] a  " &
                            "INNER JOIN [dbo].[KSEQUENCE_HEADER] b ON a.KSEQUENCENO = b.KSEQUENCENO " &
                            "where KMT3PL = 'op-pass' " &
                            "GROUP BY  b.KSQLINE,a.KMTLABEL,b.KSQREVISION,a.KMTOPERATOR,a.KMTDATE " &
                  ") d ON d.KMTLABEL = k.SerialNum " &
                  "WHERE [JalvivexPN] = @partnumber AND [Status] = @status " &
                  "AND [SerialNum] LIKE '%' + @serial + '%'  AND k.[Family] = 'Mobile'"

        myCommand = New SqlCommand(myQuery, conn)
        myCommand.Parameters.AddWithValue("@partnumber", If(partnumber, String.Empty))
        myCommand.Parameters.AddWithValue("@status", If(status, String.Empty))
        ' An empty serial turns the pattern into '%%', which matches every serial of that part and
        ' status.
        myCommand.Parameters.AddWithValue("@serial", If(serial, String.Empty))

        Try
            conn.Open()
            adapter.SelectCommand() = myCommand
            ds.Clear()
            adapter.Fill(ds)

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            ds.Reset()
            ds.Tables.Add("Table")

        Finally
            conn.Close()
            conn.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Copies the summary table into the grid and shades at most one zero total in each row.
    ''' </summary>
    Private Sub fillDataGridView_inventory()
        Dim iterator As Integer = 0

        ' Clearing first makes the index that Rows.Add returns run 0, 1, 2 in step with iterator,
        ' so row also serves as the DataTable row index.
        dg_inventory.Rows.Clear()

        For iterator = 0 To (ds.Tables(0).Rows.Count - 1) Step 1
            row = dg_inventory.Rows.Add()
            dg_inventory.Rows(row).Cells(0).Value = ds.Tables(0).Rows(row)("PartNumber")
            dg_inventory.Rows(row).Cells(1).Value = ds.Tables(0).Rows(row)("Received")
            dg_inventory.Rows(row).Cells(2).Value = ds.Tables(0).Rows(row)("Issued")
            dg_inventory.Rows(row).Cells(3).Value = ds.Tables(0).Rows(row)("Mounted")
            dg_inventory.Rows(row).Cells(4).Value = ds.Tables(0).Rows(row)("Hold")
            dg_inventory.Rows(row).Cells(5).Value = ds.Tables(0).Rows(row)("Scrap")

            ' The ElseIf chain shades only the first zero in the order Received, Issued, Mounted,
            ' Hold, Scrap. Totals of 500, 0, 0, 20 and 0 shade only Issued.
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
    ''' Copies the detail rows; status must equal the one given to initializeDG_inventory2, so that
    ''' SMT writes cells 5 to 9 and any other status writes only cell 5.
    ''' </summary>
    Private Sub fillDataGridView_inventory2(ByVal status As String)
        Dim iterator As Integer = 0

        dg_inventory.Rows.Clear()

        For iterator = 0 To (ds.Tables(0).Rows.Count - 1) Step 1
            row = dg_inventory.Rows.Add()
            dg_inventory.Rows(row).Cells(0).Value = ds.Tables(0).Rows(row)("SerialNum")
            dg_inventory.Rows(row).Cells(1).Value = ds.Tables(0).Rows(row)("JalvivexPN")
            dg_inventory.Rows(row).Cells(2).Value = ds.Tables(0).Rows(row)("SolvimexPN")
            dg_inventory.Rows(row).Cells(3).Value = ds.Tables(0).Rows(row)("Supplier_Name")
            dg_inventory.Rows(row).Cells(4).Value = ds.Tables(0).Rows(row)("Qty")

            If status = "SMT" Then
                ' For a part with no 'op-pass' mounting entry these values are DBNull, and the
                ' grid shows them as empty cells.
                dg_inventory.Rows(row).Cells(5).Value = ds.Tables(0).Rows(row)("Line")
                dg_inventory.Rows(row).Cells(6).Value = ds.Tables(0).Rows(row)("Model")
                dg_inventory.Rows(row).Cells(7).Value = ds.Tables(0).Rows(row)("Date")
                dg_inventory.Rows(row).Cells(8).Value = ds.Tables(0).Rows(row)("Operator")
                dg_inventory.Rows(row).Cells(9).Value = ds.Tables(0).Rows(row)("InvoiceNum")
            Else
                dg_inventory.Rows(row).Cells(5).Value = ds.Tables(0).Rows(row)("InvoiceNum")
            End If
        Next

    End Sub

    ''' <summary>
    ''' Copies the serial-only result into the ten columns from initializeDG_inventory3, using the
    ''' same clear-then-add index scheme as the other grid fills.
    ''' </summary>
    Private Sub fillDataGridView_inventory3()
        Dim iterator As Integer = 0

        dg_inventory.Rows.Clear()

        For iterator = 0 To (ds.Tables(0).Rows.Count - 1) Step 1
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

    Private Sub dg_inventory_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dg_inventory.CellClick

    End Sub


    ''' <summary>
    ''' Switches from the summary to the detail view when a total is clicked; it does nothing in
    ''' serial-only mode or while the detail view is already showing.
    ''' </summary>
    Private Sub dg_inventory_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dg_inventory.CellContentClick
        If serialOnly = False Then
            If rawData = False Then
                ' RowIndex -1 is the header row, and column 0 holds the part number, which has no
                ' status to show.
                If e.RowIndex >= 0 And e.ColumnIndex <> 0 Then
                    btnBack.Visible = True
                    rawData = True

                    ' For example, a click in column 2, Issued, gives status(1), which is PDN.
                    currstat = status(e.ColumnIndex - 1)

                    ' The part number is read from the clicked row before Columns.Clear empties
                    ' the grid, so this call must stay ahead of the clear.
                    fillDataSet_inventory(dg_inventory.Rows(e.RowIndex).Cells(0).Value, currstat)
                    dg_inventory.Columns.Clear()
                    initializeDG_inventory2(currstat)
                    fillDataGridView_inventory2(currstat)
                    ' Empties the box so the first Enter in the detail view has no serial filter;
                    ' TextChanged has an empty handler, so this runs no query.
                    txtSearch.Text = Nothing
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Returns to the summary view. The summary query runs before the box is emptied, so any text
    ''' still in it filters part numbers once.
    ''' </summary>
    Private Sub btnBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBack.Click
        rawData = False
        dg_inventory.Columns.Clear()
        initializeDG_inventory()
        fillDataSet_inventory()
        fillDataGridView_inventory()
        txtSearch.Text = Nothing
        btnBack.Visible = False
        ' currstat is left as it is; it is only read while rawData is True, and the next click on
        ' a total sets it again.
        partnumber = Nothing
        statuses = Nothing
    End Sub

    Private Sub txtSearch_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSearch.TextChanged

    End Sub

    ''' <summary>
    ''' Enter arrives as character 13, and Keys.Enter is also 13, so the Asc comparison matches only
    ''' that key.
    ''' </summary>
    Private Sub txtSearch_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtSearch.KeyPress
        ' Only Enter runs a search; typing alone does nothing.
        If Asc(e.KeyChar) = Keys.Enter Then
            ' Serial-only mode rebuilds its fixed layout and reruns the serial search with the
            ' box's text.
            If serialOnly Then
                dg_inventory.Columns.Clear()
                initializeDG_inventory3()
                fillDataSet_inventory2()
                fillDataGridView_inventory3()
            Else
                If rawData Then
                    ' The detail view reruns the stored part number and status, filtered by the
                    ' serial text typed in the box. statuses and currstat hold the same value while
                    ' rawData is True.
                    fillDataSet_inventory(partnumber, txtSearch.Text, statuses)
                    dg_inventory.Columns.Clear()
                    initializeDG_inventory2(currstat)
                    fillDataGridView_inventory2(currstat)
                Else
                    ' Summary mode rebuilds the six columns and reruns the part-number search with
                    ' the box's text.
                    dg_inventory.Columns.Clear()
                    initializeDG_inventory()
                    fillDataSet_inventory()
                    fillDataGridView_inventory()
                End If
            End If
        End If

    End Sub
End Class
