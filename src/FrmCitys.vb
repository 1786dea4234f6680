Imports Newtonsoft.Json

''' <summary>
''' Lists the cities whose del flag is 0. Each city row keeps its province's id in mohid and a copy
''' of that province's name in mohname, so every path that sets one also sets the other.
''' </summary>
Public Class FrmCitys
    ''' <summary>
    ''' Bound as lst's DataSource, so lst.SelectedIndex is always an index into this list, in the
    ''' same order.
    ''' </summary>
    Dim mylst As New List(Of citys)
    Dim mohlst As New List(Of mohafaza)

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Me.Close()
    End Sub

    Private Sub FrmCitys_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        label1.Text = Me.Text
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Me.WindowState = FormWindowState.Minimized
    End Sub

    Private Function sqltx(s As String) As String
        Return s.Replace("'", "''")
    End Function

    Sub getinfo()
        ' Only rows with del = 0 come back, so a soft-deleted city disappears on the next refresh.
        Dim rr As String = rw("Select * from citys where del = 0 order by thename ")
        ' The answer is parsed twice, into two separate lists: the shared lstcitys for the other
        ' forms, and mylst for this form's binding.
        lstcitys = JsonConvert.DeserializeObject(Of List(Of citys))(rr)
        mylst = JsonConvert.DeserializeObject(Of List(Of citys))(rr)
        lst.DataSource = mylst
        lst.DisplayMember = "thename"
        ' Clearing the selection after binding raises SelectedIndexChanged with -1, which empties
        ' the detail labels.
        lst.SelectedIndex = -1
    End Sub

    Private Sub FrmCitys_Shown(sender As Object, e As EventArgs) Handles MyBase.Shown
        getinfo()
        ' A new list built from lsmohafaza's items, so cmbmoh stays bound to this list even when
        ' lsmohafaza is later replaced.
        mohlst = New List(Of mohafaza)(lsmohafaza)
        cmbmoh.DataSource = mohlst
        cmbmoh.DisplayMember = "thename"
        cmbmoh.ValueMember = "id"
        cmbmoh.SelectedIndex = -1
    End Sub

    Private Sub lst_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lst.SelectedIndexChanged
        If lst.SelectedIndex = -1 Then
            lbname.Text = ""
            lbmoh.Text = ""
            Return
        End If
        lbname.Text = mylst(lst.SelectedIndex).thename.Trim
        lbmoh.Text = mylst(lst.SelectedIndex).mohname.Trim
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        If lst.SelectedIndex < 0 Then Return
        If MsgBox("متأكد من حذف هذه المدينة ؟", vbYesNo, "حذف") = vbNo Then Return
        ' A soft delete: the row stays in the table with del = 1, and getinfo re-reads the list
        ' without it.
        rw($"Update citys set del =1 where id = {mylst(lst.SelectedIndex).id}")
        getinfo()
    End Sub

    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        txname.Text = ""
        cmbmoh.SelectedIndex = -1
        pnn.Visible = True
    End Sub

    Private Sub Button9_Click(sender As Object, e As EventArgs) Handles Button9.Click
        pnn.Visible = False
    End Sub

    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click
        If txname.Text.Trim = "" Then
            MsgBox("الاسم فارغ لايمكن الاضافة", MsgBoxStyle.Exclamation, "جديد")
            Return
        End If
        If cmbmoh.SelectedIndex < 0 Then
            MsgBox("يجب اختيار المحافظة", MsgBoxStyle.Exclamation, "جديد")
            Return
        End If
        ' SelectedValue is the province id (through ValueMember) and Text is its displayed name.
        ' For example, picking id 3 with the name O'Neil stores 3 and 'O''Neil', because sqltx
        ' doubles the quote.
        Dim rr As String = rw($"insert into citys (thename, mohid, mohname) values('{sqltx(txname.Text.Trim)}',{cmbmoh.SelectedValue},'{sqltx(cmbmoh.Text.Trim)}')")
        ' Only rw's answer Ok closes the panel and refreshes. On any other answer the panel stays
        ' open and no message is shown.
        If rr.Trim = "Ok" Then
            pnn.Visible = False
            getinfo()
        End If
    End Sub

    Private Sub Button12_Click(sender As Object, e As EventArgs) Handles Button12.Click
        If lst.SelectedIndex < 0 Then Return
        ' Cancel returns an empty string, so it is caught by the same check as a blank entry.
        Dim rr As String = InputBox("ادخل المعلومة الجديدة", "تعديل", "")
        If rr.Trim = "" Then Return
        ' Changes only the name; the city's province is left as it was.
        rw($"Update citys set thename = '{sqltx(rr.Trim)}' where id = {mylst(lst.SelectedIndex).id}")
        getinfo()
    End Sub

    Private Sub Button13_Click(sender As Object, e As EventArgs) Handles Button13.Click
        If lst.SelectedIndex < 0 Then Return
        Dim str As String = "اختر رقم المحافظة" & Environment.NewLine
        ' Builds a menu with one line per province, such as "3 - name", so the user can type the
        ' id.
        For i = 0 To lsmohafaza.Count - 1
            str = str & lsmohafaza(i).id.ToString & " - " & lsmohafaza(i).thename & Environment.NewLine
        Next
        ' Val reads the leading number, so "3" or "3 - x" both give 3, and text with no number
        ' gives 0.
        Dim id As Integer = Val(InputBox(str, "تعديل"))
        Dim moh = lsmohafaza.Find(Function(m) m.id = id)
        ' No province has the typed id, so nothing is changed.
        If moh Is Nothing Then Return
        ' mohid and mohname are updated together so the stored name copy matches the new id.
        rw($"Update citys set mohid = {moh.id}, mohname = '{sqltx(moh.thename.Trim)}' where id = {mylst(lst.SelectedIndex).id}")
        getinfo()
    End Sub
End Class
