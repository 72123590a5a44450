<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class kittedReportForm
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
        Me.components = New System.ComponentModel.Container()
        Dim ReportDataSource1 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Me.ReportViewer = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.DorvoNix = New Mounting_Sequence.DorvoNix()
        Me.KITTINGBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.KITTINGTableAdapter = New Mounting_Sequence.DorvoNixTableAdapters.KITTINGTableAdapter()
        CType(Me.DorvoNix, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KITTINGBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ReportViewer
        '
        Me.ReportViewer.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource1.Name = "DataSet1"
        ReportDataSource1.Value = Me.KITTINGBindingSource
        Me.ReportViewer.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer.LocalReport.ReportEmbeddedResource = "Mounting_Sequence.Kitted.rdlc"
        Me.ReportViewer.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer.Name = "ReportViewer"
        Me.ReportViewer.Size = New System.Drawing.Size(809, 580)
        Me.ReportViewer.TabIndex = 0
        '
        'DorvoNix
        '
        Me.DorvoNix.DataSetName = "DorvoNix"
        Me.DorvoNix.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'KITTINGBindingSource
        '
        Me.KITTINGBindingSource.DataMember = "KITTING"
        Me.KITTINGBindingSource.DataSource = Me.DorvoNix
        '
        'KITTINGTableAdapter
        '
        Me.KITTINGTableAdapter.ClearBeforeFill = True
        '
        'kittedReportForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(809, 580)
        Me.ControlBox = False
        Me.Controls.Add(Me.ReportViewer)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "kittedReportForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Kitted Print Preview"
        CType(Me.DorvoNix, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KITTINGBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ReportViewer As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents DorvoNix As Mounting_Sequence.DorvoNix
    Friend WithEvents KITTINGBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents KITTINGTableAdapter As Mounting_Sequence.DorvoNixTableAdapters.KITTINGTableAdapter
End Class
