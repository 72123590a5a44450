' Shows the kitting report inside the main window, filling the KITTING table and passing the five
' public fields as report parameters on load.
Imports Microsoft.Reporting.WinForms

Public Class kittedReportForm

    ''' <summary>
    ''' Set these before showing the form, because Load reads them only once.
    ''' </summary>
    Public account As String
    Public line As String
    Public model As String
    Public type As String
    Public revision As String


    Private Sub kittedReportForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.MdiParent = mainForm
        Control.CheckForIllegalCrossThreadCalls = False

        ' This is filled before the refresh below so the report has rows to show.
        Me.KITTINGTableAdapter.Fill(Me.DorvoNix.KITTING)

        Dim rptParam1 As ReportParameter = New ReportParameter("Account", account)
        Dim rptParam2 As ReportParameter = New ReportParameter("Line", line)
        Dim rptParam3 As ReportParameter = New ReportParameter("Model", model)
        Dim rptParam4 As ReportParameter = New ReportParameter("Type", type)
        Dim rptParam5 As ReportParameter = New ReportParameter("Revision", revision)

        ' These names must match parameters defined in the local report, or SetParameters throws.
        ReportViewer.LocalReport.SetParameters( _
        New ReportParameter() {rptParam1, rptParam2, rptParam3, rptParam4, rptParam5})

        'This line of code refreshes the report viewer.
        ReportViewer.RefreshReport()

    End Sub

End Class
