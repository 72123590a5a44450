''' <summary>
''' The mounting line through mountingForm as Transactions > Mounting opens it: a two-feeder
''' sequence on line 3 (01-01 PN-A, 01-02 PN-B), reels issued to line 3, and the relay on a
''' pseudo-terminal whose path stands in KPORT and RelayCom.
''' </summary>
Public Class MountingTests
    Private Shared seeded As Boolean

    ''' <summary>A matching reel on its feeder passes: the reel is mounted and both logs get it.</summary>
    Public Shared Sub MatchingReelMounts()
        Using relay As New Relay("3")
            Dim f = OpenMounting("op1", DialogResult.No)
            Same("SEQ9", Scalar("SELECT ksequence FROM KSETTINGS WHERE line = 3"), "KSETTINGS for line 3")
            Scan(f, "*01-01*")
            Scan(f, "@OP1")
            Reel("LA0000A001", "PN-A")
            Scan(f, "LA0000A001")
            Same("SMT", Scalar("SELECT Status FROM PartsRecords WHERE SerialNum = 'LA0000A001'"), "reel status")
            Same(1, Scalar("SELECT COUNT(*) FROM PartsLog WHERE MaterialID = 'LA0000A001' AND Status = 'Mounted'"), "PartsLog Mounted rows")
            Same(1, Scalar("SELECT COUNT(*) FROM KMOUNTING WHERE KMTLABEL = 'LA0000A001' AND KMT3PL = 'op-pass' AND KMTFEEDER = '01'"), "KMOUNTING op-pass rows")
            Same("PASS", f.dg.Rows(0).Cells(2).Value, "grid status of 01-01")
            Same("", relay.Received, "relay on a pass (nothing is written)")
        End Using
    End Sub

    ''' <summary>Reloading a feeder with a new reel of the part last mounted there passes and mounts it.</summary>
    Public Shared Sub ReloadWithSamePartPasses()
        Using relay As New Relay("3")
            Dim f = OpenMounting("op1", DialogResult.No)
            Reel("LA0000R001", "PN-B")
            For Each code In {"*01-02*", "@OP1", "LA0000R001"}
                Scan(f, code)
            Next
            f = OpenMounting("op1", DialogResult.Yes)
            Reel("LA0000R002", "PN-B")
            For Each code In {"*01-02*", "@OP1", "LA0000R002"}
                Scan(f, code)
            Next
            Check(f.reload AndAlso f.match AndAlso f.Enabled, "reload refused: " & String.Join("|", Dialogs.Seen))
            Same("SMT", Scalar("SELECT Status FROM PartsRecords WHERE SerialNum = 'LA0000R002'"), "reloaded reel status")
            Same(1, Scalar("SELECT COUNT(*) FROM PartsLog WHERE MaterialID = 'LA0000R002' AND Status = 'Mounted'"), "PartsLog Mounted rows")
            Same("", relay.Received, "relay on a pass")
        End Using
    End Sub

    ''' <summary>A scan shorter than a serial's ten characters is a reel not issued: the notice, and no reel is mounted.</summary>
    Public Shared Sub ShortScanIsNotIssued()
        Using relay As New Relay("3")
            Dim f = OpenMounting("op1", DialogResult.No)
            Dim smt = Scalar("SELECT COUNT(*) FROM PartsRecords WHERE Status = 'SMT'")
            Scan(f, "ABC")
            Check(Dialogs.SeenText("Parts not issued!"), "no not-issued notice: " & String.Join("|", Dialogs.Seen))
            Same(smt, Scalar("SELECT COUNT(*) FROM PartsRecords WHERE Status = 'SMT'"), "SMT reels")
            MyProject.Forms.failverification.Close()
        End Using
    End Sub

    ''' <summary>
    ''' A reel of the wrong part in reload mode is refused: relay "B", the mismatch notice,
    ''' failverification, the screen disabled and the reel not logged as mounted. An operator can't
    ''' sign it off; Quality Control can, and the screen goes on.
    ''' </summary>
    Public Shared Sub WrongReelStopsLineUntilVerified()
        Using relay As New Relay("3")
            Dim f = OpenMounting("op1", DialogResult.Yes)
            Scan(f, "*01-01*")
            Scan(f, "@OP1")
            Reel("LA0000B001", "PN-B")
            Scan(f, "LA0000B001")
            Check(Dialogs.SeenText("New and Old Part Number Mismatch!"), "no mismatch notice: " & String.Join("|", Dialogs.Seen))
            Check(Not f.Enabled, "mountingForm still enabled")
            Same("B", relay.Received, "relay")
            Same("PDN", Scalar("SELECT Status FROM PartsRecords WHERE SerialNum = 'LA0000B001'"), "reel status")
            Same(0, Scalar("SELECT COUNT(*) FROM PartsLog WHERE MaterialID = 'LA0000B001' AND Status = 'Mounted'"), "PartsLog Mounted rows of a refused reel")
            Same(1, Scalar("SELECT COUNT(*) FROM KMOUNTING WHERE KMTLABEL = 'LA0000B001' AND KMT3PL = 'op-fail'"), "KMOUNTING op-fail rows")

            Dim v = MyProject.Forms.failverification
            Check(v.Visible, "failverification not shown")
            SignOff(v, "op1")
            Check(Dialogs.SeenText("Only Quality Control"), "operator sign-off not refused")
            Check(Not f.Enabled, "an operator re-enabled the line")
            SignOff(v, "qa1")
            Check(f.Enabled, "mountingForm not enabled after QA sign-off")
            Check(Application.OpenForms("failverification") Is Nothing, "failverification still open")
        End Using
    End Sub

    ''' <summary>
    ''' Sequential mode over the two feeders: both reels scanned in order are PASS in KSEQ_HISTORY,
    ''' the next Enter completes it with completeform, whose click closes sequential, writes "B"
    ''' to the relay and enables mountingForm again.
    ''' </summary>
    Public Shared Sub SequentialRunCompletes()
        Using relay As New Relay("3")
            Dim f = OpenMounting("op1", DialogResult.No)
            f.Button1.PerformClick()
            f.Enabled = False ' as Timer3's half-hourly opening of sequential leaves it
            Dim s = MyProject.Forms.sequential
            s.cmbLine.SelectedItem = "3"
            Same(2, s.dgPN.Rows.Count - 1, "sequence rows")
            For Each d In {"LA0000C001", "LA0000C002", ""}
                If d <> "" Then Exec("INSERT INTO PartsLog VALUES (@p0, @p1, '', '', 'L', 1, 'Issued', '', '3', 'R1', GETDATE(), 'pp')", d, If(d.EndsWith("1"), "PN-A", "PN-B"))
                s.txtDID.Text = d
                Invoke(s, "txtDID_KeyPress", s.txtDID, New KeyPressEventArgs(ControlChars.Cr))
            Next
            Same(2, Scalar("SELECT COUNT(*) FROM KSEQ_HISTORY WHERE LineNum = '3' AND ModelRev = 'R1' AND Result = 'PASS' AND ScannedBy = 'op1' AND MaterialID LIKE 'LA0000C00%'"), "PASS history rows")
            Dim c = MyProject.Forms.completeform
            Check(c.Visible, "completeform not shown")
            Invoke(c, "Panel1_Click", c.Panel1, EventArgs.Empty)
            Pump()
            Same("B", relay.Received, "relay after completeform")
            Check(f.Enabled AndAlso Application.OpenForms("sequential") Is Nothing, "mountingForm not enabled or sequential still open")
            ' The default sequential is still the closed one: the click made no new, never shown
            ' sequential whose hourly Timer1 runs on with no line and no port. Any such is let go.
            Dim left = MyProject.Forms.m_sequential
            left.Dispose()
            Check(left Is s, "completeform made a new sequential")
        End Using
    End Sub

    ''' <summary>A feeder scanned without its hyphen is a FAIL on that scan, logged, and the reel is not mounted.</summary>
    Public Shared Sub FeederWithoutHyphenFails()
        Using relay As New Relay("3")
            Dim f = OpenMounting("op1", DialogResult.No)
            Reel("LA0000D001", "PN-A")
            For Each code In {"*0101*", "@OP1", "LA0000D001"}
                Scan(f, code)
            Next
            Check(f.lbl_fail.Visible, "no FAIL shown")
            Same(1, Scalar("SELECT COUNT(*) FROM KMOUNTING WHERE KMTLABEL = 'LA0000D001' AND KMT3PL = 'op-fail'"), "KMOUNTING op-fail rows")
            Same("PDN", Scalar("SELECT Status FROM PartsRecords WHERE SerialNum = 'LA0000D001'"), "reel status")
            MyProject.Forms.failverification.Close()
        End Using
    End Sub

    ''' <summary>Scans made before Set Sequence fill the fields but verify and record nothing.</summary>
    Public Shared Sub ScansBeforeSetSequenceAreNotRecorded()
        Using relay As New Relay("3")
            OpenMounting("op1", DialogResult.No).Close()
            MyProject.Forms.mainForm.MountingToolStripMenuItem.PerformClick()
            Dim f = MyProject.Forms.mountingForm
            f.cmbSeq.SelectedItem = "ACC9"
            f.cmbLine.SelectedItem = "3"
            Reel("LA0000S001", "PN-A")
            For Each code In {"*01-01*", "@OP1", "LA0000S001"}
                Scan(f, code)
            Next
            Same(0, Scalar("SELECT COUNT(*) FROM KMOUNTING WHERE KMTLABEL = 'LA0000S001'"), "KMOUNTING rows")
            Same("PN-A", f.txtPartNo.Text, "part of the scanned reel")
            Check(Application.OpenForms("failverification") Is Nothing, "failverification shown")
            f.Close()
        End Using
    End Sub

    ''' <summary>Switching sequential to another line and back starts the count again: both reels scanned after it are PASS.</summary>
    Public Shared Sub SequentialCountsAgainAfterLineChange()
        Using relay As New Relay("3")
            Dim f = OpenMounting("op1", DialogResult.No)
            f.Button1.PerformClick()
            Dim s = MyProject.Forms.sequential
            s.cmbLine.SelectedItem = "3"
            For Each d In {"LA0000L001", "", "LA0000L002", "LA0000L003"}
                If d = "" Then
                    s.cmbLine.SelectedItem = "4"
                    s.cmbLine.SelectedItem = "3"
                    Continue For
                End If
                Exec("INSERT INTO PartsLog VALUES (@p0, @p1, '', '', 'L', 1, 'Issued', '', '3', 'R1', GETDATE(), 'pp')", d, If(d.EndsWith("3"), "PN-B", "PN-A"))
                s.txtDID.Text = d
                Invoke(s, "txtDID_KeyPress", s.txtDID, New KeyPressEventArgs(ControlChars.Cr))
            Next
            Same(2, Scalar("SELECT COUNT(*) FROM KSEQ_HISTORY WHERE LineNum = '3' AND Result = 'PASS' AND MaterialID IN ('LA0000L002', 'LA0000L003')"), "PASS rows after the line change")
            s.Dispose()
        End Using
    End Sub

    ''' <summary>
    ''' QA check (from resume mode): only reels already on the line (SMT) count; once every feeder
    ''' passes, a listed QA username is asked for and the screen goes back to reload mode.
    ''' Kept last: the screen keeps isQA once set.
    ''' </summary>
    Public Shared Sub QACheckTakesSMTReelsAndAsksQAUser()
        Using relay As New Relay("3")
            Dim f = OpenMounting("op1", DialogResult.Yes)
            f.btnQA.PerformClick()
            Reel("LA0000Q003", "PN-A")
            For Each code In {"*01-01*", "@OP1", "LA0000Q003"}
                Scan(f, code)
            Next
            Same("", f.dg.Rows(0).Cells(2).Value, "grid status after a PDN reel")
            Dialogs.Inputs.Enqueue("qa1")
            Dialogs.Inputs.Enqueue("900001QAUSERA")
            For Each d In {"LA0000Q001", "LA0000Q002"}
                Reel(d, If(d.EndsWith("1"), "PN-A", "PN-B"))
                Exec("UPDATE PartsRecords SET Status = 'SMT' WHERE SerialNum = @p0", d)
                For Each code In {If(d.EndsWith("1"), "*01-01*", "*01-02*"), "@OP1", d}
                    Scan(f, code)
                Next
            Next
            Same(2, Scalar("SELECT COUNT(*) FROM KMOUNTING WHERE KMTLABEL LIKE 'LA0000Q00%' AND KMT3PL = 'qa-pass'"), "KMOUNTING qa-pass rows")
            Same(2, Dialogs.Seen.FindAll(Function(t) t.StartsWith("QA Verification")).Count, "QA username prompts")
            Check(Dialogs.SeenText("Complete!"), "no Complete!: " & String.Join("|", Dialogs.Seen))
            Check(f.reload AndAlso Not f.qacheck, "not back in reload mode")
        End Using
    End Sub

    ''' <summary>Signs in as the user, opens Transactions > Mounting and sets line 3's sequence; answer picks resume (Yes, reload) or check (No).</summary>
    Private Shared Function OpenMounting(user As String, answer As DialogResult) As mountingForm
        Seed()
        For Each name In {"completeform", "sequential", "failverification", "mountingForm"}
            If Application.OpenForms(name) IsNot Nothing Then Application.OpenForms(name).Close()
        Next
        Login(user, "pw")
        MyProject.Forms.mainForm.MountingToolStripMenuItem.PerformClick()
        Dim f = MyProject.Forms.mountingForm
        f.cmbSeq.SelectedItem = "ACC9"
        f.cmbLine.SelectedItem = "3"
        f.cmbModel.SelectedItem = "MODEL9"
        f.cmbType.SelectedItem = "TOP"
        f.cmbRev.SelectedItem = "R1"
        Dialogs.Answers.Enqueue(answer)
        f.btn_setSequence.PerformClick()
        Pump()
        Return f
    End Function

    Private Shared Sub Seed()
        If seeded Then Return
        seeded = True
        Dim hash = New User().EncryptString("pw")
        Exec("INSERT INTO Users VALUES ('op1', @p0, 'Plant 1', 'Account 1', 'Operator', 1)", hash)
        Exec("INSERT INTO Users VALUES ('qa1', @p0, 'Plant 1', 'Account 1', 'Quality Control', 1)", hash)
        Exec("INSERT INTO KSEQUENCE_HEADER VALUES ('ACC9', 'R1', 'M1', 'TOP', 'eng', 'qa', GETDATE(), 'MODEL9', GETDATE(), 1, 3, 'SEQ9')")
        Exec("INSERT INTO KSEQUENCE_DETAIL VALUES ('01', '01', '8mm', 'PN-A', 'C1', 1, '', '', '', '', 'SEQ9')")
        Exec("INSERT INTO KSEQUENCE_DETAIL VALUES ('01', '02', '8mm', 'PN-B', 'C2', 1, '', '', '', '', 'SEQ9')")
    End Sub

    ''' <summary>A reel in PartsRecords (PDN) issued to line 3.</summary>
    Private Shared Sub Reel(serial As String, pn As String)
        Exec("INSERT INTO PartsRecords VALUES (@p0, @p1, 'S-' + @p1, 'SUP', 'desc', 'LOT1', 100, 'PDN', GETDATE(), GETDATE(), GETDATE(), 'pp', '', 'MC', 'MK', 'F', GETDATE(), '')", serial, pn)
        Exec("INSERT INTO PartsPrepLog VALUES (@p0, 'Issuance', @p1, 'pp', GETDATE(), 'MK', 'LOT1', 100, 'R1', '3', '')", serial, pn)
    End Sub

    ''' <summary>A scan into the station's text box, ended with Enter.</summary>
    Private Shared Sub Scan(f As mountingForm, code As String)
        f.txtStart.Text = code
        Invoke(f, "txtStart_KeyUp", f.txtStart, New KeyEventArgs(Keys.Enter))
        Pump(50)
    End Sub

    Private Shared Sub SignOff(v As failverification, user As String)
        v.txtUsername.Text = user
        v.txtPassword.Text = "pw"
        v.btnVerify.PerformClick()
        Pump(50)
    End Sub
End Class

''' <summary>
''' The relay on the line's serial port: socat makes a pseudo-terminal (its path goes into KPORT and
''' RelayCom for the line) and appends what it receives to a file. Mono's SerialPort sets the RTS
''' line on Open through libMonoPosixHelper's set_signal, which fails on a pseudo-terminal (no modem
''' lines); here set_signal maps to libc's abs, which returns the descriptor, that is success.
''' </summary>
Friend Class Relay
    Implements IDisposable
    Private Shared mapped As Boolean
    Private ReadOnly socat As Diagnostics.Process
    Private ReadOnly log As String

    <Runtime.InteropServices.DllImport("__Internal")>
    Private Shared Sub mono_dllmap_insert(image As IntPtr, dll As String, func As String, tdll As String, tfunc As String)
    End Sub

    Public Sub New(line As String)
        If Not mapped Then
            mono_dllmap_insert(IntPtr.Zero, "MonoPosixHelper", "set_signal", "libc.so.6", "abs")
            mono_dllmap_insert(IntPtr.Zero, "MonoPosixHelper", Nothing, "libMonoPosixHelper.so", Nothing)
            mapped = True
        End If
        Dim port = IO.Path.Combine(IO.Path.GetTempPath(), "relay-" & Diagnostics.Process.GetCurrentProcess().Id & "-L" & line)
        log = port & ".log"
        Exec("DELETE FROM KPORT WHERE KLine = @p0", line)
        Exec("INSERT INTO KPORT VALUES (@p0, @p1)", line, port)
        Exec("DELETE FROM RelayCom WHERE LineId = @p0", line)
        Exec("INSERT INTO RelayCom VALUES (@p0, @p1)", line, port)
        socat = Diagnostics.Process.Start(New Diagnostics.ProcessStartInfo("socat", "-u pty,raw,echo=0,link=" & port & " open:" & log & ",creat,trunc") With {.UseShellExecute = False})
        Dim until = DateTime.Now.AddSeconds(5)
        While Not IO.File.Exists(port) AndAlso DateTime.Now < until
            Threading.Thread.Sleep(50)
        End While
    End Sub

    ''' <summary>Everything the relay has received so far.</summary>
    Public ReadOnly Property Received As String
        Get
            Pump(100)
            Return IO.File.ReadAllText(log)
        End Get
    End Property

    Public Sub Dispose() Implements IDisposable.Dispose
        If Not socat.HasExited Then socat.Kill()
        socat.WaitForExit()
    End Sub
End Class
