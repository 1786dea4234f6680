Imports System.Net

''' <summary>
''' Shows the ID picture at imgpath on the gateway, or the placeholder when it has none.
''' </summary>
Public Class FrmViewPic
    Inherits FrmIdenntImage
    Public imgpath As String

    Public Sub New()
        MyBase.New()
        Me.Name = "FrmViewPic"
    End Sub

    Private Sub FrmViewPic_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        pic.Image = Nothing
        Try
            Dim request As HttpWebRequest = HttpWebRequest.Create(imgpath)
            Dim response As HttpWebResponse = request.GetResponse()
            pic.Image = Image.FromStream(response.GetResponseStream())
        Catch ex As Exception
            If ex.Message.Contains("404") Then
                pic.Image = My.Resources.ide
            Else
                MsgBox(ex.Message)
            End If
        End Try
    End Sub
End Class
