Imports System.Data.SqlClient

''' <summary>
''' Parts Preparation > SP Thawing: a solder-paste DID (M705PCIS4000) in the warehouse is marked
''' THAW with the time it was taken out. issuanceForm issues it only when its status is THAW and
''' that time is at least 2 hours old.
''' </summary>
Public Class SPThawing

    Private Sub SPThawing_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.MdiParent = mainForm
        reset()
    End Sub

    ''' <summary>
    ''' Enter looks the DID up, cut the same way as on the issuance screen. Only warehouse solder
    ''' paste (WHS, or INV after an inventory reset) can be thawed.
    ''' </summary>
    Private Sub txtSerial_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles txtSerial.KeyPress
        If (Microsoft.VisualBasic.Asc(e.KeyChar) = Keys.Enter) Then
            If (txtSerial.Text.Length < 10) Then
                MsgBox("Wrong DID format!")
                reset()
                Exit Sub
            End If
            If Not (txtSerial.Text.StartsWith("LA")) Then
                txtSerial.Text = txtSerial.Text.Substring(0, 10)
            End If

            Dim parts As New PartsRecords(txtSerial.Text)
            If Not (parts.Exist) Then
                MsgBox("DID is not yet registered!")
                reset()
                Exit Sub
            End If
            txtPN.Text = parts.JalvivexPN
            txtLot.Text = parts.LotNo
            txtStatus.Text = parts.Status
            txtThaw.Text = parts.Thaw

            If (parts.JalvivexPN.Trim <> "M705PCIS4000") Then
                MsgBox("DID is not a solder paste!")
            ElseIf (parts.Status <> "WHS" And parts.Status <> "INV") Then
                MsgBox("Solder paste is not in the warehouse!")
            Else
                btnThaw.Enabled = True
            End If
        End If
    End Sub

    Private Sub btnThaw_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnThaw.Click
        Dim cn As New SqlConnection(mainForm.cnstr)
        Dim sql As String = "UPDATE [Solvimex_kanban].[dbo].[PartsRecords] SET Status = 'THAW', ThawDate = GETDATE() WHERE SerialNum = @serial"
        Dim cmd As New SqlCommand(sql, cn)
        cmd.Parameters.AddWithValue("@serial", txtSerial.Text)
        Try
            cn.Open()
            cmd.ExecuteNonQuery()
            MessageBox.Show("Solder paste is thawing. It can be issued after 2 hours.", "Success")
            reset()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            cn.Close()
        End Try
    End Sub

    Private Sub btnReset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReset.Click
        reset()
    End Sub

    Public Sub reset()
        txtSerial.Text = Nothing
        txtPN.Text = Nothing
        txtLot.Text = Nothing
        txtStatus.Text = Nothing
        txtThaw.Text = Nothing
        btnThaw.Enabled = False
        txtSerial.Focus()
    End Sub
End Class
