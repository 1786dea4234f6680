''' <summary>
''' The missions whose start date lies between the two dates, written out as Printing.theprint
''' writes them and shown through the excl.frx template, whose window exports them.
''' </summary>
Public Class FrmExportingExcel
    Inherits FrmAllMissions

    Public Sub New()
        MyBase.New()
        template = "excl"
        Me.Name = "FrmExportingExcel"
        Me.Text = "تصدير إلى إكسل"
        Button2.Text = "تصدير"
    End Sub
End Class
