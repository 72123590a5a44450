''' <summary>
''' Shows a modal message dialog whose only entry point is the shared Show, since the constructor is
''' private. Show builds the form, stores the text, shows it modally and disposes it on return.
''' Paint draws the text to the right of an information icon over a beige band, and the OK button
''' closes the dialog.
''' </summary>
Public Class myMessageBox
    Private WithEvents Btn As New Button
    Private Message As String

    Private Sub New()
        Me.FormBorderStyle = Windows.Forms.FormBorderStyle.FixedDialog
        Me.MinimizeBox = False
        Me.MaximizeBox = False

        Me.Size = New Size(300, 300)

        With Btn
            ' With the 300-pixel width, the button's left edge is 300 - 100 = 200, so it spans 200
            ' to 275.
            .SetBounds(Me.Width - 100, 180, 75, 60)
            .Text = "OK"
        End With
        Me.Controls.Add(Btn)
    End Sub

    Public Shared Sub Show(ByVal Message As String)
        Using M As New myMessageBox
            M.Message = Message
            M.CenterToScreen()
            M.ShowDialog()
        End Using
    End Sub

    Private Sub myMessageBox_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles MyBase.Paint
        e.Graphics.FillRectangle(Brushes.Beige, New Rectangle(0, 0, Me.ClientRectangle.Width, 250))

        ' Integer division centres the icon on y = 30: a 32-pixel icon gives 30 - 16 = 14.
        e.Graphics.DrawIcon(SystemIcons.Information, 10, 30 - SystemIcons.Exclamation.Height \ 2)
        Dim R As Rectangle = New Rectangle(SystemIcons.Information.Width + 20, 0, Me.Width - 20 - SystemIcons.Information.Width, 300)

        Using FMT As New StringFormat, F As New Font("Segoe UI", 16)
            FMT.LineAlignment = StringAlignment.Near
            e.Graphics.DrawString(Message, F, Brushes.Blue, R, FMT)
        End Using
    End Sub

    Private Sub Btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn.Click
        ' Setting DialogResult ends ShowDialog in Show, which then disposes the form.
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub
End Class
