Imports Missions

''' <summary>
''' Suppliers, car owners, cars and drivers.
''' </summary>
Public Class EntityTests
    <SetUp>
    Public Sub LogIn()
        UI.Login()
    End Sub

    <Test>
    Public Sub Suppliers()
        ' The supplier form keeps fname and lname apart. The shared list joins them into fullname
        ' with a space.
        Dim frm = Open(Forms.FrmMoardin)
        Dim name = Unique("sup")
        frm.Button7.PerformClick()
        frm.txname.Text = name
        frm.txlast.Text = "Last"
        frm.txmob1.Text = "0999"
        frm.Button8.PerformClick()
        Assert.IsFalse(frm.pnn.Visible)
        Assert.IsTrue(lstmoared.Exists(Function(m) m.fullname = name & " Last"))
        Pick(Of moared)(frm.lst, Function(m) m.fname = name)
        Assert.AreEqual("0999", frm.lbmob1.Text)
        ' Button6 edits the city through an InputBox, checked in the database.
        Answer("Homs")
        frm.Button6.PerformClick()
        Assert.AreEqual("Homs", Rows(Of moared)($"select * from moared where fname = '{name}'").Single().city)
        Pick(Of moared)(frm.lst, Function(m) m.fname = name)
        Answer("Yes")
        frm.Button4.PerformClick()
        Assert.IsFalse(lstmoared.Exists(Function(m) m.fname = name))
        frm.Close()
    End Sub

    <Test>
    Public Sub SupplierWithoutMobileIsRefused()
        Dim frm = Open(Forms.FrmMoardin)
        Dim name = Unique("sup")
        frm.Button7.PerformClick()
        frm.txname.Text = name
        frm.txlast.Text = "Last"
        ' "OK" dismisses the refusal raised by the empty mobile field, and no row is written.
        Answer("OK")
        frm.Button8.PerformClick()
        CollectionAssert.AreEqual({"رقم الموبايل فارغ لايمكن الاضافة"}, Messages)
        Assert.IsEmpty(Rows(Of moared)($"select * from moared where fname = '{name}'"))
        frm.Close()
    End Sub

    <Test>
    Public Sub CarOwners()
        Dim frm = Open(Forms.FrmMalikin)
        Dim name = Unique("own")
        frm.Button7.PerformClick()
        frm.txname.Text = name
        frm.txlast.Text = "Last"
        frm.txmob1.Text = "0988"
        frm.Button8.PerformClick()
        Assert.IsTrue(lstmalek.Exists(Function(m) m.fname = name))
        Pick(Of malek)(frm.lst, Function(m) m.fname = name)
        Answer("Trader")
        ' Button5 edits the owner's trade through an InputBox answered with "Trader".
        frm.Button5.PerformClick()
        Assert.AreEqual("Trader", Rows(Of malek)($"select * from malek where fname = '{name}'").Single().trade)
        Pick(Of malek)(frm.lst, Function(m) m.fname = name)
        Answer("Yes")
        frm.Button4.PerformClick()
        Assert.IsFalse(lstmalek.Exists(Function(m) m.fname = name))
        frm.Close()
    End Sub

    ''' <summary>
    ''' Adds a car of a new kind through FrmCars and shows it under its kind.
    ''' </summary>
    Private Function AddCar(frm As FrmCars, kind As String, no As String) As cars
        ' The kind is new, so the car appears in lst only once cmbkinds is set to it. The car is
        ' returned from the shared list the save reloaded.
        frm.Button7.PerformClick()
        frm.txno.Text = no
        frm.txmoror.Text = "Damascus"
        frm.txkind.Text = kind
        frm.txmodel.Text = "2010"
        frm.Button8.PerformClick()
        frm.cmbkinds.SelectedItem = kind
        Pick(Of cars)(frm.lst, Function(c) c.no = no)
        Return lstcars.Single(Function(c) c.no = no)
    End Function

    <Test>
    Public Sub CarsRefuseADuplicateNumber()
        Dim frm = Open(Forms.FrmCars)
        Dim kind = Unique("kind")
        Dim no = Unique("no")
        ' AddCar leaves the new car picked, so its labels show its number and model.
        AddCar(frm, kind, no)
        Assert.AreEqual(no, frm.lbnum.Text)
        Assert.AreEqual("2010", frm.lbmodel.Text)
        ' A second add with the same number but another city is refused with one message, and the
        ' database still holds a single row.
        frm.Button7.PerformClick()
        frm.txno.Text = no
        frm.txmoror.Text = "Homs"
        Answer("OK")
        frm.Button8.PerformClick()
        CollectionAssert.AreEqual({"رقم السيارة هذا موجود بالفعل لايمكن الاضافة"}, Messages)
        Assert.AreEqual(1, Rows(Of cars)($"select * from cars where no = '{no}'").Count)
        frm.Close()
    End Sub

    <Test>
    Public Sub CarListsFollowTheKindFromASecondCar()
        Dim two = Unique("kind"), one = Unique("kind")
        Dim nos = {Unique("no"), Unique("no"), Unique("no")}
        ' Kind "two" has two cars and kind "one" has one, so the second car of "two" sits at an
        ' index that kind "one" does not have.
        Sql($"insert into cars (no, moror, kind, modl) values ('{nos(0)}', 'Hama', '{two}', 'M1'), ('{nos(1)}', 'Hama', '{two}', 'M2'), ('{nos(2)}', 'Hama', '{one}', 'M3')")
        Dim frm = Open(Forms.FrmCars)
        frm.cmbkinds.SelectedItem = two
        Pick(Of cars)(frm.lst, Function(c) c.no = nos(1))
        ' After picking the second car of "two", switching to "one" must show that kind's only car
        ' rather than keep the old selection.
        frm.cmbkinds.SelectedItem = one
        Assert.AreEqual(nos(2), frm.lbnum.Text)
        frm.Close()
        Dim drivers = Open(Forms.FrmDrivers)
        drivers.Button7.PerformClick()
        ' Button23 opens the car chooser, which the queued action works from its own loop: set the
        ' kind, pick the car, confirm with Button8. Doing it twice checks that the reused dialog's
        ' list follows each kind.
        For Each choice In {(two, nos(1)), (one, nos(2))}
            Answer(Work(Of FrmChooseCarForDriver)(Sub(dlg)
                                                      dlg.cmbkinds.SelectedItem = choice.Item1
                                                      Pick(Of cars)(dlg.lst, Function(c) c.no = choice.Item2)
                                                      dlg.Button8.PerformClick()
                                                  End Sub))
            drivers.Button23.PerformClick()
            StringAssert.EndsWith(choice.Item2, drivers.lbcarkind.Text)
        Next
        drivers.Close()
    End Sub

    <Test>
    Public Sub DriversWithPictureOwnerAndCar()
        Dim owner = Unique("own")
        ' The owner and car go in through the gateway, and ReloadLists makes them visible to the
        ' form and to the chooser.
        Sql($"insert into malek (fname, lname) values ('{owner}', 'O')")
        Dim kind = Unique("kind")
        Sql($"insert into cars (no, moror, kind, modl) values ('{Unique("no")}', 'Hama', '{kind}', 'M1')")
        ReloadLists()
        Dim car = lstcars.Single(Function(c) c.kind = kind)
        Dim ownerid = lstmalek.Single(Function(m) m.fname = owner).id
        Dim frm = Open(Forms.FrmDrivers)
        Dim name = Unique("drv")
        frm.Button7.PerformClick()
        frm.txname.Text = name
        frm.txlast.Text = "Last"
        frm.txfath.Text = "Father"
        frm.txmob1.Text = "0977"
        ' A 40-by-30 picture on newpic is stored on save as drvimg/<id>.jpg in the gateway's
        ' folder, then shown again in pic.
        frm.newpic.Image = New Bitmap(40, 30)
        Answer("OK")
        frm.Button8.PerformClick()
        ' The save reports success in a single box.
        CollectionAssert.AreEqual({"تم الحفظ بنجاح"}, Messages)
        Dim driver = Rows(Of Drivers)($"select * from drivers where fname = '{name}'").Single()
        Assert.AreEqual("Father", driver.fath)
        Dim stored = Path.Combine(Harness.Server.Folder, "drvimg", driver.id & ".jpg")
        Assert.AreEqual(40, Image.FromFile(stored).Width)
        Pick(Of Drivers)(frm.lst, Function(d) d.id = driver.id)
        Assert.AreEqual(40, frm.pic.Image.Width)
        Answer("Nabil")
        ' Button13 renames the driver through an InputBox.
        frm.Button13.PerformClick()
        Assert.AreEqual("Nabil", Rows(Of Drivers)($"select * from drivers where id = {driver.id}").Single().fname)
        Pick(Of Drivers)(frm.lst, Function(d) d.id = driver.id)
        ' Button21 takes the owner id typed into an InputBox, and the label then shows the owner's
        ' first and last names.
        Answer(ownerid.ToString)
        frm.Button21.PerformClick()
        Pick(Of Drivers)(frm.lst, Function(d) d.id = driver.id)
        Assert.AreEqual(owner & " O", frm.lbmalek.Text)
        Answer(Work(Of FrmChooseCarForDriver)(Sub(dlg)
                                                  dlg.cmbkinds.SelectedItem = kind
                                                  Pick(Of cars)(dlg.lst, Function(c) c.id = car.id)
                                                  dlg.Button8.PerformClick()
                                              End Sub))
        ' Button22 opens the car chooser, worked by the queued action, and stores the chosen car's
        ' id on the driver.
        frm.Button22.PerformClick()
        Assert.AreEqual(car.id, Rows(Of Drivers)($"select * from drivers where id = {driver.id}").Single().carid)
        Pick(Of Drivers)(frm.lst, Function(d) d.id = driver.id)
        StringAssert.Contains("Hama", frm.LBCAR.Text)
        ' "Yes" confirms the delete and "OK" dismisses the box that follows it.
        Answer("Yes", "OK")
        frm.Button4.PerformClick()
        Assert.AreEqual(1, Rows(Of Drivers)($"select * from drivers where id = {driver.id}").Single().del)
        Assert.IsFalse(lstdrivers.Exists(Function(d) d.id = driver.id))
        ' A new driver saved without choosing a car gets none, whatever was chosen before.
        Dim second = Unique("drv")
        frm.Button7.PerformClick()
        frm.txname.Text = second
        frm.txlast.Text = "Last"
        frm.txfath.Text = "Father"
        Answer("OK")
        frm.Button8.PerformClick()
        ' carid is 0 although the deleted driver had a car chosen earlier on the same form.
        Assert.AreEqual(0, Rows(Of Drivers)($"select * from drivers where fname = '{second}'").Single().carid)
        frm.Close()
    End Sub
End Class
