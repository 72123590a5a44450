''' <summary>
''' The program's start: signs a user in through User and opens mainForm, which reads cnstr,
''' username and userType from here.
''' </summary>
Public Class loginForm
    Public cnstr As String
    Public username As String
    Public userType As String

    Private Sub btnLogin_Click(sender As Object, e As EventArgs) Handles btnLogin.Click
        If txtUsername.Text.Trim = String.Empty Then
            MessageBox.Show("Please enter your username.", "Login", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If

        ' New User builds the connection string from My.Settings and hands it to mainForm.
        Dim user As New User(txtUsername.Text.Trim)
        cnstr = mainForm.cnstr
        If Not user.check_user() OrElse user.password <> user.EncryptString(txtPassword.Text) Then
            MessageBox.Show("Invalid username or password.", "Login", MessageBoxButtons.OK, MessageBoxIcon.Error)
            txtPassword.Clear()
            Exit Sub
        End If

        username = user.username
        userType = user.usertype
        txtPassword.Clear()
        Me.Hide()
        mainForm.Show()
    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub
End Class
