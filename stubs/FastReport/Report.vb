' Stand-in for the FastReport library (not served by any registry here): only the members the
' program calls. Load reads an .frx template's title and the captions of its data source's
' columns; Show opens a window with that title and a grid of the rows of the CSV file that the
' template's first connection string names.
Imports System.IO
Imports System.Text
Imports System.Xml.Linq

Namespace FastReport
    Public Class DataConnection
        Public Property ConnectionString As String = ""
    End Class

    Public Class ReportDictionary
        Public ReadOnly Property Connections As New List(Of DataConnection)
    End Class

    Public Class Report
        Public ReadOnly Property Dictionary As New ReportDictionary
        Public ReadOnly Property Title As String = ""
        Public ReadOnly Property Captions As New List(Of String)
        Public ReadOnly Property Parameters As New Dictionary(Of String, Object)

        Public ReadOnly Property Report As Report
            Get
                Return Me
            End Get
        End Property

        Public Sub Load(path As String)
            Dim doc = XDocument.Load(path)
            Dictionary.Connections.Clear()
            Captions.Clear()
            For Each conn In doc.Descendants().Where(Function(x) x.Name.LocalName.EndsWith("DataConnection"))
                Dictionary.Connections.Add(New DataConnection With {.ConnectionString = If(conn.Attribute("ConnectionString")?.Value, "")})
            Next
            For Each col In doc.Descendants("Column")
                Captions.Add(If(col.Attribute("Alias")?.Value, col.Attribute("Name")?.Value))
            Next
            Dim text = doc.Descendants("ReportTitleBand").Descendants("TextObject").FirstOrDefault()
            _Title = If(text?.Attribute("Text")?.Value, If(doc.Root.Attribute("ReportInfo.Name")?.Value, ""))
        End Sub

        Public Sub SetParameterValue(name As String, value As Object)
            Parameters(name) = value
        End Sub

        ''' <summary>
        ''' The rows of the CSV file named by the first connection string, split by its separator.
        ''' </summary>
        Public Function ReadRows() As List(Of String())
            Dim settings As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
            For Each part In Dictionary.Connections(0).ConnectionString.Split(";"c)
                Dim eq = part.IndexOf("="c)
                If eq > 0 Then settings(part.Substring(0, eq).Trim) = part.Substring(eq + 1)
            Next
            Dim sep = If(settings.ContainsKey("Separator"), settings("Separator"), ",")
            Dim enc = If(settings.ContainsKey("Codepage"), Encoding.GetEncoding(CInt(settings("Codepage"))), Encoding.UTF8)
            Dim lines = File.ReadAllLines(settings("CsvFile"), enc).Where(Function(l) l <> "").ToList()
            If settings.ContainsKey("FieldNamesInFirstString") AndAlso settings("FieldNamesInFirstString").ToLower = "true" AndAlso lines.Count > 0 Then lines.RemoveAt(0)
            Dim unquote = settings.ContainsKey("RemoveQuotationMarks") AndAlso settings("RemoveQuotationMarks").ToLower = "true"
            Return lines.Select(Function(l) l.Split({sep}, StringSplitOptions.None).Select(Function(v) If(unquote, v.Trim(""""c), v)).ToArray()).ToList()
        End Function

        ''' <summary>
        ''' Opens the report window; it is not modal, as a preview beside the program.
        ''' </summary>
        Public Sub Show()
            Dim rows = ReadRows()
            Dim frm As New Form With {.Text = Title, .Name = "ReportWindow", .Width = 900, .Height = 500, .RightToLeft = RightToLeft.Yes}
            Dim grid As New DataGridView With {.Dock = DockStyle.Fill, .Name = "grid", .AllowUserToAddRows = False, .ReadOnly = True}
            Dim count = Math.Max(Captions.Count, If(rows.Count = 0, 0, rows.Max(Function(r) r.Length)))
            For i = 0 To count - 1
                grid.Columns.Add("Column" & (i + 1), If(i < Captions.Count, Captions(i), ""))
            Next
            For Each r In rows
                grid.Rows.Add(r.Cast(Of Object).ToArray())
            Next
            frm.Controls.Add(grid)
            frm.Controls.Add(New Label With {.Text = Title, .Dock = DockStyle.Top, .Name = "title"})
            frm.Show()
        End Sub
    End Class
End Namespace
