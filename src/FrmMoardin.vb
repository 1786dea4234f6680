' Manages a list of records in the moared table: `getinfo` fetches the rows that are not deleted
' as JSON through `rw` and binds them to `lst`. Selecting an item shows its fields in labels. The
' buttons add, soft-delete or edit one field of a record by building SQL text, sending it through
' `rw`, then calling `getinfo` again. Every action relies on `mylst` having the same order as
' `lst`, because records are found by `lst.SelectedIndex`.
Imports Newtonsoft.Json

Public Class FrmMoardin
    ''' <summary>
    ''' This is the list bound to `lst`, so its index matches `lst.SelectedIndex`. `getinfo`
    ''' replaces it on each reload.
    ''' </summary>
    Dim mylst As New List(Of moared)
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Me.Close()
    End Sub
    Private Sub FrmMoardin_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        label1.Text = Me.Text
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Me.WindowState = FormWindowState.Minimized
    End Sub
    ''' <summary>
    ''' Doubles each single quote so the text stays inside a quoted SQL literal, for example O'Neil
    ''' becomes O''Neil.
    ''' </summary>
    Private Function sqltx(s As String) As String
        Return s.Replace("'", "''")
    End Function
    ''' <summary>
    ''' Rows with del = 1 are filtered out, so soft-deleted records disappear after a reload. The
    ''' computed fullname, fname plus a space plus lname, is used as the display text.
    ''' </summary>
    Sub getinfo()
        Dim rr As String
        Dim cmdstring As String = "Select *,fname + ' ' + lname as 'fullname' from moared where del = 0 order by fname "
        rr = rw(cmdstring)
        ' This deserializes the same JSON twice, so the shared `lstmoared` and the form's `mylst`
        ' are separate list instances.
        lstmoared = JsonConvert.DeserializeObject(Of List(Of moared))(rr)
        mylst = JsonConvert.DeserializeObject(Of List(Of moared))(rr)
        lst.DataSource = mylst
        lst.DisplayMember = "fullname"
        ' Binding the new data source can select an item. Resetting to -1 clears the detail labels
        ' through `lst_SelectedIndexChanged`, so no stale record is shown.
        lst.SelectedIndex = -1

    End Sub
    Private Sub FrmMoardin_Shown(sender As Object, e As EventArgs) Handles MyBase.Shown
        ' The data loads on Shown rather than Load, so the query runs after the form is first
        ' displayed.
        getinfo()
    End Sub

    Private Sub lst_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lst.SelectedIndexChanged
        ' -1 means no selection, which happens after every `getinfo`. All detail labels are
        ' blanked.
        If lst.SelectedIndex = -1 Then
            lbname.Text = ""
            lblast.Text = ""
            lbcity.Text = ""
            lbmob1.Text = ""
            lbmob2.Text = ""
            lbnotes.Text = ""
            Return
        End If
        lbname.Text = mylst(lst.SelectedIndex).fname.Trim
        lblast.Text = mylst(lst.SelectedIndex).lname.Trim
        lbcity.Text = mylst(lst.SelectedIndex).city.Trim
        lbmob1.Text = mylst(lst.SelectedIndex).mob1.Trim
        lbmob2.Text = mylst(lst.SelectedIndex).mob2.Trim
        lbnotes.Text = mylst(lst.SelectedIndex).notes.Trim
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        If lst.SelectedIndex < 0 Then Return
        If MsgBox("متأكد من حذف هذا المورد ؟", vbYesNo, "حذف") = vbNo Then Return
        ' This is a soft delete: the row stays in the table with del = 1, and `getinfo`'s filter
        ' hides it.
        Dim cmdstring As String = $"Update moared set del =1 where id = {mylst(lst.SelectedIndex).id}"
        rw(cmdstring)
        getinfo()
    End Sub

    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        txname.Text = ""
        txlast.Text = ""
        txcity.Text = ""
        txmob1.Text = ""
        txmob2.Text = ""
        txnotes.Text = ""
        ' Opens the new-record panel with empty inputs. `Button9` closes it without saving.
        pnn.Visible = True
    End Sub

    Private Sub Button9_Click(sender As Object, e As EventArgs) Handles Button9.Click
        pnn.Visible = False
    End Sub

    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click
        ' First name, last name and the first mobile number are required. City, the second mobile
        ' number and notes may be empty strings.
        If txname.Text.Trim = "" Then
            MsgBox("الاسم فارغ لايمكن الاضافة", MsgBoxStyle.Exclamation, "جديد")
            Return
        End If
        If txlast.Text.Trim = "" Then
            MsgBox("الكنية فارغة لايمكن الاضافة", MsgBoxStyle.Exclamation, "جديد")
            Return
        End If
        If txmob1.Text.Trim = "" Then
            MsgBox("رقم الموبايل فارغ لايمكن الاضافة", MsgBoxStyle.Exclamation, "جديد")
            Return
        End If
        Dim cmdstring As String = $"insert into moared (fname,lname, city, mob1, mob2,notes) 
values('{sqltx(txname.Text.Trim)}','{sqltx(txlast.Text.Trim)}','{sqltx(txcity.Text.Trim)}','{sqltx(txmob1.Text.Trim)}','{sqltx(txmob2.Text.Trim)}','{sqltx(txnotes.Text.Trim)}')"
        Dim rr As String = rw(cmdstring)

        ' Only a reply of "Ok" from `rw` closes the panel and refreshes this list and
        ' `FrmMissions.filllists`. On any other reply the panel stays open with the input kept.
        If rr.Trim = "Ok" Then
            pnn.Visible = False
            getinfo()
            FrmMissions.filllists()
        End If
    End Sub

    Private Sub Button12_Click(sender As Object, e As EventArgs) Handles Button12.Click
        If lst.SelectedIndex < 0 Then Return
        Dim rr As String = ""
        rr = InputBox("ادخل المعلومة الجديدة", "تعديل", "")
        ' A cancelled or blank InputBox returns an empty string, which aborts the edit. So this
        ' button can change the value but never clear it, and the same holds for each field-edit
        ' button below.
        If rr.Trim = "" Then Return
        ' The record is targeted by the id from the selected item. The reload that follows resets
        ' the selection to none.
        Dim cmdstring As String = $"Update moared set fname = '{sqltx(rr.Trim)}' where id = {mylst(lst.SelectedIndex).id}"
        rw(cmdstring)
        getinfo()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        If lst.SelectedIndex < 0 Then Return
        Dim rr As String = ""
        rr = InputBox("ادخل المعلومة الجديدة", "تعديل", "")
        If rr.Trim = "" Then Return
        Dim cmdstring As String = $"Update moared set lname = '{sqltx(rr.Trim)}' where id = {mylst(lst.SelectedIndex).id}"
        rw(cmdstring)
        getinfo()
    End Sub

    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        If lst.SelectedIndex < 0 Then Return
        Dim rr As String = ""
        rr = InputBox("ادخل المعلومة الجديدة", "تعديل", "")
        If rr.Trim = "" Then Return
        Dim cmdstring As String = $"Update moared set city = '{sqltx(rr.Trim)}' where id = {mylst(lst.SelectedIndex).id}"
        rw(cmdstring)
        getinfo()
    End Sub

    Private Sub Button11_Click(sender As Object, e As EventArgs) Handles Button11.Click
        If lst.SelectedIndex < 0 Then Return
        Dim rr As String = ""
        rr = InputBox("ادخل المعلومة الجديدة", "تعديل", "")
        If rr.Trim = "" Then Return
        Dim cmdstring As String = $"Update moared set mob1 = '{sqltx(rr.Trim)}' where id = {mylst(lst.SelectedIndex).id}"
        rw(cmdstring)
        getinfo()
    End Sub

    Private Sub Button10_Click(sender As Object, e As EventArgs) Handles Button10.Click
        If lst.SelectedIndex < 0 Then Return
        Dim rr As String = ""
        rr = InputBox("ادخل المعلومة الجديدة", "تعديل", "")
        If rr.Trim = "" Then Return
        Dim cmdstring As String = $"Update moared set mob2 = '{sqltx(rr.Trim)}' where id = {mylst(lst.SelectedIndex).id}"
        rw(cmdstring)
        getinfo()
    End Sub

    Private Sub Button13_Click(sender As Object, e As EventArgs) Handles Button13.Click
        If lst.SelectedIndex < 0 Then Return
        Dim rr As String = ""
        rr = InputBox("ادخل المعلومة الجديدة", "تعديل", "")
        If rr.Trim = "" Then Return
        Dim cmdstring As String = $"Update moared set notes = '{sqltx(rr.Trim)}' where id = {mylst(lst.SelectedIndex).id}"
        rw(cmdstring)
        getinfo()
    End Sub
End Class
