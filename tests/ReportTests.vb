Imports Missions

''' <summary>
''' The mission reports, opened from the main window's menu as a user opens them.
''' </summary>
Public Class ReportTests
    <SetUp>
    Public Sub LogIn()
        UI.Login()
    End Sub

    Private Function Click(item As ToolStripMenuItem) As Boolean
        ' The item is clicked and Pump follows before the caller reads the form the item opened.
        ' The result is always True.
        item.PerformClick()
        Pump()
        Return True
    End Function

    <Test>
    Public Sub ReferenceReportsBySupplierAndDriver()
        Dim d As New Data
        Dim ref = Unique("ref")
        Dim id = d.Mission(ref)
        ' Items 43 and 44 open the same form, FrmReportsRefDetailsBymoaredDriver. Its cmb holds
        ' suppliers for item 43 and drivers for item 44.
        Click(Forms.FrmBasic.ToolStripMenuItem43)
        Dim frm = Forms.FrmReportsRefDetailsBymoaredDriver
        Pick(Of moared)(frm.cmb, Function(m) m.id = d.SupplierId)
        frm.txref.Text = ref
        frm.Button8.PerformClick()
        Assert.AreEqual("1", frm.lbcount.Text)
        ' Column 0 shows the driver's three names, and column 11 shows the end place.
        Assert.AreEqual(d.Driver & " Fath Last", frm.dgv.Item(0, 0).Value)
        Assert.AreEqual("J2", frm.dgv.Item(11, 0).Value)
        ' Column 15 opens the edit form, titled as an edit, with idd set to the mission's id.
        ClickCell(frm.dgv, 15, 0)
        Pump()
        Assert.AreEqual(id, Forms.FrmMissionsMidy.idd)
        Assert.AreEqual("تعديل مهمة", Forms.FrmMissionsMidy.Text)
        Forms.FrmMissionsMidy.Close()
        Click(Forms.FrmBasic.ToolStripMenuItem44)
        frm = Forms.FrmReportsRefDetailsBymoaredDriver
        Pick(Of Drivers)(frm.cmb, Function(x) x.id = d.DriverId)
        frm.txref.Text = ref
        frm.Button8.PerformClick()
        Assert.AreEqual("1", frm.lbcount.Text)
        frm.Close()
    End Sub

    <Test>
    Public Sub ReferenceReportsAllNotDoneAndDone()
        Dim d As New Data
        Dim ref = Unique("ref")
        ' Two missions share the reference, one not done and one done. The all, not-done and done
        ' reports must therefore count 2, 1 and 1.
        d.Mission(ref, done:=0)
        d.Mission(ref, done:=1)
        ' Items 40, 41 and 42 open FrmReportsRefDetails with caser set to all, notdone or done.
        ' Its combo is hidden in every one of these modes.
        For Each c In {(Forms.FrmBasic.ToolStripMenuItem40, 2, "all"), (Forms.FrmBasic.ToolStripMenuItem41, 1, "notdone"), (Forms.FrmBasic.ToolStripMenuItem42, 1, "done")}
            Click(c.Item1)
            Dim frm = Forms.FrmReportsRefDetails
            Assert.AreEqual(c.Item3, frm.caser)
            Assert.IsFalse(frm.cmb.Visible)
            frm.txref.Text = ref
            frm.Button8.PerformClick()
            Assert.AreEqual(c.Item2.ToString, frm.lbcount.Text, c.Item3)
            ' Column 13 shows the done state as text, so each of these reports checks its own
            ' wording.
            If c.Item3 = "done" Then Assert.AreEqual("تم التنفيذ", frm.dgv.Item(13, 0).Value)
            If c.Item3 = "notdone" Then Assert.AreEqual("لم تنفذ", frm.dgv.Item(13, 0).Value)
        Next
        ' An empty reference must give no rows rather than every mission.
        Forms.FrmReportsRefDetails.txref.Text = ""
        Forms.FrmReportsRefDetails.Button8.PerformClick()
        Assert.AreEqual(0, Forms.FrmReportsRefDetails.dgv.Rows.Count)
        Forms.FrmReportsRefDetails.Close()
    End Sub

    <Test>
    Public Sub AllMissionsByDatePrint()
        Dim d As New Data
        Dim ref = Unique("ref")
        d.Mission(ref, bolisa:=1)
        ' A mission starting in 2001 lies outside the dates the form opens with, so no "old"
        ' reference may appear.
        d.Mission(Unique("old"), start:="2001-01-01")
        Click(Forms.FrmBasic.ToolStripMenuItem51)
        Dim frm = Forms.FrmAllMissions
        frm.Button8.PerformClick()
        Dim refs = Column(frm.dgv, 20)
        CollectionAssert.Contains(refs, ref)
        Assert.IsFalse(refs.Exists(Function(r) r.StartsWith("old")))
        ' Button2 prints. ReportRows gives the printed rows, where column 14 holds the reference
        ' followed by the characters \x.
        frm.Button2.PerformClick()
        Dim row = ReportRows().Single(Function(r) r(14) = ref & "\x")
        Assert.AreEqual("A1", row(0))
        ' Column 15 shows the policy text because bolisa is 1.
        Assert.AreEqual("مع بوليصة", row(15))
        Assert.AreEqual(d.Driver & " Fath Last", row(13))
        ' all.csv in the program folder gets the same rows with ^ between fields.
        StringAssert.Contains(ref & "\x^", File.ReadAllText(ProgramFile("all.csv")))
        frm.Close()
    End Sub

    <Test>
    Public Sub MissionsByDriverDoneStateAndPolicy()
        Dim d As New Data
        ' Mission A is not done and has a policy; mission B is done and has none.
        d.Mission(Unique("r"), done:=0, bolisa:=1)
        d.Mission(Unique("r"), done:=1, bolisa:=0)
        Dim counts As New List(Of String)
        For Each item In {Forms.FrmBasic.ToolStripMenuItem30, Forms.FrmBasic.ToolStripMenuItem24, Forms.FrmBasic.ToolStripMenuItem35}
            Click(item)
            Dim frm = Forms.FrmReportMissionByDriver
            Pick(Of Drivers)(frm.cmb, Function(x) x.id = d.DriverId)
            For policy = 0 To 2
                frm.cmbboloi.SelectedIndex = policy
                frm.Button8.PerformClick()
                counts.Add(frm.lbquant.Text)
            Next
        Next
        ' Item 30 (not done) finds only A, giving 1, 1, 0 over policy indexes 0 to 2. Item 24
        ' (done) finds only B, giving 1, 0, 1. Item 35 finds both, giving 2, 1, 1. So index 1
        ' keeps missions with a policy and index 2 those without.
        CollectionAssert.AreEqual({"1", "1", "0", "1", "0", "1", "2", "1", "1"}, counts)
        ' This is the form item 35 opened, the last in the loop.
        Dim all = Forms.FrmReportMissionByDriver
        all.cmbboloi.SelectedIndex = 0
        ' With ch ticked and policy index 0, the grid must hold at least these two missions. The
        ' printout must have one row per grid row.
        all.ch.Checked = True
        all.Button8.PerformClick()
        Assert.GreaterOrEqual(all.dgv.Rows.Count, 2)
        all.Button2.PerformClick()
        Assert.AreEqual(all.dgv.Rows.Count, ReportRows().Count)
        all.Close()
    End Sub

    <Test>
    Public Sub MissionsByRouteProvincesEditAndDelete()
        Dim d As New Data
        Dim id = d.Mission(Unique("r"))
        Click(Forms.FrmBasic.ToolStripMenuItem26)
        Dim frm = Forms.FrmReportAlser
        Pick(Of mohafaza)(frm.cmbon, Function(m) m.thename = d.Province)
        Pick(Of mohafaza)(frm.cmbof, Function(m) m.thename = d.Province2)
        frm.Button8.PerformClick()
        Assert.AreEqual("1", frm.lbquant.Text)
        ' Column 1 shows the start as province - city - place.
        Assert.AreEqual($"{d.Province} - {d.City} - J1", frm.dgv.Item(1, 0).Value)
        ' Column 7 opens the mission for editing. Column 9, after a Yes, deletes it from both the
        ' database and the grid.
        ClickCell(frm.dgv, 7, 0)
        Pump()
        Assert.AreEqual(id, Forms.FrmMissionsMidy.idd)
        Forms.FrmMissionsMidy.Close()
        Answer("Yes")
        ClickCell(frm.dgv, 9, 0)
        Assert.IsEmpty(Rows(Of allof)($"select * from allof where id = {id}"))
        Assert.AreEqual(0, frm.dgv.Rows.Count)
        frm.Close()
    End Sub

    <Test>
    Public Sub NotDoneAndDoneBySupplier()
        Dim d As New Data
        Dim ref = Unique("r")
        d.Mission(ref, done:=1, bolisa:=1)
        Click(Forms.FrmBasic.ToolStripMenuItem28)
        Dim frm = Forms.FrmReportMissionByMoard
        Pick(Of moared)(frm.cmb, Function(m) m.id = d.SupplierId)
        frm.Button8.PerformClick()
        ' Item 28 lists not-done missions by supplier, so the done mission gives 0. Item 20 lists
        ' the done ones.
        Assert.AreEqual("0", frm.lbquant.Text)
        Click(Forms.FrmBasic.ToolStripMenuItem20)
        frm = Forms.FrmReportMissionByMoard
        Assert.AreEqual("المهمات المنفذة بحسب المورد", frm.Text)
        Pick(Of moared)(frm.cmb, Function(m) m.id = d.SupplierId)
        frm.Button8.PerformClick()
        Assert.AreEqual(ref, frm.dgv.Item(20, 0).Value)
        ' Index 2 (without policy) hides this mission, which has a policy. Index 1 shows it again
        ' before printing.
        frm.cmbboloi.SelectedIndex = 2
        frm.Button8.PerformClick()
        Assert.AreEqual("0", frm.lbquant.Text)
        frm.cmbboloi.SelectedIndex = 1
        frm.Button8.PerformClick()
        frm.Button2.PerformClick()
        Assert.AreEqual(ref & "\x", ReportRows().Single()(14))
        frm.Close()
    End Sub

    <Test>
    Public Sub NotDoneAndDoneByReference()
        Dim d As New Data
        Dim ref = Unique("r")
        d.Mission(ref, done:=0)
        d.Mission(ref, done:=1, bolisa:=1)
        Dim counts As New List(Of String)
        For Each item In {Forms.FrmBasic.ToolStripMenuItem29, Forms.FrmBasic.ToolStripMenuItem37}
            Click(item)
            Dim frm = Forms.FrmReportMissionByREf
            frm.txref.Text = ref
            For policy = 0 To 2
                frm.cmbboloi.SelectedIndex = policy
                frm.Button8.PerformClick()
                counts.Add(frm.dgv.Rows.Count.ToString)
            Next
        Next
        ' Item 29 is the not-done report and item 37 the done one. The not-done mission has no
        ' policy and the done one has one, so item 29 gives 1, 0, 1 and item 37 gives 1, 1, 0.
        CollectionAssert.AreEqual({"1", "0", "1", "1", "1", "0"}, counts)
        ' These lines use the form item 37 opened. With index 0 it lists only the done mission,
        ' and its printout has one row.
        Forms.FrmReportMissionByREf.cmbboloi.SelectedIndex = 0
        Forms.FrmReportMissionByREf.Button8.PerformClick()
        Forms.FrmReportMissionByREf.Button2.PerformClick()
        Assert.AreEqual(1, ReportRows().Count)
        Forms.FrmReportMissionByREf.Close()
    End Sub

    <Test>
    Public Sub NotDoneAndDoneByDate()
        Dim d As New Data
        Dim open = Unique("r")
        Dim done = Unique("r")
        d.Mission(open, done:=0)
        d.Mission(done, done:=1)
        ' Item 31 lists not-done missions and item 38 done ones, within the dates the form opens
        ' with. Column 20 holds the reference.
        Click(Forms.FrmBasic.ToolStripMenuItem31)
        Dim frm = Forms.FrmReportMission
        frm.Button8.PerformClick()
        CollectionAssert.Contains(Column(frm.dgv, 20), open)
        CollectionAssert.DoesNotContain(Column(frm.dgv, 20), done)
        Click(Forms.FrmBasic.ToolStripMenuItem38)
        frm = Forms.FrmReportMission
        frm.Button8.PerformClick()
        CollectionAssert.Contains(Column(frm.dgv, 20), done)
        CollectionAssert.DoesNotContain(Column(frm.dgv, 20), open)
        frm.Button2.PerformClick()
        Assert.AreEqual(frm.dgv.Rows.Count, ReportRows().Count)
        frm.Close()
    End Sub

    <Test>
    Public Sub StartPlaceReports()
        Dim d As New Data
        Dim jeha = Unique("j")
        Dim id = d.Mission(Unique("r"), jeha:=jeha)
        ' Items 34, 32 and 33 open FrmReportIntelakJeha searching by start place, province or
        ' city. Each form is taken as the last open one of that type in Application.OpenForms.
        For Each c In {(Forms.FrmBasic.ToolStripMenuItem34, jeha), (Forms.FrmBasic.ToolStripMenuItem32, d.Province), (Forms.FrmBasic.ToolStripMenuItem33, d.City)}
            Click(c.Item1)
            Dim frm = CType(Application.OpenForms.Cast(Of Form).Last(Function(x) TypeOf x Is FrmReportIntelakJeha), FrmReportIntelakJeha)
            ' Substring(2) drops the first two characters, so each search must match part of a
            ' name, not only the whole.
            frm.txname.Text = c.Item2.Substring(2)
            frm.Button8.PerformClick()
            ' Column 7 holds the mission id.
            CollectionAssert.AreEqual({id.ToString}, Column(frm.dgv, 7), frm.Name)
            frm.Close()
        Next
    End Sub

    <Test>
    Public Sub SearchFindsAnyTextAndNothingForEmptyText()
        Dim d As New Data
        Dim area = Unique("area")
        ' The 2001 start date shows that the search is not limited to the form's dates.
        Dim id = d.Mission(Unique("r"), start:="2001-01-01")
        ' The area sits inside other text, so the search must match within a field.
        Sql($"update allof set erias = 'x {area} y' where id = {id}")
        Click(Forms.FrmBasic.ToolStripMenuItem18)
        Dim frm = Forms.FrmSearcher
        frm.txname.Text = area
        frm.Button8.PerformClick()
        CollectionAssert.AreEqual({id.ToString}, Column(frm.dgv, 7))
        frm.txname.Text = ""
        frm.Button8.PerformClick()
        ' Empty text must find nothing, not every mission.
        Assert.AreEqual(0, frm.dgv.Rows.Count)
        frm.Close()
    End Sub

    ''' <summary>
    ''' Runs a report from its menu item for one day alone and gives its first row's date.
    ''' </summary>
    Private Function FirstDate(Of T As Form)(item As ToolStripMenuItem, day As Date, col As Integer, fill As Action(Of T)) As Object
        Click(item)
        Dim frm = CType(Application.OpenForms.Cast(Of Form).Last(Function(x) x.GetType() Is GetType(T)), T)
        ' dtf and dtt are found at any depth and both set to the same day, so the report covers
        ' that day alone.
        For Each picker In frm.Controls.Find("dtf", True).Concat(frm.Controls.Find("dtt", True)).OfType(Of DateTimePicker)
            picker.Value = day
        Next
        fill(frm)
        CType(frm.Controls.Find("Button8", True)(0), Button).PerformClick()
        ' The raw cell value goes back to a caller that compares it with a Date, so the column
        ' must hold the date itself, not text.
        Dim value = CType(frm.Controls.Find("dgv", True)(0), DataGridView).Item(col, 0).Value
        ' The form is closed so that the next call opens and finds a fresh one.
        frm.Close()
        Return value
    End Function

    <Test>
    Public Sub ReportsShowTheMissionDatesUnderAMonthFirstCulture()
        Dim d As New Data
        Dim ref = Unique("r")
        Dim jeha = Unique("j")
        ' A day of 25 cannot be a month, so a date read with day and month swapped cannot come out
        ' as 25 November.
        d.Mission(ref, start:="2025-11-25", jeha:=jeha)
        Dim day = New Date(2025, 11, 25)
        Dim was = Threading.Thread.CurrentThread.CurrentCulture
        ' en-US reads dates month first. The thread's culture is restored in Finally so that later
        ' tests keep theirs.
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("en-US")
        Try
            Dim m = Forms.FrmBasic
            Assert.AreEqual(day, FirstDate(Of FrmAllMissions)(m.ToolStripMenuItem51, day, 6, Sub(frm)
                                                                                                End Sub))
            Assert.AreEqual(day, FirstDate(Of FrmReportMission)(m.ToolStripMenuItem31, day, 6, Sub(frm)
                                                                                                  End Sub))
            Assert.AreEqual(day, FirstDate(Of FrmReportMissionByDriver)(m.ToolStripMenuItem30, day, 6, Sub(frm) Pick(Of Drivers)(frm.cmb, Function(x) x.id = d.DriverId)))
            Assert.AreEqual(day, FirstDate(Of FrmReportMissionByMoard)(m.ToolStripMenuItem28, day, 6, Sub(frm) Pick(Of moared)(frm.cmb, Function(x) x.id = d.SupplierId)))
            Assert.AreEqual(day, FirstDate(Of FrmReportMissionByREf)(m.ToolStripMenuItem29, day, 6, Sub(frm) frm.txref.Text = ref))
            Assert.AreEqual(day, FirstDate(Of FrmReportIntelakJeha)(m.ToolStripMenuItem34, day, 5, Sub(frm) frm.txname.Text = jeha))
            ' The date column differs between reports: 6, 5 or 3.
            Assert.AreEqual(day, FirstDate(Of FrmReportAlser)(m.ToolStripMenuItem26, day, 3, Sub(frm)
                                                                                                Pick(Of mohafaza)(frm.cmbon, Function(x) x.thename = d.Province)
                                                                                                Pick(Of mohafaza)(frm.cmbof, Function(x) x.thename = d.Province2)
                                                                                            End Sub))
            Assert.AreEqual(day, FirstDate(Of FrmReportsRefDetailsBymoaredDriver)(m.ToolStripMenuItem43, day, 5, Sub(frm)
                                                                                                                    Pick(Of moared)(frm.cmb, Function(x) x.id = d.SupplierId)
                                                                                                                    frm.txref.Text = ref
                                                                                                                End Sub))
        Finally
            Threading.Thread.CurrentThread.CurrentCulture = was
        End Try
    End Sub

    <Test>
    Public Sub ExportToExcelShowsTheMissionsBetweenTheDates()
        Dim d As New Data
        Dim ref = Unique("ref")
        d.Mission(ref)
        Click(Forms.FrmBasic.ToolStripMenuItem22)
        Dim frm = Forms.FrmExportingExcel
        frm.Button8.PerformClick()
        CollectionAssert.Contains(Column(frm.dgv, 20), ref)
        frm.Button2.PerformClick()
        ' Button2 opens a window named ReportWindow, titled as the missions export, and its rows
        ' include this mission's reference.
        Dim win = Application.OpenForms.Cast(Of Form).Last(Function(w) w.Name = "ReportWindow")
        Assert.AreEqual("تصدير المهمات", win.Text)
        Assert.IsTrue(ReportRows().Any(Function(r) r(14) = ref & "\x"))
        frm.Close()
    End Sub
End Class
