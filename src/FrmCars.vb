' Lets the user browse, add, edit and soft-delete car rows in a cars table. getinfo queries all
' undeleted cars through rw, parses the JSON reply into publican.lstcars and fills cmbkinds with
' the distinct kinds. Picking a kind filters those cars into mylst, which lst shows, and picking a
' car fills the detail labels. Every add or edit writes SQL through rw and then calls getinfo
' again, which clears the kind selection, so the user picks a kind afresh. The starter flag stays
' False until Shown's first getinfo has returned.
Imports Newtonsoft.Json

Public Class FrmCars
    ''' <summary>
    ''' Set False in Load and True only after the first getinfo in Shown, so the kind handler fills
    ''' nothing during that first load.
    ''' </summary>
    Public starter As Boolean


    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Me.Close()
    End Sub

    Private Sub FrmCars_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        label1.Text = Me.Text
        starter = False
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Me.WindowState = FormWindowState.Minimized
    End Sub
    Public Sub getinfo()
        ' Only rows with del = 0 come back, so rows soft-deleted by Button4 drop out. Ordering by
        ' kind lets Distinct below, which keeps first occurrences, give the kinds in sorted order.
        Dim mykindsstr As String = "Select *, moror + ' ' + no  as 'allof' from cars where del = 0 order by kind "
        Dim myresult As String = rw(mykindsstr)
        publican.lstcars = JsonConvert.DeserializeObject(Of List(Of cars))(myresult)
        Dim kinds As New List(Of String)
        For i As Integer = 0 To publican.lstcars.Count - 1
            ' Interpolation turns a Nothing kind into an empty string, so cars without a kind
            ' still add one entry.
            kinds.Add($"{publican.lstcars(i).kind}")
        Next
        Dim uniqueKinds As List(Of String) = kinds.Distinct().ToList()

        cmbkinds.DataSource = uniqueKinds
        Me.cmbkinds.DisplayMember = "thename"
        ' Clearing the selection runs cmbkinds_SelectedIndexChanged down its negative branch,
        ' which unbinds lst.
        Me.cmbkinds.SelectedIndex = -1
    End Sub

    ''' <summary>
    ''' Holds the cars of the selected kind in the same order as lst's items, so lst.SelectedIndex
    ''' indexes straight into it.
    ''' </summary>
    Private mylst As New List(Of cars)
    Private Class KindList
        Property thename As String
    End Class

    ''' <summary>
    ''' Doubles each single quote so the value can sit inside a single-quoted SQL literal, for
    ''' example O'Hara becomes O''Hara.
    ''' </summary>
    Private Function sqlsafe(value As String) As String
        Return value.Replace("'", "''")
    End Function

    Private Sub FrmCars_Shown(sender As Object, e As EventArgs) Handles MyBase.Shown

        getinfo()
        starter = True
    End Sub

    Private Sub lst_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lst.SelectedIndexChanged
        ' -1 means no car is picked, as when lst is unbound or empty, so all detail labels are
        ' blanked.
        If lst.SelectedIndex = -1 Then
            lbnum.Text = ""
            lbmoror.Text = ""
            lbkind.Text = ""
            lbcolor.Text = ""
            lbmodel.Text = ""
            lbdetails.Text = ""
        Else

            ' lst is bound to mylst, so the same index gives the matching car. The edit buttons
            ' later read these labels as the current values.
            lbnum.Text = mylst(lst.SelectedIndex).no
            lbmoror.Text = mylst(lst.SelectedIndex).moror
            lbkind.Text = mylst(lst.SelectedIndex).kind
            lbcolor.Text = mylst(lst.SelectedIndex).colr
            lbmodel.Text = mylst(lst.SelectedIndex).modl
            lbdetails.Text = mylst(lst.SelectedIndex).details
        End If
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        If lst.SelectedIndex >= 0 Then
            If MsgBox("متأكد من حذف هذه السيارة ؟", vbYesNo, "حذف") = vbNo Then Exit Sub
            ' Soft delete: the row stays in the table, but getinfo's del = 0 filter hides it from
            ' then on.
            Dim mystr As String = $"Update cars set del =1 where id = {mylst(lst.SelectedIndex).id}"
            rw(mystr)
            getinfo()

        End If
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        If lst.SelectedIndex < 0 Then Exit Sub
        Dim myw As String = ""
        myw = InputBox("ادخل اسم المرور الجديد", "تعديل")
        ' InputBox returns an empty string on Cancel, so Cancel and blank input both abort without
        ' a write.
        If myw.Trim = "" Then Exit Sub
        Dim mystr As String = $"Update cars set moror = '{sqlsafe(myw.Trim)}' where id = {mylst(lst.SelectedIndex).id}"
        rw(mystr)
        getinfo()
    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        If lst.SelectedIndex < 0 Then Exit Sub
        Dim myw As String = lbkind.Text.Trim
        myw = InputBox("ادخل نوع السيارة الجديد" & Environment.NewLine & Environment.NewLine & "أدخل * للقيمة الفارغة", "تعديل")
        If myw.Trim = "" Then Exit Sub
        ' Entering the value already shown skips a needless update.
        If myw.Trim = lbkind.Text.Trim Then Exit Sub
        ' '*' is the only way to store an empty kind, because blank input means cancel.
        If myw.Trim = "*" Then
            myw = ""
        End If
        Dim mystr As String = $"Update cars set kind = '{sqlsafe(myw.Trim)}' where id = {mylst(lst.SelectedIndex).id}"
        rw(mystr)
        getinfo()
    End Sub

    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        If lst.SelectedIndex < 0 Then Exit Sub
        Dim myw As String = lbcolor.Text.Trim
        myw = InputBox("ادخل لون السيارة الجديد" & Environment.NewLine & Environment.NewLine & "أدخل * للقيمة الفارغة", "تعديل")
        If myw.Trim = "" Then Exit Sub
        ' Same cancel, unchanged and '*' rules as Button5, applied to the colour.
        If myw.Trim = lbcolor.Text.Trim Then Exit Sub
        If myw.Trim = "*" Then
            myw = ""
        End If
        Dim mystr As String = $"Update cars set colr = '{sqlsafe(myw.Trim)}' where id = {mylst(lst.SelectedIndex).id}"
        rw(mystr)
        getinfo()
    End Sub

    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        txno.Text = ""
        txmoror.Text = ""
        ' The new-car panel opens with cleared fields and preset kind and model values.
        txkind.Text = "عامة"
        txcolor.Text = ""
        txmodel.Text = "نقل"
        txdetails.Text = ""
        pnn.Visible = True
    End Sub

    Private Sub Button9_Click(sender As Object, e As EventArgs) Handles Button9.Click
        pnn.Visible = False
    End Sub

    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click
        If txno.Text.Trim = "" Then
            MsgBox("رقم السيارة فارغ لايمكن الاضافة", vbExclamation, "جديد")
            Exit Sub
        End If
        If txmoror.Text.Trim = "" Then
            MsgBox("اسم المرور فارغ لايمكن الاضافة", vbExclamation, "جديد")
            Exit Sub
        End If
        ' The duplicate check looks only at mylst, the cars of the kind now picked, and compares
        ' trimmed numbers.
        For i As Integer = 0 To mylst.Count - 1
            If mylst(i).no.Trim = txno.Text.Trim Then
                MsgBox("رقم السيارة هذا موجود بالفعل لايمكن الاضافة", vbExclamation, "جديد")
                Exit Sub
            End If
        Next
        Dim mystr As String = $"insert into cars (no,moror, kind, colr, modl, details) values('{sqlsafe(txno.Text.Trim)}','{sqlsafe(txmoror.Text.Trim)}','{sqlsafe(txkind.Text.Trim)}','{sqlsafe(txcolor.Text.Trim)}','{sqlsafe(txmodel.Text.Trim)}','{sqlsafe(txdetails.Text.Trim)}')"
        Dim myresult As String = rw(mystr)
        ' Only a trimmed reply of exactly Ok counts as success. Otherwise the panel stays open
        ' with the entered values.
        If myresult.Trim() = "Ok" Then
            pnn.Visible = False
            getinfo()
            FrmMissions.filllists()
        End If
    End Sub

    Private Sub Button11_Click(sender As Object, e As EventArgs) Handles Button11.Click
        If lst.SelectedIndex < 0 Then Exit Sub
        Dim myw As String = lbmodel.Text.Trim
        myw = InputBox("ادخل موديل السيارة الجديد" & Environment.NewLine & Environment.NewLine & "أدخل * للقيمة الفارغة", "تعديل")
        If myw.Trim = "" Then Exit Sub
        ' Same cancel, unchanged and '*' rules as Button5, applied to the model.
        If myw.Trim = lbmodel.Text.Trim Then Exit Sub
        If myw.Trim = "*" Then
            myw = ""
        End If
        Dim mystr As String = $"Update cars set modl = '{sqlsafe(myw.Trim)}' where id = {mylst(lst.SelectedIndex).id}"
        rw(mystr)
        getinfo()
    End Sub

    Private Sub Button10_Click(sender As Object, e As EventArgs) Handles Button10.Click
        If lst.SelectedIndex < 0 Then Exit Sub
        Dim myw As String = lbdetails.Text.Trim
        ' Unlike the other edits, this box is prefilled with the current details. Accepting it
        ' unchanged hits the equality check below and writes nothing.
        myw = InputBox("ادخل مواصفات السيارة الجديدة" & Environment.NewLine & Environment.NewLine & "أدخل * للقيمة الفارغة", "تعديل", lbdetails.Text.Trim)
        If myw.Trim = "" Then Exit Sub
        If myw.Trim = lbdetails.Text.Trim Then Exit Sub
        If myw.Trim = "*" Then
            myw = ""
        End If
        Dim mystr As String = $"Update cars set details = '{sqlsafe(myw.Trim)}' where id = {mylst(lst.SelectedIndex).id}"
        rw(mystr)
        getinfo()
    End Sub

    Private Sub Button12_Click(sender As Object, e As EventArgs) Handles Button12.Click
        If lst.SelectedIndex < 0 Then Exit Sub
        Dim myw As String = ""
        myw = InputBox("ادخل رقم السيارة الجديد", "تعديل")
        If myw.Trim = "" Then Exit Sub
        ' Numbers are compared after trimming, against mylst only. Entering the selected car's own
        ' number therefore also counts as a duplicate.
        For i As Integer = 0 To mylst.Count - 1
            If mylst(i).no.Trim = myw.Trim Then
                MsgBox("رقم السيارة هذا موجود بالفعل لايمكن الاضافة", vbExclamation, "جديد")
                Exit Sub
            End If
        Next
        Dim mystr As String = $"Update cars set no = '{sqlsafe(myw.Trim)}' where id = {mylst(lst.SelectedIndex).id}"
        rw(mystr)
        getinfo()
    End Sub

    Private Sub cmbkinds_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbkinds.SelectedIndexChanged
        If cmbkinds.SelectedIndex < 0 Then
            lst.DataSource = Nothing
            Exit Sub
        End If
        ' mylst is replaced by an empty list before the starter check, so during the first load the
        ' list ends up empty and unbound.
        mylst = New List(Of cars)
        If starter = False Then Exit Sub
        lst.DataSource = Nothing
        For i As Integer = 0 To publican.lstcars.Count - 1
            ' Both sides are trimmed, so kinds that differ only in surrounding spaces, which
            ' Distinct kept apart in cmbkinds, fill the same list. For example, "Van" and "Van "
            ' both show under either entry.
            If cmbkinds.Text.Trim = Trim(publican.lstcars(i).kind) Then
                ' Copies each field into a new cars object and builds moror_no as moror, a space,
                ' then no, so moror "A" with no "7" displays as "A 7".
                mylst.Add(New cars With {.id = publican.lstcars(i).id, .kind = publican.lstcars(i).kind, .colr = publican.lstcars(i).colr, .details = publican.lstcars(i).details, .modl = publican.lstcars(i).modl, .moror = publican.lstcars(i).moror, .no = publican.lstcars(i).no, .allof = publican.lstcars(i).allof, .moror_no = $"{publican.lstcars(i).moror} {publican.lstcars(i).no}"})
            End If
        Next
        ' Binding only after the loop keeps lst's indexes aligned with mylst for the detail and
        ' edit handlers.
        lst.DataSource = mylst
        lst.DisplayMember = "moror_no"
    End Sub
End Class
