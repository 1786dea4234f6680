''' <summary>
''' Plain property bag holding an integer id and driver, a Date thedate and ten string fields, with
''' no logic of its own.
''' </summary>
Public Class info
    Public Property id As Integer
    Public Property driver As Integer
    Public Property car As String
    Public Property mohon As String
    Public Property cityon As String
    Public Property jihaon As String
    Public Property mohof As String
    Public Property cityof As String
    Public Property jihaof As String
    Public Property moard As String
    Public Property thedate As Date
    Public Property dname As String
    Public Property dphone As String
End Class
