''' <summary>
''' Same shape as mohafaza: an integer id, thename and notes.
''' </summary>
Public Class orgna
    Public Property id As Integer
    Public Property thename As String
    Public Property notes As String
End Class
