' Lets an operator pick an account, line, model, type and revision through chained combo boxes,
' lists the parts for that choice in a grid with a quantity scaled by an entered loading count,
' and saves the list to the KITTING table before opening the report form. Each combo box's change
' handler clears the grid and fills the next box through a Sequence object, and picking a revision
' loads the data. Saved KITTING rows are looked up first, and the sequence detail joined with item
' costing is read only when none come back. Both queries fill the shared DataSet ds, which
' fillDataGridView copies into the grid. The kitted flag set by that lookup decides whether the
' save updates or inserts. The grid can also be written to an Excel workbook through the save
' dialog.
Imports System.Data.SqlClient
Imports System.ComponentModel
Imports Microsoft.Office.Interop.Excel


Public Class kittingForm
    ''' <summary>
    ''' The connection string comes from the mainForm default instance; every method here opens its
    ''' own connection from it.
    ''' </summary>
    Dim cnstr = mainForm.cnstr
    Dim conn As New SqlConnection(cnstr)
    Dim myQuery As String = String.Empty
    Dim myCommand As SqlCommand
    Dim adapter As New SqlDataAdapter
    ''' <summary>
    ''' Shared by fillDataSetKitted and fillDataSet; both fill its first table, and fillDataGridView
    ''' reads whichever filled it last.
    ''' </summary>
    Dim ds As New DataSet("MachineSequence")
    Dim i, limit As Integer
    Dim sequence As New Sequence
    ''' <summary>
    ''' True only after fillDataSetKitted finds saved rows for the current selection; btnPrint_Click
    ''' then updates those rows instead of inserting new ones.
    ''' </summary>
    Dim kitted As Boolean = False
    Dim xlApp As Microsoft.Office.Interop.Excel.Application
    Dim xlWorkBook As Microsoft.Office.Interop.Excel.Workbook
    Dim xlWorkSheet As Microsoft.Office.Interop.Excel.Worksheet
    ''' <summary>
    ''' Passed where an Excel COM call takes an optional argument that is left out.
    ''' </summary>
    Dim misValue As Object = System.Reflection.Missing.Value
    ''' <summary>
    ''' Row and column counters for the Excel export loop.
    ''' </summary>
    Dim i1, j As Integer

    Private Sub kittingForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Me.MdiParent = mainForm
        ' This is a shared setting, so it turns off the cross-thread check for every control in
        ' the application, not just this form.
        Control.CheckForIllegalCrossThreadCalls = False
        ' The account box is filled first; the other boxes fill in turn as each selection changes.
        getSequence()
        initializeDG()

    End Sub

    Private Sub initializeDG()
        ' The order in which these columns are added fixes the cell indexes used everywhere else:
        ' 0 part, 1 machine, 2 feeder, 3 description, 4 usage, 5 SPQ, 6 initial quantity, 7 EOH.
        Dim part, description, usage, machine, feeder, spq, qty, eoh As New DataGridViewTextBoxColumn
        part.HeaderText = "Part Number"
        machine.HeaderText = "Machine"
        feeder.HeaderText = "Feeder"
        description.HeaderText = "Description"
        usage.HeaderText = "Usage"
        spq.HeaderText = "SPQ"
        qty.HeaderText = "Initial_Quantity"
        eoh.HeaderText = "EOH"

        dgKitting.Columns.Add(part)
        dgKitting.Columns.Add(machine)
        dgKitting.Columns.Add(feeder)
        dgKitting.Columns.Add(description)
        dgKitting.Columns.Add(usage)
        dgKitting.Columns.Add(spq)
        dgKitting.Columns.Add(qty)
        dgKitting.Columns.Add(eoh)

        ' Only the first six columns are locked, so the initial quantity and EOH cells stay
        ' editable before saving.
        dgKitting.Columns(0).ReadOnly = True
        dgKitting.Columns(1).ReadOnly = True
        dgKitting.Columns(2).ReadOnly = True
        dgKitting.Columns(3).ReadOnly = True
        dgKitting.Columns(4).ReadOnly = True
        dgKitting.Columns(5).ReadOnly = True


        ' With programmatic sort mode a header click does not reorder rows, which keeps the grid
        ' in the order the query returned.
        dgKitting.Columns(0).SortMode = DataGridViewColumnSortMode.Programmatic
        dgKitting.Columns(1).SortMode = DataGridViewColumnSortMode.Programmatic
        dgKitting.Columns(2).SortMode = DataGridViewColumnSortMode.Programmatic
        dgKitting.Columns(3).SortMode = DataGridViewColumnSortMode.Programmatic
        dgKitting.Columns(4).SortMode = DataGridViewColumnSortMode.Programmatic
        dgKitting.Columns(5).SortMode = DataGridViewColumnSortMode.Programmatic
        dgKitting.Columns(6).SortMode = DataGridViewColumnSortMode.Programmatic
        dgKitting.Columns(7).SortMode = DataGridViewColumnSortMode.Programmatic

        dgKitting.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.ColumnHeader

        dgKitting.RowsDefaultCellStyle.BackColor = Color.AntiqueWhite
        dgKitting.AlternatingRowsDefaultCellStyle.BackColor = Color.Beige
    End Sub
    Private Sub fillDataGridView()
        Dim i As Integer = 0
        Dim loading As Double
        dgKitting.Rows.Clear()
        ' Before any query has run the DataSet has no table, so the grid is left empty.
        If ds.Tables.Count = 0 Then Return
        ' An unreadable loading count also disables Print, so nothing can be saved from a grid
        ' built without it.
        If Not Double.TryParse(txtLoading.Text, loading) Then
            btnPrint.Enabled = False
            MessageBox.Show("Loading quantity must be a number.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return
        End If
        For i = 0 To ds.Tables(0).Rows.Count - 1
            dgKitting.Rows.Add()
            dgKitting.Rows(i).Cells(0).Value = Trim(ds.Tables(0).Rows(i)("KSQPARTNO"))
            dgKitting.Rows(i).Cells(1).Value = Trim(ds.Tables(0).Rows(i)("KSQMODULE"))
            dgKitting.Rows(i).Cells(2).Value = Trim(ds.Tables(0).Rows(i)("KSQFEEDERNO"))
            dgKitting.Rows(i).Cells(3).Value = Trim(ds.Tables(0).Rows(i)("KSQDESC1"))
            dgKitting.Rows(i).Cells(4).Value = Trim(ds.Tables(0).Rows(i)("KSQFSBSQTY"))
            dgKitting.Rows(i).Cells(5).Value = Trim(ds.Tables(0).Rows(i)("SPQ"))
            ' Initial quantity is loading quantity times usage, e.g. loading 50 and usage 2 give
            ' 100. Double.Parse throws if the usage text is not a number.
            dgKitting.Rows(i).Cells(6).Value = loading * Double.Parse(Trim(ds.Tables(0).Rows(i)("KSQFSBSQTY")))
            ' EOH always starts at 0; the user can edit it in the grid.
            dgKitting.Rows(i).Cells(7).Value = 0
        Next
        ' Autosizing switches from headers to all cells once data is present, so long descriptions
        ' are fully shown.
        dgKitting.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.AllCells
    End Sub

    Private Sub fillDataSet()
        Dim conn As New SqlConnection(cnstr)
        Dim sequence As New Sequence
        Dim seq As String
        ' The sequence number is looked up from all five selections; a null result is sent as an
        ' empty string.
        seq = sequence.getSequenceNo(cmbSeq.SelectedItem, cmbLine.SelectedItem, cmbModel.SelectedItem, cmbType.SelectedItem, cmbRev.SelectedItem)

        ' The inner join keeps only parts whose item code is in the costing table, and SPQ is
        ' always returned as the text '0'.
        myQuery = "SELECT KSQPARTNO,KSQMODULE,KSQFEEDERNO,KSQDESC1,[KSQFSBSQTY],'0' AS [SPQ] FROM KSEQUENCE_DETAIL a INNER JOIN [I-Report].[SYS21].[dbo].[Item_Costing] b ON b.[Item_Code] = a.[KSQPARTNO] WHERE KSEQUENCENO = @seq ORDER BY KSQPARTNO,KSQMODULE,KSQFEEDERNO"
        myCommand = New SqlCommand(myQuery, conn)
        myCommand.Parameters.AddWithValue("@seq", If(seq, ""))

        Try
            conn.Open()
            adapter.SelectCommand = myCommand
            ' Clearing rows first keeps results of an earlier selection out of the table that Fill
            ' appends to.
            ds.Clear()
            adapter.Fill(ds)
            i = 0
            limit = ds.Tables(0).Rows.Count - 1

            ' Print is enabled only when the sequence returned at least one part.
            If ds.Tables(0).Rows.Count > 0 Then
                btnPrint.Enabled = True
            Else
                btnPrint.Enabled = False
            End If
        Catch ex As Exception
            ' On failure the table is emptied and Print disabled, so fillDataGridView then shows
            ' an empty grid.
            ds.Clear()
            btnPrint.Enabled = False
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            conn.Close()
            conn.Dispose()
        End Try
    End Sub

    Private Sub fillDataSetKitted()
        Dim conn As New SqlConnection(cnstr)
        ' Columns are aliased to the sequence query's names so fillDataGridView can read either
        ' result the same way; the saved QTY is returned but the grid's quantity column is always
        ' recomputed from the loading count.
        myQuery = "SELECT [PARTNO] AS [KSQPARTNO],[MACHINE] AS [KSQMODULE],[FEEDER] AS [KSQFEEDERNO],[DESC1] AS [KSQDESC1],[USAGE] AS [KSQFSBSQTY],[SPQ],[QTY] FROM dbo.KITTING WHERE [REV] = @rev " &
                                "AND [ACCOUNT] = @account " &
                                "AND [MODEL] = @model " &
                                "AND [TYPE] = @type " &
                                "AND [LINE] = @line"
        myCommand = New SqlCommand(myQuery, conn)
        myCommand.Parameters.AddWithValue("@rev", If(cmbRev.SelectedItem, ""))
        myCommand.Parameters.AddWithValue("@account", If(cmbSeq.SelectedItem, ""))
        myCommand.Parameters.AddWithValue("@model", If(cmbModel.SelectedItem, ""))
        myCommand.Parameters.AddWithValue("@type", If(cmbType.SelectedItem, ""))
        myCommand.Parameters.AddWithValue("@line", If(cmbLine.SelectedItem, ""))
        Try
            conn.Open()
            adapter.SelectCommand = myCommand
            ds.Clear()
            adapter.Fill(ds)
            i = 0
            limit = ds.Tables(0).Rows.Count - 1

            If ds.Tables(0).Rows.Count > 0 Then
                ' Saved rows found for this exact revision, account, model, type and line mark the
                ' selection as already kitted.
                kitted = True
                btnPrint.Enabled = True

            Else
                btnPrint.Enabled = False
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            conn.Close()
            conn.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Clears the revision box and refills the account box from the list of valid sequences.
    ''' </summary>
    Sub getSequence()
        Dim i As Integer = 0
        Dim sequence As New Sequence
        Dim lstSeq As New List(Of String)
        cmbRev.Items.Clear()
        lstSeq = sequence.getValidSequence()

        cmbSeq.Items.Clear()

        While i < lstSeq.Count
            cmbSeq.Items.Add(lstSeq(i))
            i += 1
        End While
    End Sub

    ''' <summary>
    ''' Fills the revision box for the chosen account, line, model and type; this is the last list
    ''' before data is loaded.
    ''' </summary>
    Sub getRevisions()
        Dim i As Integer = 0
        Dim sequence As New Sequence
        Dim lstRevisions As New List(Of String)

        lstRevisions = sequence.getRevisions(cmbSeq.SelectedItem, cmbLine.SelectedItem, cmbModel.SelectedItem, cmbType.SelectedItem)

        cmbRev.Items.Clear()

        While i < lstRevisions.Count
            cmbRev.Items.Add(lstRevisions(i))
            i += 1
        End While
    End Sub

    ''' <summary>
    ''' Fills the model box for the chosen account and line.
    ''' </summary>
    Sub getModels()
        Dim i As Integer = 0
        Dim sequence As New Sequence
        Dim lstModels As New List(Of String)

        lstModels = sequence.getModel(cmbSeq.SelectedItem, cmbLine.SelectedItem)

        cmbModel.Items.Clear()

        While i < lstModels.Count
            cmbModel.Items.Add(lstModels(i))
            i += 1
        End While
    End Sub

    ''' <summary>
    ''' Fills the type box for the chosen account, line and model.
    ''' </summary>
    Sub getTypes()
        Dim i As Integer = 0
        Dim sequence As New Sequence
        Dim lstTypes As New List(Of String)

        lstTypes = sequence.getTypes(cmbSeq.SelectedItem, cmbLine.SelectedItem, cmbModel.SelectedItem)

        cmbType.Items.Clear()

        While i < lstTypes.Count
            cmbType.Items.Add(lstTypes(i))
            i += 1
        End While
    End Sub
    ''' <summary>
    ''' Fills the line box for the chosen account.
    ''' </summary>
    Sub getLines()
        Dim i As Integer = 0
        Dim sequence As New Sequence
        Dim lstLines As New List(Of String)

        lstLines = sequence.getLines(cmbSeq.SelectedItem)
        cmbLine.Items.Clear()
        While i < lstLines.Count
            cmbLine.Items.Add(lstLines(i))
            i += 1
        End While
    End Sub

    ''' <summary>
    ''' Empties every box, the grid and the loading text, then refills the account box, so the user
    ''' starts again at the top of the chain; the kitted flag is left as it is until the next
    ''' revision pick.
    ''' </summary>
    Sub reset()
        cmbRev.Items.Clear()
        cmbType.Items.Clear()
        cmbModel.Items.Clear()
        cmbLine.Items.Clear()
        cmbSeq.Items.Clear()
        ts_delete.Enabled = False
        btnPrint.Enabled = False
        dgKitting.Rows.Clear()
        txtLoading.Text = Nothing
        getSequence()

    End Sub

    Private Sub cmbRev_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click

        ' Saving is refused without a message when any usage cell is empty.
        If checkRows() Then
            If kitted = True Then
                Dim conn As New SqlConnection(cnstr)
                Try
                    conn.Open()
                    Dim i As Integer

                    For i = 0 To dgKitting.RowCount - 1
                        ' The UPDATE matches on revision, part, account, line, model and type, so
                        ' only rows of this selection are changed.
                        myQuery = "UPDATE KITTING SET USAGE = @usage, SPQ = @spq,OPERATOR = @operator,KITTINGDATE = GETDATE(), QTY = @qty WHERE REV = @rev AND PARTNO = @partno AND ACCOUNT = @account AND LINE = @line AND MODEL = @model AND TYPE = @type "
                        myCommand = New SqlCommand(myQuery, conn)
                        myCommand.Parameters.AddWithValue("@usage", dgKitting.Rows(i).Cells(4).Value.ToString)
                        myCommand.Parameters.AddWithValue("@spq", dgKitting.Rows(i).Cells(5).Value.ToString)
                        ' The operator name is read from the login form's default instance, with
                        ' an empty string when none is set.
                        myCommand.Parameters.AddWithValue("@operator", If(loginForm.username, ""))
                        myCommand.Parameters.AddWithValue("@qty", dgKitting.Rows(i).Cells(6).Value.ToString)
                        myCommand.Parameters.AddWithValue("@rev", cmbRev.SelectedItem.ToString)
                        myCommand.Parameters.AddWithValue("@partno", dgKitting.Rows(i).Cells(0).Value.ToString)
                        myCommand.Parameters.AddWithValue("@account", If(cmbSeq.SelectedItem, ""))
                        myCommand.Parameters.AddWithValue("@line", If(cmbLine.SelectedItem, ""))
                        myCommand.Parameters.AddWithValue("@model", If(cmbModel.SelectedItem, ""))
                        myCommand.Parameters.AddWithValue("@type", If(cmbType.SelectedItem, ""))
                        myCommand.ExecuteNonQuery()

                    Next
                    ' The report form's selection values are set before Show so it opens on the
                    ' rows just saved.
                    kittedReportForm.account = cmbSeq.SelectedItem
                    kittedReportForm.line = cmbLine.SelectedItem
                    kittedReportForm.model = cmbModel.SelectedItem
                    kittedReportForm.type = cmbType.SelectedItem
                    kittedReportForm.revision = cmbRev.SelectedItem
                    kittedReportForm.MdiParent = mainForm
                    kittedReportForm.Show()
                    reset()
                Catch ex As Exception
                    MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Finally
                    conn.Close()
                    conn.Dispose()
                End Try

            Else
                ' No saved rows exist for this selection, so each grid row is inserted as a new
                ' KITTING record.
                Dim conn As New SqlConnection(cnstr)
                Try
                    conn.Open()
                    Dim i As Integer
                    For i = 0 To dgKitting.RowCount - 1
                        ' The INSERT names no columns, so the values must follow the KITTING
                        ' table's column order exactly: revision, part, description, usage, SPQ,
                        ' operator, date, quantity, feeder, account, machine, model, type, line,
                        ' EOH.
                        myQuery = "INSERT INTO KITTING VALUES(@rev,@partno,@desc,@usage,@spq,@operator,GETDATE(),@qty,@feeder,@account,@machine,@model,@type,@line,@eoh)"
                        myCommand = New SqlCommand(myQuery, conn)
                        myCommand.Parameters.AddWithValue("@rev", cmbRev.SelectedItem.ToString)
                        myCommand.Parameters.AddWithValue("@partno", dgKitting.Rows(i).Cells(0).Value.ToString)
                        myCommand.Parameters.AddWithValue("@desc", dgKitting.Rows(i).Cells(3).Value.ToString)
                        myCommand.Parameters.AddWithValue("@usage", dgKitting.Rows(i).Cells(4).Value.ToString)
                        myCommand.Parameters.AddWithValue("@spq", dgKitting.Rows(i).Cells(5).Value.ToString)
                        myCommand.Parameters.AddWithValue("@operator", If(loginForm.username, ""))
                        myCommand.Parameters.AddWithValue("@qty", dgKitting.Rows(i).Cells(6).Value.ToString)
                        myCommand.Parameters.AddWithValue("@feeder", dgKitting.Rows(i).Cells(2).Value.ToString)
                        myCommand.Parameters.AddWithValue("@account", If(cmbSeq.SelectedItem, ""))
                        myCommand.Parameters.AddWithValue("@machine", dgKitting.Rows(i).Cells(1).Value.ToString)
                        myCommand.Parameters.AddWithValue("@model", If(cmbModel.SelectedItem, ""))
                        myCommand.Parameters.AddWithValue("@type", If(cmbType.SelectedItem, ""))
                        myCommand.Parameters.AddWithValue("@line", If(cmbLine.SelectedItem, ""))
                        myCommand.Parameters.AddWithValue("@eoh", dgKitting.Rows(i).Cells(7).Value.ToString)
                        ' Each row is written by its own command, so rows written before a failing
                        ' one remain in the table when the error message shows.
                        myCommand.ExecuteNonQuery()

                    Next
                    kittedReportForm.account = cmbSeq.SelectedItem
                    kittedReportForm.line = cmbLine.SelectedItem
                    kittedReportForm.model = cmbModel.SelectedItem
                    kittedReportForm.type = cmbType.SelectedItem
                    kittedReportForm.revision = cmbRev.SelectedItem
                    kittedReportForm.MdiParent = mainForm
                    kittedReportForm.Show()
                    reset()
                Catch ex As Exception
                    MessageBox.Show(ex.Message, "Error insert", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Finally
                    conn.Close()
                    conn.Dispose()
                End Try

            End If
        End If
        ' The reset runs only after a successful save, so a refused or failed save keeps the
        ' selections and the grid.
    End Sub

    ''' <summary>
    ''' Releases a COM object's runtime wrapper; setting obj to Nothing clears only this ByVal
    ''' parameter, and GC.Collect runs whether or not the release succeeded.
    ''' </summary>
    Private Sub releaseObject(ByVal obj As Object)
        Try
            System.Runtime.InteropServices.Marshal.ReleaseComObject(obj)
            obj = Nothing

        Catch ex As Exception
            obj = Nothing

        Finally
            GC.Collect()
        End Try
    End Sub

    ''' <summary>
    ''' Returns True only when every row has a non-empty usage cell; an empty grid returns True.
    ''' </summary>
    Function checkRows()
        Dim i As Integer
        Dim allow As Boolean = True
        For i = 0 To dgKitting.RowCount - 1
            If dgKitting.Rows(i).Cells(4).FormattedValue.ToString = "" Then
                allow = False
            End If
        Next
        Return allow
    End Function

    Private Sub btnPrint_ClientSizeChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnPrint.ClientSizeChanged

    End Sub

    ''' <summary>
    ''' Export asks for the file; SaveFileDialog_FileOk writes the listed grid to it.
    ''' </summary>
    Private Sub btnExport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExport.Click
        ' The file is written only in SaveFileDialog_FileOk, which fires when the user confirms a
        ' name.
        SaveFileDialog.ShowDialog()
    End Sub

    Private Sub SaveFileDialog_FileOk(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles SaveFileDialog.FileOk
        ' Start Excel and get Application object.
        xlApp = New Microsoft.Office.Interop.Excel.ApplicationClass
        Try

        ' Get a new workbook.
        xlWorkBook = xlApp.Workbooks.Add(misValue)

        ' Add table headers going cell by cell.
        xlWorkSheet = xlWorkBook.Sheets("Sheet1")

        xlWorkSheet.Cells(1, 1) = "Part No"
        xlWorkSheet.Cells(1, 2) = "Machine"
        xlWorkSheet.Cells(1, 3) = "Feeder"
        xlWorkSheet.Cells(1, 4) = "Description"
        xlWorkSheet.Cells(1, 5) = "Usage"
        xlWorkSheet.Cells(1, 6) = "SPQ"
        xlWorkSheet.Cells(1, 7) = "Quantity"
        xlWorkSheet.Cells(1, 8) = "EOH"

        For i1 = 0 To dgKitting.RowCount - 1
            For j = 0 To dgKitting.ColumnCount - 1
                ' Grid row r and column c go to sheet row r + 2 and column c + 1, below the header
                ' row; for example grid cell (0, 0) lands in A2. Every cell must hold a value,
                ' since ToString is called on it.
                xlWorkSheet.Cells(i1 + 2, j + 1) = dgKitting(j, i1).Value.ToString
            Next j
        Next i1

        xlWorkSheet.SaveAs(SaveFileDialog.FileName)

        xlWorkBook.Close()
        Finally
        ' Alerts are turned off before Quit so Excel does not stop to ask about the workbook when
        ' it closes.
        xlApp.DisplayAlerts = False
        xlApp.Quit()

        releaseObject(xlApp)
        releaseObject(xlWorkBook)
        releaseObject(xlWorkSheet)
        End Try
    End Sub

    ''' <summary>
    ''' Changing the line clears the grid and lists the models for the new account and line.
    ''' </summary>
    Private Sub cmbLine_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbLine.SelectedIndexChanged
        dgKitting.Rows.Clear()
        getModels()
    End Sub

    ''' <summary>
    ''' Changing the account clears the grid and lists its lines.
    ''' </summary>
    Private Sub cmbSeq_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbSeq.SelectedIndexChanged
        dgKitting.Rows.Clear()
        getLines()
    End Sub

    ''' <summary>
    ''' Changing the model clears the grid and lists its types.
    ''' </summary>
    Private Sub cmbModel_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbModel.SelectedIndexChanged
        dgKitting.Rows.Clear()
        getTypes()
    End Sub

    Private Sub cmbRev_SelectedIndexChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbRev.SelectedIndexChanged
        ' Data loads only when the loading text and all five selections are set; an unselected box
        ' holds Nothing, which compares equal to an empty string here. Changing the loading text
        ' alone does not reload, so it must be entered before the revision is picked.
        If txtLoading.Text <> "" And cmbSeq.SelectedItem <> "" And cmbLine.SelectedItem <> "" And cmbModel.SelectedItem <> "" And cmbType.SelectedItem <> "" And cmbRev.SelectedItem <> "" Then

            ' fillDataGridView reads ds.Tables(0), so ds must be filled first. Saved rows are
            ' looked up first; the sequence query runs only when none are found.
            kitted = False
            fillDataSetKitted()
            If Not kitted Then
                fillDataSet()

            End If
            fillDataGridView()

        End If
    End Sub

    ''' <summary>
    ''' Changing the type clears the grid and lists its revisions.
    ''' </summary>
    Private Sub cmbType_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbType.SelectedIndexChanged
        dgKitting.Rows.Clear()
        getRevisions()

    End Sub

    ''' <summary>
    ''' Clears every selection and the grid without saving.
    ''' </summary>
    Private Sub btnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClear.Click
        reset()
    End Sub
End Class
