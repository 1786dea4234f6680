''' <summary>
''' The missions of the typed reference (caser "all", "notdone" or "done", set before it opens), in
''' FrmReportsRefDetailsBymoaredDriver's grid without its supplier or driver choice.
''' </summary>
Public Class FrmReportsRefDetails
    Inherits FrmReportsRefDetailsBymoaredDriver

    Public Sub New()
        MyBase.New()
        Me.Name = "FrmReportsRefDetails"
        lb.Visible = False
        cmb.Visible = False
    End Sub

    Private Sub FrmReportsRefDetails_Load(sender As Object, e As EventArgs) Handles Me.Load
        Select Case caser
            Case "all"
                Me.Text = "جميع مهمات الريفرنس"
            Case "notdone"
                Me.Text = "المهمات الغير منفذة للريفرنس"
            Case "done"
                Me.Text = "المهمات المنفذة للريفرنس"
        End Select
        label1.Text = Me.Text
    End Sub
End Class
