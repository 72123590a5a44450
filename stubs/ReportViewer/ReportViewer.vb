' Stand-in for Microsoft.Reporting.WinForms' ReportViewer (assembly Microsoft.ReportViewer.WinForms)
' for this program's runs and tests; not the vendor's library. Written from kittedReportForm's calls
' only. It renders plainly: a line naming the report and its parameters over a grid of the rows of
' the data source that the report's data set names. The report definition (.rdlc) is read from the
' embedded resource of that name in a loaded assembly, for its parameter and data set names.

Public Class ReportViewer
    Inherits UserControl

    Public ReadOnly Property LocalReport As New LocalReport
    Private ReadOnly caption As New Label With {.Dock = DockStyle.Top, .AutoSize = True}
    Private ReadOnly grid As New DataGridView With {.Dock = DockStyle.Fill, .ReadOnly = True, .AllowUserToAddRows = False}

    Public Sub New()
        Controls.Add(grid)
        Controls.Add(caption)
    End Sub

    ''' <summary>Shows the report's name, its parameters and its rows.</summary>
    Public Sub RefreshReport()
        caption.Text = LocalReport.ReportEmbeddedResource & "    " &
            String.Join("  ", LocalReport.Parameters.Select(Function(p) p.Name & ": " & p.Value))
        Dim dataSet = LocalReport.Definition().Descendants().First(Function(e) e.Name.LocalName = "DataSet").@Name
        Dim source = LocalReport.DataSources.FirstOrDefault(Function(s) s.Name = dataSet)
        If source Is Nothing Then Throw New InvalidOperationException("No data source was given for the report's data set " & dataSet & ".")
        grid.DataSource = source.Value
    End Sub
End Class

Public Class LocalReport
    Public Property ReportEmbeddedResource As String
    Public ReadOnly Property DataSources As New Collection(Of ReportDataSource)
    Friend ReadOnly Parameters As New List(Of ReportParameter)

    ''' <summary>Each parameter must be declared in the report, or this throws.</summary>
    Public Sub SetParameters(ByVal values As IEnumerable(Of ReportParameter))
        Dim declared = Definition().Descendants().Where(Function(e) e.Name.LocalName = "ReportParameter").Select(Function(e) e.@Name).ToList()
        For Each p In values
            If Not declared.Contains(p.Name) Then Throw New ArgumentException("The report " & ReportEmbeddedResource & " declares no parameter " & p.Name & ".")
            Parameters.RemoveAll(Function(q) q.Name = p.Name)
            Parameters.Add(p)
        Next
    End Sub

    Friend Function Definition() As XDocument
        For Each asm In AppDomain.CurrentDomain.GetAssemblies().Where(Function(a) Not a.IsDynamic)
            Using stream = asm.GetManifestResourceStream(ReportEmbeddedResource)
                If stream IsNot Nothing Then Return XDocument.Load(stream)
            End Using
        Next
        Throw New InvalidOperationException("No loaded assembly embeds the report " & ReportEmbeddedResource & ".")
    End Function
End Class

Public Class ReportDataSource
    Public Property Name As String
    Public Property Value As Object
End Class

Public Class ReportParameter
    Friend ReadOnly Name As String
    Friend ReadOnly Value As String

    Public Sub New(ByVal name As String, ByVal value As String)
        Me.Name = name
        Me.Value = value
    End Sub
End Class
