Imports Newtonsoft.Json

''' <summary>
''' The drivers who carried missions for the supplier chosen, in FrmZatyat's grid, with its print
''' and ID picture buttons.
''' </summary>
Public Class FrmReportByMared
    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Private Sub FrmReportByMared_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        bindlist()
        cmb.ValueMember = "id"
        cmb.SelectedIndex = -1
    End Sub

    Protected Overridable Sub bindlist()
        cmb.DataSource = lstmoared
        cmb.DisplayMember = "fullname"
    End Sub

    Protected Overrides Function chosen() As List(Of Drivers)
        If cmb.SelectedIndex < 0 Then Return New List(Of Drivers)
        Dim missions = JsonConvert.DeserializeObject(Of List(Of allof))(rw($"Select distinct driverid from allof where moaredid = {cmb.SelectedValue}"))
        Return lstdrivers.FindAll(Function(d) missions.Exists(Function(m) m.driverid = d.id))
    End Function

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        filer()
    End Sub
End Class
