Imports System.Data
Imports System.Data.SqlClient

Public Class userForm

#Region "DataMembers"
    ''' <summary>
    ''' Connection string is taken from `mainForm`; every query in this form opens its own
    ''' connection built from it.
    ''' </summary>
    Dim cnstr = mainForm.cnstr
    Dim conn As New SqlConnection(cnstr)
    Dim myQuery As String = String.Empty
    Dim myCommand As SqlCommand
    ''' <summary>
    ''' The adapter and DataSet are reused on every reload; `fillDataSet` clears `ds` before filling
    ''' it again.
    ''' </summary>
    Dim adapter As New SqlDataAdapter
    Dim ds As New DataSet("Users")
    ''' <summary>
    ''' `i` is the index of the row currently shown, and `limit` is the last valid index: row count
    ''' minus one, so -1 when the table is empty or loading failed.
    ''' </summary>
    Dim i, limit As Integer
    ''' <summary>
    ''' Holds the username of the record last shown or saved; `save` uses it as the key when
    ''' editing, and `revert` uses it to reload that record.
    ''' </summary>
    Dim oldUserName As String = String.Empty

    ''' <summary>
    ''' Integer flags used as Booleans (0 or 1); at most one of them is set at a time, by `add` or
    ''' `edit`, and both are reset after a successful save.
    ''' </summary>
    Dim addMode, editMode As Integer
#End Region

#Region "Load"
    Private Sub users_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.MdiParent = mainForm
        CheckForIllegalCrossThreadCalls = False
        Me.Top = 0
        Me.Left = 0
        ' The plant and account combos are filled before `moveFirst` so the first row's values can
        ' be matched against their items when assigned to `SelectedItem`.
        fillDataSet()
        getplants()
        getAccounts()
        disableControls()
        moveFirst()
        addMode = 0
        editMode = 0
        btn_find.Visible = False
    End Sub
#End Region

#Region "Tool Functions"
    Private Sub enableControls()
        txtUsername.Enabled = True
        txtPassword.Enabled = True
        txtPassword2.Enabled = True
        cmbPlant.Enabled = True
        cmbAccount.Enabled = True
        cmb_userType.Enabled = True
        cbActive.Enabled = True
    End Sub

    Private Sub disableControls()
        txtUsername.Enabled = False
        txtPassword.Enabled = False
        txtPassword2.Enabled = False
        cmbPlant.Enabled = False
        cmbAccount.Enabled = False
        cmb_userType.Enabled = False
        cbActive.Enabled = False
    End Sub

    ''' <summary>
    ''' Resets only the username, passwords, user type and active flag; the plant and account
    ''' selections keep whatever they held.
    ''' </summary>
    Private Sub clear()
        txtUsername.Text = String.Empty
        txtPassword.Text = String.Empty
        txtPassword2.Text = String.Empty
        cmb_userType.SelectedIndex = 0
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
    ''' Leaves only Find enabled; controls stay as `find` set them until `retrieve` returns the form
    ''' to normal mode.
    ''' </summary>
    Public Sub toSearchMode()
        ts_new.Enabled = False
        ts_edit.Enabled = False
        ts_delete.Enabled = False
        ts_find.Enabled = True
        ts_revert.Enabled = False
        ts_save.Enabled = False
    End Sub
#End Region

#Region "Data Navigation"

    ''' <summary>
    ''' Reloads the whole Users table sorted by username and resets the position to the first row,
    ''' so callers must reposition afterwards.
    ''' </summary>
    Private Sub fillDataSet()
        Dim localConn As New SqlConnection(cnstr)
        myQuery = "SELECT * FROM Users ORDER BY username"
        myCommand = New SqlCommand(myQuery, localConn)
        Try
            localConn.Open()
            adapter.SelectCommand = myCommand
            ds.Clear()
            adapter.Fill(ds)
            i = 0
            limit = ds.Tables(0).Rows.Count - 1
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            ' On failure an empty default table is added if none exists, so later `ds.Tables(0)`
            ' accesses still find a table, and `limit = -1` blocks navigation.
            If ds.Tables.Count = 0 Then ds.Tables.Add(SqlDataAdapter.DefaultSourceTableName)
            limit = -1
        Finally
            localConn.Close()
            localConn.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Linear scan for an exact username match. On a hit it fills the controls and moves the form's
    ''' index `Me.i` to that row, so next and previous continue from there. With no match, nothing
    ''' changes. It does not set `oldUserName`; callers do that.
    ''' </summary>
    Private Sub trace(ByVal username As String)
        Dim i, j As Integer
        i = 0 : j = ds.Tables(0).Rows.Count - 1
        While i <= j
            If ds.Tables(0).Rows(i)("username") = username Then
                txtUsername.Text = ds.Tables(0).Rows(i)("username")
                txtPassword.Text = ds.Tables(0).Rows(i)("password")
                txtPassword2.Text = ds.Tables(0).Rows(i)("password")
                cmbPlant.SelectedItem = ds.Tables(0).Rows(i)("plant")
                cmbAccount.SelectedItem = ds.Tables(0).Rows(i)("account")
                ' `IndexOf` returns -1 when the stored type is not in the list, which leaves the
                ' combo with no selection.
                cmb_userType.SelectedIndex = cmb_userType.Items.IndexOf(ds.Tables(0).Rows(i)("userType"))
                If ds.Tables(0).Rows(i)("active") = 1 Then
                    cbActive.Checked = True
                Else
                    cbActive.Checked = False
                End If
                Me.i = i
                Exit While
            End If
            i += 1
        End While
    End Sub

    Public Sub moveFirst()
        ' Checks the row count as well as `limit`, so an empty table clears the form instead of
        ' reading row 0.
        If limit > -1 AndAlso ds.Tables(0).Rows.Count <> 0 Then
            i = 0
            txtUsername.Text = ds.Tables(0).Rows(i)("username")
            oldUserName = ds.Tables(0).Rows(i)("username")
            txtPassword.Text = ds.Tables(0).Rows(i)("password")
            txtPassword2.Text = ds.Tables(0).Rows(i)("password")
            cmbPlant.SelectedItem = ds.Tables(0).Rows(i)("plant")
            cmbAccount.SelectedItem = ds.Tables(0).Rows(i)("account")
            cmb_userType.SelectedItem = ds.Tables(0).Rows(i)("userType")
            If ds.Tables(0).Rows(i)("active") = 1 Then
                cbActive.Checked = True
            Else
                cbActive.Checked = False
            End If
        Else
            clear()
        End If
    End Sub

    Public Sub moveNext()
        ' With 3 rows, `limit` is 2; at `i = 2` the test fails and the current row stays shown.
        If i < limit And limit > -1 Then
            i += 1
            txtUsername.Text = ds.Tables(0).Rows(i)("username")
            oldUserName = ds.Tables(0).Rows(i)("username")
            txtPassword.Text = ds.Tables(0).Rows(i)("password")
            txtPassword2.Text = ds.Tables(0).Rows(i)("password")
            cmbPlant.SelectedItem = ds.Tables(0).Rows(i)("plant")
            cmbAccount.SelectedItem = ds.Tables(0).Rows(i)("account")
            cmb_userType.SelectedItem = ds.Tables(0).Rows(i)("userType")
            If ds.Tables(0).Rows(i)("active") = 1 Then
                cbActive.Checked = True
            Else
                cbActive.Checked = False
            End If
        End If
    End Sub

    Public Sub movePrevious()
        ' Stops at row 0; the `limit` check keeps an empty or failed load from reading any row.
        If i <> 0 And limit > -1 Then
            i -= 1
            txtUsername.Text = ds.Tables(0).Rows(i)("username")
            oldUserName = ds.Tables(0).Rows(i)("username")
            txtPassword.Text = ds.Tables(0).Rows(i)("password")
            txtPassword2.Text = ds.Tables(0).Rows(i)("password")
            cmbPlant.SelectedItem = ds.Tables(0).Rows(i)("plant")
            cmbAccount.SelectedItem = ds.Tables(0).Rows(i)("account")
            cmb_userType.SelectedItem = ds.Tables(0).Rows(i)("userType")
            If ds.Tables(0).Rows(i)("active") = 1 Then
                cbActive.Checked = True
            Else
                cbActive.Checked = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' Jumps straight to index `limit`; an empty table clears the controls instead.
    ''' </summary>
    Public Sub moveLast()
        If limit > -1 Then
            i = limit
            txtUsername.Text = ds.Tables(0).Rows(i)("username")
            oldUserName = ds.Tables(0).Rows(i)("username")
            txtPassword.Text = ds.Tables(0).Rows(i)("password")
            txtPassword2.Text = ds.Tables(0).Rows(i)("password")
            cmbPlant.SelectedItem = ds.Tables(0).Rows(i)("plant")
            cmbAccount.SelectedItem = ds.Tables(0).Rows(i)("account")
            cmb_userType.SelectedItem = ds.Tables(0).Rows(i)("userType")
            If ds.Tables(0).Rows(i)("active") = 1 Then
                cbActive.Checked = True
            Else
                cbActive.Checked = False
            End If
        Else
            clear()
        End If
    End Sub

#End Region

#Region "New, Delete, Update, Find"

    ''' <summary>
    ''' `oldUserName` is left unchanged here, so a later revert returns to the record that was shown
    ''' before adding.
    ''' </summary>
    Public Sub add()
        clear()
        addMode = 1
        editMode = 0
        toAddMode()
    End Sub

    Public Sub edit()
        ' Captures the name before the user can edit it, so `save` can find the existing row even
        ' if the username text is changed.
        oldUserName = txtUsername.Text
        editMode = 1
        addMode = 0
        toEditMode()
    End Sub

    Public Sub save()
        ' In edit mode the `User` is keyed by the name captured in `edit`; otherwise it uses the
        ' typed name, which is the new user's name.
        Dim myUser As New User(If(editMode, oldUserName, txtUsername.Text))
        If addMode Or editMode Then
            ' On a mismatch nothing is saved and the form stays in add or edit mode so the user
            ' can correct the entry.
            If txtPassword.Text = txtPassword2.Text Then
                If addMode Then
                    myUser.add(txtUsername.Text, txtPassword.Text, cmbPlant.SelectedItem, cmbAccount.SelectedItem, cmb_userType.SelectedItem, cbActive.Checked)
                ElseIf editMode Then
                    myUser.edit(txtUsername.Text, txtPassword.Text, cmbPlant.SelectedItem, cmbAccount.SelectedItem, cmb_userType.SelectedItem, cbActive.Checked)
                End If
                ' After the write, the table is reloaded and `trace` positions `i` on the saved
                ' user, so navigation continues from the saved record.
                fillDataSet()
                If ds.Tables(0).Rows.Count <> 0 Then
                    oldUserName = txtUsername.Text
                    trace(oldUserName)
                End If
                disableControls()
                addMode = 0
                editMode = 0
                toNormalMode()
            Else
                MessageBox.Show("Passwords do not match", "User", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End If
        End If
    End Sub

    Public Sub delete()
        If Not txtUsername.Text = "" Then
            Dim rslt As DialogResult
            rslt = MessageBox.Show("Are you sure you want to delete?", "System User", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            ' The text is checked again after the dialog, and only a Yes answer deletes. After the
            ' delete the table is reloaded and the first row is shown, or the form is cleared if
            ' no rows remain.
            If rslt = DialogResult.Yes And Not txtUsername.Text = "" Then
                Dim myUser As New User(txtUsername.Text)
                myUser.delete(txtUsername.Text)
                fillDataSet()
                moveFirst()
            End If
        End If
    End Sub

    Public Sub revert()
        ' Does nothing outside add or edit mode. Otherwise it discards the typed values and
        ' reloads the record named by `oldUserName`. If that name is empty, the form stays
        ' cleared.
        If editMode Or addMode Then
            disableControls()
            clear()
            If Not oldUserName = "" Then
                retrieve(oldUserName)
            End If
            toNormalMode()
        End If

    End Sub

    ''' <summary>
    ''' Opens only the username box for input and shows the Find button. The active checkbox is
    ''' hidden until `retrieve` restores it.
    ''' </summary>
    Public Sub find()
        txtUsername.Enabled = True
        txtUsername.Text = String.Empty
        txtPassword.Text = String.Empty
        cmb_userType.SelectedIndex = 0
        cbActive.Visible = False
        btn_find.Visible = True
        toSearchMode()
    End Sub

#End Region

#Region "Combos"

    ''' <summary>
    ''' The plant list comes from the `User` object and replaces any existing items, so calling this
    ''' again does not duplicate entries.
    ''' </summary>
    Private Sub getplants()
        Dim myUser As New User, plants As New List(Of String), i As Integer = 0
        cmbPlant.Items.Clear()
        plants = myUser.getPlants()
        While i < plants.Count
            cmbPlant.Items.Add(plants(i))
            i += 1
        End While
    End Sub

    Private Sub getAccounts()
        Dim myUser As New User, accnts As New List(Of String), i As Integer = 0
        cmbAccount.Items.Clear()
        accnts = myUser.getAccounts()
        While i < accnts.Count
            cmbAccount.Items.Add(accnts(i))
            i += 1
        End While
    End Sub

    ''' <summary>
    ''' Reloads from the database before searching, so it finds users added elsewhere. It also
    ''' restores the controls that `find` hid or enabled, and returns the form to normal mode.
    ''' </summary>
    Private Sub retrieve(ByVal username As String)
        fillDataSet()
        trace(username)
        txtUsername.Enabled = False
        cbActive.Visible = True
        btn_find.Visible = False
        toNormalMode()
    End Sub

#End Region

#Region "Tool Strip Event Handlers"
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
#End Region

    ''' <summary>
    ''' Records the typed name as `oldUserName` so a later revert reloads this searched user.
    ''' </summary>
    Private Sub btn_find_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_find.Click
        oldUserName = txtUsername.Text
        retrieve(oldUserName)
    End Sub

    Private Sub txtUsername_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtUsername.KeyUp
        ' Enter triggers a search only while the Find button is visible, which is in search mode;
        ' at other times the key does nothing.
        If e.KeyCode = Keys.Enter AndAlso btn_find.Visible Then
            oldUserName = txtUsername.Text
            retrieve(oldUserName)
        End If
    End Sub

    Private Sub ts_close_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Close()
    End Sub
End Class
