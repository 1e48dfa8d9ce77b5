Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Text
Imports Navigator.Core.Common
Imports Navigator.Core.Common.Session_Management
Imports Xunit

''' <summary>Test classes that call the DMS server share one stand-in, one at a time.</summary>
<CollectionDefinition("DmsServer", DisableParallelization:=True)>
Public Class DmsServerCollection
    Implements ICollectionFixture(Of DmsServerFixture)
End Class

''' <summary>
''' The DMS server stand-in (bin/DmsServer.exe) on a free 127.0.0.1 port with an empty temporary
''' data folder, the client's setting DmsServerAddress (DorleVo) pointed at it, and the session as
''' a granted login leaves it (secure legacy session, user with staff, branch and session id).
''' </summary>
Public Class DmsServerFixture
    Implements IDisposable

    Public ReadOnly Address As String
    Public ReadOnly DataFolder As String = Path.Combine(Path.GetTempPath(), "dmsserver-" & Guid.NewGuid().ToString("N"))
    Private ReadOnly _server As Process

    Public Sub New()
        ' The client blocks pool threads on its own async calls, and the logger of each data object
        ' keeps one for good; a pool that Mono grows slowly would hold their replies back for many
        ' seconds, so the test host starts with enough threads. Mono's pool allows 100 threads a
        ' core, which those loggers fill on a machine of one or two cores and every reply then waits
        ' for good, so the maximum is raised too.
        Dim workers, ports As Integer
        Threading.ThreadPool.GetMaxThreads(workers, ports)
        Threading.ThreadPool.SetMaxThreads(Math.Max(1000, workers), Math.Max(1000, ports))
        Threading.ThreadPool.SetMinThreads(256, 256)
        ' Mono's list view can leave the window of its item area behind when it is disposed, and X
        ' then hands that window mouse and cursor messages, whose handler throws ObjectDisposedException.
        ' A test host (not interactive) answers an exception in the message loop with Application.Exit,
        ' which closes the dialogs of the test that runs: such messages are dropped, and any other
        ' exception is answered as Mono answers it.
        AddHandler System.Windows.Forms.Application.ThreadException,
            Sub(sender, e)
                If TypeOf e.Exception Is ObjectDisposedException AndAlso e.Exception.StackTrace.Contains("ListView+ItemControl") Then Return
                Console.WriteLine(e.Exception)
                System.Windows.Forms.Application.Exit()
            End Sub
        Dim port = FreePort()
        Dim exe = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "DmsServer.exe")
        _server = Process.Start(New ProcessStartInfo("mono", $"""{exe}"" {port} ""{DataFolder}""") With {.UseShellExecute = False, .RedirectStandardOutput = True})
        Do
            Dim line = _server.StandardOutput.ReadLine()
            If line Is Nothing Then Throw New InvalidOperationException("DmsServer did not start")
            If line.StartsWith("DmsServer listening") Then Exit Do
        Loop
        Task.Run(Sub() _server.StandardOutput.ReadToEnd())
        Address = $"http://127.0.0.1:{port}/"
        ServerAddress = Address
        NavigatorSessionManager.LegacyHandShake(New ConnectionSettings With {.DmsServerName = "127.0.0.1", .IsSecure = True, .WebserverQty = 3, .SelectedWebServer = 1})
        NavigatorSessionManager.Login(NavigatorSessionManager.GetCurrentSession().Settings)
        Extensions.Global.DmsUser = New Extensions.User With {.StaffNo = "7", .BranchNo = "1", .CompanyNo = "01", .GlobalSessionId = "session-7", .LoggedIn = True}
    End Sub

    Public Shared Function FreePort() As Integer
        Dim probe As New TcpListener(IPAddress.Loopback, 0)
        probe.Start()
        FreePort = CType(probe.LocalEndpoint, IPEndPoint).Port
        probe.Stop()
    End Function

    ''' <summary>The client's DMS server address (DorleVo My.Settings.DmsServerAddress).</summary>
    Public Shared Property ServerAddress As String
        Get
            Return CStr(Settings()("DmsServerAddress"))
        End Get
        Set(value As String)
            Settings()("DmsServerAddress") = value
        End Set
    End Property

    Private Shared Function Settings() As System.Configuration.ApplicationSettingsBase
        Return CType(Type.GetType("DorleVo.My.MySettings, DorleVo").GetProperty("Default").GetValue(Nothing), System.Configuration.ApplicationSettingsBase)
    End Function

    ''' <summary>
    ''' Until disposed, the client talks to a listener that answers the server programs named in
    ''' replies itself (a reply in the client's marks þ ý ü) and hands every other call on to the
    ''' stand-in. Calls lists each program called there with its data.
    ''' </summary>
    Public Function Answering(replies As IDictionary(Of String, String)) As ProgramAnswers
        Return New ProgramAnswers(Address, Function(prog, data) If(replies.ContainsKey(prog), replies(prog), Nothing))
    End Function

    ''' <summary>As above, answer(program, data) giving the reply, or Nothing to hand the call on.</summary>
    Public Function Answering(answer As Func(Of String, String, String)) As ProgramAnswers
        Return New ProgramAnswers(Address, answer)
    End Function

    Public Class ProgramAnswers
        Implements IDisposable
        Private ReadOnly _calls As New List(Of KeyValuePair(Of String, String))
        Private ReadOnly _listener As New HttpListener
        Private ReadOnly _previous As String = ServerAddress

        Public Sub New(standIn As String, answer As Func(Of String, String, String))
            Dim url = $"http://127.0.0.1:{FreePort()}/"
            _listener.Prefixes.Add(url)
            _listener.Start()
            ' Each call is answered on its own, as the stand-in answers them: the client gives a call 5 s
            ' and then sends it again, so a call that waits behind a slow one must not be held back, and
            ' the reply to a call the client gave up on must not end the listener.
            Task.Run(Sub()
                         While _listener.IsListening
                             Dim ctx As HttpListenerContext
                             Try
                                 ctx = _listener.GetContext()
                             Catch
                                 Return
                             End Try
                             Task.Run(Sub() Reply(ctx, standIn, answer))
                         End While
                     End Sub)
            ServerAddress = url
        End Sub

        Private Sub Reply(ctx As HttpListenerContext, standIn As String, answer As Func(Of String, String, String))
            Try
                Dim body = New BinaryReader(ctx.Request.InputStream).ReadBytes(CInt(ctx.Request.ContentLength64))
                Dim reply As Byte() = Nothing
                If ctx.Request.Url.AbsolutePath.EndsWith("/CallProg") Then
                    Dim fields = Encoding.UTF8.GetString(body).Split({"~"c}, 4)
                    Dim prog = fields(2).Split(":"c)(0)
                    Dim data = fields(3).Replace(vbCr, "þ").Replace(vbLf, "ý").Replace(vbTab, "ü")
                    SyncLock _calls
                        _calls.Add(New KeyValuePair(Of String, String)(prog, data))
                    End SyncLock
                    Dim text = answer(prog, data)
                    If text IsNot Nothing Then reply = Encoding.UTF8.GetBytes(text.Replace("þ", vbCr).Replace("ý", vbLf).Replace("ü", vbTab))
                End If
                If reply Is Nothing Then
                    Using client As New WebClient
                        reply = client.UploadData(standIn & ctx.Request.Url.AbsolutePath.TrimStart("/"c), body)
                    End Using
                End If
                ctx.Response.OutputStream.Write(reply, 0, reply.Length)
                ctx.Response.Close()
            Catch
                ctx.Response.Abort()
            End Try
        End Sub

        ''' <summary>A copy of the calls so far, safe to read while the client goes on calling.</summary>
        Public ReadOnly Property Calls As List(Of KeyValuePair(Of String, String))
            Get
                SyncLock _calls
                    Return _calls.ToList()
                End SyncLock
            End Get
        End Property

        Public Sub Dispose() Implements IDisposable.Dispose
            ServerAddress = _previous
            _listener.Close()
        End Sub
    End Class

    Public Sub Dispose() Implements IDisposable.Dispose
        ServerAddress = ""
        If Not _server.HasExited Then _server.Kill()
        _server.WaitForExit(5000)
        If Directory.Exists(DataFolder) Then Directory.Delete(DataFolder, True)
    End Sub
End Class
