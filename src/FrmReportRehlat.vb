' Lists rows of the info table filtered by the province and city in one or both combo pairs and by
' a start date, shows them in a grid with delete and edit columns, and can print them through a
' FastReport template. The province combos are filled from publican.lsmohafaza when the form is
' shown. Choosing a province fills its city combo from publican.lstcitys. informer queries through
' ConnectToHtmlServer.rw and deserializes the JSON reply into info objects, and prnt turns the
' grid into a caret-separated file that the report template reads.
Imports FastReport
Imports Newtonsoft.Json
Public Class FrmReportRehlat
    Public city1 As New List(Of citys)
    Public city2 As New List(Of citys)
    ''' <summary>
    ''' Stays False until Shown has run filler, so the two province SelectedIndexChanged handlers
    ''' ignore the index changes caused by binding.
    ''' </summary>
    Public STARTER As Boolean
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Me.Close()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Me.WindowState = FormWindowState.Minimized
    End Sub

    ''' <summary>
    ''' The caption is copied to label1, and the date filter starts at the current moment.
    ''' </summary>
    Private Sub FrmReportRehlat_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        label1.Text = Me.Text
        STARTER = False
        dtf.Value = Now

    End Sub

    ''' <summary>
    ''' Combos are bound here rather than in Load, and STARTER is only set to True after filler, so
    ''' binding never triggers a city fill.
    ''' </summary>
    Private Sub FrmReportRehlat_Shown(sender As Object, e As EventArgs) Handles MyBase.Shown
        dgv.Rows.Clear()
        filler()
        STARTER = True
    End Sub

    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click
        informer()
    End Sub

    ''' <summary>
    ''' Column 12 deletes and column 13 edits, and both read the record id from column 11, where
    ''' informer stores it.
    ''' </summary>
    Private Sub dgv_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgv.CellClick
        If e.ColumnIndex >= 0 And e.RowIndex >= 0 Then
            If e.ColumnIndex = 12 Then
                ' Val gives 0 for an empty or non-numeric cell.
                Dim id As Integer = Val(dgv.Item(11, e.RowIndex).Value)
                Dim ans As Integer = MsgBox("هل أنت متأكد من حذف هذه الحركة ؟", vbYesNo, "حذف")
                If ans = vbNo Then Exit Sub
                Dim sqll As String = String.Format("Delete  from info where id = {0}", id)
                ' The reply is trimmed and upper-cased before the comparison, and only "OK"
                ' reloads the grid. Any other reply leaves the grid showing the row.
                Dim m As String = ConnectToHtmlServer.rw(sqll).Trim.ToUpper
                If m = "OK" Then
                    informer()
                End If

            End If
            If e.ColumnIndex = 13 Then
                ' FrmInfoModi's default instance gets the id and mode 2 before ShowDialog. The
                ' grid is not reloaded after the dialog closes.
                FrmInfoModi.oldid = Val(dgv.Item(11, e.RowIndex).Value)
                FrmInfoModi.k = 2
                FrmInfoModi.ShowDialog()

            End If
        End If
    End Sub

    Private Sub GroupBox2_Enter(sender As Object, e As EventArgs) Handles GroupBox2.Enter

    End Sub
    ''' <summary>
    ''' Each combo gets its own list. If both were bound to one list, they would share a
    ''' CurrencyManager and selecting in one would move the other.
    ''' </summary>
    Private Sub filler()
        Dim lst As New List(Of mohafaza)
        Dim lst2 As New List(Of mohafaza)
        For index As Integer = 0 To publican.lsmohafaza.Count - 1

            lst.Add(New mohafaza With {.id = publican.lsmohafaza(index).id, .thename = publican.lsmohafaza(index).thename.Trim})
            lst2.Add(New mohafaza With {.id = publican.lsmohafaza(index).id, .thename = publican.lsmohafaza(index).thename.Trim})
        Next
        cmbm1.DataSource = lst
        cmbm1.DisplayMember = "thename"
        cmbm1.ValueMember = "id"

        cmbm2.DataSource = lst2
        cmbm2.DisplayMember = "thename"
        cmbm2.ValueMember = "id"
        ' Both combos start with no selection. STARTER is still False here, so the city combos
        ' stay unbound.
        cmbm1.SelectedIndex = -1
        cmbm2.SelectedIndex = -1
    End Sub

    ''' <summary>
    ''' When the selection is cleared, the city combo is unbound. Otherwise it is rebuilt from every
    ''' city whose mohid equals the selected province id.
    ''' </summary>
    Private Sub cmbm2_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbm2.SelectedIndexChanged
        If STARTER Then
            If cmbm2.SelectedIndex < 0 Then
                cmbc2.DataSource = Nothing
                Exit Sub
            End If
            city2 = New List(Of citys)

            For index As Integer = 0 To publican.lstcitys.Count - 1

                If cmbm2.SelectedValue = publican.lstcitys(index).mohid Then
                    ' Only thename is copied, so the city combo carries names and no ids.
                    city2.Add(New citys With {.thename = publican.lstcitys(index).thename.Trim})
                End If
            Next

            ' city2 is a new list every time, so the combo binds afresh to the province's cities.
            cmbc2.DataSource = Nothing
            cmbc2.DataSource = city2
            cmbc2.DisplayMember = "thename"
        End If
    End Sub

    ''' <summary>
    ''' Mirrors cmbm2_SelectedIndexChanged for the first pair of combos.
    ''' </summary>
    Private Sub cmbm1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbm1.SelectedIndexChanged
        If STARTER Then
            If cmbm1.SelectedIndex < 0 Then
                cmbc1.DataSource = Nothing
                Exit Sub
            End If
            city1 = New List(Of citys)

            For index As Integer = 0 To publican.lstcitys.Count - 1

                If cmbm1.SelectedValue = publican.lstcitys(index).mohid Then
                    city1.Add(New citys With {.thename = publican.lstcitys(index).thename.Trim})
                End If
            Next

            ' Setting DataSource to Nothing first makes the combo drop its old binding before it
            ' binds the new list.
            cmbc1.DataSource = Nothing
            cmbc1.DataSource = city1
            Me.cmbc1.DisplayMember = "thename"
            Me.cmbc1.Refresh()
        End If
    End Sub

    ''' <summary>
    ''' Which checkboxes are ticked picks the filter. ch1 alone filters on mohon/cityon, ch2 alone
    ''' on mohof/cityof, and both together use all four. Every case also requires thedate on or
    ''' after dtf. The combos' displayed text goes into the SQL, with single quotes doubled, and the
    ''' date is formatted as yyyy-MM-dd.
    ''' </summary>
    Public Sub informer()
        dgv.Rows.Clear()
        lbquant.Text = "0"
        Dim sql As String = ""
        If ch1.Checked = True And ch2.Checked = False Then
            sql = String.Format("Select *,(Select fname + ' ' + fath + ' ' + lname from drivers where drivers.id = info.driver) as 'dname' ,(Select mob1 from drivers where drivers.id = info.driver) as 'dphone' from info where mohon ='{0}' And cityon = '{1}' And thedate >= '{2}'   ", cmbm1.Text.Trim.Replace("'", "''"), cmbc1.Text.Trim.Replace("'", "''"), Format(dtf.Value, "yyyy-MM-dd"))
        End If
        If ch1.Checked = False And ch2.Checked = True Then
            sql = String.Format("Select *,(Select fname + ' ' + fath + ' ' + lname from drivers where drivers.id = info.driver) as 'dname' ,(Select mob1 from drivers where drivers.id = info.driver) as 'dphone' from info where mohof ='{0}' And cityof = '{1}' And thedate >= '{2}'   ", cmbm2.Text.Trim.Replace("'", "''"), cmbc2.Text.Trim.Replace("'", "''"), Format(dtf.Value, "yyyy-MM-dd"))
        End If
        If ch1.Checked = True And ch2.Checked = True Then
            sql = String.Format("Select *,(Select fname + ' ' + fath + ' ' + lname from drivers where drivers.id = info.driver) as 'dname' ,(Select mob1 from drivers where drivers.id = info.driver) as 'dphone' from info where mohon ='{0}' And cityon = '{1}' And mohof ='{2}' And cityof = '{3}' And thedate >= '{4}'   ", cmbm1.Text.Trim.Replace("'", "''"), cmbc1.Text.Trim.Replace("'", "''"), cmbm2.Text.Trim.Replace("'", "''"), cmbc2.Text.Trim.Replace("'", "''"), Format(dtf.Value, "yyyy-MM-dd"))
        End If

        ' With neither group checked, the grid and lbquant are already cleared.
        If ch1.Checked = False And ch2.Checked = False Then Exit Sub

        Dim res As String = ConnectToHtmlServer.rw(sql)
        Dim lst As New List(Of info)
        ' The reply must be a JSON array of info objects. An empty array resets the count to "0"
        ' and leaves the grid empty.
        lst = JsonConvert.DeserializeObject(Of List(Of info))(res)
        If lst.Count = 0 Then
            lbquant.Text = "0"
            Exit Sub
        End If
        For index As Integer = 0 To lst.Count - 1
            dgv.Rows.Add()
            ' The row just added is the last one, so its index is Rows.Count - 1.
            Dim loc As Integer = dgv.Rows.Count - 1
            dgv.Item(0, loc).Value = Format(lst(index).thedate, "dd/MM/yyyy")
            dgv.Item(1, loc).Value = lst(index).dname
            dgv.Item(2, loc).Value = lst(index).dphone
            dgv.Item(3, loc).Value = lst(index).car
            dgv.Item(4, loc).Value = lst(index).mohon
            dgv.Item(5, loc).Value = lst(index).cityon
            dgv.Item(6, loc).Value = lst(index).jihaon
            dgv.Item(7, loc).Value = lst(index).mohof
            dgv.Item(8, loc).Value = lst(index).cityof
            dgv.Item(9, loc).Value = lst(index).jihaof
            dgv.Item(10, loc).Value = lst(index).moard
            dgv.Item(11, loc).Value = lst(index).id
            dgv.Item(12, loc).Value = "حذف"
            dgv.Item(13, loc).Value = "تعديل"
        Next
        ' After the loop, the row count equals the number of records returned.
        lbquant.Text = dgv.Rows.Count
    End Sub

    Private Sub dgv_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgv.CellContentClick

    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' Printing an empty grid is skipped.
        If dgv.Rows.Count = 0 Then Exit Sub
        prnt()
    End Sub

    ''' <summary>
    ''' drvmove.frx and drv.csv are both in the application folder, and drv.csv is deleted and
    ''' rewritten on every print.
    ''' </summary>
    Public Sub prnt()
        Dim FRX As New Report
        Dim fl As String = ""
        Dim datafile As String = ""
        Dim dirr As String = My.Application.Info.DirectoryPath
        If Not dirr.Trim.EndsWith("\") Then dirr = dirr.Trim + "\"
        fl = dirr.Trim + "drvmove.frx"
        datafile = dirr.Trim + "drv.csv"
        If System.IO.File.Exists(datafile) Then Kill(datafile)
        Dim str As String = ""
        For index As Integer = 0 To dgv.Rows.Count - 1
            ' Columns are written in reverse order, from 10 down to 0, and column 11 (the id) is
            ' left out. Columns 9–7 are joined into one field with " - ", and so are columns 6–4,
            ' which gives seven fields. Each field ends with "^", so every line has a trailing
            ' separator.
            str += $"{dgv.Item(10, index).Value}^{dgv.Item(9, index).Value} - {dgv.Item(8, index).Value} - {dgv.Item(7, index).Value}^{dgv.Item(6, index).Value} - {dgv.Item(5, index).Value} - {dgv.Item(4, index).Value}^{dgv.Item(3, index).Value}^{dgv.Item(2, index).Value}^{dgv.Item(1, index).Value}^{dgv.Item(0, index).Value}^" + Environment.NewLine
        Next
        IO.File.WriteAllText(datafile, str)
        FRX.Report.Load(fl)
        ' The CSV is read as UTF-8 (codepage 65001) with "^" as the separator and no header row.
        Dim ConnectionString = "CsvFile=" + datafile + ";Codepage=65001;Separator=^;FieldNamesInFirstString=false;RemoveQuotationMarks=true;ConvertFieldTypes=true;"
        ' The template's first connection is pointed at this file, and the same string is passed
        ' as the report parameter "Connection".
        FRX.Dictionary.Connections(0).ConnectionString = ConnectionString
        FRX.SetParameterValue("Connection", ConnectionString)
        FRX.Show()

    End Sub

End Class
