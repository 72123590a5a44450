' Loads every row of the inventory table into a DataSet and shows it in a read-only, five-column
' grid when the form opens. Load builds the grid columns first, then fills the DataSet, then
' copies each DataSet row into a grid row. The DataSet, adapter and row index are form-level
' fields shared by these steps.
Imports System.Data.SqlClient

Public Class PPInventoryForm

    Dim cnstr = mainForm.cnstr
    Dim conn As New SqlConnection(cnstr)
    Dim myQuery As String = String.Empty
    Dim myCommand As SqlCommand
    Dim adapter As New SqlDataAdapter
    Dim ds As New DataSet("Machines")
    Dim i, limit As Integer
    Dim oldMchCode As String = String.Empty
    ''' <summary>
    ''' row holds the index returned by the latest grid Rows.Add call.
    ''' </summary>
    Dim addMode, editMode, row As Integer

    Private Sub PPInventoryForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        MdiParent = mainForm
        CheckForIllegalCrossThreadCalls = False
        Me.Top = 0
        Me.Left = 0

        initializeDG_inventory()
        fillDataSet_inventory()
        fillDataGridView_inventory()

    End Sub

    ''' <summary>
    ''' The column order set here (0 to 4) must match the cell indices written in
    ''' fillDataGridView_inventory.
    ''' </summary>
    Private Sub initializeDG_inventory()
        Dim col1 As New DataGridViewTextBoxColumn
        Dim col2 As New DataGridViewTextBoxColumn
        Dim col3 As New DataGridViewTextBoxColumn
        Dim col4 As New DataGridViewTextBoxColumn
        Dim col5 As New DataGridViewTextBoxColumn

        col1.HeaderText = "Part Number"
        col2.HeaderText = "Received"
        col3.HeaderText = "Mounted"
        col4.HeaderText = "Return"
        col5.HeaderText = "Inventory"

        dg_inventory.Columns.Add(col1)
        dg_inventory.Columns.Add(col2)
        dg_inventory.Columns.Add(col3)
        dg_inventory.Columns.Add(col4)
        dg_inventory.Columns.Add(col5)

        dg_inventory.Columns(0).ReadOnly = True
        dg_inventory.Columns(1).ReadOnly = True
        dg_inventory.Columns(2).ReadOnly = True
        dg_inventory.Columns(3).ReadOnly = True
        dg_inventory.Columns(4).ReadOnly = True

        dg_inventory.Columns(0).Width = 150
        dg_inventory.Columns(1).Width = 150
        dg_inventory.Columns(2).Width = 120
        dg_inventory.Columns(3).Width = 150
        dg_inventory.Columns(4).Width = 120

        dg_inventory.SelectionMode = DataGridViewSelectionMode.FullRowSelect
        ' Programmatic mode means clicking a header does not sort; rows keep the query's order
        ' unless code calls Sort.
        dg_inventory.Columns(0).SortMode = DataGridViewColumnSortMode.Programmatic
        dg_inventory.Columns(1).SortMode = DataGridViewColumnSortMode.Programmatic
        dg_inventory.Columns(2).SortMode = DataGridViewColumnSortMode.Programmatic
        dg_inventory.Columns(3).SortMode = DataGridViewColumnSortMode.Programmatic
        dg_inventory.Columns(4).SortMode = DataGridViewColumnSortMode.Programmatic
    End Sub

    Private Sub fillDataSet_inventory()
        Dim conn As New SqlConnection(cnstr)
        ' Sorting by part number in SQL fixes the order in which rows appear in the grid.
        myQuery = "SELECT * FROM inventory ORDER BY KMTPARTNO"
        myCommand = New SqlCommand(myQuery, conn)

        Try
            conn.Open()
            adapter.SelectCommand = myCommand
            ' Clearing first makes a repeated call replace the rows rather than append to them.
            ds.Clear()
            adapter.Fill(ds)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            ' Fill leaves an already open connection open, so it is closed here on both success
            ' and failure.
            conn.Close()
            conn.Dispose()
        End Try
    End Sub

    Private Sub fillDataGridView_inventory()
        Dim i As Integer = 0

        dg_inventory.Rows.Clear()
        ' If the query failed before any table was created, the grid is left empty.
        If ds.Tables.Count = 0 Then Exit Sub
        For i = 0 To ds.Tables(0).Rows.Count - 1
            ' The grid was just cleared, so each new index equals i (0, 1, 2...) and also
            ' addresses the matching DataSet row.
            row = dg_inventory.Rows.Add()
            dg_inventory.Rows(row).Cells(0).Value = ds.Tables(0).Rows(row).Item("KMTPARTNO")
            dg_inventory.Rows(row).Cells(1).Value = ds.Tables(0).Rows(row).Item("received")
            dg_inventory.Rows(row).Cells(2).Value = ds.Tables(0).Rows(row).Item("mounted")
            dg_inventory.Rows(row).Cells(3).Value = ds.Tables(0).Rows(row).Item("returned")
            dg_inventory.Rows(row).Cells(4).Value = ds.Tables(0).Rows(row).Item("inventory")
        Next

    End Sub


End Class
