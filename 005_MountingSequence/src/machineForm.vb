' Keeps a copy of the KMACHINE rows, ordered by KMCHCODE, in a DataSet and shows one row at a time
' in the form's controls, with field i as the cursor and limit as the last valid index. The
' navigation methods move the cursor and copy that row into the controls. add and edit set the
' mode flags and toolbar state, and save passes the control values to a Machine object, then
' reloads and re-finds the saved code. find puts the code box into a search state, and retrieve
' leaves it by reloading and tracing the typed code. Every save, delete, revert or search reloads
' the whole table through fillDataSet, which resets the cursor to 0 before trace moves it.
Imports System.Data.SqlClient

Public Class machineForm

    Private cnstr = mainForm.cnstr
    Private conn As New SqlConnection(cnstr)
    Private myQuery As String = String.Empty
    Private myCommand As SqlCommand
    Private adapter As New SqlDataAdapter
    Private ds As New DataSet("Machines")
    ''' <summary>
    ''' Cursor into ds.Tables(0), kept between 0 and limit by the move methods.
    ''' </summary>
    Private i As Integer
    ''' <summary>
    ''' Rows.Count - 1, so 5 rows give 4. The value -1 means nothing was loaded, and every
    ''' navigation method tests limit &gt; -1 before indexing a row.
    ''' </summary>
    Private limit As Integer
    ''' <summary>
    ''' Code of the row last shown or being edited. revert reloads it, and an empty value means
    ''' there is nothing to restore.
    ''' </summary>
    Private oldMchCode As String = String.Empty

    ''' <summary>
    ''' Hold 0 or 1. save and revert test them with Or, where any nonzero result counts as True.
    ''' </summary>
    Private addMode, editMode As Integer

    Private Sub machineForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Me.MdiParent = mainForm
        Control.CheckForIllegalCrossThreadCalls = False
        Me.Top = 0
        Me.Left = 0

        ' The data is loaded before moveFirst reads ds, and the plants are loaded before any plant
        ' value is assigned to cmbPlant.SelectedItem.
        fillDataSet()
        getplants()
        disableControls()

        moveFirst()

        addMode = 0
        editMode = 0
        ' The search button is shown only while find is active.
        btn_find.Visible = False

    End Sub

    Private Sub enableControls()

        txtMchCode.Enabled = True
        txtMchName.Enabled = True
        txtMchModel.Enabled = True
        cmbPlant.Enabled = True
        txtLine.Enabled = True
        cbActive.Enabled = True

    End Sub

    Private Sub disableControls()

        txtMchCode.Enabled = False
        txtMchName.Enabled = False
        txtMchModel.Enabled = False
        cmbPlant.Enabled = False
        txtLine.Enabled = False
        cbActive.Enabled = False

    End Sub

    Private Sub clear()

        txtMchCode.Text = String.Empty
        txtMchName.Text = String.Empty
        txtMchModel.Text = String.Empty
        txtLine.Text = String.Empty
        cbActive.Checked = False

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

    Public Sub toEditMode()

        ts_new.Enabled = False
        ts_edit.Enabled = False
        ts_delete.Enabled = False
        ts_find.Enabled = False
        ts_revert.Enabled = True
        ts_save.Enabled = True
        enableControls()

    End Sub

    ''' <summary>
    ''' Gives the same toolbar and control state as toEditMode. Adding and editing differ only in
    ''' the addMode and editMode flags.
    ''' </summary>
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
    ''' Leaves only Find enabled and does not touch the field controls. find enables the code box
    ''' itself.
    ''' </summary>
    Public Sub toSearchMode()

        ts_new.Enabled = False
        ts_edit.Enabled = False
        ts_delete.Enabled = False
        ts_find.Enabled = True
        ts_revert.Enabled = False
        ts_save.Enabled = False

    End Sub

    ''' <summary>
    ''' Refills the shared ds from the database and resets the cursor. On failure it shows the
    ''' error, keeps a table at index 0 so later ds.Tables(0) lookups still work, and sets limit to
    ''' -1 so navigation does nothing.
    ''' </summary>
    Private Sub fillDataSet()

        Dim conn As New SqlClient.SqlConnection(cnstr)

        myQuery = "SELECT * FROM KMACHINE ORDER BY KMCHCODE"
        myCommand = New SqlCommand(myQuery, conn)

        Try
            conn.Open()
            adapter.SelectCommand = myCommand
            ds.Clear()
            adapter.Fill(ds)
            i = 0
            limit = ds.Tables(0).Rows.Count - 1
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            ds.Clear()
            ' Adds an empty table only when the failed fill created none.
            If ds.Tables.Count = 0 Then ds.Tables.Add(SqlDataAdapter.DefaultSourceTableName)
            i = 0
            limit = -1
        Finally
            conn.Close()
            conn.Dispose()
        End Try

    End Sub

    ''' <summary>
    ''' Linear search for a matching KMCHCODE. On a match it fills the controls and moves i to that
    ''' row. With no match, the controls and i stay unchanged. It does not set oldMchCode, so
    ''' callers do that.
    ''' </summary>
    Private Sub trace(ByVal code As String)
        Dim a As Integer = 0
        For a = 0 To ds.Tables(0).Rows.Count - 1
            If ds.Tables(0).Rows(a)("KMCHCODE") = code Then

                txtMchCode.Text = ds.Tables(0).Rows(a)("KMCHCODE")
                txtMchName.Text = ds.Tables(0).Rows(a)("KMCHNAME")
                txtMchModel.Text = ds.Tables(0).Rows(a)("KMCHMODEL")

                ' Only a KACTIVE value of 1 checks the box; any other value clears it.
                If ds.Tables(0).Rows(a)("KACTIVE") = 1 Then
                    cbActive.Checked = True
                Else
                    cbActive.Checked = False
                End If

                cmbPlant.SelectedItem = ds.Tables(0).Rows(a)("KMCHPLANT")

                txtLine.Text = ds.Tables(0).Rows(a)("KMCHLINE")

                i = a

                Exit For
            End If
        Next

    End Sub

    Public Sub moveFirst()

        ' And does not short-circuit here, so both tests run. After fillDataSet the two conditions
        ' always agree.
        If ds.Tables(0).Rows.Count <> 0 And limit > -1 Then
            i = 0
            txtMchCode.Text = ds.Tables(0).Rows(i)("KMCHCODE")

            oldMchCode = ds.Tables(0).Rows(i)("KMCHCODE")
            txtMchName.Text = ds.Tables(0).Rows(i)("KMCHNAME")
            txtMchModel.Text = ds.Tables(0).Rows(i)("KMCHMODEL")
            cmbPlant.SelectedItem = ds.Tables(0).Rows(i)("KMCHPLANT")

            txtLine.Text = ds.Tables(0).Rows(i)("KMCHLINE")

            If ds.Tables(0).Rows(i)("KACTIVE") = 1 Then
                cbActive.Checked = True
            Else
                cbActive.Checked = False
            End If
        Else
            clear()
        End If

    End Sub

    Public Sub moveNext()

        ' At the last row (i = limit) nothing changes, so pressing Next there does nothing.
        If i < limit And limit > -1 Then
            i = i + 1
            txtMchCode.Text = ds.Tables(0).Rows(i)("KMCHCODE")

            oldMchCode = ds.Tables(0).Rows(i)("KMCHCODE")
            txtMchName.Text = ds.Tables(0).Rows(i)("KMCHNAME")
            txtMchModel.Text = ds.Tables(0).Rows(i)("KMCHMODEL")
            cmbPlant.SelectedItem = ds.Tables(0).Rows(i)("KMCHPLANT")

            txtLine.Text = ds.Tables(0).Rows(i)("KMCHLINE")

            If ds.Tables(0).Rows(i)("KACTIVE") = 1 Then
                cbActive.Checked = True
            Else
                cbActive.Checked = False
            End If
        End If

    End Sub

    Public Sub movePrevious()

        ' At row 0 the call does nothing.
        If i <> 0 And limit > -1 Then
            i = i - 1
            txtMchCode.Text = ds.Tables(0).Rows(i)("KMCHCODE")

            oldMchCode = ds.Tables(0).Rows(i)("KMCHCODE")
            txtMchName.Text = ds.Tables(0).Rows(i)("KMCHNAME")
            txtMchModel.Text = ds.Tables(0).Rows(i)("KMCHMODEL")
            cmbPlant.SelectedItem = ds.Tables(0).Rows(i)("KMCHPLANT")

            txtLine.Text = ds.Tables(0).Rows(i)("KMCHLINE")

            If ds.Tables(0).Rows(i)("KACTIVE") = 1 Then
                cbActive.Checked = True
            Else
                cbActive.Checked = False
            End If
        End If

    End Sub

    Public Sub moveLast()

        ' Jumps straight to index limit. It clears the controls when nothing was loaded.
        If limit > -1 Then
            i = limit
            txtMchCode.Text = ds.Tables(0).Rows(i)("KMCHCODE")

            oldMchCode = ds.Tables(0).Rows(i)("KMCHCODE")
            txtMchName.Text = ds.Tables(0).Rows(i)("KMCHNAME")
            txtMchModel.Text = ds.Tables(0).Rows(i)("KMCHMODEL")
            cmbPlant.SelectedItem = ds.Tables(0).Rows(i)("KMCHPLANT")

            txtLine.Text = ds.Tables(0).Rows(i)("KMCHLINE")

            If ds.Tables(0).Rows(i)("KACTIVE") = 1 Then
                cbActive.Checked = True
            Else
                cbActive.Checked = False
            End If
        Else
            clear()
        End If

    End Sub

    ''' <summary>
    ''' Clears the fields but leaves oldMchCode alone, so revert can bring back the row that was
    ''' shown before.
    ''' </summary>
    Public Sub add()

        clear()
        addMode = 1
        editMode = 0

        toAddMode()

    End Sub

    ''' <summary>
    ''' Records the code before editing so revert can reload the unedited row.
    ''' </summary>
    Public Sub edit()
        oldMchCode = txtMchCode.Text
        editMode = 1
        addMode = 0

        toEditMode()
    End Sub

    Public Sub save()

        Dim mch As New Machine

        ' Does nothing unless add or edit set a flag first.
        If addMode Or editMode Then
            mch.code = txtMchCode.Text
            mch.name = txtMchName.Text
            mch.model = txtMchModel.Text
            mch.plant = cmbPlant.SelectedItem
            mch.line = txtLine.Text
            mch.active = cbActive.Checked

            ' add and edit each reset the other flag, so at most one branch applies.
            If addMode Then
                mch.add()
            ElseIf editMode Then
                mch.update()
            End If

            ' Reloads so the saved row appears in ds. trace then moves the cursor back to it. If
            ' the code is not in the reloaded rows, the typed values stay shown and i stays 0.
            fillDataSet()

            If ds.Tables(0).Rows.Count <> 0 Then

                oldMchCode = txtMchCode.Text
                trace(oldMchCode)

            End If

            disableControls()

            addMode = 0
            editMode = 0

            toNormalMode()
        End If

    End Sub

    ''' <summary>
    ''' Needs a code in the box and a Yes answer. After reloading it shows the first row, or empty
    ''' fields if none remain.
    ''' </summary>
    Public Sub delete()

        If txtMchCode.Text <> "" Then
            If MessageBox.Show("Are you sure you want to delete?", "Delete Machine", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                Dim m As New Machine
                m.code = txtMchCode.Text
                m.delete()
                fillDataSet()
                moveFirst()
            End If
        End If

    End Sub

    ''' <summary>
    ''' Clears the fields, then reloads and re-traces oldMchCode. When that code is empty, the
    ''' fields stay cleared.
    ''' </summary>
    Public Sub revert()

        If editMode Or addMode Then

            disableControls()
            clear()

            If oldMchCode <> "" Then
                retrieve(oldMchCode)
            End If

            toNormalMode()

        End If

    End Sub

    ''' <summary>
    ''' Clears code, name and line (not model) and hides the active box. The search state ends only
    ''' through retrieve.
    ''' </summary>
    Public Sub find()
        txtMchCode.Enabled = True
        txtMchCode.Text = String.Empty
        txtMchName.Text = String.Empty
        txtLine.Text = String.Empty
        cbActive.Visible = False
        btn_find.Visible = True
        toSearchMode()
    End Sub

    ''' <summary>
    ''' Fills the plant combo from the list returned by User.getPlants. The local i hides the cursor
    ''' field, so the cursor is not affected.
    ''' </summary>
    Private Sub getplants()

        Dim u As New User
        Dim i As Integer = 0
        Dim list As New List(Of String)

        cmbPlant.Items.Clear()
        list = u.getPlants()

        While i < list.Count
            cmbPlant.Items.Add(list(i))
            i = i + 1
        End While

    End Sub

    ''' <summary>
    ''' Also closes the search state: it disables the code box, shows the active box again, hides
    ''' the find button and restores the normal toolbar. revert uses it as well.
    ''' </summary>
    Private Sub retrieve(ByVal code As String)
        fillDataSet()
        trace(code)
        txtMchCode.Enabled = False
        cbActive.Visible = True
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

        oldMchCode = txtMchCode.Text
        retrieve(oldMchCode)

    End Sub

    ''' <summary>
    ''' Enter works as Find only while btn_find is visible, meaning only during a search.
    ''' </summary>
    Private Sub txtMchCode_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtMchCode.KeyUp

        If e.KeyCode = Windows.Forms.Keys.Enter AndAlso btn_find.Visible Then
            oldMchCode = txtMchCode.Text
            retrieve(oldMchCode)
        End If

    End Sub

    Private Sub ts_close_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Me.Close()

    End Sub

End Class
