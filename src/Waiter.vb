''' <summary>
''' Shown by rw while the gateway answers q; the answer goes to httpresu and the dialog closes.
''' </summary>
Public Class Waiter
    Public q As String
    Private Async Sub Waiter_Shown(sender As Object, e As EventArgs) Handles MyBase.Shown
        Try
            ' Yields first, so a call that fails at once closes the dialog only after Shown returns;
            ' under Mono a dialog closed inside Shown never raises Shown again.
            Await Task.Yield()
            httpresu = Await ask()
        Catch ex As Exception
            httpresu = ex.Message
        End Try
        Me.Close()
    End Sub

    ''' <summary>
    ''' The gateway's answer this dialog waits for.
    ''' </summary>
    Protected Overridable Function ask() As Task(Of String)
        Return qu(q)
    End Function
End Class
