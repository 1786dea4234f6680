''' <summary>
''' Shows a driver's ID picture, handed over in img.
''' </summary>
Public Class FrmIdenntImage
    Public img As Image

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Me.Close()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Me.WindowState = FormWindowState.Minimized
    End Sub

    Private Sub FrmIdenntImage_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        label1.Text = Me.Text
        pic.Image = img
    End Sub
End Class
