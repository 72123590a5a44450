''' <summary>Administration > Users: userForm and User (part 002) keep the Users table the login reads.</summary>
Public Class UsersTests
    ''' <summary>Opens Users from the menu and fills in a new user with userForm's own buttons.</summary>
    Private Shared Function AddUser(name As String, pw As String, pw2 As String, type As String) As userForm
        Login("admin", "admin")
        MyProject.Forms.mainForm.UsersToolStripMenuItem.PerformClick()
        Pump()
        Dim f = MyProject.Forms.userForm
        f.ts_new.PerformClick()
        f.txtUsername.Text = name
        f.txtPassword.Text = pw
        f.txtPassword2.Text = pw2
        f.cmb_userType.SelectedItem = type
        f.cbActive.Checked = True
        f.ts_save.PerformClick()
        Pump()
        Return f
    End Function

    ''' <summary>A user added through userForm signs in with that password and gets the chosen type;
    ''' mainForm's Last and First step through the list.</summary>
    Public Shared Sub AddedUserLogsIn()
        Dim f = AddUser("zoe", "s3cret", "s3cret", "Engineer")
        Check(Dialogs.SeenText("Successfully Saved"), "no save message: " & String.Join(" | ", Dialogs.Seen))
        Dim main = MyProject.Forms.mainForm
        Same(f, main.ActiveMdiChild, "userForm is not mainForm's active child")
        main.tsLast.PerformClick()
        Same("zoe", f.txtUsername.Text, "Last")
        main.tsFirst.PerformClick()
        Same("admin", f.txtUsername.Text, "First")
        f.Close()
        Login("zoe", "s3cret")
        Same("zoe", MyProject.Forms.loginForm.username, "signed-in user")
        Same("Engineer", MyProject.Forms.loginForm.userType, "userType")
    End Sub

    ''' <summary>The same name again is refused; differing passwords are refused before anything is stored.</summary>
    Public Shared Sub DuplicateAndMismatchRefused()
        AddUser("admin", "x", "x", "Operator").Close()
        Check(Dialogs.SeenText("User already exists"), "an existing name was accepted")
        Same(1, CInt(Scalar("SELECT COUNT(*) FROM Users WHERE username = @p0", "admin")), "admin rows")
        AddUser("yan", "one", "two", "Operator").Close()
        Check(Dialogs.SeenText("Passwords do not match"), "no warning for differing passwords")
        Same(0, CInt(Scalar("SELECT COUNT(*) FROM Users WHERE username = @p0", "yan")), "yan rows")
    End Sub

    ''' <summary>Edit renames the user shown (the row found by its old name), with the password typed again.</summary>
    Public Shared Sub EditedUserLogsInUnderNewName()
        Dim f = AddUser("wen", "a", "a", "Operator")
        f.ts_edit.PerformClick()
        f.txtUsername.Text = "wendy"
        f.txtPassword.Text = "b"
        f.txtPassword2.Text = "b"
        f.ts_save.PerformClick()
        f.Close()
        Same(0, CInt(Scalar("SELECT COUNT(*) FROM Users WHERE username = @p0", "wen")), "rows under the old name")
        Login("wendy", "b")
        Same("wendy", MyProject.Forms.loginForm.username, "signed-in user")
    End Sub

    ''' <summary>A user edited without retyping the password (the boxes show the stored hash) still signs in with it.</summary>
    Public Shared Sub EditedUserKeepsPassword()
        Dim f = AddUser("ned", "pw1", "pw1", "Operator")
        f.ts_edit.PerformClick()
        f.cmb_userType.SelectedItem = "Engineer"
        f.ts_save.PerformClick()
        f.Close()
        Login("ned", "pw1")
        Same("ned", MyProject.Forms.loginForm.username, "signed-in user")
        Same("Engineer", MyProject.Forms.loginForm.userType, "userType")
    End Sub

    ''' <summary>A user deleted through userForm (after its confirmation) can no longer sign in.</summary>
    Public Shared Sub DeletedUserCannotLogIn()
        Dim f = AddUser("xia", "pw", "pw", "Operator")
        f.ts_find.PerformClick()
        f.txtUsername.Text = "xia"
        f.btn_find.PerformClick()
        Dialogs.Answers.Enqueue(DialogResult.Yes)
        f.ts_delete.PerformClick()
        Pump()
        f.Close()
        Dialogs.Reset()
        Login("xia", "pw")
        Check(Dialogs.SeenText("Invalid username or password"), "deleted user signed in")
    End Sub

    ''' <summary>Enter in the name box while adding a user leaves the entry in add mode; Save stores it.</summary>
    Public Shared Sub EnterWhileAddingKeepsEntry()
        Login("admin", "admin")
        MyProject.Forms.mainForm.UsersToolStripMenuItem.PerformClick()
        Pump()
        Dim f = MyProject.Forms.userForm
        f.ts_new.PerformClick()
        f.txtUsername.Text = "una"
        Invoke(f.txtUsername, "OnKeyUp", New KeyEventArgs(Keys.Enter))
        Check(f.ts_save.Enabled AndAlso f.txtUsername.Enabled, "Enter left add mode")
        f.txtPassword.Text = "pw"
        f.txtPassword2.Text = "pw"
        f.cmb_userType.SelectedItem = "Operator"
        f.cbActive.Checked = True
        f.ts_save.PerformClick()
        Pump()
        f.Close()
        Same(1, CInt(Scalar("SELECT COUNT(*) FROM Users WHERE username = @p0", "una")), "una rows")
    End Sub

    ''' <summary>Users closed with the toolbar's Close opens again from the menu; the program goes on.</summary>
    Public Shared Sub ClosedUsersOpensAgain()
        Login("admin", "admin")
        Dim main = MyProject.Forms.mainForm
        main.UsersToolStripMenuItem.PerformClick()
        Pump()
        Dim f = MyProject.Forms.userForm
        main.tsClose.PerformClick()
        Pump()
        Check(f.IsDisposed, "Close left Users open")
        main.UsersToolStripMenuItem.PerformClick()
        Pump()
        Same(MyProject.Forms.userForm, main.ActiveMdiChild, "mainForm's active child")
        main.tsClose.PerformClick()
        Pump()
    End Sub
End Class
