''' <summary>
''' Shown after a failed check on the line (mountingForm, sequential, failform). The line stops
''' until a Quality Control or Administrator user signs here with username and password; then the
''' screen that waits for it goes on: the sequential check while it is open (mountingForm stays
''' disabled until completeform), otherwise mountingForm.
''' </summary>
Public Class failverification

    Private Sub failverification_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        txtUsername.Clear()
        txtPassword.Clear()
        txtUsername.Focus()
    End Sub

    Private Sub btnVerify_Click(sender As Object, e As EventArgs) Handles btnVerify.Click
        Dim user As New User(txtUsername.Text.Trim)
        If Not user.check_user() OrElse user.password <> user.EncryptString(txtPassword.Text) Then
            MessageBox.Show("Invalid username or password.", "Fail Verification", MessageBoxButtons.OK, MessageBoxIcon.Error)
            txtPassword.Clear()
            Exit Sub
        End If
        ' The same roles that verify a mounting sequence (mcSeqForm).
        If Not (user.usertype = "Quality Control" Or user.usertype = "Administrator") Then
            MessageBox.Show("Only Quality Control can verify a failure.", "Fail Verification", MessageBoxButtons.OK, MessageBoxIcon.Error)
            txtPassword.Clear()
            Exit Sub
        End If

        If Application.OpenForms("sequential") IsNot Nothing Then
            sequential.Enabled = True
            sequential.txtDID.Focus()
        Else
            mountingForm.Enabled = True
            mountingForm.txtStart.Focus()
        End If
        Me.Close()
    End Sub
End Class
