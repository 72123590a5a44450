' Stand-in for Microsoft.Reporting.WinForms' ReportViewer (assembly Microsoft.ReportViewer.WinForms)
' for this program's runs and tests; not the vendor's library. Written from kittedReportForm's calls
' only. It renders plainly: a line naming the report and its parameters over a grid of the rows of
' the data source that the report's data set names, less those its equality filters leave out. The
' report definition (.rdlc) is read from the embedded resource of that name in a loaded assembly, for
' its parameter and data set names and its filters.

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
        Dim definition = LocalReport.Definition()
        Dim dataSet = definition.Descendants().First(Function(e) e.Name.LocalName = "DataSet").@Name
        Dim source = LocalReport.DataSources.FirstOrDefault(Function(s) s.Name = dataSet)
        If source Is Nothing Then Throw New InvalidOperationException("No data source was given for the report's data set " & dataSet & ".")
        grid.DataSource = Filtered(definition, source.Value)
    End Sub

    ''' <summary>
    ''' The source's rows, as text, that pass every filter of the report. Filters are read only in
    ''' the form =Fields!X.Value Equal =Parameters!Y.Value: field X's data field equals parameter Y.
    ''' </summary>
    Private Function Filtered(ByVal definition As XDocument, ByVal source As Object) As DataTable
        Dim part = Function(e As XElement, name As String) e.Descendants().First(Function(d) d.Name.LocalName = name).Value
        Dim filters = definition.Descendants().Where(Function(e) e.Name.LocalName = "Filter" AndAlso part(e, "Operator") = "Equal").Select(Function(e) New With {
            .Field = part(definition.Descendants().First(Function(d) d.Name.LocalName = "Field" AndAlso "=Fields!" & d.@Name & ".Value" = part(e, "FilterExpression")), "DataField"),
            .Value = LocalReport.Parameters.First(Function(p) "=Parameters!" & p.Name & ".Value" = part(e, "FilterValue")).Value}).ToList()
        Dim columns = ListBindingHelper.GetListItemProperties(source).Cast(Of ComponentModel.PropertyDescriptor)().ToList()
        Dim rows As New DataTable
        columns.ForEach(Sub(c) rows.Columns.Add(c.Name))
        For Each item In CType(ListBindingHelper.GetList(source), IEnumerable)
            If filters.All(Function(f) Convert.ToString(columns.First(Function(c) c.Name = f.Field).GetValue(item)) = f.Value) Then rows.Rows.Add(columns.Select(Function(c) c.GetValue(item)).ToArray())
        Next
        Return rows
    End Function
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
