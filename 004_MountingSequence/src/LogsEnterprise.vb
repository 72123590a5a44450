' Searches the PartsPrepLog table for rows whose lot_no or part_no contains the text in txtSearch,
' and lists them in dg_inventory. Pressing Enter in the search box drives the whole path: the
' grid's columns are rebuilt, the form-level DataSet is refilled through the shared adapter, then
' each result row is copied cell by cell into the unbound grid. The display step reads only what
' the fill step left in ds, so the two must run in that order. The grid's eleven columns match the
' eleven selected columns by position, not by name.
Imports System.Data.SqlClient
Imports System.ComponentModel

Public Class LogsEnterprise

    ''' <summary>
    ''' The connection string comes from mainForm when this form is created; fillDataSet_inventory
    ''' builds its own connection from it on each search.
    ''' </summary>
    Dim cnstr = mainForm.cnstr
    Dim conn As New SqlConnection(cnstr)

    Dim myQuery As String = String.Empty
    Dim myCommand As SqlCommand

    Dim adapter As New SqlDataAdapter
    Dim ds As New DataSet("Machines")
    Dim i As Integer
    Dim limit As Integer
    Dim oldMchCode As String = String.Empty
    Dim addMode As Integer
    Dim editMode As Integer
    ''' <summary>
    ''' Holds the index returned by Rows.Add in fillDataGridView_inventory, which is used for both
    ''' the grid row and the DataSet row.
    ''' </summary>
    Dim row As Integer

    Dim partnumber As String
    Dim statuses As String
    Dim currstat As String

    Dim rawData As Boolean = False
    Public serialOnly As Boolean = False
    Dim status() As Object = {"WHS", "PDN", "SMT"}

    ''' <summary>
    ''' Makes the form an MDI child of mainForm and pins it to the parent's top-left corner.
    ''' </summary>
    Private Sub LogsEnterprise_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        MdiParent = mainForm
        Control.CheckForIllegalCrossThreadCalls = False
        Me.Top = 0
        Me.Left = 0
    End Sub

    ''' <summary>
    ''' Builds eleven read-only columns, each 150 wide, whose order must match the cell indices
    ''' written in fillDataGridView_inventory.
    ''' </summary>
    Private Sub initializeDG_inventory()

        Dim serial As New DataGridViewTextBoxColumn
        Dim status As New DataGridViewTextBoxColumn
        Dim partnumber As New DataGridViewTextBoxColumn
        Dim user As New DataGridViewTextBoxColumn
        Dim datecreated As New DataGridViewTextBoxColumn
        Dim maker As New DataGridViewTextBoxColumn
        Dim lot As New DataGridViewTextBoxColumn
        Dim quantity As New DataGridViewTextBoxColumn
        Dim model As New DataGridViewTextBoxColumn
        Dim line As New DataGridViewTextBoxColumn
        Dim received As New DataGridViewTextBoxColumn


        serial.HeaderText = "Serial Num"
        status.HeaderText = "Status"
        partnumber.HeaderText = "Part Number"
        user.HeaderText = "User"
        datecreated.HeaderText = "Date Created/Issued"
        maker.HeaderText = "Maker"
        lot.HeaderText = "Lot"
        quantity.HeaderText = "Quantity"
        model.HeaderText = "Model"
        line.HeaderText = "Line"
        received.HeaderText = "Received"

        dg_inventory.Columns.Add(serial)
        dg_inventory.Columns.Add(status)
        dg_inventory.Columns.Add(partnumber)
        dg_inventory.Columns.Add(user)
        dg_inventory.Columns.Add(datecreated)
        dg_inventory.Columns.Add(maker)
        dg_inventory.Columns.Add(lot)
        dg_inventory.Columns.Add(quantity)
        dg_inventory.Columns.Add(model)
        dg_inventory.Columns.Add(line)
        dg_inventory.Columns.Add(received)

        dg_inventory.Columns(0).ReadOnly = True
        dg_inventory.Columns(1).ReadOnly = True
        dg_inventory.Columns(2).ReadOnly = True
        dg_inventory.Columns(3).ReadOnly = True
        dg_inventory.Columns(4).ReadOnly = True
        dg_inventory.Columns(5).ReadOnly = True
        dg_inventory.Columns(6).ReadOnly = True
        dg_inventory.Columns(7).ReadOnly = True
        dg_inventory.Columns(8).ReadOnly = True
        dg_inventory.Columns(9).ReadOnly = True
        dg_inventory.Columns(10).ReadOnly = True


        dg_inventory.Columns(0).Width = 150
        dg_inventory.Columns(1).Width = 150
        dg_inventory.Columns(2).Width = 150
        dg_inventory.Columns(3).Width = 150
        dg_inventory.Columns(4).Width = 150
        dg_inventory.Columns(5).Width = 150
        dg_inventory.Columns(6).Width = 150
        dg_inventory.Columns(7).Width = 150
        dg_inventory.Columns(8).Width = 150
        dg_inventory.Columns(9).Width = 150
        dg_inventory.Columns(10).Width = 150


        dg_inventory.SelectionMode = DataGridViewSelectionMode.FullRowSelect

        ' Programmatic sort mode means clicking a header does not sort the rows by itself.
        dg_inventory.Columns(0).SortMode = DataGridViewColumnSortMode.Programmatic
        dg_inventory.Columns(1).SortMode = DataGridViewColumnSortMode.Programmatic
        dg_inventory.Columns(2).SortMode = DataGridViewColumnSortMode.Programmatic
        dg_inventory.Columns(3).SortMode = DataGridViewColumnSortMode.Programmatic
        dg_inventory.Columns(4).SortMode = DataGridViewColumnSortMode.Programmatic
        dg_inventory.Columns(5).SortMode = DataGridViewColumnSortMode.Programmatic
        dg_inventory.Columns(6).SortMode = DataGridViewColumnSortMode.Programmatic
        dg_inventory.Columns(7).SortMode = DataGridViewColumnSortMode.Programmatic
        dg_inventory.Columns(8).SortMode = DataGridViewColumnSortMode.Programmatic
        dg_inventory.Columns(9).SortMode = DataGridViewColumnSortMode.Programmatic
        dg_inventory.Columns(10).SortMode = DataGridViewColumnSortMode.Programmatic

    End Sub

    ''' <summary>
    ''' Each call opens and disposes its own connection, and the fill replaces the rows held in ds.
    ''' </summary>
    Private Sub fillDataSet_inventory()

        Dim conn As New SqlConnection(cnstr)
        ' The typed text is wrapped in % on both sides, so "AB" matches lot_no "XAB12". An empty
        ' box gives "%%", which matches every row whose lot_no or part_no is not null. Any % or _
        ' typed by the user also acts as a wildcard.
        myQuery = "SELECT lot_no,status,part_no,lastupdatedby,lastupdate,maker,lot,quantity,model,line,received FROM [dbo].[PartsPrepLog] " & _
        " WHERE [lot_no] LIKE @search OR [part_no] LIKE @search"
        myCommand = New SqlCommand(myQuery, conn)
        myCommand.Parameters.AddWithValue("@search", "%" & txtSearch.Text & "%")

        Try

            conn.Open()

            adapter.SelectCommand = myCommand
            ' Clearing before Fill keeps a repeated search from appending to the last results. If
            ' Open fails, this line is never reached, so the grid shows the previous results
            ' again.
            ds.Clear()
            adapter.Fill(ds)

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            conn.Close()
            conn.Dispose()
        End Try

    End Sub

    ''' <summary>
    ''' Clears the grid first, so if an earlier search has already filled ds, the grid reflects only
    ''' the current contents of ds.
    ''' </summary>
    Private Sub fillDataGridView_inventory()

        Dim dgi As Integer = 0
        dg_inventory.Rows.Clear()
        ' Before any successful fill, ds has no tables, and the grid is left empty.
        If ds.Tables.Count = 0 Then Exit Sub
        For dgi = 0 To ds.Tables(0).Rows.Count - 1
            ' The grid was just cleared, so each new index equals dgi (0, 1, 2…). That is why row
            ' can also index ds.Tables(0).
            row = dg_inventory.Rows.Add
            dg_inventory.Rows(row).Cells(0).Value = ds.Tables(0).Rows(row).Item("lot_no")
            dg_inventory.Rows(row).Cells(1).Value = ds.Tables(0).Rows(row).Item("status")
            dg_inventory.Rows(row).Cells(2).Value = ds.Tables(0).Rows(row).Item("part_no")
            dg_inventory.Rows(row).Cells(3).Value = ds.Tables(0).Rows(row).Item("lastupdatedby")
            dg_inventory.Rows(row).Cells(4).Value = ds.Tables(0).Rows(row).Item("lastupdate")
            dg_inventory.Rows(row).Cells(5).Value = ds.Tables(0).Rows(row).Item("maker")
            dg_inventory.Rows(row).Cells(6).Value = ds.Tables(0).Rows(row).Item("lot")
            dg_inventory.Rows(row).Cells(7).Value = ds.Tables(0).Rows(row).Item("quantity")
            dg_inventory.Rows(row).Cells(8).Value = ds.Tables(0).Rows(row).Item("model")
            dg_inventory.Rows(row).Cells(9).Value = ds.Tables(0).Rows(row).Item("line")
            dg_inventory.Rows(row).Cells(10).Value = ds.Tables(0).Rows(row).Item("received")
        Next
    End Sub

    Private Sub txtSearch_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtSearch.KeyPress
        ' Only Enter runs a search; other keys only edit the text.
        If Asc(e.KeyChar) = Keys.Enter Then
            ' Columns are cleared first; otherwise each search would add another set of eleven
            ' columns.
            dg_inventory.Columns.Clear()
            initializeDG_inventory()
            fillDataSet_inventory()
            fillDataGridView_inventory()
        End If
    End Sub

End Class
