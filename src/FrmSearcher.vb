''' <summary>
''' FrmReportIntelakJeha looking for the typed text in every text of the missions, whatever their
''' dates.
''' </summary>
Public Class FrmSearcher
    Inherits FrmReportIntelakJeha

    Public Sub New()
        MyBase.New()
        cols = {"theref", "ext", "mohon", "cityon", "jehaon", "mohexpire", "cityexpire", "jehaexpire", "alser", "erias", "help", "notes"}
        bydate = False
        Me.Name = "FrmSearcher"
        Me.Text = "بحث في المهمات"
        label1.Text = Me.Text
        Label17.Text = "كلمة البحث"
        For Each c As Control In {dtf, dtt, Label2, Label20}
            c.Visible = False
        Next
    End Sub
End Class
