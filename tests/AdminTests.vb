Imports Missions

''' <summary>
''' Organisations, provinces, cities, users and the backup.
''' </summary>
Public Class AdminTests
    ''' <summary>
    ''' Runs before each test; Login returns at once when the main window is already visible, so
    ''' only the first test of a run goes through the login form.
    ''' </summary>
    <SetUp>
    Public Sub LogIn()
        UI.Login()
    End Sub

    ''' <summary>
    ''' Adds, edits (through InputBox) and soft-deletes a row of a thename/notes form, checking the
    ''' database and the shared list after each.
    ''' </summary>
    Private Sub AddEditDelete(frm As FrmOrga, table As String, list As Func(Of List(Of String)))
        ' Open shows the form inside the main window and pumps messages for 300 ms, so its load
        ' handlers have bound lst before Pick reads it.
        Open(frm)
        Dim name = Unique("n")
        frm.Button7.PerformClick()
        frm.txname.Text = name
        frm.txnotes.Text = "first"
        frm.Button8.PerformClick()
        ' The entry panel hiding is the sign that the save went through. list() is called only
        ' now, so it reads the shared list as the save left it.
        Assert.IsFalse(frm.pnn.Visible)
        CollectionAssert.Contains(list(), name)
        Pick(Of orgna)(frm.lst, Function(o) o.thename = name)
        Assert.AreEqual("first", frm.lbnotes.Text)
        ' The answer is queued before the click because Button13 opens an InputBox with its own
        ' modal loop. There the ticker types "second" and presses OK.
        Answer("second")
        frm.Button13.PerformClick()
        ' The edit is checked in the database through the gateway, not on the form.
        Assert.AreEqual("second", Rows(Of orgna)($"select * from {table} where thename = '{name}'").Single().notes)
        Pick(Of orgna)(frm.lst, Function(o) o.thename = name)
        Answer("Yes")
        frm.Button4.PerformClick()
        ' Soft delete: the row stays with del set to 1. It disappears from both the shared list
        ' and the list the form is bound to.
        Assert.AreEqual(1, Rows(Of users)($"select del from {table} where thename = '{name}'").Single().del)
        CollectionAssert.DoesNotContain(list(), name)
        Assert.IsFalse(CType(frm.lst.DataSource, List(Of orgna)).Exists(Function(o) o.thename = name))
        frm.Close()
    End Sub

    <Test>
    Public Sub Organisations()
        ' A lambda is passed, not a list, so each check re-reads the shared list after the form
        ' has changed it.
        AddEditDelete(Forms.FrmOrga, "orgna", Function() lstorgna.Select(Function(o) o.thename).ToList())
    End Sub

    <Test>
    Public Sub Provinces()
        AddEditDelete(Forms.FrmMohafaza, "mohafaza", Function() lsmohafaza.Select(Function(o) o.thename).ToList())
    End Sub

    <Test>
    Public Sub EmptyNameIsRefused()
        Dim frm = Open(Forms.FrmOrga)
        frm.Button7.PerformClick()
        frm.txnotes.Text = "notes only"
        ' The one "OK" dismisses the refusal box. Messages then holds exactly that text, the panel
        ' stays open and no row is written.
        Answer("OK")
        frm.Button8.PerformClick()
        CollectionAssert.AreEqual({"الاسم فارغ لايمكن الاضافة"}, Messages)
        Assert.IsTrue(frm.pnn.Visible)
        Assert.IsEmpty(Rows(Of orgna)("select * from orgna where notes = 'notes only'"))
        frm.Close()
    End Sub

    <Test>
    Public Sub Cities()
        Dim province = Unique("moh")
        Dim other = Unique("moh")
        ' Two provinces let the edit move the city from one to the other. They are inserted
        ' straight through the gateway, so ReloadLists must refresh the shared lists before the
        ' form binds its combo.
        Sql($"insert into mohafaza (thename) values ('{province}'), ('{other}')")
        ReloadLists()
        Dim frm = Open(Forms.FrmCitys)
        Dim name = Unique("city")
        frm.Button7.PerformClick()
        frm.txname.Text = name
        ' The first save, with no province chosen, is refused. The second click needs no new
        ' answer because it shows no message.
        Answer("OK")
        frm.Button8.PerformClick()
        CollectionAssert.AreEqual({"يجب اختيار المحافظة"}, Messages)
        Pick(Of mohafaza)(frm.cmbmoh, Function(m) m.thename = province)
        frm.Button8.PerformClick()
        Dim city = lstcitys.Single(Function(c) c.thename = name)
        ' The saved city carries the id of the province picked in cmbmoh.
        Assert.AreEqual(lsmohafaza.Single(Function(m) m.thename = province).id, city.mohid)
        Pick(Of citys)(frm.lst, Function(c) c.thename = name)
        Assert.AreEqual(province, frm.lbmoh.Text)
        ' This InputBox takes the id of the new province typed as text; the check reads the name
        ' the city then carries in the shared list.
        Answer(lsmohafaza.Single(Function(m) m.thename = other).id.ToString)
        frm.Button13.PerformClick()
        Assert.AreEqual(other, lstcitys.Single(Function(c) c.thename = name).mohname)
        Pick(Of citys)(frm.lst, Function(c) c.thename = name)
        Answer("Yes")
        frm.Button4.PerformClick()
        Assert.IsFalse(lstcitys.Exists(Function(c) c.thename = name))
        frm.Close()
    End Sub

    <Test>
    Public Sub Users()
        Dim frm = Open(Forms.FrmUsers)
        Dim name = Unique("user")
        frm.Button7.PerformClick()
        frm.txname.Text = name
        frm.txpass.Text = "secret"
        ' Index 1 of cmblvl is stored as lvl 1, and the label later shows that level's text.
        frm.cmblvl.SelectedIndex = 1
        frm.Button8.PerformClick()
        Dim user = Rows(Of users)($"select * from users where fullname = '{name}'").Single()
        Assert.AreEqual(1, user.lvl)
        Pick(Of users)(frm.lst, Function(u) u.fullname = name)
        Assert.AreEqual("مشرف", frm.lblvl.Text)
        ' Button14 asks for the new level through an InputBox and gets "2". The password edit is
        ' then answered separately, after the row is picked again.
        Answer("2")
        frm.Button14.PerformClick()
        Answer("new pass")
        Pick(Of users)(frm.lst, Function(u) u.fullname = name)
        frm.Button13.PerformClick()
        user = Rows(Of users)($"select * from users where fullname = '{name}'").Single()
        Assert.AreEqual(2, user.lvl)
        Assert.AreEqual("new pass", user.pass)
        Pick(Of users)(frm.lst, Function(u) u.fullname = name)
        Answer("Yes")
        frm.Button4.PerformClick()
        Assert.AreEqual(1, Rows(Of users)($"select * from users where fullname = '{name}'").Single().del)
        frm.Close()
    End Sub

    <Test>
    Public Sub BackupWritesTheDatabase()
        Dim frm = Open(Forms.FrmBackup)
        Answer("OK")
        frm.Button8.PerformClick()
        CollectionAssert.AreEqual({"تم النسخ الاحتياطي بنجاح"}, Messages)
        ' The path on the label is rewritten with forward slashes so it opens on a file system
        ' that separates folders with them.
        Dim file = frm.lbpath.Text.Replace("\", "/")
        Assert.IsTrue(IO.File.Exists(file), file)
        ' Opening the copy as SQLite and counting users shows the backup is a readable database
        ' holding at least the login user, not merely a file.
        Using conn As New Mono.Data.Sqlite.SqliteConnection("Data Source=" & file)
            conn.Open()
            Using cmd As New Mono.Data.Sqlite.SqliteCommand("select count(*) from users", conn)
                Assert.Greater(CLng(cmd.ExecuteScalar()), 0)
            End Using
        End Using
        frm.Close()
    End Sub
End Class
