Imports Newtonsoft.Json
Public Class FrmReportMissionByREf
    Public caser As Integer
    Public isdone As Integer
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Me.Close()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click

        Me.WindowState = FormWindowState.Minimized
    End Sub
    Sub filer()
        dgv.Rows.Clear()
        lbquant.Text = "0"

        If txref.Text.Length = 0 Then Exit Sub
        Dim qry As String = ""
        If cmbboloi.SelectedIndex = 0 Then
            qry = "Select *,(select moror + ' ' + no as carno from cars where cars.id = allof.carid)  as 'carno', " _
                & "(select fname + ' ' +fath + ' ' +  lname  from drivers where drivers.id = allof.driverid)  as 'dname' , " _
                & "(select mob1  from drivers where drivers.id = allof.driverid)  as 'dphone' , " _
                & "(select thename from orgna where orgna.id = allof.orgid)  as 'oname',(select fname + ' ' + lname as 'fullname' from moared where moared.id = allof.moaredid)  as 'mname'  from allof where done =" & isdone & " And theref = '" & txref.Text.Trim.Replace("'", "''") & "' "
        End If
        If cmbboloi.SelectedIndex = 1 Then
            qry = "Select *,(select moror + ' ' + no as carno from cars where cars.id = allof.carid)  as 'carno', " _
                & "(select fname + ' ' +fath + ' ' +  lname  from drivers where drivers.id = allof.driverid)  as 'dname' , " _
                & "(select mob1  from drivers where drivers.id = allof.driverid)  as 'dphone' , " _
                & "(select thename from orgna where orgna.id = allof.orgid)  as 'oname',(select fname + ' ' + lname as 'fullname' from moared where moared.id = allof.moaredid)  as 'mname'  from allof where done =" & isdone & " And theref = '" & txref.Text.Trim.Replace("'", "''") & "' And bolisa = 1 "
        End If
        If cmbboloi.SelectedIndex = 2 Then
            qry = "Select *,(select moror + ' ' + no as carno from cars where cars.id = allof.carid)  as 'carno', " _
                & "(select fname + ' ' +fath + ' ' +  lname  from drivers where drivers.id = allof.driverid)  as 'dname' , " _
                & "(select mob1  from drivers where drivers.id = allof.driverid)  as 'dphone' , " _
               & "(select thename from orgna where orgna.id = allof.orgid)  as 'oname',(select fname + ' ' + lname as 'fullname' from moared where moared.id = allof.moaredid)  as 'mname'  from allof where done =" & isdone & " And theref = '" & txref.Text.Trim.Replace("'", "''") & "' And bolisa = 0 "
        End If
        Dim str = rw(qry)
        Dim res As New List(Of allof)
        res = JsonConvert.DeserializeObject(Of List(Of allof))(str)
        If res.Count = 0 Then Exit Sub
        For i = 0 To res.Count - 1

            dgv.Rows.Add()
            Dim tot = dgv.Rows.Count - 1
            dgv.Item(0, tot).Value = res.Item(i).theref & "\" & res.Item(i).ext
            dgv.Item(1, tot).Value = res.Item(i).dname
            dgv.Item(2, tot).Value = res.Item(i).dphone
            dgv.Item(3, tot).Value = res.Item(i).carno
            dgv.Item(4, tot).Value = res.Item(i).jehaon
            dgv.Item(5, tot).Value = res.Item(i).jehaexpire
            dgv.Item(6, tot).Value = res.Item(i).dtstart.Date
            dgv.Item(7, tot).Value = res.Item(i).dtend.Date
            dgv.Item(8, tot).Value = res.Item(i).alser
            dgv.Item(9, tot).Value = res.Item(i).help
            dgv.Item(10, tot).Value = res.Item(i).quant
            dgv.Item(11, tot).Value = res.Item(i).oname
            dgv.Item(12, tot).Value = res.Item(i).jehaexpire
            dgv.Item(13, tot).Value = res.Item(i).erias
            Dim done As String = "تم التنفيذ"
            If (res.Item(i).done = 0) Then
                done = "لم تنفذ"
            End If
            dgv.Item(14, tot).Value = done
            dgv.Item(15, tot).Value = res.Item(i).id
            Dim bolisa As String = "بدون بوليصة"
            If res.Item(i).bolisa = 1 Then
                bolisa = "مع بوليصة"
            End If
            dgv.Item(16, tot).Value = bolisa
            dgv.Item(17, tot).Value = res.Item(i).notes
            dgv.Item(18, tot).Value = "عرض و تعديل"
            dgv.Item(19, tot).Value = "تكرار"
            dgv.Item(20, tot).Value = res.Item(i).theref

        Next
        lbquant.Text = dgv.Rows.Count
    End Sub

    Private Sub dgv_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgv.CellContentClick

    End Sub

    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click
        filer()
    End Sub

    Private Sub FrmReportMissionByREf_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If isdone = 1 Then
            Me.Text = "المهمات المنفذة بحسب الريفرنس"
        Else
            Me.Text = "المهمات الغير منفذة بحسب الريفرنس"
        End If
        label1.Text = Me.Text
        cmbboloi.SelectedIndex = 0
    End Sub

    Private Sub dgv_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgv.CellClick
        If e.ColumnIndex >= 0 AndAlso e.RowIndex >= 0 Then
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
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        If dgv.Rows.Count = 0 Then Exit Sub

        Call New Printing().theprint(dgv)
    End Sub
End Class
