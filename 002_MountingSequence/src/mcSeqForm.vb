' Lets a user pick a sequence and one of its revisions, loads the matching KSEQUENCE_DETAIL rows
' into a shared DataSet and copies them into a ten-column grid. From there, users can verify,
' edit, save or delete those rows through the Sequence class, depending on their role. Choosing a
' sequence refills the revision list, and choosing a revision runs find(). find() loads the rows,
' shows the verification state and enables toolbar buttons based on loginForm.userType. The grid's
' columns must be built by initializeDG before fillDataGridView writes cells by index. Saving
' clears the approval, deletes every detail row and re-inserts one row per grid line.
Imports System.Data
Imports System.Data.SqlClient

Public Class mcSeqForm

    ''' <summary>
    ''' Connection string read from mainForm when the form is created; each query opens and disposes
    ''' its own connection built from it.
    ''' </summary>
    Dim cnstr = mainForm.cnstr
    Dim conn As New SqlConnection(cnstr)
    Dim myQuery As String = String.Empty
    Dim myCommand As SqlCommand
    ''' <summary>
    ''' The adapter and DataSet live as long as the form and are reused by every load; ds is cleared
    ''' before each fill so it holds only the latest query's rows.
    ''' </summary>
    Dim adapter As New SqlDataAdapter
    Dim ds As New DataSet("MachineSequence")
    ''' <summary>
    ''' Set by fillDataSet: i is reset to 0 and limit becomes the last row index, e.g. 12 rows give
    ''' 11 and an empty result gives -1.
    ''' </summary>
    Dim i, limit As Integer
    Dim oldMchName As String = String.Empty
    ''' <summary>
    ''' Flags set to 1 or 0 by add() and edit(); setting one always zeroes the other.
    ''' </summary>
    Dim addMode, editMode As Integer

    ''' <summary>
    ''' The order matters: toolbar state is set first, the sequence list is filled, and the grid
    ''' columns are built exactly once here, because a second initializeDG call would add a
    ''' duplicate set of ten columns.
    ''' </summary>
    Private Sub mcSeqForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.MdiParent = mainForm
        Control.CheckForIllegalCrossThreadCalls = False
        Me.Top = 0
        Me.Left = 0
        toNormalMode()
        getSequence()

        initializeDG()
    End Sub

    ''' <summary>
    ''' Clears cmbSeq and adds every sequence from Sequence.getAllSequence in the order returned;
    ''' also called after a delete so the removed sequence disappears from the list.
    ''' </summary>
    Public Sub getSequence()
        Dim obj As New Sequence
        Dim sequences As New List(Of String)
        Dim i As Integer = 0
        sequences = obj.getAllSequence
        cmbSeq.Items.Clear()
        Do While i < sequences.Count
            cmbSeq.Items.Add(sequences(i))
            i += 1
        Loop

    End Sub

    ''' <summary>
    ''' Clears cmbRev before adding the revisions of the selected sequence, so revisions of a
    ''' previously chosen sequence never remain.
    ''' </summary>
    Public Sub getRevisions()
        Dim obj As New Sequence
        Dim revision As New List(Of String)
        Dim i As Integer = 0
        revision = obj.getRevisions(cmbSeq.SelectedItem)
        cmbRev.Items.Clear()
        Do While i < revision.Count
            cmbRev.Items.Add(revision(i))
            i += 1
        Loop
    End Sub

    ''' <summary>
    ''' Runs a parameterized query and fills ds; rows come back ordered by module, then feeder
    ''' number, which is the order the grid shows.
    ''' </summary>
    Private Sub fillDataSet(ByVal seqNumber As String, ByVal rev As String)
        Dim conn As New SqlConnection(cnstr)
        myQuery = "SELECT * FROM KSEQUENCE_DETAIL WHERE KSEQUENCE = @seq AND KSQREVISION = @rev ORDER BY KSQMODULE,KSQFEEDERNO"
        myCommand = New SqlCommand(myQuery, conn)
        ' A Nothing selection is passed as an empty string so the parameter always has a value.
        myCommand.Parameters.AddWithValue("@seq", If(seqNumber, String.Empty))
        myCommand.Parameters.AddWithValue("@rev", If(rev, String.Empty))
        ' Rows from the previous load are removed first, so a failed query leaves ds empty rather
        ' than stale.
        ds.Clear()
        Try
            conn.Open()
            adapter.SelectCommand = myCommand
            adapter.Fill(ds)
            i = 0
            limit = ds.Tables(0).Rows.Count - 1
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            conn.Close()
            conn.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Rebuilds the grid from ds.Tables(0): one grid row per data row, each value trimmed, with
    ''' cell indices 0 to 9 matching the column order built in initializeDG. An empty table leaves
    ''' the grid empty because the loop runs from 0 to -1.
    ''' </summary>
    Private Sub fillDataGridView()
        Dim count As Integer = 0
        dg_mtSeq.Rows.Clear()

        For count = 0 To ds.Tables(0).Rows.Count - 1
            dg_mtSeq.Rows.Add()
            dg_mtSeq.Rows(count).Cells(0).Value = Trim(ds.Tables(0).Rows(count).Item("KSQPARTNO"))
            dg_mtSeq.Rows(count).Cells(1).Value = Trim(ds.Tables(0).Rows(count).Item("KSQMODULE"))
            dg_mtSeq.Rows(count).Cells(2).Value = Trim(ds.Tables(0).Rows(count).Item("KSQFEEDERNO"))
            dg_mtSeq.Rows(count).Cells(3).Value = Trim(ds.Tables(0).Rows(count).Item("KSQFEEDERTYP"))
            dg_mtSeq.Rows(count).Cells(4).Value = Trim(ds.Tables(0).Rows(count).Item("KSQTOPSDLOC"))
            dg_mtSeq.Rows(count).Cells(5).Value = Trim(ds.Tables(0).Rows(count).Item("KSQFSBSQTY"))
            dg_mtSeq.Rows(count).Cells(6).Value = Trim(ds.Tables(0).Rows(count).Item("KSQDESC1"))
            dg_mtSeq.Rows(count).Cells(7).Value = Trim(ds.Tables(0).Rows(count).Item("KSQDESC2"))
            dg_mtSeq.Rows(count).Cells(8).Value = Trim(ds.Tables(0).Rows(count).Item("KSQTOPMARK"))
            dg_mtSeq.Rows(count).Cells(9).Value = Trim(ds.Tables(0).Rows(count).Item("KSQREMARKS"))
        Next count

    End Sub

    ''' <summary>
    ''' Builds ten text columns whose positions are the cell indices used by fillDataGridView and
    ''' save. All columns start read-only until editing unlocks some of them.
    ''' </summary>
    Private Sub initializeDG()
        Dim partno As New DataGridViewTextBoxColumn
        Dim machine As New DataGridViewTextBoxColumn
        Dim feeder As New DataGridViewTextBoxColumn
        Dim feederType As New DataGridViewTextBoxColumn
        Dim location As New DataGridViewTextBoxColumn
        Dim quantity As New DataGridViewTextBoxColumn
        Dim desc1 As New DataGridViewTextBoxColumn
        Dim desc2 As New DataGridViewTextBoxColumn
        Dim topmark As New DataGridViewTextBoxColumn
        Dim remarks As New DataGridViewTextBoxColumn
        partno.HeaderText = "Part Number"
        machine.HeaderText = "Module"
        feeder.HeaderText = "Feeder"
        feederType.HeaderText = "Feeder Type"
        location.HeaderText = "Top Side Location"
        quantity.HeaderText = "Quantity"
        desc1.HeaderText = "Description 1"
        desc2.HeaderText = "Description 2"
        topmark.HeaderText = "Top Mark"
        remarks.HeaderText = "Remarks"

        dg_mtSeq.Columns.Add(partno)
        dg_mtSeq.Columns.Add(machine)
        dg_mtSeq.Columns.Add(feeder)
        dg_mtSeq.Columns.Add(feederType)
        dg_mtSeq.Columns.Add(location)
        dg_mtSeq.Columns.Add(quantity)
        dg_mtSeq.Columns.Add(desc1)
        dg_mtSeq.Columns.Add(desc2)
        dg_mtSeq.Columns.Add(topmark)
        dg_mtSeq.Columns.Add(remarks)
        dg_mtSeq.Columns(0).ReadOnly = True
        dg_mtSeq.Columns(1).ReadOnly = True
        dg_mtSeq.Columns(2).ReadOnly = True
        dg_mtSeq.Columns(3).ReadOnly = True
        dg_mtSeq.Columns(4).ReadOnly = True
        dg_mtSeq.Columns(5).ReadOnly = True
        dg_mtSeq.Columns(6).ReadOnly = True
        dg_mtSeq.Columns(7).ReadOnly = True
        dg_mtSeq.Columns(8).ReadOnly = True
        dg_mtSeq.Columns(9).ReadOnly = True
        ' Programmatic sort mode stops header clicks from re-sorting, so rows keep the module and
        ' feeder order from the query.
        dg_mtSeq.Columns(0).SortMode = DataGridViewColumnSortMode.Programmatic
        dg_mtSeq.Columns(1).SortMode = DataGridViewColumnSortMode.Programmatic
        dg_mtSeq.Columns(2).SortMode = DataGridViewColumnSortMode.Programmatic
        dg_mtSeq.Columns(3).SortMode = DataGridViewColumnSortMode.Programmatic
        dg_mtSeq.Columns(4).SortMode = DataGridViewColumnSortMode.Programmatic
        dg_mtSeq.Columns(5).SortMode = DataGridViewColumnSortMode.Programmatic
        dg_mtSeq.Columns(6).SortMode = DataGridViewColumnSortMode.Programmatic
        dg_mtSeq.Columns(7).SortMode = DataGridViewColumnSortMode.Programmatic
        dg_mtSeq.Columns(8).SortMode = DataGridViewColumnSortMode.Programmatic
        dg_mtSeq.Columns(9).SortMode = DataGridViewColumnSortMode.Programmatic
        dg_mtSeq.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.AllCells
        dg_mtSeq.RowsDefaultCellStyle.BackColor = Color.AntiqueWhite
        dg_mtSeq.AlternatingRowsDefaultCellStyle.BackColor = Color.Beige

    End Sub

    ''' <summary>
    ''' A new sequence invalidates everything shown, so the grid, the verification boxes and the
    ''' toolbar are reset before the revisions for that sequence are loaded.
    ''' </summary>
    Private Sub cmbSeq_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbSeq.SelectedIndexChanged
        dg_mtSeq.Rows.Clear()
        clear()
        toNormalMode()
        getRevisions()

    End Sub

    Private Sub ts_find_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ts_find.Click
        find()

    End Sub

    ''' <summary>
    ''' Loads the selected sequence and revision, then sets the verification boxes and buttons. Any
    ''' exception, including one from reading a missing table, clears the grid and returns to normal
    ''' mode.
    ''' </summary>
    Private Sub find()
        Dim obj As New Sequence
        Dim verifydetails As List(Of String)

        Try
            fillDataSet(cmbSeq.SelectedItem, cmbRev.SelectedItem)
            fillDataGridView()

            ' A verified revision shows who verified it (element 0) and when (element 1, converted
            ' with CDate), and cannot be verified again.
            If obj.isVerified(cmbSeq.SelectedItem, cmbRev.SelectedItem) = True Then
                btn_verify.Enabled = False
                verifydetails = obj.verificationDetails(cmbSeq.SelectedItem, cmbRev.SelectedItem)
                txtVerBy.Text = verifydetails(0)
                txtVerDate.Text = CDate(verifydetails(1))
            Else
                ' Only Quality Control and Administrator users get the verify button for an
                ' unverified revision.
                If loginForm.userType = "Quality Control" Or loginForm.userType = "Administrator" Then
                    btn_verify.Enabled = True
                End If
                txtVerBy.Text = String.Empty
                txtVerDate.Text = String.Empty
            End If

            ' Only Engineer and Administrator users can edit or delete the loaded revision.
            If loginForm.userType = "Engineer" Or loginForm.userType = "Administrator" Then
                ts_edit.Enabled = True
                ts_delete.Enabled = True
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            dg_mtSeq.Rows.Clear()
            clear()
            toNormalMode()
        End Try


    End Sub


    ''' <summary>
    ''' Opens uploadMcSeq for creating a sequence; nothing on this form changes.
    ''' </summary>
    Private Sub ts_new_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ts_new.Click
        uploadMcSeq.Show()

    End Sub

    ''' <summary>
    ''' Unlocks columns 3 to 9 only; part number, module and feeder (columns 0 to 2) stay read-only.
    ''' toEditMode also locks both combo boxes so the selection cannot change while edits are
    ''' pending.
    ''' </summary>
    Private Sub ts_edit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ts_edit.Click
        dg_mtSeq.Columns(3).ReadOnly = False
        dg_mtSeq.Columns(4).ReadOnly = False
        dg_mtSeq.Columns(5).ReadOnly = False
        dg_mtSeq.Columns(6).ReadOnly = False
        dg_mtSeq.Columns(7).ReadOnly = False
        dg_mtSeq.Columns(8).ReadOnly = False
        dg_mtSeq.Columns(9).ReadOnly = False

        toEditMode()

    End Sub

    Private Sub ts_close_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Close()
    End Sub

    Public Sub add()
        addMode = 1
        editMode = 0
        toAddMode()

    End Sub

    Public Sub edit()
        editMode = 1
        addMode = 0
        toEditMode()

    End Sub

    ''' <summary>
    ''' ts_new is switched on only for Engineer and Administrator users and is otherwise left as it
    ''' was. Edit and delete stay off until find enables them.
    ''' </summary>
    Public Sub toNormalMode()
        If loginForm.userType = "Engineer" Or loginForm.userType = "Administrator" Then
            ts_new.Enabled = True
        End If
        ts_edit.Enabled = False
        ts_delete.Enabled = False
        ts_find.Enabled = True
        ts_revert.Enabled = False
        ts_save.Enabled = False
    End Sub

    ''' <summary>
    ''' Same toolbar state as toAddMode, but this one also disables both combo boxes.
    ''' </summary>
    Public Sub toEditMode()
        ts_new.Enabled = False
        ts_edit.Enabled = False
        ts_delete.Enabled = False
        ts_find.Enabled = False
        ts_revert.Enabled = True
        ts_save.Enabled = True
        disableControls()
    End Sub
    Public Sub toAddMode()
        ts_new.Enabled = False
        ts_edit.Enabled = False
        ts_delete.Enabled = False
        ts_find.Enabled = False
        ts_revert.Enabled = True
        ts_save.Enabled = True
    End Sub

    Public Sub toSearchMode()
        ts_new.Enabled = False
        ts_edit.Enabled = False
        ts_delete.Enabled = False
        ts_find.Enabled = True
        ts_revert.Enabled = False
        ts_save.Enabled = False
    End Sub

    Private Sub enableControls()
        cmbRev.Enabled = True
        cmbSeq.Enabled = True
    End Sub
    Private Sub disableControls()
        cmbRev.Enabled = False
        cmbSeq.Enabled = False
    End Sub

    Private Sub clear()
        txtVerBy.Text = String.Empty
        txtVerDate.Text = String.Empty
    End Sub

    ''' <summary>
    ''' After confirmation, records the current user and time as the approver through
    ''' Sequence.approve. Only when that returns True are the boxes updated with the same values and
    ''' the button disabled; a False result shows nothing.
    ''' </summary>
    Private Sub btn_verify_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_verify.Click
        Dim message As Boolean = MessageBox.Show("Are you sure you want to approve Sequence Number: " & cmbSeq.SelectedItem & " with Revision Number: " & cmbRev.SelectedItem & " ?", "Approve Sequence Number", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes
        If message = True Then
            Dim seq As New Sequence
            seq.sequence = cmbSeq.SelectedItem
            seq.revision = cmbRev.SelectedItem
            seq.checkby = loginForm.username
            seq.chkdate = Date.Now
            message = seq.approve()
            If message = True Then
                MessageBox.Show("Successfully Approved.", "Approve Sequence Number", MessageBoxButtons.OK, MessageBoxIcon.Information)
                txtVerBy.Text = loginForm.username
                txtVerDate.Text = Date.Now
                btn_verify.Enabled = False
            End If
        End If

    End Sub


    ''' <summary>
    ''' After confirmation, deletes the detail rows before the header. The sequence list is then
    ''' reloaded, and the revision list, grid and verification boxes are emptied.
    ''' </summary>
    Private Sub ts_delete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ts_delete.Click
        Dim message As Boolean = MessageBox.Show("Are you sure you want to delete this Sequence Number: " & cmbSeq.SelectedItem & " with Revision Number: " & cmbRev.SelectedItem & "?", "Delete Sequence Number", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes

        If message = True Then
            Dim obj As New Sequence
            obj.sequence = cmbSeq.SelectedItem
            obj.revision = cmbRev.SelectedItem
            obj.deleteDetail()
            obj.deleteHeader()
            MessageBox.Show("Successfully Deleted.", "Delete Sequence Number", MessageBoxButtons.OK, MessageBoxIcon.Information)
            getSequence()
            cmbRev.Items.Clear()
            dg_mtSeq.Rows.Clear()
            clear()
            toNormalMode()
        End If

    End Sub

    ''' <summary>
    ''' Discards grid edits by reloading from the database, locks all ten columns again and
    ''' re-enables both combo boxes.
    ''' </summary>
    Private Sub ts_revert_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ts_revert.Click
        fillDataSet(cmbSeq.SelectedItem, cmbRev.SelectedItem)
        fillDataGridView()
        dg_mtSeq.Columns(0).ReadOnly = True
        dg_mtSeq.Columns(1).ReadOnly = True
        dg_mtSeq.Columns(2).ReadOnly = True
        dg_mtSeq.Columns(3).ReadOnly = True
        dg_mtSeq.Columns(4).ReadOnly = True
        dg_mtSeq.Columns(5).ReadOnly = True
        dg_mtSeq.Columns(6).ReadOnly = True
        dg_mtSeq.Columns(7).ReadOnly = True
        dg_mtSeq.Columns(8).ReadOnly = True
        dg_mtSeq.Columns(9).ReadOnly = True
        toNormalMode()
        enableControls()
    End Sub

    ''' <summary>
    ''' First clears the approval through disApprove, with an empty checker and a Nothing date. Only
    ''' if that returns True are all detail rows deleted and one addDetail issued per grid row,
    ''' reusing the same Sequence object with its fields overwritten each pass. For example, 5 grid
    ''' rows give one deleteDetail and 5 addDetail calls. The return value is the disApprove result.
    ''' </summary>
    Private Function save() As Boolean
        Dim obj As New Sequence
        Dim count As Integer = 0

        obj.sequence = cmbSeq.SelectedItem
        obj.revision = cmbRev.SelectedItem
        obj.checkby = String.Empty
        obj.chkdate = Nothing

        Dim message As Boolean = obj.disApprove()

        If message = True Then
            obj.deleteDetail()
            Do While count < dg_mtSeq.Rows.Count
                obj.partno = dg_mtSeq.Rows(count).Cells(0).Value
                obj.modules = dg_mtSeq.Rows(count).Cells(1).Value
                obj.feeder = dg_mtSeq.Rows(count).Cells(2).Value
                obj.feederType = dg_mtSeq.Rows(count).Cells(3).Value
                obj.topsdloc = dg_mtSeq.Rows(count).Cells(4).Value
                obj.fsbsqty = dg_mtSeq.Rows(count).Cells(5).Value
                obj.desc1 = dg_mtSeq.Rows(count).Cells(6).Value
                obj.desc2 = dg_mtSeq.Rows(count).Cells(7).Value
                obj.topmark = dg_mtSeq.Rows(count).Cells(8).Value
                obj.remarks = dg_mtSeq.Rows(count).Cells(9).Value
                obj.addDetail()
                count += 1
            Loop

        End If
        Return message
    End Function

    ''' <summary>
    ''' On a successful save, the toolbar and combo boxes are restored and find reloads the saved
    ''' rows. Because the approval was cleared, the revision then shows as unverified.
    ''' </summary>
    Private Sub ts_save_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ts_save.Click

        Dim message As Boolean = MessageBox.Show("Are you sure you want to save the updates to this Sequence Number: " & cmbSeq.SelectedItem & " with Revision Number: " & cmbRev.SelectedItem & "?", "Save Sequence Number", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes

        If message = True Then
            If save() Then
                MessageBox.Show("Successfully Saved.", "Save Sequence Number", MessageBoxButtons.OK, MessageBoxIcon.Information)
                toNormalMode()
                enableControls()
                find()
            Else
                MessageBox.Show("The updates could not be saved.", "Save Sequence Number", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        End If


    End Sub

    ''' <summary>
    ''' find runs only when both boxes have a selection; a Nothing selection compares equal to an
    ''' empty string here, so it is skipped too.
    ''' </summary>
    Private Sub cmbRev_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbRev.SelectedIndexChanged
        If cmbSeq.SelectedItem <> "" And cmbRev.SelectedItem <> "" Then
            find()
        End If

    End Sub
End Class
