Option Explicit On
Imports Newtonsoft.Json

Public Class FrmReportsRefDetailsBymoaredDriver
    Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Me.Close()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Me.WindowState = FormWindowState.Minimized
    End Sub
    Public refo As String
    Public jeha As String
    Public count As String
    Public caser As String
    Private Sub FrmReportsRefDetailsBymoaredDriver_Load(sender As Object, e As EventArgs) Handles Me.Load
        Select Case caser
            Case "moared"
                Me.Text = "المهمات  المنفذة و الغير منفذة لهذا المورد"
                lb.Text = "اسم المورد"

            Case "driver"
                Me.Text = "المهمات  المنفذة و الغير منفذة لهذا السائق"
                lb.Text = "اسم السائق"
        End Select
        label1.Text = Me.Text
        lbcount.Text = "0"

    End Sub

    Private Sub FrmReportsRefDetailsBymoaredDriver_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        If caser = "driver" Then
            cmb.DataSource = lstdrivers
            cmb.DisplayMember = "threenames"
        Else
            cmb.DataSource = lstmoared
            cmb.DisplayMember = "fullname"
        End If
        cmb.ValueMember = "id"
        cmb.SelectedIndex = -1

    End Sub
    Public Sub filer()
        lbcount.Text = "0"
        dgv.Rows.Clear()
        If txref.Text.Length = 0 Then
            Return
        End If
        Dim varer As String = ""
        Select Case caser
            Case "moared"
                varer = String.Format("Select *,(select moror + ' ' + no as carno from cars where cars.id = allof.carid)  as 'carno', (select fname + ' ' +fath + ' ' +  lname  from drivers where drivers.id = allof.driverid)  as 'dname' , (select mob1  from drivers where drivers.id = allof.driverid)  as 'dphone' , (select thename from orgna where orgna.id = allof.orgid)  as 'oname'  from allof where moaredid= '{0}' And theref ='{1}'", cmb.SelectedValue, txref.Text.Trim().Replace("'", "''"))
            Case "driver"
                varer = String.Format("Select *,(select moror + ' ' + no as carno from cars where cars.id = allof.carid)  as 'carno', (select fname + ' ' +fath + ' ' +  lname  from drivers where drivers.id = allof.driverid)  as 'dname' , (select mob1  from drivers where drivers.id = allof.driverid)  as 'dphone' , (select thename from orgna where orgna.id = allof.orgid)  as 'oname'  from allof where driverid= '{0}' And theref ='{1}'", cmb.SelectedValue, txref.Text.Trim().Replace("'", "''"))
            Case "all", "notdone", "done"
                ' FrmReportsRefDetails: every mission of the reference, or only those not done or done.
                varer = String.Format("Select *,(select moror + ' ' + no as carno from cars where cars.id = allof.carid)  as 'carno', (select fname + ' ' +fath + ' ' +  lname  from drivers where drivers.id = allof.driverid)  as 'dname' , (select mob1  from drivers where drivers.id = allof.driverid)  as 'dphone' , (select thename from orgna where orgna.id = allof.orgid)  as 'oname'  from allof where theref ='{0}'", txref.Text.Trim().Replace("'", "''")) & If(caser = "all", "", $" And done = {If(caser = "done", 1, 0)}")

        End Select

        Dim reder1 As String = rw(varer)

        Dim ls11 As New List(Of allof)
        ls11 = JsonConvert.DeserializeObject(Of List(Of allof))(reder1)

        For i As Integer = 0 To ls11.Count - 1


            dgv.Rows.Add()
            Dim u = dgv.Rows.Count - 1
            dgv.Item(0, u).Value = ls11.Item(i).dname
            dgv.Item(1, u).Value = ls11.Item(i).dphone
            dgv.Item(2, u).Value = ls11.Item(i).carno
            dgv.Item(3, u).Value = ls11.Item(i).mohon & " " & ls11.Item(i).cityon & " " & ls11.Item(i).jehaon
            dgv.Item(4, u).Value = ls11.Item(i).mohexpire & " " & ls11.Item(i).cityexpire & " " & ls11.Item(i).jehaexpire
            dgv.Item(5, u).Value = ls11.Item(i).dtstart.Date
            dgv.Item(6, u).Value = ls11.Item(i).dtend.Date
            dgv.Item(7, u).Value = ls11.Item(i).alser
            dgv.Item(8, u).Value = ls11.Item(i).help
            dgv.Item(9, u).Value = ls11.Item(i).quant
            dgv.Item(10, u).Value = ls11.Item(i).oname
            dgv.Item(11, u).Value = ls11.Item(i).jehaexpire
            dgv.Item(12, u).Value = ls11.Item(i).erias
            Dim sto As String = "تم التنفيذ"
            If ls11.Item(i).done = 0 Then
                sto = "لم تنفذ"
            End If
            dgv.Item(13, u).Value = sto
            dgv.Item(14, u).Value = ls11.Item(i).id
            dgv.Item(15, u).Value = "عرض و تعديل"
            dgv.Item(16, u).Value = "تكرار"
            dgv.Item(17, u).Value = ls11.Item(i).theref

        Next
        lbcount.Text = dgv.Rows.Count
    End Sub
    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click
        filer()


    End Sub

    Private Sub dgv_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgv.CellContentClick

    End Sub

    Private Sub dgv_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgv.CellClick
        If e.ColumnIndex >= 0 AndAlso e.RowIndex >= 0 Then
            FrmMissionsMidy.idd = CInt(Val(dgv.Item(14, e.RowIndex).Value))

            If e.ColumnIndex = 15 Then
                FrmMissionsMidy.caser = "تعديل"
                f(FrmMissionsMidy)
            End If
            If e.ColumnIndex = 16 Then
                FrmMissionsMidy.caser = "تكرار"
                f(FrmMissionsMidy)
            End If

        End If
    End Sub
End Class
