''' <summary>
''' The warning that issuance and mounting show: the caller sets Text, then ShowDialog shows that
''' text in large letters until the user closes it.
''' </summary>
Public Class NotificationForm

    Private Sub NotificationForm_TextChanged(sender As Object, e As EventArgs) Handles Me.TextChanged
        lblMessage.Text = Me.Text
    End Sub

    Private Sub btnOK_Click(sender As Object, e As EventArgs) Handles btnOK.Click
        Me.Close()
    End Sub
End Class
