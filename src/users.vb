''' <summary>
''' Record with integer id, lvl and del beside string fullname and pass.
''' </summary>
Public Class users
    Public Property id As Integer
    Public Property fullname As String
    Public Property pass As String
    Public Property lvl As Integer
    Public Property del As Integer
End Class
