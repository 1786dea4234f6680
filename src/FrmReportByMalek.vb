''' <summary>
''' The drivers whose owner is the one chosen, in FrmReportByMared's form.
''' </summary>
Public Class FrmReportByMalek
    Inherits FrmReportByMared

    Public Sub New()
        MyBase.New()
        Me.Name = "FrmReportByMalek"
        Me.Text = "السائقين بحسب المالك"
        lb.Text = "اسم المالك"
    End Sub

    Protected Overrides Sub bindlist()
        cmb.DataSource = lstmalek
        cmb.DisplayMember = "fullname"
    End Sub

    Protected Overrides Function chosen() As List(Of Drivers)
        If cmb.SelectedIndex < 0 Then Return New List(Of Drivers)
        Return lstdrivers.FindAll(Function(d) d.almalekid = cmb.SelectedValue)
    End Function
End Class
