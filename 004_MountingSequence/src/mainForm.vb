''' <summary>
''' Serves as the MDI shell window that hosts the application's working forms after login. On load
''' it maximizes itself, puts the logged-in username in the caption, and hides menu items according
''' to loginForm.userType. Most menu handlers attach the VB default instance of a child form to this
''' window and show it. The toolbar buttons find the active child by its Name and forward Close or
''' record navigation to that form's default instance. The connection string and user details all
''' come from loginForm, which is closed when this window closes.
''' </summary>
Public Class mainForm
    ''' <summary>
    ''' Read from loginForm.cnstr once, when the mainForm instance is constructed, so loginForm must
    ''' hold its connection string before this form is first referenced.
    ''' </summary>
    Public cnstr As String = loginForm.cnstr
    ' The OleDb (spreadsheet) connection that Kanban_Button_Receipt shares.
    Public excel As OleDb.OleDbConnection

    ''' <summary>
    ''' Shows mcSeqForm without setting MdiParent, unlike FileUploadToolStripMenuItem_Click, which
    ''' opens the same default instance inside the shell.
    ''' </summary>
    Private Sub ManualToolStripMenuItem_Click(sender As Object, e As EventArgs)
        mcSeqForm.Show()
    End Sub

    ''' <summary>
    ''' Closing the shell also closes loginForm, the form that supplied cnstr, username and
    ''' userType.
    ''' </summary>
    Private Sub mainForm_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        loginForm.Close()
    End Sub

    Private Sub mainForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.WindowState = FormWindowState.Maximized
        ' The caption reads the username from loginForm, so a name set after this form loads does
        ' not appear until the next load.
        Me.Text = "PCBA Issuance v2022.41.0 Current User - " & Mounting_Sequence.loginForm.username

        ' userType must match a case label exactly; any other role, such as Supervisor or
        ' Administrator, matches no case and keeps every menu visible. For example, Operator loses
        ' Maintenance, Check Requests and Administration. PPC loses Mounting, Maintenance and
        ' Administration but keeps Check Requests.
        Select Case Mounting_Sequence.loginForm.userType
            Case "Operator"
                Me.MaintenanceToolStripMenuItem.Visible = False
                Me.CheckRequestsToolStripMenuItem.Visible = False
                Me.AdministrationToolStripMenuItem.Visible = False
            Case "Quality Control"
                Me.AdministrationToolStripMenuItem.Visible = False
                Me.CheckRequestsToolStripMenuItem.Visible = False
            Case "Engineer"
                Me.CheckRequestsToolStripMenuItem.Visible = False
                Me.AdministrationToolStripMenuItem.Visible = False
            Case "PPC"
                Me.MountingToolStripMenuItem.Visible = False
                Me.MaintenanceToolStripMenuItem.Visible = False
                Me.AdministrationToolStripMenuItem.Visible = False
        End Select
        ' This check runs after the Select and controls only Reset Inventory. A Supervisor matches
        ' no case above, so it keeps all menus and also gets Reset Inventory. An Operator or PPC
        ' user has Reset Inventory hidden.
        If Mounting_Sequence.loginForm.userType = "Supervisor" Or Mounting_Sequence.loginForm.userType = "Super Administrator" Or Mounting_Sequence.loginForm.userType = "Administrator" Or Mounting_Sequence.loginForm.userType = "Admin PP" Then
            Me.ResetInventoryToolStripMenuItem.Visible = True
        Else
            Me.ResetInventoryToolStripMenuItem.Visible = False
        End If
    End Sub

    Private Sub tsClose_Click(sender As Object, e As EventArgs) Handles tsClose.Click
        Dim activeWin As String
        Try
            ' When no child is open, ActiveMdiChild is Nothing and reading Name throws. The empty
            ' Catch absorbs that, so the button does nothing.
            activeWin = ActiveMdiChild.Name
            ' Cases compare the child's Name property, not the variable name. For example, the
            ' child named "ReworkIssuance" is closed through ReworkissuanceForm. Closing a default
            ' instance disposes it, so the next menu click creates a fresh form with its initial
            ' state.
            Select Case activeWin
                Case "mcSeqForm"
                    mcSeqForm.Close()
                Case "uploadMcSeq"
                    uploadMcSeq.Close()
                Case "mountingForm"
                    mountingForm.Close()
                Case "machineForm"
                    machineForm.Close()
                Case "userForm"
                    userForm.Close()
                Case "requestForm"
                    requestForm.Close()
                Case "PPReceiveForm"
                    PPReceiveForm.Close()
                Case "PPReturnForm"
                    PPReturnForm.Close()
                Case "PPInventoryForm"
                    PPInventoryForm.Close()
                Case "PPInventoryForm2"
                    PPInventoryForm2.Close()
                Case "PCBScanForm"
                    PCBScanForm.Close()
                Case "kittingForm"
                    kittingForm.Close()
                Case "kittedReportForm"
                    kittedReportForm.Close()
                Case "issuanceForm"
                    issuanceForm.Close()
                Case "issuanceFormMobile"
                    issuanceFormMobile.Close()
                Case "Logs"
                    Logs.Close()
                Case "LogsEnterprise"
                    LogsEnterprise.Close()
                Case "ThresholdMaintenance"
                    ThresholdMaintenance.Close()
                Case "ReworkIssuance"
                    ReworkissuanceForm.Close()
                Case "DIDhistory"
                    DIDhistory.Close()
                Case "DIDInquiry"
                    DIDInquiry.Close()
                Case "NewKitting"
                    NewKitting.Close()
                Case "partsForm"
                    partsForm.Close()
                Case "PlantMaintenanceForm"
                    PlantMaintenanceForm.Close()
                Case "SPThawing"
                    SPThawing.Close()
            End Select
        Catch ex As Exception
        End Try
    End Sub

    Private Sub ExitToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ExitToolStripMenuItem.Click
        ' Raises FormClosed, which in turn closes loginForm.
        Me.Close()
    End Sub

    Private Sub MountingToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles MountingToolStripMenuItem.Click
        ' MdiParent is set before Show so the form opens inside this window. Because the default
        ' instance is used, repeated clicks bring back the same open form instead of creating
        ' another.
        mountingForm.MdiParent = Me
        mountingForm.Show()
    End Sub

    Private Sub UsersToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles UsersToolStripMenuItem.Click
        userForm.MdiParent = Me
        userForm.Show()

    End Sub

    ''' <summary>
    ''' Record navigation applies only to machineForm, userForm and partsForm; with any other child
    ''' active the button does nothing.
    ''' </summary>
    Private Sub tsFirst_Click(sender As Object, e As EventArgs) Handles tsFirst.Click
        Dim activeWin As String
        Try
            ' A child whose Name is not one of the three cases falls through the Select with no
            ' effect.
            activeWin = ActiveMdiChild.Name
            Select Case activeWin
                Case "machineForm"
                    machineForm.moveFirst()
                Case "userForm"
                    userForm.moveFirst()
                Case "partsForm"
                    partsForm.moveFirst()
            End Select
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Same routing as First: only machineForm, userForm and partsForm respond, and a missing
    ''' child is swallowed by the Catch.
    ''' </summary>
    Private Sub tsPrevious_Click(sender As Object, e As EventArgs) Handles tsPrevious.Click
        Dim activeWin As String
        Try
            activeWin = ActiveMdiChild.Name
            Select Case activeWin
                Case "machineForm"
                    machineForm.movePrevious()
                Case "userForm"
                    userForm.movePrevious()
                Case "partsForm"
                    partsForm.movePrevious()
            End Select
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Same routing as First: only machineForm, userForm and partsForm respond, and a missing
    ''' child is swallowed by the Catch.
    ''' </summary>
    Private Sub tsNext_Click(sender As Object, e As EventArgs) Handles tsNext.Click
        Dim activeWin As String
        Try
            activeWin = ActiveMdiChild.Name
            Select Case activeWin
                Case "machineForm"
                    machineForm.moveNext()
                Case "userForm"
                    userForm.moveNext()
                Case "partsForm"
                    partsForm.moveNext()
            End Select
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Same routing as First: only machineForm, userForm and partsForm respond, and a missing
    ''' child is swallowed by the Catch.
    ''' </summary>
    Private Sub tsLast_Click(sender As Object, e As EventArgs) Handles tsLast.Click
        Dim activeWin As String
        Try
            activeWin = ActiveMdiChild.Name
            Select Case activeWin
                Case "machineForm"
                    machineForm.moveLast()
                Case "userForm"
                    userForm.moveLast()
                Case "partsForm"
                    partsForm.moveLast()
            End Select
        Catch ex As Exception
        End Try
    End Sub

    Private Sub MachineToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles MachineToolStripMenuItem.Click
        machineForm.MdiParent = Me
        machineForm.Show()
    End Sub

    Private Sub FileUploadToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles FileUploadToolStripMenuItem.Click
        mcSeqForm.MdiParent = Me
        mcSeqForm.Show()
    End Sub

    Private Sub CheckRequestsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CheckRequestsToolStripMenuItem.Click
        requestForm.MdiParent = Me
        requestForm.Show()
    End Sub

    Private Sub ReceiveToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ReceiveToolStripMenuItem.Click
        PPReceiveForm.MdiParent = Me
        PPReceiveForm.Show()
    End Sub

    Private Sub ReturnToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ReturnToolStripMenuItem.Click
        PPReturnForm.MdiParent = Me
        PPReturnForm.Show()
    End Sub

    Private Sub InventoryToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles InventoryToolStripMenuItem.Click

    End Sub

    Private Sub PCBScanningToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PCBScanningToolStripMenuItem.Click
        PCBScanForm.MdiParent = Me
        PCBScanForm.Show()
    End Sub

    Private Sub PartNumbersToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PartNumbersToolStripMenuItem.Click
        partsForm.MdiParent = Me
        partsForm.Show()
    End Sub

    Private Sub PlantToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PlantToolStripMenuItem.Click
        PlantMaintenanceForm.MdiParent = Me
        PlantMaintenanceForm.Show()
    End Sub

    Private Sub IssuanceToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles IssuanceToolStripMenuItem.Click
        issuanceForm.MdiParent = Me
        issuanceForm.Show()
    End Sub

    Private Sub IssuanceMobileToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles IssuanceMobileToolStripMenuItem.Click
        issuanceFormMobile.MdiParent = Me
        issuanceFormMobile.Show()
    End Sub

    Private Sub ResetInventoryToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ResetInventoryToolStripMenuItem.Click
        ' Only a Yes answer continues; No leaves the inventory untouched.
        If MessageBox.Show("Are you sure you want to reset the inventory?", "Warning", MessageBoxButtons.YesNo, MessageBoxIcon.Warning) = Windows.Forms.DialogResult.Yes Then
            Dim records As New PartsRecords()
            ' reset reports success as a Boolean. True shows the confirmation, and False shows the
            ' error box; neither path retries.
            If records.reset() Then
                MessageBox.Show("Inventory Successfully Reset!", "Message", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Else
                MessageBox.Show("Something went wrong please contact your administrator!", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        End If

    End Sub

    Private Sub SerialOnlyToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SerialOnlyToolStripMenuItem.Click
        ' The flag is set on the default instance before Show so the form can read it while
        ' loading. The Part Number handler below leaves serialOnly as it is, so the value depends
        ' on what that same instance last held.
        PPInventoryForm.serialOnly = True
        PPInventoryForm.MdiParent = Me
        PPInventoryForm.Show()
    End Sub

    Private Sub PartNumberToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PartNumberToolStripMenuItem.Click
        ' Opens the same PPInventoryForm default instance as Serial Only; only the flag
        ' distinguishes the two entries.
        PPInventoryForm.MdiParent = Me
        PPInventoryForm.Show()
    End Sub

    Private Sub InventoryLogsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles InventoryLogsToolStripMenuItem.Click
        Logs.MdiParent = Me
        Logs.Show()
    End Sub

    Private Sub ThresholdMaintenanceToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ThresholdMaintenanceToolStripMenuItem.Click
        ThresholdMaintenance.MdiParent = Me
        ThresholdMaintenance.Show()
    End Sub

    Private Sub SerialOnlyToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles SerialOnlyToolStripMenuItem1.Click
        ' Mirrors the PPInventoryForm pair for PPInventoryForm2. The Serial Only item sets the
        ' flag, and the Part Number item below shows the same instance without touching it.
        PPInventoryForm2.serialOnly = True
        PPInventoryForm2.MdiParent = Me
        PPInventoryForm2.Show()
    End Sub

    Private Sub PartnumberToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles PartnumberToolStripMenuItem1.Click
        PPInventoryForm2.MdiParent = Me
        PPInventoryForm2.Show()
    End Sub

    Private Sub InventoryLogsToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles InventoryLogsToolStripMenuItem1.Click
        ' LogsEnterprise pairs with the second inventory form, as Logs pairs with the first.
        ' tsClose routes each one by its own Name.
        LogsEnterprise.MdiParent = Me
        LogsEnterprise.Show()
    End Sub

    Private Sub DIDHistoryToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DIDHistoryToolStripMenuItem.Click
        DIDhistory.MdiParent = Me
        DIDhistory.Show()
    End Sub

    Private Sub AllRegisteredToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AllRegisteredToolStripMenuItem.Click
        DIDInquiry.MdiParent = Me
        DIDInquiry.Show()
    End Sub

    Private Sub ReworkIssuanceToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ReworkIssuanceToolStripMenuItem.Click
        ReworkissuanceForm.MdiParent = Me
        ReworkissuanceForm.Show()
    End Sub


    Private Sub SPThawingToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SPThawingToolStripMenuItem.Click
        SPThawing.MdiParent = Me
        SPThawing.Show()
    End Sub

    Private Sub PartsStockInquiryToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PartsStockInquiryToolStripMenuItem.Click
        ' partsstock is shown without MdiParent, so it opens as a separate top-level window. It is
        ' never ActiveMdiChild, and tsClose has no case for it.
        partsstock.Show()
    End Sub

    Private Sub KittingToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles KittingToolStripMenuItem.Click
        NewKitting.MdiParent = Me
        ' NewKitting and kittingForm are separate children, each closed by its own case in
        ' tsClose.
        NewKitting.Show()
    End Sub

    Private Sub KittingListToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles KittingListToolStripMenuItem.Click
        kittingForm.MdiParent = Me
        kittingForm.Show()
    End Sub

    Private Sub TransactionsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles TransactionsToolStripMenuItem.Click

    End Sub
End Class
