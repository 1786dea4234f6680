''' <summary>
''' Groups server, database, user and password settings with a string q, all unvalidated.
''' </summary>
Public Class decodequiry
    Public Property ServerName As String
    Public Property DatabaseName As String
    Public Property DatabaseUser As String
    Public Property DatabasePassword As String
    Public Property q As String
End Class
