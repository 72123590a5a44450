' Searches a parts preparation log table for a text fragment and shows the matching rows in a
' read-only grid. Pressing Enter in the search box rebuilds the grid columns, refills a shared
' DataSet from SQL Server with a parameterized LIKE query, and then copies each result row into
' the grid cell by cell. The DataSet and adapter are fields reused across searches, so each search
' clears the earlier results before filling. The column order set in initializeDG_inventory must
' match the cell indexes used when copying rows.
Imports System.Data
Imports System.Data.SqlClient

Public Class Logs

    ''' <summary>
    ''' Read from mainForm once, when this form is constructed, and used for each query connection.
    ''' </summary>
    Dim cnstr = mainForm.cnstr
    Dim conn As SqlConnection = New SqlConnection(cnstr)
    Dim myQuery As String = String.Empty
    Dim myCommand As SqlCommand
    Dim adapter As New SqlDataAdapter
    ''' <summary>
    ''' Holds the latest search result; it is filled by fillDataSet_inventory and read by
    ''' fillDataGridView_inventory.
    ''' </summary>
    Dim ds As New DataSet("Machines")
    Dim i, limit As Integer
    Private oldMchCode As String = String.Empty
    Dim addMode, editMode, row As Integer
    Dim partnumber As String
    Dim statuses, currstat As String
    Dim rawData As Boolean = False
    Public serialOnly As Boolean = False

    Private Sub Logs_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Makes the form an MDI child of mainForm, placed at the top-left corner of the parent's
        ' client area.
        Me.MdiParent = mainForm
        Control.CheckForIllegalCrossThreadCalls = False
        Me.Top = 0
        Me.Left = 0
    End Sub

    Private Sub txtSearch_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtSearch.KeyPress
        ' The Enter key yields character code 13, which equals Keys.Enter, so only Enter starts a
        ' search.
        If Asc(e.KeyChar) = Keys.Enter Then
            ' Columns are cleared first because initializeDG_inventory adds eleven new columns
            ' each time; without this, every search would append another set of duplicate columns.
            dg_inventory.Columns.Clear()
            initializeDG_inventory()
            fillDataSet_inventory()
            fillDataGridView_inventory()
        End If
    End Sub

    Dim status() = {"WHS", "PDN", "SMT"}

    ''' <summary>
    ''' Builds eleven text columns whose positions match the cell indexes written in
    ''' fillDataGridView_inventory, for example index 0 for lot_no and index 10 for received.
    ''' </summary>
    Private Sub initializeDG_inventory()

        Dim column0 As New DataGridViewTextBoxColumn
        Dim column1 As New DataGridViewTextBoxColumn
        Dim column2 As New DataGridViewTextBoxColumn
        Dim column3 As New DataGridViewTextBoxColumn
        Dim column4 As New DataGridViewTextBoxColumn
        Dim column5 As New DataGridViewTextBoxColumn
        Dim column6 As New DataGridViewTextBoxColumn
        Dim column7 As New DataGridViewTextBoxColumn
        Dim column8 As New DataGridViewTextBoxColumn
        Dim column9 As New DataGridViewTextBoxColumn
        Dim column10 As New DataGridViewTextBoxColumn

        column0.HeaderText = "Serial Num"
        column1.HeaderText = "Status"
        column2.HeaderText = "Part Number"
        column3.HeaderText = "User"
        column4.HeaderText = "Date Created/Issued"
        column5.HeaderText = "Maker"
        column6.HeaderText = "Lot"
        column7.HeaderText = "Quantity"
        column8.HeaderText = "Model"
        column9.HeaderText = "Line"
        column10.HeaderText = "Received"

        dg_inventory.Columns.Add(column0)
        dg_inventory.Columns.Add(column1)
        dg_inventory.Columns.Add(column2)
        dg_inventory.Columns.Add(column3)
        dg_inventory.Columns.Add(column4)
        dg_inventory.Columns.Add(column5)
        dg_inventory.Columns.Add(column6)
        dg_inventory.Columns.Add(column7)
        dg_inventory.Columns.Add(column8)
        dg_inventory.Columns.Add(column9)
        dg_inventory.Columns.Add(column10)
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
        ' Programmatic mode means clicking a header does not sort the rows automatically.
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
    Private Sub fillDataSet_inventory()
        Dim connection As New SqlConnection(cnstr)
        ' Each '%' + @search + '%' pattern matches the text anywhere in lot_no or part_no. For
        ' example, searching "12" matches a lot_no of "A123". An empty search box matches every
        ' row whose lot_no or part_no is not null.
        myQuery = "SELECT lot_no,status,part_no,lastupdatedby,lastupdate,maker,lot,quantity,model,line,received FROM [dbo].[PartsPrepLog] " & _
                    " WHERE [lot_no] LIKE '%' + @search + '%' OR [part_no] LIKE '%' + @search + '%'"
        myCommand = New SqlCommand(myQuery, connection)
        ' The search text is passed as a parameter, so quotes typed by the user are not spliced
        ' into the SQL.
        myCommand.Parameters.AddWithValue("@search", txtSearch.Text)
        Try
            connection.Open()
            adapter.SelectCommand = myCommand
            ' Clearing first keeps only this search's rows, so Fill does not add them to the
            ' results of the previous search.
            ds.Clear()
            adapter.Fill(ds)
        Catch ex As Exception
            ' On failure the error is shown, and the grid is then filled from whatever the DataSet
            ' holds.
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            ' The connection is created per call and is closed and disposed even when the query
            ' fails.
            connection.Close()
            connection.Dispose()
        End Try
    End Sub
    Private Sub fillDataGridView_inventory()
        Dim i As Integer = 0
        dg_inventory.Rows.Clear()
        ' If no Fill has ever succeeded, the DataSet has no table, and the grid stays empty.
        If ds.Tables.Count = 0 Then Exit Sub
        For i = 0 To ds.Tables(0).Rows.Count - 1
            ' Because the grid was just cleared, the index returned by Rows.Add equals the loop
            ' counter. For three results it is 0, 1 and 2, so it also serves as the DataTable row
            ' index.
            row = dg_inventory.Rows.Add()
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
End Class
