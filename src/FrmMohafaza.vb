Imports Newtonsoft.Json

''' <summary>
''' The provinces: FrmOrga on the mohafaza table, refreshing lsmohafaza.
''' </summary>
Public Class FrmMohafaza
    Inherits FrmOrga

    Public Sub New()
        MyBase.New()
        tablename = "mohafaza"
        Me.Name = "FrmMohafaza"
        Me.Text = "المحافظات"
    End Sub

    Protected Overrides Sub setlist(rr As String)
        lsmohafaza = JsonConvert.DeserializeObject(Of List(Of mohafaza))(rr)
    End Sub
End Class
