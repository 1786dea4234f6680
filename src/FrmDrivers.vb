Imports System.Net
Imports Newtonsoft.Json
''' <summary>
''' Windows form for driver records: it lists drivers that are not deleted, shows the selected one's
''' fields and picture, and supports adding a driver, editing single fields, attaching a car or a
''' malek entry, and soft-deleting. Each change is sent as command text to ConnectToHtmlServer.rw.
''' When the trimmed reply is "Ok", the handler calls getinfo to reload the list.
''' </summary>
Public Class FrmDrivers
    ''' <summary>
    ''' Backing list bound to lst. Its positions match lst's items, so every handler indexes it with
    ''' lst.SelectedIndex. getinfo replaces it on each reload.
    ''' </summary>
    Private mylst As New List(Of Drivers)
    ''' <summary>
    ''' Stays False until getinfo has bound the first list, so selection events raised during that
    ''' first binding are ignored. Later reloads leave it True, so their events are handled.
    ''' </summary>
    Dim loader As Boolean = False
    ''' <summary>
    ''' Receives the one-row result of the max(id) lookup that follows an insert in Button8.
    ''' </summary>
    Dim xider As New List(Of ider)
    ''' <summary>
    ''' Data source for cmbmalekname, built in the Shown handler with a leading entry of id 0 and an
    ''' empty fullname.
    ''' </summary>
    Dim maleklist As New List(Of malek)
    ''' <summary>
    ''' Car id read back after FrmChooseCarForDriver closes. A value of 0 is treated as no car
    ''' chosen. Button8 also writes it as carid when inserting.
    ''' </summary>
    Public thecarid As Integer
    ''' <summary>
    ''' Car description that Button23 copies into lbcarkind when thecarid is not 0.
    ''' </summary>
    Public thecarinfo As String
    ''' <summary>
    ''' Shape used to deserialize the single id column returned by the max(id) query.
    ''' </summary>
    Private Class ider
        Public Property id As Integer
    End Class

    Private Sub FrmDrivers_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        label1.Text = Me.Text

    End Sub
    ''' <summary>
    ''' getinfo runs first, then the combo is filled. The leading entry (id 0, blank name) lets the
    ''' user leave the field empty, and Button8 then stores almalekid 0.
    ''' </summary>
    Private Sub FrmDrivers_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        getinfo()
        maleklist.Add(New malek() With {.id = 0, .fullname = ""})
        For i = 0 To publican.lstmalek.Count - 1
            maleklist.Add(New malek() With {.id = publican.lstmalek(i).id, .fullname = publican.lstmalek(i).fullname})
        Next
        ' DataSource is set before DisplayMember and ValueMember, after which SelectedValue yields
        ' the entry's id.
        cmbmalekname.DataSource = maleklist
        cmbmalekname.DisplayMember = "fullname"
        cmbmalekname.ValueMember = "id"
    End Sub
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Me.Close()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Me.WindowState = FormWindowState.Minimized
    End Sub
    ''' <summary>
    ''' Reloads drivers whose del is 0, ordered by fname. The query adds fullname, threenames and a
    ''' per-row subquery for almalekname. The same JSON text is deserialized twice, so
    ''' publican.lstdrivers and mylst are separate lists with equal content.
    ''' </summary>
    Public Sub getinfo()
        ' Unbinding first clears lst before the new list is attached.
        lst.DataSource = Nothing
        Dim comad As String
        Dim outp As String
        comad = "Select *,fname + ' ' + lname as 'fullname',fname + ' ' + fath + ' ' + lname as 'threenames'," +
                              "(Select fname + ' ' + lname as 'almalekname' from malek where malek.id = drivers.almalekid ) as 'almalekname' from drivers where del = 0 order by fname "
        outp = ConnectToHtmlServer.rw(comad)

        publican.lstdrivers = JsonConvert.DeserializeObject(Of List(Of Drivers))(outp)
        mylst = JsonConvert.DeserializeObject(Of List(Of Drivers))(outp)
        ' DisplayMember is set before the list is bound, so the items show threenames.
        lst.DisplayMember = "threenames"
        lst.DataSource = mylst
        ' Setting loader and then SelectedIndex to -1 raises SelectedIndexChanged with -1. That
        ' clears every detail label and the picture, so the user must select again after any
        ' reload.
        loader = True
        lst.SelectedIndex = -1

    End Sub
    Private Sub Button9_Click(sender As Object, e As EventArgs) Handles Button9.Click
        pnn.Visible = False

    End Sub

    ''' <summary>
    ''' Replaces the stored ID image with the placeholder My.Resources.ide by uploading it under the
    ''' driver's id with category "drv". It does nothing when no row is selected or pic is empty.
    ''' Success means Val of the reply equals the id, e.g. reply "17" for driver 17.
    ''' </summary>
    Private Sub Button10_Click(sender As Object, e As EventArgs) Handles Button10.Click
        If lst.SelectedIndex < 0 Then
            Return
        End If
        If pic.Image Is Nothing Then
            Return
        End If
        If MsgBox("متأكد من حذف صورة هوية هذا السائق", MsgBoxStyle.YesNo, "حذف") = MsgBoxResult.No Then
            Return
        End If
        pic.Image = Nothing
        pic.Image = My.Resources.ide
        Dim outimg As String = ImageLoader.bsmloadimage("" & mylst(lst.SelectedIndex).id & "", pic.Image, "drv")

        If Val(outimg) = mylst(lst.SelectedIndex).id Then
            MsgBox("تم الحذف بنجاح", MsgBoxStyle.Information, "حذف")
        End If
        ' The placeholder is shown again whether or not the upload reply matched.
        pic.Image = Nothing
        pic.Image = My.Resources.ide

    End Sub

    ''' <summary>
    ''' Fills the detail labels from mylst for the selected row, or blanks them all when the index
    ''' is -1. It then downloads the driver's picture.
    ''' </summary>
    Private Sub lst_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lst.SelectedIndexChanged
        If loader = True Then
            If lst.SelectedIndex < 0 Then
                lbname.Text = ""
                lblastname.Text = ""
                lbfath.Text = ""
                lbchoice.Text = ""

                lbnational.Text = ""
                lbident.Text = ""
                lbmob1.Text = ""
                lbmob2.Text = ""
                lbimage.Text = ""
                lbnotes.Text = ""
                lbmalek.Text = ""
                LBCAR.Text = ""
                pic.Image = Nothing
                Return
            End If
            Dim inde As Integer = lst.SelectedIndex
            lbname.Text = mylst(inde).fname
            lblastname.Text = mylst(inde).lname

            lbfath.Text = mylst(inde).fath
            lbchoice.Text = mylst(inde).malekornot

            lbnational.Text = mylst(inde).natio
            lbident.Text = mylst(inde).ident
            lbmob1.Text = mylst(inde).mob1
            lbmob2.Text = mylst(inde).mob2
            lbnotes.Text = mylst(inde).notes
            lbmalek.Text = mylst(inde).almalekname
            ' findcar looks the car up in publican.lstcars. It returns an empty string when no car
            ' has that id, including carid 0.
            LBCAR.Text = findcar(mylst(inde).carid)
            ' The picture is fetched only when the first name is not blank.
            If lbname.Text.Trim <> "" Then
                lbimage.BackColor = Color.White
                lbimage.Text = $"http://{ConnectToHtmlServer.htmlserver}/drvimg/{mylst(inde).id}.jpg"
                pic.Image = Nothing
                Dim url = $"http://{ConnectToHtmlServer.htmlserver}/drvimg/{mylst(inde).id}.jpg"
                ' The download is synchronous on the UI thread. The whole body is copied into
                ' memory before the image is decoded.
                Dim request As HttpWebRequest = HttpWebRequest.Create(url)
                Try

                    Using response As HttpWebResponse = request.GetResponse()
                        Dim ms As New IO.MemoryStream
                        response.GetResponseStream().CopyTo(ms)
                        ' The MemoryStream stays open because an Image made by Image.FromStream
                        ' needs its stream for as long as the image is used.
                        pic.Image = Image.FromStream(ms)
                    End Using
                Catch ex As Exception
                    ' A 404 reply is detected by the exception message containing "404". It shows
                    ' the placeholder and marks lbimage red. Any other failure is shown in a
                    ' message box and leaves pic empty.
                    If ex.Message.Contains("404") Then
                        pic.Image = My.Resources.ide
                        lbimage.BackColor = Color.Red
                        lbimage.Text = "لا يوجد صورة"
                    Else
                        MsgBox(ex.Message)
                    End If


                End Try


            End If
        End If
    End Sub

    Private Sub Label2_Click(sender As Object, e As EventArgs) Handles Label2.Click

    End Sub

    ''' <summary>
    ''' Resets the new-driver picture to the placeholder.
    ''' </summary>
    Private Sub Button18_Click(sender As Object, e As EventArgs) Handles Button18.Click
        newpic.Image = My.Resources.ide
    End Sub

    ''' <summary>
    ''' Asks for confirmation, lets the user pick a file, shows it, and uploads it under the
    ''' selected driver's id. The success message depends on the reply matching the id. getinfo then
    ''' reloads, which also clears the selection.
    ''' </summary>
    Private Sub Button11_Click(sender As Object, e As EventArgs) Handles Button11.Click
        If lst.SelectedIndex < 0 Then
            Return
        End If
        If MsgBox("متأكد من تعديل الصورة ؟", MsgBoxStyle.YesNo, "تعديل") = MsgBoxResult.No Then
            Return
        End If

        If ofd.ShowDialog = DialogResult.Cancel Then
            Return
        End If

        pic.Image = System.Drawing.Image.FromFile(ofd.FileName)
        Dim outimg As String = ImageLoader.bsmloadimage("" & mylst(lst.SelectedIndex).id & "", pic.Image, "drv")

        If Val(outimg) = mylst(lst.SelectedIndex).id Then
            MsgBox("تم الحفظ بنجاح", MsgBoxStyle.Information, "حفظ")
        End If

        ' Clearing pic before getinfo matters because the reload resets the selection anyway.
        pic.Image = Nothing
        getinfo()


    End Sub

    ''' <summary>
    ''' Clears the new-driver panel and shows it. thecarid is reset to 0, so an insert stores carid
    ''' 0 unless Button23 picks a car. cmb.SelectedIndex = 0 requires cmb to hold at least one item.
    ''' </summary>
    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        txname.Text = ""
        txlast.Text = ""
        txfath.Text = ""
        txident.Text = ""
        txmob1.Text = ""
        txmob2.Text = ""
        txnational.Text = ""
        txnotes.Text = ""
        cmb.SelectedIndex = 0
        newpic.Image = My.Resources.ide
        thecarid = 0
        lbcarkind.Text = ""

        pnn.Visible = True
    End Sub

    ''' <summary>
    ''' Soft delete: it sets del to 1 rather than removing the row. Because getinfo filters on del =
    ''' 0, the driver disappears from lst after the reload.
    ''' </summary>
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        If lst.SelectedIndex < 0 Then
            Return
        End If
        If MsgBox("متأكد من حذف السائق ؟", MsgBoxStyle.YesNo, "حذف") = MsgBoxResult.No Then
            Return
        End If
        Dim comad As String
        Dim outp As String
        comad = String.Format("Update drivers set del =1 where id ={0}", mylst(lst.SelectedIndex).id)
        outp = ConnectToHtmlServer.rw(comad)
        If outp.Trim = "Ok" Then
            MsgBox("تم الحذف بنجاح", MsgBoxStyle.Information, "حذف")
            getinfo()
        End If
    End Sub

    ''' <summary>
    ''' Passes the currently shown picture to FrmIdenntImage through its img member before showing
    ''' it modally.
    ''' </summary>
    Private Sub Button17_Click(sender As Object, e As EventArgs) Handles Button17.Click
        If lst.SelectedIndex < 0 Then
            Return
        End If

        FrmIdenntImage.img = pic.Image
        FrmIdenntImage.ShowDialog()
    End Sub

    ''' <summary>
    ''' Only loads the chosen file into newpic. The upload happens later in Button8 after the
    ''' insert.
    ''' </summary>
    Private Sub Button19_Click(sender As Object, e As EventArgs) Handles Button19.Click

        If ofd.ShowDialog = DialogResult.Cancel Then
            Return
        End If

        newpic.Image = System.Drawing.Image.FromFile(ofd.FileName)

    End Sub

    ''' <summary>
    ''' Inserts a new driver, reads back its id, uploads newpic under that id, then reloads. The
    ''' three name checks compare the untrimmed text, so a field of only spaces passes and is stored
    ''' as an empty string.
    ''' </summary>
    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click
        If txname.Text = "" Then
            MsgBox("يجب ادخال الاسم الأول")
            Return
        End If
        If txlast.Text = "" Then
            MsgBox("يجب ادخال الكنية")
            Return
        End If
        If txfath.Text = "" Then
            MsgBox("يجب ادخال اسم الأب")
            Return
        End If

        Dim outp As String
        Dim comad As String
        Dim id As Integer = 0
        ' The malek id becomes 0 when nothing is selected or when the combo text is blank, which
        ' covers the leading empty entry. Otherwise SelectedValue is converted to Integer.
        If cmbmalekname.SelectedIndex < 0 Then
            id = 0
        Else
            id = cmbmalekname.SelectedValue
        End If
        If cmbmalekname.Text.Trim = "" Then
            id = 0
        End If
        ' Every text value passes through sqltext before being placed inside quotes. id and
        ' thecarid are written as plain numbers.
        comad = String.Format("insert into drivers(fname,lname,fath,natio,ident,mob1,mob2,malekornot,notes,almalekid,carid) values
                    ('{0}','{1}','{2}','{3}','{4}','{5}','{6}','{7}','{8}',{9},{10})", sqltext(txname.Text.Trim), sqltext(txlast.Text.Trim),
sqltext(txfath.Text.Trim), sqltext(txnational.Text.Trim), sqltext(txident.Text.Trim), sqltext(txmob1.Text.Trim),
                    sqltext(txmob2.Text.Trim), sqltext(cmb.Text.Trim), sqltext(txnotes.Text.Trim), id, thecarid)

        outp = ConnectToHtmlServer.rw(comad)
        If outp.Trim = "Ok" Then
            ' The new id is found as the highest id among rows with the same three names. For
            ' example, if rows 5 and 12 both match, it returns 12.
            comad = String.Format("Select max(id) as 'id' from drivers where fname = '{0}' And lname = '{1}' And fath = '{2}'", sqltext(txname.Text.Trim), sqltext(txlast.Text.Trim), sqltext(txfath.Text.Trim))
            outp = ConnectToHtmlServer.rw(comad)
            xider = JsonConvert.DeserializeObject(Of List(Of ider))(outp)
            ' comad is reused to carry the id as text into bsmloadimage.
            comad = xider(0).id
            Dim outimg As String = ImageLoader.bsmloadimage(comad, newpic.Image, "drv")

            ' The panel closes and both this list and FrmMissions' lists refresh only when the
            ' upload reply equals the new id. If the insert succeeded but that check fails, the
            ' panel stays open.
            If Val(outimg) = xider(0).id Then
                MsgBox("تم الحفظ بنجاح", MsgBoxStyle.Information, "حفظ")
                pnn.Visible = False
                getinfo()
                FrmMissions.filllists()
            End If
        End If

    End Sub

    Private Sub txnotes_TextChanged(sender As Object, e As EventArgs) Handles txnotes.TextChanged

    End Sub

    ''' <summary>
    ''' Sets fname from an InputBox. A blank answer, which is also what Cancel returns, aborts
    ''' without a request.
    ''' </summary>
    Private Sub Button13_Click(sender As Object, e As EventArgs) Handles Button13.Click
        If lst.SelectedIndex < 0 Then
            Return
        End If

        Dim str As String
        Dim comad As String
        Dim outp As String


        str = InputBox("أدخل المعلومة الجديدة", "تعديل")
        If str.Trim = "" Then
            Return
        End If


        comad = String.Format("Update drivers set fname ='{0}' where id ={1}", sqltext(str.Trim), mylst(lst.SelectedIndex).id)
        outp = ConnectToHtmlServer.rw(comad)
        If outp.Trim = "Ok" Then
            getinfo()
        End If

    End Sub

    ''' <summary>
    ''' Same single-field edit pattern, applied to fath.
    ''' </summary>
    Private Sub Button14_Click(sender As Object, e As EventArgs) Handles Button14.Click
        If lst.SelectedIndex < 0 Then
            Return
        End If

        Dim str As String
        Dim comad As String
        Dim outp As String


        str = InputBox("أدخل المعلومة الجديدة", "تعديل")
        If str.Trim = "" Then
            Return
        End If


        comad = String.Format("Update drivers set fath ='{0}' where id ={1}", sqltext(str.Trim), mylst(lst.SelectedIndex).id)
        outp = ConnectToHtmlServer.rw(comad)
        If outp.Trim = "Ok" Then
            getinfo()
        End If
    End Sub

    ''' <summary>
    ''' Same single-field edit pattern, applied to natio.
    ''' </summary>
    Private Sub Button15_Click(sender As Object, e As EventArgs) Handles Button15.Click
        If lst.SelectedIndex < 0 Then
            Return
        End If

        Dim str As String
        Dim comad As String
        Dim outp As String


        str = InputBox("أدخل المعلومة الجديدة", "تعديل")
        If str.Trim = "" Then
            Return
        End If


        comad = String.Format("Update drivers set natio ='{0}' where id ={1}", sqltext(str.Trim), mylst(lst.SelectedIndex).id)
        outp = ConnectToHtmlServer.rw(comad)
        If outp.Trim = "Ok" Then
            getinfo()
        End If
    End Sub

    ''' <summary>
    ''' Same single-field edit pattern, applied to mob1.
    ''' </summary>
    Private Sub Button16_Click(sender As Object, e As EventArgs) Handles Button16.Click
        If lst.SelectedIndex < 0 Then
            Return
        End If

        Dim str As String
        Dim comad As String
        Dim outp As String


        str = InputBox("أدخل المعلومة الجديدة", "تعديل")
        If str.Trim = "" Then
            Return
        End If


        comad = String.Format("Update drivers set mob1 ='{0}' where id ={1}", sqltext(str.Trim), mylst(lst.SelectedIndex).id)
        outp = ConnectToHtmlServer.rw(comad)
        If outp.Trim = "Ok" Then
            getinfo()
        End If

    End Sub

    ''' <summary>
    ''' Same single-field edit pattern, applied to lname.
    ''' </summary>
    Private Sub Button12_Click(sender As Object, e As EventArgs) Handles Button12.Click
        If lst.SelectedIndex < 0 Then
            Return
        End If

        Dim str As String
        Dim comad As String
        Dim outp As String


        str = InputBox("أدخل المعلومة الجديدة", "تعديل")
        If str.Trim = "" Then
            Return
        End If


        comad = String.Format("Update drivers set lname ='{0}' where id ={1}", sqltext(str.Trim), mylst(lst.SelectedIndex).id)
        outp = ConnectToHtmlServer.rw(comad)
        If outp.Trim = "Ok" Then
            getinfo()
        End If
    End Sub

    ''' <summary>
    ''' Accepts only 1 or 2 and stores one of two fixed label strings in malekornot. Non-numeric
    ''' input gives Val 0 and is rejected. Input "1" becomes the first label, and since Val of that
    ''' label text is 0, the second check then does not match.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        If lst.SelectedIndex < 0 Then
            Return
        End If

        Dim str As String
        Dim comad As String
        Dim outp As String


        str = InputBox("أدخل المعلومة الجديدة" & Environment.NewLine & "أدخل 1 إذا كان سائق" & Environment.NewLine &
                       "أدخل 2 إذا كان مالك", "تعديل")
        If Val(str) <> 1 And Val(str) <> 2 Then
            Return
        End If
        If Val(str) = 1 Then
            str = "سائق"
        End If
        If Val(str) = 2 Then
            str = "مالك"
        End If

        comad = String.Format("Update drivers set malekornot ='{0}' where id ={1}", sqltext(str.Trim), mylst(lst.SelectedIndex).id)
        outp = ConnectToHtmlServer.rw(comad)
        If outp.Trim = "Ok" Then
            getinfo()
        End If
    End Sub

    ''' <summary>
    ''' Same single-field edit pattern, applied to ident.
    ''' </summary>
    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        If lst.SelectedIndex < 0 Then
            Return
        End If

        Dim str As String
        Dim comad As String
        Dim outp As String


        str = InputBox("أدخل المعلومة الجديدة", "تعديل")
        If str.Trim = "" Then
            Return
        End If


        comad = String.Format("Update drivers set ident ='{0}' where id ={1}", sqltext(str.Trim), mylst(lst.SelectedIndex).id)
        outp = ConnectToHtmlServer.rw(comad)
        If outp.Trim = "Ok" Then
            getinfo()
        End If
    End Sub

    ''' <summary>
    ''' Same single-field edit pattern, applied to mob2.
    ''' </summary>
    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        If lst.SelectedIndex < 0 Then
            Return
        End If

        Dim str As String
        Dim comad As String
        Dim outp As String


        str = InputBox("أدخل المعلومة الجديدة", "تعديل")
        If str.Trim = "" Then
            Return
        End If


        comad = String.Format("Update drivers set mob2 ='{0}' where id ={1}", sqltext(str.Trim), mylst(lst.SelectedIndex).id)
        outp = ConnectToHtmlServer.rw(comad)
        If outp.Trim = "Ok" Then
            getinfo()
        End If
    End Sub

    Private Sub lbnotes_Click(sender As Object, e As EventArgs) Handles lbnotes.Click

    End Sub

    ''' <summary>
    ''' Same single-field edit pattern, applied to notes.
    ''' </summary>
    Private Sub Button20_Click(sender As Object, e As EventArgs) Handles Button20.Click
        If lst.SelectedIndex < 0 Then
            Return
        End If
        Dim str As String
        Dim comad As String
        Dim outp As String
        str = InputBox("أدخل المعلومة الجديدة", "تعديل")
        If str.Trim = "" Then
            Return
        End If


        comad = String.Format("Update drivers set notes ='{0}' where id ={1}", sqltext(str.Trim), mylst(lst.SelectedIndex).id)
        outp = ConnectToHtmlServer.rw(comad)
        If outp.Trim = "Ok" Then
            getinfo()
        End If
    End Sub

    ''' <summary>
    ''' Builds a prompt listing each publican.lstmalek entry as "id - fullname", with 0 offered for
    ''' none. The typed number is written to almalekid as Val gives it.
    ''' </summary>
    Private Sub Button21_Click(sender As Object, e As EventArgs) Handles Button21.Click
        If lst.SelectedIndex < 0 Then
            Return
        End If
        Dim str As String = "اختر رقم المالك" & Environment.NewLine & "0 - لايوجد مالك" & Environment.NewLine
        For i = 0 To publican.lstmalek.Count - 1
            str = str & publican.lstmalek(i).id.ToString & " - " & publican.lstmalek(i).fullname & Environment.NewLine
        Next
        Dim xstr As String = InputBox(str, "اختر رقم المالك")
        ' Val returns 0 both for "0" and for blank or non-numeric text, so only a literal "0" gets
        ' through as zero. Input "7abc" gives 7.
        If Val(xstr) = 0 And xstr.Trim <> "0" Then
            Return
        End If
        Dim out As String
        Dim comad As String = String.Format("Update drivers Set almalekid = {0} Where id = {1}", Val(xstr), mylst(lst.SelectedIndex).id)
        out = ConnectToHtmlServer.rw(comad)
        If out.Trim = "Ok" Then
            getinfo()
        End If

    End Sub

    Private Sub pnn_Paint(sender As Object, e As PaintEventArgs) Handles pnn.Paint

    End Sub
    ''' <summary>
    ''' Linear search of publican.lstcars that stops at the first id match. It returns kind, modl,
    ''' moror and no joined with spaces, or an empty string when nothing matches.
    ''' </summary>
    Private Function findcar(ByRef id As Integer) As String
        Dim xstr = ""
        For i = 0 To publican.lstcars.Count - 1
            If publican.lstcars(i).id = id Then
                xstr = $"{publican.lstcars(i).kind}  {publican.lstcars(i).modl} {publican.lstcars(i).moror} {publican.lstcars(i).no}"
                Exit For
            End If
        Next
        findcar = xstr
    End Function

    ''' <summary>
    ''' Returns an empty string for Nothing. Otherwise it doubles each single quote so the text
    ''' stays inside a quoted literal, e.g. O'Neil becomes O''Neil.
    ''' </summary>
    Private Function sqltext(ByVal value As String) As String
        If value Is Nothing Then
            Return ""
        End If
        Return value.Replace("'", "''")
    End Function

    Private Sub Label5_Click(sender As Object, e As EventArgs) Handles Label5.Click

    End Sub

    Private Sub lbfathtitle_Click(sender As Object, e As EventArgs) Handles lbfathtitle.Click

    End Sub

    Private Sub Label6_Click(sender As Object, e As EventArgs) Handles Label6.Click

    End Sub

    Private Sub Label7_Click(sender As Object, e As EventArgs) Handles Label7.Click

    End Sub

    Private Sub cmbmalekname_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbmalekname.SelectedIndexChanged

    End Sub

    ''' <summary>
    ''' thecarid is zeroed before the dialog, so if the dialog leaves it at 0 no update is sent. A
    ''' non-zero value is written as the selected driver's carid.
    ''' </summary>
    Private Sub Button22_Click(sender As Object, e As EventArgs) Handles Button22.Click
        If lst.SelectedIndex < 0 Then
            Return
        End If
        thecarid = 0
        FrmChooseCarForDriver.ShowDialog()
        If thecarid = 0 Then
            Return
        End If
        Dim out As String
        Dim comad As String = String.Format("Update drivers set carid = {0} Where id = {1}", thecarid, mylst(lst.SelectedIndex).id)
        out = ConnectToHtmlServer.rw(comad)
        If out.Trim = "Ok" Then
            getinfo()
        End If

    End Sub

    ''' <summary>
    ''' Chooser for the new-driver panel. thecarid is not reset here, so lbcarkind reflects whatever
    ''' value it holds after the dialog closes.
    ''' </summary>
    Private Sub Button23_Click(sender As Object, e As EventArgs) Handles Button23.Click
        FrmChooseCarForDriver.ShowDialog()
        If thecarid = 0 Then
            lbcarkind.Text = ""
        Else
            lbcarkind.Text = thecarinfo
        End If
    End Sub
End Class
