Imports Newtonsoft.Json

''' <summary>
''' Keeps one table of named entries with notes. tablename chooses the table and setlist chooses
''' which shared list is refreshed.
''' </summary>
Public Class FrmOrga
    ''' <summary>
    ''' orgna and mohafaza have the same columns (thename, notes), so FrmMohafaza is this form on
    ''' its own table and list.
    ''' </summary>
    Protected tablename As String = "orgna"
    ''' <summary>
    ''' Bound to lst, so lst's indexes are always indexes into this list.
    ''' </summary>
    Dim mylst As New List(Of orgna)

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Me.Close()
    End Sub

    Private Sub FrmOrga_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        label1.Text = Me.Text
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Me.WindowState = FormWindowState.Minimized
    End Sub

    Private Function sqltx(s As String) As String
        Return s.Replace("'", "''")
    End Function

    Sub getinfo()
        ' tablename is placed into the SQL text as it is; only soft-deleted rows are left out.
        Dim rr As String = rw($"Select * from {tablename} where del = 0 order by thename ")
        ' Runs before the binding, so the shared list is already fresh when lst shows the new
        ' data.
        setlist(rr)
        mylst = JsonConvert.DeserializeObject(Of List(Of orgna))(rr)
        lst.DataSource = mylst
        lst.DisplayMember = "thename"
        lst.SelectedIndex = -1
    End Sub

    ''' <summary>
    ''' Refreshes the publican list of this table.
    ''' </summary>
    Protected Overridable Sub setlist(rr As String)
        ' FrmMohafaza overrides this to fill lsmohafaza instead of lstorgna.
        lstorgna = JsonConvert.DeserializeObject(Of List(Of orgna))(rr)
    End Sub

    Private Sub FrmOrga_Shown(sender As Object, e As EventArgs) Handles MyBase.Shown
        getinfo()
    End Sub

    Private Sub lst_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lst.SelectedIndexChanged
        If lst.SelectedIndex = -1 Then
            lbname.Text = ""
            lbnotes.Text = ""
            Return
        End If
        lbname.Text = mylst(lst.SelectedIndex).thename.Trim
        lbnotes.Text = mylst(lst.SelectedIndex).notes.Trim
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        If lst.SelectedIndex < 0 Then Return
        If MsgBox("متأكد من الحذف ؟", vbYesNo, "حذف") = vbNo Then Return
        ' A soft delete (del = 1); the row remains in the table.
        rw($"Update {tablename} set del =1 where id = {mylst(lst.SelectedIndex).id}")
        getinfo()
    End Sub

    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        txname.Text = ""
        txnotes.Text = ""
        pnn.Visible = True
    End Sub

    Private Sub Button9_Click(sender As Object, e As EventArgs) Handles Button9.Click
        pnn.Visible = False
    End Sub

    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click
        If txname.Text.Trim = "" Then
            MsgBox("الاسم فارغ لايمكن الاضافة", MsgBoxStyle.Exclamation, "جديد")
            Return
        End If
        Dim rr As String = rw($"insert into {tablename} (thename, notes) values('{sqltx(txname.Text.Trim)}','{sqltx(txnotes.Text.Trim)}')")
        If rr.Trim = "Ok" Then
            pnn.Visible = False
            getinfo()
            ' Runs only after an add, not after an edit or a delete.
            FrmMissions.filllists()
        End If
    End Sub

    ''' <summary>
    ''' The column name goes into the SQL as it is, and the value is trimmed and quote-doubled. For
    ''' example, edit("notes") with the input " a'b " sets notes = 'a''b'.
    ''' </summary>
    Private Sub edit(column As String)
        If lst.SelectedIndex < 0 Then Return
        Dim rr As String = InputBox("ادخل المعلومة الجديدة", "تعديل", "")
        ' Cancel and blank input both abort, so this path can never set a column to empty.
        If rr.Trim = "" Then Return
        rw($"Update {tablename} set {column} = '{sqltx(rr.Trim)}' where id = {mylst(lst.SelectedIndex).id}")
        getinfo()
    End Sub

    Private Sub Button12_Click(sender As Object, e As EventArgs) Handles Button12.Click
        edit("thename")
    End Sub

    Private Sub Button13_Click(sender As Object, e As EventArgs) Handles Button13.Click
        edit("notes")
    End Sub
End Class
