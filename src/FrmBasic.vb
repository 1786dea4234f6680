''' <summary>
''' Serves as the full-screen main window. On load it sizes itself to the screen, shows the date,
''' time, user name and role, and rewrites five report template files next to the executable from
''' embedded resources. After the window is shown, getalllists loads seven tables into shared lists
''' declared outside this class. Menu handlers pass forms to f: five of them first require userlvl
''' 0, and the report entries close a form's default instance and set its isdone or caser field
''' first, so one form serves several menu choices. Timer1 keeps the clock labels current.
''' </summary>
Public Class FrmBasic
    Private Sub FrmBasic_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' My.Computer.Screen refers to the primary screen, and its working area leaves out the
        ' taskbar, so the window fills the usable part of that screen only.
        Me.Width = My.Computer.Screen.WorkingArea.Width
        Me.Height = My.Computer.Screen.WorkingArea.Height
        Me.Top = 0
        Me.Left = 0
        ' The labels are filled here so they are not blank until Timer1 first ticks; the format
        ' strings match the ones in Timer1_Tick, and the weekday name follows the current culture.
        lbdate.Text = Format(Now(), "dddd dd/MM/yyyy")
        lbtime.Text = Format(Now(), "hh:mm:ss")
        ' userlvl values 0, 1 and 2 each map to a role text; any other value leaves usertype
        ' empty, so the label shows no role.
        Dim usertype As String = ""
        If userlvl = 0 Then usertype = "مدير"
        If userlvl = 1 Then usertype = "مشرف"
        If userlvl = 2 Then usertype = "مستخدم"
        lbuser.Text = $"اسم المستخدم : {userfullname}  - الصلاحية : {usertype}"
        Dim myAssemblyName = GetType(FrmBasic).Assembly.GetName()
        Dim verstring As String = $"{myAssemblyName.Version.Major}.{myAssemblyName.Version.Minor}"
        label1.Text = $"MISSIONS{Environment.NewLine }VER :{verstring}"
        ' The backup folder on drive D is created at startup; without a writable drive D the main
        ' window still opens.
        Try
            If System.IO.Directory.Exists("d:\Missions DB Backup") = False Then
                System.IO.Directory.CreateDirectory("d:\Missions DB Backup")
            End If
        Catch ex As Exception
        End Try
        ' A trailing backslash is added when the application directory lacks one before the
        ' template paths are built.
        Dim appfullname As String = My.Application.Info.DirectoryPath
        If appfullname.Trim.EndsWith("\") = False Then
            appfullname = appfullname & "\"
        End If
        ' Each of the five templates is deleted if present and then rewritten from the resource of
        ' the same name, so every start replaces the copy on disk with the bytes built into the
        ' assembly. Unlike the backup folder, these deletes and writes sit outside any Try, so a
        ' locked file or a read-only folder raises an exception out of Load.
        If System.IO.File.Exists($"{appfullname.Trim}\zatyat.frx") = True Then Kill($"{appfullname.Trim}\zatyat.frx")
        If System.IO.File.Exists($"{appfullname.Trim}\drvmove.frx") = True Then Kill($"{appfullname.Trim}\drvmove.frx")
        If System.IO.File.Exists($"{appfullname.Trim}\allreport.frx") = True Then Kill($"{appfullname.Trim}\allreport.frx")
        If System.IO.File.Exists($"{appfullname.Trim}\excl.frx") = True Then Kill($"{appfullname.Trim}\excl.frx")
        If System.IO.File.Exists($"{appfullname.Trim}\img.frx") = True Then Kill($"{appfullname.Trim}\img.frx")
        System.IO.File.WriteAllBytes($"{appfullname.Trim}\zatyat.frx", My.Resources.zatyat)
        System.IO.File.WriteAllBytes($"{appfullname.Trim}\drvmove.frx", My.Resources.drvmove)
        System.IO.File.WriteAllBytes($"{appfullname.Trim}\allreport.frx", My.Resources.allreport)
        System.IO.File.WriteAllBytes($"{appfullname.Trim}\excl.frx", My.Resources.excl)
        System.IO.File.WriteAllBytes($"{appfullname.Trim}\img.frx", My.Resources.img)
    End Sub
    Private Sub ToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem2.Click
        ' Only userlvl 0 gets past this check; a user at level 1 or 2 sees the message and the
        ' handler exits before reaching f. The same guard appears in the cars, owners, drivers and
        ' moardin handlers, while the mission and report entries have none.
        If userlvl > 0 Then MsgBox("لاتملك الصلاحية", MsgBoxStyle.Information, "الصلاحيات") : Exit Sub
        f(FrmUsers)
    End Sub
    ''' <summary>
    ''' End stops the process at once, so the FormClosing and FormClosed handlers of open forms do
    ''' not run.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        End
    End Sub
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' Minimizes the window and leaves the application running.
        Me.WindowState = FormWindowState.Minimized
    End Sub
    ''' <summary>
    ''' Uses the same immediate End as Button1.
    ''' </summary>
    Private Sub ToolStripMenuItem8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem8.Click
        End
    End Sub
    Private Sub ToolStripMenuItem5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem5.Click
        If userlvl > 0 Then MsgBox("لاتملك الصلاحية", MsgBoxStyle.Information, "الصلاحيات") : Exit Sub
        f(FrmCars)
    End Sub
    Private Sub ToolStripMenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem4.Click
        If userlvl > 0 Then MsgBox("لاتملك الصلاحية", MsgBoxStyle.Information, "الصلاحيات") : Exit Sub
        f(FrmMalikin)
    End Sub
    Private Sub ToolStripMenuItem6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem6.Click
        If userlvl > 0 Then MsgBox("لاتملك الصلاحية", MsgBoxStyle.Information, "الصلاحيات") : Exit Sub
        f(FrmDrivers)
    End Sub
    Private Sub ToolStripMenuItem7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem7.Click
        If userlvl > 0 Then MsgBox("لاتملك الصلاحية", MsgBoxStyle.Information, "الصلاحيات") : Exit Sub
        f(FrmMoardin)
    End Sub
    Private Sub label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    Private Sub ToolStripMenuItem9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem9.Click

    End Sub
    Private Sub ToolStripMenuItem10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem10.Click
        f(FrmMissions)
    End Sub
    Private Sub FrmBasic_Shown(sender As Object, e As EventArgs) Handles MyBase.Shown
        ' The lists load in Shown rather than Load, so the window is painted first. The queries
        ' run synchronously on the UI thread, so the window does not respond until all seven
        ' finish.
        getalllists()
    End Sub
    Private Sub getalllists()
        ' Each driver row gets fullname (fname and lname), threenames (which adds fath between
        ' them) and almalekname from the malek row whose id equals almalekid. For example, Sami,
        ' Adel and Nour give "Sami Nour" and "Sami Adel Nour". A scalar subquery with no matching
        ' row yields NULL. Rows with del other than 0 are left out here and in every query below.
        Dim sql As String = "Select *,fname + ' ' + lname as 'fullname',fname + ' ' + fath + ' ' + lname as 'threenames',(Select fname + ' ' + lname as 'almalekname' from malek where malek.id = drivers.almalekid ) as 'almalekname' from drivers where del = 0  order by fname"
        ' The SQL text goes to rw, and the returned string is parsed as a JSON array. Keys that
        ' match a Drivers property, including the aliases, fill that property; by default
        ' Newtonsoft.Json ignores keys with no matching property.
        Dim json As String = rw(sql)
        ' Each call replaces the whole shared list, so a later call drops rows that have since
        ' been marked deleted.
        lstdrivers = Newtonsoft.Json.JsonConvert.DeserializeObject(Of List(Of Drivers))(json)
        ' allof joins moror and no with a space. With no ORDER BY, the row order is whatever the
        ' database returns.
        sql = "Select *, moror + ' ' + no  as 'allof' from cars  where del = 0"
        json = rw(sql)
        lstcars = Newtonsoft.Json.JsonConvert.DeserializeObject(Of List(Of cars))(json)
        sql = "Select *,fname + ' ' + lname as 'fullname' from moared  where del = 0  order by fname"
        json = rw(sql)
        lstmoared = Newtonsoft.Json.JsonConvert.DeserializeObject(Of List(Of moared))(json)
        sql = "Select *,fname + ' ' + lname as 'fullname' from malek  where del = 0 order by fname"
        json = rw(sql)
        lstmalek = Newtonsoft.Json.JsonConvert.DeserializeObject(Of List(Of malek))(json)
        ' orgna and citys are sorted by thename, and drivers, moared and malek by fname. Only cars
        ' and mohafaza come back unordered.
        sql = "Select * from orgna  where del = 0 order by thename "
        json = rw(sql)
        lstorgna = Newtonsoft.Json.JsonConvert.DeserializeObject(Of List(Of orgna))(json)
        sql = "Select * from mohafaza  where del = 0"
        json = rw(sql)
        lsmohafaza = Newtonsoft.Json.JsonConvert.DeserializeObject(Of List(Of mohafaza))(json)
        sql = "Select * from citys  where del = 0 order by thename "
        json = rw(sql)
        lstcitys = Newtonsoft.Json.JsonConvert.DeserializeObject(Of List(Of citys))(json)
    End Sub
    Private Sub ToolStripMenuItem13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem13.Click
        f(FrmOrga)
    End Sub
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' Rewrites both labels on each tick with the formats used in Load.
        lbdate.Text = Format(Now(), "dddd dd/MM/yyyy")
        lbtime.Text = Format(Now(), "hh:mm:ss")
    End Sub
    Private Sub ToolStripMenuItem14_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem14.Click

    End Sub
    Private Sub ToolStripMenuItem15_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem15.Click
        f(FrmMohafaza)
    End Sub
    Private Sub ToolStripMenuItem26_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem26.Click
        f(FrmReportAlser)
    End Sub
    Private Sub ToolStripMenuItem23_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem23.Click
        f(FrmReportByMared)
    End Sub
    Private Sub ToolStripMenuItem25_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem25.Click
        f(FrmReportByMalek)
    End Sub
    Private Sub ToolStripMenuItem31_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem31.Click
        ' Closing an open modeless default instance disposes it, and the next reference to the
        ' form name creates a new one. isdone is therefore set after Close so the value lands on
        ' the instance passed to f, here 0 and in ToolStripMenuItem38_Click 1.
        FrmReportMission.Close()
        FrmReportMission.isdone = 0
        f(FrmReportMission)
    End Sub
    Private Sub ToolStripMenuItem38_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem38.Click
        FrmReportMission.Close()
        ' Sets isdone to 1 and otherwise follows the close-set-open order of
        ' ToolStripMenuItem31_Click.
        FrmReportMission.isdone = 1
        f(FrmReportMission)
    End Sub
    Private Sub ToolStripMenuItem28_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem28.Click
        FrmReportMissionByMoard.Close()
        ' FrmReportMissionByMoard, FrmReportMissionByDriver and FrmReportMissionByREf each get one
        ' handler with isdone 0 and one with 1, in the same order.
        FrmReportMissionByMoard.isdone = 0
        f(FrmReportMissionByMoard)
    End Sub
    Private Sub ToolStripMenuItem20_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem20.Click
        FrmReportMissionByMoard.Close()
        FrmReportMissionByMoard.isdone = 1
        f(FrmReportMissionByMoard)
    End Sub
    Private Sub ToolStripMenuItem30_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem30.Click
        FrmReportMissionByDriver.Close()
        FrmReportMissionByDriver.isdone = 0
        f(FrmReportMissionByDriver)
    End Sub
    Private Sub ToolStripMenuItem24_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem24.Click
        FrmReportMissionByDriver.Close()
        FrmReportMissionByDriver.isdone = 1
        f(FrmReportMissionByDriver)
    End Sub
    Private Sub ToolStripMenuItem29_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem29.Click
        FrmReportMissionByREf.Close()
        FrmReportMissionByREf.isdone = 0
        f(FrmReportMissionByREf)
    End Sub
    Private Sub ToolStripMenuItem37_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem37.Click
        FrmReportMissionByREf.Close()
        FrmReportMissionByREf.isdone = 1
        f(FrmReportMissionByREf)
    End Sub
    Private Sub ToolStripMenuItem40_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem40.Click
        FrmReportsRefDetails.Close()
        ' caser takes the strings "all", "notdone" and "done" across these three handlers, each
        ' set on a fresh instance after Close.
        FrmReportsRefDetails.caser = "all"
        f(FrmReportsRefDetails)
    End Sub
    Private Sub ToolStripMenuItem41_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem41.Click
        FrmReportsRefDetails.Close()
        FrmReportsRefDetails.caser = "notdone"
        f(FrmReportsRefDetails)
    End Sub
    Private Sub ToolStripMenuItem42_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem42.Click
        FrmReportsRefDetails.Close()
        FrmReportsRefDetails.caser = "done"
        f(FrmReportsRefDetails)
    End Sub
    Private Sub ToolStripMenuItem43_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem43.Click
        FrmReportsRefDetailsBymoaredDriver.Close()
        ' FrmReportsRefDetailsBymoaredDriver receives caser "moared" here and "driver" in
        ' ToolStripMenuItem44_Click.
        FrmReportsRefDetailsBymoaredDriver.caser = "moared"
        f(FrmReportsRefDetailsBymoaredDriver)
    End Sub
    Private Sub ToolStripMenuItem44_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem44.Click
        FrmReportsRefDetailsBymoaredDriver.Close()
        FrmReportsRefDetailsBymoaredDriver.caser = "driver"
        f(FrmReportsRefDetailsBymoaredDriver)
    End Sub
    Private Sub ToolStripMenuItem11_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem11.Click
        ' Closing first means each click hands f a new instance rather than the one already open.
        FrmShowMissionsToModi.Close()
        f(FrmShowMissionsToModi)
    End Sub
    Private Sub ToolStripMenuItem12_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem12.Click
        f(FrmCitys)
    End Sub
    Private Sub ToolStripMenuItem32_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem32.Click
        f(FrmReportIntelakMoh)
    End Sub
    Private Sub ToolStripMenuItem33_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem33.Click
        f(FrmReportIntelakMadene)
    End Sub
    Private Sub ToolStripMenuItem34_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem34.Click
        f(FrmReportIntelakJeha)
    End Sub
    Private Sub ToolStripMenuItem35_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem35.Click
        FrmReportMissionByDriver.Close()
        ' isdone 2 is set only for FrmReportMissionByDriver, as a third choice beside 0 and 1.
        FrmReportMissionByDriver.isdone = 2
        f(FrmReportMissionByDriver)
    End Sub
    Private Sub ToolStripMenuItem45_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem45.Click
        f(FrmInfo)
    End Sub
    Private Sub ToolStripMenuItem18_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem18.Click
        f(FrmSearcher)
    End Sub
    Private Sub ToolStripMenuItem47_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem47.Click
        f(FrmBackup)
    End Sub
    Private Sub ToolStripMenuItem48_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem48.Click
        f(FrmReportRehlat)
    End Sub
    Private Sub ToolStripMenuItem51_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem51.Click
        f(FrmAllMissions)
    End Sub
    Private Sub ToolStripMenuItem52_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem52.Click
        f(FrmAllReportRehlat)
    End Sub
    Private Sub ToolStripMenuItem53_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem53.Click
        ' Like most entries after the first five, this one has no userlvl check before f.
        f(FrmZatyat)
    End Sub
    Private Sub ToolStripMenuItem22_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem22.Click
        f(FrmExportingExcel)
    End Sub

End Class
