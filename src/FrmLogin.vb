Imports Newtonsoft.Json

Public Class FrmLogin
    ''' <summary>
    ''' End stops the whole application, not only this form.
    ''' </summary>
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        End
    End Sub

    Private Sub FrmLogin_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        label1.Text = Me.Text
        ' Set on load, so it is in place before Button8 runs the first query.
        htmlserver = My.Settings.htmlserver
    End Sub

    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click
        ' The name is trimmed but the password is not, so spaces around the password must match
        ' what is stored.
        Dim sql As String = $"Select * from users where del = 0 And fullname = '{txname.Text.Trim.Replace("'", "''")}' And pass = '{txpass.Text.Replace("'", "''")}'"
        Dim lst As List(Of users) = JsonConvert.DeserializeObject(Of List(Of users))(rw(sql))
        If lst.Count = 0 Then
            MsgBox("اسم المستخدم أو كلمة المرور غير صحيحة", MsgBoxStyle.Exclamation, "دخول")
            Return
        End If
        ' When several users match, the first row returned is used.
        userfullname = lst(0).fullname.Trim
        userlvl = lst(0).lvl
        FrmBasic.Show()
        Me.Hide()
    End Sub

    Private Sub txpass_KeyDown(sender As Object, e As KeyEventArgs) Handles txpass.KeyDown
        If e.KeyCode = Keys.Enter Then Button8.PerformClick()
    End Sub
End Class
