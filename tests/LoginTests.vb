Imports Missions

Public Class LoginTests
    <Test>
    Public Sub FirstUserOpensMainWindowWithTheLists()
        ' The province is inserted before Login runs, so finding it in lsmohafaza afterwards shows
        ' that the lists are read at login or later.
        Dim province = Unique("moh")
        Sql($"insert into mohafaza (thename) values ('{province}')")
        ' A main window left visible by an earlier test is closed first, so the Visible assertion
        ' depends on this login alone.
        If Forms.FrmBasic.Visible Then Forms.FrmBasic.Close()
        Login()
        Assert.IsTrue(Forms.FrmBasic.Visible)
        Assert.AreEqual(0, userlvl)
        StringAssert.Contains("admin", Forms.FrmBasic.lbuser.Text)
        CollectionAssert.Contains(lsmohafaza.Select(Function(m) m.thename).ToList(), province)
    End Sub

    <Test>
    Public Sub WrongPasswordKeepsTheLoginOpen()
        Dim login As New FrmLogin
        login.Show()
        Pump()
        login.txname.Text = "admin"
        login.txpass.Text = "wrong"
        ' The reply is set before the click. The wrong password must raise exactly one message and
        ' leave the login form open.
        Answer("OK")
        login.Button8.PerformClick()
        Assert.AreEqual(1, Messages.Count)
        Assert.IsTrue(login.Visible)
        login.Close()
    End Sub
End Class
