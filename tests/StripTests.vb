Imports System.Drawing
Imports System.Reflection
Imports App = CoreGUI_V1._2._4_Enterprise_B123702_Backport

''' <summary>The strip: its start, the clock, the Apps menu and each item it opens or starts.</summary>
Public Class StripTests
    Implements IDisposable

    ''' <summary>
    ''' Closes the strip and every window it opened, stops any answer timers and restores PATH.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        CloseAll()
    End Sub

    <Fact>
    Public Sub StartLaysTheStripAlongTheBottomAndOpensLogAndNotification()
        ' The strip is expected to be 40 pixels tall and flush with the bottom, so on a 1080-high
        ' screen its top sits at 1040. It must also be full width, borderless and topmost.
        Dim strip = StartStrip()
        Dim screen = System.Windows.Forms.Screen.PrimaryScreen.Bounds
        Assert.Equal(New Point(0, screen.Height - 40), strip.Location)
        Assert.Equal(screen.Width, strip.Width)
        Assert.Equal(FormBorderStyle.None, strip.FormBorderStyle)
        Assert.True(strip.TopMost)
        Assert.True(strip.logger.Visible)
        ' Starting the strip must also show the log window and a single "Load Complete."
        ' notification.
        Assert.Contains("[F1] Loading now...", strip.logger.TextBox1.Text)
        Dim note = Assert.Single(Opened(Of App.notificationbox)())
        Assert.Equal("CoreGUI", note.Label1.Text)
        Assert.Equal("Load Complete.", note.Label2.Text)
        Assert.True(strip.clocktimer.Enabled)
    End Sub

    <Fact>
    Public Sub ClockShowsTheCurrentDateAndTime()
        Dim strip = StartStrip()
        ' Pumps for over a second so the clock timer has ticked at least once. The label must then
        ' parse as a date within the last three seconds.
        Pump(1300)
        Assert.InRange(CDate(strip.Label1.Text), Date.Now.AddSeconds(-3), Date.Now)
    End Sub

    <Fact>
    Public Sub AppsButtonAndRightClickOpenTheAppsMenu()
        Dim strip = StartStrip()
        Dim shown = 0
        ' Popup runs the menu's own modal loop, which blocks the test until the menu closes. This
        ' handler counts the popup and schedules the menu to hide.
        AddHandler strip.ContextMenu1.Popup,
            Sub()
                shown += 1
                ' The menu's own loop runs no timers; an invoke from another thread closes it.
                Threading.ThreadPool.QueueUserWorkItem(
                    Sub()
                        Threading.Thread.Sleep(200)
                        ' Hides the menu through Menu's private Wnd field. BeginInvoke from a pool
                        ' thread is used because timers do not tick inside the menu's loop.
                        strip.BeginInvoke(Sub() CType(GetType(Menu).GetField("Wnd", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(strip.ContextMenu1), Control).Hide())
                    End Sub)
            End Sub
        ' Raises the toolbar's button-click event for ToolBarButton1 as a click would. Exactly one
        ' popup must result, and the toolbar's ContextMenu must be the same menu, which a
        ' right-click would also open.
        Raise(strip.ToolBar1, "OnButtonClick", New ToolBarButtonClickEventArgs(strip.ToolBarButton1))
        Assert.Equal(1, shown)
        Assert.Same(strip.ContextMenu1, strip.ToolBar1.ContextMenu)
    End Sub

    <Fact>
    Public Sub ExitEndsTheProgram()
        Dim strip = StartStrip()
        ' The exit item is clicked from a timer inside Application.Run, because exiting ends that
        ' message loop. The guard closes the strip after five seconds and sets the flag, so a
        ' failed exit fails the test instead of hanging it.
        Dim t As New Timer With {.Interval = 200}
        AddHandler t.Tick, Sub()
                               t.Stop()
                               strip.MenuItem23.PerformClick()
                           End Sub
        Dim stillRunning = False
        Dim guard As New Timer With {.Interval = 5000}
        AddHandler guard.Tick, Sub()
                                   stillRunning = True
                                   strip.Close()
                               End Sub
        t.Start()
        guard.Start()
        Application.Run(strip)
        guard.Dispose()
        Assert.False(stillRunning)
        Assert.True(strip.IsDisposed)
        ' No form may stay open, so exit must close every window, not only the strip.
        Assert.Empty(Application.OpenForms)
    End Sub

    <Fact>
    Public Sub ServerManagerShowsMachineOsProcessesResolutionAndEngineState()
        Dim strip = StartStrip()
        ' The Processes pattern requires a count starting with a nonzero digit. The engine state
        ' is expected to read "Stopped".
        strip.MenuItem1.PerformClick()
        Dim manager = Assert.Single(Opened(Of App.ServerManager)())
        Dim shown = manager.TextBox1.Text
        Assert.True(manager.TextBox1.ReadOnly)
        Assert.Contains(Environment.MachineName, shown)
        Assert.Contains(Environment.OSVersion.ToString, shown)
        Assert.Matches("Processes\s*: [1-9]", shown)
        Assert.Contains(": " & System.Windows.Forms.Screen.PrimaryScreen.Bounds.Width & "x", shown)
        Assert.Contains(": Stopped", shown)
    End Sub

    <Fact>
    Public Sub ServerConfigurationStartsSconfigAndIgnoresAFailure()
        Dim strip = StartStrip()
        ' The first click comes before any probe is on PATH, so SCONFIG cannot start, and no crash
        ' window may appear. After the probe is added, a click logs "SCONFIG " with no arguments.
        strip.MenuItem3.PerformClick()
        Pump()
        Assert.Empty(Opened(Of App.appcrash)())
        Dim log = Probe("SCONFIG")
        strip.MenuItem3.PerformClick()
        Assert.Equal({"SCONFIG "}, Started(log, 1))
    End Sub

    <Fact>
    Public Sub MapNetworkDriveRunsNetUse()
        Dim strip = StartStrip()
        Dim log = Probe("net")
        strip.MenuItem5.PerformClick()
        Dim map = Assert.Single(Opened(Of App.MapNetworkDriveForm)())
        ' Only the path is typed, so the "Z:" in the expected command comes from the form's own
        ' default drive text.
        map.TextBox2.Text = "//fileserver/share"
        map.Button1.PerformClick()
        Assert.Equal({"net use Z: //fileserver/share"}, Started(log, 1))
        Assert.True(map.IsDisposed)
    End Sub

    <Fact>
    Public Sub MapNetworkDriveRefusesAnEmptyPath()
        Dim strip = StartStrip()
        Dim log = Probe("net")
        strip.MenuItem5.PerformClick()
        Dim map = Opened(Of App.MapNetworkDriveForm)().Single()
        ' AnswerOk is registered before the click because MsgBox blocks. With an empty path the
        ' form stays open and net never starts. Pump allows time for a start, and the probe log
        ' file must still not exist.
        Dim message = AnswerOk()
        map.Button1.PerformClick()
        Assert.Equal(App.errorSTRs.dirNotExist, message())
        Assert.False(map.IsDisposed)
        Pump()
        Assert.False(File.Exists(log))
    End Sub

    <Fact>
    Public Sub CoreGuiSettingsOpensCoreSettings()
        Dim strip = StartStrip()
        strip.MenuItem27.PerformClick()
        Assert.Single(Opened(Of App.CoreSettings)())
    End Sub

    <Fact>
    Public Sub RunAndTheBlankTerminalItemStartTheProgramTypedWithItsArguments()
        Dim strip = StartStrip()
        Dim log = Probe("probe")
        ' Both items open the same Run form. Each start appends one line, so the two runs must
        ' give two identical lines.
        For Each item In {strip.MenuItem26, strip.MenuItem15}
            item.PerformClick()
            Dim run = Opened(Of App.RunProgramForm)().Single()
            run.TextBox1.Text = "probe"
            run.TextBox2.Text = "one two"
            run.Button1.PerformClick()
            Assert.True(run.IsDisposed)
        Next
        Assert.Equal({"probe one two", "probe one two"}, Started(log, 2))
    End Sub

    <Fact>
    Public Sub RunReportsAProgramThatCannotStart()
        Dim strip = StartStrip()
        strip.MenuItem26.PerformClick()
        Dim run = Opened(Of App.RunProgramForm)().Single()
        run.TextBox1.Text = "no-such-program"
        Dim message = AnswerOk()
        run.Button1.PerformClick()
        Assert.Equal(App.errorSTRs.fileNotExist, message())
    End Sub

    <Fact>
    Public Sub TerminalItemsStartCommandComAndCmdAndReportAFailure()
        Dim strip = StartStrip()
        ' MenuItem31 starts CMD.exe. Before any probe exists it cannot start, so one crash window
        ' tagged "F1/StartProc" carries the not-found message.
        strip.MenuItem31.PerformClick()
        Dim crash = Assert.Single(Opened(Of App.appcrash)())
        Assert.Equal("F1/StartProc", crash.Tag)
        Assert.Contains("Unable to start the requested application: " & App.errorSTRs.fileNotExist, crash.TextBox1.Text)
        ' With probes on PATH, MenuItem30 starts COMMAND.COM and MenuItem31 starts CMD.exe, both
        ' with no arguments. The crash count stays at one, so a successful start opens no crash
        ' window.
        Dim log = Probe("COMMAND.COM", "CMD.exe")
        strip.MenuItem30.PerformClick()
        Started(log, 1)
        strip.MenuItem31.PerformClick()
        Assert.Equal({"COMMAND.COM ", "CMD.exe "}, Started(log, 2))
        Assert.Single(Opened(Of App.appcrash)())
    End Sub
End Class
