Imports Newtonsoft.Json

''' <summary>
''' Lists the users whose del flag is 0. Each user's lvl is stored as a number and shown through
''' lvlnames.
''' </summary>
Public Class FrmUsers
    Dim mylst As New List(Of users)
    ''' <summary>
    ''' The level names by lvl, as FrmBasic names them.
    ''' </summary>
    ReadOnly lvlnames As String() = {"مدير", "مشرف", "مستخدم"}

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Me.Close()
    End Sub

    Private Sub FrmUsers_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        label1.Text = Me.Text
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Me.WindowState = FormWindowState.Minimized
    End Sub

    Private Function sqltx(s As String) As String
        Return s.Replace("'", "''")
    End Function

    Sub getinfo()
        ' Sorted by fullname; rows with del = 1 never appear here.
        mylst = JsonConvert.DeserializeObject(Of List(Of users))(rw("Select * from users where del = 0 order by fullname "))
        lst.DataSource = mylst
        lst.DisplayMember = "fullname"
        lst.SelectedIndex = -1
    End Sub

    Private Sub FrmUsers_Shown(sender As Object, e As EventArgs) Handles MyBase.Shown
        getinfo()
    End Sub

    Private Sub lst_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lst.SelectedIndexChanged
        If lst.SelectedIndex = -1 Then
            lbname.Text = ""
            lblvl.Text = ""
            Return
        End If
        lbname.Text = mylst(lst.SelectedIndex).fullname.Trim
        ' The range check keeps lvlnames' index in bounds; a stored lvl of 5, for example, shows
        ' an empty label.
        lblvl.Text = If(mylst(lst.SelectedIndex).lvl >= 0 AndAlso mylst(lst.SelectedIndex).lvl <= 2, lvlnames(mylst(lst.SelectedIndex).lvl), "")
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        If lst.SelectedIndex < 0 Then Return
        If MsgBox("متأكد من حذف هذا المستخدم ؟", vbYesNo, "حذف") = vbNo Then Return
        ' After this, del = 1 also makes FrmLogin's query skip the user, so that user can no
        ' longer log in.
        rw($"Update users set del =1 where id = {mylst(lst.SelectedIndex).id}")
        getinfo()
    End Sub

    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        txname.Text = ""
        txpass.Text = ""
        ' The combo's index is stored as lvl, so its items must be in lvlnames' order. Index 2 is
        ' the lowest level.
        cmblvl.SelectedIndex = 2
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
        ' The password is checked untrimmed, so one made only of spaces is accepted.
        If txpass.Text = "" Then
            MsgBox("كلمة المرور فارغة لايمكن الاضافة", MsgBoxStyle.Exclamation, "جديد")
            Return
        End If
        ' The level is written unquoted as the combo index.
        Dim rr As String = rw($"insert into users (fullname, pass, lvl) values('{sqltx(txname.Text.Trim)}','{sqltx(txpass.Text)}',{cmblvl.SelectedIndex})")
        If rr.Trim = "Ok" Then
            pnn.Visible = False
            getinfo()
        End If
    End Sub

    Private Sub edit(column As String, value As String)
        ' Callers must check the selection first, because this method indexes mylst directly.
        ' Every value, lvl included, is written as a quoted string.
        rw($"Update users set {column} = '{sqltx(value)}' where id = {mylst(lst.SelectedIndex).id}")
        getinfo()
    End Sub

    Private Sub Button12_Click(sender As Object, e As EventArgs) Handles Button12.Click
        If lst.SelectedIndex < 0 Then Return
        Dim rr As String = InputBox("ادخل المعلومة الجديدة", "تعديل", "")
        If rr.Trim = "" Then Return
        edit("fullname", rr.Trim)
    End Sub

    Private Sub Button13_Click(sender As Object, e As EventArgs) Handles Button13.Click
        If lst.SelectedIndex < 0 Then Return
        Dim rr As String = InputBox("ادخل كلمة المرور الجديدة", "تعديل", "")
        ' Only an exact empty answer aborts; spaces are kept as part of the password.
        If rr = "" Then Return
        edit("pass", rr)
    End Sub

    Private Sub Button14_Click(sender As Object, e As EventArgs) Handles Button14.Click
        If lst.SelectedIndex < 0 Then Return
        Dim rr As String = InputBox("أدخل 0 للمدير" & Environment.NewLine & "أدخل 1 للمشرف" & Environment.NewLine & "أدخل 2 للمستخدم", "تعديل")
        ' Val reads the leading number and the range check allows 0 to 2.
        If rr.Trim = "" OrElse Val(rr) < 0 OrElse Val(rr) > 2 Then Return
        ' CInt rounds the value, so "1.6" is stored as 2.
        edit("lvl", CInt(Val(rr)).ToString)
    End Sub
End Class
