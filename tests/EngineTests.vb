Imports System.Drawing
Imports App = CoreGUI_V1._2._4_Enterprise_B123702_Backport

''' <summary>The update type dialog, and the ICEngine parts that the windows rest on.</summary>
Public Class EngineTests
    Implements IDisposable

    ''' <summary>
    ''' Deleting the module file matters here because the update type dialog decides its choices by
    ''' whether that file exists.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        CloseAll()
        File.Delete(UpdaterModule)
    End Sub

    ''' <summary>Shows the update type dialog, lets answer work it, and returns its choice.</summary>
    Private Shared Function ChooseUpdateType(ByVal answer As Action(Of App.selupdtype)) As Object
        ' The answer is registered before ShowDialog, which blocks until the answer clicks a
        ' button. The dialog's Tag then holds the choice as a string.
        Dim dialog As New App.selupdtype()
        UI.Answer(Sub(f) answer(CType(f, App.selupdtype)))
        dialog.ShowDialog()
        Return dialog.Tag
    End Function

    <Fact>
    Public Sub UpdateTypeForcesTheModuleWhileItIsMissing()
        Dim coreGuiEnabled = True
        ' With no module file, the dialog is expected to disable RadioButton1, so OK returns
        ' "cguiupd32nt". The Enabled flag is read inside the handler while the dialog is still
        ' open.
        Assert.Equal("cguiupd32nt", ChooseUpdateType(Sub(d)
                                                         coreGuiEnabled = d.RadioButton1.Enabled
                                                         d.Button1.PerformClick()
                                                     End Sub))
        Assert.False(coreGuiEnabled)
    End Sub

    <Fact>
    Public Sub UpdateTypeReturnsTheCheckedChoiceOrCancelled()
        ' Once the module file exists, OK with the default selection gives "CoreGUI", checking
        ' RadioButton2 gives "cguiupd32nt", and Button2 gives "Cancelled".
        File.WriteAllText(UpdaterModule, "module")
        Assert.Equal("CoreGUI", ChooseUpdateType(Sub(d) d.Button1.PerformClick()))
        Assert.Equal("cguiupd32nt", ChooseUpdateType(Sub(d)
                                                         d.RadioButton2.Checked = True
                                                         d.Button1.PerformClick()
                                                     End Sub))
        Assert.Equal("Cancelled", ChooseUpdateType(Sub(d) d.Button2.PerformClick()))
    End Sub

    <Fact>
    Public Sub SystemSpecGivesTheResolutionOrSaysWhyNot()
        Dim bounds = System.Windows.Forms.Screen.PrimaryScreen.Bounds
        ' "ScreenRes" and GetScreenResolution both give width x height, such as "1920x1080".
        ' "MemoryFree" gives a could-not-read message, and an unknown name such as "Battery" gives
        ' a different one.
        Assert.Equal(bounds.Width & "x" & bounds.Height, App.ICEngine.GetSystemSpec("ScreenRes"))
        Assert.Equal(bounds.Width & "x" & bounds.Height, App.ICEngine.GetScreenResolution())
        Assert.Equal("Unable to get information.", App.ICEngine.GetSystemSpec("MemoryFree"))
        Assert.Equal("Invalid part requested.", App.ICEngine.GetSystemSpec("Battery"))
    End Sub

    <Fact>
    Public Sub StartProcPassesArgumentsOnlyWhenThereAreSome()
        ' The probe echoes its name, a space, then its arguments. An empty string and Nothing both
        ' log "probe ", so no stray argument is passed. Each Started call waits for its line
        ' before the next start, which keeps the lines in order.
        Dim log = Probe("probe")
        Assert.True(App.ICEngine.startProc("probe", "a b"))
        Started(log, 1)
        Assert.True(App.ICEngine.startProc("probe", ""))
        Started(log, 2)
        Assert.True(App.ICEngine.startProc("probe", Nothing))
        Assert.Equal({"probe a b", "probe ", "probe "}, Started(log, 3))
        ' A program not on PATH makes startProc return False, with or without arguments.
        Assert.False(App.ICEngine.startProc("no-such-program", Nothing))
        Assert.False(App.ICEngine.startProc("no-such-program", "a"))
    End Sub

    <Fact>
    Public Sub FilesAreFoundAndDeletedAndAMissingOneStillDeletes()
        ' Deleting a file that is already gone must still return True and open no crash window.
        Const name As String = "c:\cgui\engine-test.txt"
        File.WriteAllText(name, "x")
        Assert.True(App.ICEngine.DoesFileExist(name))
        Assert.True(App.ICEngine.DeleteFile(name))
        Assert.False(App.ICEngine.DoesFileExist(name))
        Assert.True(App.ICEngine.DeleteFile(name))
        Assert.Empty(Opened(Of App.appcrash)())
    End Sub

    <Fact>
    Public Sub CreateDirectoryMakesParentsOrOpensTheCrashWindow()
        ' Only "engine-test" exists beforehand, so passing True must create both "a" and "b"
        ' beneath it.
        Dim nested = Path.Combine("engine-test", "a", "b")
        Directory.CreateDirectory("engine-test")
        Assert.True(App.ICEngine.CreateDirectory(nested, True))
        Assert.True(Directory.Exists(nested))
        File.WriteAllText(Path.Combine("engine-test", "file"), "x")
        ' A regular file in the middle of the path makes creation fail. The result is expected to
        ' be Nothing rather than False, with exactly one crash window tagged "ICEngine I/O
        ' Operation".
        Assert.Null(App.ICEngine.CreateDirectory(Path.Combine("engine-test", "file", "c"), True))
        Dim crash = Assert.Single(Opened(Of App.appcrash)())
        Assert.Equal("ICEngine I/O Operation", crash.Tag)
        Directory.Delete("engine-test", True)
    End Sub

    <Fact>
    Public Sub CrashWindowAndNotificationShowWhatTheyAreGiven()
        ' appcrashed puts the part name in the heading and places the log under a fixed first
        ' line.
        App.ICEngine.appcrashed("Part", "what went wrong")
        Dim crash = Assert.Single(Opened(Of App.appcrash)())
        Assert.Equal("Part has crashed.", crash.Label1.Text)
        Assert.Equal({"The following crash log was recorded:", "what went wrong"}, crash.TextBox1.Lines)
        crash.Button1.PerformClick()
        Assert.True(crash.IsDisposed)

        ' Assert.Same checks that the notification keeps the very bitmap it was given, not a copy.
        Dim icon As New Bitmap(16, 16)
        Assert.True(App.ICEngine.showNotifcation(icon, "Header", "Message"))
        Dim note = Assert.Single(Opened(Of App.notificationbox)())
        Assert.Equal({"Header", "Message"}, {note.Label1.Text, note.Label2.Text})
        Assert.Same(icon, note.PictureBox1.Image)
    End Sub

    <Fact>
    Public Sub ProcessesCountIsTheNumberRunning()
        ' Processes can start or end between the two reads, so the count only has to fall within
        ' five of the test's own count.
        Assert.InRange(CInt(App.ICEngine.GetProcessesCount()), Process.GetProcesses().Length - 5, Process.GetProcesses().Length + 5)
    End Sub
End Class
