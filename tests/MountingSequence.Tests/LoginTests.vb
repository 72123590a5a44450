Public Class LoginTests
    ''' <summary>The first administrator signs in: mainForm opens with the name and the role's menus.</summary>
    Public Shared Sub GoodPasswordOpensMainForm()
        Login("admin", "admin")
        Dim main = MyProject.Forms.mainForm
        Check(main.Visible, "mainForm is not shown")
        Check(main.Text.EndsWith("Current User - admin"), "title: " & main.Text)
        Same("Administrator", MyProject.Forms.loginForm.userType, "userType")
        Check(main.ResetInventoryToolStripMenuItem.Available, "Reset Inventory hidden for an Administrator")
        Check(main.AdministrationToolStripMenuItem.Available, "Administration hidden for an Administrator")
    End Sub

    ''' <summary>A wrong password and an unknown user are refused and the login window stays.</summary>
    Public Shared Sub WrongPasswordIsRefused()
        MyProject.Forms.mainForm.Hide()
        Login("admin", "wrong")
        Check(Dialogs.SeenText("Invalid username or password"), "no refusal shown")
        Check(Not MyProject.Forms.mainForm.Visible, "mainForm opened")
        Check(MyProject.Forms.loginForm.Visible, "login window closed")
        Login("nobody", "admin")
        Check(Dialogs.Seen.Count = 2, "unknown user not refused")
    End Sub
End Class
