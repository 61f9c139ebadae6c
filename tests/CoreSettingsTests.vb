Imports System.Net
Imports App = CoreGUI_V1._2._4_Enterprise_B123702_Backport

''' <summary>What CoreSettings does, each from the button or label the user clicks.</summary>
Public Class CoreSettingsTests
    Implements IDisposable

    ''' <summary>
    ''' Runs after each test. It closes every window the test left open and deletes the updater
    ''' module file, so the next test starts with the module missing.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        CloseAll()
        File.Delete(UpdaterModule)
    End Sub

    ''' <summary>
    ''' Pumps once after Show so the Load handler has filled the labels and written to its log
    ''' window before the test reads them.
    ''' </summary>
    Private Function OpenSettings() As App.CoreSettings
        Dim settings As New App.CoreSettings()
        settings.Show()
        Pump()
        Return settings
    End Function

    ''' <summary>Opens the button's tab, as the user does, then clicks it.</summary>
    Private Shared Sub ClickOn(ByVal page As TabPage, ByVal button As Button)
        ' Selects the page first because the button sits on it, and a button on a hidden,
        ' unselected page may not respond to PerformClick.
        CType(page.Parent, TabControl).SelectedTab = page
        button.PerformClick()
    End Sub

    Private Function SettingsLog() As App.OngoingThing
        ' Single fails unless exactly one log window has a heading ending in " for CoreSettings".
        ' This also checks that opening settings made one log of its own.
        Return Opened(Of App.OngoingThing)().Single(Function(f) f.Label1.Text.EndsWith(" for CoreSettings"))
    End Function

    <Fact>
    Public Sub OpenShowsProductVersionBranchLogAndDisplay()
        Dim settings = OpenSettings()
        Assert.Equal("Core-GUI Enterprise v1.2.4-Backport (B123702)", settings.produinfo.Text)
        Assert.Equal("V1.2.4-Backport", settings.branchversion.Text)
        Assert.Equal("Ongoing Thing for CoreSettings", SettingsLog().Label1.Text)
        Assert.Contains("[CoreSettings] Init complete.", SettingsLog().TextBox1.Text)
        ' The display group and resolution label are compared with the primary screen of the
        ' machine running the test, such as "1920x1080" for a 1920 by 1080 screen.
        Dim screen = System.Windows.Forms.Screen.PrimaryScreen
        Assert.Equal(screen.DeviceName, settings.GroupBox5.Text)
        Assert.Equal(screen.Bounds.Width & "x" & screen.Bounds.Height, settings.Label14.Text)
    End Sub

    <Fact>
    Public Sub GetSpecsListsTheMachine()
        Dim settings = OpenSettings()
        ClickOn(settings.TabPageSpecs, settings.Button14)
        Dim specs = settings.TextBox1.Text
        ' Each expected line keeps the label's padding before the colon, so changing a label's
        ' width breaks the match. Only the label of the memory line is checked, not its value.
        For Each line In {"Platform            : " & Environment.OSVersion.Platform.ToString,
                          "Assigned Memory     : ",
                          "OS Version          : " & Environment.OSVersion.ToString,
                          "Hostname            : " & Environment.MachineName,
                          "User Name           : " & Environment.UserName,
                          "Domain              : " & Environment.UserDomainName,
                          "Screen Resolution   : " & App.ICEngine.GetScreenResolution(),
                          "Screen              : " & System.Windows.Forms.Screen.PrimaryScreen.DeviceName,
                          "CoreGUI Location    : " & Environment.CommandLine}
            Assert.Contains(line, specs)
        Next
    End Sub

    <Fact>
    Public Sub TransparencySliderSetsOpacityAndShowsThePercentage()
        Dim settings = OpenSettings()
        ' Setting Value does not raise Scroll, so OnScroll is invoked by hand. A slider value of
        ' 500 must give opacity 0.5, shown as "50%". Opacity is compared to two decimal places
        ' because the form may not return exactly 0.5.
        settings.TrackBar1.Value = 500
        Raise(settings.TrackBar1, "OnScroll", EventArgs.Empty)
        Assert.Equal(0.5, settings.Opacity, 2)
        Assert.Equal("50%", settings.opacstat.Text)
    End Sub

    <Fact>
    Public Sub MainMenuAndDependencyButtonsSwitchTabs()
        Dim settings = OpenSettings()
        ' Button4 and Button10 on the main menu only switch tabs. Button16 on the dependency page
        ' also lands on the Updates page.
        ClickOn(settings.TabPageMainMenu, settings.Button4)
        Assert.Same(settings.TabPageAbout, settings.TabControl1.SelectedTab)
        ClickOn(settings.TabPageMainMenu, settings.Button10)
        Assert.Same(settings.TabPageUpdates, settings.TabControl1.SelectedTab)
        ClickOn(settings.TabPage13, settings.Button16)
        Assert.Same(settings.TabPageUpdates, settings.TabControl1.SelectedTab)
    End Sub

    <Fact>
    Public Sub ManageShowsTheUpdaterModuleAndRemovesIt()
        Dim settings = OpenSettings()
        ' The module file is written first so the manager opens reporting "Installed". Button1
        ' then deletes the file and the label turns to "Not installed".
        File.WriteAllText(UpdaterModule, "module")
        Dim name = "", before = "", after = ""
        ' The handler is queued before the click because the manager opens modally and the click
        ' blocks. The handler reads the labels while the manager is open, and Button2 closes it so
        ' the click can return.
        Answer(Sub(manager)
                   Dim m = CType(manager, App.modmgr)
                   name = m.Label1.Text
                   before = m.Label2.Text
                   m.Button1.PerformClick()
                   after = m.Label2.Text
                   m.Button2.PerformClick()
               End Sub)
        ClickOn(settings.TabPage13, settings.Button17)
        ' The name label shows the Tag that the settings page gave the manager, so this also
        ' checks which module the page passes.
        Assert.Equal("cguiupd32nt", name)
        Assert.Equal("Installed", before)
        Assert.Equal("Not installed", after)
        Assert.False(File.Exists(UpdaterModule))
    End Sub

    <Fact>
    Public Sub AdvancedUpdateSettingsShowsTheUpdateSource()
        Dim settings = OpenSettings()
        ClickOn(settings.TabPageUpdates, settings.Button28)
        ' Assert.Single both fetches the advanced window and fails if the click opened none or
        ' more than one.
        Dim advanced = Assert.Single(Opened(Of App.AdvancedUpdateSettingsForm)())
        Assert.Equal("http://updates.example/instadl/ai/cgui/infdev/1.2.4-enterprise-backport/", advanced.TextBox1.Text)
        Assert.Equal("c:\cgui\programs\onlineupdates\", advanced.TextBox2.Text)
    End Sub

    <Fact>
    Public Sub ProductInformationOpensAboutWithNameAndVersion()
        Dim settings = OpenSettings()
        ' A Label has no PerformClick, so its protected OnClick is raised as a user's click would.
        Raise(settings.Label8, "OnClick", EventArgs.Empty)
        Dim about = Assert.Single(Opened(Of App.AboutForm)())
        Assert.Equal("Core-GUI Enterprise v1.2.4-Backport (B123702)", about.Label1.Text)
        ' The about window's second label must repeat whatever the settings window shows in its
        ' Label1.
        Assert.Equal(settings.Label1.Text, about.Label2.Text)
    End Sub

    <Fact>
    Public Sub ClosingCoreSettingsClosesItsLog()
        Dim settings = OpenSettings()
        ' The log is fetched while settings is still open. Pump lets the close finish, and the log
        ' must then be disposed along with its owner.
        Dim log = SettingsLog()
        settings.Close()
        Pump()
        Assert.True(log.IsDisposed)
    End Sub
End Class
