' Loads one stored mission into the form and saves it again, either as an edit or as a copy,
' chosen by caser. On Shown, filllists binds the driver, car, cmbfrom and cmbmoared combos to
' publican's lists, then getinfo fills every field, the path grid and the picture from the row
' with id idd. Button8 validates the fields in a fixed order, then saver inserts a new mission row
' under GID and one batched insert of the grid's path names, deleting that mission row again if
' the batch fails. rw's string result counts as success only when it trims to "Ok"; any other text
' is shown to the user as the error.
Imports System.Net
Imports Newtonsoft.Json


Public Class FrmModiMissions
    ''' <summary>
    ''' True only after a picture is loaded from a file; Button18 sets it back to False, and in edit
    ''' mode a False value makes Button8 ask before saving.
    ''' </summary>
    Public scaned As Boolean = False
    Public GID As String
    Public caser As String
    Public idd As Integer
    ''' <summary>
    ''' GID of the loaded record, set by getinfo; after a successful edit its mission and path rows
    ''' are deleted.
    ''' </summary>
    Public oldgid As String
    ''' <summary>
    ''' Two separate copies of one list, so cmbmohon and cmbmohexpire each get their own binding;
    ''' bound to the same list they would share one currency manager and change selection together.
    ''' </summary>
    Private mohlist1 As New List(Of mohafaza)
    Private mohlist2 As New List(Of mohafaza)

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Me.Close()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Me.WindowState = FormWindowState.Minimized
    End Sub

    Private Sub FrmModiMissions_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        label1.Text = Me.Text
        scaned = False
        ' theNew runs before any list is bound, so its resets of the bound combos act on empty
        ' boxes; filllists and the lines below clear them again once they are bound.
        theNew()

        For i = 0 To publican.lsmohafaza.Count - 1
            mohlist1.Add(New mohafaza With {.id = publican.lsmohafaza(i).id, .thename = publican.lsmohafaza(i).thename, .notes = publican.lsmohafaza(i).notes})
            mohlist2.Add(New mohafaza With {.id = publican.lsmohafaza(i).id, .thename = publican.lsmohafaza(i).thename, .notes = publican.lsmohafaza(i).notes})
        Next
        cmbmohon.DataSource = mohlist1
        cmbmohon.DisplayMember = "thename"
        cmbmohon.ValueMember = "id"

        cmbmohexpire.DataSource = mohlist2
        cmbmohexpire.DisplayMember = "thename"
        cmbmohexpire.ValueMember = "id"

        ' Assigning a DataSource selects the first item, so both boxes are cleared to show no
        ' choice.
        cmbmohon.SelectedIndex = -1
        cmbmohexpire.SelectedIndex = -1

    End Sub

    Private Sub dgv_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgv.CellClick
        If e.RowIndex >= 0 AndAlso e.ColumnIndex >= 0 Then
            ' Column 1 works as a delete button. The empty Catch swallows failures such as trying
            ' to remove the uncommitted new-row placeholder.
            If e.ColumnIndex = 1 Then
                Try
                    dgv.Rows.RemoveAt(e.RowIndex)
                Catch ex As Exception
                End Try
            End If
        End If
    End Sub

    Private Sub dgv_RowsRemoved(sender As Object, e As DataGridViewRowsRemovedEventArgs) Handles dgv.RowsRemoved
        ' Count - 1 leaves out the new-row placeholder, so three stops plus the placeholder show
        ' "(3)".
        lbcount.Text = String.Format("({0}) خط السير مفصل", dgv.Rows.Count - 1)
        Dim st As String = ""

        If dgv.Rows.Count = 0 Then
            lbser.Text = ""
            Exit Sub
        End If
        Dim ssto As String = " - "

        ' The last stop before the placeholder loses the separator. Stops "A" and "B" plus the
        ' placeholder give "A - B".
        For i = 0 To dgv.Rows.Count - 1
            If i >= dgv.Rows.Count - If(dgv.AllowUserToAddRows, 2, 1) Then ssto = ""
            st = st & Trim(dgv(0, i).Value) & ssto
        Next
        lbser.Text = st
    End Sub

    ''' <summary>
    ''' Same rebuild as dgv_RowsRemoved, so typing or changing a stop keeps lbcount and lbser
    ''' current.
    ''' </summary>
    Private Sub dgv_CellValueChanged(sender As Object, e As DataGridViewCellEventArgs) Handles dgv.CellValueChanged
        lbcount.Text = String.Format("({0}) خط السير مفصل", dgv.Rows.Count - 1)
        Dim st As String = ""

        If dgv.Rows.Count = 0 Then
            lbser.Text = ""
            Exit Sub
        End If
        Dim ssto As String = " - "

        For i = 0 To dgv.Rows.Count - 1
            If i >= dgv.Rows.Count - If(dgv.AllowUserToAddRows, 2, 1) Then ssto = ""
            st = st & Trim(dgv(0, i).Value) & ssto
        Next
        lbser.Text = st
    End Sub


    Private Sub Button18_Click(sender As Object, e As EventArgs) Handles Button18.Click
        pic.Image = Nothing
        pic.Image = My.Resources.missi
        scaned = False
    End Sub

    Private Sub Button19_Click(sender As Object, e As EventArgs) Handles Button19.Click
        If ofd.ShowDialog() <> DialogResult.Cancel Then
            pic.Image = Image.FromFile(ofd.FileName)
            scaned = True
        End If
    End Sub


    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click
        ' Only edits prompt about a missing picture; copies go straight to the field checks.
        If caser = "تعديل" AndAlso scaned = False Then
            Dim res = MsgBox("هذه المهمة لاتحتوي صورة متأكد من المتابعة ؟", vbYesNo, "حفظ")
            If res = vbNo Then
                Exit Sub
            End If
        End If


        ' While the placeholder row exists, a count of 1 means no stop has been entered.
        If dgv.Rows.Count = 0 OrElse (dgv.AllowUserToAddRows AndAlso dgv.Rows.Count = 1) Then
            MsgBox("يجب اضافة خطوط السير", vbExclamation, "حفظ")
            Exit Sub
        End If
        ' Checks run top to bottom, and the first failure shows its message and stops the save.
        If cmbmohon.SelectedIndex < 0 Then
            MsgBox("يجب اختيار محافظة الانطلاق", vbExclamation, "حفظ")
            Exit Sub
        End If

        If txcity1.Text.Trim = "" Then
            MsgBox("يجب اختيار مدينة الانطلاق", vbExclamation, "حفظ")
            Exit Sub
        End If
        If txjiha1.Text.Trim = "" Then
            MsgBox("يجب اختيار جهة الانطلاق", vbExclamation, "حفظ")
            Exit Sub
        End If
        If cmbmohexpire.SelectedIndex < 0 Then
            MsgBox("يجب اختيار محافظة الوصول", vbExclamation, "حفظ")
            Exit Sub
        End If
        If txcity2.Text.Trim = "" Then
            MsgBox("يجب اختيار مدينة الوصول", vbExclamation, "حفظ")
            Exit Sub
        End If
        If txjeha2.Text.Trim = "" Then
            MsgBox("يجب اختيار جهة الوصول", vbExclamation, "حفظ")
            Exit Sub
        End If
        If cmbdriver.SelectedIndex < 0 Then
            MsgBox("يجب اختيار السائق", vbExclamation, "حفظ")
            Exit Sub
        End If
        If cmbcar.SelectedIndex < 0 Then
            MsgBox("يجب اختيار السيارة", vbExclamation, "حفظ")
            Exit Sub
        End If
        If cmbfrom.SelectedIndex < 0 Then
            MsgBox("يجب اختيار الجهة المستلمة", vbExclamation, "حفظ")
            Exit Sub
        End If

        If cmbmoared.SelectedIndex < 0 Then
            MsgBox("يجب اختيار المورد", vbExclamation, "حفظ")
            Exit Sub
        End If

        ' These three check Length without trimming, so text of only spaces passes, and saver then
        ' stores it trimmed to empty.
        If txhelps.Text.Length = 0 Then
            MsgBox("يجب كتابة نوع المساعدات", vbExclamation, "حفظ")
            Exit Sub
        End If

        If txquant.Text.Length = 0 Then
            MsgBox("يجب كتابة الكميات و الأوزان", vbExclamation, "حفظ")
            Exit Sub
        End If

        If txereas.Text.Length = 0 Then
            MsgBox("يجب كتابة مناطق التوزيع", vbExclamation, "حفظ")
            Exit Sub
        End If

        ' For an edit, the record is written again under the GID made by theNew at load, not
        ' under oldgid, and the old mission and path rows go once it is saved. Any caser other
        ' than these two passes every check but saves nothing.
        If caser = "تعديل" Then
            If saver() Then
                Dim sto As String = String.Format("Delete from allof where gid = '{0}'", sq(oldgid))
                rw(sto)
                sto = String.Format("Delete from pathes where gid = '{0}'", sq(oldgid))
                rw(sto)
                Me.Close()
            End If

        End If

        ' A copy gets a fresh GID here, in theNew's order on the 24-hour clock.
        If caser = "تكرار" Then
            GID = Format(Now, "yyyyMMddHHmmss")
            If saver() Then
                Me.Close()
            End If
        End If

    End Sub

    Private Sub Button9_Click(sender As Object, e As EventArgs) Handles Button9.Click
        Me.Close()
    End Sub
    Sub filllists()

        ' Unbinding first lets DisplayMember and ValueMember be set before the lists are attached
        ' again.
        cmbdriver.DataSource = Nothing
        cmbcar.DataSource = Nothing
        cmbfrom.DataSource = Nothing
        cmbmoared.DataSource = Nothing


        cmbdriver.DisplayMember = "fullname"
        cmbdriver.ValueMember = "id"

        cmbcar.DisplayMember = "allof"
        cmbcar.ValueMember = "id"

        cmbfrom.DisplayMember = "thename"
        cmbfrom.ValueMember = "id"

        cmbmoared.DisplayMember = "fullname"
        cmbmoared.ValueMember = "id"

        cmbdriver.DataSource = publican.lstdrivers
        cmbcar.DataSource = publican.lstcars
        cmbfrom.DataSource = publican.lstorgna
        cmbmoared.DataSource = publican.lstmoared


        ' Binding selected each first item, so all four start empty until getinfo picks the stored
        ' values.
        cmbdriver.SelectedIndex = -1
        cmbcar.SelectedIndex = -1
        cmbfrom.SelectedIndex = -1
        cmbmoared.SelectedIndex = -1

    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        f(My.Forms.FrmDrivers)

    End Sub

    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        f(My.Forms.FrmCars)

    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        f(My.Forms.FrmOrga)
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        f(My.Forms.FrmMoardin)

    End Sub

    Private Sub FrmModiMissions_Shown(sender As Object, e As EventArgs) Handles MyBase.Shown
        ' filllists must run before getinfo, because getinfo selects items in these combos by
        ' their bound id.
        filllists()
        getinfo()

    End Sub


    Private Sub cmbdriver_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbdriver.SelectedIndexChanged
        If cmbdriver.SelectedIndex < 0 Then
            lbphone.Text = ""
        Else
            ' Indexing publican.lstdrivers by the combo index works because cmbdriver is bound to
            ' that same list, so the two indexes line up.
            lbphone.Text = publican.lstdrivers(cmbdriver.SelectedIndex).mob1
        End If

    End Sub

    Private Sub cmbdriver_LostFocus(sender As Object, e As EventArgs) Handles cmbdriver.LostFocus
        If cmbdriver.SelectedIndex < 0 Then
            lbphone.Text = ""
        End If
    End Sub
    Private Sub theNew()
        ' A 14-digit timestamp to the second, so two calls within the same second produce the same
        ' GID.
        GID = Format(Now, "yyyyMMddHHmmss")
        dgv.Rows.Clear()
        lbcount.Text = String.Format("({0}) خط السير مفصل", 0)
        dton.Value = Now
        cmbmohon.SelectedIndex = -1
        txcity1.Text = ""
        txjiha1.Text = ""
        dtoff.Value = Now
        cmbmohexpire.SelectedIndex = -1

        txcity2.Text = ""
        txjeha2.Text = ""
        cmbdriver.SelectedIndex = -1
        cmbcar.SelectedIndex = -1
        txref.Text = ""
        dtstart.Value = Now
        dtend.Value = Now
        lbser.Text = ""
        cmbfrom.SelectedIndex = -1

        cmbmoared.SelectedIndex = -1
        txhelps.Text = ""
        txquant.Text = ""
        txereas.Text = ""
        chdone.Checked = False

    End Sub

    ''' <summary>
    ''' Doubles each single quote so a value can sit inside a quoted SQL literal, for example it's
    ''' becomes it''s; Nothing is returned unchanged.
    ''' </summary>
    Private Function sq(ByVal value As String) As String
        If value Is Nothing Then Return value
        Return value.Replace("'", "''")
    End Function

    Private Function saver() As Boolean
        Dim done As Integer = 0
        ' chdone is stored as 0 or 1.
        If chdone.Checked Then done = 1

        ' Both mohafaza columns are stored as the shown name, not the id. The four SelectedValue
        ' ids go in unquoted as numbers, and every date is written as yyyy-MM-dd.
        Dim sto As String = String.Format("Insert into allof (gid, dton, mohon, cityon, jehaon, dtexpire, mohexpire, cityexpire, jehaexpire, driverid
      ,carid,theref,dtstart,dtend,orgid,moaredid,help,quant,erias,done,alser) values(
'{0}','{1}','{2}','{3}','{4}','{5}',
'{6}','{7}','{8}',{9},{10},'{11}',
'{12}','{13}',{14},{15},
'{16}','{17}','{18}',{19},'{20}')", sq(GID), Format(dton.Value, "yyyy-MM-dd"), sq(cmbmohon.Text.Trim), sq(txcity1.Text.Trim), sq(txjiha1.Text.Trim), Format(dtoff.Value, "yyyy-MM-dd"),
                                                            sq(cmbmohexpire.Text.Trim), sq(txcity2.Text.Trim), sq(txjeha2.Text.Trim), cmbdriver.SelectedValue, cmbcar.SelectedValue, sq(txref.Text.Trim),
                                                            Format(dtstart.Value, "yyyy-MM-dd"), Format(dtend.Value, "yyyy-MM-dd"), cmbfrom.SelectedValue, cmbmoared.SelectedValue, sq(txhelps.Text.Trim), sq(txquant.Text.Trim), sq(txereas.Text.Trim), done, sq(lbser.Text.Trim))

        Dim res = rw(sto)
        If res.Trim = "Ok" Then
            Dim batch As String = "insert into pathes (gid,thename)values"
            Dim vl As String = ""
            Dim ssto As String = ","
            ' Turning off the new row removes the placeholder, so the loop sees only real stops
            ' and the last one drops the comma. Rows A and B with GID G give ('G','A'),('G','B').
            dgv.AllowUserToAddRows = False
            For i = 0 To dgv.Rows.Count - 1
                If i = dgv.Rows.Count - 1 Then ssto = ""
                vl = vl & String.Format("('{0}','{1}')", sq(GID), sq(Trim(dgv(0, i).Value))) & ssto
            Next
            ' The placeholder is restored whether or not the insert succeeded.
            dgv.AllowUserToAddRows = True
            vl = batch & vl
            res = rw(vl)
            ' A failed path insert takes back the mission row written under this GID.
            If res.Trim <> "Ok" Then rw(String.Format("Delete from allof where gid = '{0}'", sq(GID)))
        End If
        ' True only when both inserts answered Ok; otherwise rw's text is shown and the caller
        ' keeps the form open.
        If res.Trim = "Ok" Then
            MsgBox("تم حفظ المهمة بنجاح")
            Return True
        Else
            MsgBox(res.Trim)

            Return False
        End If


    End Function
    ''' <summary>
    ''' Shows st and returns True when the box is empty, and returns False otherwise.
    ''' </summary>
    Private Function ct(ByVal tx As TextBox, ByVal st As String) As Boolean
        If tx.Text.Length = 0 Then
            MsgBox(st, vbCritical, "حفظ")
            Return True
        End If
        Return False
    End Function
    Private Sub getinfo()
        ' idd must name an existing row; an empty result leaves allof(0) out of range.
        Dim sto As String = String.Format("Select * from allof where id = {0}", idd)
        Dim res As String = rw(sto)
        Dim allof As New List(Of allof)

        allof = JsonConvert.DeserializeObject(Of List(Of allof))(res)

        ' Trimmed because this value is later put between quotes in the path query and in the
        ' deletes after an edit.
        oldgid = allof(0).gid.Trim

        dton.Value = allof(0).dton
        dtoff.Value = allof(0).dtexpire

        ' These two combos are matched by their display text, the same text saver stores.
        cmbmohon.Text = allof(0).mohon.Trim
        cmbmohexpire.Text = allof(0).mohexpire.Trim
        txcity1.Text = allof(0).cityon
        txcity2.Text = allof(0).cityexpire
        txjiha1.Text = allof(0).jehaon.Trim
        txjeha2.Text = allof(0).jehaexpire.Trim

        ' Each candidate is selected in turn until the value matches. With no match nothing stays
        ' selected: under Mono the first -1 moves the box to its first item and the second leaves
        ' it blank. Each step also fires SelectedIndexChanged, so lbphone follows along.
        For i = 0 To cmbdriver.Items.Count - 1
            cmbdriver.SelectedIndex = i
            If cmbdriver.SelectedValue = allof(0).driverid Then Exit For
        Next
        If cmbdriver.SelectedValue <> allof(0).driverid Then cmbdriver.SelectedIndex = -1 : cmbdriver.SelectedIndex = -1

        For i = 0 To cmbcar.Items.Count - 1
            cmbcar.SelectedIndex = i
            If cmbcar.SelectedValue = allof(0).carid Then Exit For
        Next
        If cmbcar.SelectedValue <> allof(0).carid Then cmbcar.SelectedIndex = -1 : cmbcar.SelectedIndex = -1

        txref.Text = allof(0).theref
        dtstart.Value = allof(0).dtstart
        dtend.Value = allof(0).dtend
        lbser.Text = allof(0).alser.Trim

        For i = 0 To cmbfrom.Items.Count - 1
            cmbfrom.SelectedIndex = i
            If cmbfrom.SelectedValue = allof(0).orgid Then Exit For
        Next
        If cmbfrom.SelectedValue <> allof(0).orgid Then cmbfrom.SelectedIndex = -1 : cmbfrom.SelectedIndex = -1

        For i = 0 To cmbmoared.Items.Count - 1
            cmbmoared.SelectedIndex = i
            If cmbmoared.SelectedValue = allof(0).moaredid Then Exit For
        Next
        If cmbmoared.SelectedValue <> allof(0).moaredid Then cmbmoared.SelectedIndex = -1 : cmbmoared.SelectedIndex = -1

        txhelps.Text = allof(0).help.Trim
        txquant.Text = allof(0).quant.Trim
        txereas.Text = allof(0).erias.Trim
        ' It is only ever set to True here; otherwise it keeps the False that theNew gave it.
        If allof(0).done = 1 Then chdone.Checked = True
        dgv.Rows.Clear()
        ' With the add row off, Rows.Add appends at the end, so ix is the row just added. Each
        ' Value set fires dgv_CellValueChanged, which rebuilds lbser from the grid over the alser
        ' text loaded above.
        dgv.AllowUserToAddRows = False

        sto = String.Format("Select * from pathes Where gid = '{0}'", sq(oldgid))
        res = rw(sto)
        Dim lspathes As New List(Of pathes)
        lspathes = JsonConvert.DeserializeObject(Of List(Of pathes))(res)
        For i = 0 To lspathes.Count - 1
            dgv.Rows.Add()
            Dim ix As Integer = dgv.Rows.Count - 1
            dgv(0, ix).Value = lspathes(i).thename.Trim
        Next
        dgv.AllowUserToAddRows = True
        ' The placeholder is back by this point, so Count - 1 equals the number of loaded stops.
        lbcount.Text = String.Format("({0}) خط السير مفصل", dgv.Rows.Count - 1)

        pic.Image = Nothing
        ' The picture is addressed by the record's numeric id, not by its GID.
        Dim imgPath As String = String.Format("http://{0}/missionimg/{1}.jpg", htmlserver, allof(0).id)
        Try
            Dim request As HttpWebRequest = HttpWebRequest.Create(imgPath)
            Using response As HttpWebResponse = request.GetResponse()
                Dim ms As New IO.MemoryStream
                response.GetResponseStream().CopyTo(ms)
                pic.Image = Image.FromStream(ms)
            End Using

        Catch ex As Exception
            ' A 404 only means the mission has no picture yet, so a built-in image is shown; any
            ' other failure is reported to the user.
            If ex.Message.Contains("404") Then
                pic.Image = My.Resources.ide
            Else
                MsgBox(ex.Message)
            End If
        End Try

    End Sub

End Class
