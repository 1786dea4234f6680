''' <summary>
''' Flat record made only of auto-implemented properties, with no behavior. Integer links (driverid,
''' carid, orgid, moaredid) sit alongside ready-made display strings (dname, mname, oname, dphone,
''' carno). Several fields come in parallel "on" and "expire" sets of date, moh, city and jeha. It
''' also records the creating and updating user names with their timestamps. Unset DateTime
''' properties hold DateTime.MinValue, integers 0 and strings Nothing.
''' </summary>
Public Class allof
    Public Property id As Integer
    Public Property gid As String
    Public Property dton As DateTime
    Public Property mohon As String
    Public Property cityon As String
    Public Property jehaon As String
    Public Property dtexpire As DateTime
    Public Property mohexpire As String
    Public Property cityexpire As String
    Public Property jehaexpire As String
    Public Property driverid As Integer
    Public Property carid As Integer
    Public Property theref As String
    Public Property dtstart As DateTime
    Public Property dtend As DateTime
    Public Property orgid As Integer
    Public Property moaredid As Integer
    Public Property help As String
    Public Property quant As String
    Public Property erias As String
    Public Property done As Integer
    Public Property alser As String
    Public Property dname As String
    Public Property mname As String
    Public Property oname As String
    Public Property dphone As String
    Public Property carno As String
    Public Property cnt As Integer
    Public Property newautodate As DateTime
    Public Property newuser As String
    Public Property updateuser As String
    Public Property updateautodate As DateTime
    Public Property ext As String
    Public Property notes As String
    Public Property bolisa As Integer
End Class
