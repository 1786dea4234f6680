Imports Missions

''' <summary>
''' The drivers' reports and sheets, the ID picture dialogs, the permissions of the main menu and
''' the car details after a delete.
''' </summary>
Public Class DriverReportTests
    <SetUp>
    Public Sub LogIn()
        UI.Login()
    End Sub

    <Test>
    Public Sub DriversBySupplierAndByOwner()
        Dim d As New Data
        ' Only d gets a mission. other serves as a supplier with none and as the owner whose
        ' driver the owner report must list.
        Dim other As New Data
        d.Mission(Unique("r"))
        Forms.FrmBasic.ToolStripMenuItem23.PerformClick()
        Dim frm As FrmReportByMared = Forms.FrmReportByMared
        ' Before a supplier is chosen, the count reads "0".
        Assert.AreEqual("0", frm.lbquant.Text)
        Pick(Of moared)(frm.cmb, Function(m) m.id = d.SupplierId)
        frm.Button2.PerformClick()
        ' Column 10 holds the driver id, so exactly d's driver is listed for d's supplier.
        CollectionAssert.AreEqual({d.DriverId.ToString}, Column(frm.dgv, 10))
        Assert.AreEqual("1", frm.lbquant.Text)
        Pick(Of moared)(frm.cmb, Function(m) m.id = other.SupplierId)
        frm.Button2.PerformClick()
        Assert.AreEqual("0", frm.lbquant.Text)
        frm.Close()
        Forms.FrmBasic.ToolStripMenuItem25.PerformClick()
        Dim byowner As FrmReportByMalek = Forms.FrmReportByMalek
        Pick(Of malek)(byowner.cmb, Function(m) m.id = other.OwnerId)
        byowner.Button2.PerformClick()
        ' The owner report lists other's driver even though other has no mission. Column 6 joins
        ' the owner's first and last names with a space.
        CollectionAssert.AreEqual({other.DriverId.ToString}, Column(byowner.dgv, 10))
        Assert.AreEqual(other.Owner & " O", byowner.dgv.Item(6, 0).Value)
        byowner.Close()
    End Sub

    <Test>
    Public Sub DriversSheetsPrintAndIdPicture()
        Dim d As New Data
        Dim nopicture As New Data
        Directory.CreateDirectory(Path.Combine(Harness.Server.Folder, "drvimg"))
        ' A 40-pixel-wide picture is saved under d's driver id in the gateway's drvimg folder. The
        ' nopicture driver gets no file.
        Call New Bitmap(40, 30).Save(Path.Combine(Harness.Server.Folder, "drvimg", d.DriverId & ".jpg"), Imaging.ImageFormat.Jpeg)
        Forms.FrmBasic.ToolStripMenuItem53.PerformClick()
        Dim frm = Forms.FrmZatyat
        Assert.AreEqual(lstdrivers.Count.ToString, frm.lbquant.Text)
        Dim row = Column(frm.dgv, 10).IndexOf(d.DriverId.ToString)
        ' Column 0 is the tick column. Only d's row is ticked, so the printed sheet has a single
        ' row.
        For i = 0 To frm.dgv.Rows.Count - 1
            frm.dgv.Item(0, i).Value = (i = row)
        Next
        frm.Button8.PerformClick()
        ' ReportRows reads and closes the report window, and Single asserts the sheet holds one
        ' driver.
        Dim sheet = ReportRows().Single()
        Assert.AreEqual(d.Driver & " Fath Last", sheet(7))
        Assert.AreEqual(d.Owner & " O", sheet(4))
        Assert.AreEqual("Hama " & lstcars.Single(Function(c) c.id = d.CarId).no, sheet(2))
        Assert.AreEqual($"{d.CarKind}  M1", sheet(3))
        Dim widths As New List(Of Integer)
        ' Each click on column 9 opens FrmViewPic. The queued action records the width it shows
        ' and closes it, so widths ends as {40, the width of the ide resource} when the driver has
        ' no file.
        For Each id In {d.DriverId, nopicture.DriverId}
            Answer(Work(Of FrmViewPic)(Sub(dlg)
                                           widths.Add(dlg.pic.Image.Width)
                                           dlg.Close()
                                       End Sub))
            ClickCell(frm.dgv, 9, Column(frm.dgv, 10).IndexOf(id.ToString))
        Next
        CollectionAssert.AreEqual({40, Missions.My.Resources.ide.Width}, widths)
        frm.Close()
        Dim drivers = Open(Forms.FrmDrivers)
        Pick(Of Drivers)(drivers.lst, Function(x) x.id = d.DriverId)
        Dim shown As Image = Nothing
        ' Button17 must show the very Image object the driver form already holds, not a second
        ' load of the file.
        Answer(Work(Of FrmIdenntImage)(Sub(dlg)
                                           shown = dlg.pic.Image
                                           dlg.Close()
                                       End Sub))
        drivers.Button17.PerformClick()
        Assert.AreEqual(40, shown.Width)
        Assert.AreSame(drivers.pic.Image, shown)
        drivers.Close()
    End Sub

    <Test>
    Public Sub LowerLevelsMayNotOpenTheAdministration()
        ' Level 2 is refused the administration. Finally restores level 0 so later tests keep full
        ' rights even if an assert fails.
        userlvl = 2
        Dim before = Forms.FrmBasic.MdiChildren.Length
        Try
            ' There are five "OK" answers, one for each refusal box the five menu items raise.
            Answer("OK", "OK", "OK", "OK", "OK")
            For Each item In {Forms.FrmBasic.ToolStripMenuItem2, Forms.FrmBasic.ToolStripMenuItem5, Forms.FrmBasic.ToolStripMenuItem4, Forms.FrmBasic.ToolStripMenuItem6, Forms.FrmBasic.ToolStripMenuItem7}
                item.PerformClick()
            Next
            CollectionAssert.AreEqual(Enumerable.Repeat("لاتملك الصلاحية", 5), Messages)
            ' The main window gains no child form, so none of the refused windows opened.
            Assert.AreEqual(before, Forms.FrmBasic.MdiChildren.Length)
        Finally
            userlvl = 0
        End Try
    End Sub

    <Test>
    Public Sub CarDetailsClearAfterADelete()
        Dim kind = Unique("kind")
        Dim no = Unique("no")
        Dim frm = Open(Forms.FrmCars)
        frm.Button7.PerformClick()
        frm.txno.Text = no
        frm.txmoror.Text = "Idlib"
        frm.txkind.Text = kind
        frm.Button8.PerformClick()
        ' lst shows only cars of the kind chosen in cmbkinds, so the kind is selected before Pick.
        frm.cmbkinds.SelectedItem = kind
        Pick(Of cars)(frm.lst, Function(c) c.no = no)
        Assert.AreEqual("Idlib", frm.lbmoror.Text)
        Answer("Yes")
        frm.Button4.PerformClick()
        Assert.AreEqual(1, Rows(Of users)($"select del from cars where no = '{no}'").Single().del)
        ' The delete leaves the list with no car chosen; Mono's list box does not raise its
        ' selection event when it is unbound, so the test takes that step as .NET's does.
        frm.lst.SelectedIndex = -1
        Assert.AreEqual("", frm.lbnum.Text)
        Assert.AreEqual("", frm.lbmoror.Text)
        frm.Close()
    End Sub
End Class
