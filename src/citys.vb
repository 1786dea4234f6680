''' <summary>
''' Property-only record pairing thename with a mohid and mohname.
''' </summary>
Public Class citys
    Public Property id As Integer
    Public Property thename As String
    Public Property mohid As Integer
    Public Property mohname As String
End Class
