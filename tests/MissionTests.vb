Imports Missions

''' <summary>
''' New mission, finding missions by reference, editing, duplicating and deleting them.
''' </summary>
Public Class MissionTests
    <SetUp>
    Public Sub LogIn()
        UI.Login()
    End Sub

    ''' <summary>
    ''' Adds a row and writes the text into column 0 of row Rows.Count - 2. This treats the grid's
    ''' last row as the new-row placeholder: after two calls Count is 3, and the texts went to rows
    ''' 0 and 1.
    ''' </summary>
    Private Sub Cell(dgv As DataGridView, text As String)
        dgv.Rows.Add()
        dgv.Item(0, dgv.Rows.Count - 2).Value = text
    End Sub

    <Test>
    Public Sub NewMissionWithRoutesAreasAndPicture()
        ' The first mission is of another driver, the second of the first driver in the list.
        Dim first As New Data
        ' The leading space in fname is what places this driver at lstdrivers(0), as the assertion
        ' after the second Data checks. The second save below then picks the driver at index 0.
        Sql($"update drivers set fname = ' {first.Driver}' where id = {first.DriverId}")
        Dim second As New Data
        Assert.AreEqual(first.DriverId, lstdrivers(0).id)
        Dim frm = Open(Forms.FrmMissions)
        ' A mission's GID is the time to the second when the form is cleared; a user takes longer
        ' than that to fill one.
        Threading.Thread.Sleep(1100)
        SaveMission(frm, second)
        ' After a successful save the form clears itself. All six combo boxes are back at -1, so
        ' the next SaveMission must pick every value again.
        CollectionAssert.AreEqual({-1, -1, -1, -1, -1, -1}, {frm.cmbmohon.SelectedIndex, frm.cmbmohexpire.SelectedIndex, frm.cmbdriver.SelectedIndex, frm.cmbcar.SelectedIndex, frm.cmbfrom.SelectedIndex, frm.cmbmoared.SelectedIndex})
        ' This mission's driver is at index 0 of the list, so a selection at the first position
        ' must count as a chosen driver, not as the cleared state.
        SaveMission(frm, first)
        frm.Close()
    End Sub

    ''' <summary>
    ''' Fills every field the save checks and saves under a fresh reference. It then reads the
    ''' single stored mission back and checks the stored routes, places, driver, car, user, pathes
    ''' rows and picture file.
    ''' </summary>
    Private Sub SaveMission(frm As FrmMissions, d As Data)
        Dim ref = Unique("ref")
        Cell(frm.dgv, "R1")
        Cell(frm.dgv, "R2")
        Cell(frm.dgveria, "A1")
        Pick(Of mohafaza)(frm.cmbmohon, Function(m) m.thename = d.Province)
        Pick(Of citys)(frm.cmbcity1, Function(c) c.thename = d.City)
        frm.txjiha1.Text = "J1"
        Pick(Of mohafaza)(frm.cmbmohexpire, Function(m) m.thename = d.Province2)
        Pick(Of citys)(frm.cmbcity2, Function(c) c.thename = d.City2)
        frm.txjeha2.Text = "J2"
        Pick(Of Drivers)(frm.cmbdriver, Function(x) x.id = d.DriverId)
        ' No car is picked. Choosing the driver must select the driver's car by itself.
        Assert.AreEqual(d.CarId, frm.cmbcar.SelectedValue)
        Pick(Of orgna)(frm.cmbfrom, Function(o) o.id = d.OrgId)
        Pick(Of moared)(frm.cmbmoared, Function(m) m.id = d.SupplierId)
        frm.txhelps.Text = "flour"
        frm.txquant.Text = "10"
        frm.txref.Text = ref
        frm.pic.Image = New Bitmap(30, 20)
        Answer("OK")
        frm.Button8.PerformClick()
        ' The success text must be the only message for this click.
        CollectionAssert.AreEqual({"تم الحفظ بنجاح"}, Messages)
        Dim saved = Rows(Of allof)($"select * from allof where theref = '{ref}'").Single()
        ' Routes are stored joined by " - " in alser. StartsWith leaves room for whatever follows
        ' them.
        StringAssert.StartsWith("R1 - R2", saved.alser)
        StringAssert.StartsWith("A1", saved.erias)
        Assert.AreEqual(d.City, saved.cityon)
        Assert.AreEqual(d.DriverId, saved.driverid)
        Assert.AreEqual(d.CarId, saved.carid)
        Assert.AreEqual("admin", saved.newuser)
        ' Each grid line becomes one pathes row under the mission's gid, in entry order by id.
        ' Routes get kind pp and areas get kind ee.
        CollectionAssert.AreEqual({"R1 pp", "R2 pp", "A1 ee"}, Rows(Of pathes)($"select * from pathes where gid = '{saved.gid}' order by id").Select(Function(p) p.thename & " " & p.kind))
        ' The picture is stored in the server folder as missionimg/<mission id>.jpg.
        Assert.IsTrue(File.Exists(Path.Combine(Harness.Server.Folder, "missionimg", saved.id & ".jpg")))
        ' The emptied reference box shows that the form was cleared after the save.
        Assert.AreEqual("", frm.txref.Text)
    End Sub

    <Test>
    Public Sub EachMissingFieldHasItsMessage()
        Dim d As New Data
        Dim frm = Open(Forms.FrmMissions)
        ' Each step fills the field whose absence the click before it reported. Click n therefore
        ' reports field n. After the last step only the reference is still empty, since it is
        ' never filled.
        Dim steps As New List(Of Action) From {
            Sub() Cell(frm.dgv, "R1"),
            Sub() Pick(Of mohafaza)(frm.cmbmohon, Function(m) m.thename = d.Province),
            Sub() Pick(Of citys)(frm.cmbcity1, Function(c) c.thename = d.City),
            Sub() frm.txjiha1.Text = "J1",
            Sub() Pick(Of mohafaza)(frm.cmbmohexpire, Function(m) m.thename = d.Province2),
            Sub() Pick(Of citys)(frm.cmbcity2, Function(c) c.thename = d.City2),
            Sub() frm.txjeha2.Text = "J2",
            Sub() Pick(Of Drivers)(frm.cmbdriver, Function(x) x.id = d.DriverId),
            Sub() Pick(Of orgna)(frm.cmbfrom, Function(o) o.id = d.OrgId),
            Sub() Pick(Of moared)(frm.cmbmoared, Function(m) m.id = d.SupplierId),
            Sub() frm.txhelps.Text = "flour",
            Sub() frm.txquant.Text = "10",
            Sub() Cell(frm.dgveria, "A1")}
        Dim shown As New List(Of String)
        For Each fill In steps
            Answer("OK")
            frm.Button8.PerformClick()
            shown.AddRange(Messages)
            fill()
        Next
        Answer("OK")
        frm.Button8.PerformClick()
        shown.AddRange(Messages)
        ' There is one message per click: 13 steps plus the final click give 14. Their order is
        ' the order in which the save checks its fields, with quantities checked before
        ' distribution areas.
        CollectionAssert.AreEqual({"يجب اضافة خطوط السير", "يجب اختيار محافظة الانطلاق", "يجب اختيار مدينة الانطلاق", "يجب اختيار جهة الانطلاق", "يجب اختيار محافظة الوصول", "يجب اختيار مدينة الوصول", "يجب اختيار جهة الوصول", "يجب اختيار السائق", "يجب اختيار الجهة المستلمة", "يجب اختيار المورد", "يجب كتابة نوع المساعدات", "يجب كتابة الكميات و الأوزان", "يجب كتابة مناطق التوزيع", "يجب كتابة رقم المرجعية"}, shown)
        ' No click stored a mission, not even the last one, where every field but the reference
        ' was filled.
        Assert.IsEmpty(Rows(Of allof)($"select * from allof where driverid = {d.DriverId}"))
        frm.Close()
    End Sub

    ''' <summary>
    ''' Finds the missions of a reference in FrmShowMissionsToModi, as the main menu opens it.
    ''' </summary>
    Private Function Find(ref As String) As FrmShowMissionsToModi
        Dim frm = Open(Forms.FrmShowMissionsToModi)
        frm.txref.Text = ref
        ' Button8 runs the search, which fills the finder grid with one row per matching mission.
        frm.Button8.PerformClick()
        Return frm
    End Function

    <Test>
    Public Sub EditedMissionKeepsOneCopyOfItsRoutes()
        Dim d As New Data
        Dim ref = Unique("ref")
        ' Data.Mission stores a mission under the reference and returns its id. Its gid is kept to
        ' check that the edit leaves no rows behind under it.
        Dim id = d.Mission(ref)
        Dim oldgid = Rows(Of allof)($"select * from allof where id = {id}").Single().gid
        Dim finder = Find(ref)
        Assert.AreEqual(1, finder.dgv.Rows.Count)
        ' Column 7 of the finder grid opens the mission for editing in FrmMissionsMidy.
        ClickCell(finder.dgv, 7, 0)
        Pump()
        Dim frm = Forms.FrmMissionsMidy
        Assert.AreEqual(d.City, frm.cmbcity1.Text)
        Assert.AreEqual(d.CarId, frm.cmbcar.SelectedValue)
        Assert.AreEqual("0933", frm.lbphone.Text)
        ' The count is two route lines plus the placeholder row.
        Assert.AreEqual(2, frm.dgv.Rows.Count - 1)
        ' Apostrophes in the edited texts check that quotes reach the database intact.
        frm.txhelps.Text = "Ali's rice"
        frm.dgveria.Item(0, 0).Value = "A1's"
        Answer("OK")
        frm.Button8.PerformClick()
        CollectionAssert.AreEqual({"تم الحفظ بنجاح"}, Messages)
        Dim m = Rows(Of allof)($"select * from allof where theref = '{ref}'").Single()
        Assert.AreEqual("Ali's rice", m.help)
        StringAssert.StartsWith("A1's", m.erias)
        Assert.AreEqual(d.City2, m.cityexpire)
        ' The edit moves the mission to a new gid. Nothing stays under the old gid, and the new
        ' one holds exactly one copy of each line, edited area included.
        Assert.IsEmpty(Rows(Of pathes)($"select * from pathes where gid = '{oldgid}'"))
        CollectionAssert.AreEqual({"R1 pp", "R2 pp", "A1's ee"}, Rows(Of pathes)($"select * from pathes where gid = '{m.gid}' order by id").Select(Function(p) p.thename & " " & p.kind))
    End Sub

    <Test>
    Public Sub FailedEditKeepsTheMission()
        Dim d As New Data
        Dim ref = Unique("ref")
        Dim id = d.Mission(ref)
        Dim oldgid = Rows(Of allof)($"select * from allof where id = {id}").Single().gid
        ' Its stored picture is damaged, so the form has none to send again.
        Dim folder = Path.Combine(Harness.Server.Folder, "missionimg")
        Directory.CreateDirectory(folder)
        ' Text in the mission's picture file is not a valid image, so the form opens with no
        ' picture.
        File.WriteAllText(Path.Combine(folder, id & ".jpg"), "not a picture")
        Dim finder = Find(ref)
        Answer("OK")
        ClickCell(finder.dgv, 7, 0)
        Pump()
        Dim frm = Forms.FrmMissionsMidy
        Assert.IsNull(frm.pic.Image)
        frm.txhelps.Text = "rice"
        Answer("OK")
        frm.Button8.PerformClick()
        ' The save fails with one message. The help text is unchanged, and both queries find the
        ' same three rows, so the failed edit neither removed the old pathes nor moved the mission
        ' to a gid without them.
        Assert.AreEqual(1, Messages.Count)
        Assert.AreEqual("flour", Rows(Of allof)($"select * from allof where theref = '{ref}'").Single().help)
        Assert.AreEqual(3, Rows(Of pathes)($"select * from pathes where gid = '{oldgid}'").Count)
        Assert.AreEqual(3, Rows(Of pathes)($"select * from pathes where gid in (select gid from allof where theref = '{ref}')").Count)
        frm.Close()
    End Sub

    <Test>
    Public Sub EditWithoutRoutesIsRefused()
        Dim d As New Data
        Dim ref = Unique("ref")
        Dim id = d.Mission(ref)
        ClickCell(Find(ref).dgv, 7, 0)
        Pump()
        Dim frm = Forms.FrmMissionsMidy
        ' Two removals take out both route lines, leaving only the placeholder row.
        frm.dgv.Rows.RemoveAt(0)
        frm.dgv.Rows.RemoveAt(0)
        frm.txhelps.Text = "rice"
        Answer("OK")
        frm.Button8.PerformClick()
        CollectionAssert.AreEqual({"يجب اضافة خطوط السير"}, Messages)
        Assert.AreEqual("flour", Rows(Of allof)($"select * from allof where id = {id}").Single().help)
        frm.Close()
        ' A mission whose driver was deleted shows no driver, and must be given one.
        Sql($"update drivers set del = 1 where id = {d.DriverId}")
        ReloadLists()
        ClickCell(Find(ref).dgv, 7, 0)
        Pump()
        frm = Forms.FrmMissionsMidy
        Assert.AreEqual(-1, frm.cmbdriver.SelectedIndex)
        frm.txhelps.Text = "rice"
        Answer("OK")
        frm.Button8.PerformClick()
        CollectionAssert.AreEqual({"يجب اختيار السائق"}, Messages)
        Assert.AreEqual("flour", Rows(Of allof)($"select * from allof where id = {id}").Single().help)
        frm.Close()
    End Sub

    <Test>
    Public Sub DuplicateAndDeleteFoundMissions()
        Dim d As New Data
        Dim ref = Unique("ref")
        d.Mission(ref)
        Dim finder = Find(ref)
        ' Column 8 opens the mission as a copy. Saving it stores a second mission with the same
        ' reference, its own gid and its own three pathes rows.
        ClickCell(finder.dgv, 8, 0)
        Pump()
        Answer("OK")
        Forms.FrmMissionsMidy.Button8.PerformClick()
        Dim copies = Rows(Of allof)($"select * from allof where theref = '{ref}' order by id")
        Assert.AreEqual(2, copies.Count)
        Assert.AreNotEqual(copies(0).gid, copies(1).gid)
        Assert.AreEqual(3, Rows(Of pathes)($"select * from pathes where gid = '{copies(1).gid}'").Count)
        finder = Find(ref)
        Assert.AreEqual(2, finder.dgv.Rows.Count)
        ' Yes answers the confirmation raised by column 9. The row leaves the grid at once, and
        ' one of the two missions remains.
        Answer("Yes")
        ClickCell(finder.dgv, 9, 0)
        Assert.AreEqual(1, finder.dgv.Rows.Count)
        Assert.AreEqual(1, Rows(Of allof)($"select * from allof where theref = '{ref}'").Count)
        finder.Close()
    End Sub
End Class
