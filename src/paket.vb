Public Class paket
    Public Property thename As String
    Public Property drvORmission As String
    Public Property pi As Byte()
End Class
