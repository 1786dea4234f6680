' Lists drivers in a grid when the form is shown, lets the user tick rows, and prints the ticked
' drivers through a FastReport template fed by a caret-separated CSV file. filer fills the grid
' from chosen(), which derived forms can override, and gets each driver's car text from findcar.
' Button8 maps ticked rows back to drivers by the id in column 10 and passes them to prnt.
' Clicking column 9 opens the driver's identity image from the server.
Imports System.IO
Imports FastReport
Public Class FrmZatyat
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Me.Close()
    End Sub

    Private Sub FrmZatyat_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        label1.Text = Me.Text
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Me.WindowState = FormWindowState.Minimized
    End Sub
    Private Sub dgv_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgv.CellContentClick

    End Sub
    ''' <summary>
    ''' Clears and rebuilds the grid on each call. Every row starts ticked, so printing without
    ''' changes includes all listed drivers.
    ''' </summary>
    Sub filer()
        dgv.Rows.Clear()
        Dim listed As List(Of Drivers) = chosen()
        For i = 0 To listed.Count - 1
            dgv.Rows.Add()
            Dim idx = dgv.Rows.Count - 1
            dgv.Item(0, idx).Value = "True"
            dgv.Item(1, idx).Value = listed.Item(i).fullname
            dgv.Item(2, idx).Value = listed.Item(i).natio
            dgv.Item(3, idx).Value = listed.Item(i).ident
            dgv.Item(4, idx).Value = listed.Item(i).mob1
            dgv.Item(5, idx).Value = listed.Item(i).mob2
            dgv.Item(6, idx).Value = listed.Item(i).almalekname
            dgv.Item(7, idx).Value = findcar(listed.Item(i).carid)
            dgv.Item(8, idx).Value = listed.Item(i).notes
            dgv.Item(9, idx).Value = "عرض الهوية"
            dgv.Item(10, idx).Value = listed.Item(i).id
        Next
        lbquant.Text = dgv.Rows.Count
    End Sub
    ''' <summary>
    ''' The drivers listed: all of them here, those of the chosen supplier or owner in the forms
    ''' built on this one.
    ''' </summary>
    Protected Overridable Function chosen() As List(Of Drivers)
        Return publican.lstdrivers
    End Function
    ''' <summary>
    ''' Returns "#" when no car has this id; otherwise returns "kind  modl#moror no", whose single
    ''' "#" lets prnt split the text into two parts.
    ''' </summary>
    Private Function findcar(ByRef id As Integer) As String
        Dim st = "#"
        For i = 0 To lstcars.Count - 1
            If lstcars.Item(i).id = id Then
                st = $"{lstcars.Item(i).kind}  {lstcars.Item(i).modl}#{lstcars.Item(i).moror} {lstcars.Item(i).no}"
                Exit For
            End If
        Next
        Return st
    End Function
    Private Sub FrmZatyat_Shown(sender As Object, e As EventArgs) Handles MyBase.Shown
        filer()
    End Sub
    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click
        Dim drlst As New List(Of Drivers)
        For index = 0 To dgv.Rows.Count - 1
            ' filer sets the tick cell to the string "True", and the comparison converts it, so
            ' rows the user never touched still count as ticked.
            If dgv.Item(0, index).Value = True Then
                For i = 0 To lstdrivers.Count - 1
                    ' Ids are matched against the whole lstdrivers list rather than chosen(). Val
                    ' turns a non-numeric cell into 0.
                    If lstdrivers.Item(i).id = Val(dgv.Item(10, index).Value) Then

                        drlst.Add(lstdrivers.Item(i))
                        Exit For
                    End If
                Next
            End If
        Next
        prnt(drlst)
    End Sub
    Sub prnt(ByRef xx As List(Of Drivers))
        Dim rep = New Report
        Dim filnam = ""
        Dim filnamcsv = ""
        Dim ap = My.Application.Info.DirectoryPath
        If Not ap.Trim.EndsWith("\") Then
            ap = ap.Trim + "\"
        End If

        filnam = ap.Trim + "zatyat.frx"
        filnamcsv = ap.Trim + "drv.csv"


        ' Delete the file if it exists.
        If File.Exists(filnamcsv) Then
            Kill(filnamcsv)
        End If

        Dim ex = ""
        For i = 0 To xx.Count - 1
            Dim car = findcar(xx(i).carid)
            Dim moror As String
            Dim noo As String
            Dim snd As String()
            moror = ""
            noo = ""
            ' If the car text is only "#", both car fields stay empty. For example, "Kia  Rio#X
            ' 12" gives moror "Kia  Rio" and noo "X 12".
            If Not car.Trim = "#" Then
                snd = car.Split("#")
                moror = snd(0).Trim
                noo = snd(1).Trim
            End If
            ' Each line starts with "^", so the first field is empty. There is no header row,
            ' which matches FieldNamesInFirstString=false.
            ex = ex + $"^{xx(i).notes.Trim}^{noo}^{moror}^{xx(i).almalekname}^{xx(i).mob1}^{xx(i).natio}^{xx(i).threenames}" + Environment.NewLine
        Next
        File.WriteAllText(filnamcsv, ex)

        rep.Report.Load(filnam)
        ' Points the template's first connection at the CSV file just written, read as UTF-8 with
        ' "^" as the separator. The same string is also set as the report's "Connection"
        ' parameter.
        Dim anewconnstr = "CsvFile=" + filnamcsv + ";Codepage=65001;Separator=^;FieldNamesInFirstString=false;RemoveQuotationMarks=true;ConvertFieldTypes=true;"
        rep.Dictionary.Connections(0).ConnectionString = anewconnstr
        rep.SetParameterValue("Connection", anewconnstr)
        rep.Show()
    End Sub

    Private Sub dgv_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgv.CellClick
        If e.ColumnIndex >= 0 AndAlso e.RowIndex >= 0 Then
            If e.ColumnIndex = 9 Then
                ' The image URL is built from htmlserver and the driver id in column 10, and the
                ' image is shown modally.
                FrmViewPic.imgpath = $"http://{htmlserver}/drvimg/{Trim(dgv.Item(10, e.RowIndex).Value)}.jpg"
                FrmViewPic.ShowDialog()
            End If

        End If
    End Sub
End Class
