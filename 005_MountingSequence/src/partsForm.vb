' Shows the KParts table one row at a time in an MDI child form, with navigation, add, edit,
' delete and find driven by the toolbar. fillDataSet loads every row into the DataSet, ordered by
' part number. The move methods copy the row at index i into the two text boxes. Writes go through
' a Parts object, and then the table is reloaded and trace finds the saved row again. The addMode
' and editMode flags and oldPartNum carry state from add or edit through to save or revert.
Imports System.Data.SqlClient
Imports Microsoft.VisualBasic
Imports System.Data

Public Class partsForm

    ''' <summary>
    ''' Connection string taken from the main form; fillDataSet opens a fresh connection with it on
    ''' every load.
    ''' </summary>
    Dim cnstr = mainForm.cnstr
    Dim conn As SqlConnection = New SqlConnection(cnstr)
    Dim myQuery As String = String.Empty
    Dim myCommand As SqlCommand
    Dim adapter As SqlDataAdapter = New SqlDataAdapter
    Dim ds As DataSet = New DataSet("KParts")
    ''' <summary>
    ''' i is the index of the displayed row; limit is the last valid index, so it is -1 when the
    ''' table is empty and every move method checks it.
    ''' </summary>
    Dim i, limit As Integer
    ''' <summary>
    ''' Part number of the row last shown or saved; edit uses it as the key for the old row, and
    ''' revert reloads it.
    ''' </summary>
    Dim oldPartNum As String = String.Empty
    ''' <summary>
    ''' Integer flags used as booleans (nonzero is true); add and edit each set one and clear the
    ''' other, and save and revert clear both.
    ''' </summary>
    Dim addMode, editMode As Integer

    Private Sub parts_Load(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.MdiParent = mainForm
        Control.CheckForIllegalCrossThreadCalls = False

        Me.Top = 0
        Me.Left = 0

        fillDataSet()
        disableControls()
        moveFirst()
        addMode = 0
        editMode = 0
        btn_find.Visible = False
    End Sub

    Private Sub enableControls()
        txtPartno.Enabled = True
        txtDesc.Enabled = True
    End Sub

    Private Sub disableControls()
        txtPartno.Enabled = False
        txtDesc.Enabled = False
    End Sub

    Private Sub clear()
        txtPartno.Text = String.Empty
        txtDesc.Text = String.Empty
    End Sub

    Public Sub toNormalMode()
        ts_new.Enabled = True
        ts_edit.Enabled = True
        ts_delete.Enabled = True
        ts_find.Enabled = True
        ts_revert.Enabled = False
        ts_save.Enabled = False
        disableControls()
    End Sub

    ''' <summary>
    ''' Same toolbar state as toAddMode; only the flags set by add and edit tell save which write to
    ''' perform.
    ''' </summary>
    Public Sub toEditMode()
        ts_new.Enabled = False
        ts_edit.Enabled = False
        ts_delete.Enabled = False
        ts_find.Enabled = False
        ts_revert.Enabled = True
        ts_save.Enabled = True
        enableControls()
    End Sub

    Public Sub toAddMode()
        ts_new.Enabled = False
        ts_edit.Enabled = False
        ts_delete.Enabled = False
        ts_find.Enabled = False
        ts_revert.Enabled = True
        ts_save.Enabled = True
        enableControls()
    End Sub

    ''' <summary>
    ''' Only Find stays enabled, so a search must end through btn_find or Enter before any other
    ''' action.
    ''' </summary>
    Public Sub toSearchMode()
        ts_new.Enabled = False
        ts_edit.Enabled = False
        ts_delete.Enabled = False
        ts_find.Enabled = True
        ts_revert.Enabled = False
        ts_save.Enabled = False
    End Sub

    Private Sub fillDataSet()
        Dim conn As SqlConnection = New SqlConnection(cnstr)
        myQuery = "SELECT * FROM KParts ORDER BY kptpartnum"
        myCommand = New SqlCommand(myQuery, conn)

        Try
            conn.Open()
            adapter.SelectCommand = myCommand
            ' Clearing first stops a reload from appending duplicate rows to the previous
            ' contents.
            ds.Clear()
            adapter.Fill(ds)
            i = 0
            ' For example, 5 rows give limit 4; i is reset to 0 on every successful reload.
            limit = ds.Tables(0).Rows.Count - 1
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            ' On failure this makes sure Tables(0) exists (empty, under the adapter's default
            ' name), so later Tables(0) lookups do not throw and limit becomes -1.
            If ds.Tables.Count = 0 Then ds.Tables.Add(SqlDataAdapter.DefaultSourceTableName)
            limit = ds.Tables(0).Rows.Count - 1
        Finally
            conn.Close()
            conn.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Linear search that trims the stored part number but not partno. When no row matches, the
    ''' text boxes and i are left as they were.
    ''' </summary>
    Private Sub trace(ByVal partno As String)
        Dim idx As Integer = 0

        For idx = 0 To ds.Tables(0).Rows.Count - 1
            If Trim(ds.Tables(0).Rows(idx)("kptpartnum")) = partno Then
                txtPartno.Text = ds.Tables(0).Rows(idx)("kptpartnum")
                txtDesc.Text = ds.Tables(0).Rows(idx)("kptdescription")
                i = idx
                Exit Sub
            End If
        Next
    End Sub

    Public Sub moveFirst()
        If Not ds.Tables(0).Rows.Count = 0 And limit > -1 Then
            i = 0
            txtPartno.Text = ds.Tables(0).Rows(i)("kptpartnum")
            oldPartNum = ds.Tables(0).Rows(i)("kptpartnum")
            txtDesc.Text = ds.Tables(0).Rows(i)("kptdescription")
        Else
            clear()
        End If
    End Sub

    Public Sub moveNext()
        ' Stops at the last row: with limit 4 and i 4, nothing changes.
        If i < limit And limit > -1 Then
            i += 1
            txtPartno.Text = ds.Tables(0).Rows(i)("kptpartnum")
            oldPartNum = ds.Tables(0).Rows(i)("kptpartnum")
            txtDesc.Text = ds.Tables(0).Rows(i)("kptdescription")
        End If
    End Sub

    Public Sub movePrevious()
        If i <> 0 And limit > -1 Then
            i -= 1
            txtPartno.Text = ds.Tables(0).Rows(i)("kptpartnum")
            oldPartNum = ds.Tables(0).Rows(i)("kptpartnum")
            txtDesc.Text = ds.Tables(0).Rows(i)("kptdescription")
        End If
    End Sub

    Public Sub moveLast()
        If limit > -1 Then
            i = limit
            txtPartno.Text = ds.Tables(0).Rows(i)("kptpartnum")
            oldPartNum = ds.Tables(0).Rows(i)("kptpartnum")
            txtDesc.Text = ds.Tables(0).Rows(i)("kptdescription")
        Else
            clear()
        End If
    End Sub

    'Add button
    Public Sub add()
        clear()
        addMode = 1
        editMode = 0
        toAddMode()
    End Sub

    'Edit button
    Public Sub edit()
        oldPartNum = txtPartno.Text
        editMode = 1
        addMode = 0
        toEditMode()
    End Sub

    'Save button
    Public Sub save()
        ' When editing, the Parts object is built from the part number held before the user
        ' changed the box, so the existing row is targeted even if the number was edited.
        Dim part As Parts = New Parts(If(editMode, oldPartNum, txtPartno.Text))

        If (addMode Or editMode) Then
            If (addMode) Then
                part.add(txtPartno.Text, txtDesc.Text)
            ElseIf (editMode) Then
                part.edit(txtPartno.Text, txtDesc.Text)
            End If

            ' The reload resets i to 0; trace then moves i and the display back to the row just
            ' saved.
            fillDataSet()

            If Not ds.Tables(0).Rows.Count = 0 Then
                oldPartNum = txtPartno.Text
                trace(oldPartNum)
            End If

            disableControls()
            addMode = 0
            editMode = 0
            toNormalMode()
        End If
    End Sub

    'Delete button
    Public Sub delete()
        If txtPartno.Text <> "" Then
            ' After a delete the table is reloaded and the first row is shown, or the boxes are
            ' cleared if no rows remain.
            If MessageBox.Show("Are you sure you want to delete?", "System User", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes And txtPartno.Text <> "" Then
                Dim part As Parts = New Parts(txtPartno.Text)

                part.delete(txtPartno.Text)

                fillDataSet()
                moveFirst()
            End If
        End If
    End Sub

    'Revert button
    Public Sub revert()
        ' If oldPartNum is empty, revert leaves the boxes cleared; otherwise it reloads and shows
        ' that row again, which after Add is the row that was showing before.
        If (editMode Or addMode) Then
            disableControls()
            clear()
            If oldPartNum <> "" Then
                retrieve(oldPartNum)
            End If
            toNormalMode()
        End If
    End Sub

    Public Sub find()
        ' Only the part number box is enabled; the lookup runs from btn_find or from Enter in
        ' txtPartno.
        txtPartno.Enabled = True
        txtPartno.Text = String.Empty
        txtDesc.Text = String.Empty
        btn_find.Visible = True
        toSearchMode()
    End Sub

    Private Sub retrieve(ByVal partnum As String)
        ' Reloads before searching, so rows changed since the last load are found. If nothing
        ' matches, the typed number stays in the box and i stays 0 from the reload.
        fillDataSet()

        trace(partnum)

        txtPartno.Enabled = False
        btn_find.Visible = False
        toNormalMode()
    End Sub

    Private Sub ts_new_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ts_new.Click
        add()
    End Sub

    Private Sub ts_edit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ts_edit.Click
        edit()
    End Sub

    Private Sub ts_delete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ts_delete.Click
        delete()
    End Sub

    Private Sub ts_find_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ts_find.Click
        find()
    End Sub

    Private Sub ts_save_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ts_save.Click
        save()
    End Sub

    Private Sub ts_revert_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ts_revert.Click
        revert()
    End Sub

    Private Sub btn_find_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_find.Click
        oldPartNum = txtPartno.Text
        retrieve(oldPartNum)
    End Sub

    Private Sub txtPartno_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtPartno.KeyUp
        ' Enter triggers a lookup only while a search is active, which is when btn_find is
        ' visible.
        If e.KeyCode = Keys.Return AndAlso btn_find.Visible Then
            oldPartNum = txtPartno.Text
            retrieve(oldPartNum)
        End If
    End Sub

    Private Sub ts_close_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Close()
    End Sub

    ''' <summary>
    ''' fillDataSet must run before moveFirst, because moveFirst reads Tables(0) and limit.
    ''' </summary>
    Private Sub partsForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.MdiParent = mainForm
        Control.CheckForIllegalCrossThreadCalls = False

        Me.Top = 0
        Me.Left = 0

        fillDataSet()
        disableControls()
        moveFirst()
        addMode = 0
        editMode = 0
        btn_find.Visible = False
    End Sub

End Class
