''' <summary>
''' Shown by bsmloadimage while the gateway stores img; the answer goes to httpresu and the dialog
''' closes.
''' </summary>
Public Class imgwaiter
    Public q As String
    Public img As Image
    Public drvORmission As String
    Private Async Sub imgwaiter_Shown(sender As Object, e As EventArgs) Handles MyBase.Shown
        Try
            httpresu = Await uploadimage(q, img, drvORmission)
        Catch ex As Exception
            httpresu = ex.Message
        End Try
        Me.Close()
    End Sub
End Class
