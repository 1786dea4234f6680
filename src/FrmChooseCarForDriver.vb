''' <summary>
''' Loads all cars whose del is 0 from the server as JSON into publican.lstcars and fills cmbkinds
''' with their distinct kinds. Picking a kind copies the matching cars into mylst and binds them to
''' lst, shown by model, and selecting a row shows that car's fields in the labels. Button8 hands
''' the selected car's id and a summary text to FrmDrivers.thecarid and thecarinfo, then closes;
''' Button9 sets both to empty values and closes. The starter flag stays False until Shown has run
''' getinfo, so a kind change raised while cmbkinds is first bound leaves lst unbound.
''' </summary>
Public Class FrmChooseCarForDriver
    Public starter As Boolean

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Me.Close()
    End Sub
    Private Sub FrmChooseCarForDriver_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        label1.Text = Me.Text
        starter = False
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Me.WindowState = FormWindowState.Minimized
    End Sub

    Private mylst As New List(Of cars)
    Public Sub getinfo()
        ' The query also builds an allof column from moror and no joined by a space, and orders
        ' rows by kind.
        Dim sq As String = "Select *, moror + ' ' + no  as 'allof' from cars where del = 0 order by kind "
        publican.lstcars = Newtonsoft.Json.JsonConvert.DeserializeObject(Of List(Of cars))(ConnectToHtmlServer.rw(sq))

        Dim thelst As New List(Of String)
        For i As Integer = 0 To publican.lstcars.Count - 1
            thelst.Add(New String(publican.lstcars.Item(i).kind))
        Next
        ' Distinct drops only exact duplicates, so two kinds that differ only by surrounding
        ' spaces are both listed.
        Dim li = thelst.Distinct().ToList()

        cmbkinds.DataSource = li
        cmbkinds.DisplayMember = "thename"
        ' No kind starts selected, so the kind handler takes its early exit and leaves lst empty.
        cmbkinds.SelectedIndex = -1

    End Sub

    Private Sub FrmChooseCarForDriver_Shown(sender As Object, e As EventArgs) Handles MyBase.Shown
        getinfo()
        starter = True
    End Sub
    Private Sub lst_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lst.SelectedIndexChanged
        ' A negative index means lst was emptied or unbound, so every detail label is blanked.
        If lst.SelectedIndex < 0 Then
            lbnum.Text = ""
            lbmoror.Text = ""
            lbkind.Text = ""
            lbcolor.Text = ""
            lbmodel.Text = ""
            lbdetails.Text = ""

            lst.SelectedIndex = -1
        Else
            lbnum.Text = mylst.Item(lst.SelectedIndex).no
            lbmoror.Text = mylst.Item(lst.SelectedIndex).moror
            lbkind.Text = mylst.Item(lst.SelectedIndex).kind
            lbcolor.Text = mylst.Item(lst.SelectedIndex).colr
            lbmodel.Text = mylst.Item(lst.SelectedIndex).modl
            lbdetails.Text = mylst.Item(lst.SelectedIndex).details
        End If

    End Sub

    Private Sub Button9_Click(sender As Object, e As EventArgs) Handles Button9.Click
        FrmDrivers.thecarid = 0
        FrmDrivers.thecarinfo = ""
        Me.Close()
    End Sub

    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click
        Dim i As Integer = lst.SelectedIndex
        ' With no valid row selected, nothing is passed to FrmDrivers and the form stays open.
        If i < 0 OrElse i >= mylst.Count Then Exit Sub
        FrmDrivers.thecarid = mylst.Item(i).id
        ' For kind "A", model "B", moror "C" and no "D" this gives "A  B C D", with two spaces
        ' after the kind.
        FrmDrivers.thecarinfo = String.Format("{0}  {1} {2} {3}", mylst.Item(i).kind, mylst.Item(i).modl, mylst.Item(i).moror, mylst.Item(i).no)
        Me.Close()
    End Sub

    Private Sub cmbkinds_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbkinds.SelectedIndexChanged

        If cmbkinds.SelectedIndex < 0 Then
            lst.DataSource = Nothing
            Exit Sub
        End If

        ' mylst is rebuilt on each kind change so that lst row indices match mylst indices, which
        ' the detail labels and Button8 rely on.
        mylst = New List(Of cars)
        If starter Then
            lst.DataSource = Nothing

            For i As Integer = 0 To publican.lstcars.Count - 1
                ' Both sides are trimmed, so stored kinds with extra spaces still match the chosen
                ' text.
                If cmbkinds.Text.Trim = Trim(publican.lstcars.Item(i).kind) Then
                    mylst.Add(New cars With {
                        .id = publican.lstcars.Item(i).id,
                        .kind = publican.lstcars.Item(i).kind,
                        .colr = publican.lstcars.Item(i).colr,
                        .details = publican.lstcars.Item(i).details,
                        .modl = publican.lstcars.Item(i).modl,
                        .moror = publican.lstcars.Item(i).moror,
                        .no = publican.lstcars.Item(i).no,
                        .allof = publican.lstcars.Item(i).allof}
                    )
                End If
            Next
            lst.DataSource = mylst
            lst.DisplayMember = "modl"
        End If
    End Sub

    Private Class KindList
        Public Property thename As String
    End Class
End Class
