' Shows records from the info table dated on or after the picked date, lets the user delete or
' edit a row, and prints the grid through a FastReport template. informer builds the query, passes
' it to rw and deserializes the returned JSON into info objects, adding one grid row for each.
' Each row keeps its record id in column 11, which the cell-click handler reads back. The column
' layout written by informer must stay in step with what dgv_CellClick and prnt read. Printing
' writes the grid to a caret-separated file beside the executable and points the report at that
' file.
Imports Newtonsoft.Json
Imports System.IO
Imports FastReport
Public Class FrmAllReportRehlat
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Me.Close()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Me.WindowState = FormWindowState.Minimized
    End Sub

    Private Sub FrmAllReportRehlat_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        label1.Text = Me.Text
        ' informer formats this value as yyyy-MM-dd, so the time is dropped and a first search
        ' covers records from today on.
        dtf.Value = Now()
    End Sub
    Private Sub FrmAllReportRehlat_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        dgv.Rows.Clear()
    End Sub

    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click
        informer()
    End Sub

    Private Sub dgv_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgv.CellClick

        If e.ColumnIndex >= 0 AndAlso e.RowIndex >= 0 Then
            ' Column 12 holds the delete label set by informer. The grid is reloaded only when rw
            ' replies "OK", with case and surrounding spaces ignored.
            If e.ColumnIndex = 12 Then
                Dim nuse As Integer = Val(dgv.Item(11, e.RowIndex).Value)
                If MsgBox("هل أنت متأكد من حذف هذه الحركة ؟", MsgBoxStyle.YesNo, "حذف") = MsgBoxResult.No Then Exit Sub
                Dim a = String.Format("Delete  from info where id = {0}", nuse)
                If rw(a).Trim.ToUpper = "OK" Then
                    informer()
                End If
            End If
            ' Column 13 holds the edit label. The grid is not reloaded after the dialog closes.
            If e.ColumnIndex = 13 Then
                FrmInfoModi.oldid = Val(dgv.Item(11, e.RowIndex).Value)
                FrmInfoModi.k = 1
                FrmInfoModi.ShowDialog()
            End If
        End If

    End Sub
    Sub informer()
        dgv.Rows.Clear()
        lbquant.Text = "0"
        ' Driver name and phone come from subqueries matched on info.driver. The date is compared
        ' as a yyyy-MM-dd string.
        Dim q = String.Format("Select *,(Select fname + ' ' + fath + ' ' + lname from drivers where drivers.id = info.driver) as 'dname' ,(Select mob1 from drivers where drivers.id = info.driver) as 'dphone' from info where thedate >= '{0}'", Format(dtf.Value, "yyyy-MM-dd"))
        Dim b As String = rw(q)
        Dim info As New List(Of info)
        info = JsonConvert.DeserializeObject(Of List(Of info))(b)
        ' An empty result leaves the grid cleared and the count at zero.
        If info.Count = 0 Then Exit Sub
        For i As Integer = 0 To info.Count - 1
            dgv.Rows.Add()
            Dim L = dgv.Rows.Count - 1
            dgv.Item(0, L).Value = Format(info(i).thedate, "dd/MM/yyyy")
            dgv.Item(1, L).Value = info(i).dname
            dgv.Item(2, L).Value = info(i).dphone
            dgv.Item(3, L).Value = info(i).car
            dgv.Item(4, L).Value = info(i).mohon
            dgv.Item(5, L).Value = info(i).cityon
            dgv.Item(6, L).Value = info(i).jihaon
            dgv.Item(7, L).Value = info(i).mohof
            dgv.Item(8, L).Value = info(i).cityof
            dgv.Item(9, L).Value = info(i).jihaof
            dgv.Item(10, L).Value = info(i).moard
            dgv.Item(11, L).Value = info(i).id

            dgv.Item(12, L).Value = "حذف"
            dgv.Item(13, L).Value = "تعديل"
        Next
        lbquant.Text = dgv.Rows.Count
    End Sub
    Sub prnt()
        Dim Report As New Report
        Dim pathrep$ = ""
        Dim pathcsv$ = ""
        Dim executable_path$ = My.Application.Info.DirectoryPath
        If Not executable_path.Trim.EndsWith("\") Then executable_path = executable_path.Trim & "\"
        pathrep = executable_path.Trim & "drvmove.frx" 'file report location
        pathcsv = executable_path.Trim & "drv.csv"
        ' The file is deleted and rewritten on every print, so it only ever holds the current
        ' grid.
        If File.Exists(pathcsv) Then Kill(pathcsv)
        Dim s$ = ""
        For i As Integer = 0 To dgv.Rows.Count - 1
            ' Columns are written in reverse order, 10 down to 0. Columns 9, 8 and 7, and then 6,
            ' 5 and 4, are joined with " - " into one field each. That gives seven fields per
            ' line, followed by a trailing caret.
            s = s & String.Format("{0}^{1} - {2} - {3}^{4} - {5} - {6}^{7}^{8}^{9}^{10}^", dgv.Item(10, i).Value, dgv.Item(9, i).Value, dgv.Item(8, i).Value, dgv.Item(7, i).Value, dgv.Item(6, i).Value, dgv.Item(5, i).Value, dgv.Item(4, i).Value, dgv.Item(3, i).Value, dgv.Item(2, i).Value, dgv.Item(1, i).Value, dgv.Item(0, i).Value) + Environment.NewLine
        Next i
        File.WriteAllText(pathcsv, s)
        Report.Report.Load(pathrep)
        ' The separator matches the caret used when writing the file. No header row is read, and
        ' codepage 65001 reads the file as UTF-8.
        Dim strConnection = "CsvFile=" & pathcsv & ";Codepage=65001;Separator=^;FieldNamesInFirstString=false;RemoveQuotationMarks=true;ConvertFieldTypes=true;"
        ' This assumes the template defines at least one connection. The same string is also
        ' passed as the Connection parameter.
        Report.Dictionary.Connections(0).ConnectionString = strConnection
        Report.SetParameterValue("Connection", strConnection)

        Report.Show()
    End Sub
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' With no rows, nothing is printed.
        If dgv.Rows.Count = 0 Then Exit Sub
        prnt()
    End Sub

    Private Sub dgv_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgv.CellContentClick

    End Sub
End Class
