' Lists missions whose start date falls in a chosen range, lets the user open one for editing or
' duplication, and prints the list. filer sends one SQL query, with subqueries adding car, driver,
' phone, organisation and moared names, through ConnectToHtmlServer.rw, deserializes the JSON into
' allof records and writes each into fixed grid columns. dgv_CellClick reads the mission id back
' from column 15, so filer and the click handler must agree on column layout.
Imports Newtonsoft.Json
Public Class FrmAllMissions
    ''' <summary>
    ''' The report template the print button shows the rows through; FrmExportingExcel uses excl.
    ''' </summary>
    Protected template As String = "allreport"
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Me.Close()
    End Sub
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Me.WindowState = FormWindowState.Minimized
    End Sub
    Public Sub filer()
        ' Clearing here keeps rows from an earlier range out of the new result, and lets the row
        ' count below equal the records just added.
        lbquant.Text = "0"
        Me.dgv.Rows.Clear()
        ' Both dates are formatted as yyyy-MM-dd with no time part, so picking the same day in dtf
        ' and dtt compares dtstart against that single date string at both ends.
        Dim msql As String = String.Format("Select *,(select moror + ' ' + no as carno from cars where cars.id = allof.carid)  as 'carno', (select fname + ' ' +fath + ' ' +  lname  from drivers where drivers.id = allof.driverid)  as 'dname' , (select mob1  from drivers where drivers.id = allof.driverid)  as 'dphone' , (select thename from orgna where orgna.id = allof.orgid)  as 'oname',(select fname + ' ' + lname as 'fullname' from moared where moared.id = allof.moaredid)  as 'mname'  from allof where dtstart between '{0}' And '{1}'", Format(dtf.Value, "yyyy-MM-dd"), Format(dtt.Value, "yyyy-MM-dd"))
        Dim json = ConnectToHtmlServer.rw(msql)
        Dim allof As New List(Of allof)
        allof = JsonConvert.DeserializeObject(Of List(Of allof))(json)
        If allof.Count <> 0 Then
            For i As Integer = 0 To allof.Count - 1
                dgv.Rows.Add()
                Dim lastrow As Integer = dgv.Rows.Count - 1
                ' Reference and extension joined with a backslash, e.g. theref 12 and ext 3 show
                ' as "12\3".
                dgv.Item(0, lastrow).Value = allof(i).theref & "\" & allof(i).ext
                dgv.Item(1, lastrow).Value = allof(i).dname
                dgv.Item(2, lastrow).Value = allof(i).dphone
                dgv.Item(3, lastrow).Value = allof(i).carno
                dgv.Item(4, lastrow).Value = allof(i).jehaon
                dgv.Item(5, lastrow).Value = allof(i).jehaexpire
                dgv.Item(6, lastrow).Value = allof(i).dtstart.Date
                dgv.Item(7, lastrow).Value = allof(i).dtend.Date
                dgv.Item(8, lastrow).Value = allof(i).alser
                dgv.Item(9, lastrow).Value = allof(i).help
                dgv.Item(10, lastrow).Value = allof(i).quant
                dgv.Item(11, lastrow).Value = allof(i).oname
                dgv.Item(12, lastrow).Value = allof(i).jehaexpire
                dgv.Item(13, lastrow).Value = allof(i).erias
                ' The status defaults to the done label; only done = 0 gives the not-done label,
                ' so any other value counts as done.
                Dim ddone As String = "تم التنفيذ"
                If allof(i).done = 0 Then
                    ddone = "لم تنفذ"
                End If
                dgv.Item(14, lastrow).Value = ddone
                ' Column 15 holds the id that dgv_CellClick reads back.
                dgv.Item(15, lastrow).Value = allof(i).id
                ' Likewise only bolisa = 1 gives the with-policy label; every other value shows
                ' without policy.
                Dim bol As String = "بدون بوليصة"
                If allof(i).bolisa = 1 Then
                    bol = "مع بوليصة"
                End If
                dgv.Item(16, lastrow).Value = bol
                dgv.Item(17, lastrow).Value = allof(i).notes
                ' These captions mark columns 18 and 19, which dgv_CellClick treats as the edit
                ' and repeat actions.
                dgv.Item(18, lastrow).Value = "عرض و تعديل"
                dgv.Item(19, lastrow).Value = "تكرار"
                dgv.Item(20, lastrow).Value = allof(i).theref
            Next
            ' Reached only when records came back; otherwise the count stays "0" from the reset
            ' above.
            lbquant.Text = dgv.Rows.Count
        End If
    End Sub

    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click
        filer()
    End Sub

    Private Sub FrmAllMissions_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Both pickers start at today, so the first search covers today's missions.
        dtf.Value = Now
        dtt.Value = Now
        label1.Text = Me.Text
    End Sub

    Private Sub dgv_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgv.CellClick
        ' Header clicks give negative indexes and are ignored.
        If e.ColumnIndex >= 0 AndAlso e.RowIndex >= 0 Then
            ' The id is set before the column check, so clicking any data cell updates
            ' FrmMissionsMidy.idd even when no form is opened.
            FrmMissionsMidy.idd = CInt(Val(dgv.Item(15, e.RowIndex).Value))
            If e.ColumnIndex = 18 Then
                FrmMissionsMidy.caser = "تعديل"
                f(FrmMissionsMidy)
            End If
            If e.ColumnIndex = 19 Then
                FrmMissionsMidy.caser = "تكرار"
                f(FrmMissionsMidy)
            End If
        End If
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' Printing is skipped when the grid is empty.
        If dgv.Rows.Count <> 0 Then
            Dim pr As New Printing
            pr.theprint(dgv, template)
        End If
    End Sub
End Class
