' Edits one stored trip record, the row in the info table whose id is oldid. On Shown, loader
' binds the combo boxes to the shared lists in publican. The starter flag is then raised so that
' province changes rebuild the city lists, and getoldinfo fills the controls from the stored row.
' saver validates the input, sends an UPDATE through rw and reports success only when rw answers
' OK. After a save, one of two report forms is refreshed according to k, and the form closes.
Imports Newtonsoft.Json

Public Class FrmInfoModi
    ''' <summary>
    ''' Id of the record to load and update; it must be set before the form is shown, because Shown
    ''' reads it.
    ''' </summary>
    Public oldid As Integer
    ''' <summary>
    ''' Chooses which report form is refreshed after a successful save: 1 or 2; any other value
    ''' refreshes neither.
    ''' </summary>
    Public k As Integer
    Public starter As Boolean
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Me.Close()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Me.WindowState = FormWindowState.Minimized
    End Sub

    ''' <summary>
    ''' Load runs before Shown, so starter is still False while loader binds the lists; the current
    ''' date is only a default until getoldinfo puts in the stored date.
    ''' </summary>
    Private Sub FrmInfoModi_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        starter = False
        label1.Text = Me.Text
        dt.Value = Now
    End Sub

    Private Sub FrmInfoModi_Shown(sender As Object, e As EventArgs) Handles MyBase.Shown
        loader()
        ' Cities are filled only after this flag is set, so binding the province lists in loader
        ' does not build city lists. getoldinfo must run after it, so that setting a province
        ' fills its cities before the city text is matched. Binding already chose the first
        ' province, so its cities are filled here, as setting it again raises no change.
        starter = True
        cmbmohon_SelectedIndexChanged(cmbmohon, EventArgs.Empty)
        cmbmohexpire_SelectedIndexChanged(cmbmohexpire, EventArgs.Empty)
        getoldinfo()
    End Sub
    Private Sub loader()
        cmbcar.DataSource = publican.lstcars
        cmbcar.DisplayMember = "allof"
        cmbcar.ValueMember = "id"

        cmbdriver.DataSource = publican.lstdrivers
        cmbdriver.DisplayMember = "fullname"
        cmbdriver.ValueMember = "id"

        cmbmoard.DataSource = publican.lstmoared
        cmbmoard.DisplayMember = "fullname"
        cmbmoard.ValueMember = "id"
        ' Each province combo gets its own copied list, because two controls bound to the same
        ' list share one binding position and would always show the same province.
        For i = 0 To publican.lsmohafaza.Count - 1 Step 1
            moh1.Add(New mohafaza With {.thename = publican.lsmohafaza(i).thename, .id = publican.lsmohafaza(i).id})
            moh2.Add(New mohafaza With {.thename = publican.lsmohafaza(i).thename, .id = publican.lsmohafaza(i).id})
        Next
        cmbmohon.DataSource = moh1
        cmbmohon.DisplayMember = "thename"
        cmbmohon.ValueMember = "id"
        cmbmohexpire.DataSource = moh2
        cmbmohexpire.DisplayMember = "thename"
        cmbmohexpire.ValueMember = "id"
    End Sub
    Private Sub Button9_Click(sender As Object, e As EventArgs) Handles Button9.Click
        Me.Close()
    End Sub
    Public moh1 As New List(Of mohafaza)
    Public moh2 As New List(Of mohafaza)
    Public city1 As New List(Of citys)
    Public city2 As New List(Of citys)
    ''' <summary>
    ''' Rebuilds the departure cities from publican.lstcitys, keeping those whose mohid equals the
    ''' selected province id; for example, province id 3 keeps only cities with mohid 3. The combo
    ''' is unbound before the list is cleared and rebound after it is refilled, then left with no
    ''' city selected so the user must pick one.
    ''' </summary>
    Private Sub cmbmohon_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbmohon.SelectedIndexChanged
        If starter = False Then
            Exit Sub
        End If
        If cmbmohon.SelectedIndex < 0 Then
            Exit Sub
        End If
        cmbcity1.DataSource = Nothing
        city1.Clear()
        For i = 0 To publican.lstcitys.Count - 1 Step 1
            If publican.lstcitys(i).mohid = cmbmohon.SelectedValue Then
                city1.Add(New citys With {.mohid = publican.lstcitys(i).mohid, .thename = publican.lstcitys(i).thename, .id = publican.lstcitys(i).id})
            End If
        Next
        cmbcity1.DataSource = city1
        cmbcity1.DisplayMember = "thename"
        cmbcity1.ValueMember = "id"
        cmbcity1.SelectedIndex = -1
    End Sub

    ''' <summary>
    ''' Same rebuild as for the departure province, applied to the arrival province and city2.
    ''' </summary>
    Private Sub cmbmohexpire_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbmohexpire.SelectedIndexChanged
        If starter = False Then
            Exit Sub
        End If
        If cmbmohexpire.SelectedIndex < 0 Then
            Exit Sub
        End If
        cmbcity2.DataSource = Nothing
        city2.Clear()
        For i = 0 To publican.lstcitys.Count - 1 Step 1
            If publican.lstcitys(i).mohid = cmbmohexpire.SelectedValue Then
                city2.Add(New citys With {.mohid = publican.lstcitys(i).mohid, .thename = publican.lstcitys(i).thename, .id = publican.lstcitys(i).id})
            End If
        Next
        cmbcity2.DataSource = city2
        cmbcity2.DisplayMember = "thename"
        cmbcity2.ValueMember = "id"
        cmbcity2.SelectedIndex = -1
    End Sub

    ''' <summary>
    ''' Indexing lstdrivers by SelectedIndex relies on the combo being bound directly to that list,
    ''' so positions match. The loop steps the car selection one item at a time until its id equals
    ''' the driver's carid, or clears it when nothing matches.
    ''' </summary>
    Private Sub cmbdriver_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbdriver.SelectedIndexChanged
        If cmbdriver.SelectedIndex < 0 Then
            lbphone.Text = ""
            Exit Sub
        End If
        lbphone.Text = publican.lstdrivers(cmbdriver.SelectedIndex).mob1
        Dim found As Boolean = False
        For i = 0 To cmbcar.Items.Count - 1 Step 1
            cmbcar.SelectedIndex = i
            If cmbcar.SelectedValue = publican.lstdrivers(cmbdriver.SelectedIndex).carid Then
                found = True
                Exit For
            End If
        Next
        If found = False Then
            cmbcar.SelectedIndex = -1
        End If
    End Sub
    ''' <summary>
    ''' Checks run in a fixed order and the first failure shows a warning and returns False; the car
    ''' and the moard field are not checked.
    ''' </summary>
    Public Function saver() As Boolean
        If cmbmohon.SelectedIndex = -1 Then
            MsgBox("اختر محافظة الانطلاق", MsgBoxStyle.Exclamation, "تنبيه")
            Return False
        End If
        If cmbcity1.SelectedIndex = -1 Then
            MsgBox("اختر مدينة الانطلاق", MsgBoxStyle.Exclamation, "تنبيه")
            Return False
        End If
        If txjiha1.Text.Length = 0 Then
            MsgBox("اختر وجهة الانطلاق", MsgBoxStyle.Exclamation, "تنبيه")
            Return False
        End If
        If cmbmohexpire.SelectedIndex = -1 Then
            MsgBox("اختر محافظة الوصول", MsgBoxStyle.Exclamation, "تنبيه")
            Return False
        End If
        If cmbcity2.SelectedIndex = -1 Then
            MsgBox("اختر مدينة الوصول", MsgBoxStyle.Exclamation, "تنبيه")
            Return False
        End If
        If txjeha2.Text.Length = 0 Then
            MsgBox("اختر وجهة الوصول", MsgBoxStyle.Exclamation, "تنبيه")
            Return False
        End If
        If cmbdriver.SelectedIndex < 0 Then
            MsgBox("اختر السائق", MsgBoxStyle.Exclamation, "تنبيه")
            Return False
        End If


        ' Text fields are trimmed and their single quotes doubled, so O'Neil is stored as O''Neil.
        ' The date is sent as yyyy-MM-dd, and the driver is written as its unquoted id while every
        ' other field is written as display text.
        Dim strsql As String = String.Format("Update info Set car ='{0}',mohon ='{1}',cityon ='{2}',jihaon ='{3}',mohof ='{4}',cityof ='{5}',jihaof ='{6}',moard ='{7}',thedate ='{8}',driver  ={9} Where id = {10}",
        cmbcar.Text.Trim.Replace("'", "''"), cmbmohon.Text.Trim.Replace("'", "''"), cmbcity1.Text.Trim.Replace("'", "''"), txjiha1.Text.Trim.Replace("'", "''"), cmbmohexpire.Text.Trim.Replace("'", "''"), cmbcity2.Text.Trim.Replace("'", "''"), txjeha2.Text.Trim.Replace("'", "''"), cmbmoard.Text.Trim.Replace("'", "''"), Format(dt.Value, "yyyy-MM-dd"), cmbdriver.SelectedValue, oldid)
        Dim x As String = rw(strsql)
        ' Any reply other than OK, ignoring case and surrounding spaces, returns False without a
        ' message.
        If x.Trim.ToUpper = "OK" Then
            Return True
        Else
            Return False
        End If
    End Function
    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click
        If saver() Then
            MsgBox("تم التعديل بنجاح", MsgBoxStyle.Information, "تعديل")
            If k = 1 Then
                FrmAllReportRehlat.informer()
            End If
            If k = 2 Then
                FrmReportRehlat.informer()
            End If
            Me.Close()
        End If
    End Sub
    ''' <summary>
    ''' Assumes the query returns at least one row and uses only the first one. Province text is set
    ''' before city text, so the province handler (active now that starter is True) has already
    ''' rebuilt the city list the city text is matched against.
    ''' </summary>
    Public Sub getoldinfo()
        Dim lst As New List(Of info)
        Dim strsql As String = String.Format("Select * from info where id = {0}", oldid)
        lst = JsonConvert.DeserializeObject(Of List(Of info))(rw(strsql))
        dt.Value = lst(0).thedate
        cmbmohon.Text = lst(0).mohon
        cmbcity1.Text = lst(0).cityon
        txjiha1.Text = lst(0).jihaon
        cmbmohexpire.Text = lst(0).mohof
        cmbcity2.Text = lst(0).cityof
        txjeha2.Text = lst(0).jihaof
        cmbmoard.Text = lst(0).moard

        ' Setting the driver fires the driver handler when the selection changes. That handler
        ' puts the driver's own car in cmbcar, so the saved car is set after it.
        For i = 0 To publican.lstdrivers.Count - 1 Step 1
            If lst(0).driver = publican.lstdrivers(i).id Then
                cmbdriver.Text = publican.lstdrivers(i).fullname
                Exit For
            End If
        Next
        cmbcar.Text = lst(0).car
    End Sub
End Class
