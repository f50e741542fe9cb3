Imports System.IO
Imports System.Net
Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs the stand-in server as the tests' HTTP proxy, works in the program's folder, pumps the
''' window messages while waiting, and answers the modal windows that an action opens.
''' </summary>
Public Module Harness
    Public ReadOnly Folder As String = AppDomain.CurrentDomain.BaseDirectory
    Public ReadOnly SetLogFile As String = Path.Combine(Folder, "setlog.log")
    Private server As Process
    Private defaults As New Dictionary(Of FieldInfo, Object)

    ''' <summary>Each test begins with the default settings, no saved files and the server up.</summary>
    Public Sub Start()
        For Each field As FieldInfo In GetType(frmMain).Assembly.GetType("CalvaZa.mdlConstant").GetFields()
            If defaults.ContainsKey(field) Then field.SetValue(Nothing, defaults(field)) Else defaults(field) = field.GetValue(Nothing)
        Next
        Environment.CurrentDirectory = Folder
        Environment.SetEnvironmentVariable("Temp", Path.Combine(Folder, "temp"))
        For Each file As String In New String() {"Option.xml", "ZensaZoMiniStock.xml", "StockAlert.xml", "Reg.xml"}
            IO.File.Delete(Path.Combine(Folder, file))
        Next
        If server IsNot Nothing Then Exit Sub
        Dim probe As New Sockets.TcpListener(IPAddress.Loopback, 0)
        probe.Start()
        Dim port As Integer = CType(probe.LocalEndpoint, IPEndPoint).Port
        probe.Stop()
        server = Process.Start(New ProcessStartInfo("mono", String.Format("StubServer.exe {0} stubdata/quotes.txt stubdata ""{1}"" {2}", port, SetLogFile, Process.GetCurrentProcess().Id)) With {.UseShellExecute = False, .RedirectStandardOutput = True})
        server.StandardOutput.ReadLine()
        WebRequest.DefaultWebProxy = New WebProxy("http://127.0.0.1:" & port)
    End Sub

    ''' <summary>Pumps messages until the condition holds, for at most ten seconds or as given.</summary>
    Public Function WaitFor(ByVal condition As Func(Of Boolean), Optional ByVal seconds As Integer = 10) As Boolean
        Dim until As Date = Now.AddSeconds(seconds)
        Do Until condition()
            If Now > until Then Return False
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        Loop
        Return True
    End Function

    ''' <summary>Clicks the first link of the label.</summary>
    Public Sub ClickLink(ByVal link As LinkLabel)
        GetType(LinkLabel).GetMethod("OnLinkClicked", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(link, {New LinkLabelLinkClickedEventArgs(link.Links(0))})
    End Sub

    ''' <summary>Waits for stubs/xdg-open, the system browser, to record the URL.</summary>
    Public Function BrowserOpened(ByVal url As String) As Boolean
        Dim log As String = Environment.GetEnvironmentVariable("XDG_OPEN_LOG")
        Return WaitFor(Function() File.Exists(log) AndAlso File.ReadAllLines(log).Contains(url))
    End Function

    Public Function OpenForm(Of T As Form)() As T
        For Each form As Form In Application.OpenForms
            If TypeOf form Is T Then Return form
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' While the action runs, each modal window that opens is handed to answer (its text for a
    ''' message box) and closed; returns what the message boxes said.
    ''' </summary>
    Public Function Answering(ByVal action As Action, Optional ByVal answer As Action(Of Form) = Nothing) As String
        Dim said As String = ""
        Dim timer As New Timer With {.Interval = 200}
        AddHandler timer.Tick, Sub()
                                   For Each form As Form In Application.OpenForms
                                       If Not form.Modal Then Continue For
                                       If form.GetType().Name = "MessageBoxForm" Then
                                           For Each field As FieldInfo In form.GetType().GetFields(BindingFlags.NonPublic Or BindingFlags.Instance)
                                               If field.FieldType Is GetType(String) Then said &= field.GetValue(form) & vbLf
                                           Next
                                       ElseIf answer IsNot Nothing Then
                                           answer(form)
                                       End If
                                       form.Close()
                                       Exit For
                                   Next
                               End Sub
        timer.Start()
        Try
            action()
        Finally
            timer.Dispose()
        End Try
        Return said
    End Function
End Module
