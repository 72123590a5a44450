''' <summary>Inventory, logs, DID inquiries, parts stock and Reset Inventory, opened from mainForm's menus.</summary>
Public Class InventoryTests
    Private Shared ReadOnly Property Main As mainForm
        Get
            Return MyProject.Forms.mainForm
        End Get
    End Property

    Private Shared Sub Reel(serial As String, pn As String, status As String, qty As Integer, family As String)
        Exec("INSERT INTO PartsRecords (SerialNum,JalvivexPN,SolvimexPN,SupplierPN,Description,LotNo,Qty,Status,MFGDate,RCVDate,PrintedDate,PrintedBy," &
             "Remarks,ModelCode,MakerCode,Family,ThawDate) VALUES (@p0,@p1,@p1,'SUP','REEL','LOT1',@p3,@p2,GETDATE(),GETDATE(),GETDATE(),'admin','','','MK',@p4,GETDATE())",
             serial, pn, status, qty, family)
    End Sub

    ''' <summary>The values of one column of a grid, joined by "|" (the new-row line left out).</summary>
    Private Shared Function Column(dg As DataGridView, c As Integer) As String
        Return String.Join("|", dg.Rows.Cast(Of DataGridViewRow).Where(Function(r) Not r.IsNewRow).Select(Function(r) Convert.ToString(r.Cells(c).Value)))
    End Function

    Private Shared Function FindRow(dg As DataGridView, first As String) As DataGridViewRow
        Return dg.Rows.Cast(Of DataGridViewRow).FirstOrDefault(Function(r) Convert.ToString(r.Cells(0).Value) = first)
    End Function

    ''' <summary>Raises a control's event the way a user's click or key does (its protected On... method).</summary>
    Private Shared Sub Raise(target As Control, method As String, e As EventArgs)
        Invoke(target, method, e)
        Pump()
    End Sub

    ''' <summary>Two Mobile reels of a part show in its Received and Mounted totals, not under Enterprise; Close shuts each screen.</summary>
    Public Shared Sub MobileTotalsShowTheFamilysReels()
        Login("admin", "admin")
        Reel("INVM-1", "INV-PN-M", "WHS", 100, "Mobile")
        Reel("INVM-2", "INV-PN-M", "SMT", 30, "Mobile")
        Main.PartNumberToolStripMenuItem.PerformClick() : Pump()
        Dim mobile = MyProject.Forms.PPInventoryForm
        Dim row = FindRow(mobile.dg_inventory, "INV-PN-M")
        Check(row IsNot Nothing, "part missing from Inventory Mobile")
        Same("100|0|30", String.Join("|", Enumerable.Range(1, 3).Select(Function(c) Convert.ToString(row.Cells(c).Value))), "Received|Issued|Mounted")
        Main.PartnumberToolStripMenuItem1.PerformClick() : Pump()
        Dim enterprise = MyProject.Forms.PPInventoryForm2
        Check(FindRow(enterprise.dg_inventory, "INV-PN-M") Is Nothing, "Mobile part listed under Enterprise")
        Main.tsClose.PerformClick() : Pump()
        Check(enterprise.IsDisposed, "Close left Inventory Enterprise open")
        Main.tsClose.PerformClick() : Pump()
        Check(mobile.IsDisposed, "Close left Inventory Mobile open")
    End Sub

    ''' <summary>Clicking an Enterprise part's Mounted total lists its mounted reel only.</summary>
    Public Shared Sub EnterpriseDrillDownListsTheClickedStatusOnly()
        Login("admin", "admin")
        Reel("INVE-1", "INV-PN-E", "WHS", 100, "Enterprise")
        Reel("INVE-2", "INV-PN-E", "SMT", 30, "Enterprise")
        Main.PartnumberToolStripMenuItem1.PerformClick() : Pump()
        Dim f = MyProject.Forms.PPInventoryForm2
        Raise(f.dg_inventory, "OnCellContentClick", New DataGridViewCellEventArgs(3, FindRow(f.dg_inventory, "INV-PN-E").Index))
        Same("INVE-2", Column(f.dg_inventory, 0), "reels under Mounted")
        Main.tsClose.PerformClick() : Pump()
    End Sub

    ''' <summary>In a Mobile part's reel list, Enter lists only the reels whose serial holds the typed text.</summary>
    Public Shared Sub DrillDownSearchFiltersBySerial()
        Login("admin", "admin")
        Reel("INVF-1", "INV-PN-F", "WHS", 10, "Mobile")
        Reel("INVF-2", "INV-PN-F", "WHS", 20, "Mobile")
        Main.PartNumberToolStripMenuItem.PerformClick() : Pump()
        Dim f = MyProject.Forms.PPInventoryForm
        Raise(f.dg_inventory, "OnCellContentClick", New DataGridViewCellEventArgs(1, FindRow(f.dg_inventory, "INV-PN-F").Index))
        f.txtSearch.Text = "F-2"
        Raise(f.txtSearch, "OnKeyPress", New KeyPressEventArgs(ControlChars.Cr))
        Same("INVF-2", Column(f.dg_inventory, 0), "reels found by serial")
        Main.tsClose.PerformClick() : Pump()
    End Sub

    ''' <summary>Serial Only lists a Mobile reel found by its serial.</summary>
    Public Shared Sub SerialOnlyFindsAReel()
        Login("admin", "admin")
        Reel("INVS-1", "INV-PN-S", "PDN", 40, "Mobile")
        Main.SerialOnlyToolStripMenuItem.PerformClick() : Pump()
        Dim f = MyProject.Forms.PPInventoryForm
        f.txtSearch.Text = "INVS-1"
        Raise(f.txtSearch, "OnKeyPress", New KeyPressEventArgs(ControlChars.Cr))
        Same("INVS-1", Column(f.dg_inventory, 0), "serials")
        Same("40", Column(f.dg_inventory, 4), "quantity")
        Main.tsClose.PerformClick() : Pump()
    End Sub

    ''' <summary>A partsPrepLog row shows in both Inventory Logs screens; Close shuts the Enterprise one, not the other.</summary>
    Public Shared Sub LogRowShowsInInventoryLogs()
        Login("admin", "admin")
        Exec("INSERT INTO partsPrepLog (lot_no,status,part_no,lastupdatedby,lastupdate,maker,lot,quantity,model,line,received) " &
             "VALUES ('INVL-1','Issuance','INV-PN-L','admin',GETDATE(),'SUP','LOT1',50,'MODEL1','L1','')")
        Main.InventoryLogsToolStripMenuItem.PerformClick() : Pump()
        Dim logs = MyProject.Forms.Logs
        logs.txtSearch.Text = "INVL-1"
        Raise(logs.txtSearch, "OnKeyPress", New KeyPressEventArgs(ControlChars.Cr))
        Same("INV-PN-L", Column(logs.dg_inventory, 2), "Inventory Logs part")
        Main.InventoryLogsToolStripMenuItem1.PerformClick() : Pump()
        Dim ent = MyProject.Forms.LogsEnterprise
        ent.txtSearch.Text = "INV-PN-L"
        Raise(ent.txtSearch, "OnKeyPress", New KeyPressEventArgs(ControlChars.Cr))
        Same("INVL-1", Column(ent.dg_inventory, 0), "Enterprise Inventory Logs serial")
        Main.tsClose.PerformClick() : Pump()
        Check(ent.IsDisposed, "Close left Enterprise Inventory Logs open")
        Check(Not logs.IsDisposed, "Close shut Inventory Logs instead")
        Main.tsClose.PerformClick() : Pump()
        Check(logs.IsDisposed, "Close left Inventory Logs open")
    End Sub

    ''' <summary>DID Inquiry lists a DID's PartsLog entries oldest first, and no other DID's.</summary>
    Public Shared Sub DIDHistoryListsItsEntries()
        Login("admin", "admin")
        Dim log = "INSERT INTO PartsLog (MaterialID,JalvivexPN,Description,Supplier,LotNo,qty,Status,family,line,rev,lastupdated,lastupdatedby) VALUES (@p0,'INV-PN-D','','','LOT1','10',@p1,'Mobile','L1','R1',@p2,'admin')"
        Exec(log, "INVD-1", "Mounted", Now.AddHours(-1))
        Exec(log, "INVD-1", "Issued", Now.AddHours(-2))
        Exec(log, "INVD-2", "Issued", Now.AddHours(-2))
        Main.DIDHistoryToolStripMenuItem.PerformClick() : Pump()
        Dim f = MyProject.Forms.DIDhistory
        f.txtDid.Text = "INVD-1"
        f.txtSearch.PerformClick() : Pump()
        Same("INVD-1|INVD-1", Column(f.dg, 0), "DIDs")
        Same("Issued|Mounted", Column(f.dg, 6), "statuses")
        Main.tsClose.PerformClick() : Pump()
    End Sub

    ''' <summary>DID History lists registered DIDs with their logs in the dates, leaving Mounted entries out.</summary>
    Public Shared Sub DIDInquiryListsRegisteredDIDs()
        Login("admin", "admin")
        Reel("INVQ-1", "INV-PN-Q", "PDN", 10, "Mobile")
        Dim log = "INSERT INTO PartsLog (MaterialID,JalvivexPN,Description,Supplier,LotNo,qty,Status,family,line,rev,lastupdated,lastupdatedby) VALUES ('INVQ-1','INV-PN-Q','','','LOT1','10',@p0,'Mobile','L1','R1',GETDATE(),'admin')"
        Exec(log, "Issued")
        Exec(log, "Mounted")
        Main.AllRegisteredToolStripMenuItem.PerformClick() : Pump()
        Dim f = MyProject.Forms.DIDInquiry
        f.datefrom.Value = Today.AddDays(-1)
        f.dateto.Value = Today.AddDays(1)
        f.txtSearch.PerformClick() : Pump()
        Same("INVQ-1", Column(f.dg, 0), "DIDs")
        Same("Issued", Column(f.dg, 7), "statuses")
        Main.tsClose.PerformClick() : Pump()
    End Sub

    ''' <summary>Parts Stock Inquiry shows the WHS reel of a part in the family, not its issued one.</summary>
    Public Shared Sub PartsStockShowsWHSReel()
        Login("admin", "admin")
        Reel("INVK-1", "INV-PN-K", "WHS", 70, "Mobile")
        Reel("INVK-2", "INV-PN-K", "PDN", 20, "Mobile")
        Main.PartsStockInquiryToolStripMenuItem.PerformClick() : Pump()
        Dim f = MyProject.Forms.partsstock
        f.txtpn.Text = "INV-PN-K"
        f.cmbfamily.SelectedItem = "Mobile"
        f.btnview.PerformClick() : Pump()
        Same("INVK-1", Column(f.dg, 0), "reels")
        Same("70", Column(f.dg, 9), "quantity")
        f.Close()
    End Sub

    ''' <summary>Reset Inventory: No changes nothing; Yes moves PDN, WHS and SMT reels to INV-PDN, INV and INV-SMT.</summary>
    Public Shared Sub ResetInventoryMovesEachStatus()
        Login("admin", "admin")
        Reel("INVR-1", "INV-PN-R", "PDN", 1, "Mobile")
        Reel("INVR-2", "INV-PN-R", "WHS", 1, "Mobile")
        Reel("INVR-3", "INV-PN-R", "SMT", 1, "Enterprise")
        Reel("INVR-4", "INV-PN-R", "Hold", 1, "Mobile")
        Dim statuses = Function() String.Join("|", Enumerable.Range(1, 4).Select(Function(i) Convert.ToString(Scalar("SELECT Status FROM PartsRecords WHERE SerialNum = @p0", "INVR-" & i))))
        Dialogs.Answers.Enqueue(DialogResult.No)
        Main.ResetInventoryToolStripMenuItem.PerformClick() : Pump()
        Same("PDN|WHS|SMT|Hold", statuses(), "after No")
        Dialogs.Answers.Enqueue(DialogResult.Yes)
        Main.ResetInventoryToolStripMenuItem.PerformClick() : Pump()
        Same("INV-PDN|INV|INV-SMT|Hold", statuses(), "after Yes")
        Check(Dialogs.SeenText("Inventory Successfully Reset!"), "no success message")
    End Sub

    ''' <summary>An Administrator sees the menus the designer used to hide for every role.</summary>
    Public Shared Sub AdministratorSeesEveryMenu()
        Login("admin", "admin")
        For Each item In {Main.MountingToolStripMenuItem, Main.PCBScanningToolStripMenuItem, Main.CheckRequestsToolStripMenuItem, Main.ReceiveToolStripMenuItem,
                          Main.ReturnToolStripMenuItem, Main.MaintenanceToolStripMenuItem, Main.MachineToolStripMenuItem, Main.AdministrationToolStripMenuItem}
            Check(item.Available, item.Name & " hidden")
        Next
    End Sub
End Class
