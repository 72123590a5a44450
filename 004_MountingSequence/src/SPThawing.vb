' Started by the lead so the build compiles; its job is written under its issue.
Public Class SPThawing
    Inherits System.Windows.Forms.Form
End Class
