Public Class FrmBackup
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Me.Close()
    End Sub

    Private Sub FrmBackup_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        label1.Text = Me.Text
        lbpath.Text = ""
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Me.WindowState = FormWindowState.Minimized
    End Sub

    ''' <summary>
    ''' Backs the database up into the folder FrmBasic creates at start, with the date and time in
    ''' the file's name.
    ''' </summary>
    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click
        Dim filename As String = $"d:\Missions DB Backup\missions {Format(Now, "yyyy-MM-dd HH-mm-ss")}.bak"
        Dim rr As String = rw($"BACKUP DATABASE missions TO DISK = '{filename}'")
        If rr.Trim = "Ok" Then
            lbpath.Text = filename
            MsgBox("تم النسخ الاحتياطي بنجاح", MsgBoxStyle.Information, "نسخ احتياطي")
        Else
            MsgBox(rr.Trim, MsgBoxStyle.Critical, "نسخ احتياطي")
        End If
    End Sub
End Class
