''' <summary>Parts Preparation > Kitting List: the list of a sequence's parts, its export and its report.</summary>
Public Class KittingTests
    ''' <summary>
    ''' A sequence's parts are listed with loading quantity times usage, Export writes those cells
    ''' to the file named, and Print saves the list to KITTING, where kittedReportForm's adapter
    ''' reads it back and the report shows only that kit's rows.
    ''' </summary>
    Public Shared Sub KittingListIsExportedSavedAndReported()
        Exec("INSERT INTO [Solvimex_kanban].[dbo].[KSEQUENCE_HEADER] (KSEQUENCENO, KSACCOUNT, KSQLINE, KSQMODEL, KSQPCBSIDE, KSQREVISION, KSQSTATUS) VALUES (@p0, @p1, @p2, @p3, @p4, @p5, 1)",
             "KT-SEQ", "KT-ACC", 1, "M1", "TOP", "R1")
        Exec("INSERT INTO [Solvimex_kanban].[dbo].[KSEQUENCE_DETAIL] (KSEQUENCENO, KSQPARTNO, KSQMODULE, KSQFEEDERNO, KSQDESC1, KSQFSBSQTY) VALUES (@p0, @p1, @p2, @p3, @p4, @p5)",
             "KT-SEQ", "KT-P1", "MC1", "F01", "Capacitor 1uF", 2)
        Exec("INSERT INTO [I-Report].[SYS21].[dbo].[Item_Costing] ([Item_Code]) VALUES (@p0)", "KT-P1")
        Exec("INSERT INTO KITTING VALUES(@p0,@p1,@p2,@p3,@p4,@p5,GETDATE(),@p6,@p7,@p8,@p9,@p10,@p11,@p12,@p13)",
             "R1", "KT-P0", "Older kit", 1.0, 0.0, "admin", 1.0, "F01", "KT-OLD", "MC1", "M1", "TOP", "1", "0")
        Login("admin", "admin")
        Dim main = MyProject.Forms.mainForm
        main.KittingListToolStripMenuItem.PerformClick()
        Dim f = MyProject.Forms.kittingForm
        Check(f.MdiParent Is main, "kittingForm is not an MDI child of mainForm")
        f.txtLoading.Text = "50"
        f.cmbSeq.SelectedItem = "KT-ACC"
        f.cmbLine.SelectedItem = "1"
        f.cmbModel.SelectedItem = "M1"
        f.cmbType.SelectedItem = "TOP"
        f.cmbRev.SelectedItem = "R1"
        Same(1, f.dgKitting.RowCount, "rows listed")
        Same(100.0, f.dgKitting(6, 0).Value, "initial quantity")

        ' An empty folder of its own: Mono's file dialog can deadlock making thumbnails of images it lists.
        Dim folder = IO.Directory.CreateDirectory(IO.Path.Combine(IO.Path.GetTempPath(), "kitting-" & Guid.NewGuid().ToString("N"))).FullName
        Dim file = IO.Path.Combine(folder, "kitting.xlsx")
        f.SaveFileDialog.FileName = file
        f.btnExport.PerformClick()
        Dim sheet As New Xml.XmlDocument
        Using zip As New IO.Compression.ZipArchive(IO.File.OpenRead(file))
            sheet.Load(zip.GetEntry("xl/worksheets/sheet1.xml").Open())
        End Using
        IO.Directory.Delete(folder, True)
        Dim ns As New Xml.XmlNamespaceManager(sheet.NameTable)
        ns.AddNamespace("x", "http://schemas.openxmlformats.org/spreadsheetml/2006/main")
        Dim cell = Function(r As String) sheet.SelectSingleNode("//x:c[@r='" & r & "']/x:is/x:t", ns).InnerText
        Same("Part No", cell("A1"), "A1")
        Same("KT-P1", cell("A2"), "A2")
        Same("Capacitor 1uF", cell("D2"), "D2")
        Same("100", cell("G2"), "G2")

        f.btnPrint.PerformClick()
        Pump()
        Dim report = MyProject.Forms.kittedReportForm
        Check(report.Visible, "the report is not shown")
        Same("Save As", String.Join(" | ", Dialogs.Seen), "dialogs shown")
        Dim shown = report.ReportViewer.Controls.OfType(Of DataGridView)().First()
        Exec("DELETE FROM KITTING WHERE ACCOUNT = @p0", "KT-OLD")
        Same(1, shown.RowCount, "rows in the report")
        Same("KT-P1", shown.Rows(0).Cells("PARTNO").Value, "part in the report")
        Dim rows = report.DorvoNix.KITTING.Select("PARTNO = 'KT-P1'")
        Same(1, rows.Length, "KITTING rows read back")
        Same("KT-ACC", rows(0)("ACCOUNT"), "account")
        Same("MC1", rows(0)("MACHINE"), "machine")
        Same(100.0, CDbl(rows(0)("QTY")), "quantity")
        Same("admin", rows(0)("OPERATOR"), "operator")
    End Sub

    ''' <summary>
    ''' A kit printed again is listed from its saved rows and updates them: one KITTING row for the
    ''' part with the new quantity, while the same part and revision under another account keeps its
    ''' own. A loading quantity that is not a number is refused with a message.
    ''' </summary>
    Public Shared Sub KitPrintedAgainUpdatesOnlyItsRows()
        Exec("INSERT INTO [Solvimex_kanban].[dbo].[KSEQUENCE_HEADER] (KSEQUENCENO, KSACCOUNT, KSQLINE, KSQMODEL, KSQPCBSIDE, KSQREVISION, KSQSTATUS) VALUES (@p0, @p1, @p2, @p3, @p4, @p5, 1)",
             "KR-SEQ", "KR-ACC", 2, "M2", "TOP", "R2")
        Exec("INSERT INTO [Solvimex_kanban].[dbo].[KSEQUENCE_DETAIL] (KSEQUENCENO, KSQPARTNO, KSQMODULE, KSQFEEDERNO, KSQDESC1, KSQFSBSQTY) VALUES (@p0, @p1, @p2, @p3, @p4, @p5)",
             "KR-SEQ", "KR-P1", "MC1", "F01", "Resistor 10k", 2)
        Exec("INSERT INTO [I-Report].[SYS21].[dbo].[Item_Costing] ([Item_Code]) VALUES (@p0)", "KR-P1")
        Exec("INSERT INTO KITTING VALUES(@p0,@p1,@p2,@p3,@p4,@p5,GETDATE(),@p6,@p7,@p8,@p9,@p10,@p11,@p12,@p13)",
             "R2", "KR-P1", "Resistor 10k", 2.0, 0.0, "admin", 8.0, "F01", "KR-OTHER", "MC1", "M2", "TOP", "2", "0")
        Login("admin", "admin")
        MyProject.Forms.mainForm.KittingListToolStripMenuItem.PerformClick()
        Dim f = MyProject.Forms.kittingForm
        f.btnClear.PerformClick()
        For Each loading In {"50", "3O", "30"}
            f.txtLoading.Text = loading
            f.cmbSeq.SelectedItem = "KR-ACC"
            f.cmbLine.SelectedItem = "2"
            f.cmbModel.SelectedItem = "M2"
            f.cmbType.SelectedItem = "TOP"
            f.cmbRev.SelectedIndex = -1
            f.cmbRev.SelectedItem = "R2"
            If loading = "3O" Then
                Check(Dialogs.SeenText("Loading quantity must be a number."), "no message: " & String.Join(" | ", Dialogs.Seen))
                Same(0, f.dgKitting.RowCount, "rows listed for a loading that is not a number")
                Continue For
            End If
            Same(1, f.dgKitting.RowCount, "rows listed")
            f.btnPrint.PerformClick()
            Pump()
        Next
        Same(1, CInt(Scalar("SELECT COUNT(*) FROM KITTING WHERE ACCOUNT = @p0", "KR-ACC")), "rows of the kit")
        Same(60.0, CDbl(Scalar("SELECT QTY FROM KITTING WHERE ACCOUNT = @p0", "KR-ACC")), "quantity of the kit")
        Same(8.0, CDbl(Scalar("SELECT QTY FROM KITTING WHERE ACCOUNT = @p0", "KR-OTHER")), "quantity under the other account")
    End Sub
End Class
