''' <summary>
''' Property bag with an integer id and eight strings; fullname is stored separately, not built from
''' fname and lname.
''' </summary>
Public Class malek
    Public Property id As Integer
    Public Property fname As String
    Public Property lname As String
    Public Property trade As String
    Public Property city As String
    Public Property mob1 As String
    Public Property mob2 As String
    Public Property notes As String
    Public Property fullname As String
End Class
