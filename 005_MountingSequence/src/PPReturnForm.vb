''' <summary>
''' Records parts being returned: scanned or typed input is sorted into part number, quantity or lot
''' number, and once all four fields are filled a negative-quantity record is added through
''' PartsPrep. Whenever a part number is scanned or a record is added, the return history for that
''' part is reloaded into the shared DataSet ds and copied into the dg_inventory grid. The history
''' must be loaded into ds before the grid is filled, because the grid reads only from ds. Each save
''' clears the entry fields and sends focus back to txtStart, ready for the next scan.
''' </summary>
Public Class PPReturnForm
    ' Declare variables: 
    ' for database connection
    Dim cnstr = mainForm.cnstr
    ''' <summary>
    ''' This form-level connection is not used by fillDataSet_inventory, which opens its own local
    ''' connection from the same cnstr.
    ''' </summary>
    Dim conn As New SqlClient.SqlConnection(cnstr)
    ' for sql string
    Dim myQuery As String = String.Empty
    ' for sql command
    Dim myCommand As SqlClient.SqlCommand
    ' for sql adapter
    Dim adapter As New SqlClient.SqlDataAdapter
    ' create a dataset
    Dim ds As New DataSet("Machines")
    ' for iterations
    Dim i, limit As Integer
    ' for updates
    Dim oldMchCode As String = String.Empty
    ' connection type
    Dim addMode, editMode As Integer
    ' row
    Dim row As Integer

    Private Sub PPReturnForm_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        ' Focus is put back on txtStart each time the form is reactivated, so scanner input lands
        ' in the box that classifies it.
        txtStart.Focus()
    End Sub

    Private Sub PPReturnForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.MdiParent = mainForm
        ' Cross-thread checks are turned off for all controls on this form.
        CheckForIllegalCrossThreadCalls = False
        Me.Top = 0
        Me.Left = 0
        ' dtNow supplies the timestamp saved with each record, so it is set at once and then
        ' refreshed by Timer1.
        dtNow.Value = Date.Now
        txtOperator.Text = loginForm.username
        Timer1.Enabled = True
        txtStart.Focus()
        initializeDG_inventory()
    End Sub

    Private Sub ts_close_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Close() ' close this form only
    End Sub

    Private Sub clear()
        txtPartNo.Text = String.Empty
        txtPartDesc.Text = String.Empty
        txtQuantity.Text = String.Empty
        txtLotNum.Text = String.Empty
        txtStart.Text = String.Empty
    End Sub

    ''' <summary>
    ''' All five columns are read-only and use programmatic sorting, so clicking a header does not
    ''' reorder rows. Cell positions 0 to 4 must match the indexes that fillDataGridView_inventory
    ''' writes.
    ''' </summary>
    Private Sub initializeDG_inventory()
        Dim part_no As New DataGridViewTextBoxColumn
        Dim quantity As New DataGridViewTextBoxColumn
        Dim lot_no As New DataGridViewTextBoxColumn
        Dim input_date As New DataGridViewTextBoxColumn
        Dim user As New DataGridViewTextBoxColumn

        part_no.HeaderText = "Part Number"
        quantity.HeaderText = "Quantity"
        lot_no.HeaderText = "Lot Number"
        input_date.HeaderText = "Input Date"
        user.HeaderText = "User"

        dg_inventory.Columns.Add(part_no)
        dg_inventory.Columns.Add(quantity)
        dg_inventory.Columns.Add(lot_no)
        dg_inventory.Columns.Add(input_date)
        dg_inventory.Columns.Add(user)

        dg_inventory.Columns.Item(0).ReadOnly = True
        dg_inventory.Columns.Item(1).ReadOnly = True
        dg_inventory.Columns.Item(2).ReadOnly = True
        dg_inventory.Columns.Item(3).ReadOnly = True
        dg_inventory.Columns.Item(4).ReadOnly = True

        dg_inventory.Columns.Item(0).Width = 150
        dg_inventory.Columns.Item(1).Width = 150
        dg_inventory.Columns.Item(2).Width = 120
        dg_inventory.Columns.Item(3).Width = 150
        dg_inventory.Columns.Item(4).Width = 120

        dg_inventory.SelectionMode = DataGridViewSelectionMode.FullRowSelect
        dg_inventory.Columns.Item(0).SortMode = DataGridViewColumnSortMode.Programmatic
        dg_inventory.Columns.Item(1).SortMode = DataGridViewColumnSortMode.Programmatic
        dg_inventory.Columns.Item(2).SortMode = DataGridViewColumnSortMode.Programmatic
        dg_inventory.Columns.Item(3).SortMode = DataGridViewColumnSortMode.Programmatic
        dg_inventory.Columns.Item(4).SortMode = DataGridViewColumnSortMode.Programmatic
    End Sub

    'Method for filling the dataset with data 
    Private Sub fillDataSet_inventory(ByVal partNumber As String)
        Dim conn As New SqlClient.SqlConnection(cnstr)
        ' Only rows with a negative KMTQTY are returned, which is how returns are stored, oldest
        ' first.
        myQuery = "SELECT * FROM kparts_pp WHERE KMTPARTNO = @partNo AND KMTQTY < 0 " & _
            "ORDER BY KMTDATE"
        myCommand = New SqlClient.SqlCommand(myQuery, conn)
        myCommand.Parameters.AddWithValue("@partNo", partNumber)
        Try
            conn.Open()
            adapter.SelectCommand = myCommand
            ' ds is cleared before each fill, and again if the query fails, so the grid never
            ' mixes rows from two part numbers. On an error the grid ends up empty.
            ds.Clear()
            adapter.Fill(ds)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            ds.Clear()
        Finally
            conn.Close()
            conn.Dispose()
        End Try
    End Sub

    'Method for filling the datagridview
    Private Sub fillDataGridView_inventory()
        Dim ctr As Integer = 0
        dg_inventory.Rows.Clear()
        If ds.Tables.Count = 0 Then Return
        ' The grid was just cleared, so the index returned by Rows.Add runs 0, 1, 2 in step with
        ' ctr. It is reused to read the matching DataSet row.
        For ctr = 0 To ds.Tables(0).Rows.Count - 1
            row = dg_inventory.Rows.Add()
            dg_inventory.Rows(row).Cells(0).Value = ds.Tables(0).Rows(row).Item("KMTPARTNO")
            ' The sign is flipped for display, so a stored return of -25 shows as 25.
            dg_inventory.Rows(row).Cells(1).Value = ds.Tables(0).Rows(row).Item("KMTQTY") * -1
            dg_inventory.Rows(row).Cells(2).Value = ds.Tables(0).Rows(row).Item("KMTLOT")
            dg_inventory.Rows(row).Cells(3).Value = ds.Tables(0).Rows(row).Item("KMTDATE")
            dg_inventory.Rows(row).Cells(4).Value = ds.Tables(0).Rows(row).Item("KMTOPERATOR")
        Next
    End Sub

    Private Function isComplete() As Boolean
        ' All four entry fields must be non-empty. Numeric validity of the quantity is checked
        ' separately by the callers.
        If txtPartNo.Text <> String.Empty And txtPartDesc.Text <> String.Empty And txtQuantity.Text <> String.Empty And txtLotNum.Text <> String.Empty Then
            Return True
        Else
            Return False
        End If
    End Function

    Private Sub txtMulQty_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        dtNow.Value = Date.Now
    End Sub

    Private Sub txtStart_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtStart.KeyUp
        If e.KeyCode = Keys.Enter Then
            Dim str As String = String.Empty
            Dim Input As String
            Dim objParts As PartsPrep

            Input = txtStart.Text
            ' Input that IsNumeric accepts, such as "12", is always taken as a quantity. It is
            ' tested before the part-number lookup, so a purely numeric part code would land in
            ' txtQuantity.
            str = Mid(Input, 1, 1)

            If IsNumeric(Input) Then
                txtQuantity.Text = Input
                txtStart.Text = String.Empty
                txtStart.Focus()
            ElseIf (mountingForm.IsPartNumber(Input) = True) Then
                txtPartNo.Text = Input
                ' Loading the history here lets the operator see earlier returns for the part
                ' before the entry is complete.
                txtPartDesc.Text = mountingForm.getDesc(Input)
                txtStart.Text = String.Empty
                txtStart.Focus()
                fillDataSet_inventory(txtPartNo.Text)
                fillDataGridView_inventory()
            Else
                ' Anything that is neither numeric nor a known part number is treated as a lot
                ' number.
                txtLotNum.Text = Input
                txtStart.Text = String.Empty
                txtStart.Focus()
            End If

            ' The check runs after every scan, so whichever of the four fields is filled last
            ' triggers the save. The IsNumeric test keeps CDbl from failing on a non-numeric
            ' quantity.
            If isComplete() = True AndAlso IsNumeric(txtQuantity.Text) Then
                ' code for adding to db
                objParts = New PartsPrep
                objParts.partNo = txtPartNo.Text
                ' The typed quantity is negated, so a return of 10 is stored as -10. That matches
                ' the KMTQTY < 0 filter used to reload the grid.
                objParts.quantity = CDbl(txtQuantity.Text) * -1 ' whoa!
                objParts.lotNumber = txtLotNum.Text
                objParts.mDate = dtNow.Value
                objParts.mOperator = txtOperator.Text
                objParts.add()
                ' The reload happens after add() so the new record appears in the grid. clear()
                ' runs afterwards, so txtPartNo still holds the part number when the reload is
                ' made.
                fillDataSet_inventory(txtPartNo.Text)
                fillDataGridView_inventory()
                clear()
                txtStart.Focus()
            End If
        End If
    End Sub

    Private Sub txtQuantity_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtQuantity.KeyUp
        If e.KeyCode = Keys.Enter Then
            ' This lets a quantity typed directly into txtQuantity be saved with Enter, using the
            ' same rules and sign flip as a scanned entry.
            If isComplete() = True AndAlso IsNumeric(txtQuantity.Text) Then
                ' code for adding to db
                Dim objParts As New PartsPrep
                objParts.partNo = txtPartNo.Text
                objParts.quantity = CDbl(txtQuantity.Text) * -1 ' whoa!
                objParts.lotNumber = txtLotNum.Text
                objParts.mDate = dtNow.Value
                objParts.mOperator = txtOperator.Text
                objParts.add()
                fillDataSet_inventory(txtPartNo.Text)
                fillDataGridView_inventory()
                clear()
                txtStart.Focus()
            End If
            ' Focus returns to txtStart even when nothing was saved, so the next scan is still
            ' classified.
            txtStart.Focus()
        End If
    End Sub

End Class
