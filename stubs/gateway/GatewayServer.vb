' Stand-in for the gateway server and its SQL Server database: an HttpListener on localhost that
' runs the program's queries on SQLite and keeps the pictures in a folder.
'   POST /gateway  [{ServerName, DatabaseName, DatabaseUser, DatabasePassword, q}] -> rows as JSON,
'                  Ok for a statement without rows, or the error's text
'   POST /saveme   [{thename, pi, drvORmission}] -> stores drvimg/ or missionimg/{thename}.jpg
'   GET  /drvimg/{id}.jpg, /missionimg/{id}.jpg -> the picture, or 404
' Every POST answers NO PROTECTION while ProtectionPresent is False (the server's protection
' circuit is absent); only a test's own call sets it.
Imports System.IO
Imports System.Net
Imports System.Text
Imports System.Text.RegularExpressions
Imports System.Threading
Imports Mono.Data.Sqlite
Imports Newtonsoft.Json

Public Class GatewayServer
    Public Property ProtectionPresent As Boolean
    Public ReadOnly Property Folder As String
    Public ReadOnly Property DatabasePath As String
    Private ReadOnly listener As New HttpListener
    Private ReadOnly conn As SqliteConnection
    Private ReadOnly gate As New Object

    Private Class decodequiry
        Public Property q As String
    End Class
    Private Class paket
        Public Property thename As String
        Public Property pi As Byte()
        Public Property drvORmission As String
    End Class

    Public Sub New(port As Integer, folder As String)
        Me.Folder = Path.GetFullPath(folder)
        Directory.CreateDirectory(Me.Folder)
        DatabasePath = Path.Combine(Me.Folder, "missions.db")
        Dim isnew = Not File.Exists(DatabasePath)
        conn = New SqliteConnection("Data Source=" & DatabasePath)
        conn.Open()
        If isnew Then
            Dim schema = Path.Combine(Path.GetDirectoryName(GetType(GatewayServer).Assembly.Location), "missions.sql")
            Using cmd As New SqliteCommand(File.ReadAllText(schema), conn)
                cmd.ExecuteNonQuery()
            End Using
        End If
        listener.Prefixes.Add($"http://localhost:{port}/")
    End Sub

    Public Sub Start()
        listener.Start()
        Dim t As New Thread(AddressOf Listen) With {.IsBackground = True}
        t.Start()
    End Sub

    Public Sub [Stop]()
        listener.Stop()
        conn.Close()
    End Sub

    Private Sub Listen()
        While listener.IsListening
            Dim ctx As HttpListenerContext
            Try
                ctx = listener.GetContext()
            Catch ex As Exception
                Return
            End Try
            ThreadPool.QueueUserWorkItem(Sub() Answer(ctx))
        End While
    End Sub

    Private Sub Answer(ctx As HttpListenerContext)
        Dim res = ctx.Response
        Try
            Dim url = ctx.Request.Url.AbsolutePath
            If ctx.Request.HttpMethod = "GET" Then
                Dim m = Regex.Match(url, "^/(drvimg|missionimg)/([^/]+\.jpg)$")
                Dim file = If(m.Success, Path.Combine(Folder, m.Groups(1).Value, m.Groups(2).Value), "")
                If file = "" OrElse Not IO.File.Exists(file) Then
                    res.StatusCode = 404
                Else
                    res.ContentType = "image/jpeg"
                    Dim bytes = IO.File.ReadAllBytes(file)
                    res.OutputStream.Write(bytes, 0, bytes.Length)
                End If
                Return
            End If
            Dim body As String
            Using rd As New StreamReader(ctx.Request.InputStream, Encoding.UTF8)
                body = rd.ReadToEnd()
            End Using
            Dim answer As String
            If Not ProtectionPresent Then
                answer = "NO PROTECTION"
            ElseIf url = "/gateway" Then
                answer = RunQuery(JsonConvert.DeserializeObject(Of List(Of decodequiry))(body)(0).q)
            ElseIf url = "/saveme" Then
                Dim p = JsonConvert.DeserializeObject(Of List(Of paket))(body)(0)
                Dim dir = Path.Combine(Folder, If(p.drvORmission = "drv", "drvimg", "missionimg"))
                Directory.CreateDirectory(dir)
                IO.File.WriteAllBytes(Path.Combine(dir, p.thename & ".jpg"), p.pi)
                answer = p.thename
            Else
                res.StatusCode = 404
                Return
            End If
            Dim outb = Encoding.UTF8.GetBytes(answer)
            res.ContentType = "text/plain; charset=utf-8"
            res.OutputStream.Write(outb, 0, outb.Length)
        Catch ex As Exception
            res.StatusCode = 500
        Finally
            res.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Runs one T-SQL statement: rows as a JSON array of objects, Ok when it returns none, the
    ''' error's text when it fails.
    ''' </summary>
    Public Function RunQuery(q As String) As String
        SyncLock gate
            Try
                Dim backup = Regex.Match(q, "^\s*BACKUP\s+DATABASE\s+\S+\s+TO\s+DISK\s*=\s*'((?:[^']|'')*)'\s*;?\s*$", RegexOptions.IgnoreCase)
                If backup.Success Then
                    Dim target = backup.Groups(1).Value.Replace("''", "'").Replace("\", "/")
                    If Path.GetDirectoryName(target) <> "" Then Directory.CreateDirectory(Path.GetDirectoryName(target))
                    If File.Exists(target) Then File.Delete(target)
                    q = $"VACUUM INTO '{target.Replace("'", "''")}'"
                End If
                Using cmd As New SqliteCommand(Concatenation(q), conn)
                    Using rd = cmd.ExecuteReader()
                        If rd.FieldCount = 0 Then Return "Ok"
                        Dim rows As New List(Of Dictionary(Of String, Object))
                        While rd.Read()
                            Dim row As New Dictionary(Of String, Object)
                            For i = 0 To rd.FieldCount - 1
                                row(rd.GetName(i)) = If(rd.IsDBNull(i), Nothing, rd.GetValue(i))
                            Next
                            rows.Add(row)
                        End While
                        Return JsonConvert.SerializeObject(rows)
                    End Using
                End Using
            Catch ex As Exception
                Return ex.Message
            End Try
        End SyncLock
    End Function

    ''' <summary>
    ''' T-SQL joins text with +; SQLite with ||. String literals are left as they are.
    ''' </summary>
    Private Shared Function Concatenation(q As String) As String
        Dim sb As New StringBuilder
        Dim inliteral = False
        For Each c In q
            If c = "'"c Then inliteral = Not inliteral
            If c = "+"c AndAlso Not inliteral Then sb.Append("||") Else sb.Append(c)
        Next
        Return sb.ToString()
    End Function
End Class

Module Program
    ''' <summary>
    ''' Gateway port folder: serves until the process is stopped.
    ''' </summary>
    Sub Main(args As String())
        Dim server As New GatewayServer(CInt(args(0)), args(1))
        server.Start()
        Console.WriteLine($"gateway stand-in on localhost:{args(0)}, files in {server.Folder}")
        Thread.Sleep(Timeout.Infinite)
    End Sub
End Module
