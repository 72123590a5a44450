' Lets a user pick a machine mounting sequence through five chained combo boxes (account, line,
' model, PCB side type, revision), shows its detail rows in a grid, and lets users in the right
' roles verify, edit or delete it. Each combo's SelectedIndexChanged handler fills the next combo
' from a Sequence object. Choosing a revision while all five combos are set runs find, which
' stores the header's sequence number in currseq, loads the KSEQUENCE_DETAIL rows into the shared
' DataSet and copies them into the grid. The toolbar mode methods decide which buttons are live,
' and loginForm.userType gates new, edit, delete and verify. Saving clears the approval and
' rewrites every detail row. Approving records the checker and creates a database view for that
' sequence.
Imports System.Data
Imports System.Data.SqlClient
Imports Microsoft.VisualBasic.FileIO.FileSystem

Public Class mcSeqForm
    ''' <summary>
    ''' The connection string is read from mainForm when the form is created; fillDataSet and
    ''' createView each build their own local SqlConnection from it.
    ''' </summary>
    Dim cnstr = mainForm.cnstr
    Dim conn As New SqlConnection(cnstr)
    ''' <summary>
    ''' myQuery and myCommand are shared scratch fields that fillDataSet and createView overwrite on
    ''' every call, so neither holds a meaningful value between calls.
    ''' </summary>
    Dim myQuery As String = String.Empty
    Dim myCommand As SqlCommand
    ''' <summary>
    ''' One adapter is reused for every load; fillDataSet gives it a new SelectCommand before each
    ''' Fill.
    ''' </summary>
    Dim adapter As New SqlDataAdapter
    ''' <summary>
    ''' Fill is called without a table name, so the detail rows land in the first table, which
    ''' fillDataGridView reads as Tables(0).
    ''' </summary>
    Dim ds As New DataSet("MachineSequence")
    Dim i, limit As Integer
    Dim oldMchName As String = String.Empty
    Dim addMode, editMode As Integer
    ''' <summary>
    ''' Sequence number of the header currently shown, set by find; verify, delete and save act on
    ''' this value rather than re-reading the combos.
    ''' </summary>
    Dim currseq As String


    ''' <summary>
    ''' Docks the form as an MDI child at the parent's top-left, resets the toolbar for the current
    ''' role, loads the accounts and builds the grid columns. The columns must exist before
    ''' fillDataGridView writes cells 0 to 9.
    ''' </summary>
    Private Sub mcSeqForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.MdiParent = mainForm
        CheckForIllegalCrossThreadCalls = False
        Me.Top = 0
        Me.Left = 0
        toNormalMode()
        getSequence()
        initializeDG()
    End Sub

    ''' <summary>
    ''' First step of the chain: fills cmbSeq with every account from Sequence.getAllSequence and
    ''' also empties cmbRev, so no revision from an earlier account stays selectable.
    ''' </summary>
    Public Sub getSequence()
        Dim sequences As New Sequence
        Dim sequenceList As New List(Of String)
        Dim i As Integer
        i = 0
        cmbRev.Items.Clear()
        sequenceList = sequences.getAllSequence
        cmbSeq.Items.Clear()
        While i < sequenceList.Count
            cmbSeq.Items.Add(sequenceList.Item(i))
            i = i + 1
        End While
    End Sub

    ''' <summary>
    ''' Last step of the chain: revisions depend on all four earlier selections, and a combo with no
    ''' selection passes Nothing to Sequence.getRevisions.
    ''' </summary>
    Public Sub getRevisions()
        Dim revisions As New Sequence
        Dim revisionList As New List(Of String)
        Dim i As Integer
        i = 0
        revisionList = revisions.getRevisions(cmbSeq.SelectedItem, cmbLine.SelectedItem, cmbModel.SelectedItem, cmbType.SelectedItem)
        cmbRev.Items.Clear()
        While i < revisionList.Count
            cmbRev.Items.Add(revisionList.Item(i))
            i = i + 1
        End While
    End Sub
    ''' <summary>
    ''' Models are filtered by the chosen account and line; the list is rebuilt from scratch on each
    ''' call.
    ''' </summary>
    Public Sub getModels()

        Dim models As New Sequence
        Dim modelList As New List(Of String)
        Dim i As Integer
        i = 0
        modelList = models.getModel(cmbSeq.SelectedItem, cmbLine.SelectedItem)
        cmbModel.Items.Clear()
        While i < modelList.Count
            cmbModel.Items.Add(modelList.Item(i))
            i = i + 1
        End While
    End Sub

    ''' <summary>
    ''' Types depend on the chosen account, line and model; cmbType's handler then moves on to
    ''' revisions.
    ''' </summary>
    Public Sub getTypes()

        Dim types As New Sequence
        Dim typeList As New List(Of String)
        Dim i As Integer
        i = 0
        typeList = types.getTypes(cmbSeq.SelectedItem, cmbLine.SelectedItem, cmbModel.SelectedItem)
        cmbType.Items.Clear()
        While i < typeList.Count
            cmbType.Items.Add(typeList.Item(i))
            i = i + 1
        End While
    End Sub

    ''' <summary>
    ''' Lines depend only on the chosen account; called whenever cmbSeq changes.
    ''' </summary>
    Public Sub getLines()

        Dim lines As New Sequence
        Dim lineList As New List(Of String)
        Dim i As Integer
        i = 0
        lineList = lines.getLines(cmbSeq.SelectedItem)
        cmbLine.Items.Clear()
        While i < lineList.Count
            cmbLine.Items.Add(lineList.Item(i))
            i = i + 1
        End While
    End Sub

    ''' <summary>
    ''' Loads one sequence in two queries. The header query maps the five selections to KSEQUENCENO,
    ''' and the detail query then pulls that sequence's rows, ordered by module and then feeder
    ''' number. A Nothing argument becomes an empty string, so every parameter gets a string value.
    ''' </summary>
    Private Sub fillDataSet(ByVal account As String, ByVal line As String, ByVal model As String, ByVal type As String, ByVal rev As String)
        Dim conn As New SqlConnection(cnstr)
        Dim dr As SqlDataReader
        myQuery = "SELECT KSEQUENCENO FROM KSEQUENCE_HEADER WHERE KSACCOUNT = @account" & _
         " AND KSQLINE = @line" & _
         " AND KSQMODEL = @model" & _
         " AND KSQPCBSIDE = @type" & _
         " AND KSQREVISION = @rev "
        myCommand = New SqlCommand(myQuery, conn)
        myCommand.Parameters.AddWithValue("@account", If(account, String.Empty))
        myCommand.Parameters.AddWithValue("@line", If(line, String.Empty))
        myCommand.Parameters.AddWithValue("@model", If(model, String.Empty))
        myCommand.Parameters.AddWithValue("@type", If(type, String.Empty))
        myCommand.Parameters.AddWithValue("@rev", If(rev, String.Empty))
        Dim sqno As String
        Try
            ' Fill appends to the existing table, so the rows of the last loaded sequence must be
            ' cleared first, before the header lookup can fail.
            ds.Clear()
            conn.Open()
            dr = myCommand.ExecuteReader()
            ' When no header matches, Read returns False and the Item access below throws; the
            ' Catch reports it, and ds stays empty because it was cleared above. If several
            ' headers match, only the first row's number is used.
            dr.Read()
            sqno = dr.Item("KSEQUENCENO")
            dr.Close()

            myQuery = _
                "SELECT * " & _
                "FROM KSEQUENCE_DETAIL " & _
                "WHERE KSEQUENCENO = @seqno" & _
                " ORDER BY KSQMODULE,KSQFEEDERNO"
            myCommand = New SqlCommand(myQuery, conn)
            myCommand.Parameters.AddWithValue("@seqno", If(sqno, String.Empty))
            adapter.SelectCommand = myCommand
            ' Rows arrive in module, feeder order, which fillDataGridView keeps and save writes
            ' back.
            adapter.Fill(ds)
            i = 0
            ' limit is the last row index, e.g. 12 detail rows give limit 11; i is reset to 0
            ' alongside it.
            limit = ds.Tables.Item(0).Rows.Count - 1
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Fill Dataset Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            ' The local connection is closed and disposed on every path, including when the header
            ' lookup throws.
            conn.Close()
            conn.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Creates a view named CTS plus the sequence number. For each feeder of the sequence, it lists
    ''' the part, lot, location, mount time and operator of that feeder's latest op-pass mounting.
    ''' </summary>
    Public Sub createView(ByVal kseqno As String)
        Dim conn As New SqlConnection(cnstr)
        ' Two escapes serve two contexts. Doubling ] keeps the number inside one bracketed
        ' identifier, and doubling ' keeps it inside the string literals of the WHERE clauses. For
        ' example, A]1'B becomes the name [CTSA]]1'B] and the literal 'A]1''B'.
        Dim viewSeq As String = Replace(kseqno, "]", "]]")
        Dim literalSeq As String = Replace(kseqno, "'", "''")
        ' The innermost subquery finds this sequence's latest KMTDATE in KMOUNTING and the
        ' sequence number recorded at that date. kmt takes, per machine and feeder, the latest
        ' op-pass date for that number. A right join keeps each KSEQUENCE_DETAIL row of it,
        ' matched on the trimmed module-feeder key. The final inner join back to KMOUNTING on key
        ' and date fetches lot and operator, so feeders without a matching mounting row drop out.
        myQuery = "CREATE VIEW [CTS" & viewSeq & "] " & _
                "AS " & _
                    "SELECT TOP (100) PERCENT temp.ModuleAndFeeder, temp.KSQPARTNO AS PartNo, t.KMTLOT AS Lot, temp.KSQTOPSDLOC AS Location," & _
                                      "                       temp.dateAndtime AS DateAndTimeMounted, t.KMTOPERATOR AS Operator " & _
                    "FROM         (SELECT     seq.KSQMODULE + '-' + seq.KSQFEEDERNO AS ModuleAndFeeder, kmt.dateAndtime, seq.KSQPARTNO, seq.KSQTOPSDLOC" & _
                                   "                       FROM          (SELECT     MAX(KMTDATE) AS dateAndtime, KMTFEEDER, KMTMACHINE" & _
                                                              "                                               FROM          dbo.KMOUNTING AS KMOUNTING" & _
                                                              "                                               WHERE     KMT3PL = 'op-pass' AND (KSEQUENCENO =" & _
                                                                         "                                                                          (SELECT     KSEQUENCENO" & _
                                                                           "                                                                            FROM          dbo.KMOUNTING AS KMOUNTING" & _
                                                                           "                                                                            WHERE      (KMTDATE =" & _
                                                                                      "                                                                                                       (SELECT     MAX(KMTDATE) AS Expr1" & _
                                                                                        "                                                                                                         FROM          dbo.KMOUNTING AS KMOUNTING" & _
                                                                                        "                                                                                                         WHERE      (KSEQUENCENO = '" & literalSeq & "')))))" & _
                                                    "                                               GROUP BY KMTFEEDER, KMTMACHINE) AS kmt RIGHT OUTER JOIN" & _
                                                             "                                              dbo.KSEQUENCE_DETAIL AS seq ON LTRIM(RTRIM(kmt.KMTMACHINE + '-' + kmt.KMTFEEDER))" & _
                                                              "                                               = LTRIM(RTRIM(seq.KSQMODULE + '-' + seq.KSQFEEDERNO))" & _
                                    "                       WHERE      (seq.KSEQUENCENO =" & _
                                                 "                                                  (SELECT     KSEQUENCENO" & _
                                                   "                                                    FROM          dbo.KMOUNTING AS KMOUNTING" & _
                                                   "                                                    WHERE      (KMTDATE =" & _
                                                              "                                                                               (SELECT     MAX(KMTDATE) AS Expr1" & _
                                                                "                                                                                 FROM          dbo.KMOUNTING AS KMOUNTING" & _
                                                                "                                                                                 WHERE      (KSEQUENCENO = '" & literalSeq & "')))))) AS temp INNER JOIN" & _
                                    "                       dbo.KMOUNTING AS t ON temp.ModuleAndFeeder = LTRIM(RTRIM(t.KMTMACHINE + '-' + t.KMTFEEDER)) AND " & _
                                                          "temp.dateAndtime = t.KMTDATE " & _
                    "ORDER BY temp.ModuleAndFeeder"
        myCommand = New SqlCommand(myQuery, conn)
        Try
            conn.Open()
            ' Any SQL error, such as a view of the same name already existing, is shown in a
            ' message box and not rethrown to the caller.
            myCommand.ExecuteNonQuery()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Create View Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            conn.Close()
            conn.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Copies the DataSet rows into the unbound grid, trimming each value. The cell indices must
    ''' match the column order built in initializeDG and read back in save. If no table has been
    ''' filled yet, Tables.Item(0) throws, and find's Catch handles it.
    ''' </summary>
    Private Sub fillDataGridView()
        Dim i As Integer = 0
        dg_mtSeq.Rows.Clear()
        For i = 0 To ds.Tables.Item(0).Rows.Count - 1
            dg_mtSeq.Rows.Add()
            dg_mtSeq.Rows(i).Cells(0).Value = Trim(ds.Tables.Item(0).Rows(i).Item("KSQPARTNO"))
            dg_mtSeq.Rows(i).Cells(1).Value = Trim(ds.Tables.Item(0).Rows(i).Item("KSQMODULE"))
            dg_mtSeq.Rows(i).Cells(2).Value = Trim(ds.Tables.Item(0).Rows(i).Item("KSQFEEDERNO"))
            dg_mtSeq.Rows(i).Cells(3).Value = Trim(ds.Tables.Item(0).Rows(i).Item("KSQFEEDERTYP"))
            dg_mtSeq.Rows(i).Cells(4).Value = Trim(ds.Tables.Item(0).Rows(i).Item("KSQTOPSDLOC"))
            dg_mtSeq.Rows(i).Cells(5).Value = Trim(ds.Tables.Item(0).Rows(i).Item("KSQFSBSQTY"))
            dg_mtSeq.Rows(i).Cells(6).Value = Trim(ds.Tables.Item(0).Rows(i).Item("KSQDESC1"))
            dg_mtSeq.Rows(i).Cells(7).Value = Trim(ds.Tables.Item(0).Rows(i).Item("KSQDESC2"))
            dg_mtSeq.Rows(i).Cells(8).Value = Trim(ds.Tables.Item(0).Rows(i).Item("KSQTOPMARK"))
            dg_mtSeq.Rows(i).Cells(9).Value = Trim(ds.Tables.Item(0).Rows(i).Item("KSQREMARKS"))
        Next
        ' After a load, the columns widen to fit their content instead of only their headers.
        dg_mtSeq.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.AllCells
    End Sub

    ''' <summary>
    ''' Builds the unbound text columns once, at load. Their index order is shared with
    ''' fillDataGridView, ts_edit_Click, ts_revert_Click and save, and column 5, headed Quantity,
    ''' holds KSQFSBSQTY.
    ''' </summary>
    Private Sub initializeDG()
        Dim PartNo As DataGridViewTextBoxColumn = New DataGridViewTextBoxColumn
        PartNo.HeaderText = "Part Number"
        Dim Machine As DataGridViewTextBoxColumn = New DataGridViewTextBoxColumn
        Machine.HeaderText = "Machine"
        Dim Feeder As DataGridViewTextBoxColumn = New DataGridViewTextBoxColumn
        Feeder.HeaderText = "Feeder"
        Dim FeederType As New DataGridViewTextBoxColumn
        FeederType.HeaderText = "Feeder Type"
        Dim TopSDLocation As DataGridViewTextBoxColumn = New DataGridViewTextBoxColumn
        TopSDLocation.HeaderText = "Top Side Location"
        Dim Quantity As DataGridViewTextBoxColumn = New DataGridViewTextBoxColumn
        Quantity.HeaderText = "Quantity"
        Dim Description_1 As New DataGridViewTextBoxColumn
        Description_1.HeaderText = "Desccription 1"
        Dim Description_2 As New DataGridViewTextBoxColumn
        Description_2.HeaderText = "Description 2"
        Dim TopMark As New DataGridViewTextBoxColumn
        TopMark.HeaderText = "Top Mark"
        Dim fsbsQTY As New DataGridViewTextBoxColumn
        Dim remarks As New DataGridViewTextBoxColumn
        remarks.HeaderText = "Remarks"
        dg_mtSeq.Columns.Add(PartNo)
        dg_mtSeq.Columns.Add(Machine)
        dg_mtSeq.Columns.Add(Feeder)
        dg_mtSeq.Columns.Add(FeederType)
        dg_mtSeq.Columns.Add(TopSDLocation)
        dg_mtSeq.Columns.Add(Quantity)
        dg_mtSeq.Columns.Add(Description_1)
        dg_mtSeq.Columns.Add(Description_2)
        dg_mtSeq.Columns.Add(TopMark)
        dg_mtSeq.Columns.Add(remarks)
        ' All columns start read-only; ts_edit_Click later unlocks only columns 3 to 9.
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
        ' Programmatic sort mode stops header clicks from reordering rows. The grid therefore
        ' keeps the module and feeder order from the query, and save writes rows back in that
        ' order.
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
        dg_mtSeq.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.ColumnHeader
        dg_mtSeq.RowsDefaultCellStyle.BackColor = Color.AntiqueWhite
        dg_mtSeq.AlternatingRowsDefaultCellStyle.BackColor = Color.Beige
    End Sub

    ''' <summary>
    ''' A new account invalidates everything below it. The grid and verification fields are cleared,
    ''' the toolbar returns to normal mode so edit and delete are off, and the line list is rebuilt.
    ''' </summary>
    Private Sub cmbSeq_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbSeq.SelectedIndexChanged
        dg_mtSeq.Rows.Clear()
        clear()
        toNormalMode()
        getLines()
    End Sub

    Private Sub ts_find_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ts_find.Click
        find()
    End Sub

    ''' <summary>
    ''' Loads and shows the selected sequence, then sets the buttons from its approval state and the
    ''' user's role. Any exception from the lookups, including a missing header or table, ends in
    ''' the Catch, which blanks the grid and verification fields and returns to normal mode.
    ''' </summary>
    Private Sub find()
        Dim sequence As New Sequence
        Dim verification As List(Of String)

        Try
            ' currseq is fetched through Sequence, while fillDataSet repeats the header lookup on
            ' its own with the same five values.
            currseq = sequence.getSequenceNo(cmbSeq.SelectedItem, cmbLine.SelectedItem, cmbModel.SelectedItem, cmbType.SelectedItem, cmbRev.SelectedItem)
            fillDataSet(cmbSeq.SelectedItem, cmbLine.SelectedItem, cmbModel.SelectedItem, cmbType.SelectedItem, cmbRev.SelectedItem)
            fillDataGridView()
            ' For a verified sequence, verification(0) is shown as the checker and verification(1)
            ' is converted with CDate; a value that is not a date throws into the Catch.
            If sequence.isVerified(cmbSeq.SelectedItem, cmbLine.SelectedItem, cmbModel.SelectedItem, cmbType.SelectedItem, cmbRev.SelectedItem) = True Then
                btn_verify.Enabled = False
                verification = sequence.verificationDetails(cmbSeq.SelectedItem, cmbLine.SelectedItem, cmbModel.SelectedItem, cmbType.SelectedItem, cmbRev.SelectedItem)
                txtVerBy.Text = verification(0)
                txtVerDate.Text = CDate(verification(1))
            Else
                ' Only Quality Control and Administrator users may verify a sequence that is not
                ' yet verified.
                If loginForm.userType = "Quality Control" Or loginForm.userType = "Administrator" Then
                    btn_verify.Enabled = True
                End If
                txtVerBy.Text = String.Empty
                txtVerDate.Text = String.Empty
            End If
            ' Edit and delete become available only after a successful load, and only for Engineer
            ' and Administrator users.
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
    ''' New sequences are created in the uploadMcSeq form, shown as another MDI child of mainForm.
    ''' </summary>
    Private Sub ts_new_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ts_new.Click
        uploadMcSeq.MdiParent = mainForm
        uploadMcSeq.Show()
    End Sub

    ''' <summary>
    ''' Part number, machine and feeder (columns 0 to 2) stay locked while the other seven columns
    ''' become editable; toEditMode then disables the combos.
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
    ''' Base toolbar state after load, a selection change, delete, revert or save. New is on for
    ''' Engineer and Administrator users and Find is always on, while edit, delete, revert and save
    ''' stay off until find or edit turns them on.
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
    ''' The selection combos are locked while editing, so currseq keeps matching the rows
    ''' being edited until save or revert.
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

    ''' <summary>
    ''' Sets the same buttons as toEditMode but leaves the selection combos enabled.
    ''' </summary>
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

    ''' <summary>
    ''' Counterpart of disableControls; revert and save call it to unlock the selection combos after
    ''' edit mode.
    ''' </summary>
    Private Sub enableControls()
        cmbRev.Enabled = True
        cmbSeq.Enabled = True
        cmbLine.Enabled = True
        cmbModel.Enabled = True
        cmbType.Enabled = True
    End Sub

    Private Sub disableControls()
        cmbRev.Enabled = False
        cmbSeq.Enabled = False
        cmbLine.Enabled = False
        cmbModel.Enabled = False
        cmbType.Enabled = False
    End Sub

    ''' <summary>
    ''' Empties only the verification fields; callers clear the grid separately.
    ''' </summary>
    Private Sub clear()
        txtVerBy.Text = String.Empty
        txtVerDate.Text = String.Empty
    End Sub

    ''' <summary>
    ''' Approves the loaded sequence after confirmation. The Sequence object carries currseq, the
    ''' logged-in user and the current time into approve. Only when approve returns True is the CTS
    ''' view created and the form updated.
    ''' </summary>
    Private Sub btn_verify_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_verify.Click
        If MessageBox.Show("Are you sure you want to approve?" & vbNewLine _
                           & " Account: " & cmbSeq.SelectedItem & vbNewLine _
                           & " Line: " & cmbLine.SelectedItem & vbNewLine _
                           & " Model: " & cmbModel.SelectedItem & vbNewLine _
                           & " Type: " & cmbType.SelectedItem & vbNewLine _
                           & " Revision Number: " & cmbRev.SelectedItem, "Approve Sequence Number", _
                          MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
            Dim sequences As New Sequence
            sequences.sequenceno = currseq
            sequences.checkby = loginForm.username
            sequences.chkdate = Date.Now
            If sequences.approve Then
                createView(currseq)
                MessageBox.Show("Successfully Approved.", "Approve Sequence Number", MessageBoxButtons.OK, MessageBoxIcon.Information)
                txtVerBy.Text = loginForm.username
                ' Shows a fresh Date.Now rather than the chkdate value sent to approve, so the two
                ' can differ by the time approve and createView took.
                txtVerDate.Text = Date.Now
                btn_verify.Enabled = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' Deletes the loaded sequence after confirmation, removing detail rows first and then the
    ''' header, both keyed by currseq. The account list is then reloaded, and the grid, revisions
    ''' and verification fields are emptied.
    ''' </summary>
    Private Sub ts_delete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ts_delete.Click
        If MessageBox.Show("Are you sure you want to delete?" & vbNewLine _
                   & " Account: " & cmbSeq.SelectedItem & vbNewLine _
                   & " Line: " & cmbLine.SelectedItem & vbNewLine _
                   & " Model: " & cmbModel.SelectedItem & vbNewLine _
                   & " Type: " & cmbType.SelectedItem & vbNewLine _
                   & " Revision Number: " & cmbRev.SelectedItem, "Delete Sequence Number", _
                  MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
            Dim sequence As New Sequence
            sequence.sequenceno = currseq
            sequence.deleteDetail()
            sequence.deleteHeader()
            MessageBox.Show("Successfully Deleted.", "Delete Sequence Number", MessageBoxButtons.OK, MessageBoxIcon.Information)
            getSequence()
            cmbRev.Items.Clear()
            dg_mtSeq.Rows.Clear()
            clear()
            toNormalMode()
        End If
    End Sub

    ''' <summary>
    ''' Discards unsaved grid edits by reloading from the database with the same five selections,
    ''' which edit mode kept unchanged. It then relocks all columns and unlocks the combos.
    ''' </summary>
    Private Sub ts_revert_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ts_revert.Click

        fillDataSet(cmbSeq.SelectedItem, cmbLine.SelectedItem, cmbModel.SelectedItem, cmbType.SelectedItem, cmbRev.SelectedItem)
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
    ''' Writes the edited grid back. disApprove first clears the approval with an empty checker and
    ''' a Nothing date. Only if it returns True are all detail rows of currseq deleted and one row
    ''' inserted per grid row, in grid order, reusing the same Sequence object. For example, a
    ''' 20-row grid gives one deleteDetail and 20 addDetail calls. The return value is the result of
    ''' disApprove alone.
    ''' </summary>
    Private Function save() As Boolean
        Dim sequence As New Sequence
        Dim i As Integer = 0
        sequence.sequenceno = currseq
        sequence.account = cmbSeq.SelectedItem
        sequence.revision = cmbRev.SelectedItem
        sequence.checkby = String.Empty
        sequence.chkdate = Nothing
        Dim saveOk As Boolean = sequence.disApprove
        If saveOk Then
            sequence.deleteDetail()
            While i < dg_mtSeq.Rows.Count
                sequence.partno = dg_mtSeq.Rows(i).Cells(0).Value
                sequence.modules = dg_mtSeq.Rows(i).Cells(1).Value
                sequence.feeder = dg_mtSeq.Rows(i).Cells(2).Value
                sequence.feederType = dg_mtSeq.Rows(i).Cells(3).Value
                sequence.topsdloc = dg_mtSeq.Rows(i).Cells(4).Value
                sequence.fsbsqty = dg_mtSeq.Rows(i).Cells(5).Value
                sequence.desc1 = dg_mtSeq.Rows(i).Cells(6).Value
                sequence.desc2 = dg_mtSeq.Rows(i).Cells(7).Value
                sequence.topmark = dg_mtSeq.Rows(i).Cells(8).Value
                sequence.remarks = dg_mtSeq.Rows(i).Cells(9).Value
                sequence.addDetail()
                i += 1
            End While
        End If
        Return saveOk
    End Function
    ''' <summary>
    ''' After a successful save, find reloads the sequence, so the cleared verification shows and
    ''' Quality Control or Administrator users can verify it again.
    ''' </summary>
    Private Sub ts_save_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ts_save.Click
        If MessageBox.Show("Are you sure you want to save the updates to this Sequence Number: " & cmbSeq.SelectedItem & " with Revision Number: " & cmbRev.SelectedItem & "?", "Save Sequence Number", _
                   MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
            If Not save() Then
                MessageBox.Show("The updates could not be saved.", "Save Sequence Number", MessageBoxButtons.OK, MessageBoxIcon.Error)
                ' On failure the form stays in edit mode with the combos locked, so the user can
                ' retry or revert.
                Return
            End If
            MessageBox.Show("Successfully Saved.", "Save Sequence Number", MessageBoxButtons.OK, MessageBoxIcon.Information)
            toNormalMode()
            enableControls()
            find()
        End If
    End Sub

    ''' <summary>
    ''' find runs only when all five combos have a selection. A SelectedItem of Nothing compares
    ''' equal to an empty string here, so an empty combo blocks the search.
    ''' </summary>
    Private Sub cmbRev_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbRev.SelectedIndexChanged
        If cmbSeq.SelectedItem <> "" And cmbLine.SelectedItem <> "" And cmbRev.SelectedItem <> "" And cmbModel.SelectedItem <> "" And cmbType.SelectedItem <> "" Then
            find()
        End If
    End Sub

    Private Sub cmbPlant_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

        getSequence()

    End Sub

    Private Sub cmbModel_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub cmbMachine_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If cmbSeq.SelectedItem <> "" And cmbLine.SelectedItem <> "" And cmbRev.SelectedItem <> "" Then
            find()
        End If

    End Sub

    ''' <summary>
    ''' A new line clears the grid and verification fields, resets the toolbar and rebuilds the
    ''' models for the chosen account and line.
    ''' </summary>
    Private Sub cmbLine_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbLine.SelectedIndexChanged
        dg_mtSeq.Rows.Clear()
        clear()
        toNormalMode()
        getModels()
    End Sub

    ''' <summary>
    ''' Does the same reset as the line handler, then reloads the types for the chosen account, line
    ''' and model.
    ''' </summary>
    Private Sub cmbModel_SelectedIndexChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbModel.SelectedIndexChanged
        dg_mtSeq.Rows.Clear()
        clear()
        toNormalMode()
        getTypes()
    End Sub

    ''' <summary>
    ''' Does the same reset, then reloads the revisions; picking one of them triggers find through
    ''' cmbRev's handler.
    ''' </summary>
    Private Sub cmbType_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbType.SelectedIndexChanged
        dg_mtSeq.Rows.Clear()
        clear()
        toNormalMode()
        getRevisions()
    End Sub
End Class
