' Completion screen that hands control back to mountingForm. On load it closes and configures
' SerialPort1 (9600 baud, 8N1, no handshake, port named in sequential's ComTextBox) and centres
' Panel1. A click on the form, Panel1, Label1 or Label2 runs the same steps: re-enable
' mountingForm, send "B" over the port, start sequential's Timer1 and mountingForm's Timer3, then
' close sequential and this form.
Imports System.IO.Ports
Imports System.IO.Ports.SerialPort
Imports System.IO.Stream
Imports System.IO.StreamReader
Public Class completeform

    Private Sub completeform_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The port is closed first because SerialPort does not allow PortName to be changed while
        ' it is open.
        SerialPort1.Close()

        SerialPort1.PortName = My.Forms.sequential.ComTextBox.Text()
        SerialPort1.BaudRate = 9600
        SerialPort1.DataBits = 8
        SerialPort1.Parity = System.IO.Ports.Parity.None
        SerialPort1.StopBits = System.IO.Ports.StopBits.One
        SerialPort1.Handshake = System.IO.Ports.Handshake.None
        SerialPort1.Encoding = System.Text.Encoding.Default

        ' Centres the panel, e.g. a form 800 wide and a panel 300 wide gives 400 - 150 = 250.
        Dim centerHorizontal As Integer = CInt((Me.Width / 2) - (Panel1.Width / 2))
        Dim centerVertical As Integer = CInt((Me.Height / 2) - (Panel1.Height / 2))
        Panel1.Location = New Point(centerHorizontal, centerVertical)
    End Sub

    Private Sub completeform_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Click
        My.Forms.mountingForm.Enabled = True

        ' If Open throws here, mountingForm is already enabled, but sequential and this form stay
        ' open and the timers are not restarted.
        SerialPort1.Open()
        ' Each handler opens the port, writes "B" and closes it again, so the port is only held
        ' during the write.
        SerialPort1.Write("B")
        SerialPort1.Close()

        My.Forms.sequential.Timer1.Start()
        My.Forms.mountingForm.Timer3.Start()

        My.Forms.sequential.Close()
        Me.Close()
    End Sub

    ''' <summary>
    ''' A click on a child control does not raise the form's Click event, so the panel and both
    ''' labels repeat the same steps.
    ''' </summary>
    Private Sub Panel1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Panel1.Click

        My.Forms.mountingForm.Enabled = True

        SerialPort1.Open()
        SerialPort1.Write("B")
        SerialPort1.Close()

        My.Forms.sequential.Timer1.Start()
        My.Forms.mountingForm.Timer3.Start()

        My.Forms.sequential.Close()
        Me.Close()
    End Sub

    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.Click
        My.Forms.mountingForm.Enabled = True

        SerialPort1.Open()
        SerialPort1.Write("B")
        SerialPort1.Close()

        My.Forms.sequential.Timer1.Start()
        My.Forms.mountingForm.Timer3.Start()

        My.Forms.sequential.Close()
        Me.Close()
    End Sub

    Private Sub Label2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label2.Click
        My.Forms.mountingForm.Enabled = True

        SerialPort1.Open()
        SerialPort1.Write("B")
        SerialPort1.Close()

        My.Forms.sequential.Timer1.Start()
        My.Forms.mountingForm.Timer3.Start()

        My.Forms.sequential.Close()
        Me.Close()
    End Sub
End Class
