''' <summary>
''' Record with an integer id, plus string gid, thename and kind.
''' </summary>
Public Class pathes
    Public Property id As Integer
    Public Property gid As String
    Public Property thename As String
    Public Property kind As String

End Class
