Imports System.Data
Imports System.Data.Sql
Imports System.Data.Sqlclient
Imports Microsoft.Office.Interop
Public Class PCBScanForm
    Dim cnstr = mainForm.cnstr
    Dim conn As New SqlConnection(cnstr)
    Dim myQuery As String = String.Empty
    Dim myCommand As SqlCommand
    Dim adapter As New SqlDataAdapter
    Dim ds As DataSet = New DataSet("Machines")
    Dim i As Integer
    Dim limit As Integer
    Dim oldMchCode As String = String.Empty
    Dim addMode As Integer
    Dim editMode As Integer
    Dim row As Integer

    Private Sub PCBScanForm_Activated(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Activated
        txtStart.Focus()
    End Sub
    Private Sub PCBScanForm_Load(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Load
        Me.MdiParent = mainForm
        ' Setting this shared flag to False turns off, application-wide, the exception raised when
        ' a control is accessed from a thread other than the one that created it.
        Control.CheckForIllegalCrossThreadCalls = False
        Me.Top = 0
        Me.Left = 0
        dtNow.Value = Date.Now
        txtOperator.Text = loginForm.username
        Timer1.Enabled = True
        txtStart.Focus()
    End Sub
    ''' <summary>
    ''' Keeps dtNow current, since its value is the time saved with each scan.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        dtNow.Value = Date.Now
    End Sub
    Private Sub ts_close_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Close()
    End Sub
    Private Sub clear()
        txtSerialno.Text = String.Empty
        txtStart.Text = String.Empty
    End Sub
    ''' <summary>
    ''' Only the Enter key commits an entry; keystrokes before it just build up txtStart.Text.
    ''' </summary>
    Private Sub txtStart_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtStart.KeyUp
        If e.KeyCode = Keys.Enter Then
            Dim s As String = String.Empty
            Dim b As String = txtStart.Text
            ' An empty entry is ignored, so pressing Enter alone saves nothing.
            If txtStart.Text <> String.Empty Then
                Dim p As New PCB
                txtSerialno.Text = txtStart.Text
                p.serialno = txtSerialno.Text
                ' The timestamp is read from dtNow, which the timer refreshes each tick, rather
                ' than from a fresh Date.Now call.
                p.lastupdate = dtNow.Value
                p.lastupdatedby = txtOperator.Text
                Try
                    p.add()
                Catch ex As Exception
                    Exit Sub
                End Try
                ' Clearing only after a successful add keeps a failed serial visible.
                clear()
                txtStart.Focus()
            End If
        End If
    End Sub

End Class
