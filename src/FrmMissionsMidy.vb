Imports System.Net
Imports Newtonsoft.Json

Public Class FrmMissionsMidy

    ''' <summary>
    ''' Off during Load so that binding the province combos fills no city list. Shown turns it on
    ''' just before getinfo, so when getinfo sets a province's text, that province's cities load
    ''' before the city text is set.
    ''' </summary>
    Public fillcities As Boolean
    Public scaned As Boolean
    ''' <summary>
    ''' Key shared by the mission row and its path rows: a 14-digit timestamp in the yyyyMMddHHmmss
    ''' format. theNew sets it at load, and duplicate mode sets it again at save.
    ''' </summary>
    Public GID As String
    ''' <summary>
    ''' Id of the record that getinfo reads. It must be set before the form is shown, because
    ''' getinfo uses the first returned row without checking that one exists.
    ''' </summary>
    Public idd As Integer
    ''' <summary>
    ''' GID of the record being edited, read by getinfo. It is used to load that record's path rows
    ''' and, in edit mode, to delete the old record and its paths once the new copy is saved.
    ''' </summary>
    Public oldgid As String
    ''' <summary>
    ''' Chooses the mode. Load titles any value other than the edit word as a duplicate, but Button8
    ''' saves nothing for a value matching neither word.
    ''' </summary>
    Public caser As String
    ''' <summary>
    ''' Creator name of the loaded record. It is written back as newuser, so a saved copy keeps its
    ''' original creator while updateuser takes the current user.
    ''' </summary>
    Public pastnewuser As String
    Public pastnewuserdate As String
    ''' <summary>
    ''' Stays off until Shown has finished getinfo, so getinfo's driver selection does not clear and
    ''' re-pick the car; getinfo sets the car from the stored carid instead.
    ''' </summary>
    Public STARTER As Boolean
    ''' <summary>
    ''' Two separate copies of the province list. Both combos bound to one list would share one
    ''' binding position, so choosing a start province would also change the arrival province.
    ''' </summary>
    Dim mohlist1 As New List(Of mohafaza)
    Dim mohlist2 As New List(Of mohafaza)

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click

        Me.Close()

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click

        Me.WindowState = FormWindowState.Maximized

    End Sub

    Private Sub FrmMissionsMidy_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        fillcities = False
        STARTER = False
        If caser.Trim = "تعديل" Then
            Me.Text = "تعديل مهمة"
        Else
            Me.Text = "تكرار مهمة"

        End If
        Me.label1.Text = Me.Text
        scaned = False
        theNew()


        For i As Integer = 0 To lsmohafaza.Count - 1


            mohlist1.Add(New mohafaza With {
                     .id = lsmohafaza(i).id,
                     .thename = lsmohafaza(i).thename,
                     .notes = lsmohafaza(i).notes
                })
            mohlist2.Add(New mohafaza With {
                     .id = lsmohafaza(i).id,
                     .thename = lsmohafaza(i).thename,
                     .notes = lsmohafaza(i).notes
                })

        Next


        cmbmohon.DataSource = mohlist1
        cmbmohon.DisplayMember = "thename"
        cmbmohon.ValueMember = "id"

        ' Binding a data source selects its first item; -1 leaves the box empty until getinfo sets
        ' the stored province.
        cmbmohon.SelectedIndex = -1



        cmbmohexpire.DataSource = mohlist2
        cmbmohexpire.DisplayMember = "thename"
        cmbmohexpire.ValueMember = "id"

        cmbmohexpire.SelectedIndex = -1



    End Sub

    Private Sub dgv_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgv.CellContentClick

    End Sub

    Private Sub dgv_RowsAdded(sender As Object, e As DataGridViewRowsAddedEventArgs) Handles dgv.RowsAdded



    End Sub

    ''' <summary>
    ''' Column 1 works as a delete button for its row. Removing the grid's blank new-entry row
    ''' throws, and the empty Catch turns that click into nothing.
    ''' </summary>
    Private Sub dgv_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgv.CellClick
        If e.RowIndex >= 0 AndAlso e.ColumnIndex >= 0 AndAlso e.ColumnIndex = 1 Then
            Try
                dgv.Rows.RemoveAt(e.RowIndex)
            Catch ex As Exception

            End Try
        End If

    End Sub

    ''' <summary>
    ''' Rebuilds the route summary lbser by joining column 0 with " - ", and updates the count
    ''' label, which subtracts one for the blank entry row.
    ''' </summary>
    Private Sub dgv_RowsRemoved(sender As Object, e As DataGridViewRowsRemovedEventArgs) Handles dgv.RowsRemoved
        lbcount.Text = $"({dgv.Rows.Count - 1}) خط السير مفصل"
        Dim myser As String = ""
        If dgv.Rows.Count = 0 Then
            lbser.Text = ""
            Exit Sub
        End If
        Dim add As String = " - "
        For i As Integer = 0 To dgv.Rows.Count - 1

            ' Drops the separator from the last real row onward; when the entry row is shown, that
            ' row is second from the end. For example, rows A, B, C plus the entry row give Count
            ' 4, so indexes 2 and 3 add no separator and the text is "A - B - C". With the entry
            ' row off, Count is 3 and only index 2 drops it.
            If i >= dgv.Rows.Count - If(dgv.AllowUserToAddRows, 2, 1) Then
                add = ""
            End If
            myser += Trim(dgv(0, i).Value) & add

        Next
        lbser.Text = myser
    End Sub

    ''' <summary>
    ''' Same rebuild as dgv_RowsRemoved, run whenever a route cell is typed or set by getinfo.
    ''' </summary>
    Private Sub dgv_CellValueChanged(sender As Object, e As DataGridViewCellEventArgs) Handles dgv.CellValueChanged

        lbcount.Text = $"({dgv.Rows.Count - 1}) خط السير مفصل"
        Dim myser As String = ""
        If dgv.Rows.Count = 0 Then
            lbser.Text = ""
            Exit Sub
        End If
        Dim add As String = " - "
        For i As Integer = 0 To dgv.Rows.Count - 1

            If i >= dgv.Rows.Count - If(dgv.AllowUserToAddRows, 2, 1) Then
                add = ""
            End If
            myser += Trim(dgv(0, i).Value) & add

        Next
        lbser.Text = myser
    End Sub

    Private Sub Button18_Click(sender As Object, e As EventArgs) Handles Button18.Click
        ' Puts back the default picture and marks the image as not chosen from a file.
        pic.Image = Nothing
        pic.Image = My.Resources.missi
        scaned = False

    End Sub

    Private Sub Button19_Click(sender As Object, e As EventArgs) Handles Button19.Click


        If ofd.ShowDialog() = DialogResult.Cancel Then
            Exit Sub
        End If
        ' The chosen file replaces the shown picture, and that picture is what saver uploads.
        pic.Image = System.Drawing.Image.FromFile(ofd.FileName)
        scaned = True


    End Sub

    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click


        ' The blank entry row is counted, so a Count of 1 means no route has been typed.
        If dgv.Rows.Count - 1 = 0 Then
            MsgBox("يجب اضافة خطوط السير", vbExclamation, "حفظ")
            Exit Sub
        End If


        ' Checks run in form order and stop at the first missing field, each with its own message.
        If cmbmohon.SelectedIndex < 0 Then
            MsgBox("يجب اختيار محافظة الانطلاق", vbExclamation, "حفظ")
            Exit Sub
        End If
        If cmbcity1.SelectedIndex < 0 Then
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
        If cmbcity2.SelectedIndex < 0 Then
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
        If txhelps.Text.Length = 0 Then
            MsgBox("يجب كتابة نوع المساعدات", vbExclamation, "حفظ")
            Exit Sub
        End If
        If txquant.Text.Length = 0 Then
            MsgBox("يجب كتابة الكميات و الأوزان", vbExclamation, "حفظ")
            Exit Sub
        End If
        ' lberia is a label built from the area grid, so this check fails when that grid holds no
        ' text.
        If lberia.Text.Length = 0 Then
            MsgBox("يجب كتابة مناطق التوزيع", vbExclamation, "حفظ")
            Exit Sub
        End If

        If txref.Text.Length = 0 Then
            MsgBox("يجب كتابة رقم المرجعية", vbExclamation, "حفظ")
            Exit Sub
        End If


        If caser = "تعديل" Then

            ' The old mission and its routes go only once the edited copy is saved.
            If saver() = True Then
                ' The new copy was written under GID, so these deletes by oldgid remove only the
                ' old record and its paths.
                Dim tmp As String = $"Delete from allof where gid = '{oldgid}'"

                rw(tmp)
                tmp = $"Delete from pathes where gid = '{oldgid}'"
                rw(tmp)
                Me.Close()
            End If


        End If


        If caser = "تكرار" Then

            ' A fresh timestamp key taken at save time keeps the duplicate's path rows apart from
            ' those of the source record, which this mode leaves untouched.
            GID = Format(Now, "yyyyMMddHHmmss")

            If saver() = True Then
                Me.Close()
            End If


        End If


    End Sub

    Private Sub Button9_Click(sender As Object, e As EventArgs) Handles Button9.Click

        Me.Close()

    End Sub

    ''' <summary>
    ''' Public, so it can be rerun. Clearing each source first rebinds the combo to whatever the
    ''' shared lists hold now, and ends with nothing selected.
    ''' </summary>
    Public Sub filllists()

        cmbdriver.DataSource = Nothing
        cmbcar.DataSource = Nothing
        cmbfrom.DataSource = Nothing
        cmbmoared.DataSource = Nothing


        cmbdriver.DisplayMember = "threenames"
        cmbdriver.ValueMember = "id"

        cmbcar.DisplayMember = "allof"
        cmbcar.ValueMember = "id"

        cmbfrom.DisplayMember = "thename"
        cmbfrom.ValueMember = "id"

        cmbmoared.DisplayMember = "fullname"
        cmbmoared.ValueMember = "id"


        cmbdriver.DataSource = lstdrivers
        cmbcar.DataSource = lstcars
        cmbfrom.DataSource = lstorgna
        cmbmoared.DataSource = lstmoared


        cmbdriver.SelectedIndex = -1
        cmbcar.SelectedIndex = -1
        cmbfrom.SelectedIndex = -1
        cmbmoared.SelectedIndex = -1


    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click

        f(FrmDrivers)

    End Sub

    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click

        f(FrmCars)

    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click

        f(FrmOrga)

    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click

        f(FrmMoardin)
    End Sub

    Private Sub FrmMissionsMidy_Shown(sender As Object, e As EventArgs) Handles MyBase.Shown


        filllists()
        fillcities = True
        getinfo()
        STARTER = True
    End Sub

    Private Sub cmbdriver_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbdriver.SelectedIndexChanged

        If STARTER = True Then

            If cmbdriver.SelectedIndex < 0 Then
                lbphone.Text = ""
                Exit Sub
            End If
            ' The combo index doubles as an index into lstdrivers, which holds because filllists
            ' binds the combo directly to that list.
            lbphone.Text = lstdrivers(cmbdriver.SelectedIndex).mob1
            cmbcar.SelectedIndex = -1
            Dim cvar As Integer = lstdrivers(cmbdriver.SelectedIndex).carid

            ' Finds the driver's car by stepping the car combo through each index and reading
            ' SelectedValue. If no car matches, the box is left empty.
            Dim cgo As Boolean = False
            Dim ino As Integer
            For i As Integer = 0 To lstcars.Count - 1
                cmbcar.SelectedIndex = i
                If cvar = cmbcar.SelectedValue Then
                    ino = i
                    cgo = True
                    Exit For
                End If
            Next
            If cgo = True Then
                cmbcar.SelectedIndex = ino
                Exit Sub
            End If

            cmbcar.SelectedIndex = -1
        End If
    End Sub

    Private Sub cmbdriver_LostFocus(sender As Object, e As EventArgs) Handles cmbdriver.LostFocus
        ' Also clears the phone before STARTER is set, when the selection handler does nothing.
        If cmbdriver.SelectedIndex < 0 Then
            lbphone.Text = ""
            Exit Sub
        End If
    End Sub

    Private Sub theNew()
        ' Blanks every input so the form opens empty until getinfo fills it, and gives GID a
        ' timestamp taken at load.
        Me.GID = Format(Now, "yyyyMMddHHmmss")
        dgv.Rows.Clear()
        lbcount.Text = $"({0}) خط السير مفصل"
        dton.Value = Now
        cmbmohon.SelectedIndex = -1
        txjiha1.Text = ""
        dtoff.Value = Now
        cmbmohexpire.SelectedIndex = -1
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
        chdone.Checked = False

    End Sub
    ''' <summary>
    ''' Writes the mission as a new allof row, reads back its id, writes the route and area rows
    ''' into pathes in one insert, then uploads the picture under that id. It returns True only when
    ''' all three steps report success.
    ''' </summary>
    Private Function saver() As Boolean

        Dim done As Integer = 0
        ' The check boxes are stored as 0 or 1.
        If chdone.Checked = True Then done = 1

        Dim bolisa As Integer = 0
        If chbolisa.Checked = True Then bolisa = 1


        ' Dates go as yyyy-MM-dd text and typed text goes through esc and quotes, while the four
        ' combo ids go unquoted as numbers. Provinces and cities are stored by their shown text,
        ' not their ids.
        Dim mysql As String = $"Insert into allof (gid, dton, mohon, cityon, jehaon, dtexpire, mohexpire, cityexpire, jehaexpire, driverid
      ,carid,theref,dtstart,dtend,orgid,moaredid,help,quant,erias,done,alser,newuser,updateuser,ext,notes,bolisa) values(
'{Me.GID}','{Format(Me.dton.Value, "yyyy-MM-dd")}','{esc(cmbmohon.Text.Trim)}','{esc(cmbcity1.Text.Trim)}','{esc(txjiha1.Text.Trim)}','{Format(Me.dtoff.Value, "yyyy-MM-dd")}',
'{esc(cmbmohexpire.Text.Trim)}','{esc(cmbcity2.Text.Trim)}','{esc(txjeha2.Text.Trim)}',{cmbdriver.SelectedValue},{cmbcar.SelectedValue},'{esc(txref.Text.Trim)}',
'{Format(Me.dtstart.Value, "yyyy-MM-dd")}','{Format(Me.dtend.Value, "yyyy-MM-dd")}',{cmbfrom.SelectedValue},{cmbmoared.SelectedValue},
'{esc(txhelps.Text.Trim)}','{esc(txquant.Text.Trim)}','{esc(lberia.Text.Trim)}',{done},'{esc(Me.lbser.Text)}','{esc(pastnewuser)}','{esc(userfullname)}','{esc(txext.Text.Trim)}','{esc(txnotes.Text.Trim)}',{bolisa})"
        Dim msg As String

        msg = rw(mysql)

        ' rw's reply is the word Ok on success; any other reply is carried to the message box at
        ' the end.
        If msg.Trim = "Ok" Then
            Dim ider As New List(Of ider)
            ' Reads the new row's id by its GID; max(id) picks the newest row if more than one
            ' carries that GID.
            mysql = $"Select max(id) as 'id' from allof where gid = '{Me.GID}'"


            ider = JsonConvert.DeserializeObject(Of List(Of ider))(rw(mysql))

            Dim newi As String = CStr(ider(0).id)

            Dim batch = "insert into pathes (gid,thename,kind)values"

            Dim values As String = ""
            Dim comma As String = ","

            ' Hides the entry rows so the loops below see only real rows; the grids get them back
            ' after the loops.
            dgv.AllowUserToAddRows = False
            dgveria.AllowUserToAddRows = False

            ' Every route row ends with a comma, and every area row but the last. For example,
            ' routes A and B with area X build ('g','A','pp'),('g','B','pp'),('g','X','ee').
            For i As Integer = 0 To dgv.Rows.Count - 1

                values &= $"('{Me.GID}','{esc(Trim(dgv(0, i).Value))}','pp')" & comma

            Next

            For i As Integer = 0 To dgveria.Rows.Count - 1
                If i = dgveria.Rows.Count - 1 Then
                    comma = ""
                End If
                values &= $"('{Me.GID}','{esc(Trim(dgveria(0, i).Value))}','ee')" & comma

            Next


            dgv.AllowUserToAddRows = True
            dgveria.AllowUserToAddRows = True
            ' With no area rows the last route row keeps its comma.
            values = batch & values.TrimEnd(","c)


            msg = rw(values)

            If msg.Trim = "Ok" Then

                ' The upload reply must parse to the new row's id. Any other reply counts as a
                ' failure, and msg then holds it for the message box below.
                msg = bsmloadimage(newi, pic.Image, "mission")
                If Val(msg) = ider(0).id Then
                    MsgBox("تم الحفظ بنجاح", vbInformation, "حفظ")
                    saver = True
                    Exit Function
                End If

            End If
            ' What a failed save wrote under this GID is taken back, so saving again makes no copy.
            rw($"Delete from allof where gid = '{Me.GID}'")
            rw($"Delete from pathes where gid = '{Me.GID}'")

        End If

        ' Reached when any step fails, and shows the reply of the step that failed. A failed first
        ' insert gets here with nothing to delete.
        MsgBox(msg.Trim)

        saver = False

    End Function

    ''' <summary>
    ''' Shows st and returns True when the box is empty, so a caller can stop on True.
    ''' </summary>
    Private Function ct(tx As TextBox, st As String) As Boolean

        If tx.Text.Length = 0 Then
            MsgBox(st, vbCritical, "حفظ")
            Return True
        End If
        Return False

    End Function

    ''' <summary>
    ''' Rebuilds cmbcity1 from the cities whose mohid equals the chosen province id, with names
    ''' trimmed. Clearing DataSource first leaves it empty when no province is chosen. Only
    ''' DisplayMember is set, so the city is saved by its text.
    ''' </summary>
    Private Sub cmbmohon_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbmohon.SelectedIndexChanged
        If fillcities = True Then

            cmbcity1.DataSource = Nothing
            If cmbmohon.SelectedIndex >= 0 Then
                Dim ctt As New List(Of citys)
                For i As Integer = 0 To lstcitys.Count - 1
                    If lstcitys(i).mohid = cmbmohon.SelectedValue Then
                        ctt.Add(New citys With {
                            .id = lstcitys(i).id,
                            .thename = lstcitys(i).thename.Trim
                        })
                    End If
                Next
                cmbcity1.DataSource = ctt
                cmbcity1.DisplayMember = "thename"
                cmbcity1.SelectedIndex = -1
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same rebuild as for the start province, for the arrival cities in cmbcity2.
    ''' </summary>
    Private Sub cmbmohexpire_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbmohexpire.SelectedIndexChanged
        If fillcities = True Then

            cmbcity2.DataSource = Nothing
            If cmbmohexpire.SelectedIndex >= 0 Then
                Dim ctt As New List(Of citys)
                For i As Integer = 0 To lstcitys.Count - 1
                    If lstcitys(i).mohid = cmbmohexpire.SelectedValue Then
                        ctt.Add(New citys With {
                               .id = lstcitys(i).id,
                               .thename = lstcitys(i).thename.Trim
                           })
                    End If
                Next
                cmbcity2.DataSource = ctt
                cmbcity2.DisplayMember = "thename"
                cmbcity2.SelectedIndex = -1
            End If
        End If
    End Sub

    ''' <summary>
    ''' Fills the form from the record idd and its path rows, then fetches its picture. It runs with
    ''' fillcities on and STARTER off, which the order of the steps below relies on.
    ''' </summary>
    Private Sub getinfo()


        Dim sqlc As String
        Dim msg As String
        sqlc = $"Select * from allof where id = {idd}"

        msg = rw(sqlc)
        Dim allof = New List(Of allof)

        allof = JsonConvert.DeserializeObject(Of List(Of allof))(msg)

        chbolisa.Checked = False
        If allof(0).bolisa = 1 Then

            chbolisa.Checked = True

        End If

        ' Kept for edit mode, which deletes by this key after the new copy saves.
        oldgid = allof(0).gid.Trim
        dton.Value = allof(0).dton
        dtoff.Value = allof(0).dtexpire
        ' Province text is set before city text: with fillcities on, the province change loads its
        ' cities first, so the city text can match one of them.
        cmbmohon.Text = allof(0).mohon.Trim
        cmbmohexpire.Text = allof(0).mohexpire.Trim
        cmbcity1.Text = allof(0).cityon
        cmbcity2.Text = allof(0).cityexpire
        txjiha1.Text = allof(0).jehaon.Trim
        txjeha2.Text = allof(0).jehaexpire.Trim

        txext.Text = allof(0).ext.Trim
        txnotes.Text = allof(0).notes.Trim

        pastnewuser = allof(0).newuser.Trim
        pastnewuserdate = allof(0).newautodate


        ' Stored ids are matched by stepping each combo through its items and comparing
        ' SelectedValue. The driver's phone comes from lstdrivers at the same index.
        For i As Integer = 0 To cmbdriver.Items.Count - 1
            cmbdriver.SelectedIndex = i
            If cmbdriver.SelectedValue = allof(0).driverid Then
                lbphone.Text = lstdrivers(i).mob1

                Exit For
            End If
        Next
        ' A stored value no longer listed leaves its box blank; under Mono the first -1 moves the
        ' box to its first item and the second leaves it blank.
        If cmbdriver.SelectedValue <> allof(0).driverid Then cmbdriver.SelectedIndex = -1 : cmbdriver.SelectedIndex = -1
        For i As Integer = 0 To cmbcar.Items.Count - 1
            cmbcar.SelectedIndex = i
            If cmbcar.SelectedValue = allof(0).carid Then

                Exit For
            End If
        Next
        If cmbcar.SelectedValue <> allof(0).carid Then cmbcar.SelectedIndex = -1 : cmbcar.SelectedIndex = -1

        txref.Text = allof(0).theref
        dtstart.Value = allof(0).dtstart
        dtend.Value = allof(0).dtend
        ' When route rows exist, this is replaced by the grid rebuild below.
        lbser.Text = allof(0).alser.Trim

        For i As Integer = 0 To cmbfrom.Items.Count - 1
            cmbfrom.SelectedIndex = i
            If cmbfrom.SelectedValue = allof(0).orgid Then

                Exit For
            End If
        Next
        If cmbfrom.SelectedValue <> allof(0).orgid Then cmbfrom.SelectedIndex = -1 : cmbfrom.SelectedIndex = -1
        For i As Integer = 0 To cmbmoared.Items.Count - 1
            cmbmoared.SelectedIndex = i
            If cmbmoared.SelectedValue = allof(0).moaredid Then

                Exit For
            End If
        Next
        If cmbmoared.SelectedValue <> allof(0).moaredid Then cmbmoared.SelectedIndex = -1 : cmbmoared.SelectedIndex = -1
        txhelps.Text = allof(0).help.Trim
        txquant.Text = allof(0).quant.Trim
        lberia.Text = allof(0).erias.Trim
        If allof(0).done = 1 Then chdone.Checked = True

        ' Entry rows stay off while loading, so Rows.Count - 1 is the row just added. Each value
        ' set fires CellValueChanged, which rebuilds lbser and lberia from the grids.
        dgv.Rows.Clear()
        dgveria.Rows.Clear()

        dgv.AllowUserToAddRows = False
        dgveria.AllowUserToAddRows = False

        sqlc = $"Select * from pathes Where gid = '{oldgid}'"

        msg = rw(sqlc)

        Dim pathes As New List(Of pathes)

        pathes = JsonConvert.DeserializeObject(Of List(Of pathes))(msg)

        For i As Integer = 0 To pathes.Count - 1


            ' Rows of kind pp go to the route grid, and every other kind goes to the area grid.
            If pathes(i).kind.Trim = "pp" Then

                dgv.Rows.Add()

                Dim row = dgv.Rows.Count - 1

                dgv.Item(0, row).Value = pathes(i).thename.Trim


            Else

                dgveria.Rows.Add()

                Dim row = dgveria.Rows.Count - 1

                dgveria.Item(0, row).Value = pathes(i).thename.Trim

            End If

        Next


        ' Selects the stored car once more, stepping through lstcars by index.
        For i As Integer = 0 To lstcars.Count - 1
            cmbcar.SelectedIndex = i
            If cmbcar.SelectedValue = allof(0).carid Then

                Exit For
            End If
        Next



        dgv.AllowUserToAddRows = True
        dgveria.AllowUserToAddRows = True

        pic.Image = Nothing

        ' The picture is fetched by record id from missionimg on htmlserver, the same id that
        ' saver passes to bsmloadimage.
        Dim picpath As String = $"http://{htmlserver}/missionimg/{allof(0).id}.jpg"

        Try


            Dim httpRequest As HttpWebRequest = HttpWebRequest.Create(picpath)
            Using httpResponse As HttpWebResponse = httpRequest.GetResponse()
                ' The MemoryStream is left open, because an image read by Image.FromStream needs
                ' its stream for as long as the image is used.
                Dim ms As New IO.MemoryStream
                httpResponse.GetResponseStream().CopyTo(ms)
                pic.Image = Image.FromStream(ms)
            End Using

        Catch ex As Exception

            ' A missing picture shows as a 404 in the error text and gets the placeholder
            ' resource; any other error is shown as it is.
            If ex.Message.Contains("404") Then

                pic.Image = My.Resources.ide

            Else

                MsgBox(ex.Message)

            End If

        End Try

    End Sub


    Private Sub GroupBox2_Enter(sender As Object, e As EventArgs) Handles GroupBox2.Enter

    End Sub

    ''' <summary>
    ''' Same delete-by-column-1 behaviour as the route grid, including the swallowed error on the
    ''' entry row.
    ''' </summary>
    Private Sub dgveria_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgveria.CellClick
        If e.RowIndex >= 0 AndAlso e.ColumnIndex >= 0 AndAlso e.ColumnIndex = 1 Then
            Try
                dgveria.Rows.RemoveAt(e.RowIndex)
            Catch ex As Exception

            End Try
        End If
    End Sub

    ''' <summary>
    ''' Rebuilds the area summary lberia the same way the route summary is built, and the count
    ''' label, which subtracts one for the entry row.
    ''' </summary>
    Private Sub dgveria_RowsRemoved(sender As Object, e As DataGridViewRowsRemovedEventArgs) Handles dgveria.RowsRemoved

        lbcount1.Text = $"({dgveria.Rows.Count - 1})  مناطق التوزيع مفصل"
        Dim myser As String = ""
        If dgveria.Rows.Count = 0 Then
            lberia.Text = ""
            Exit Sub
        End If
        Dim add As String = " - "
        For i As Integer = 0 To dgveria.Rows.Count - 1

            If i >= dgveria.Rows.Count - If(dgveria.AllowUserToAddRows, 2, 1) Then
                add = ""
            End If
            myser += Trim(dgveria(0, i).Value) & add

        Next
        lberia.Text = myser

    End Sub

    ''' <summary>
    ''' Same rebuild as dgveria_RowsRemoved, run when an area cell is typed or set by getinfo.
    ''' </summary>
    Private Sub dgveria_CellValueChanged(sender As Object, e As DataGridViewCellEventArgs) Handles dgveria.CellValueChanged


        lbcount1.Text = $"({dgveria.Rows.Count - 1}) مناطق التوزيع مفصل"
        Dim myser As String = ""
        If dgveria.Rows.Count = 0 Then
            lberia.Text = ""
            Exit Sub
        End If
        Dim add As String = " - "
        For i As Integer = 0 To dgveria.Rows.Count - 1

            If i >= dgveria.Rows.Count - If(dgveria.AllowUserToAddRows, 2, 1) Then
                add = ""
            End If
            myser += Trim(dgveria(0, i).Value) & add

        Next
        lberia.Text = myser
    End Sub

    Private Sub GroupBox3_Enter(sender As Object, e As EventArgs) Handles GroupBox3.Enter

    End Sub

    Private Sub Panel1_Paint(sender As Object, e As PaintEventArgs) Handles Panel1.Paint

    End Sub

    Private Sub dgveria_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgveria.CellContentClick

    End Sub

    Private Sub dgveria_StyleChanged(sender As Object, e As EventArgs) Handles dgveria.StyleChanged

    End Sub

    ''' <summary>
    ''' Shape of the single JSON row returned by the max(id) query in saver.
    ''' </summary>
    Private Class ider
        Public Property id As Integer
    End Class
End Class
