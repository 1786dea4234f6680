''' <summary>
''' FrmReportIntelakJeha matching the start city instead of the start entity.
''' </summary>
Public Class FrmReportIntelakMadene
    Inherits FrmReportIntelakJeha

    Public Sub New()
        MyBase.New()
        cols = {"cityon"}
        Me.Name = "FrmReportIntelakMadene"
        Me.Text = "تقرير نقاط الانطلاق بحسب المدينة"
        label1.Text = Me.Text
        Label17.Text = "مدينة الانطلاق"
    End Sub
End Class
