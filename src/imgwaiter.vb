''' <summary>
''' Shown by bsmloadimage while the gateway stores img; the answer goes to httpresu and the dialog
''' closes.
''' </summary>
Public Class imgwaiter
    Inherits Waiter
    Public img As Image
    Public drvORmission As String

    Protected Overrides Function ask() As Task(Of String)
        Return uploadimage(q, img, drvORmission)
    End Function
End Class
