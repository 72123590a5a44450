''' <summary>
''' Parts Preparation: issuance, SP thawing, kitting and rework issuance, through mainForm's menu
''' and the forms' own handlers. Line 7 runs the sequence SEQ-ISS, whose feeder M1-F01 holds the
''' part GRM1885ISS.
''' </summary>
Public Class IssuanceTests
    Private Shared seeded As Boolean

    ''' <summary>A WHS reel issued to line 7 becomes PDN with its partsPrepLog and PartsLog rows and both CSV files.</summary>
    Public Shared Sub IssueToLineMakesReelPDN()
        Dim f = OpenIssuance()
        AddReel("ISS0000001", "GRM1885ISS", "AB1234567890", "WHS", "Mobile")
        ScanAndPickLine(f, "ISS0000001")
        Same("WHS", f.lblStatus.Text, "status shown")
        Dialogs.Inputs.Enqueue("AB1234567890")
        f.btnIssue.PerformClick()
        Pump()
        Check(Dialogs.SeenText("Parts Successfully Issued."), "no success: " & String.Join(" | ", Dialogs.Seen))
        Same("PDN", Scalar("SELECT Status FROM PartsRecords WHERE SerialNum = @p0", "ISS0000001"), "status")
        Same(1, CInt(Scalar("SELECT COUNT(*) FROM partsPrepLog WHERE lot_no = @p0 AND status = 'Issuance' AND line = '7'", "ISS0000001")), "partsPrepLog rows")
        Same(1, CInt(Scalar("SELECT COUNT(*) FROM PartsLog WHERE MaterialID = @p0 AND Status = 'Issued' AND line = '7'", "ISS0000001")), "PartsLog rows")
        For Each fldr In {Folder("MaterialIDFolder"), Folder("SharedMaterialIDFolder")}
            Dim csv = IO.File.ReadAllText(fldr & "ISS0000001.csv")
            Check(csv.StartsWith("ISS0000001,GRM1885ISS,SUP-1,LOT-1,"), "csv: " & csv)
        Next
    End Sub

    ''' <summary>A scanned part label that does not match the reel is refused and nothing changes.</summary>
    Public Shared Sub WrongPartNumberChangesNothing()
        Dim f = OpenIssuance()
        AddReel("ISS0000002", "GRM1885ISS", "AB1234567891", "WHS", "Mobile")
        ScanAndPickLine(f, "ISS0000002")
        Dialogs.Inputs.Enqueue("ZZ9999999999")
        f.btnIssue.PerformClick()
        Pump()
        Check(Dialogs.SeenText("Part Number Mismatch"), "no mismatch shown: " & String.Join(" | ", Dialogs.Seen))
        Same("WHS", Scalar("SELECT Status FROM PartsRecords WHERE SerialNum = @p0", "ISS0000002"), "status")
        Same(0, CInt(Scalar("SELECT COUNT(*) FROM PartsLog WHERE MaterialID = @p0", "ISS0000002")), "PartsLog rows")
        Same(0, CInt(Scalar("SELECT COUNT(*) FROM partsPrepLog WHERE lot_no = @p0", "ISS0000002")), "partsPrepLog rows")
        Check(Not IO.File.Exists(Folder("MaterialIDFolder") & "ISS0000002.csv"), "csv written")
    End Sub

    ''' <summary>
    ''' Solder paste is thawed on SP Thawing; issuance refuses it while the thaw is younger than two
    ''' hours and issues it once the thaw time lies two hours back.
    ''' </summary>
    Public Shared Sub ThawedPasteIssuesAfterTwoHours()
        Dim main = OpenMain()
        AddReel("ISS0000003", "M705PCIS4000", "M705PCIS4000", "WHS", "Mobile")
        main.SPThawingToolStripMenuItem.PerformClick()
        Dim t = MyProject.Forms.SPThawing
        Scan(t, "ISS0000003")
        Check(t.btnThaw.Enabled, "Thaw not offered: " & String.Join(" | ", Dialogs.Seen))
        t.btnThaw.PerformClick()
        Pump()
        Same("THAW", Scalar("SELECT Status FROM PartsRecords WHERE SerialNum = @p0", "ISS0000003"), "status after thawing")

        Dim f = OpenIssuance()
        ScanAndPickLine(f, "ISS0000003")
        f.btnIssue.PerformClick()
        Pump()
        Check(Dialogs.SeenText("Thawing time is not yet complete!"), "young thaw not refused")
        Same("THAW", Scalar("SELECT Status FROM PartsRecords WHERE SerialNum = @p0", "ISS0000003"), "status after refusal")

        Exec("UPDATE PartsRecords SET ThawDate = @p0 WHERE SerialNum = @p1", DateTime.Now.AddHours(-2).AddMinutes(-1), "ISS0000003")
        ScanAndPickLine(f, "ISS0000003")
        Dialogs.Inputs.Enqueue("M705PCIS4000")
        f.btnIssue.PerformClick()
        Pump()
        Check(Dialogs.SeenText("Parts Successfully Issued."), "no success: " & String.Join(" | ", Dialogs.Seen))
        Same("PDN", Scalar("SELECT Status FROM PartsRecords WHERE SerialNum = @p0", "ISS0000003"), "status after issue")
    End Sub

    ''' <summary>Feeder, operator and reel scanned on Kitting: the reel is PDN with remark KIT, logged Issued and Kit, its CSV written.</summary>
    Public Shared Sub KittedReelIsPDNWithRemarkKIT()
        Dim main = OpenMain()
        AddReel("ISS0000004", "GRM1885ISS", "AB1234567892", "WHS", "Enterprise")
        main.KittingToolStripMenuItem.PerformClick()
        Dim k = MyProject.Forms.NewKitting
        k.cmbLine.SelectedItem = k.cmbLine.Items.Cast(Of Object).First(Function(x) x.ToString = "7")
        k.cmbModel.SelectedItem = "PETISS"
        k.cmbType.SelectedItem = "TOP"
        k.cmbRev.SelectedItem = "A1"
        Same("SEQ-ISS", k.cmbSeq.Text, "sequence")
        Scan(k, "*M1-F01")
        Scan(k, "@OPK")
        Scan(k, "ISS0000004")
        Pump()
        Check(Dialogs.SeenText("Parts Successfully Kit."), "no success: " & k.statuslabel.Text & " " & String.Join(" | ", Dialogs.Seen))
        Same("PDN", Scalar("SELECT Status FROM PartsRecords WHERE SerialNum = @p0", "ISS0000004"), "status")
        Same("KIT", Scalar("SELECT Remarks FROM PartsRecords WHERE SerialNum = @p0", "ISS0000004"), "remarks")
        Same(1, CInt(Scalar("SELECT COUNT(*) FROM PartsLog WHERE MaterialID = @p0 AND Status = 'Kit'", "ISS0000004")), "Kit log")
        Same(1, CInt(Scalar("SELECT COUNT(*) FROM PartsLog WHERE MaterialID = @p0 AND Status = 'Issued'", "ISS0000004")), "Issued log")
        Same(1, CInt(Scalar("SELECT COUNT(*) FROM partsPrepLog WHERE lot_no = @p0 AND received = 'OPK'", "ISS0000004")), "partsPrepLog")
        Check(IO.File.Exists(Folder("KittingFolder") & "ISS0000004.csv"), "kitting csv")
        Check(IO.File.Exists(Folder("KittingFolder2") & "ISS0000004.csv"), "kitting csv 2")
    End Sub

    ''' <summary>
    ''' Kitting takes no reel against a feeder that was not found, though a good feeder was scanned
    ''' before it, nor against the feeder and operator scanned before Reset All.
    ''' </summary>
    Public Shared Sub KittingKeepsNoFeederThatFailedOrWasReset()
        Dim main = OpenMain()
        AddReel("ISS0000006", "GRM1885ISS", "AB1234567896", "WHS", "Mobile")
        main.KittingToolStripMenuItem.PerformClick()
        Dim k = MyProject.Forms.NewKitting
        Dim chooseLine7 = Sub()
                              k.btnReset.PerformClick()
                              k.cmbLine.SelectedItem = k.cmbLine.Items.Cast(Of Object).First(Function(x) x.ToString = "7")
                              k.cmbModel.SelectedItem = "PETISS"
                              k.cmbType.SelectedItem = "TOP"
                              k.cmbRev.SelectedItem = "A1"
                          End Sub
        ' "" stands for Reset All and line 7's sequence chosen again.
        For Each labels In {({"", "*M1-F01", "*F01", "@OPK", "ISS0000006"}), ({"", "*M1-F01", "@OPK", "", "ISS0000006"})}
            For Each label In labels
                If label = "" Then chooseLine7() Else Scan(k, label)
            Next
            Check(Not Dialogs.SeenText("Parts Successfully Kit."), "kitted after " & String.Join(", ", labels))
            Same("WHS", Scalar("SELECT Status FROM PartsRecords WHERE SerialNum = @p0", "ISS0000006"), "status")
        Next
    End Sub

    ''' <summary>Rework Issuance issues a WHS reel to REWORK: PDN, remark REWORK, both log rows with the operator.</summary>
    Public Shared Sub ReworkIssueGoesToRework()
        Dim main = OpenMain()
        AddReel("ISS0000005", "GRM1885ISS", "AB1234567893", "WHS", "Mobile")
        main.ReworkIssuanceToolStripMenuItem.PerformClick()
        Dim r = MyProject.Forms.ReworkissuanceForm
        Same("ReworkIssuance", r.Name, "Name that tsClose expects")
        Scan(r, "ISS0000005")
        r.txtOperator.Text = "OPR"
        r.btnIssue.PerformClick()
        Pump()
        Check(Dialogs.SeenText("Parts Successfully Issued."), "no success: " & String.Join(" | ", Dialogs.Seen))
        Same("PDN", Scalar("SELECT Status FROM PartsRecords WHERE SerialNum = @p0", "ISS0000005"), "status")
        Same("REWORK", Scalar("SELECT Remarks FROM PartsRecords WHERE SerialNum = @p0", "ISS0000005"), "remarks")
        Same(1, CInt(Scalar("SELECT COUNT(*) FROM partsPrepLog WHERE lot_no = @p0 AND line = 'REWORK' AND received = 'OPR'", "ISS0000005")), "partsPrepLog")
        Same(1, CInt(Scalar("SELECT COUNT(*) FROM PartsLog WHERE MaterialID = @p0 AND Status = 'Issued' AND line = 'REWORK'", "ISS0000005")), "PartsLog")
    End Sub

    ''' <summary>Issuance (Mobile): a Mobile-family WHS reel issued to line 3 becomes PDN with its partsPrepLog and PartsLog rows.</summary>
    Public Shared Sub MobileIssueMakesReelPDN()
        Dim f = OpenMobile()
        Threshold("GRM1885MOB", 5)
        AddReel("MOB0000001", "GRM1885MOB", "AB1234567894", "WHS", "Mobile")
        ScanAndPickLine3(f, "MOB0000001")
        Dialogs.Inputs.Enqueue("AB1234567894")
        f.btnIssue.PerformClick()
        Pump()
        Check(Dialogs.SeenText("Parts Successfully Issued."), "no success: " & String.Join(" | ", Dialogs.Seen))
        Same("PDN", Scalar("SELECT Status FROM PartsRecords WHERE SerialNum = @p0", "MOB0000001"), "status")
        Same(1, CInt(Scalar("SELECT COUNT(*) FROM partsPrepLog WHERE lot_no = @p0 AND status = 'Issuance' AND line = '3'", "MOB0000001")), "partsPrepLog rows")
        Same(1, CInt(Scalar("SELECT COUNT(*) FROM PartsLog WHERE MaterialID = @p0 AND Status = 'Issued' AND line = '3'", "MOB0000001")), "PartsLog rows")
        Threshold("GRM1885MOB", Nothing)
    End Sub

    ''' <summary>Issuance (Mobile): once today's issues of the part reach line 3's threshold, the reel is refused and stays WHS.</summary>
    Public Shared Sub MobileThresholdReachedRefuses()
        Dim f = OpenMobile()
        Threshold("GRM1885MTH", 1)
        AddReel("MOB0000002", "GRM1885MTH", "AB1234567895", "WHS", "Mobile")
        Exec("INSERT INTO partsPrepLog (lot_no, status, part_no, lastupdate) VALUES ('MOB0000099', 'Issuance', 'GRM1885MTH', GETDATE())")
        ScanAndPickLine3(f, "MOB0000002")
        Dialogs.Inputs.Enqueue("AB1234567895")
        f.btnIssue.PerformClick()
        Pump()
        Check(Dialogs.SeenText("exceeding the allowed threshold"), "no refusal: " & String.Join(" | ", Dialogs.Seen))
        Same("WHS", Scalar("SELECT Status FROM PartsRecords WHERE SerialNum = @p0", "MOB0000002"), "status")
        Same(0, CInt(Scalar("SELECT COUNT(*) FROM PartsLog WHERE MaterialID = @p0", "MOB0000002")), "PartsLog rows")
        Threshold("GRM1885MTH", Nothing)
    End Sub

    ''' <summary>Older WHS stock of the part: Yes to "There are older 1 items..." opens fifoverify, whose Continue issues the reel.</summary>
    Public Shared Sub OlderStockVerifiedThenIssued()
        Dim f = OpenMobile()
        Threshold("GRM1885FIF", 5)
        AddReel("MOB0000003", "GRM1885FIF", "AB1234567896", "WHS", "Mobile")
        AddReel("MOB0000004", "GRM1885FIF", "AB1234567896", "WHS", "Mobile")
        Exec("UPDATE PartsRecords SET PrintedDate = @p0 WHERE SerialNum = @p1", DateTime.Now.Date.AddDays(-3), "MOB0000004")
        ScanAndPickLine3(f, "MOB0000003")
        Dialogs.Inputs.Enqueue("AB1234567896")
        Dialogs.Answers.Enqueue(DialogResult.OK) ' the part-number input box
        Dialogs.Answers.Enqueue(DialogResult.Yes)
        f.btnIssue.PerformClick()
        Pump()
        Check(Dialogs.SeenText("There are older 1 items"), "no FIFO question: " & String.Join(" | ", Dialogs.Seen))
        Dim v = MyProject.Forms.fifoverify
        Check(v.Visible, "fifoverify not open")
        Same(1, v.dgOlder.Rows.Cast(Of DataGridViewRow).Count(Function(r) Not r.IsNewRow), "older reels listed")
        Same("WHS", Scalar("SELECT Status FROM PartsRecords WHERE SerialNum = @p0", "MOB0000003"), "status before Continue")
        v.btnContinue.PerformClick()
        Pump()
        Check(Dialogs.SeenText("Parts Successfully Issued."), "no success: " & String.Join(" | ", Dialogs.Seen))
        Same("PDN", Scalar("SELECT Status FROM PartsRecords WHERE SerialNum = @p0", "MOB0000003"), "status")
        Same("WHS", Scalar("SELECT Status FROM PartsRecords WHERE SerialNum = @p0", "MOB0000004"), "older reel")
        Threshold("GRM1885FIF", Nothing)
    End Sub

    ''' <summary>Issuance (Mobile): a part listed in makerCode asks for the maker code; a wrong one is refused and the reel stays WHS.</summary>
    Public Shared Sub MobileWrongMakerCodeRefuses()
        Dim f = OpenMobile()
        Threshold("GRM1885MMC", 5)
        Exec("INSERT INTO makerCode (Jalvivex_PN, makerCode, Description) VALUES (@p0, 'MK1', 'CHIP')", "GRM1885MMC")
        AddReel("MOB0000005", "GRM1885MMC", "AB1234567897", "WHS", "Mobile")
        ScanAndPickLine3(f, "MOB0000005")
        Dialogs.Inputs.Enqueue("AB1234567897")
        Dialogs.Inputs.Enqueue("ZZZ")
        f.btnIssue.PerformClick()
        Pump()
        Check(Dialogs.SeenText("Maker Code Mismatch"), "no mismatch shown: " & String.Join(" | ", Dialogs.Seen))
        Same("WHS", Scalar("SELECT Status FROM PartsRecords WHERE SerialNum = @p0", "MOB0000005"), "status")
        Exec("DELETE FROM makerCode WHERE Jalvivex_PN = @p0", "GRM1885MMC")
        Threshold("GRM1885MMC", Nothing)
    End Sub

    ''' <summary>Issuance (Mobile): solder paste at SMT whose first Mounted log lies over 48 hours back is held, not offered for issue.</summary>
    Public Shared Sub MobileMountedPastePast48HoursIsHeld()
        Dim f = OpenMobile()
        AddReel("LA000M0001", "M705PCIS4000", "M705PCIS4000", "SMT", "Mobile")
        Exec("INSERT INTO PartsLog (MaterialID, JalvivexPN, LotNo, Status, line, lastupdated) VALUES (@p0, 'M705PCIS4000', 'LOT-1', 'Mounted', '3', @p1)", "LA000M0001", DateTime.Now.AddHours(-49))
        f.reset()
        Scan(f, "LA000M0001")
        Check(Dialogs.SeenText("48 HOURS EXPIRED SOLDER PASTE"), "no expiry shown: " & String.Join(" | ", Dialogs.Seen))
        Check(Not f.btnIssue.Enabled AndAlso Not f.cmbLine.Enabled, "held paste offered for issue")
        Exec("DELETE FROM PartsLog WHERE MaterialID = @p0", "LA000M0001")
        Exec("DELETE FROM PartsRecords WHERE SerialNum = @p0", "LA000M0001")
    End Sub

    ''' <summary>Issuance (Mobile): Enter on a serial shorter than 10 characters finds no reel, as an unknown serial does.</summary>
    Public Shared Sub MobileShortSerialFindsNoReel()
        Dim f = OpenMobile()
        f.reset()
        Scan(f, "MOB12")
        Same("MOB12", f.txtSerial.Text, "serial")
        Same("", f.txtPN.Text, "part number")
        Check(Dialogs.Seen.Count = 0 AndAlso Not f.btnIssue.Enabled, "dialogs: " & String.Join(" | ", Dialogs.Seen))
    End Sub

    ''' <summary>
    ''' Save (the second Update) on a WHS reel with no line chosen throws in its Click handler; the
    ''' handler the program's start sets shows the unhandled-exception dialog, Ignore goes on, the reel stays.
    ''' </summary>
    Public Shared Sub UpdateWithNoLineShowsErrorDialogAndGoesOn()
        Dim f = OpenMobile()
        AddReel("MOB0000006", "GRM1885UPD", "AB1234567897", "WHS", "Mobile")
        f.reset()
        Scan(f, "MOB0000006")
        f.cmbLine.SelectedIndex = -1
        f.btnUpdate.PerformClick()
        ' For the click the program's handler stands alone, as in the program; Mono keeps the
        ' event's handlers in one field, and the runner's come back afterwards.
        Dim handlers = GetType(Application).GetField("ThreadException", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Static)
        Dim runners = handlers.GetValue(Nothing)
        handlers.SetValue(Nothing, Nothing)
        Try
            Invoke(MyProject.Application, "OnStartup", New ApplicationServices.StartupEventArgs(New ObjectModel.ReadOnlyCollection(Of String)({})))
            Dialogs.Answers.Enqueue(DialogResult.Ignore)
            PressThroughLoop(f.btnUpdate)
        Finally
            handlers.SetValue(Nothing, runners)
        End Try
        Check(Dialogs.Seen.Count = 1 AndAlso Dialogs.SeenText("NullReferenceException") AndAlso Dialogs.SeenText("btnUpdate_Click"), "dialogs: " & String.Join(" | ", Dialogs.Seen))
        Check(f.Visible AndAlso MyProject.Forms.mainForm.Visible, "the program did not go on")
        Same("WHS", Scalar("SELECT Status FROM PartsRecords WHERE SerialNum = @p0", "MOB0000006"), "status")
        Same("", Scalar("SELECT Remarks FROM PartsRecords WHERE SerialNum = @p0", "MOB0000006"), "remarks")
        Exec("DELETE FROM PartsRecords WHERE SerialNum = @p0", "MOB0000006")
    End Sub

    ''' <summary>A part number shorter than 12 characters at the prompt is a mismatch and asked again; the right one then issues.</summary>
    Public Shared Sub ShortPartNumberIsAskedAgain()
        Dim f = OpenIssuance()
        AddReel("ISS0000011", "GRM1885ISS", "AB1234567898", "WHS", "Mobile")
        ScanAndPickLine(f, "ISS0000011")
        Dialogs.Inputs.Enqueue("AB12")
        Dialogs.Inputs.Enqueue("AB1234567898")
        f.btnIssue.PerformClick()
        Pump()
        Check(Dialogs.SeenText("Part Number Mismatch"), "no mismatch shown: " & String.Join(" | ", Dialogs.Seen))
        Check(Dialogs.SeenText("Parts Successfully Issued."), "no success: " & String.Join(" | ", Dialogs.Seen))
        Same("PDN", Scalar("SELECT Status FROM PartsRecords WHERE SerialNum = @p0", "ISS0000011"), "status")
    End Sub

    ''' <summary>
    ''' Issuance's part-number window (verifypn, left open by an empty prompt): older stock asks
    ''' "are you sure you want to continue?", Yes opens fifoverify, whose Continue issues the reel.
    ''' </summary>
    Public Shared Sub OlderStockOnPartNumberWindowVerifiedThenIssued()
        Dim f = OpenIssuance()
        AddReel("ISS0000007", "GRM1885OLD", "AB1234567899", "WHS", "Mobile")
        AddReel("ISS0000008", "GRM1885OLD", "AB1234567899", "WHS", "Mobile")
        Exec("UPDATE PartsRecords SET PrintedDate = @p0 WHERE SerialNum = @p1", DateTime.Now.Date.AddDays(-3), "ISS0000008")
        ScanAndPickLine(f, "ISS0000007")
        f.btnIssue.PerformClick()
        Pump()
        Dim v = MyProject.Forms.verifypn
        Check(v.Visible, "verifypn not open")
        Dialogs.Answers.Enqueue(DialogResult.Yes)
        ScanLabel(v, "AB1234567899")
        Check(Dialogs.SeenText("There are older 1 items are you sure"), "no FIFO question: " & String.Join(" | ", Dialogs.Seen))
        Dim o = MyProject.Forms.fifoverify
        Check(o.Visible, "fifoverify not open")
        o.btnContinue.PerformClick()
        Pump()
        Check(Dialogs.SeenText("Parts Successfully Issued."), "no success: " & String.Join(" | ", Dialogs.Seen))
        Same("PDN", Scalar("SELECT Status FROM PartsRecords WHERE SerialNum = @p0", "ISS0000007"), "status")
        Same("WHS", Scalar("SELECT Status FROM PartsRecords WHERE SerialNum = @p0", "ISS0000008"), "older reel")
    End Sub

    ''' <summary>
    ''' An Enterprise part (characters 46 after the GDM prefix) scanned with text before the prefix
    ''' goes on to the maker-code window; a right code meets older stock and No, then a wrong code
    ''' is only refused: nothing asks about the older stock again and the reel stays WHS.
    ''' </summary>
    Public Shared Sub WrongMakerCodeAfterOlderStockWarningIsRefused()
        Dim f = OpenIssuance()
        Exec("INSERT INTO makerCode (Jalvivex_PN, makerCode, Description) VALUES ('GRM1885ENT', 'MK1', 'CHIP')")
        AddReel("ISS0000009", "GRM1885ENT", "GDM460003147", "WHS", "Enterprise")
        AddReel("ISS0000010", "GRM1885ENT", "GDM460003147", "WHS", "Enterprise")
        Exec("UPDATE PartsRecords SET PrintedDate = @p0 WHERE SerialNum = @p1", DateTime.Now.Date.AddDays(-3), "ISS0000010")
        f.reset()
        Scan(f, "ISS0000009")
        f.cmbLine.SelectedIndex = -1
        f.cmbLine.SelectedItem = "9"
        Pump()
        f.btnIssue.PerformClick()
        Pump()
        ScanLabel(MyProject.Forms.verifypn, "1PGDM460003147")
        Dim m = MyProject.Forms.verifymc
        Check(m.Visible, "verifymc not open: " & String.Join(" | ", Dialogs.Seen))
        Dialogs.Answers.Enqueue(DialogResult.No)
        ScanLabel(m, "MK1")
        Check(Dialogs.SeenText("There are older 1 items"), "no FIFO question: " & String.Join(" | ", Dialogs.Seen))
        ScanLabel(m, "ZZZ")
        Check(Dialogs.SeenText("Maker Code Mismatch"), "no mismatch shown: " & String.Join(" | ", Dialogs.Seen))
        Same(1, Dialogs.Seen.Where(Function(s) s.Contains("There are older")).Count(), "FIFO questions")
        Same("WHS", Scalar("SELECT Status FROM PartsRecords WHERE SerialNum = @p0", "ISS0000009"), "status")
        m.Close()
        MyProject.Forms.verifypn.Close()
    End Sub

    ' ---- steps ----

    ''' <summary>Types a label into a verification window's txtsecret and sends the scanner's Enter.</summary>
    Private Shared Sub ScanLabel(f As Form, text As String)
        Dim box = CType(f.Controls.Find("txtsecret", True)(0), TextBox)
        box.Text = text
        Invoke(f, "txtsecret_KeyDown", box, New KeyEventArgs(Keys.Enter))
        Pump()
    End Sub

    ''' <summary>
    ''' Presses the button with the space key through the message loop (posted to Mono's queue), so
    ''' an exception from its Click handler reaches Application.ThreadException as a user's press does.
    ''' </summary>
    Private Shared Sub PressThroughLoop(b As Button)
        Dim ui = GetType(Control).Assembly
        Dim msg = ui.GetType("System.Windows.Forms.Msg")
        Dim post = ui.GetType("System.Windows.Forms.XplatUI").GetMethod("PostMessage", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Static, Nothing, {GetType(IntPtr), msg, GetType(IntPtr), GetType(IntPtr)}, Nothing)
        For Each m In {&H100, &H101} ' WM_KEYDOWN, WM_KEYUP
            post.Invoke(Nothing, {b.Handle, [Enum].ToObject(msg, m), New IntPtr(Keys.Space), IntPtr.Zero})
        Next
        Pump()
    End Sub

    Private Shared Function OpenMain() As mainForm
        If Not MyProject.Forms.mainForm.Visible Then Login("admin", "admin")
        If Not seeded Then Seed()
        Return MyProject.Forms.mainForm
    End Function

    Private Shared Function OpenIssuance() As issuanceForm
        Dialogs.Inputs.Clear()
        OpenMain().IssuanceToolStripMenuItem.PerformClick()
        Pump()
        Return MyProject.Forms.issuanceForm
    End Function

    Private Shared Function OpenMobile() As issuanceFormMobile
        Dialogs.Inputs.Clear()
        OpenMain().IssuanceMobileToolStripMenuItem.PerformClick()
        Pump()
        Return MyProject.Forms.issuanceFormMobile
    End Function

    ''' <summary>Gives the part a daily threshold on line 3; Nothing removes its row again so Threshold Maintenance sees only its own rows.</summary>
    Private Shared Sub Threshold(pn As String, line3 As Object)
        Exec("DELETE FROM PartsThreshold WHERE part_number = @p0", pn)
        If line3 IsNot Nothing Then Exec("INSERT INTO PartsThreshold (part_number, line3) VALUES (@p0, @p1)", pn, line3)
    End Sub

    Private Shared Sub ScanAndPickLine3(f As issuanceFormMobile, serial As String)
        f.reset()
        Scan(f, serial)
        f.cmbLine.SelectedIndex = -1
        f.cmbLine.SelectedItem = "3"
        Pump()
    End Sub

    ''' <summary>
    ''' Line 7 with its sequence and model, line 3 (a threshold line) with the mobile parts, line 9
    ''' with an Enterprise model, and the folders the CSV files go to.
    ''' </summary>
    Private Shared Sub Seed()
        seeded = True
        Exec("INSERT INTO [Solvimex_kanban].[dbo].[KSETTINGS] (line, ksequence) VALUES (3, 'SEQ-MOB')")
        Exec("INSERT INTO [Solvimex_kanban].[dbo].[KSEQUENCE_HEADER] (KSACCOUNT, KSQREVISION, KSQPCBSIDE, KSQMODEL, KSQSTATUS, KSQLINE, KSEQUENCENO) VALUES ('Solvimex', 'A1', 'TOP', 'PETISS', 1, 3, 'SEQ-MOB')")
        For Each pn In {"GRM1885MOB", "GRM1885MTH", "GRM1885FIF", "GRM1885MMC"}
            Exec("INSERT INTO [Solvimex_kanban].[dbo].[KSEQUENCE_DETAIL] (KSQMODULE, KSQFEEDERNO, KSQPARTNO, KSEQUENCENO) VALUES ('M1', @p0, @p0, 'SEQ-MOB')", pn)
        Next
        Exec("INSERT INTO kanban_line (line) VALUES ('7')")
        Exec("INSERT INTO [Solvimex_kanban].[dbo].[KSETTINGS] (line, ksequence) VALUES (7, 'SEQ-ISS')")
        Exec("INSERT INTO [Solvimex_kanban].[dbo].[KSEQUENCE_HEADER] (KSACCOUNT, KSQREVISION, KSQPCBSIDE, KSQMODEL, KSQSTATUS, KSQLINE, KSEQUENCENO) VALUES ('Solvimex', 'A1', 'TOP', 'PETISS', 1, 7, 'SEQ-ISS')")
        Exec("INSERT INTO [Solvimex_kanban].[dbo].[KSEQUENCE_DETAIL] (KSQMODULE, KSQFEEDERNO, KSQPARTNO, KSEQUENCENO) VALUES ('M1', 'F01', 'GRM1885ISS', 'SEQ-ISS')")
        Exec("INSERT INTO [Solvimex_cats].[dbo].[model] (modelno, modelDesc1, modelFamily, minRev, latestRev, active) VALUES ('MISS', 'PETISS', 'Mobile', 'A1', 'A1', 1)")
        Exec("INSERT INTO kanban_line (line) VALUES ('9')")
        Exec("INSERT INTO [Solvimex_kanban].[dbo].[KSETTINGS] (line, ksequence) VALUES (9, 'SEQ-ENT')")
        Exec("INSERT INTO [Solvimex_kanban].[dbo].[KSEQUENCE_HEADER] (KSACCOUNT, KSQREVISION, KSQPCBSIDE, KSQMODEL, KSQSTATUS, KSQLINE, KSEQUENCENO) VALUES ('Solvimex', 'B1', 'TOP', 'PETENT', 1, 9, 'SEQ-ENT')")
        Exec("INSERT INTO [Solvimex_kanban].[dbo].[KSEQUENCE_DETAIL] (KSQMODULE, KSQFEEDERNO, KSQPARTNO, KSEQUENCENO) VALUES ('M1', 'F01', 'GRM1885ENT', 'SEQ-ENT')")
        Exec("INSERT INTO [Solvimex_cats].[dbo].[model] (modelno, modelDesc1, modelFamily, minRev, latestRev, active) VALUES ('MENT', 'PETENT', 'Enterprise', 'B1', 'B1', 1)")
        For Each fldr In {Folder("MaterialIDFolder"), Folder("SharedMaterialIDFolder"), Folder("KittingFolder"), Folder("KittingFolder2")}
            IO.Directory.CreateDirectory(fldr)
        Next
    End Sub

    ''' <summary>A folder setting of the program (the base settings class is not visible here).</summary>
    Private Shared Function Folder(name As String) As String
        Return CStr(MySettings.Default(name))
    End Function

    Private Shared Sub AddReel(serial As String, pn As String, solvimexPN As String, status As String, family As String)
        Dim printed = DateTime.Now.Date.AddHours(6)
        Exec("INSERT INTO PartsRecords (SerialNum, JalvivexPN, SolvimexPN, SupplierPN, Description, LotNo, Qty, Status, MFGDate, RCVDate, PrintedDate, PrintedBy, Remarks, ModelCode, MakerCode, Family, ThawDate) " &
             "VALUES (@p0, @p1, @p2, 'SUP-1', 'CHIP', 'LOT-1', 4000, @p3, @p4, @p4, @p4, 'clerk', '', 'PETISS', 'MK1', @p5, @p4)",
             serial, pn, solvimexPN, status, printed, family)
    End Sub

    ''' <summary>Types a scan into the form's txtSerial and sends the scanner's Enter to its KeyPress handler.</summary>
    Private Shared Sub Scan(f As Form, text As String)
        Dim box = CType(f.Controls.Find("txtSerial", True)(0), TextBox)
        box.Text = text
        Invoke(f, "txtSerial_KeyPress", box, New KeyPressEventArgs(ControlChars.Cr))
        Pump()
    End Sub

    Private Shared Sub ScanAndPickLine(f As issuanceForm, serial As String)
        f.reset()
        Scan(f, serial)
        f.cmbLine.SelectedIndex = -1
        f.cmbLine.SelectedItem = "7"
        Pump()
    End Sub
End Class
