Imports Newtonsoft.Json

Public Class FrmReportMission
    Public caser As Integer
    Public isdone As Integer
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Me.Close()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Me.WindowState = FormWindowState.Minimized
    End Sub

    Private Sub FrmReportMission_Load(sender As Object, e As EventArgs) Handles Me.Load
        dtf.Value = Now
        dtt.Value = Now
        If isdone = 1 Then

            Me.Text = "المهمات المنفذة بحسب التاريخ"
        Else

            Me.Text = "المهمات الغير منفذة بحسب التاريخ"

        End If
        label1.Text = Me.Text
        cmbboloi.SelectedIndex = 0


    End Sub

    Private Sub FrmReportMission_Shown(sender As Object, e As EventArgs) Handles Me.Shown

    End Sub

    Sub filer()


        dgv.Rows.Clear()
        lbquant.Text = "0"
        Dim mysql As String = ""
        If cmbboloi.SelectedIndex = 0 Then
            mysql = String.Format("Select *,(select moror + ' ' + no as carno from cars where cars.id = allof.carid)  as 'carno', (select fname + ' ' +fath + ' ' +  lname  from drivers where drivers.id = allof.driverid)  as 'dname' , (select mob1  from drivers where drivers.id = allof.driverid)  as 'dphone' , (select thename from orgna where orgna.id = allof.orgid)  as 'oname',(select fname + ' ' + lname as 'fullname' from moared where moared.id = allof.moaredid)  as 'mname'  from allof where done ={0} And dtstart between '{1}' And '{2}' ", isdone, Format(dtf.Value, "yyyy-MM-dd"), Format(dtt.Value, "yyyy-MM-dd"))
        End If
        If cmbboloi.SelectedIndex = 1 Then
            mysql = String.Format("Select *,(select moror + ' ' + no as carno from cars where cars.id = allof.carid)  as 'carno', (select fname + ' ' +fath + ' ' +  lname  from drivers where drivers.id = allof.driverid)  as 'dname' , (select mob1  from drivers where drivers.id = allof.driverid)  as 'dphone' , (select thename from orgna where orgna.id = allof.orgid)  as 'oname',(select fname + ' ' + lname as 'fullname' from moared where moared.id = allof.moaredid)  as 'mname'  from allof where done ={0} And dtstart between '{1}' And '{2}' And bolisa = 1", isdone, Format(dtf.Value, "yyyy-MM-dd"), Format(dtt.Value, "yyyy-MM-dd"))

        End If
        If cmbboloi.SelectedIndex = 2 Then
            mysql = String.Format("Select *,(select moror + ' ' + no as carno from cars where cars.id = allof.carid)  as 'carno', (select fname + ' ' +fath + ' ' +  lname  from drivers where drivers.id = allof.driverid)  as 'dname' , (select mob1  from drivers where drivers.id = allof.driverid)  as 'dphone' , (select thename from orgna where orgna.id = allof.orgid)  as 'oname',(select fname + ' ' + lname as 'fullname' from moared where moared.id = allof.moaredid)  as 'mname'  from allof where done ={0} And dtstart between '{1}' And '{2}' And bolisa = 0  ", isdone, Format(dtf.Value, "yyyy-MM-dd"), Format(dtt.Value, "yyyy-MM-dd"))

        End If

        Dim show As String = ConnectToHtmlServer.rw(mysql)
        Dim items As List(Of allof) = New List(Of allof)()

        items = JsonConvert.DeserializeObject(Of List(Of allof))(show)
        If items.Count <> 0 Then

            For I As Integer = 0 To items.Count - 1
                dgv.Rows.Add()
                Dim lastrow As Integer = dgv.Rows.Count - 1
                dgv.Item(0, lastrow).Value = items(I).theref & "\" & items(I).ext
                dgv.Item(1, lastrow).Value = items(I).dname
                dgv.Item(2, lastrow).Value = items(I).dphone
                dgv.Item(3, lastrow).Value = items(I).carno
                dgv.Item(4, lastrow).Value = items(I).jehaon
                dgv.Item(5, lastrow).Value = items(I).jehaexpire
                dgv.Item(6, lastrow).Value = items(I).dtstart.Date
                dgv.Item(7, lastrow).Value = items(I).dtend.Date
                dgv.Item(8, lastrow).Value = items(I).alser
                dgv.Item(9, lastrow).Value = items(I).help
                dgv.Item(10, lastrow).Value = items(I).quant
                dgv.Item(11, lastrow).Value = items(I).oname
                dgv.Item(12, lastrow).Value = items(I).jehaexpire
                dgv.Item(13, lastrow).Value = items(I).erias
                Dim stu As String = "تم التنفيذ"
                If items(I).done = 0 Then
                    stu = "لم تنفذ"
                End If
                dgv.Item(14, lastrow).Value = stu
                dgv.Item(15, lastrow).Value = items(I).id
                Dim stu2 As String = "بدون بوليصة"
                If items(I).bolisa = 1 Then
                    stu2 = "مع بوليصة"

                End If
                dgv.Item(16, lastrow).Value = stu2
                dgv.Item(17, lastrow).Value = items(I).notes
                dgv.Item(18, lastrow).Value = "عرض و تعديل"
                dgv.Item(19, lastrow).Value = "تكرار"
                dgv.Item(20, lastrow).Value = items(I).theref

            Next
            lbquant.Text = dgv.Rows.Count

        End If
    End Sub

    Private Sub dgv_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgv.CellContentClick

    End Sub

    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click
        filer()
    End Sub

    Private Sub dgv_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgv.CellClick
        If (e.ColumnIndex >= 0 AndAlso e.RowIndex >= 0) Then
            FrmMissionsMidy.idd = CInt(Val(dgv.Item(15, e.RowIndex).Value))
            If e.ColumnIndex = 18 Then
                FrmMissionsMidy.caser = "تعديل"
                publican.f(FrmMissionsMidy)
            End If
            If e.ColumnIndex = 19 Then
                FrmMissionsMidy.caser = "تكرار"
                publican.f(FrmMissionsMidy)
            End If

        End If


    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        If dgv.Rows.Count <> 0 Then
            Dim prin As New Printing
            prin.theprint(dgv)

        End If
    End Sub
End Class
