' Lists records from the allof table whose start and expiry region names match the two combo
' selections, and lets the user open, repeat or delete a record from the grid. Load fills both
' combos from copies of lsmohafaza, and the search button runs filer, which queries through rw and
' refills dgv. Grid clicks read the record id from column 6 to open FrmMissionsMidy or to delete a
' row and search again.
Option Strict Off
Imports Newtonsoft.Json

Public Class FrmReportAlser
    Public caser As Integer
    ''' <summary>
    ''' Each combo gets its own copy of the list, because two controls bound to the same list share
    ''' one binding position, and a pick in one would change the other.
    ''' </summary>
    Dim ls1 As New List(Of mohafaza)
    Dim ls2 As New List(Of mohafaza)
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Me.Close()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Me.WindowState = FormWindowState.Minimized
    End Sub

    Private Sub FrmReportAlser_Load(sender As Object, e As EventArgs) Handles Me.Load
        For i = 0 To lsmohafaza.Count - 1
            ls1.Add(New mohafaza With {.id = lsmohafaza(i).id, .thename = lsmohafaza(i).thename, .notes = lsmohafaza(i).notes})
            ls2.Add(New mohafaza With {.id = lsmohafaza(i).id, .thename = lsmohafaza(i).thename, .notes = lsmohafaza(i).notes})
        Next
        cmbon.DataSource = ls1
        cmbon.DisplayMember = "thename"
        cmbon.ValueMember = "id"
        ' Binding selects the first item by default, so both combos are set back to empty here.
        cmbon.SelectedIndex = -1
        cmbof.DataSource = ls2
        cmbof.DisplayMember = "thename"
        cmbof.ValueMember = "id"
        cmbof.SelectedIndex = -1
    End Sub

    Private Sub FrmReportAlser_Shown(sender As Object, e As EventArgs) Handles Me.Shown

    End Sub

    Sub filer()
        dgv.Rows.Clear()
        lbquant.Text = "0"
        ' The query matches on the names shown in the combos, not their ids. Single quotes are
        ' doubled so that a name like a'b is sent as a''b and stays one literal. The subqueries
        ' add the driver's full name and mobile number.
        Dim ss As String = String.Format("Select *, (select fname + ' ' +fath + ' ' +  lname  from drivers where drivers.id = allof.driverid)  as 'dname' , (select mob1  from drivers where drivers.id = allof.driverid)  as 'dphone' from allof Where mohon='{0}' And mohexpire = '{1}' ", cmbon.Text.Trim().Replace("'", "''"), cmbof.Text.Trim().Replace("'", "''"))
        Dim s = rw(ss)
        Dim lz As New List(Of allof)
        lz = JsonConvert.DeserializeObject(Of List(Of allof))(s)
        ' When nothing matches, the grid stays cleared and the count stays at 0.
        If lz.Count = 0 Then Exit Sub
        For j = 0 To lz.Count - 1
            dgv.Rows.Add()
            dgv.Item(0, dgv.Rows.Count - 1).Value = lz(j).theref & "\" & lz(j).ext
            dgv.Item(1, dgv.Rows.Count - 1).Value = lz(j).mohon & " - " & lz(j).cityon & " - " & lz(j).jehaon
            dgv.Item(2, dgv.Rows.Count - 1).Value = lz(j).mohexpire & " - " & lz(j).cityexpire & " - " & lz(j).jehaexpire
            dgv.Item(3, dgv.Rows.Count - 1).Value = lz(j).dtstart.Date
            dgv.Item(4, dgv.Rows.Count - 1).Value = lz(j).dtend.Date
            dgv.Item(5, dgv.Rows.Count - 1).Value = lz(j).alser
            ' Column 6 holds the record id that dgv_CellClick reads back.
            dgv.Item(6, dgv.Rows.Count - 1).Value = lz(j).id
            dgv.Item(7, dgv.Rows.Count - 1).Value = "عرض و تعديل"
            dgv.Item(8, dgv.Rows.Count - 1).Value = "تكرار"
            dgv.Item(9, dgv.Rows.Count - 1).Value = "حذف"
        Next
        lbquant.Text = dgv.Rows.Count
    End Sub
    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click
        filer()
    End Sub

    Private Sub dgv_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgv.CellContentClick

    End Sub

    Private Sub dgv_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgv.CellClick
        ' Clicks on header cells give an index of -1 and are ignored.
        If e.ColumnIndex >= 0 And e.RowIndex >= 0 Then
            FrmMissionsMidy.idd = Val(dgv.Item(6, e.RowIndex).Value)
            If e.ColumnIndex = 7 Then FrmMissionsMidy.caser = "تعديل" : f(FrmMissionsMidy)
            If e.ColumnIndex = 8 Then FrmMissionsMidy.caser = "تكرار" : f(FrmMissionsMidy)
            If e.ColumnIndex = 9 Then
                If MsgBox("متأكد من حذف هذه المهمة ؟؟", MsgBoxStyle.YesNo, "حذف مهمة") = vbNo Then Exit Sub
                ' Val yields a number, so the id is written into the statement unquoted. Calling
                ' filer afterwards repeats the current search so the grid and count refresh.
                ConnectToHtmlServer.rw(String.Format("Delete from allof where id = {0}", Val(dgv.Item(6, e.RowIndex).Value)))
                filer()
            End If
        End If
    End Sub


End Class
