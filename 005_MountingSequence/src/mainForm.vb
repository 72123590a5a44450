''' <summary>
''' Main window that shows the program's forms from its menu, hides menu groups according to the
''' user type read from loginForm, and routes toolbar Close and record-navigation buttons to
''' whichever MDI child is active. The forms are reached through Visual Basic default instances, so
''' menu handlers and toolbar handlers act on the same shared form objects. The toolbar dispatch
''' compares ActiveMdiChild.Name against fixed form names, so a child only responds if its name
''' appears in those Select Case lists.
''' </summary>
Public Class mainForm

    ''' <summary>
    ''' Copied once from loginForm when this form instance is created; a later change to
    ''' loginForm.cnstr is not seen here.
    ''' </summary>
    Public cnstr As String = loginForm.cnstr

    Private Sub ManualToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        mcSeqForm.Show()

    End Sub

    ''' <summary>
    ''' Closing the main window also closes loginForm, so the two windows close together.
    ''' </summary>
    Private Sub mainForm_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        loginForm.Close()
    End Sub

    Private Sub mainForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.WindowState = FormWindowState.Maximized
        ' The title carries the signed-in user's name from loginForm.
        Me.Text = "Kanban System v.1.2.10    Current User - " & loginForm.username

        ' User types are compared as exact strings; any value not listed below, including an
        ' administrator or an empty string, leaves every menu visible.
        Dim utype As String = loginForm.userType

        Select Case utype
            Case "Operator"
                MaintenanceToolStripMenuItem.Visible = False
                CheckRequestsToolStripMenuItem.Visible = False
                AdministrationToolStripMenuItem.Visible = False


            Case "Quality Control"
                AdministrationToolStripMenuItem.Visible = False
                CheckRequestsToolStripMenuItem.Visible = False

            Case "Engineer"
                CheckRequestsToolStripMenuItem.Visible = False
                AdministrationToolStripMenuItem.Visible = False

            ' PPC is the only listed type that keeps Check Requests visible, while losing
            ' Mounting, Maintenance and Administration.
            Case "PPC"
                MountingToolStripMenuItem.Visible = False
                MaintenanceToolStripMenuItem.Visible = False
                AdministrationToolStripMenuItem.Visible = False

        End Select


    End Sub

    ''' <summary>
    ''' Closes the default instance whose name matches the active child; an unlisted name does
    ''' nothing, and with no active child ActiveMdiChild is Nothing, so the NullReferenceException
    ''' is swallowed by the empty Catch.
    ''' </summary>
    Private Sub tsClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsClose.Click

        Try
            Dim active As String = ActiveMdiChild.Name

            Select Case active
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
                Case "PCBScanForm"
                    PCBScanForm.Close()
                Case "kittingForm"
                    kittingForm.Close()
                Case "issuanceForm"
                    issuanceForm.Close()
                Case "kittedReportForm"
                    kittedReportForm.Close()
                Case "partsForm"
                    partsForm.Close()
            End Select
        Catch ex As Exception

        End Try


    End Sub

    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click

        Me.Close()

    End Sub

    Private Sub MountingToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MountingToolStripMenuItem.Click

        ' Once a default instance has been closed, the next access builds a new one, so these menu
        ' items can reopen a form after tsClose.
        mountingForm.Show()

    End Sub

    Private Sub UsersToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UsersToolStripMenuItem.Click

        userForm.Show()

    End Sub

    ''' <summary>
    ''' Record navigation is forwarded only to machineForm and userForm; for any other active child
    ''' the click has no effect, and with no child the exception is swallowed.
    ''' </summary>
    Private Sub tsFirst_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsFirst.Click

        Try
            Dim active As String = ActiveMdiChild.Name

            Select Case active
                Case "machineForm"
                    machineForm.moveFirst()
                Case "userForm"
                    userForm.moveFirst()

            End Select
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Same dispatch as tsFirst, calling movePrevious on the matching form.
    ''' </summary>
    Private Sub tsPrevious_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsPrevious.Click
        Try
            Dim active As String = ActiveMdiChild.Name

            Select Case active
                Case "machineForm"
                    machineForm.movePrevious()
                Case "userForm"
                    userForm.movePrevious()

            End Select
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Same dispatch as tsFirst, calling moveNext on the matching form.
    ''' </summary>
    Private Sub tsNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsNext.Click
        Try
            Dim active As String = ActiveMdiChild.Name

            Select Case active
                Case "machineForm"
                    machineForm.moveNext()
                Case "userForm"
                    userForm.moveNext()

            End Select
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Same dispatch as tsFirst, calling moveLast on the matching form.
    ''' </summary>
    Private Sub tsLast_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsLast.Click
        Try
            Dim active As String = ActiveMdiChild.Name

            Select Case active
                Case "machineForm"
                    machineForm.moveLast()
                Case "userForm"
                    userForm.moveLast()

            End Select
        Catch ex As Exception

        End Try
    End Sub

    Private Sub MachineToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MachineToolStripMenuItem.Click
        ' machineForm is one of the two children that the navigation buttons drive.
        machineForm.Show()

    End Sub

    Private Sub FileUploadToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FileUploadToolStripMenuItem.Click
        ' Opens the same mcSeqForm instance as the other handler that shows it, so both paths lead
        ' to one shared window.
        mcSeqForm.Show()
    End Sub

    Private Sub CheckRequestsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckRequestsToolStripMenuItem.Click
        ' Only reachable by user types that keep this menu item visible, such as PPC or any type
        ' not listed in mainForm_Load.
        requestForm.Show()

    End Sub

    Private Sub ReceiveToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReceiveToolStripMenuItem.Click
        PPReceiveForm.Show()
    End Sub

    Private Sub ReturnToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReturnToolStripMenuItem.Click
        PPReturnForm.Show()

    End Sub

    Private Sub InventoryToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InventoryToolStripMenuItem.Click
        PPInventoryForm.Show()
    End Sub

    Private Sub PCBScanningToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PCBScanningToolStripMenuItem.Click
        PCBScanForm.Show()
    End Sub

    Private Sub PartNumbersToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PartNumbersToolStripMenuItem.Click
        ' partsForm is among the children that tsClose can close by name.
        partsForm.Show()

    End Sub

    Private Sub PlantToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        PlantMaintenanceForm.Show()
    End Sub

    Private Sub KittingToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KittingToolStripMenuItem.Click
        ' kittingForm is closed through tsClose when it is the active child.
        kittingForm.Show()
    End Sub

    Private Sub IssuanceToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IssuanceToolStripMenuItem.Click
        ' issuanceForm is also handled by name in tsClose.
        issuanceForm.Show()
    End Sub
End Class
