Imports System.Net.Http

Module ConnectToHtmlServer
    Public htmlserver As String = ""
    Public mylink As String = ""
    Public ServereName As String = ""
    Public DataBaseName As String = ""
    Public DataBaseUser As String = ""
    Public DataBasePassword As String = ""

    Public httpresu As String
    ''' <summary>
    ''' One shared HttpClient serves every qu call, so connections are pooled instead of opened per
    ''' request.
    ''' </summary>
    Public ReadOnly client As New HttpClient()
    Public decoderlist As List(Of decodequiry)
    ''' <summary>
    ''' Sets the trimmed query on Waiter, shows it modally, and returns whatever httpresu holds once
    ''' the dialog closes; q itself is never changed despite ByRef.
    ''' </summary>
    Public Function rw(ByRef q As String) As String


        Waiter.q = q.Trim
        Waiter.ShowDialog()

        rw = httpresu
    End Function
    ''' <summary>
    ''' Chooses connection settings from htmlserver, wraps them with the query in a one-item list,
    ''' posts that as a JSON array to the gateway and returns the response body.
    ''' </summary>
    Async Function qu(q As String) As Task(Of String)
        ' Only this exact host uses HTTPS and its own SQL instance and login; any other host gets
        ' plain HTTP and a local SQL Express instance.
        If htmlserver.Trim = "m.mission-host.example" Then
            mylink = $"https://{htmlserver}/gateway"
            ServereName = ".\MSSQLSERVER2019,1419"
            DataBaseName = "missions"
            DataBaseUser = "missions_user_m"
            DataBasePassword = "<REMOTE_DB_PASSWORD>"
        Else
            mylink = $"http://{htmlserver}/gateway"
            ServereName = ".\sqlexpress"
            DataBaseName = "missions"
            DataBaseUser = "sa"
            DataBasePassword = "<LOCAL_DB_PASSWORD>"
        End If
        ' The check is case-sensitive, so "backup" stays on missions; every call resets
        ' DataBaseName first, so the switch to master never carries into the next query.
        If q.Trim().StartsWith("BACKUP") Then DataBaseName = "master"
        decoderlist = New List(Of decodequiry)
        decoderlist.Add(New decodequiry() With {.ServerName = ServereName.Trim, .DatabaseName = DataBaseName.Trim, .DatabasePassword = DataBasePassword.Trim, .DatabaseUser = DataBaseUser.Trim, .q = q.Trim})
        Dim aaa$ = Newtonsoft.Json.JsonConvert.SerializeObject(decoderlist)
        Dim jsonData As Byte() = Text.Encoding.UTF8.GetBytes(aaa)

        ' Create the content to send
        Dim content As New ByteArrayContent(jsonData)
        content.Headers.ContentType = New System.Net.Http.Headers.MediaTypeHeaderValue("application/json")
        Dim httpAddress = New Uri(mylink.Trim())
        Dim response As HttpResponseMessage = Await client.PostAsync(httpAddress, content)
        If response.IsSuccessStatusCode Then
            Dim q1 As String = Await response.Content.ReadAsStringAsync()
            ' The body is trimmed and upper-cased before comparing, so any casing of this reply
            ' ends the whole application after the message.
            If q1.ToString.Trim.ToUpper = "NO PROTECTION" Then
                MsgBox("يجب وضع دارة الحماية في جهاز السيرفر", vbCritical, "دارة الحماية")
                End
            End If
            Return q1.ToString
        Else
            MsgBox("Inqury Error " & vbNewLine & response.ReasonPhrase, vbCritical, "!!!!")
            ' "[]" reads as an empty JSON array, so callers that deserialize it get no rows.
            ' Network failures still throw from PostAsync instead.
            Return "[]"
        End If
    End Function
End Module
