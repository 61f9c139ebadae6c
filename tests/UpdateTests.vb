Imports System.Net
Imports App = CoreGUI_V1._2._4_Enterprise_B123702_Backport

''' <summary>
''' Serves an update channel laid out as the real one, its version files ending with a line break,
''' through the update server stand-in on a free port of 127.0.0.1, and sends the program's
''' downloads there as http_proxy does.
''' </summary>
Public Class UpdateChannel
    Implements IDisposable

    ''' <summary>
    ''' The server is started with "site" as its root, so a URL path of /instadl/... maps to a file
    ''' under this folder.
    ''' </summary>
    Public ReadOnly Folder As String = Path.GetFullPath("site/instadl/ai/cgui/infdev/1.2.4-enterprise-backport")
    ReadOnly server As Process

    Public Sub New()
        ' Layout: latest.txt names the architecture, that architecture's latest.txt names the
        ' build, and the build's folder holds the download. Each version file ends in CRLF, which
        ' the program must keep or trim correctly to build the next URL.
        Directory.CreateDirectory(Path.Combine(Folder, "x86/B123703"))
        Directory.CreateDirectory(Path.Combine(Folder, "cguiupd32nt/latest"))
        File.WriteAllText(Path.Combine(Folder, "latest.txt"), "x86" & vbCrLf)
        File.WriteAllText(Path.Combine(Folder, "x86/latest.txt"), "B123703" & vbCrLf)
        File.WriteAllText(Path.Combine(Folder, "x86/B123703/CoreGUI.exe"), "build B123703")
        File.Copy("cguiupd32nt.exe", Path.Combine(Folder, "cguiupd32nt/latest/cguiupd32nt.exe"), True)
        ' Binding to port 0 lets the system pick a free port. The listener is stopped at once so
        ' the server process can bind that port.
        Dim free As New Sockets.TcpListener(IPAddress.Loopback, 0)
        free.Start()
        Dim port = CType(free.LocalEndpoint, IPEndPoint).Port
        free.Stop()
        ' The server is run under mono with its output redirected and read asynchronously, so its
        ' per-request lines never fill the pipe and stall it.
        server = Process.Start(New ProcessStartInfo("mono", "UpdateServer.exe site " & port) With {.UseShellExecute = False, .RedirectStandardOutput = True})
        server.BeginOutputReadLine()
        ' Pumps until a TCP connect succeeds, for up to five seconds, so no test requests a file
        ' before the server listens.
        WaitFor(Function()
                    Try
                        Using c As New Sockets.TcpClient("127.0.0.1", port)
                        End Using
                        Return True
                    Catch ex As Sockets.SocketException
                        Return False
                    End Try
                End Function)
        ' Every WebRequest now goes through the local server as its proxy. The request line then
        ' carries the full URL, and the server uses only its path.
        WebRequest.DefaultWebProxy = New WebProxy("http://127.0.0.1:" & port)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' The server loops forever, so it is killed once all tests in the class are done.
        server.Kill()
        server.WaitForExit()
    End Sub
End Class

''' <summary>Check for Updates and GetUpdates, against the update server stand-in.</summary>
Public Class UpdateTests
    Implements IDisposable, IClassFixture(Of UpdateChannel)

    ''' <summary>
    ''' Cached and Update differ only in letter case. On a case-sensitive file system they are two
    ''' separate files: the test plants one, and the downloaded build is expected in the other.
    ''' </summary>
    Const Downloads As String = "c:\cgui\programs\onlineupdates\"
    Const Cached As String = "C:\CGUI\programs\OnlineUpdates\PotUpd.exe"
    Const Update As String = "C:\cgui\programs\onlineupdates\potupd.exe"
    ReadOnly channel As UpdateChannel
    ReadOnly settings As New App.CoreSettings()

    ''' <summary>
    ''' xUnit makes a new instance for each test, while the channel is shared across the class. Each
    ''' test therefore starts with the downloads cleared, the module missing, and a fresh settings
    ''' window.
    ''' </summary>
    Public Sub New(ByVal channel As UpdateChannel)
        Me.channel = channel
        For Each name In {UpdaterModule, Downloads & "larch.txt", Downloads & "lbld.txt", Cached, Update}
            File.Delete(name)
        Next
        settings.Show()
        Pump()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        CloseAll()
    End Sub

    Private Sub CheckForUpdates(ByVal ParamArray answers() As Action(Of Form))
        ' The answers are queued before the click because the type dialog and message boxes block
        ' it.
        Answer(answers)
        settings.TabControl1.SelectedTab = settings.TabPageUpdates
        settings.Button15.PerformClick()
    End Sub

    ''' <summary>Mono looks for the updater that GetUpdates starts under /CGUI, then runs that name in the working folder.</summary>
    Private Shared Sub LinkUpdater()
        ' Symlinks the downloaded module under both spellings, so starting the updater finds a
        ' real program either way.
        Dim downloaded = Path.GetFullPath(UpdaterModule)
        Directory.CreateDirectory("/CGUI/programs/OnlineUpdates")
        Process.Start("ln", "-sf """ & downloaded & """ /CGUI/programs/OnlineUpdates/cguiupd32nt.exe").WaitForExit()
        Process.Start("ln", "-sf """ & downloaded & """ ""C:\CGUI\programs\OnlineUpdates\cguiupd32nt.exe""").WaitForExit()
    End Sub

    <Fact>
    Public Sub CheckForUpdatesInstallsTheModuleThenDownloadsCoreGuiAndStartsTheUpdater()
        ' On the first run the module is missing, so OK takes the forced updater choice. The
        ' install must delete the planted cached file, report the mandatory update, and save a
        ' byte-identical copy of the served module.
        File.WriteAllText(Cached, "old update")
        Dim message = ""
        CheckForUpdates(Sub(choice) Press(choice, "OK"),
                        Sub(box)
                            message = MessageOf(box)
                            Press(box, "OK")
                        End Sub)
        Assert.False(File.Exists(Cached))
        Assert.Equal("Mandatory update for CoreGUI Updater completed! You may now check CoreGUI for updates.", message)
        Assert.Equal(File.ReadAllBytes(Path.Combine(channel.Folder, "cguiupd32nt/latest/cguiupd32nt.exe")), File.ReadAllBytes(UpdaterModule))

        LinkUpdater()
        ' The module now exists, so OK takes the default "CoreGUI" choice. Yes applies the update
        ' at once: the build lands in Update and the updater starts, with no crash.
        CheckForUpdates(Sub(choice) Press(choice, "OK"), Sub(box) Press(box, "Yes"))
        Assert.Equal("build B123703", File.ReadAllText(Update))
        Assert.Contains("The standalone updater application has started, please continue there.", settings.TextBox2.Text)
        Assert.Empty(Opened(Of App.appcrash)())
    End Sub

    <Fact>
    Public Sub CoreGuiUpdateReadsArchAndBuildAndCanWaitForLater()
        Dim message = ""
        ' The No answer registers a second answer from inside the first, for the box that follows.
        ' GetUpdates is called directly, skipping the type dialog. The version files must be saved
        ' as served, CRLF included.
        Answer(Sub(box)
                   message = MessageOf(box)
                   Press(box, "No")
                   Answer(Sub(later) Press(later, "OK"))
               End Sub)
        settings.GetUpdates("CoreGUI")
        Assert.Equal("x86" & vbCrLf, File.ReadAllText(Downloads & "larch.txt"))
        Assert.Equal("B123703" & vbCrLf, File.ReadAllText(Downloads & "lbld.txt"))
        Assert.Equal("build B123703", File.ReadAllText(Update))
        Assert.Equal("An update for CoreGUI has been downloaded. Do you want to apply it now?", message)
        Assert.Contains("Detected latest build as B123703", settings.TextBox2.Text)
    End Sub

    <Fact>
    Public Sub CancelAndAnUnknownPackageDownloadNothing()
        ' Cancelling the type dialog must leave the progress bar at 0. An unknown package name
        ' logs a message and downloads nothing.
        CheckForUpdates(Sub(choice) Press(choice, "Cancel"))
        Assert.Contains("The update request was cancelled.", settings.TextBox2.Text)
        Assert.Equal(0, settings.ProgressBar1.Value)
        settings.GetUpdates("bogus")
        Assert.Contains("no update information can be collected for the request package 'bogus'", settings.TextBox2.Text)
        Assert.False(File.Exists(UpdaterModule))
        Assert.Empty(Opened(Of App.appcrash)())
    End Sub

    <Fact>
    Public Sub AFailedDownloadOpensTheCrashWindow()
        Dim served = Path.Combine(channel.Folder, "cguiupd32nt/latest/cguiupd32nt.exe")
        ' Moving the served file aside makes the server answer 404. Finally puts it back even if
        ' GetUpdates throws, because later tests share the channel.
        File.Move(served, served & ".away")
        Try
            settings.GetUpdates("cguiupd32nt")
        Finally
            File.Move(served & ".away", served)
        End Try
        ' The failed download must open one crash window tagged "GetUpdates" whose log holds the
        ' 404 error text.
        Dim crash = Assert.Single(Opened(Of App.appcrash)())
        Assert.Equal("GetUpdates", crash.Tag)
        Assert.Contains("(404) Not Found", crash.TextBox1.Text)
    End Sub
End Class
