''' <summary>
''' Data-entry form that records one trip (car, driver, a second person picked from a list, date,
''' and a start and end province, city and spot) and sends it to the server as a row of the info
''' table. When the form is first shown, loader binds the combo boxes to the shared lists in
''' publican and then clears the fields. Only after that does the starter flag let a province choice
''' refill its city combo. Choosing a driver shows their phone and moves the car combo to that
''' driver's car. On save, saver checks the required fields, builds an insert statement, and reports
''' whether the server answered OK; thenew then resets the form.
''' </summary>
Public Class FrmInfo
    ''' <summary>
    ''' Stays False while the form binds its combos, so the province handlers don't build city lists
    ''' from half-bound data; it is set True once loader has finished.
    ''' </summary>
    Public starter As Boolean
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Me.Close()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Me.WindowState = FormWindowState.Minimized
    End Sub

    Private Sub FrmInfo_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        starter = False
        label1.Text = Me.Text

        dt.Value = Now
    End Sub
    Private Sub FrmInfo_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        loader()

        ' Set only after loader and its thenew reset, so the SelectedIndexChanged events those
        ' steps raise don't fill the city combos.
        starter = True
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

        ' Each province combo gets its own copied list. If both were bound to the same list, they
        ' would share one binding position, and picking a start province would also change the end
        ' province.
        For I = 0 To publican.lsmohafaza.Count - 1
            moh1.Add(New mohafaza With {.id = publican.lsmohafaza(I).id, .thename = publican.lsmohafaza(I).thename})
            moh2.Add(New mohafaza With {.id = publican.lsmohafaza(I).id, .thename = publican.lsmohafaza(I).thename})
        Next
        cmbmohon.DataSource = moh1
        cmbmohon.DisplayMember = "thename"
        cmbmohon.ValueMember = "id"
        cmbmohexpire.DataSource = moh2
        cmbmohexpire.DisplayMember = "thename"
        cmbmohexpire.ValueMember = "id"
        thenew()
    End Sub

    Private Sub Button9_Click(sender As Object, e As EventArgs) Handles Button9.Click
        Me.Close()
    End Sub
    Public moh1 As New List(Of mohafaza)
    Public city1 As New List(Of citys)
    Public moh2 As New List(Of mohafaza)
    Public city2 As New List(Of citys)
    Private Sub cmbmohon_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbmohon.SelectedIndexChanged
        If starter Then

            If cmbmohon.SelectedIndex >= 0 Then
                ' The old source is dropped before city1 is replaced, so the combo rebinds to the
                ' new list instead of keeping stale items.
                cmbcity1.DataSource = Nothing
                city1 = New List(Of citys)
                For I = 0 To publican.lstcitys.Count - 1
                    ' Keeps only cities whose mohid equals the chosen province id. For example,
                    ' province 3 keeps every city with mohid 3.
                    If publican.lstcitys(I).mohid = cmbmohon.SelectedValue Then
                        city1.Add(New citys With {.id = publican.lstcitys(I).id, .thename = publican.lstcitys(I).thename, .mohid = publican.lstcitys(I).mohid})
                    End If
                Next
                cmbcity1.DataSource = city1
                cmbcity1.DisplayMember = "thename"
                cmbcity1.ValueMember = "id"
                ' Starts with no city selected, so saver's city check makes the user pick one
                ' explicitly.
                cmbcity1.SelectedIndex = -1
            End If

        End If
    End Sub

    Private Sub cmbmohexpire_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbmohexpire.SelectedIndexChanged
        If starter Then

            If cmbmohexpire.SelectedIndex >= 0 Then
                ' Mirrors the start-province handler for the end province, using its own list
                ' city2.
                cmbcity2.DataSource = Nothing
                city2 = New List(Of citys)
                For I = 0 To publican.lstcitys.Count - 1
                    If publican.lstcitys(I).mohid = cmbmohexpire.SelectedValue Then
                        city2.Add(New citys With {.id = publican.lstcitys(I).id, .thename = publican.lstcitys(I).thename, .mohid = publican.lstcitys(I).mohid})
                    End If
                Next
                cmbcity2.DataSource = city2
                cmbcity2.DisplayMember = "thename"
                cmbcity2.ValueMember = "id"
                cmbcity2.SelectedIndex = -1
            End If

        End If
    End Sub
    Private Sub cmbdriver_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbdriver.SelectedIndexChanged

        If cmbdriver.SelectedIndex < 0 Then
            lbphone.Text = ""
        Else
            ' Works because cmbdriver is bound directly to publican.lstdrivers, so the combo index
            ' matches the list index.
            lbphone.Text = publican.lstdrivers(cmbdriver.SelectedIndex).mob1

            Dim fin As Boolean = False
            ' Steps the car combo through each row until its id equals the driver's carid. For
            ' example, with car ids 3, 7, 9 and carid 7, it stops at index 1. If no row matches,
            ' the selection is cleared below.
            For I = 0 To cmbcar.Items.Count - 1
                cmbcar.SelectedIndex = I
                If cmbcar.SelectedValue = publican.lstdrivers(cmbdriver.SelectedIndex).carid Then
                    fin = True
                    Exit For
                End If
            Next
            If fin = False Then
                cmbcar.SelectedIndex = -1
            End If
        End If

    End Sub

    ''' <summary>
    ''' Doubles each single quote so it sits inside a quoted value, so "O'Neil" becomes "O''Neil".
    ''' </summary>
    Private Function sq(v As String) As String
        Return v.Replace("'", "''")
    End Function

    Function saver() As Boolean


        ' Checks run in this order, and the first failure shows its message and returns False. Car
        ' and the cmbmoard person are not checked, so an empty value can be saved for them.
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

        ' Stores the visible texts of the combos rather than their ids. Only the driver goes in as
        ' its id, and that value is left unquoted. The date is written as yyyy-MM-dd.
        Dim s As String = String.Format("Insert into info (car,mohon,cityon,jihaon,mohof,cityof,jihaof,moard,thedate,driver) values('{0}','{1}','{2}','{3}','{4}','{5}','{6}','{7}','{8}',{9})",
                                        sq(cmbcar.Text.Trim), sq(cmbmohon.Text.Trim), sq(cmbcity1.Text.Trim), sq(txjiha1.Text.Trim), sq(cmbmohexpire.Text.Trim),
                                        sq(cmbcity2.Text.Trim), sq(txjeha2.Text.Trim), sq(cmbmoard.Text.Trim), Format(dt.Value, "yyyy-MM-dd"), cmbdriver.SelectedValue)
        ' The reply is trimmed and uppercased before comparing, so " ok" with a trailing newline
        ' still counts as success; any other reply returns False.
        If ConnectToHtmlServer.rw(s).Trim.ToUpper = "OK" Then
            Return True
        Else
            Return False
        End If

    End Function

    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click
        If saver() Then
            MsgBox("تم الحفظ بنجاح", MsgBoxStyle.Information, "حفظ")
            thenew()
        End If
    End Sub
    Private Sub thenew()
        dt.Value = Now
        cmbcar.SelectedIndex = -1
        cmbdriver.SelectedIndex = -1
        cmbmoard.SelectedIndex = -1
        ' Clearing a province doesn't empty its city list, because the handlers act only on index
        ' zero or above; that is why the city selections are cleared explicitly below.
        cmbmohon.SelectedIndex = -1
        cmbmohexpire.SelectedIndex = -1
        cmbcity1.SelectedIndex = -1
        cmbcity2.SelectedIndex = -1
        txjiha1.Text = ""
        txjeha2.Text = ""
    End Sub
End Class
