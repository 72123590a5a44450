' Stand-in for Microsoft.Office.Interop.Excel (namespace Microsoft.Office.Interop.Excel) for this
' program's runs and tests; not the vendor's library, and no COM. Written from kittingForm's calls
' only: New ApplicationClass, Workbooks.Add, Workbook.Sheets("Sheet1"), Worksheet.Cells(row, col) =
' value, Worksheet.SaveAs(file), Workbook.Close, Application.Quit. The cells stay in memory; SaveAs
' writes the workbook to the file it names as a minimal .xlsx (SpreadsheetML parts in a zip, each
' cell as inline text).

Public Class Application
    Public ReadOnly Property Workbooks As New Workbooks
    ''' <summary>Kept only as a value: this stand-in never asks anything on Quit.</summary>
    Public Property DisplayAlerts As Boolean = True

    Public Sub Quit()
        Workbooks.List.Clear()
    End Sub
End Class

Public Class ApplicationClass
    Inherits Application
End Class

Public Class Workbooks
    Friend ReadOnly List As New List(Of Workbook)

    ''' <summary>A new workbook with one empty sheet, Sheet1. Template is not read.</summary>
    Public Function Add(Optional ByVal Template As Object = Nothing) As Workbook
        Dim book As New Workbook(Me)
        List.Add(book)
        Return book
    End Function
End Class

Public Class Workbook
    Private ReadOnly owner As Workbooks
    Public ReadOnly Property Sheets As New Sheets

    Friend Sub New(ByVal owner As Workbooks)
        Me.owner = owner
        Sheets.List.Add(New Worksheet(Me, "Sheet1"))
    End Sub

    Public Sub Close()
        owner.List.Remove(Me)
    End Sub

    ''' <summary>Writes the workbook's one sheet as an .xlsx package.</summary>
    Friend Sub Save(ByVal Filename As String)
        Dim types = <Types xmlns="http://schemas.openxmlformats.org/package/2006/content-types">
                        <Default Extension="rels" ContentType="application/vnd.openxmlformats-package.relationships+xml"/>
                        <Default Extension="xml" ContentType="application/xml"/>
                        <Override PartName="/xl/workbook.xml" ContentType="application/vnd.openxmlformats-officedocument.spreadsheetml.sheet.main+xml"/>
                        <Override PartName="/xl/worksheets/sheet1.xml" ContentType="application/vnd.openxmlformats-officedocument.spreadsheetml.worksheet+xml"/>
                    </Types>
        Dim rootRels = <Relationships xmlns="http://schemas.openxmlformats.org/package/2006/relationships">
                           <Relationship Id="rId1" Type="http://schemas.openxmlformats.org/officeDocument/2006/relationships/officeDocument" Target="xl/workbook.xml"/>
                       </Relationships>
        Dim book = <workbook xmlns="http://schemas.openxmlformats.org/spreadsheetml/2006/main" xmlns:r="http://schemas.openxmlformats.org/officeDocument/2006/relationships">
                       <sheets><sheet name=<%= Sheets.List(0).Name %> sheetId="1" r:id="rId1"/></sheets>
                   </workbook>
        Dim bookRels = <Relationships xmlns="http://schemas.openxmlformats.org/package/2006/relationships">
                           <Relationship Id="rId1" Type="http://schemas.openxmlformats.org/officeDocument/2006/relationships/worksheet" Target="worksheets/sheet1.xml"/>
                       </Relationships>

        Using zip As New ZipArchive(New FileStream(Filename, FileMode.Create), ZipArchiveMode.Create)
            Dim part = Sub(name As String, xml As XElement)
                           Using w As New StreamWriter(zip.CreateEntry(name).Open())
                               w.Write(xml.ToString(SaveOptions.DisableFormatting))
                           End Using
                       End Sub
            part("[Content_Types].xml", types)
            part("_rels/.rels", rootRels)
            part("xl/workbook.xml", book)
            part("xl/_rels/workbook.xml.rels", bookRels)
            part("xl/worksheets/sheet1.xml", Sheets.List(0).ToXml())
        End Using
    End Sub
End Class

Public Class Sheets
    Friend ReadOnly List As New List(Of Worksheet)

    ''' <summary>The sheet of that name.</summary>
    Default Public ReadOnly Property Item(ByVal Index As Object) As Object
        Get
            Return List.First(Function(s) s.Name = CStr(Index))
        End Get
    End Property
End Class

Public Class Worksheet
    Private ReadOnly book As Workbook
    Friend ReadOnly Name As String
    Public ReadOnly Property Cells As New Range

    Friend Sub New(ByVal book As Workbook, ByVal name As String)
        Me.book = book
        Me.Name = name
    End Sub

    ''' <summary>Saves the workbook this sheet is in.</summary>
    Public Sub SaveAs(ByVal Filename As String)
        book.Save(Filename)
    End Sub

    ''' <summary>The cells, rows and columns in ascending order, each as inline text.</summary>
    Friend Function ToXml() As XElement
        ' Nested literals must name the namespace again; once built, the root's declaration suffices.
        Dim sheet = <worksheet xmlns="http://schemas.openxmlformats.org/spreadsheetml/2006/main">
                        <sheetData>
                            <%= From r In Cells.Rows Select
                                <row xmlns="http://schemas.openxmlformats.org/spreadsheetml/2006/main" r=<%= r.Key %>>
                                    <%= From c In r.Value Select
                                        <c xmlns="http://schemas.openxmlformats.org/spreadsheetml/2006/main" r=<%= ColumnName(c.Key) & r.Key %> t="inlineStr"><is><t><%= Convert.ToString(c.Value) %></t></is></c> %>
                                </row> %>
                        </sheetData>
                    </worksheet>
        sheet.Descendants().Attributes().Where(Function(a) a.IsNamespaceDeclaration).Remove()
        Return sheet
    End Function

    ''' <summary>1 -> A, 26 -> Z, 27 -> AA.</summary>
    Private Shared Function ColumnName(ByVal column As Integer) As String
        Dim name = ""
        While column > 0
            name = Chr(65 + (column - 1) Mod 26) & name
            column = (column - 1) \ 26
        End While
        Return name
    End Function
End Class

''' <summary>A sheet's cells by row and column, both counted from 1.</summary>
Public Class Range
    Friend ReadOnly Rows As New SortedDictionary(Of Integer, SortedDictionary(Of Integer, Object))

    Default Public Property Item(ByVal RowIndex As Object, ByVal ColumnIndex As Object) As Object
        Get
            Dim row As SortedDictionary(Of Integer, Object) = Nothing
            Dim value As Object = Nothing
            If Rows.TryGetValue(CInt(RowIndex), row) Then row.TryGetValue(CInt(ColumnIndex), value)
            Return value
        End Get
        Set(ByVal value As Object)
            If Not Rows.ContainsKey(CInt(RowIndex)) Then Rows(CInt(RowIndex)) = New SortedDictionary(Of Integer, Object)
            Rows(CInt(RowIndex))(CInt(ColumnIndex)) = value
        End Set
    End Property
End Class
