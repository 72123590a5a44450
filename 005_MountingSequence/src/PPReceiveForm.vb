' Receives parts by barcode: every scan goes into txtStart and is sorted into quantity, part
' number or lot, and a part-number scan loads that part's kparts_pp history into the grid. When
' part, description, quantity and lot are filled, the invoice box is enabled. Once the invoice is
' also filled, a PartsPrep record is added, the history is reloaded and the inputs are cleared. ds
' and adapter are shared between the two inventory methods, and fillDataSet_inventory must run
' before fillDataGridView_inventory so the grid shows fresh rows.
Imports System.Data
Imports System.Data.SqlClient
Imports Microsoft.Office.Interop
Imports Microsoft.ReportingServices

Public Class PPReceiveForm

    Dim cnstr = mainForm.cnstr
    Dim conn As New SqlConnection(cnstr)
    Dim myQuery As String = String.Empty
    Dim myCommand As SqlCommand

    Dim adapter As New SqlDataAdapter()
    ''' <summary>
    ''' Filled by fillDataSet_inventory and read through Tables(0) by fillDataGridView_inventory, so
    ''' it always holds the rows of the most recently loaded part.
    ''' </summary>
    Dim ds As New DataSet("Machines")
    Dim i As Integer
    Dim limit As Integer
    Dim oldMchCode As String = String.Empty
    Dim addMode As Integer
    Dim editMode As Integer
    ''' <summary>
    ''' Index returned by Rows.Add. Because the grid is cleared first, it counts 0, 1, 2… and is
    ''' also used as the DataTable row index.
    ''' </summary>
    Dim row As Integer

    Private Sub PPReceiveForm_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        txtStart.Focus()
    End Sub

    Private Sub PPReceiveForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        MdiParent = mainForm
        Form.CheckForIllegalCrossThreadCalls = False

        Top = 0
        Left = 0
        dtNow.Value = DateTime.Now
        txtOperator.Text = loginForm.username

        ' Timer1_Tick keeps dtNow at the current time, and that value is stamped on each saved
        ' record as mDate.
        Timer1.Enabled = True

        txtStart.Focus()
        initializeDG_inventory()
    End Sub

    Private Sub ts_close_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Close()
    End Sub

    ''' <summary>
    ''' Leaves txtOperator and the invoice box's Enabled state untouched. Callers disable the
    ''' invoice box themselves.
    ''' </summary>
    Private Sub clear()
        txtPartNo.Text = String.Empty
        txtPartDesc.Text = String.Empty
        txtQuantity.Text = String.Empty
        txtLotNum.Text = String.Empty
        txtInvoiceNum.Text = String.Empty
        txtStart.Text = String.Empty
    End Sub

    ''' <summary>
    ''' Column order matters: fillDataGridView_inventory writes cells by index 0–5 in this same
    ''' order. Programmatic sort mode stops header clicks from re-sorting, so rows keep the query's
    ''' KMTDATE order.
    ''' </summary>
    Private Sub initializeDG_inventory()
        Dim partNumberColumn As New DataGridViewTextBoxColumn
        Dim quantityColumn As New DataGridViewTextBoxColumn
        Dim lotNumberColumn As New DataGridViewTextBoxColumn
        Dim invoiceColumn As New DataGridViewTextBoxColumn
        Dim dateColumn As New DataGridViewTextBoxColumn
        Dim userColumn As New DataGridViewTextBoxColumn

        partNumberColumn.HeaderText = "Part Number"
        quantityColumn.HeaderText = "Quantity"
        lotNumberColumn.HeaderText = "Lot Number"
        invoiceColumn.HeaderText = "Invoice"
        dateColumn.HeaderText = "Input Date"
        userColumn.HeaderText = "User"

        dg_inventory.Columns.Add(partNumberColumn)
        dg_inventory.Columns.Add(quantityColumn)
        dg_inventory.Columns.Add(lotNumberColumn)
        dg_inventory.Columns.Add(invoiceColumn)
        dg_inventory.Columns.Add(dateColumn)
        dg_inventory.Columns.Add(userColumn)

        dg_inventory.Columns(0).ReadOnly = True
        dg_inventory.Columns(1).ReadOnly = True
        dg_inventory.Columns(2).ReadOnly = True
        dg_inventory.Columns(3).ReadOnly = True
        dg_inventory.Columns(4).ReadOnly = True
        dg_inventory.Columns(5).ReadOnly = True

        dg_inventory.Columns(0).Width = 150
        dg_inventory.Columns(1).Width = 100
        dg_inventory.Columns(2).Width = 120
        dg_inventory.Columns(3).Width = 120
        dg_inventory.Columns(4).Width = 120
        dg_inventory.Columns(5).Width = 120

        dg_inventory.SelectionMode = DataGridViewSelectionMode.FullRowSelect
        dg_inventory.Columns(0).SortMode = DataGridViewColumnSortMode.Programmatic
        dg_inventory.Columns(1).SortMode = DataGridViewColumnSortMode.Programmatic
        dg_inventory.Columns(2).SortMode = DataGridViewColumnSortMode.Programmatic
        dg_inventory.Columns(3).SortMode = DataGridViewColumnSortMode.Programmatic
        dg_inventory.Columns(4).SortMode = DataGridViewColumnSortMode.Programmatic
        dg_inventory.Columns(5).SortMode = DataGridViewColumnSortMode.Programmatic
    End Sub

    ''' <summary>
    ''' Clearing ds before Fill stops one part's rows from piling onto the previous part's. If the
    ''' query fails, the message is shown and ds stays empty, so the grid then shows nothing.
    ''' </summary>
    Private Sub fillDataSet_inventory(partNumber As String)
        Dim con As New SqlConnection(cnstr)
        myQuery = "SELECT * FROM kparts_pp WHERE KMTPARTNO = @partNo ORDER BY KMTDATE"
        myCommand = New SqlCommand(myQuery, con)
        myCommand.Parameters.AddWithValue("@partNo", partNumber)

        Try
            ds.Clear()
            con.Open()
            adapter.SelectCommand = myCommand
            adapter.Fill(ds)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            con.Close()
            con.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Returns with an empty grid when no fill has ever created a table. For example, a part with
    ''' three stored rows yields grid rows 0, 1 and 2, each copied from the table row at the same
    ''' index.
    ''' </summary>
    Private Sub fillDataGridView_inventory()
        Dim i As Integer = 0
        dg_inventory.Rows.Clear()
        If ds.Tables.Count = 0 Then Return

        For i = 0 To ds.Tables(0).Rows.Count - 1
            row = dg_inventory.Rows.Add()
            dg_inventory.Rows(row).Cells(0).Value = ds.Tables(0).Rows(row).Item("KMTPARTNO")
            dg_inventory.Rows(row).Cells(1).Value = ds.Tables(0).Rows(row).Item("KMTQTY")
            dg_inventory.Rows(row).Cells(2).Value = ds.Tables(0).Rows(row).Item("KMTLOT")
            dg_inventory.Rows(row).Cells(3).Value = ds.Tables(0).Rows(row).Item("KMTINVOICE")
            dg_inventory.Rows(row).Cells(4).Value = ds.Tables(0).Rows(row).Item("KMTDATE")
            dg_inventory.Rows(row).Cells(5).Value = ds.Tables(0).Rows(row).Item("KMTOPERATOR")
        Next
    End Sub

    ''' <summary>
    ''' All five inputs must be non-empty before a record can be saved. VB's And evaluates every
    ''' comparison, which is harmless here.
    ''' </summary>
    Private Function isComplete() As Boolean
        If txtPartNo.Text <> String.Empty And txtPartDesc.Text <> String.Empty And txtQuantity.Text <> String.Empty And txtLotNum.Text <> String.Empty And txtInvoiceNum.Text <> String.Empty Then
            Return True
        Else
            Return False
        End If
    End Function

    ''' <summary>
    ''' Same check without the invoice. True means only the invoice is still missing, which is what
    ''' enables the invoice box.
    ''' </summary>
    Private Function isAlmostComplete() As Boolean
        If txtPartNo.Text <> String.Empty And txtPartDesc.Text <> String.Empty And txtQuantity.Text <> String.Empty And txtLotNum.Text <> String.Empty Then
            Return True
        Else
            Return False
        End If
    End Function

    Private Sub LinkLabel1_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)

    End Sub

    Private Sub txtMulQty_LostFocus(sender As Object, e As System.EventArgs)

    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        dtNow.Value = DateTime.Now
    End Sub

    ''' <summary>
    ''' Each Enter treats the current text as one complete scan and routes it to a field.
    ''' </summary>
    Private Sub txtStart_KeyUp(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles txtStart.KeyUp

        If e.KeyCode = Keys.Enter Then
            Dim num As String = String.Empty
            Dim start As String = txtStart.Text

            num = Mid(start, 1, 1)
            ' Order matters here. An all-digit scan always becomes the quantity, even if it would
            ' also pass IsPartNumber. Anything neither numeric nor a part number is taken as
            ' the lot. A later scan of the same kind overwrites the earlier value.
            If IsNumeric(start) Then
                txtQuantity.Text = start
                txtStart.Text = String.Empty
                txtStart.Focus()
            ElseIf mountingForm.IsPartNumber(start) Then
                txtPartNo.Text = start
                txtPartDesc.Text = mountingForm.getDesc(start)
                txtStart.Text = String.Empty
                txtStart.Focus()
                fillDataSet_inventory(txtPartNo.Text)
                fillDataGridView_inventory()
            Else
                txtLotNum.Text = start
                txtStart.Text = String.Empty
                txtStart.Focus()
            End If

            ' Example: scanning a part, then "LOT7", then "25" makes isAlmostComplete true and
            ' moves focus to the invoice box. isComplete can be true here only if invoice text was
            ' left from an earlier incomplete Enter in the invoice box.
            If isComplete() Then
                Dim receive As New PartsPrep
                receive.partNo = txtPartNo.Text
                ' txtQuantity is filled only by scans that passed IsNumeric, so CDbl gets numeric
                ' text.
                receive.quantity = CDbl(txtQuantity.Text)
                receive.lotNumber = txtLotNum.Text
                receive.invoice = txtInvoiceNum.Text
                receive.mDate = dtNow.Value
                receive.mOperator = txtOperator.Text
                receive.add()
                ' Reload runs before clear(), which would otherwise empty txtPartNo first.
                fillDataSet_inventory(txtPartNo.Text)
                fillDataGridView_inventory()
                clear()

                ' The invoice box stays disabled until the next set of scans reaches the
                ' almost-complete state.
                txtInvoiceNum.Enabled = False
                txtStart.Focus()

            ElseIf isAlmostComplete() Then
                txtInvoiceNum.Enabled = True
                txtInvoiceNum.Focus()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Saves the same way as the scan box. If a field is still missing, focus returns to txtStart
    ''' and the invoice text is kept, so the txtStart handler can save once the last scan arrives.
    ''' </summary>
    Private Sub txtInvoiceNum_KeyUp(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles txtInvoiceNum.KeyUp
        If e.KeyCode = Keys.Enter Then
            If isComplete() Then
                Dim receive As New PartsPrep
                receive.partNo = txtPartNo.Text
                receive.quantity = CDbl(txtQuantity.Text)
                receive.lotNumber = txtLotNum.Text
                receive.invoice = txtInvoiceNum.Text
                receive.mDate = dtNow.Value
                receive.mOperator = txtOperator.Text
                receive.add()
                fillDataSet_inventory(txtPartNo.Text)
                fillDataGridView_inventory()
                clear()

                txtInvoiceNum.Enabled = False
                txtStart.Focus()
            Else
                txtStart.Focus()
            End If

        End If
    End Sub
End Class
