' Sends an image to a server as JSON and returns the reply text. bsmloadimage passes its arguments
' to the imgwaiter form through that form's fields, shows the form modally, and returns httpresu
' once the form closes. uploadimage picks the endpoint scheme and database settings from
' htmlserver, encodes the image as JPEG inside a one-element list, and posts it.
Imports System.IO
Imports System.Net.Http
Imports System.Text
Imports Newtonsoft.Json

Module ImageLoader
    ''' <summary>
    ''' Each instance becomes one JSON array element, and its property names become the JSON keys.
    ''' </summary>
    Private Class paket
        Public Property thename As String
        Public Property pi As Byte()
        Public Property drvORmission As String
    End Class
    Public Function bsmloadimage(ByRef q As String, ByRef img As Image, ByRef drvORmission As String) As String
        imgwaiter.q = q.Trim
        imgwaiter.img = img
        imgwaiter.drvORmission = drvORmission
        ' ShowDialog blocks until the form closes, so httpresu is read only after that.
        imgwaiter.ShowDialog()

        Return httpresu
    End Function
    Public Async Function uploadimage(ByVal picname As String, ByVal img As Image, ByVal drvORmission As String) As Task(Of String)

        ' Only this exact host, after trimming, gets HTTPS and the first group of settings; any
        ' other host uses plain HTTP.
        If htmlserver.Trim = "m.appserver.example" Then
            mylink = $"https://{htmlserver}/saveme"
            ServereName = ".\MSSQLSERVER2019,1419"
            DataBaseName = "missions"
            DataBaseUser = "dbuser_m"
            DataBasePassword = "<DATABASE_PASSWORD>"
        Else
            mylink = $"http://{htmlserver}/saveme"
            ServereName = ".\sqlexpress"
            DataBaseName = "missions"
            DataBaseUser = "sa"
            DataBasePassword = "<LOCAL_DATABASE_PASSWORD>"
        End If

        Dim imgbyte As Byte()
        Dim ms As New MemoryStream
        Dim lstpi As New List(Of paket)
        img.Save(ms, System.Drawing.Imaging.ImageFormat.Jpeg)
        imgbyte = ms.ToArray
        lstpi.Clear()
        lstpi.Add(New paket With {
                .thename = picname.Trim,
                  .pi = imgbyte,
                    .drvORmission = drvORmission.Trim
                  })
        ' This yields an array even for one item, like [{...}]; Json.NET writes the byte array as
        ' a base64 string.
        Dim json = JsonConvert.SerializeObject(lstpi)
        Dim data = Encoding.UTF8.GetBytes(json)
        Dim content = New ByteArrayContent(data)
        content.Headers.ContentType = New Headers.MediaTypeHeaderValue("application/json")

        Dim uri = New Uri(mylink.Trim())
        Dim myresponsemessage As HttpResponseMessage = Await client.PostAsync(uri, content)
        ' On a non-success status, the user sees the reason phrase and the caller gets the text
        ' "[]" instead of the body.
        If myresponsemessage.IsSuccessStatusCode = False Then
            MsgBox("Inqury Error " & Environment.NewLine & myresponsemessage.ReasonPhrase, MsgBoxStyle.Critical, "!!!!")
            Return "[]"
        End If

        Dim resulte As String = Await myresponsemessage.Content.ReadAsStringAsync
        Return resulte
    End Function
End Module
