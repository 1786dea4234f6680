Imports Missions

''' <summary>
''' Driver trips: a new trip, editing it, the trips since a date and the trips by place, with
''' their printouts.
''' </summary>
Public Class TripTests
    <SetUp>
    Public Sub LogIn()
        UI.Login()
    End Sub

    Private Function Trip(d As Data, Optional jihaof As String = "J2") As Integer
        Dim car = Unique("car")
        ' Inserts a trip from d's places to the place jihaof, dated today, and returns its id. The
        ' unique car text is used to find the trip again. The supplier is stored as its name plus
        ' " S", as the trip form saves it.
        Sql($"insert into info (car, mohon, cityon, jihaon, mohof, cityof, jihaof, moard, thedate, driver) values ('{car}', '{d.Province}', '{d.City}', 'J1', '{d.Province2}', '{d.City2}', '{jihaof}', '{d.Supplier} S', '{Format(Now, "yyyy-MM-dd")}', {d.DriverId})")
        Return Rows(Of info)($"select * from info where car = '{car}'").Single().id
    End Function

    <Test>
    Public Sub NewTrip()
        Dim d As New Data
        Dim frm = Open(Forms.FrmInfo)
        Answer("OK")
        ' Saving an empty form stops at the first check, the start province.
        frm.Button8.PerformClick()
        CollectionAssert.AreEqual({"اختر محافظة الانطلاق"}, Messages)
        Pick(Of mohafaza)(frm.cmbmohon, Function(m) m.thename = d.Province)
        Pick(Of citys)(frm.cmbcity1, Function(c) c.thename = d.City)
        frm.txjiha1.Text = "J1"
        Pick(Of mohafaza)(frm.cmbmohexpire, Function(m) m.thename = d.Province2)
        Pick(Of citys)(frm.cmbcity2, Function(c) c.thename = d.City2)
        frm.txjeha2.Text = "J2"
        Pick(Of Drivers)(frm.cmbdriver, Function(x) x.id = d.DriverId)
        Pick(Of moared)(frm.cmbmoard, Function(m) m.id = d.SupplierId)
        Answer("OK")
        frm.Button8.PerformClick()
        CollectionAssert.AreEqual({"تم الحفظ بنجاح"}, Messages)
        Dim saved = Rows(Of info)($"select * from info where driver = {d.DriverId}").Single()
        Assert.AreEqual(d.City2, saved.cityof)
        ' No car is picked. The driver's car is stored as its allof text from lstcars, not by id.
        Assert.AreEqual(lstcars.Single(Function(c) c.id = d.CarId).allof, saved.car)
        Assert.AreEqual(d.Supplier & " S", saved.moard)
        ' The emptied box shows that the form was cleared after saving.
        Assert.AreEqual("", frm.txjiha1.Text)
        frm.Close()
    End Sub

    <Test>
    Public Sub TripsByPlaceShowTheDriversThreeNamesDeleteAndPrint()
        Dim d As New Data
        Dim gone = Trip(d)
        Trip(d)
        Dim frm = Open(Forms.FrmReportRehlat)
        frm.ch2.Checked = False
        ' The zz city exists only after ReloadLists, which runs after the form opened. Picking it,
        ' then switching to the start province and city, checks that the city combo follows both
        ' the reloaded lists and the province change.
        Sql($"insert into citys (thename, mohid) select 'zz' || thename, mohid from citys where thename = '{d.City2}'")
        ReloadLists()
        Pick(Of mohafaza)(frm.cmbm1, Function(m) m.thename = d.Province2)
        Pick(Of citys)(frm.cmbc1, Function(c) c.thename = "zz" & d.City2)
        Pick(Of mohafaza)(frm.cmbm1, Function(m) m.thename = d.Province)
        Pick(Of citys)(frm.cmbc1, Function(c) c.thename = d.City)
        frm.Button8.PerformClick()
        ' Both trips start at d.City, so both are counted.
        Assert.AreEqual("2", frm.lbquant.Text)
        Assert.AreEqual(d.Driver & " Fath Last", frm.dgv.Item(1, 0).Value)
        Answer("Yes")
        ' The row is found by the trip id in column 11, not by position. Column 12 deletes it
        ' after the Yes reply.
        ClickCell(frm.dgv, 12, frm.dgv.Rows.Cast(Of DataGridViewRow).Single(Function(r) r.Cells(11).Value = gone).Index)
        Assert.AreEqual(1, frm.dgv.Rows.Count)
        Assert.IsEmpty(Rows(Of info)($"select * from info where id = {gone}"))
        frm.Button2.PerformClick()
        Dim row = ReportRows().Single()
        Assert.AreEqual(d.Supplier & " S", row(0))
        ' The printout shows the end as place - city - province.
        Assert.AreEqual($"J2 - {d.City2} - {d.Province2}", row(1))
        Assert.AreEqual(d.Driver & " Fath Last", row(5))
        ' drv.csv in the program folder holds the rows with ^ between fields.
        StringAssert.StartsWith(d.Supplier & " S^J2 - ", File.ReadAllText(ProgramFile("drv.csv")))
        frm.Close()
    End Sub

    <Test>
    Public Sub EditingFromAllTripsRefreshesItsGrid()
        Dim d As New Data
        Dim id = Trip(d)
        ' The trip starts and ends in the first province of the lists, and keeps a car that is not
        ' its driver's; its driver is not the first in the list.
        Dim first = lsmohafaza(0).thename, city = Unique("c"), car = Unique("n")
        Sql($"insert into drivers (fname, lname) values ('{Unique("0")}', 'L')")
        Sql($"insert into citys (thename, mohid) values ('{city}', {lsmohafaza(0).id})")
        Sql($"insert into cars (no, moror, kind, modl) values ('{car}', 'Homs', '{d.CarKind}', 'M2')")
        ReloadLists()
        ' The stored cities and car are not the driver's own, so the edit dialog must show the
        ' stored values, not defaults.
        Sql($"update info set mohon = '{first}', cityon = '{city}', mohof = '{first}', cityof = '{city}', car = 'Homs {car}' where id = {id}")
        Dim frm = Open(Forms.FrmAllReportRehlat)
        frm.Button8.PerformClick()
        Dim row = frm.dgv.Rows.Cast(Of DataGridViewRow).Single(Function(r) r.Cells(11).Value = id).Index
        Assert.AreEqual(d.Driver & " Fath Last", frm.dgv.Item(1, row).Value)
        Dim shown = ""
        ' The code given to Work handles the FrmInfoModi dialog opened by column 13. It records
        ' the three combo texts, changes the end place and saves, closing the dialog if it is
        ' still open. OK then answers the success message.
        Answer(Work(Of FrmInfoModi)(Sub(dlg)
                                        shown = $"{dlg.cmbcity1.Text}|{dlg.cmbcity2.Text}|{dlg.cmbcar.Text}"
                                        dlg.txjeha2.Text = "Edited"
                                        dlg.Button8.PerformClick()
                                        If dlg.Visible Then dlg.Close()
                                    End Sub), "OK")
        ClickCell(frm.dgv, 13, row)
        Assert.AreEqual($"{city}|{city}|Homs {car}", shown)
        CollectionAssert.AreEqual({"تم التعديل بنجاح"}, Messages)
        Dim saved = Rows(Of info)($"select * from info where id = {id}").Single()
        Assert.AreEqual({"Edited", city, city, "Homs " & car}, {saved.jihaof, saved.cityon, saved.cityof, saved.car})
        ' The row is looked up again because the grid is refilled after the edit. Column 9 now
        ' shows the new end place.
        row = frm.dgv.Rows.Cast(Of DataGridViewRow).Single(Function(r) r.Cells(11).Value = id).Index
        Assert.AreEqual("Edited", frm.dgv.Item(9, row).Value)
        frm.Button2.PerformClick()
        ' Column 1 of the printout reads place - city - province, ending with the first province.
        Assert.IsTrue(ReportRows().Any(Function(r) r(1) = $"Edited - {city} - {first}"))
        Answer("Yes")
        ClickCell(frm.dgv, 12, row)
        Assert.IsEmpty(Rows(Of info)($"select * from info where id = {id}"))
        Assert.IsFalse(frm.dgv.Rows.Cast(Of DataGridViewRow).Any(Function(r) r.Cells(11).Value = id))
        frm.Close()
    End Sub
End Class
