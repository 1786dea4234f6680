' Shows, in a grid, the allof rows for one entry chosen in cmb whose dtstart falls between two
' picked dates, filtered by the form's isdone value and by a three-way bolisa choice. The caller
' sets isdone before the form loads. Load uses it to pick the title and binds cmb. Button8 runs
' filer, which queries through ConnectToHtmlServer.rw and fills the grid. Clicking column 18 or 19
' of a row opens FrmMissionsMidy for that row's id, and Button2 prints the grid.
Imports Newtonsoft.Json

Public Class FrmReportMissionByMoard
    Public caser As Integer
    ''' <summary>
    ''' Goes straight into the done filter of every query, and a value of 1 picks the first title on
    ''' load.
    ''' </summary>
    Public isdone As Integer
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Me.Close()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Me.WindowState = FormWindowState.Minimized
    End Sub
    ''' <summary>
    ''' Picks one of three queries by cmbboloi: index 0 applies no bolisa filter, 1 requires bolisa
    ''' = 1 and 2 requires bolisa = 0. It then deserializes the JSON reply into a list of allof and
    ''' writes one grid row per item.
    ''' </summary>
    Sub filer()
        dgv.Rows.Clear()
        lbquant.Text = "0"
        ' The grid is cleared and the count reset first, so having nothing selected in cmb leaves
        ' an empty grid showing "0".
        If cmb.SelectedIndex >= 0 Then

        Else
            Return
        End If
        Dim sql As String = ""
        If cmbboloi.SelectedIndex = 0 Then
            ' The date bounds are put into the query as date-only text in yyyy-MM-dd form, and
            ' BETWEEN includes both ends.
            sql = String.Format("Select *,(select moror + ' ' + no as carno from cars where cars.id = allof.carid)  as 'carno', (select fname + ' ' +fath + ' ' +  lname  from drivers where drivers.id = allof.driverid)  as 'dname' , (select mob1  from drivers where drivers.id = allof.driverid)  as 'dphone' , (select thename from orgna where orgna.id = allof.orgid)  as 'oname',(select fname + ' ' + lname as 'fullname' from moared where moared.id = allof.moaredid)  as 'mname'  from allof where done ={0} And dtstart between '{1}' And '{2}' And moaredid={3} ", isdone, Format(dtf.Value, "yyyy-MM-dd"), Format(dtt.Value, "yyyy-MM-dd"), cmb.SelectedValue)
        End If
        If cmbboloi.SelectedIndex = 1 Then
            sql = String.Format("Select *,(select moror + ' ' + no as carno from cars where cars.id = allof.carid)  as 'carno', (select fname + ' ' +fath + ' ' +  lname  from drivers where drivers.id = allof.driverid)  as 'dname' , (select mob1  from drivers where drivers.id = allof.driverid)  as 'dphone' , (select thename from orgna where orgna.id = allof.orgid)  as 'oname',(select fname + ' ' + lname as 'fullname' from moared where moared.id = allof.moaredid)  as 'mname'  from allof where done ={0} And dtstart between '{1}' And '{2}' And moaredid={3} And bolisa = 1 ", isdone, Format(dtf.Value, "yyyy-MM-dd"), Format(dtt.Value, "yyyy-MM-dd"), cmb.SelectedValue)
        End If
        If cmbboloi.SelectedIndex = 2 Then
            sql = String.Format("Select *,(select moror + ' ' + no as carno from cars where cars.id = allof.carid)  as 'carno', (select fname + ' ' +fath + ' ' +  lname  from drivers where drivers.id = allof.driverid)  as 'dname' , (select mob1  from drivers where drivers.id = allof.driverid)  as 'dphone' , (select thename from orgna where orgna.id = allof.orgid)  as 'oname',(select fname + ' ' + lname as 'fullname' from moared where moared.id = allof.moaredid)  as 'mname'  from allof where done ={0} And dtstart between '{1}' And '{2}' And moaredid={3} And bolisa = 0", isdone, Format(dtf.Value, "yyyy-MM-dd"), Format(dtt.Value, "yyyy-MM-dd"), cmb.SelectedValue)

        End If

        Dim strJsonResult As String = ConnectToHtmlServer.rw(sql)
        Dim lst As New List(Of allof)
        lst = JsonConvert.DeserializeObject(Of List(Of allof))(strJsonResult)
        ' With no rows returned, the grid stays empty and the count keeps the "0" set above.
        If lst.Count = 0 Then
            Return
        End If
        For i As Integer = 0 To lst.Count - 1
            dgv.Rows.Add()
            ' Rows.Add appends at the end, so the last index is the row just added.
            Dim nrow As Integer = dgv.Rows.Count - 1
            ' Joins theref and ext with a backslash, so theref "12" and ext "A" show as "12\A".
            dgv.Item(0, nrow).Value = lst(i).theref + "\" + lst(i).ext
            dgv.Item(1, nrow).Value = lst(i).dname
            dgv.Item(2, nrow).Value = lst(i).dphone
            dgv.Item(3, nrow).Value = lst(i).carno
            dgv.Item(4, nrow).Value = lst(i).jehaon
            dgv.Item(5, nrow).Value = lst(i).jehaexpire
            dgv.Item(6, nrow).Value = lst(i).dtstart.Date
            dgv.Item(7, nrow).Value = lst(i).dtend.Date
            dgv.Item(8, nrow).Value = lst(i).alser
            dgv.Item(9, nrow).Value = lst(i).help
            dgv.Item(10, nrow).Value = lst(i).quant
            dgv.Item(11, nrow).Value = lst(i).oname
            dgv.Item(12, nrow).Value = lst(i).jehaexpire
            dgv.Item(13, nrow).Value = lst(i).erias
            Dim sstate As String = "تم التنفيذ"
            ' Only a done value of 0 switches to the second label, and any other value keeps the
            ' first.
            If lst(i).done = 0 Then sstate = "لم تنفذ"
            dgv.Item(14, nrow).Value = sstate
            ' dgv_CellClick reads the row id back from column 15, so this column must keep that
            ' position.
            dgv.Item(15, nrow).Value = lst(i).id
            Dim sbolisa As String = "بدون بوليصة"
            If lst(i).bolisa = 1 Then sbolisa = "مع بوليصة"
            dgv.Item(16, nrow).Value = sbolisa
            dgv.Item(17, nrow).Value = lst(i).notes
            ' Columns 18 and 19 hold fixed texts that act as action links, and dgv_CellClick
            ' handles clicks on them by column index.
            dgv.Item(18, nrow).Value = " عرض و تعديل"
            dgv.Item(19, nrow).Value = "تكرار"
            dgv.Item(20, nrow).Value = lst(i).theref
        Next
        ' The count comes from the grid's row count after filling.
        lbquant.Text = dgv.Rows.Count
    End Sub

    Private Sub dgv_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgv.CellContentClick

    End Sub

    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click
        filer()
    End Sub

    Private Sub FrmReportMissionByMoard_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        dtf.Value = Now

        dtt.Value = Now
        If isdone = 1 Then
            Me.Text = "المهمات المنفذة بحسب المورد"
        Else
            Me.Text = "المهمات الغير منفذة بحسب المورد"
        End If
        label1.Text = Me.Text

        cmb.DataSource = publican.lstmoared
        cmb.DisplayMember = "fullname"
        cmb.ValueMember = "id"
        ' Starts with no entry selected, so filer returns early until the user picks one.
        cmb.SelectedIndex = -1
        ' Index 0 means no bolisa filter by default.
        cmbboloi.SelectedIndex = 0

    End Sub

    Private Sub dgv_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgv.CellClick
        ' Header clicks arrive with a negative row or column index and are ignored.
        If e.ColumnIndex >= 0 Then
            If e.RowIndex >= 0 Then

                ' The id is passed on every cell click, but the other form is opened only for
                ' columns 18 and 19, each with its own caser text.
                FrmMissionsMidy.idd = Val(dgv.Item(15, e.RowIndex).Value)
                If e.ColumnIndex = 18 Then


                    FrmMissionsMidy.caser = "تعديل"
                    f(FrmMissionsMidy)

                End If

                If e.ColumnIndex = 19 Then

                    FrmMissionsMidy.caser = "تكرار"
                    f(FrmMissionsMidy)

                End If

            End If
        End If

    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' Printing is skipped when the grid has no rows.
        If dgv.Rows.Count = 0 Then
            Return
        End If
        Dim pr As New Printing
        pr.theprint(dgv)

    End Sub
End Class
