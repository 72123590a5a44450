' Uploads a tab-separated machine sequence text file as one header plus one detail per data row.
' The browse button puts the chosen path in txtFName, and upload passes that text to
' getfilecontents. getfilecontents reuses a single Sequence object for every row and gives all
' rows one generated sequence number. On success it clears the path and asks mcSeqForm to reload
' its sequences.
Imports System.IO

Public Class uploadMcSeq
    Private Sub uploadMcSeq_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Me.MdiParent = mainForm
        Form.CheckForIllegalCrossThreadCalls = False
        Me.Top = 5
        Me.Left = 5
    End Sub

    ''' <summary>
    ''' Returns an empty string when the dialog is cancelled, so browsing and cancelling clears
    ''' txtFName.
    ''' </summary>
    Private Function browseFile() As String
        Dim file As String = String.Empty
        Dim obj_file_dialog As New OpenFileDialog

        obj_file_dialog.InitialDirectory = "C:\"
        obj_file_dialog.Title = "Open Machine Sequence Text File"
        obj_file_dialog.Filter = "Text files (*.txt)|*.txt"
        obj_file_dialog.FilterIndex = 1
        obj_file_dialog.RestoreDirectory = True

        If obj_file_dialog.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            file = obj_file_dialog.FileName
        End If

        Return file
    End Function

    Private Sub btn_browse_Click(sender As System.Object, e As System.EventArgs) Handles btn_browse.Click
        txtFName.Text = browseFile()
    End Sub

    Private Sub btn_cancel_Click(sender As System.Object, e As System.EventArgs) Handles btn_cancel.Click
        Me.Close()
    End Sub

    Private Sub btn_upload_Click(sender As System.Object, e As System.EventArgs) Handles btn_upload.Click
        getfilecontents(txtFName.Text)
    End Sub

    Private Sub getfilecontents(ByVal fullpath As String)
        Dim StrContent As String = String.Empty
        Dim seq As New Sequence
        Dim columnArray() As String
        Dim sr As StreamReader = Nothing
        Dim addHdr As Boolean = False
        Dim seqno As String = String.Empty

        Try
            sr = New StreamReader(fullpath)
            ' The first line is read and discarded as the column heading row, so the second
            ' ReadLine gives the first data row.
            StrContent = sr.ReadLine
            StrContent = sr.ReadLine

            ' ReadLine returns Nothing at end of file, which VB compares equal to "", so the loop
            ' ends there or at the first blank line.
            While StrContent <> ""
                ' Fields 0 and 2 to 16 are read; a line with fewer than 17 fields throws
                ' IndexOutOfRangeException, which the Catch reports.
                columnArray = Split(StrContent, vbTab)

                seq.account = columnArray(0)
                seq.revision = columnArray(2)
                seq.line = columnArray(3)
                seq.machine = columnArray(4)
                seq.model = columnArray(5)
                seq.pcbside = columnArray(6)
                seq.partno = columnArray(7)
                seq.modules = columnArray(8)
                seq.feeder = columnArray(9)
                seq.feederType = columnArray(10)
                seq.topsdloc = columnArray(11)
                seq.fsbsqty = columnArray(12)
                seq.desc1 = columnArray(13)
                seq.desc2 = columnArray(14)
                seq.topmark = columnArray(15)
                seq.remarks = columnArray(16)
                seq.prepby = loginForm.username
                seq.checkby = String.Empty
                seq.chkdate = String.Empty
                seq.updtime = Date.Now

                ' The number is generated only for the first row, so every detail from this file
                ' shares the same sequenceno.
                If seqno.Length = 0 Then
                    seqno = seq.generateNo("A3")
                End If

                seq.sequenceno = seqno

                ' addHdr makes the header insert run once, using the first data row's values.
                If addHdr = False Then
                    Dim header As Boolean = seq.addHeader()

                    If header = True Then
                        addHdr = True
                    Else
                        MessageBox.Show("An error was encountered.", "Upload Sequence", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        ' Exit Sub inside Try still runs Finally, so the reader is closed.
                        Exit Sub
                    End If
                End If

                Dim detail As Boolean = seq.addDetail()

                If detail = False Then
                    MessageBox.Show("An error was encountered.", "Upload Sequence", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Exit Sub
                End If

                StrContent = sr.ReadLine
            End While

            sr.Close()
            MessageBox.Show("Successfully uploaded!")

            txtFName.Text = String.Empty

            mcSeqForm.getSequence()

        Catch ex As Exception
            MessageBox.Show("An error was encountered. " & ex.Message, "Upload Sequence", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            If sr IsNot Nothing Then
                sr.Close()
            End If
        End Try
    End Sub
End Class
