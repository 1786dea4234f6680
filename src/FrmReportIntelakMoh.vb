''' <summary>
''' FrmReportIntelakJeha matching the start province instead of the start entity.
''' </summary>
Public Class FrmReportIntelakMoh
    Inherits FrmReportIntelakJeha

    Public Sub New()
        MyBase.New()
        cols = {"mohon"}
        Me.Name = "FrmReportIntelakMoh"
        Me.Text = "تقرير نقاط الانطلاق بحسب المحافظة"
        label1.Text = Me.Text
        Label17.Text = "محافظة الانطلاق"
    End Sub
End Class
