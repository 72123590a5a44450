''' <summary>Parts Preparation > Receive / Return, Transactions > PCB Scanning and Check Requests.</summary>
Public Class PartsPrepTests
    ''' <summary>Scans (or types) a value into a text box and presses Enter there, as a scanner does.</summary>
    Private Shared Sub Scan(box As TextBox, value As String)
        box.Text = value
        Invoke(box, "OnKeyUp", New KeyEventArgs(Keys.Enter))
    End Sub

    Private Shared Function Balance(part As String) As Double
        Return CDbl(Scalar("SELECT ISNULL(SUM(KMTQTY), 0) FROM kparts_pp WHERE KMTPARTNO = @p0", part))
    End Function

    ''' <summary>A receive adds its quantity to the part's kparts_pp balance, a return takes it off.</summary>
    Public Shared Sub ReceiveAndReturnChangeTheBalance()
        Exec("INSERT INTO kparts([KPTPARTNUM],[KPTDESCRIPTION]) VALUES (@p0, @p1)", "PP-RCV-1", "Resistor 10k")
        Login("admin", "admin")
        Dim main = MyProject.Forms.mainForm
        main.ReceiveToolStripMenuItem.PerformClick()
        Dim rcv = MyProject.Forms.PPReceiveForm
        Check(rcv.MdiParent Is main, "Receive is not an MDI child of mainForm")
        Same(6, rcv.dg_inventory.ColumnCount, "columns of the receive list")
        Scan(rcv.txtStart, "PP-RCV-1")
        Same("Resistor 10k", rcv.txtPartDesc.Text, "description")
        Scan(rcv.txtStart, "25")
        Scan(rcv.txtStart, "LOT-A")
        Check(rcv.txtInvoiceNum.Enabled, "invoice not asked for")
        Same(0.0, Balance("PP-RCV-1"), "saved before the invoice")
        Scan(rcv.txtInvoiceNum, "INV-9")
        Same(25.0, Balance("PP-RCV-1"), "balance after the receive")
        Same("INV-9", Scalar("SELECT KMTINVOICE FROM kparts_pp WHERE KMTPARTNO = @p0", "PP-RCV-1"), "invoice")

        main.ReturnToolStripMenuItem.PerformClick()
        Dim ret = MyProject.Forms.PPReturnForm
        Check(ret.MdiParent Is main, "Return is not an MDI child of mainForm")
        Scan(ret.txtStart, "LOT-A")
        Scan(ret.txtStart, "PP-RCV-1")
        Scan(ret.txtStart, "4")
        Same(21.0, Balance("PP-RCV-1"), "balance after the return")
        ' The return's list holds the returns only, shown as positive quantities.
        Same(1, ret.dg_inventory.Rows.Count, "rows in the return list")
        Same(4.0, CDbl(ret.dg_inventory.Rows(0).Cells(1).Value), "quantity shown")
        Same("", ret.txtPartNo.Text, "fields not cleared after the return")
    End Sub

    ''' <summary>A return quantity typed with a letter is not saved; the corrected quantity is.</summary>
    Public Shared Sub TypedReturnQuantityMustBeANumber()
        Exec("INSERT INTO kparts([KPTPARTNUM],[KPTDESCRIPTION]) VALUES (@p0, @p1)", "PP-RET-2", "Capacitor 1u")
        Login("admin", "admin")
        MyProject.Forms.mainForm.ReturnToolStripMenuItem.PerformClick()
        Dim ret = MyProject.Forms.PPReturnForm
        Scan(ret.txtStart, "PP-RET-2")
        Scan(ret.txtStart, "LOT-B")
        Scan(ret.txtQuantity, "4O")
        Same(0.0, Balance("PP-RET-2"), "balance after a quantity with a letter")
        Scan(ret.txtQuantity, "4")
        Same(-4.0, Balance("PP-RET-2"), "balance after the corrected quantity")
    End Sub

    ''' <summary>A scan that is no KPARTS part number is taken as the lot, never as the part.</summary>
    Public Shared Sub UnknownPartIsTakenAsLot()
        Login("admin", "admin")
        MyProject.Forms.mainForm.ReceiveToolStripMenuItem.PerformClick()
        Dim rcv = MyProject.Forms.PPReceiveForm
        Scan(rcv.txtStart, "NO-SUCH-PART")
        Same("NO-SUCH-PART", rcv.txtLotNum.Text, "lot")
        Same("", rcv.txtPartNo.Text, "part")
        Check(Dialogs.Seen.Count = 0, "messages shown: " & String.Join(" | ", Dialogs.Seen))
    End Sub

    ''' <summary>A scanned PCB serial is stored in KPCB with the user and the time of its scan.</summary>
    Public Shared Sub ScannedPcbIsStored()
        Login("admin", "admin")
        Dim main = MyProject.Forms.mainForm
        main.PCBScanningToolStripMenuItem.PerformClick()
        Dim f = MyProject.Forms.PCBScanForm
        Check(f.MdiParent Is main, "PCB Scanning is not an MDI child of mainForm")
        Dim before = DateTime.Now.AddMinutes(-1)
        Scan(f.txtStart, "PCB-000123")
        Same("admin", Scalar("SELECT lastupdatedby FROM KPCB WHERE serialno = @p0", "PCB-000123"), "user stored")
        Check(CDate(Scalar("SELECT lastupdate FROM KPCB WHERE serialno = @p0", "PCB-000123")) > before, "time stored")
        Same("", f.txtStart.Text, "scan box not cleared")
        Pump(1100)
        Scan(f.txtStart, "PCB-000124")
        Check(CDate(Scalar("SELECT lastupdate FROM KPCB WHERE serialno = @p0", "PCB-000124")) > CDate(Scalar("SELECT lastupdate FROM KPCB WHERE serialno = @p0", "PCB-000123")), "second scan stamped with the first's time")
    End Sub

    ''' <summary>Check Requests opens requestForm as a child of the main window.</summary>
    Public Shared Sub CheckRequestsOpensAsChild()
        Login("admin", "admin")
        Dim main = MyProject.Forms.mainForm
        main.CheckRequestsToolStripMenuItem.PerformClick()
        Check(MyProject.Forms.requestForm.MdiParent Is main, "requestForm is not an MDI child of mainForm")
    End Sub
End Class
