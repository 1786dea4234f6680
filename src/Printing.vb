Imports FastReport

Public Class Printing
    ''' <summary>
    ''' Writes the grid rows to all.csv beside the executable, then opens the template .frx from the
    ''' same folder, bound to that file.
    ''' </summary>
    Public Sub theprint(ByRef dgv As DataGridView, Optional template As String = "allreport")

        Dim report1 As New Report()

        Dim path As String = ""
        Dim csvpath As String = ""
        Dim basePath As String = My.Application.Info.DirectoryPath

        ' A trailing backslash is added so the file names below join onto the folder path.
        If Not basePath.Trim.EndsWith("\") Then basePath = basePath.Trim + "\"
        path = basePath.Trim + template + ".frx"
        csvpath = basePath.Trim + "all.csv"

        If IO.File.Exists(csvpath) Then
            Kill(csvpath)
        End If

        Dim thewrite As String = ""
        For i = 0 To dgv.Rows.Count - 1
            ' Columns go out in a fixed order (13, 14, 9, 8 … 0, 16, 17), and 15 is skipped. With
            ' no header row, the template matches fields by position, so this order must stay in
            ' step with it. Columns 7 and 6 must parse as dates, or CDate throws.
            thewrite += $"{dgv.Item(13, i).Value}^{dgv.Item(14, i).Value}^{dgv.Item(9, i).Value}^{dgv.Item(8, i).Value}^{dgv.Item(12, i).Value}^{dgv.Item(11, i).Value}^{dgv.Item(10, i).Value}^{Format(CDate(dgv.Item(7, i).Value.ToString), "dd/MM/yyyy")}^{Format(CDate(dgv.Item(6, i).Value.ToString), "dd/MM/yyyy")}^{dgv.Item(5, i).Value}^{dgv.Item(4, i).Value}^{dgv.Item(3, i).Value}^{dgv.Item(2, i).Value}^{dgv.Item(1, i).Value}^{dgv.Item(0, i).Value}^{dgv.Item(16, i).Value}^{dgv.Item(17, i).Value}{Environment.NewLine}"

        Next

        IO.File.WriteAllText(csvpath, thewrite)

        report1.Report.Load(path)
        ' Codepage 65001 is UTF-8, which matches WriteAllText's default. The caret separator and
        ' the absence of a header row match the file written above.
        Dim dataString1$ = "CsvFile=" + csvpath + ";Codepage=65001;Separator=^;" +
                                            "FieldNamesInFirstString=false;" +
                                            "RemoveQuotationMarks=true;" +
                                            "ConvertFieldTypes=false;"

        ' The template's first connection is taken to be the CSV source and is pointed at the
        ' freshly written file.
        report1.Dictionary.Connections(0).ConnectionString = dataString1
        report1.SetParameterValue("Connection", dataString1)

        report1.Show()

    End Sub
End Class
