''' <summary>
''' Shown by rw while the gateway answers q; the answer goes to httpresu and the dialog closes.
''' </summary>
Public Class Waiter
    Public q As String
    Private Async Sub Waiter_Shown(sender As Object, e As EventArgs) Handles MyBase.Shown
        Try
            httpresu = Await qu(q)
        Catch ex As Exception
            httpresu = ex.Message
        End Try
        Me.Close()
    End Sub
End Class
