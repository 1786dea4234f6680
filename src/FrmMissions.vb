Imports Newtonsoft.Json

Public Class FrmMissions
    ''' <summary>
    ''' Gate for the two province handlers. It stays False through Load, so binding the province
    ''' boxes does not yet build city lists, and Shown sets it to True.
    ''' </summary>
    Public fillcities As Boolean
    ''' <summary>
    ''' Set to True after a picture is loaded from a file, and back to False when the default
    ''' mission picture is restored.
    ''' </summary>
    Public scaned As Boolean
    ''' <summary>
    ''' Key shared by the main record and its route and area rows; saver both writes and deletes by
    ''' it. theNew sets it to the current time as 14 digits, down to the second.
    ''' </summary>
    Public GID As String
    ''' <summary>
    ''' Two separate copies of the same provinces, so the departure and arrival boxes do not share
    ''' one binding position; with a single list, picking in one box would move the other.
    ''' </summary>
    Dim mohlist1, mohlist2 As New List(Of mohafaza)
    ''' <summary>
    ''' Keeps the driver handler idle until Shown has bound the lookup lists.
    ''' </summary>
    Public STARTER As Boolean

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Me.Close()

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Me.WindowState = FormWindowState.Minimized
    End Sub

    ''' <summary>
    ''' Runs with fillcities False, so the index changes raised by binding the province boxes leave
    ''' the city boxes untouched.
    ''' </summary>
    Private Sub FrmMissions_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        fillcities = False

        label1.Text = Me.Text
        STARTER = False
        scaned = False
        theNew()
        ' Each province is copied into new objects rather than shared, one set per box.
        For i = 0 To lsmohafaza.Count - 1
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
        ' Binding selects the first item, so the box is cleared back to no province.
        cmbmohon.SelectedIndex = -1

        cmbmohexpire.DataSource = mohlist2

        cmbmohexpire.DisplayMember = "thename"
        cmbmohexpire.ValueMember = "id"
        cmbmohexpire.SelectedIndex = -1
        pic.Image = My.Resources.missi

    End Sub

    ''' <summary>
    ''' Column 1 acts as a delete button, and header clicks (index -1) are ignored. The exception
    ''' thrown when trying to remove the uncommitted new-row placeholder is swallowed.
    ''' </summary>
    Private Sub dgv_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgv.CellClick
        If e.RowIndex >= 0 AndAlso e.ColumnIndex >= 0 Then
            ' هذا السطر يقوم بحف الصف المحدد

            If e.ColumnIndex = 1 Then
                Try
                    dgv.Rows.RemoveAt(e.RowIndex)
                Catch ex As Exception

                End Try
            End If
        End If
    End Sub

    ''' <summary>
    ''' Rebuilds the route count and the joined route text after a removal. The count subtracts 1
    ''' for the new-row placeholder. The text joins column 0 of each row with " - ".
    ''' </summary>
    Private Sub dgv_RowsRemoved(sender As Object, e As DataGridViewRowsRemovedEventArgs) Handles dgv.RowsRemoved
        lbcount.Text = String.Format("({0}) خط السير مفصل", dgv.Rows.Count - 1)
        Dim sr As String = ""
        If dgv.Rows.Count = 0 Then
            lbser.Text = ""
            Return
        End If

        Dim l As String = " - "
        For i = 0 To dgv.Rows.Count - 1
            ' The separator is dropped from the last real row onward. With rows A, B and the
            ' placeholder, Count is 3 and the limit is 3-2=1, so the text is "A - " then "B", and
            ' the placeholder adds "" to give "A - B".
            If i >= dgv.Rows.Count - If(dgv.AllowUserToAddRows, 2, 1) Then l = ""

            sr = sr & Trim(dgv.Item(0, i).Value) & l

        Next
        lbser.Text = sr
    End Sub

    ''' <summary>
    ''' Same rebuild as after a removal, so typing a route name updates the summary at once.
    ''' </summary>
    Private Sub dgv_CellValueChanged(sender As Object, e As DataGridViewCellEventArgs) Handles dgv.CellValueChanged
        lbcount.Text = String.Format("({0}) خط السير مفصل", dgv.Rows.Count - 1)
        Dim sr As String = ""
        If dgv.Rows.Count = 0 Then
            lbser.Text = ""
            Return
        End If
        Dim l As String = " - "
        For i = 0 To dgv.Rows.Count - 1
            If i >= dgv.Rows.Count - If(dgv.AllowUserToAddRows, 2, 1) Then l = ""
            sr = sr & Trim(dgv.Item(0, i).Value) & l
        Next
        lbser.Text = sr
    End Sub

    ''' <summary>
    ''' Replaces any loaded picture with the default and marks that no picture was picked.
    ''' </summary>
    Private Sub Button18_Click(sender As Object, e As EventArgs) Handles Button18.Click
        pic.Image = Nothing
        pic.Image = My.Resources.missi
        scaned = False
    End Sub

    ''' <summary>
    ''' Cancelling keeps whatever picture is already shown.
    ''' </summary>
    Private Sub Button19_Click(sender As Object, e As EventArgs) Handles Button19.Click
        If ofd.ShowDialog = DialogResult.Cancel Then
            Return
        End If
        ' Image.FromFile keeps the file open for as long as this image lives.
        pic.Image = Image.FromFile(ofd.FileName)
        scaned = True
    End Sub

    ''' <summary>
    ''' Checks run in form order. The first one that fails shows its message and stops, and theNew
    ''' clears the form only after saver succeeds, so a failed save keeps all input.
    ''' </summary>
    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click
        ' One row means only the placeholder, so no route was entered.
        If dgv.Rows.Count - 1 = 0 Then
            MsgBox("يجب اضافة خطوط السير", MsgBoxStyle.Exclamation, "حفظ")
            Return
        End If

        If cmbmohon.SelectedIndex < 0 Then
            MsgBox("يجب اختيار محافظة الانطلاق", MsgBoxStyle.Exclamation, "حفظ")
            Return
        End If
        If cmbcity1.SelectedIndex < 0 Then
            MsgBox("يجب اختيار مدينة الانطلاق", MsgBoxStyle.Exclamation, "حفظ")
            Return
        End If
        If txjiha1.Text.Trim = "" Then
            MsgBox("يجب اختيار جهة الانطلاق", MsgBoxStyle.Exclamation, "حفظ")
            Return
        End If
        If cmbmohexpire.SelectedIndex < 0 Then
            MsgBox("يجب اختيار محافظة الوصول", MsgBoxStyle.Exclamation, "حفظ")
            Return
        End If
        If cmbcity2.SelectedIndex < 0 Then
            MsgBox("يجب اختيار مدينة الوصول", MsgBoxStyle.Exclamation, "حفظ")
            Return
        End If
        If txjeha2.Text.Trim = "" Then
            MsgBox("يجب اختيار جهة الوصول", MsgBoxStyle.Exclamation, "حفظ")
            Return
        End If
        If cmbdriver.SelectedIndex < 0 Then
            MsgBox("يجب اختيار السائق", MsgBoxStyle.Exclamation, "حفظ")
            Return

        End If
        If cmbcar.SelectedIndex < 0 Then
            MsgBox("يجب اختيار السيارة", MsgBoxStyle.Exclamation, "حفظ")
            Return

        End If
        If cmbfrom.SelectedIndex < 0 Then
            MsgBox("يجب اختيار الجهة المستلمة", MsgBoxStyle.Exclamation, "حفظ")
            Return

        End If
        If cmbmoared.SelectedIndex < 0 Then
            MsgBox("يجب اختيار المورد", MsgBoxStyle.Exclamation, "حفظ")
            Return

        End If
        If txhelps.Text.Length = 0 Then
            MsgBox("يجب كتابة نوع المساعدات", MsgBoxStyle.Exclamation, "حفظ")
            Return
        End If
        If txquant.Text.Length = 0 Then
            MsgBox("يجب كتابة الكميات و الأوزان", MsgBoxStyle.Exclamation, "حفظ")
            Return
        End If
        ' lberia is the joined text of the area grid, so an empty area grid stops the save here.
        If lberia.Text.Length = 0 Then
            MsgBox("يجب كتابة مناطق التوزيع", MsgBoxStyle.Exclamation, "حفظ")
            Return
        End If

        If txref.Text.Length = 0 Then
            MsgBox("يجب كتابة رقم المرجعية", MsgBoxStyle.Exclamation, "حفظ")
            Return
        End If
        If saver() Then theNew()

    End Sub

    Private Sub Button9_Click(sender As Object, e As EventArgs) Handles Button9.Click
        Me.Close()
    End Sub
    ''' <summary>
    ''' DataSource is cleared first so the lists are bound again from scratch. Display and value
    ''' members are set before binding, and each box is cleared afterwards because binding selects
    ''' the first item.
    ''' </summary>
    Sub filllists()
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

        ' A box's SelectedIndex matches the position in its list; the driver handler relies on
        ' this for lstdrivers and lstcars.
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

    ''' <summary>
    ''' The lists are bound before both flags open, so the handlers start acting only once every box
    ''' holds data.
    ''' </summary>
    Private Sub FrmMissions_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        filllists()

        fillcities = True
        STARTER = True
    End Sub

    ''' <summary>
    ''' Shows the chosen driver's phone and selects the car whose id equals the driver's carid;
    ''' clearing the driver also clears the car.
    ''' </summary>
    Private Sub cmbdriver_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbdriver.SelectedIndexChanged
        If STARTER = False Then
            Return
        End If
        If cmbdriver.SelectedIndex < 0 Then
            lbphone.Text = ""
            cmbcar.SelectedIndex = -1
            Return
        End If

        lbphone.Text = lstdrivers(cmbdriver.SelectedIndex).mob1
        'CMBCAR
        cmbcar.SelectedIndex = -1
        Dim tid = lstdrivers(cmbdriver.SelectedIndex).carid
        Dim change = False
        Dim indexid As Integer
        ' SelectedValue is only readable for the current item, so the car box is stepped through
        ' each index until its value equals carid. For example, a carid held by the third car
        ' stops the loop at i=2. If no car matches, the box is cleared.
        For i = 0 To lstcars.Count - 1
            cmbcar.SelectedIndex = i
            If tid = cmbcar.SelectedValue Then
                indexid = i
                change = True
                Exit For
            End If
        Next

        If change Then
            cmbcar.SelectedIndex = indexid
        Else
            cmbcar.SelectedIndex = -1
        End If



    End Sub
    ''' <summary>
    ''' Text typed without choosing an item leaves no selection, so the stale phone number is
    ''' removed.
    ''' </summary>
    Private Sub cmbdriver_LostFocus(sender As Object, e As EventArgs) Handles cmbdriver.LostFocus
        If cmbdriver.SelectedIndex < 0 Then
            lbphone.Text = ""
        End If
    End Sub
    ''' <summary>
    ''' Starts a blank mission. It takes a new GID, empties both grids and their labels, sets every
    ''' date to now and clears all choices and text.
    ''' </summary>
    Private Sub theNew()

        GID = Format(Now(), "yyyyMMddHHmmss")
        dgv.Rows.Clear()
        lbcount.Text = String.Format("({0}) خط السير مفصل", 0)
        dgveria.Rows.Clear()
        lbcount1.Text = String.Format("({0}) مناطق التوزيع مفصل", 0)
        dton.Value = Now()
        cmbmohon.SelectedIndex = -1
        txjiha1.Text = ""
        dtoff.Value = Now()
        cmbmohexpire.SelectedIndex = -1
        txjeha2.Text = ""
        cmbdriver.SelectedIndex = -1
        cmbcar.SelectedIndex = -1
        txref.Text = ""
        dtstart.Value = Now()
        dtend.Value = Now()
        lbser.Text = ""
        cmbfrom.SelectedIndex = -1
        cmbmoared.SelectedIndex = -1
        txhelps.Text = ""
        txquant.Text = ""
        txnotes.Text = ""
        chbolisa.Checked = False
        chdone.Checked = False
        ' Under Mono a bound box away from its first item moves to that item when set to -1,
        ' so each is set to -1 again, which from the first item leaves it blank.
        For Each c In {cmbmohon, cmbmohexpire, cmbdriver, cmbcar, cmbfrom, cmbmoared}
            c.SelectedIndex = -1
        Next
    End Sub

    ''' <summary>
    ''' Inserts the main row, then reads its id by GID. Next it inserts the route rows (kind pp) and
    ''' area rows (kind ee) into pathes in one statement, then stores the picture under that id. It
    ''' returns True only when every step answers as expected.
    ''' </summary>
    Private Function saver() As Boolean
        Dim id As String = "0"
        Dim done As Integer = 0
        If chdone.Checked Then done = 1
        Dim bolisa As Integer = 0
        If chbolisa.Checked Then bolisa = 1
        ' Checkboxes are stored as 1 or 0 and dates as yyyy-MM-dd. The driver, car, receiver and
        ' supplier ids and both flags go in unquoted, while all text passes through esc.
        Dim sql = String.Format("Insert into allof (gid, dton, mohon, cityon, jehaon, dtexpire, mohexpire, cityexpire, jehaexpire, driverid
      ,carid,theref,dtstart,dtend,orgid,moaredid,help,quant,erias,done,alser,newuser,updateuser,ext,notes,bolisa) values(
'{0}','{1}','{2}','{3}','{4}','{5}',
'{6}','{7}','{8}',{9},{10},'{11}',
'{12}','{13}',{14},{15},
'{16}','{17}','{18}',{19},'{20}','{21}','{22}','{23}','{24}',{25})",
GID, Format(dton.Value, "yyyy-MM-dd"), esc(cmbmohon.Text.Trim), esc(cmbcity1.Text.Trim), esc(txjiha1.Text.Trim),
Format(dtoff.Value, "yyyy-MM-dd"), esc(cmbmohexpire.Text.Trim), esc(cmbcity2.Text.Trim), esc(txjeha2.Text.Trim),
cmbdriver.SelectedValue, cmbcar.SelectedValue, esc(txref.Text.Trim), Format(dtstart.Value, "yyyy-MM-dd"), Format(dtend.Value, "yyyy-MM-dd"), cmbfrom.SelectedValue, cmbmoared.SelectedValue, esc(txhelps.Text.Trim), esc(txquant.Text.Trim), esc(lberia.Text.Trim),
done, esc(lbser.Text), esc(userfullname), esc(userfullname), esc(txext.Text.Trim), esc(txnotes.Text.Trim), bolisa)

        ' A step counts as successful only when its reply, trimmed, is exactly "Ok".
        Dim mes As String = rw(sql)
        If mes.Trim = "Ok" Then

            Dim ider As New List(Of ider)
            ' The row just inserted is found as the highest id carrying this GID.
            sql = $"Select max(id) as 'id' from allof where gid = '{GID}'"
            ider = JsonConvert.DeserializeObject(Of List(Of ider))(rw(sql))
            id = ider(0).id


            Dim sqlp As String = "insert into pathes (gid,thename,kind)values"
            Dim sqlpsub As String = ""
            Dim l As String = ","
            ' The placeholder is switched off so the loops below see only real rows. It is
            ' switched back on once the statement is built.
            dgv.AllowUserToAddRows = False
            dgveria.AllowUserToAddRows = False
            For i = 0 To dgv.Rows.Count - 1
                ' Every route row gets a trailing comma. The area loop drops the comma on its last
                ' row.
                sqlpsub = sqlpsub & String.Format("('{0}','{1}','pp')", GID, esc(Trim(dgv.Item(0, i).Value))) & l
            Next

            For i = 0 To dgveria.Rows.Count - 1
                If i = dgveria.Rows.Count - 1 Then l = ""
                sqlpsub = sqlpsub & String.Format("('{0}','{1}','ee')", GID, esc(Trim(dgveria.Item(0, i).Value))) & l
            Next
            dgv.AllowUserToAddRows = True
            dgveria.AllowUserToAddRows = True
            ' With no area rows the last route row keeps its comma.
            sqlpsub = sqlp & sqlpsub.TrimEnd(","c)

            ' exec this query
            mes = rw(sqlpsub)
            If mes.Trim = "Ok" Then

                ' The picture step counts as done only when its reply, read as a number, equals
                ' the new id.
                mes = bsmloadimage(id, pic.Image, "mission")
                If Val(mes) = ider(0).id Then
                    MsgBox("تم الحفظ بنجاح", MsgBoxStyle.Information, "حفظ")
                    Return True
                End If

            End If
            ' What a failed save wrote under this GID is taken back, so saving again makes no copy.
            rw($"Delete from allof where gid = '{GID}'")
            rw($"Delete from pathes where gid = '{GID}'")
        End If
        ' Shows the last reply received: that of the main insert, the pathes insert or the picture
        ' step, whichever stopped the save.
        MsgBox(mes.Trim)
        Return False
    End Function

    ''' <summary>
    ''' Returns True after showing st when the box is empty, and False otherwise.
    ''' </summary>
    Private Function ct(ByVal tx As TextBox, ByVal st As String) As Boolean
        If tx.Text.Length = 0 Then
            MsgBox(st, MsgBoxStyle.Critical, "حفظ")

            Return True
        End If
        Return False

    End Function

    ''' <summary>
    ''' Rebuilds the departure city list from lstcities entries whose mohid equals the chosen
    ''' province id. Names are trimmed and no city is preselected. With no province chosen, the city
    ''' box stays empty.
    ''' </summary>
    Private Sub cmbmohon_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbmohon.SelectedIndexChanged
        If fillcities = False Then
            Return
        End If
        cmbcity1.DataSource = Nothing


        If cmbmohon.SelectedIndex >= 0 Then
            Dim ls As New List(Of citys)
            For i = 0 To lstcitys.Count - 1
                If lstcitys(i).mohid = cmbmohon.SelectedValue Then

                    ls.Add(New citys With {.id = lstcitys(i).id, .thename = lstcitys(i).thename.Trim})
                End If
            Next
            cmbcity1.DataSource = ls
            cmbcity1.DisplayMember = "thename"
            cmbcity1.SelectedIndex = -1

        End If
    End Sub

    ''' <summary>
    ''' Same filtering for the arrival city box, driven by the arrival province.
    ''' </summary>
    Private Sub cmbmohexpire_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbmohexpire.SelectedIndexChanged
        If fillcities = False Then
            Return
        End If
        cmbcity2.DataSource = Nothing


        If cmbmohexpire.SelectedIndex >= 0 Then

            Dim ls As New List(Of citys)
            For i = 0 To lstcitys.Count - 1
                If lstcitys(i).mohid = cmbmohexpire.SelectedValue Then
                    ls.Add(New citys With {.id = lstcitys(i).id, .thename = lstcitys(i).thename.Trim})
                End If
            Next
            cmbcity2.DataSource = ls
            cmbcity2.DisplayMember = "thename"
            cmbcity2.SelectedIndex = -1
        End If
    End Sub

    ''' <summary>
    ''' Same delete-by-column-1 behaviour as the route grid, applied to the area grid.
    ''' </summary>
    Private Sub dgveria_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgveria.CellClick
        If e.RowIndex >= 0 AndAlso e.ColumnIndex >= 0 Then
            ' هذا السطر يقوم بحف الصف المحدد

            If e.ColumnIndex = 1 Then
                Try
                    dgveria.Rows.RemoveAt(e.RowIndex)
                Catch ex As Exception

                End Try
            End If
        End If
    End Sub

    ''' <summary>
    ''' Rebuilds the area count and the " - " joined area text, which the save check and the insert
    ''' read from lberia.
    ''' </summary>
    Private Sub dgveria_RowsRemoved(sender As Object, e As DataGridViewRowsRemovedEventArgs) Handles dgveria.RowsRemoved
        lbcount1.Text = String.Format("({0})  مناطق التوزيع مفصل", dgveria.Rows.Count - 1)
        Dim sr As String = ""
        If dgveria.Rows.Count = 0 Then
            lberia.Text = ""
            Return
        End If

        Dim l As String = " - "
        For i = 0 To dgveria.Rows.Count - 1
            If i >= dgveria.Rows.Count - If(dgveria.AllowUserToAddRows, 2, 1) Then l = ""

            sr = sr & Trim(dgveria.Item(0, i).Value) & l

        Next
        lberia.Text = sr
    End Sub

    ''' <summary>
    ''' Same rebuild after an area cell is edited.
    ''' </summary>
    Private Sub dgveria_CellValueChanged(sender As Object, e As DataGridViewCellEventArgs) Handles dgveria.CellValueChanged
        lbcount1.Text = String.Format("({0}) مناطق التوزيع مفصل", dgveria.Rows.Count - 1)
        Dim sr As String = ""
        If dgveria.Rows.Count = 0 Then
            lberia.Text = ""
            Return
        End If
        Dim l As String = " - "
        For i = 0 To dgveria.Rows.Count - 1
            If i >= dgveria.Rows.Count - If(dgveria.AllowUserToAddRows, 2, 1) Then l = ""
            sr = sr & Trim(dgveria.Item(0, i).Value) & l
        Next
        lberia.Text = sr
    End Sub

    ''' <summary>
    ''' Shape for the JSON reply of the max(id) query; the property name matches the 'id' alias.
    ''' </summary>
    Private Class ider
        Public Property id As Integer
    End Class
End Class
