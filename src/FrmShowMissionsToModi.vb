Imports Newtonsoft.Json
Public Class FrmShowMissionsToModi
    Public caser, isdone As Integer

    ''' <summary>
    ''' Only closes the form.
    ''' </summary>
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Me.Close()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Me.WindowState = FormWindowState.Minimized
    End Sub

    Private Sub FrmShowMissionsToModi_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Text = "تعديل المهمات"
        label1.Text = Me.Text
    End Sub
    ''' <summary>
    ''' Reloads the grid with every allof row whose theref equals the trimmed txref text, doubling
    ''' single quotes inside the value; each row also pulls car number, driver name and phone, org
    ''' and moared names through subqueries.
    ''' </summary>
    Public Sub filer()
        ' Clears the grid first so that repeated searches, such as the one after a delete, do not
        ' stack duplicate rows.
        dgv.Rows.Clear()
        Dim s As String = "Select *,(select moror + ' ' + no as carno from cars where cars.id = allof.carid)  as 'carno', (select fname + ' ' +fath + ' ' +  lname  from drivers where drivers.id = allof.driverid)  as 'dname' , (select mob1 from drivers where drivers.id = allof.driverid)  as 'dphone' , (select thename from orgna where orgna.id = allof.orgid)  as 'oname',(select fname + ' ' + lname as 'fullname' from moared where moared.id = allof.moaredid)  as 'mname'  from allof where theref = '{0}'"
        Dim ss As String = String.Format(s, txref.Text.Trim.Replace("'", "''"))
        ' The server returns the result as JSON, which is read into a list of allof objects.
        Dim all As String = ConnectToHtmlServer.rw(ss)
        Dim myall As New List(Of allof)
        myall = JsonConvert.DeserializeObject(Of List(Of allof))(all)
        If myall.Count <> 0 Then
            For i As Integer = 0 To myall.Count - 1
                dgv.Rows.Add()
                Dim x = dgv.Rows.Count - 1
                dgv.Item(0, x).Value = myall.Item(i).dname
                dgv.Item(1, x).Value = myall.Item(i).dphone
                dgv.Item(2, x).Value = myall.Item(i).carno
                dgv.Item(3, x).Value = myall.Item(i).jehaon
                dgv.Item(4, x).Value = myall.Item(i).jehaexpire
                dgv.Item(5, x).Value = Format(myall.Item(i).dtstart, "dd/MM/yyyy")
                dgv.Item(6, x).Value = Format(myall.Item(i).dtend, "dd/MM/yyyy")
                ' Columns 7 to 9 hold the action captions that dgv_CellClick checks by column
                ' index.
                dgv.Item(7, x).Value = "تعديل"
                dgv.Item(8, x).Value = "تكرار"
                dgv.Item(9, x).Value = "حذف"
                ' Column 10 keeps the row id, which dgv_CellClick reads back with Val, so a
                ' missing value gives 0.
                dgv.Item(10, x).Value = myall.Item(i).id
            Next
        End If
    End Sub

    Private Sub dgv_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgv.CellContentClick

    End Sub

    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click
        filer()
    End Sub

    Private Sub dgv_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgv.CellClick
        ' A negative index means a header cell was clicked, so such clicks are ignored.
        If (e.RowIndex >= 0 AndAlso e.ColumnIndex >= 0) Then
            Dim id As Integer = Val(dgv.Item(10, e.RowIndex).Value)
            If e.ColumnIndex = 7 Then
                ' Closing the default instance first means the next access builds a fresh form,
                ' which then receives the new idd and caser before publican.f is called.
                Missions.FrmMissionsMidy.Close()
                Missions.FrmMissionsMidy.idd = id
                Missions.FrmMissionsMidy.caser = "تعديل"
                publican.f(Missions.FrmMissionsMidy)
                Me.Close()
            ElseIf e.ColumnIndex = 8 Then
                Missions.FrmMissionsMidy.Close()
                Missions.FrmMissionsMidy.caser = "تكرار"
                Missions.FrmMissionsMidy.idd = id
                publican.f(Missions.FrmMissionsMidy)
                Me.Close()
            ElseIf e.ColumnIndex = 9 Then
                If MsgBox("متأكد من حذف هذه المهمة ؟؟", MsgBoxStyle.YesNo, "حذف مهمة") = vbNo Then
                    Exit Sub
                End If
                ' id is an Integer from Val, so it goes into the SQL without quoting.
                Dim s As String = "Delete from allof where id = {0}"
                Dim ss As String = String.Format(s, id)
                ConnectToHtmlServer.rw(ss)
                ' Reloads the grid so the deleted mission no longer appears.
                filer()
            End If
        End If
    End Sub
End Class
