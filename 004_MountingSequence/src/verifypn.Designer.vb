<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class verifypn
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtsecret = New System.Windows.Forms.TextBox()
        Me.txtshow = New System.Windows.Forms.TextBox()
        Me.txtpn = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(12, 27)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(98, 16)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Part Number:"
        '
        'txtsecret
        '
        Me.txtsecret.Location = New System.Drawing.Point(116, 27)
        Me.txtsecret.Name = "txtsecret"
        Me.txtsecret.Size = New System.Drawing.Size(213, 20)
        Me.txtsecret.TabIndex = 1
        '
        'txtshow
        '
        Me.txtshow.BackColor = System.Drawing.SystemColors.Control
        Me.txtshow.Enabled = False
        Me.txtshow.Location = New System.Drawing.Point(116, 27)
        Me.txtshow.Name = "txtshow"
        Me.txtshow.ReadOnly = True
        Me.txtshow.Size = New System.Drawing.Size(213, 20)
        Me.txtshow.TabIndex = 2
        '
        'txtpn
        '
        Me.txtpn.Enabled = False
        Me.txtpn.Location = New System.Drawing.Point(116, 27)
        Me.txtpn.Name = "txtpn"
        Me.txtpn.Size = New System.Drawing.Size(213, 20)
        Me.txtpn.TabIndex = 3
        Me.txtpn.Visible = False
        '
        'verifypn
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(341, 79)
        Me.Controls.Add(Me.txtshow)
        Me.Controls.Add(Me.txtsecret)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txtpn)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "verifypn"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Verify Part Number"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtsecret As System.Windows.Forms.TextBox
    Friend WithEvents txtshow As System.Windows.Forms.TextBox
    Friend WithEvents txtpn As System.Windows.Forms.TextBox
End Class
