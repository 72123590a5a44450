' On load, makes the form an MDI child of mainForm, placed at the top-left corner.
Imports System.Drawing.Printing
Imports System.Data.SqlClient
Public Class requestForm

    Private Sub requestForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.MdiParent = mainForm
        ' This shared setting turns off cross-thread checks for every control, not only this form.
        Control.CheckForIllegalCrossThreadCalls = False
        Me.Top = 0
        Me.Left = 0

    End Sub
End Class
