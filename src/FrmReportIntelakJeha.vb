Imports Newtonsoft.Json
Public Class FrmReportIntelakJeha
    Public caser As Integer
    ''' <summary>
    ''' The columns the typed text is looked for in, and whether the dates bound the search: the
    ''' start entity here, the start province or city and the search in the forms built on this one.
    ''' </summary>
    Protected cols As String() = {"jehaon"}
    Protected bydate As Boolean = True

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Me.Close()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Me.WindowState = FormWindowState.Minimized
    End Sub

    Private Sub FrmReportIntelakJeha_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        txname.Text = ""
        dtf.Value = Now
        dtt.Value = Now
    End Sub

    Private Sub FrmReportIntelakJeha_Shown(sender As Object, e As EventArgs) Handles MyBase.Shown

    End Sub

    Sub filer()
        dgv.Rows.Clear()
        lbquant.Text = "0"
        If txname.Text.Length = 0 Then
            Exit Sub
        End If

        Dim j As String = String.Format("Select *, (select fname + ' ' +fath + ' ' +  lname  from drivers where drivers.id = allof.driverid)  as 'dname' , (select mob1  from drivers where drivers.id = allof.driverid)  as 'dphone' from allof Where (" & String.Join(" Or ", cols.Select(Function(c) c & " Like '%{0}%'")) & ")" & If(bydate, " And dtstart between '{1}' And '{2}'", ""), txname.Text.Trim.Replace("'", "''"), Format(dtf.Value, "yyyy-MM-dd"), Format(dtt.Value, "yyyy-MM-dd"))
        Dim dat As String = rw(j)

        Dim dsp As New List(Of allof)
        dsp = JsonConvert.DeserializeObject(Of List(Of allof))(dat)

        If dsp.Count <> 0 Then

            For i As Integer = 0 To dsp.Count - 1
                dgv.Rows.Add()
                Dim c As Integer = dgv.Rows.Count - 1
                dgv.Item(0, c).Value = dsp(i).theref & "\" & dsp(i).ext
                dgv.Item(1, c).Value = dsp(i).dname
                dgv.Item(2, c).Value = dsp(i).dphone
                dgv.Item(3, c).Value = dsp(i).mohon & " - " & dsp(i).cityon & " - " & dsp(i).jehaon
                dgv.Item(4, c).Value = dsp(i).mohexpire & " - " & dsp(i).cityexpire & " - " & dsp(i).jehaexpire

                dgv.Item(5, c).Value = dsp(i).dtstart.Date
                dgv.Item(6, c).Value = dsp(i).dtend.Date
                dgv.Item(7, c).Value = dsp(i).id
                dgv.Item(8, c).Value = "عرض و تعديل"
                dgv.Item(9, c).Value = "تكرار"
            Next
            lbquant.Text = dgv.Rows.Count
        End If
    End Sub

    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click
        filer()
    End Sub

    Private Sub dgv_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgv.CellContentClick

    End Sub

    Private Sub dgv_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgv.CellClick
        If e.ColumnIndex >= 0 AndAlso e.RowIndex >= 0 Then
            FrmMissionsMidy.idd = CInt(Val(dgv.Item(7, e.RowIndex).Value))
            If e.ColumnIndex = 8 Then
                FrmMissionsMidy.caser = "تعديل"
                f(FrmMissionsMidy)
            End If
            If e.ColumnIndex = 9 Then
                FrmMissionsMidy.caser = "تكرار"
                f(FrmMissionsMidy)
            End If

        End If
    End Sub

    Private Sub txname_TextChanged(sender As Object, e As EventArgs) Handles txname.TextChanged

    End Sub

    Private Sub txname_KeyDown(sender As Object, e As KeyEventArgs) Handles txname.KeyDown
        If e.KeyCode = Keys.Enter Then
            filer()
        End If

    End Sub
End Class
