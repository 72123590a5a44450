' Shows the plant codes from the PLANTS table in a grid and a single text box, with toolbar
' buttons to browse, add, edit and delete. On load the form reads the whole table into a DataSet
' and copies its rows into the grid in the same order, so one index addresses both. The field i
' holds the current row and limit holds the last row index (-1 when the table is empty), and every
' move method reads them. New and Edit set a mode flag that tells Save which Plant call to make,
' and after each write the form reloads the DataSet and the grid before it moves, because the move
' methods read both.
Imports System.Data.SqlClient

Public Class PlantMaintenanceForm
    ''' <summary>
    ''' Connection string is taken from mainForm once, when this form is created.
    ''' </summary>
    Dim cnstr = mainForm.cnstr
    Dim ds As New DataSet("Plant")
    Dim adapter As New SqlDataAdapter
    Dim myQuery As String
    Dim myCommand As SqlCommand
    ''' <summary>
    ''' i is the current row in ds.Tables(0) and in the grid, and limit is the index of the last
    ''' row; for example, 5 rows give a limit of 4.
    ''' </summary>
    Dim i, j, limit As Integer
    Dim selectedRow As Integer
    Dim selectedIndex As Integer
    Dim selectedColumn As Integer
    ''' <summary>
    ''' Holds the plant code that was shown when Edit was clicked, and is passed to
    ''' UpdateRecordPlant as the code before editing.
    ''' </summary>
    Dim oldPlant As String = String.Empty
    Dim Plant As New Plant
    ''' <summary>
    ''' The mode flags are 0 or 1, and Save tests them as Booleans, so any nonzero value counts as
    ''' set.
    ''' </summary>
    Dim addmode As Integer
    Dim editmode As Integer
    Dim filtermode As Integer
    Dim connection As Connection

    Private Sub PlantMaintenanceForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Me.MdiParent = mainForm

        txtplant.Enabled = False

        disableControls()
        toNormalMode()

        addmode = 0
        editmode = 0
        selectedRow = -1
        selectedColumn = -1


        initializedDG()
        fillDataSet()
        fillDataGridView()
        moveFirst()
    End Sub

    Private Sub enableControls()
        txtplant.Enabled = True
    End Sub

    Private Sub disableControls()
        txtplant.Enabled = False
    End Sub

    Private Sub clear()
        txtplant.Text = String.Empty
    End Sub

    Private Sub toNormalMode()
        ts_first.Enabled = True
        ts_prev.Enabled = True
        ts_next.Enabled = True
        ts_last.Enabled = True
        ts_new.Enabled = True
        ts_edit.Enabled = True
        ts_delete.Enabled = True
        ts_revert.Enabled = False
        ts_save.Enabled = False
        dg.Enabled = True

        disableControls()

    End Sub

    Public Sub toEditMode()
        ts_first.Enabled = False
        ts_prev.Enabled = False
        ts_next.Enabled = False
        ts_last.Enabled = False
        ts_new.Enabled = False
        ts_edit.Enabled = False
        ts_delete.Enabled = False
        ts_revert.Enabled = True
        ts_save.Enabled = True
        dg.Enabled = False

        enableControls()
    End Sub

    Public Sub toAddMode()
        ts_first.Enabled = False
        ts_prev.Enabled = False
        ts_next.Enabled = False
        ts_last.Enabled = False
        ts_new.Enabled = False
        ts_edit.Enabled = False
        ts_delete.Enabled = False
        ts_revert.Enabled = True
        ts_save.Enabled = True
        dg.Enabled = False

        enableControls()
    End Sub
    ''' <summary>
    ''' Builds two read-only text columns; Programmatic sort mode stops header clicks from
    ''' reordering rows, which keeps grid indexes matching the DataSet indexes used for navigation.
    ''' </summary>
    Private Sub initializedDG()

        Dim col0 As New DataGridViewTextBoxColumn
        Dim col1 As New DataGridViewTextBoxColumn

        col0.HeaderText = "PlantCode"
        col1.HeaderText = "Created Date"

        dg.Columns.Add(col0)
        dg.Columns.Add(col1)

        dg.Columns(0).Width = 150
        dg.Columns(1).Width = 150
        dg.Columns(0).ReadOnly = True
        dg.Columns(1).ReadOnly = True

        dg.Columns(0).SortMode = DataGridViewColumnSortMode.Programmatic
        dg.Columns(1).SortMode = DataGridViewColumnSortMode.Programmatic

    End Sub

    ''' <summary>
    ''' Reloads the table and then resets i to 0 and limit to the row count minus one.
    ''' </summary>
    Private Sub fillDataSet()
        Dim con As New SqlConnection(cnstr)
        myQuery = "SELECT plantCode, createddate FROM PLANTS"
        myCommand = New SqlCommand(myQuery, con)

        Try
            con.Open()
            adapter.SelectCommand = myCommand
            ' Clearing before Fill keeps rows from piling up across repeated reloads.
            ds.Clear()
            adapter.Fill(ds)
            i = 0
            limit = ds.Tables(0).Rows.Count - 1

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            ' After a failure this makes sure Tables(0) exists, so later code that indexes it does
            ' not throw; with no rows, limit becomes -1.
            If ds.Tables.Count = 0 Then ds.Tables.Add("Table")
            i = 0
            limit = ds.Tables(0).Rows.Count - 1
        Finally
            ' Runs on success and on failure, so the connection is closed either way.
            con.Close()
            con.Dispose()
        End Try
    End Sub

    Private Sub fillDataGridView()
        ' This local i hides the field i, so refilling the grid leaves the current position
        ' unchanged.
        Dim i As Integer = 0
        dg.Rows.Clear()
        For i = 0 To ds.Tables(0).Rows.Count - 1
            ' The grid was just cleared, so the row added here has index i and the cells below
            ' fill that row.
            dg.Rows.Add()
            dg.Rows(i).Cells(0).Value = ds.Tables(0).Rows(i)("plantCode")
            dg.Rows(i).Cells(1).Value = ds.Tables(0).Rows(i)("createddate")
        Next
    End Sub
    Public Sub moveFirst()

        ' The shown position is one-based: i = 0 and limit = 4 display "1" and "of 5".
        If ds.Tables(0).Rows.Count <> 0 And limit > -1 Then
            i = 0
            BindingNavigatorPositionItem.Text = i + 1
            BindingNavigatorCountItem.Text = "of " & limit + 1
            txtplant.Text = ds.Tables(0).Rows(i)("plantCode")
            dg.SelectionMode = DataGridViewSelectionMode.FullRowSelect
            dg.ClearSelection()
            dg.Rows(i).Selected = True
        Else
            clear()
        End If

    End Sub
    Public Sub moveNext()
        ' Stops at the last row; with limit 4 and i already 4, nothing changes.
        If i < limit And limit > -1 Then
            i = i + 1
            BindingNavigatorPositionItem.Text = i + 1
            BindingNavigatorCountItem.Text = "of " & limit + 1
            txtplant.Text = ds.Tables(0).Rows(i)("plantCode")
            dg.SelectionMode = DataGridViewSelectionMode.FullRowSelect
            dg.ClearSelection()
            dg.Rows(i).Selected = True
        End If

    End Sub

    Public Sub movePrevious()
        ' Stops at row 0; with an empty table, limit -1 also blocks the move.
        If i <> 0 And limit > -1 Then
            i = i - 1
            BindingNavigatorPositionItem.Text = i + 1
            BindingNavigatorCountItem.Text = "of " & limit + 1
            txtplant.Text = ds.Tables(0).Rows(i)("plantCode")
            dg.SelectionMode = DataGridViewSelectionMode.FullRowSelect
            dg.ClearSelection()
            dg.Rows(i).Selected = True
        End If

    End Sub

    Public Sub moveLast()
        If limit > -1 Then
            i = limit
            BindingNavigatorPositionItem.Text = i + 1
            BindingNavigatorCountItem.Text = "of " & limit + 1
            txtplant.Text = ds.Tables(0).Rows(i)("plantCode")
            dg.SelectionMode = DataGridViewSelectionMode.FullRowSelect
            dg.ClearSelection()
            dg.Rows(i).Selected = True
        Else
            clear()
        End If
    End Sub

    ''' <summary>
    ''' Shows row i again without moving, which restores the text box from the stored data.
    ''' </summary>
    Public Sub moveActual()

        If limit > -1 Then
            BindingNavigatorPositionItem.Text = i + 1
            BindingNavigatorCountItem.Text = "of " & limit + 1
            txtplant.Text = ds.Tables(0).Rows(i)("plantCode")
            dg.SelectionMode = DataGridViewSelectionMode.FullRowSelect
            dg.ClearSelection()
            dg.Rows(i).Selected = True
        Else
            clear()
        End If

    End Sub
    ''' <summary>
    ''' Scans the rows in order and stops at the first match; if no code matches, i and the display
    ''' stay as they were.
    ''' </summary>
    Public Sub findLocation(ByVal plantCode As String)

        Dim cntr As Integer

        For cntr = 0 To ds.Tables(0).Rows.Count - 1
            If plantCode = ds.Tables(0).Rows(cntr)("plantCode") Then
                i = cntr
                moveActual()
                Exit For
            End If
        Next cntr

    End Sub

    Private Sub dg_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dg.CellClick

        Try
            ' A header click gives RowIndex -1, so Rows(-1) throws, and the empty Catch makes such
            ' clicks do nothing.
            findLocation(dg.Rows(e.RowIndex).Cells(0).Value)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub ts_new_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ts_new.Click
        addmode = 1
        editmode = 0
        ' Empties the text box so Save works on the newly typed code.
        clear()
        toAddMode()
    End Sub

    Private Sub ts_delete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ts_delete.Click
        ' Only Yes deletes; No and Cancel both leave the record.
        Dim ans As Integer = MsgBox("Are you sure you want to delete plant: " & txtplant.Text & "?", MsgBoxStyle.YesNoCancel)

        If ans = MsgBoxResult.Yes Then
            Plant.deleteRecordPlant(txtplant.Text)
            disableControls()
            ' After a delete the old index may point past the end, so the form reloads and goes to
            ' the first row.
            fillDataSet()
            fillDataGridView()
            moveFirst()
        End If
    End Sub

    Private Sub ts_save_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ts_save.Click

        ' An empty text box blocks both adding and editing.
        If txtplant.Text <> String.Empty Then

            Plant.plantCode = txtplant.Text
            ' The created date is set to the current time on both add and edit.
            Plant.createddate = Date.Now

            If addmode Then
                Plant.AddRecordPlant()

                disableControls()
                toNormalMode()

                fillDataSet()
                fillDataGridView()
                ' Goes to the last row of the reloaded data rather than searching for the code
                ' just saved.
                moveLast()
            ElseIf editmode Then
                Plant.UpdateRecordPlant(oldPlant)

                disableControls()
                toNormalMode()

                fillDataSet()
                fillDataGridView()
                ' Edit also ends on the last row, not on the edited record.
                moveLast()
            End If
        Else
            MessageBox.Show("Please input values before saving.", "Add Plant", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            txtplant.Focus()
        End If


    End Sub

    Private Sub ts_edit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ts_edit.Click
        ' Records the code before editing, since the text box can change from here on.
        oldPlant = txtplant.Text
        editmode = 1
        addmode = 0
        enableControls()
        toEditMode()
    End Sub

    Private Sub ts_revert_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ts_revert.Click
        ' Rewrites the text box from row i, discarding any typed text, and then locks the controls
        ' again.
        moveActual()
        disableControls()
        toNormalMode()
    End Sub

    Private Sub ts_first_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ts_first.Click
        moveFirst()
    End Sub

    Private Sub ts_prev_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ts_prev.Click
        movePrevious()
    End Sub

    Private Sub ts_next_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ts_next.Click
        moveNext()
    End Sub

    Private Sub ts_last_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ts_last.Click
        moveLast()
    End Sub
End Class
