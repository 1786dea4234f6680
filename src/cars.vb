''' <summary>
''' Property-only record. Every field except id is a String, so values such as no are kept as
''' unchecked text.
''' </summary>
Public Class cars
    Public Property id As Integer
    Public Property no As String
    Public Property moror As String
    Public Property kind As String
    Public Property colr As String
    Public Property modl As String
    Public Property details As String
    Public Property allof As String
    Public Property moror_no As String
End Class
