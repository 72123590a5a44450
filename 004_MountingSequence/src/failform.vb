''' <summary>
''' Shows a warning panel centered on the form, then reopens failverification when the form, the
''' panel or any control inside the panel is clicked. On load the panel is centered by subtracting
''' half its size from half the form's size, and child clicks are routed to the panel's handler.
''' </summary>
Public Class failform
    Private Sub failform_Click(sender As System.Object, e As System.EventArgs) Handles Me.Click
        Me.Close()
        failverification.Show()
    End Sub
    Private Sub failform_Load(sender As System.Object, e As System.EventArgs) Handles Me.Load
        Dim x As Integer
        Dim y As Integer
        x = (Me.Width / 2) - (Panel1.Width / 2)
        y = (Me.Height / 2) - (Panel1.Height / 2)
        Panel1.Location = New System.Drawing.Point(x, y)
        ' Clicks on the panel's contents also close the warning.
        For Each c As System.Windows.Forms.Control In Panel1.Controls
            AddHandler c.Click, AddressOf Panel1_Click
        Next
    End Sub
    Private Sub Panel1_Click(sender As System.Object, e As System.EventArgs) Handles Panel1.Click
        Me.Close()
        failverification.Show()
    End Sub
End Class
