Imports System.Net
Imports System.Net.Sockets
Imports System.Reflection
Imports Gateway
Imports Newtonsoft.Json

<Assembly: Apartment(Threading.ApartmentState.STA)>

''' <summary>
''' Starts the gateway stand-in in-process, with its protection set by this test run, and points
''' the program's setting at it. Every test works in a fresh folder.
''' </summary>
<SetUpFixture>
Public Class Harness
    Public Shared Server As GatewayServer
    Public Shared Work As String

    <OneTimeSetUp>
    Public Sub StartGateway()
        Work = Path.Combine(Path.GetTempPath(), "missions-tests-" & Guid.NewGuid.ToString("N"))
        Directory.CreateDirectory(Work)
        Environment.CurrentDirectory = Work
        Dim listener As New TcpListener(IPAddress.Loopback, 0)
        listener.Start()
        Dim port = CType(listener.LocalEndpoint, IPEndPoint).Port
        listener.Stop()
        Server = New GatewayServer(port, Path.Combine(Work, "gateway"))
        Server.ProtectionPresent = True
        Server.Start()
        Missions.My.MySettings.Default.htmlserver = $"localhost:{port}"
    End Sub

    <OneTimeTearDown>
    Public Sub StopGateway()
        For Each frm In Application.OpenForms.Cast(Of Form).ToList()
            frm.Dispose()
        Next
        Server.Stop()
    End Sub
End Class

''' <summary>
''' What the tests do as a user: pump the window messages, answer the dialogs, read the database.
''' </summary>
Friend Module UI
    ''' <summary>
    ''' The answers the next dialogs get, in order: "Yes", "No" or "OK" for a message box, the text
    ''' to type for an InputBox, or an action that works a dialog form of the program and closes it.
    ''' </summary>
    Public ReadOnly Answers As New Queue(Of Object)
    ''' <summary>
    ''' The texts of the message boxes shown since the last Answer call.
    ''' </summary>
    Public ReadOnly Messages As New List(Of String)
    ''' <summary>
    ''' A window timer ticks on the thread that made it, so each test thread gets its own.
    ''' </summary>
    <ThreadStatic> Private ticker As Timer
    Private ReadOnly handled As New HashSet(Of Form)

    ''' <summary>
    ''' The program's default form instances, as its own code names them.
    ''' </summary>
    Public Function Forms() As Missions.My.MyProject.MyForms
        Return Missions.My.MyProject.Forms
    End Function

    Public Sub Answer(ParamArray answersin As Object())
        Messages.Clear()
        Answers.Clear()
        For Each a In answersin
            Answers.Enqueue(a)
        Next
        If ticker Is Nothing Then
            ticker = New Timer With {.Interval = 30}
            AddHandler ticker.Tick, AddressOf ticker_Tick
            ticker.Start()
        End If
    End Sub

    Private Sub ticker_Tick(sender As Object, e As EventArgs)
        ' While the program waits for the gateway, the dialog under it has not finished loading.
        If Application.OpenForms.Cast(Of Form).Any(Function(w) w.Visible AndAlso (TypeOf w Is Missions.Waiter)) Then Return
        ' Nor has a dialog whose Shown handler this tick runs inside, waiting in a nested loop.
        Dim loading = New StackTrace().GetFrames().Select(Function(f) f.GetMethod()).Where(Function(m) m.Name.EndsWith("_Shown")).ToList()
        For Each frm In Application.OpenForms.Cast(Of Form).ToList()
            If Not frm.Visible OrElse Not frm.Modal OrElse handled.Contains(frm) Then Continue For
            If loading.Any(Function(m) m.DeclaringType.IsInstanceOfType(frm)) Then Continue For
            Dim isbox = frm.GetType().Name = "MessageBoxForm"
            Dim isinput = frm.GetType() Is GetType(Form)
            Dim a As Object = If(Answers.Count > 0, Answers.Peek(), Nothing)
            ' A dialog form of the program waits for the action that works it.
            If Not isbox AndAlso Not isinput AndAlso Not TypeOf a Is Action(Of Form) Then Continue For
            If a IsNot Nothing Then Answers.Dequeue()
            handled.Add(frm)
            AddHandler frm.VisibleChanged, AddressOf Unhandle
            If isbox Then
                Messages.Add(CStr(frm.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(frm)))
                frm.DialogResult = [Enum].Parse(GetType(DialogResult), CStr(If(a, "OK")))
            ElseIf isinput Then
                frm.Controls.OfType(Of TextBox)().First().Text = CStr(If(a, ""))
                frm.DialogResult = DialogResult.OK
            Else
                CType(a, Action(Of Form))(frm)
            End If
        Next
    End Sub

    ''' <summary>
    ''' A dialog of the program that closed is hidden, not disposed, and may be shown again.
    ''' </summary>
    Private Sub Unhandle(sender As Object, e As EventArgs)
        Dim frm = CType(sender, Form)
        If frm.Visible Then Return
        handled.Remove(frm)
        RemoveHandler frm.VisibleChanged, AddressOf Unhandle
    End Sub

    ''' <summary>
    ''' Lets the window messages run for a while: Shown events, timers, dialogs.
    ''' </summary>
    Public Sub Pump(Optional ms As Integer = 300)
        Dim till = Now.AddMilliseconds(ms)
        Do
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop While Now < till
    End Sub

    ''' <summary>
    ''' Opens a form the way the program does (inside the main window) and lets it load.
    ''' </summary>
    Public Function Open(Of T As Form)(frm As T) As T
        Missions.publican.f(frm)
        Pump()
        Return frm
    End Function

    Public Function Sql(q As String) As String
        Return Harness.Server.RunQuery(q)
    End Function

    Public Function Rows(Of T)(q As String) As List(Of T)
        Return JsonConvert.DeserializeObject(Of List(Of T))(Sql(q))
    End Function

    ''' <summary>
    ''' A name no other test uses.
    ''' </summary>
    Public Function Unique(prefix As String) As String
        Return prefix & Guid.NewGuid.ToString("N").Substring(0, 8)
    End Function

    ''' <summary>
    ''' Clicks a grid cell as a user does.
    ''' </summary>
    Public Sub ClickCell(dgv As DataGridView, col As Integer, row As Integer)
        Dim m = GetType(DataGridView).GetMethod("OnCellClick", BindingFlags.NonPublic Or BindingFlags.Instance)
        m.Invoke(dgv, {New DataGridViewCellEventArgs(col, row)})
    End Sub

    ''' <summary>
    ''' Selects the first bound item of a list or combo box that matches.
    ''' </summary>
    Public Sub Pick(Of T)(ctrl As ListControl, match As Func(Of T, Boolean))
        Dim items = CType(ctrl.DataSource, IList).Cast(Of T)().ToList()
        Dim index = items.FindIndex(Function(x) match(x))
        Assert.GreaterOrEqual(index, 0, "no such item in " & ctrl.Name)
        ctrl.SelectedIndex = index
    End Sub

    ''' <summary>
    ''' Reloads the shared lists the way the main window loads them at its start.
    ''' </summary>
    Public Sub ReloadLists()
        Forms.FrmBasic.GetType().GetMethod("getalllists", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(Forms.FrmBasic, Nothing)
    End Sub

    ''' <summary>
    ''' An answer that works a dialog form of the program from the dialog's own message loop, so
    ''' that the message boxes it shows are answered too.
    ''' </summary>
    Public Function Work(Of T As Form)(act As Action(Of T)) As Action(Of Form)
        Return Sub(frm) frm.BeginInvoke(New MethodInvoker(Sub()
                                                              Try
                                                                  act(CType(frm, T))
                                                              Catch ex As Exception
                                                                  Console.WriteLine(ex)
                                                                  frm.Close()
                                                              End Try
                                                          End Sub))
    End Function

    ''' <summary>
    ''' The rows of the report window the report library opened last, closing it; and the CSV file
    ''' the program wrote for it next to itself.
    ''' </summary>
    Public Function ReportRows() As List(Of String())
        Dim win = Application.OpenForms.Cast(Of Form)().Last(Function(w) w.Name = "ReportWindow")
        Dim grid = CType(win.Controls("grid"), DataGridView)
        Dim result = grid.Rows.Cast(Of DataGridViewRow)().Select(Function(r) r.Cells.Cast(Of DataGridViewCell)().Select(Function(c) CStr(c.Value)).ToArray()).ToList()
        win.Close()
        Return result
    End Function

    Public Function ProgramFile(name As String) As String
        Return Path.Combine(Missions.My.MyProject.Application.Info.DirectoryPath, name)
    End Function

    ''' <summary>
    ''' The texts of one column of a grid.
    ''' </summary>
    Public Function Column(dgv As DataGridView, col As Integer) As List(Of String)
        Return dgv.Rows.Cast(Of DataGridViewRow)().Select(Function(r) CStr(r.Cells(col).Value)).ToList()
    End Function

    ''' <summary>
    ''' Logs in as the first user, the way the program starts.
    ''' </summary>
    Public Sub Login()
        If Forms.FrmBasic.Visible Then Return
        Dim login = Forms.FrmLogin
        login.Show()
        Pump()
        login.txname.Text = "admin"
        login.txpass.Text = "admin"
        login.Button8.PerformClick()
        Pump()
    End Sub
End Module
