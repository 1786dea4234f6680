''' <summary>
''' Plain data holder for a driver record: auto-implemented properties with no logic or validation,
''' so integers default to 0 and strings to Nothing. Ids such as almalekid sit beside their matching
''' name strings.
''' </summary>
Public Class Drivers
    Public Property id As Integer
    Public Property fname As String
    Public Property lname As String
    Public Property fath As String
    Public Property natio As String
    Public Property ident As String
    Public Property mob1 As String
    Public Property mob2 As String
    Public Property malekornot As String
    Public Property notes As String
    Public Property del As Integer
    Public Property fullname As String
    Public Property almalekid As Integer
    Public Property almalekname As String
    Public Property carid As Integer
    Public Property threenames As String
End Class
