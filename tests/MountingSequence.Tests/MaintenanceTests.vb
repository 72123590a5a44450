''' <summary>Maintenance and Administration screens of parts 004/005, each opened from its mainForm menu.</summary>
Public Class MaintenanceTests
    Private Shared Function Main() As mainForm
        Login("admin", "admin")
        Return MyProject.Forms.mainForm
    End Function

    ' ---- Maintenance > Machine ----

    ''' <summary>A machine added through machineForm is listed (mainForm's Last) and found, Active as ticked.</summary>
    Public Shared Sub MachineAddedIsListedAndFound()
        Main().MachineToolStripMenuItem.PerformClick()
        Pump()
        Dim f = MyProject.Forms.machineForm
        f.ts_new.PerformClick()
        f.txtMchCode.Text = "MC-01"
        f.txtMchName.Text = "Mounter 1"
        f.txtMchModel.Text = "NXT"
        f.cmbPlant.SelectedIndex = f.cmbPlant.Items.Count - 1
        f.txtLine.Text = "3"
        f.cbActive.Checked = True
        f.ts_save.PerformClick()
        f.Close()
        MyProject.Forms.mainForm.MachineToolStripMenuItem.PerformClick()
        Pump()
        f = MyProject.Forms.machineForm
        MyProject.Forms.mainForm.tsLast.PerformClick()
        Same("MC-01", f.txtMchCode.Text, "last machine")
        f.ts_find.PerformClick()
        f.txtMchCode.Text = "MC-01"
        f.btn_find.PerformClick()
        Same("Mounter 1", f.txtMchName.Text, "found name")
        Check(f.cbActive.Checked, "Active was not saved")
        f.Close()
    End Sub

    ''' <summary>A machine saved on a PC whose dates read day first (en-GB) is stored with today's date.</summary>
    Public Shared Sub MachineSavedWithDayFirstDatesHasToday()
        Dim culture = Threading.Thread.CurrentThread.CurrentCulture
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("en-GB")
        Try
            Main().MachineToolStripMenuItem.PerformClick()
            Pump()
            Dim f = MyProject.Forms.machineForm
            f.ts_new.PerformClick()
            f.txtMchCode.Text = "MC-GB"
            f.txtMchName.Text = "Mounter GB"
            f.txtMchModel.Text = "NXT"
            f.cmbPlant.SelectedIndex = f.cmbPlant.Items.Count - 1
            f.txtLine.Text = "4"
            f.cbActive.Checked = True
            f.ts_save.PerformClick()
            f.Close()
        Finally
            Threading.Thread.CurrentThread.CurrentCulture = culture
        End Try
        Check(Not Dialogs.SeenText("Error"), "save: " & String.Join(" | ", Dialogs.Seen))
        Same(Date.Today, CDate(Scalar("SELECT KUPDTTIME FROM KMACHINE WHERE KMCHCODE = @p0", "MC-GB")).Date, "date saved")
        Exec("DELETE FROM KMACHINE WHERE KMCHCODE = @p0", "MC-GB")
    End Sub

    ' ---- Maintenance > Mounting Sequence ----

    ''' <summary>Uploads the test file (MountingSequence.txt) under the given account through
    ''' mcSeqForm's New (uploadMcSeq), then picks that sequence in mcSeqForm's lists.</summary>
    Private Shared Function UploadAndFind(account As String) As mcSeqForm
        Dim file = IO.Path.Combine(IO.Path.GetTempPath(), account & ".txt")
        IO.File.WriteAllText(file, IO.File.ReadAllText(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "..", "..", "..", "MountingSequence.txt")).Replace("ACME", account))
        Main().FileUploadToolStripMenuItem.PerformClick()
        Pump()
        Dim f = MyProject.Forms.mcSeqForm
        f.ts_new.PerformClick()
        Pump()
        Dim up = MyProject.Forms.uploadMcSeq
        up.txtFName.Text = file
        up.btn_upload.PerformClick()
        Pump()
        Check(Dialogs.SeenText("Successfully uploaded"), "upload: " & String.Join(" | ", Dialogs.Seen))
        up.Close()
        f.cmbSeq.SelectedItem = account
        f.cmbLine.SelectedItem = "3"
        f.cmbModel.SelectedItem = "BRD-100"
        f.cmbType.SelectedItem = "TOP"
        f.cmbRev.SelectedItem = "R01"
        Return f
    End Function

    ''' <summary>A sequence file uploaded comes back by account/line/model/type/revision and approves,
    ''' which creates the sequence's view.</summary>
    Public Shared Sub SequenceUploadedIsFoundAndApproves()
        Dim f = UploadAndFind("ACME")
        Same(2, f.dg_mtSeq.Rows.Count, "detail rows")
        Same("CC0402-100N", f.dg_mtSeq.Rows(1).Cells(0).Value, "part of feeder 02")
        Dim seqno = CStr(Scalar("SELECT KSEQUENCENO FROM KSEQUENCE_HEADER WHERE KSACCOUNT = @p0", "ACME"))
        Check(seqno Like "A3-#####", "generated sequence number " & seqno)
        Check(f.btn_verify.Enabled, "Approve is not offered to an Administrator")
        Dialogs.Answers.Enqueue(DialogResult.Yes)
        f.btn_verify.PerformClick()
        Pump()
        Check(Not Dialogs.SeenText("Error"), "approve: " & String.Join(" | ", Dialogs.Seen))
        Same(1, CInt(Scalar("SELECT KSQSTATUS FROM KSEQUENCE_HEADER WHERE KSEQUENCENO = @p0", seqno)), "status")
        Same("admin", f.txtVerBy.Text, "approved by")
        Same(0, CInt(Scalar("SELECT COUNT(*) FROM [CTS" & seqno & "]")), "rows of the approval view")
        f.Close()
    End Sub

    ''' <summary>Saving an edit replaces the details and withdraws the approval; delete removes the sequence.</summary>
    Public Shared Sub SequenceEditDisapprovesAndDeleteRemoves()
        Dim f = UploadAndFind("BETA")
        Dim seqno = CStr(Scalar("SELECT KSEQUENCENO FROM KSEQUENCE_HEADER WHERE KSACCOUNT = @p0", "BETA"))
        Exec("UPDATE KSEQUENCE_HEADER SET KSQSTATUS = 1, KSQCHECKBY = 'qc' WHERE KSEQUENCENO = @p0", seqno)
        f.ts_edit.PerformClick()
        f.dg_mtSeq.Rows(0).Cells(9).Value = "moved"
        Dialogs.Answers.Enqueue(DialogResult.Yes)
        f.ts_save.PerformClick()
        Pump()
        Same("moved", Scalar("SELECT KSQREMARKS FROM KSEQUENCE_DETAIL WHERE KSEQUENCENO = @p0 AND KSQFEEDERNO = '01'", seqno), "edited remark")
        Same(0, CInt(Scalar("SELECT KSQSTATUS FROM KSEQUENCE_HEADER WHERE KSEQUENCENO = @p0", seqno)), "status after edit")
        Dialogs.Answers.Enqueue(DialogResult.Yes)
        f.ts_delete.PerformClick()
        Pump()
        Same(0, CInt(Scalar("SELECT COUNT(*) FROM KSEQUENCE_DETAIL WHERE KSEQUENCENO = @p0", seqno)), "details left")
        Same(0, CInt(Scalar("SELECT COUNT(*) FROM KSEQUENCE_HEADER WHERE KSEQUENCENO = @p0", seqno)), "header left")
        f.Close()
    End Sub

    ''' <summary>While an edit is open the five selections are locked; saving it opens them again.</summary>
    Public Shared Sub SequenceEditLocksSelectionsUntilSaved()
        Dim f = UploadAndFind("GAMMA")
        f.ts_edit.PerformClick()
        Check(Not (f.cmbLine.Enabled Or f.cmbModel.Enabled Or f.cmbType.Enabled), "line, model or type open while editing")
        Dialogs.Answers.Enqueue(DialogResult.Yes)
        f.ts_save.PerformClick()
        Pump()
        Check(f.cmbSeq.Enabled And f.cmbLine.Enabled And f.cmbModel.Enabled And f.cmbType.Enabled And f.cmbRev.Enabled, "selections locked after saving")
        f.Close()
    End Sub

    ''' <summary>Saving an edit withdraws the approval of that sequence only, not of another model under the same account and revision.</summary>
    Public Shared Sub SequenceEditKeepsOtherModelApproved()
        Dim f = UploadAndFind("DELTA")
        Dim seqno = CStr(Scalar("SELECT KSEQUENCENO FROM KSEQUENCE_HEADER WHERE KSACCOUNT = @p0", "DELTA"))
        Exec("UPDATE KSEQUENCE_HEADER SET KSQSTATUS = 1, KSQCHECKBY = 'qc' WHERE KSEQUENCENO = @p0", seqno)
        Exec("INSERT INTO KSEQUENCE_HEADER (KSACCOUNT, KSQREVISION, KSQPCBSIDE, KSQMODEL, KSQSTATUS, KSQCHECKBY, KSQLINE, KSEQUENCENO) VALUES ('DELTA', 'R01', 'TOP', 'BRD-200', 1, 'qc', 4, 'SEQ-DELTA2')")
        f.ts_edit.PerformClick()
        Dialogs.Answers.Enqueue(DialogResult.Yes)
        f.ts_save.PerformClick()
        Pump()
        f.Close()
        Dim other = CInt(Scalar("SELECT KSQSTATUS FROM KSEQUENCE_HEADER WHERE KSEQUENCENO = 'SEQ-DELTA2'"))
        Exec("DELETE FROM KSEQUENCE_DETAIL WHERE KSEQUENCENO = @p0", seqno)
        Exec("DELETE FROM KSEQUENCE_HEADER WHERE KSACCOUNT = 'DELTA'")
        Same(1, other, "status of the other model")
    End Sub

    ' ---- Maintenance > Threshold Maintenance ----

    ''' <summary>A threshold changed in the grid and saved reads back once, with the new value, also on a second save.</summary>
    Public Shared Sub ThresholdSavedReadsBack()
        Exec("INSERT INTO PartsThreshold VALUES ('TH-1', 5, 5, 5, 5, 5)")
        Main().ThresholdMaintenanceToolStripMenuItem.PerformClick()
        Pump()
        Dim f = MyProject.Forms.ThresholdMaintenance
        Dim t = CType(f.DataGridView1.DataSource, DataTable)
        t.Rows(0)("line3") = 7
        f.btnSave.PerformClick()
        t.Rows(0)("line4") = 9
        f.btnSave.PerformClick()
        Pump()
        f.Close()
        Same(1, CInt(Scalar("SELECT COUNT(*) FROM PartsThreshold WHERE part_number = @p0", "TH-1")), "rows of TH-1")
        Same(7, CInt(Scalar("SELECT line3 FROM PartsThreshold WHERE part_number = @p0", "TH-1")), "line3")
        Same(9, CInt(Scalar("SELECT line4 FROM PartsThreshold WHERE part_number = @p0", "TH-1")), "line4 of the second save")
    End Sub

    ' ---- Administration > Part Numbers ----

    ''' <summary>A part number added through partsForm is found by its number.</summary>
    Public Shared Sub PartNumberAddedIsFound()
        Main().PartNumbersToolStripMenuItem.PerformClick()
        Pump()
        Dim f = MyProject.Forms.partsForm
        f.ts_new.PerformClick()
        f.txtPartno.Text = "RC0603-1K"
        f.txtDesc.Text = "RES 1K 0603"
        f.ts_save.PerformClick()
        f.ts_find.PerformClick()
        f.txtPartno.Text = "RC0603-1K"
        f.btn_find.PerformClick()
        Same("RES 1K 0603", f.txtDesc.Text, "found description")
        f.Close()
    End Sub

    ''' <summary>mainForm's Next moves Part Numbers to its second record; its Close closes the screen.</summary>
    Public Shared Sub ToolbarNextMovesPartNumbers()
        Exec("INSERT INTO kparts([KPTPARTNUM],[KPTDESCRIPTION]) VALUES ('A-NEXT-1', 'first'), ('A-NEXT-2', 'second')")
        Dim mf = Main()
        mf.PartNumbersToolStripMenuItem.PerformClick()
        Pump()
        Dim f = MyProject.Forms.partsForm
        Same("A-NEXT-1", f.txtPartno.Text, "first record")
        mf.tsNext.PerformClick()
        Same("A-NEXT-2", f.txtPartno.Text, "after Next")
        mf.tsClose.PerformClick()
        Check(f.IsDisposed, "Close left Part Numbers open")
        Exec("DELETE FROM kparts WHERE KPTPARTNUM LIKE 'A-NEXT-%'")
    End Sub

    ''' <summary>A part found with Enter in the Find box and renamed with Update / Save is stored under its new number.</summary>
    Public Shared Sub RenamedPartNumberIsStored()
        Exec("INSERT INTO kparts([KPTPARTNUM],[KPTDESCRIPTION]) VALUES ('PN-100', 'CAP 1U')")
        Main().PartNumbersToolStripMenuItem.PerformClick()
        Pump()
        Dim f = MyProject.Forms.partsForm
        f.ts_find.PerformClick()
        f.txtPartno.Text = "PN-100"
        Invoke(f.txtPartno, "OnKeyUp", New KeyEventArgs(Keys.Return))
        Same("CAP 1U", f.txtDesc.Text, "found with Enter")
        f.ts_edit.PerformClick()
        f.txtPartno.Text = "PN-101"
        f.ts_save.PerformClick()
        Pump()
        f.Close()
        Same(0, CInt(Scalar("SELECT COUNT(*) FROM kparts WHERE KPTPARTNUM = @p0", "PN-100")), "rows under the old number")
        Same("CAP 1U", Scalar("SELECT KPTDESCRIPTION FROM kparts WHERE KPTPARTNUM = @p0", "PN-101"), "row under the new number")
        Exec("DELETE FROM kparts WHERE KPTPARTNUM = @p0", "PN-101")
    End Sub

    ' ---- Administration > Plant ----

    ''' <summary>A plant added through PlantMaintenanceForm (Administration > Plant) is listed in its grid.</summary>
    Public Shared Sub PlantAddedIsListed()
        Main().PlantToolStripMenuItem.PerformClick()
        Pump()
        Dim f = MyProject.Forms.PlantMaintenanceForm
        f.ts_new.PerformClick()
        f.txtplant.Text = "P9"
        f.ts_save.PerformClick()
        Pump()
        Check(Not Dialogs.SeenText("Error"), "add plant: " & String.Join(" | ", Dialogs.Seen))
        Check(f.dg.Rows.Cast(Of DataGridViewRow).Any(Function(r) CStr(r.Cells(0).Value) = "P9"), "P9 not listed")
        f.Close()
    End Sub

    ''' <summary>A plant edited and saved with its code kept is stored with the new date, not refused as a duplicate.</summary>
    Public Shared Sub PlantEditedWithCodeKeptIsSaved()
        Exec("INSERT INTO PLANTS VALUES ('P7', 'Plant 7', 'admin', @p0)", New Date(2000, 1, 1))
        Main().PlantToolStripMenuItem.PerformClick()
        Pump()
        Dim f = MyProject.Forms.PlantMaintenanceForm
        f.findLocation("P7")
        f.ts_edit.PerformClick()
        f.ts_save.PerformClick()
        Pump()
        f.Close()
        Dim saved = CDate(Scalar("SELECT createddate FROM PLANTS WHERE plantCode = @p0", "P7"))
        Exec("DELETE FROM PLANTS WHERE plantCode = @p0", "P7")
        Check(Not Dialogs.SeenText("Error"), "edit plant: " & String.Join(" | ", Dialogs.Seen))
        Same(Date.Today, saved.Date, "date saved")
    End Sub
End Class
