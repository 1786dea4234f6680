''' <summary>
''' The lists every form binds to, loaded by FrmBasic and refreshed by the forms that change them,
''' and the user who logged in.
''' </summary>
Module publican
    Public lstdrivers As New List(Of Drivers)
    Public lstcars As New List(Of cars)
    Public lstmoared As New List(Of moared)
    Public lstmalek As New List(Of malek)
    Public lstorgna As New List(Of orgna)
    Public lsmohafaza As New List(Of mohafaza)
    Public lstcitys As New List(Of citys)
    ''' <summary>
    ''' 0 admin, 1 supervisor, 2 user, as FrmBasic names them.
    ''' </summary>
    Public userlvl As Integer
    Public userfullname As String = ""
    ''' <summary>
    ''' Opens a form inside the main window.
    ''' </summary>
    Public Sub f(ByVal frm As Form)
        frm.MdiParent = FrmBasic
        frm.Show()
        frm.BringToFront()
    End Sub
    ' doubles single quotes so a value stays inside its SQL string literal
    Public Function esc(ByVal s As String) As String
        If s Is Nothing Then Return s
        Return s.Replace("'", "''")
    End Function
End Module
