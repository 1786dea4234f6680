' Lists missions from the allof table in a grid, either for one chosen driver or for all drivers,
' limited to a dtstart date range and filtered by completion state and by the bolisa flag. filer
' builds one of twelve SQL texts from the form's controls and the isdone field. It passes the text
' to rw, parses the returned JSON into allof objects and writes one grid row per mission. The
' caller must set isdone before the form loads, because Load uses it for the title and filer uses
' it for the query. Clicking a row's action cell hands that row's id to FrmMissionsMidy.
Imports Newtonsoft.Json

Public Class FrmReportMissionByDriver
    Public caser As Integer
    ''' <summary>
    ''' Selects the completion filter: 2 leaves out any done condition, and any other value is
    ''' written straight into "done = n". Load only sets a title for 0, 1 and 2.
    ''' </summary>
    Public isdone As Integer

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Close()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        WindowState = FormWindowState.Minimized
    End Sub
    ''' <summary>
    ''' Rebuilds the grid from scratch on each call. The count label is reset first, so it reads 0
    ''' whenever nothing is added.
    ''' </summary>
    Sub filer()
        lbquant.Text = "0"
        dgv.Rows.Clear()
        ' The query runs only when the all-drivers box is ticked or a driver is selected.
        ' Otherwise the grid is just emptied. Load leaves cmb at -1, so the first search needs one
        ' of the two.
        If ch.Checked OrElse cmb.SelectedIndex >= 0 Then
            Dim sq As String
            sq = ""
            If ch.Checked = False Then

                ' With isdone = 2 the done condition is omitted. cmbboloi then picks the bolisa
                ' condition: index 0 adds none, 1 adds bolisa = 1, and 2 adds bolisa = 0.
                If isdone = 2 Then

                    If cmbboloi.SelectedIndex = 0 Then
                        ' The subselects add the car number, the driver's full name and phone, the
                        ' org name and the moared name under the aliases carno, dname, dphone,
                        ' oname and mname. Deserialization fills the matching allof members from
                        ' these aliases. Both dates are formatted as yyyy-MM-dd with no time part.
                        sq = String.Format("Select *,(select moror + ' ' + no as carno from cars where cars.id = allof.carid)  as 'carno', (select fname + ' ' +fath + ' ' +  lname  from drivers where drivers.id = allof.driverid)  as 'dname' , (select mob1  from drivers where drivers.id = allof.driverid)  as 'dphone' , (select thename from orgna where orgna.id = allof.orgid)  as 'oname',(select fname + ' ' + lname as 'fullname' from moared where moared.id = allof.moaredid)  as 'mname'  from allof where  dtstart between '{0}' And '{1}' And driverid={2}", Format(dtf.Value, "yyyy-MM-dd"), Format(dtt.Value, "yyyy-MM-dd"), cmb.SelectedValue)
                    End If
                    If cmbboloi.SelectedIndex = 1 Then
                        sq = String.Format("Select *,(select moror + ' ' + no as carno from cars where cars.id = allof.carid)  as 'carno', (select fname + ' ' +fath + ' ' +  lname  from drivers where drivers.id = allof.driverid)  as 'dname' , (select mob1  from drivers where drivers.id = allof.driverid)  as 'dphone' , (select thename from orgna where orgna.id = allof.orgid)  as 'oname',(select fname + ' ' + lname as 'fullname' from moared where moared.id = allof.moaredid)  as 'mname'  from allof where   dtstart between '{0}' And '{1}' And bolisa = 1 And driverid={2}", Format(dtf.Value, "yyyy-MM-dd"), Format(dtt.Value, "yyyy-MM-dd"), cmb.SelectedValue)
                    End If
                    If cmbboloi.SelectedIndex = 2 Then
                        sq = String.Format("Select *,(select moror + ' ' + no as carno from cars where cars.id = allof.carid)  as 'carno', (select fname + ' ' +fath + ' ' +  lname  from drivers where drivers.id = allof.driverid)  as 'dname' , (select mob1  from drivers where drivers.id = allof.driverid)  as 'dphone' , (select thename from orgna where orgna.id = allof.orgid)  as 'oname',(select fname + ' ' + lname as 'fullname' from moared where moared.id = allof.moaredid)  as 'mname'  from allof where  dtstart between '{0}' And '{1}' And bolisa = 0 And driverid={2}", Format(dtf.Value, "yyyy-MM-dd"), Format(dtt.Value, "yyyy-MM-dd"), cmb.SelectedValue)
                    End If
                Else
                    If cmbboloi.SelectedIndex = 0 Then
                        ' Placeholder {0} takes isdone, so isdone = 1 yields "done =1". {3} takes
                        ' the driver id from cmb.SelectedValue.
                        sq = String.Format("Select *,(select moror + ' ' + no as carno from cars where cars.id = allof.carid)  as 'carno', (select fname + ' ' +fath + ' ' +  lname  from drivers where drivers.id = allof.driverid)  as 'dname' , (select mob1  from drivers where drivers.id = allof.driverid)  as 'dphone' , (select thename from orgna where orgna.id = allof.orgid)  as 'oname',(select fname + ' ' + lname as 'fullname' from moared where moared.id = allof.moaredid)  as 'mname'  from allof where  done ={0} And dtstart between '{1}' And '{2}' And driverid={3} ", isdone, Format(dtf.Value, "yyyy-MM-dd"), Format(dtt.Value, "yyyy-MM-dd"), cmb.SelectedValue)
                    End If
                    If cmbboloi.SelectedIndex = 1 Then
                        sq = String.Format("Select *,(select moror + ' ' + no as carno from cars where cars.id = allof.carid)  as 'carno', (select fname + ' ' +fath + ' ' +  lname  from drivers where drivers.id = allof.driverid)  as 'dname' , (select mob1  from drivers where drivers.id = allof.driverid)  as 'dphone' , (select thename from orgna where orgna.id = allof.orgid)  as 'oname',(select fname + ' ' + lname as 'fullname' from moared where moared.id = allof.moaredid)  as 'mname'  from allof where  done ={0} And dtstart between '{1}' And '{2}' And driverid={3} And bolisa = 1", isdone, Format(dtf.Value, "yyyy-MM-dd"), Format(dtt.Value, "yyyy-MM-dd"), cmb.SelectedValue)
                    End If
                    If cmbboloi.SelectedIndex = 2 Then
                        sq = String.Format("Select *,(select moror + ' ' + no as carno from cars where cars.id = allof.carid)  as 'carno', (select fname + ' ' +fath + ' ' +  lname  from drivers where drivers.id = allof.driverid)  as 'dname' , (select mob1  from drivers where drivers.id = allof.driverid)  as 'dphone' , (select thename from orgna where orgna.id = allof.orgid)  as 'oname',(select fname + ' ' + lname as 'fullname' from moared where moared.id = allof.moaredid)  as 'mname'  from allof where  done ={0} And dtstart between '{1}' And '{2}' And driverid={3} And bolisa = 0", isdone, Format(dtf.Value, "yyyy-MM-dd"), Format(dtt.Value, "yyyy-MM-dd"), cmb.SelectedValue)
                    End If
                End If
            Else
                ' Same six combinations as above, but without the driverid condition, so every
                ' driver's missions in the range are returned.
                If isdone = 2 Then

                    If cmbboloi.SelectedIndex = 0 Then
                        sq = String.Format("Select *,(select moror + ' ' + no as carno from cars where cars.id = allof.carid)  as 'carno', (select fname + ' ' +fath + ' ' +  lname  from drivers where drivers.id = allof.driverid)  as 'dname' , (select mob1  from drivers where drivers.id = allof.driverid)  as 'dphone' , (select thename from orgna where orgna.id = allof.orgid)  as 'oname',(select fname + ' ' + lname as 'fullname' from moared where moared.id = allof.moaredid)  as 'mname'  from allof where   dtstart between '{0}' And '{1}'", Format(dtf.Value, "yyyy-MM-dd"), Format(dtt.Value, "yyyy-MM-dd"))
                    End If
                    If cmbboloi.SelectedIndex = 1 Then
                        sq = String.Format("Select *,(select moror + ' ' + no as carno from cars where cars.id = allof.carid)  as 'carno', (select fname + ' ' +fath + ' ' +  lname  from drivers where drivers.id = allof.driverid)  as 'dname' , (select mob1  from drivers where drivers.id = allof.driverid)  as 'dphone' , (select thename from orgna where orgna.id = allof.orgid)  as 'oname',(select fname + ' ' + lname as 'fullname' from moared where moared.id = allof.moaredid)  as 'mname'  from allof where    dtstart between '{0}' And '{1}' And bolisa = 1", Format(dtf.Value, "yyyy-MM-dd"), Format(dtt.Value, "yyyy-MM-dd"))
                    End If
                    If cmbboloi.SelectedIndex = 2 Then
                        sq = String.Format("Select *,(select moror + ' ' + no as carno from cars where cars.id = allof.carid)  as 'carno', (select fname + ' ' +fath + ' ' +  lname  from drivers where drivers.id = allof.driverid)  as 'dname' , (select mob1  from drivers where drivers.id = allof.driverid)  as 'dphone' , (select thename from orgna where orgna.id = allof.orgid)  as 'oname',(select fname + ' ' + lname as 'fullname' from moared where moared.id = allof.moaredid)  as 'mname'  from allof where  dtstart between '{0}' And '{1}' And bolisa = 0", Format(dtf.Value, "yyyy-MM-dd"), Format(dtt.Value, "yyyy-MM-dd"))
                    End If
                Else
                    If cmbboloi.SelectedIndex = 0 Then
                        sq = String.Format("Select *,(select moror + ' ' + no as carno from cars where cars.id = allof.carid)  as 'carno', (select fname + ' ' +fath + ' ' +  lname  from drivers where drivers.id = allof.driverid)  as 'dname' , (select mob1  from drivers where drivers.id = allof.driverid)  as 'dphone' , (select thename from orgna where orgna.id = allof.orgid)  as 'oname',(select fname + ' ' + lname as 'fullname' from moared where moared.id = allof.moaredid)  as 'mname'  from allof where  done ={0} And dtstart between '{1}' And '{2}'", isdone, Format(dtf.Value, "yyyy-MM-dd"), Format(dtt.Value, "yyyy-MM-dd"))
                    End If
                    If cmbboloi.SelectedIndex = 1 Then
                        sq = String.Format("Select *,(select moror + ' ' + no as carno from cars where cars.id = allof.carid)  as 'carno', (select fname + ' ' +fath + ' ' +  lname  from drivers where drivers.id = allof.driverid)  as 'dname' , (select mob1  from drivers where drivers.id = allof.driverid)  as 'dphone' , (select thename from orgna where orgna.id = allof.orgid)  as 'oname',(select fname + ' ' + lname as 'fullname' from moared where moared.id = allof.moaredid)  as 'mname'  from allof where  done ={0} And dtstart between '{1}' And '{2}' And bolisa = 1", isdone, Format(dtf.Value, "yyyy-MM-dd"), Format(dtt.Value, "yyyy-MM-dd"))
                    End If
                    If cmbboloi.SelectedIndex = 2 Then
                        sq = String.Format("Select *,(select moror + ' ' + no as carno from cars where cars.id = allof.carid)  as 'carno', (select fname + ' ' +fath + ' ' +  lname  from drivers where drivers.id = allof.driverid)  as 'dname' , (select mob1  from drivers where drivers.id = allof.driverid)  as 'dphone' , (select thename from orgna where orgna.id = allof.orgid)  as 'oname',(select fname + ' ' + lname as 'fullname' from moared where moared.id = allof.moaredid)  as 'mname'  from allof where  done ={0} And dtstart between '{1}' And '{2}' And bolisa = 0", isdone, Format(dtf.Value, "yyyy-MM-dd"), Format(dtt.Value, "yyyy-MM-dd"))
                    End If
                End If
            End If

            ' rw receives the finished SQL text, and its result is treated as a JSON array of
            ' mission records.
            Dim st As String = rw(sq)

            Dim s As New List(Of allof)
            ' The list created on the line above is replaced by the deserialized one. JSON
            ' property names must match allof members for the values to arrive.
            s = JsonConvert.DeserializeObject(Of List(Of allof))(st)

            If s.Count = 0 Then
            Else
                ' Each record appends a row, and kk is the index of that newly added row.
                For i = 0 To s.Count - 1
                    dgv.Rows.Add()

                    Dim kk As Integer = dgv.Rows.Count - 1
                    ' Column 0 joins theref and ext with a backslash, so theref "12" and ext "A"
                    ' show as 12\A.
                    dgv.Item(0, kk).Value = s(i).theref + "\" + s(i).ext
                    dgv.Item(1, kk).Value = s(i).dname
                    dgv.Item(2, kk).Value = s(i).dphone
                    dgv.Item(3, kk).Value = s(i).carno

                    dgv.Item(4, kk).Value = s(i).jehaon
                    dgv.Item(5, kk).Value = s(i).jehaexpire
                    ' The time of day is dropped, so 14:30 on a day becomes midnight of that day.
                    ' Column indexes follow the designer's column order. dgv_CellClick also reads
                    ' 15, 18 and 19, so moving a column breaks both places.
                    dgv.Item(6, kk).Value = s(i).dtstart.Date
                    dgv.Item(7, kk).Value = s(i).dtend.Date
                    dgv.Item(8, kk).Value = s(i).alser
                    dgv.Item(9, kk).Value = s(i).help
                    dgv.Item(10, kk).Value = s(i).quant
                    dgv.Item(11, kk).Value = s(i).oname
                    dgv.Item(12, kk).Value = s(i).jehaexpire
                    dgv.Item(13, kk).Value = s(i).erias
                    ' Any done value other than 0 gets the first (executed) label. Only 0 switches
                    ' it to the second.
                    Dim r1 As String = "تم التنفيذ"
                    If s(i).done = 0 Then r1 = "لم تنفذ"
                    dgv.Item(14, kk).Value = r1
                    dgv.Item(15, kk).Value = s(i).id
                    ' Only bolisa = 1 gets the second label. Every other value, including 0, keeps
                    ' the first.
                    Dim r2 As String = "بدون بوليصة"
                    If s(i).bolisa = 1 Then r2 = "مع بوليصة"
                    dgv.Item(16, kk).Value = r2
                    dgv.Item(17, kk).Value = s(i).notes

                    ' These fixed texts mark the cells in columns 18 and 19 that dgv_CellClick
                    ' responds to.
                    dgv.Item(18, kk).Value = "عرض و تعديل"
                    dgv.Item(19, kk).Value = "تكرار"

                    ' Column 20 holds theref on its own, without the ext suffix shown in column 0.
                    dgv.Item(20, kk).Value = s(i).theref

                Next
                ' The label shows the grid's row count after all records are added.
                lbquant.Text = dgv.Rows.Count
            End If

        End If
    End Sub
    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click
        ' filer runs only when this button is clicked. Changing dates, driver or filters does not
        ' refresh the grid by itself.
        filer()
    End Sub

    Private Sub FrmReportMissionByDriver_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Both pickers start at the current date, so the first search covers a single day until
        ' the user widens the range.
        dtf.Value = Now
        dtt.Value = Now
        ' The title follows isdone for 0, 1 and 2. Any other value keeps the designer's title,
        ' which label1 then copies.
        If isdone = 1 Then
            Text = "المهمات المنفذة بحسب السائق"
        End If
        If isdone = 0 Then
            Text = "المهمات الغير منفذة بحسب السائق"
        End If
        If isdone = 2 Then
            Text = "المهمات بحسب السائق"
        End If

        label1.Text = Text
        ' lstdrivers supplies the driver list. ValueMember "id" makes cmb.SelectedValue the driver
        ' id that filer places in driverid = {n}.
        cmb.DataSource = lstdrivers
        cmb.DisplayMember = "threenames"
        cmb.ValueMember = "id"
        cmb.SelectedIndex = -1
        ' Index 0 means no bolisa condition in filer's queries.
        cmbboloi.SelectedIndex = 0
    End Sub

    Private Sub dgv_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgv.CellClick
        ' Negative indexes come from header clicks and are ignored. A click on any data cell
        ' stores the row's id from column 15 in FrmMissionsMidy.idd. Val turns an empty or
        ' non-numeric cell into 0.
        If e.ColumnIndex >= 0 AndAlso e.RowIndex >= 0 Then
            FrmMissionsMidy.idd = CInt(Val(dgv.Item(15, e.RowIndex).Value))
            ' Column 18 opens FrmMissionsMidy with the edit mode text, and column 19 opens it with
            ' the repeat mode text. Both go through f with the same idd.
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

    Private Sub ch_CheckedChanged(sender As Object, e As EventArgs) Handles ch.CheckedChanged
        ' Ticking the box clears and disables the driver list, so filer takes the all-drivers
        ' queries. Unticking only re-enables cmb, and a driver must be chosen again.
        If ch.Checked = True Then
            cmb.SelectedIndex = -1
            cmb.Enabled = False
        Else
            cmb.Enabled = True

        End If
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' Printing happens only when the grid has rows. The grid itself is passed to theprint.
        If dgv.Rows.Count <> 0 Then
            Dim p As New Printing
            p.theprint(dgv)
        End If
    End Sub

    ''' <summary>
    ''' Nothing runs on a bolisa filter change. The new choice takes effect at the next filer call.
    ''' </summary>
    Private Sub cmbboloi_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbboloi.SelectedIndexChanged

    End Sub
End Class
