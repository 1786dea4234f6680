Imports Newtonsoft.Json

''' <summary>
''' Window for maintaining malek records. It lists them by full name and shows the selected record's
''' fields. It adds, edits or soft-deletes rows by sending SQL text through ConnectToHtmlServer.rw,
''' then reloads the list after each change.
''' </summary>
Public Class FrmMalikin
    ''' <summary>
    ''' Backing list for the ListBox; because lst is bound directly to it, lst.SelectedIndex is also
    ''' an index into mylst, which every handler below relies on.
    ''' </summary>
    Dim mylst As New List(Of malek)

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Me.Close()
    End Sub

    Private Sub FrmMalikin_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Copies the form caption into label1.
        label1.Text = Text
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Me.WindowState = FormWindowState.Minimized
    End Sub
    ''' <summary>
    ''' Reloads every row with del = 0, ordered by first name, adding a computed fullname column
    ''' (fname, a space, lname) that serves as the list's display text.
    ''' </summary>
    Sub getinfo()
        Dim sql = "Select *,fname + ' ' + lname as 'fullname' from malek where del = 0 order by fname "

        Dim ss = ConnectToHtmlServer.rw(sql)

        ' lstmalek and mylst each get their own deserialization of the same JSON, so the two lists
        ' hold separate objects.
        lstmalek = JsonConvert.DeserializeObject(Of List(Of malek))(ss)
        mylst = JsonConvert.DeserializeObject(Of List(Of malek))(ss)
        lst.DataSource = mylst
        lst.DisplayMember = "fullname"
        ' Clearing the selection after rebinding fires lst_SelectedIndexChanged with -1, which
        ' blanks the detail labels until the user picks a row.
        lst.SelectedIndex = -1

    End Sub
    Private Sub FrmMalikin_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        ' The list is first fetched once the form has been displayed; every change handler calls
        ' getinfo again to refresh it.
        getinfo()
    End Sub

    Private Sub lst_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lst.SelectedIndexChanged
        ' -1 means nothing is selected, including right after getinfo rebinds; the labels are
        ' cleared and no index into mylst is taken.
        If lst.SelectedIndex = -1 Then
            lbname.Text = ""
            lblast.Text = ""
            lbtrade.Text = ""
            lbcity.Text = ""
            lbmob1.Text = ""
            lbmob2.Text = ""
            lbnotes.Text = ""
            Exit Sub
        End If

        ' Trim is called on every field, so each field of the selected record is expected to be
        ' non-null here.
        lbname.Text = mylst(lst.SelectedIndex).fname.Trim
        lblast.Text = mylst(lst.SelectedIndex).lname.Trim
        lbtrade.Text = mylst(lst.SelectedIndex).trade.Trim
        lbcity.Text = mylst(lst.SelectedIndex).city.Trim
        lbmob1.Text = mylst(lst.SelectedIndex).mob1.Trim
        lbmob2.Text = mylst(lst.SelectedIndex).mob2.Trim
        lbnotes.Text = mylst(lst.SelectedIndex).notes.Trim

    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        ' Nothing happens without a selection, and the update runs only if the user answers Yes.
        If lst.SelectedIndex < 0 Then Exit Sub
        If MsgBox("متأكد من حذف هذا المالك ؟", MsgBoxStyle.YesNo, "حذف") = MsgBoxResult.No Then Exit Sub
        ' Soft delete: the row stays in the table with del = 1, and the del = 0 filter in getinfo
        ' drops it from the list on reload.
        Dim d = String.Format("Update malek set del =1 where id = {0}", mylst(lst.SelectedIndex).id)
        ConnectToHtmlServer.rw(d)
        getinfo()
    End Sub

    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        txname.Text = ""
        txlast.Text = ""
        txtrade.Text = ""
        txcity.Text = ""
        txmob1.Text = ""
        txmob2.Text = ""
        txnotes.Text = ""
        ' Clears the entry fields and shows the pnn panel used for adding a record; Button9 hides
        ' it again without saving.
        pnn.Visible = True
    End Sub

    Private Sub Button9_Click(sender As Object, e As EventArgs) Handles Button9.Click
        pnn.Visible = False
    End Sub

    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click
        ' First name, last name and mob1 are required; trade, city, mob2 and notes may be left
        ' empty.
        If txname.Text.Trim = "" Then
            MsgBox("الاسم فارغ لايمكن الاضافة", MsgBoxStyle.Exclamation, "جديد")
            Exit Sub
        End If
        If txlast.Text.Trim = "" Then
            MsgBox("الكنية فارغة لايمكن الاضافة", MsgBoxStyle.Exclamation, "جديد")
            Exit Sub
        End If
        If txmob1.Text.Trim = "" Then
            MsgBox("رقم الموبايل فارغ لايمكن الاضافة", MsgBoxStyle.Exclamation, "جديد")
            Exit Sub
        End If
        ' Each value is trimmed and its single quotes doubled so it stays inside its quoted
        ' literal, e.g. O'Neil is sent as 'O''Neil'.
        Dim sql As String = String.Format("insert into malek (fname,lname, trade, city, mob1, mob2,notes) values('{0}','{1}','{2}','{3}','{4}','{5}','{6}')", txname.Text.Trim.Replace("'", "''"), txlast.Text.Trim.Replace("'", "''"), txtrade.Text.Trim.Replace("'", "''"), txcity.Text.Trim.Replace("'", "''"), txmob1.Text.Trim.Replace("'", "''"), txmob2.Text.Trim.Replace("'", "''"), txnotes.Text.Trim.Replace("'", "''"))
        Dim s = ConnectToHtmlServer.rw(sql).Trim

        ' Only the exact reply "Ok", after trimming, counts as success; on any other reply the
        ' panel stays open with its input and nothing is reloaded.
        If s = "Ok" Then
            pnn.Visible = False
            getinfo()
            FrmMissions.filllists()
        End If
    End Sub

    ''' <summary>
    ''' This and the handlers for Button2, Button5, Button6, Button11, Button10 and Button13 share
    ''' one pattern, each for one column (fname, lname, trade, city, mob1, mob2, notes). Each
    ''' prompts for a value, skips blank input, doubles quotes, updates the selected row by id and
    ''' reloads.
    ''' </summary>
    Private Sub Button12_Click(sender As Object, e As EventArgs) Handles Button12.Click
        If lst.SelectedIndex < 0 Then Exit Sub
        Dim a = ""
        a = InputBox("ادخل المعلومة الجديدة", "تعديل")

        ' InputBox returns an empty string on Cancel, so cancelling and a blank entry both leave
        ' the record unchanged.
        If a.Trim = "" Then Exit Sub
        Dim sql As String = String.Format("Update malek set fname = '{0}' where id = {1}", a.Trim.Replace("'", "''"), mylst(lst.SelectedIndex).id)
        ConnectToHtmlServer.rw(sql)
        ' The reload sets the selection back to -1, so the edited record is no longer selected
        ' afterwards.
        getinfo()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        If lst.SelectedIndex < 0 Then Exit Sub
        Dim a = ""
        a = InputBox("ادخل المعلومة الجديدة", "تعديل")

        If a.Trim = "" Then Exit Sub
        Dim sql As String = String.Format("Update malek set lname = '{0}' where id = {1}", a.Trim.Replace("'", "''"), mylst(lst.SelectedIndex).id)
        ConnectToHtmlServer.rw(sql)
        getinfo()
    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        If lst.SelectedIndex < 0 Then Exit Sub
        Dim a = ""
        a = InputBox("ادخل المعلومة الجديدة", "تعديل")

        If a.Trim = "" Then Exit Sub
        Dim sql As String = String.Format("Update malek set trade = '{0}' where id = {1}", a.Trim.Replace("'", "''"), mylst(lst.SelectedIndex).id)
        ConnectToHtmlServer.rw(sql)
        getinfo()
    End Sub

    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        If lst.SelectedIndex < 0 Then Exit Sub
        Dim a = ""
        a = InputBox("ادخل المعلومة الجديدة", "تعديل")

        If a.Trim = "" Then Exit Sub
        Dim sql As String = String.Format("Update malek set city = '{0}' where id = {1}", a.Trim.Replace("'", "''"), mylst(lst.SelectedIndex).id)
        ConnectToHtmlServer.rw(sql)
        getinfo()
    End Sub

    Private Sub Button11_Click(sender As Object, e As EventArgs) Handles Button11.Click
        If lst.SelectedIndex < 0 Then Exit Sub
        Dim a = ""
        a = InputBox("ادخل المعلومة الجديدة", "تعديل")

        If a.Trim = "" Then Exit Sub
        Dim sql As String = String.Format("Update malek set mob1 = '{0}' where id = {1}", a.Trim.Replace("'", "''"), mylst(lst.SelectedIndex).id)
        ConnectToHtmlServer.rw(sql)
        getinfo()
    End Sub

    Private Sub Button10_Click(sender As Object, e As EventArgs) Handles Button10.Click
        If lst.SelectedIndex < 0 Then Exit Sub
        Dim a = ""
        a = InputBox("ادخل المعلومة الجديدة", "تعديل")

        If a.Trim = "" Then Exit Sub
        Dim sql As String = String.Format("Update malek set mob2 = '{0}' where id = {1}", a.Trim.Replace("'", "''"), mylst(lst.SelectedIndex).id)
        ConnectToHtmlServer.rw(sql)
        getinfo()
    End Sub

    Private Sub Button13_Click(sender As Object, e As EventArgs) Handles Button13.Click
        If lst.SelectedIndex < 0 Then Exit Sub
        Dim a = ""
        a = InputBox("ادخل المعلومة الجديدة", "تعديل")

        If a.Trim = "" Then Exit Sub
        Dim sql As String = String.Format("Update malek set notes = '{0}' where id = {1}", a.Trim.Replace("'", "''"), mylst(lst.SelectedIndex).id)
        ConnectToHtmlServer.rw(sql)
        ' As in the other edit handlers, the list is reloaded whatever reply rw returned.
        getinfo()
    End Sub

End Class
