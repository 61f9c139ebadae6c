Imports System.Threading, System.Runtime.CompilerServices, System.Net, System.Security.Permissions, System.Security.AccessControl, System.Runtime.InteropServices, System.Runtime.InteropServices.ComTypes, system.io

Public Class CoreSettings
    ''' <summary>
    ''' Each CoreSettings instance builds its own Form1 instance and reads its app name, version,
    ''' branch type and logger from it. The Form1 instance itself is never shown here.
    ''' </summary>
    Dim strip As New Form1()
    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Load fills the product labels from the Form1 instance and opens that instance's logger
    ''' window. The " for CoreSettings" suffix is added once per CoreSettings instance, because each
    ''' instance has its own logger.
    ''' </summary>
    Private Sub CoreSettings_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        produinfo.Text = strip.appname & " " & strip.appver
        branchversion.Text = strip.apptyp
        strip.logger.Show()
        strip.logger.Label1.Text = strip.logger.Label1.Text + " for CoreSettings"
        strip.logger.Log("[CoreSettings] Init complete.")
        GroupBox5.Text = System.Windows.Forms.Screen.PrimaryScreen.DeviceName
        Label14.Text = ICEngine.GetScreenResolution()
    End Sub

    Private Sub TabControl1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles TabControl1.SelectedIndexChanged
    End Sub

    ''' <summary>
    ''' Rebuilds the diagnostics text from scratch on every click. The working set is shown three
    ''' times, and the / operator yields a Double. For example, 52,428,800 B shows as 51200 KB and
    ''' 50 MB, while a size that is not a multiple of 1024 shows fractional digits.
    ''' </summary>
    Private Sub Button14_Click(sender As Object, e As EventArgs) Handles Button14.Click
        TextBox1.Clear()
        TextBox1.AppendText(System.Environment.NewLine + "Platform            : " & Environment.OSVersion.Platform.ToString)
        TextBox1.AppendText(System.Environment.NewLine + "Assigned Memory     : " + Environment.WorkingSet.ToString & " B")
        TextBox1.AppendText(System.Environment.NewLine + "Assigned Memory     : " + CStr(Environment.WorkingSet / 1024) & " KB")
        TextBox1.AppendText(System.Environment.NewLine + "Assigned Memory     : " + CStr(Environment.WorkingSet / 1024 / 1024) & " MB")
        TextBox1.AppendText(System.Environment.NewLine + "OS Version          : " & Environment.OSVersion.ToString)
        TextBox1.AppendText(System.Environment.NewLine + "Hostname            : " + Environment.MachineName)
        TextBox1.AppendText(System.Environment.NewLine + "User Name           : " + Environment.UserName)
        TextBox1.AppendText(System.Environment.NewLine + "Domain              : " + Environment.UserDomainName)
        TextBox1.AppendText(System.Environment.NewLine + "Screen Resolution   : " + CStr(Screen.PrimaryScreen.Bounds.Width) + "x" + CStr(Screen.PrimaryScreen.Bounds.Height))
        TextBox1.AppendText(System.Environment.NewLine + "Screen              : " + Screen.PrimaryScreen.DeviceName)
        ' Environment.CommandLine holds the full launch command, so any arguments appear after the
        ' executable path.
        TextBox1.AppendText(System.Environment.NewLine + "CoreGUI Location    : " + Environment.CommandLine)
    End Sub

    ''' <summary>
    ''' Each entry is prefixed with a newline, so after TextBox2 is cleared the first logged line
    ''' sits below an empty line.
    ''' </summary>
    Public Sub updlog(txt As String)
        TextBox2.AppendText(System.Environment.NewLine + txt)
    End Sub

    ''' <summary>
    ''' Only GetUpdates enables Button15 again, so the button stays disabled if the cached-file
    ''' removal fails below. Progress reaches 15 when a cached file was deleted and 10 when none
    ''' existed, before the chooser opens.
    ''' </summary>
    Private Sub Button15_Click(sender As Object, e As EventArgs) Handles Button15.Click
        Button15.Enabled = False
        ProgressBar1.Value = 0
        TextBox2.Clear()
        updlog("Starting updater now, please wait...")
        ProgressBar1.Increment(5)
        updlog("Checking if existing version is cached...")
        ' A leftover PotUpd.exe from an earlier run is removed, so that the CoreGUI download later
        ' writes to that path fresh.
        If ICEngine.DoesFileExist("C:\CGUI\programs\OnlineUpdates\PotUpd.exe") Then
            updlog("Detected cached file, deleting now...")
            ICEngine.DeleteFile("C:\CGUI\programs\OnlineUpdates\PotUpd.exe")
            ProgressBar1.Increment(5)
            ' Sleep runs on the UI thread, so the form stops responding for two seconds before the
            ' file is checked again.
            System.Threading.Thread.Sleep(2000)
            If ICEngine.DoesFileExist("C:\CGUI\programs\OnlineUpdates\PotUpd.exe") Then
                ' If the file survives deletion, the update flow stops here and no package chooser
                ' is shown.
                ICEngine.appcrashed("CoreSettings/Check For Updates", "The updater was unable to remove the cached update file. Check access to the C:\CGUI directory and try again.")
            Else
                ProgressBar1.Increment(5)
                chooseUpdateType()
            End If

        Else
            updlog("No cached entry exists, skipping.")
            ProgressBar1.Increment(5)
            chooseUpdateType()
        End If
    End Sub

    ''' <summary>
    ''' Shows selupdtype modally and reads the choice from its Tag afterwards. Every branch forwards
    ''' the tag unchanged, so the outcome matches GetUpdates(selupd.Tag), and unknown values are
    ''' handled by GetUpdates' Case Else.
    ''' </summary>
    Sub chooseUpdateType()
        Dim selupd As New selupdtype
        selupd.ShowDialog()
        If selupd.Tag = "CoreGUI" Then
            GetUpdates("CoreGUI")
        ElseIf selupd.Tag = "cguiupd32nt" Then
            GetUpdates("cguiupd32nt")
        Else
            GetUpdates(selupd.Tag)
        End If
    End Sub

    ''' <summary>
    ''' Button15 is enabled first so that every outcome, including cancel and an unknown package,
    ''' lets the user start again.
    ''' </summary>
    Sub GetUpdates(package As String)
        Button15.Enabled = True
        updlog("GetUpdates is started now, requested package: " + package)
            Select Case package
            Case "CoreGUI"
                ' The CoreGUI package is found through a chain of three synchronous downloads,
                ' which block the UI thread. The first gives the arch folder name, the second
                ' gives the build folder inside that arch, and the third fetches the executable
                ' from arch/build. An error at any step jumps to the outer Catch.
                Try
                    updlog("Attempting to identify latest arch build.")
                    updlog("Downloading now...")
                    updlog("Connecting to http://updates.example/instadl/ai/cgui/infdev/1.2.4-enterprise-backport/latest.txt")
                    Dim wc As New WebClient()
                    wc.DownloadFile("http://updates.example/instadl/ai/cgui/infdev/1.2.4-enterprise-backport/latest.txt", "c:\cgui\programs\onlineupdates\larch.txt")
                    updlog("Complete.")
                    updlog("Reading larch...")
                    ProgressBar1.Increment(10)
                    Dim sr As New StreamReader("c:\cgui\programs\onlineupdates\larch.txt")
                    ' Trim removes trailing line breaks from the text file. For example, a file
                    ' containing "x86" followed by CR LF yields "x86", which keeps the next
                    ' address well-formed.
                    Dim arch As String = sr.ReadToEnd.Trim
                    sr.Close()
                    updlog("Detected latest available arch as " + arch)
                    updlog("Connecting to http://updates.example/instadl/ai/cgui/infdev/1.2.4-enterprise-backport/" + arch + "/latest.txt")
                    updlog("Getting latest build to download...")
                    wc.DownloadFile("http://updates.example/instadl/ai/cgui/infdev/1.2.4-enterprise-backport/" + arch + "/latest.txt", "c:\cgui\programs\onlineupdates\lbld.txt")
                    ProgressBar1.Increment(10)
                    updlog("Getting latest build to download...complete!")
                    updlog("Parsing build information... [lbld]")
                    Dim srb As New StreamReader("c:\cgui\programs\onlineupdates\lbld.txt")
                    Dim bld As String = srb.ReadToEnd.Trim
                    srb.Close()
                    ProgressBar1.Increment(10)
                    updlog("Detected latest build as " + bld)
                    updlog("Connecting to http://updates.example/instadl/ai/cgui/infdev/1.2.4-enterprise-backport/" + arch + "/" + bld + "/CoreGUI.exe")
                    ' The executable is saved as potupd.exe in the same folder that Button15_Click
                    ' cleaned beforehand.
                    wc.DownloadFile("http://updates.example/instadl/ai/cgui/infdev/1.2.4-enterprise-backport/" + arch + "/" + bld + "/CoreGUI.exe", "C:\cgui\programs\onlineupdates\potupd.exe")
                    updlog("Update downloaded successfully!")
                    ' With YesNoCancel, only Yes applies the update; both No and Cancel fall
                    ' through to the "later date" message. Progress stands at 55 or 50 after the
                    ' next increment, and jumps to 100 on Yes.
                    Dim reply As Object = MsgBox("An update for CoreGUI has been downloaded. Do you want to apply it now?", MsgBoxStyle.YesNoCancel)
                    ProgressBar1.Increment(10)
                    If reply = MsgBoxResult.Yes Then
                        ProgressBar1.Value = 100
                        Try
                            updlog("Starting the update application...")
                            ' This launches the standalone updater rather than the downloaded
                            ' potupd.exe. If cguiupd32nt.exe has not been fetched through the
                            ' cguiupd32nt package, Process.Start throws and the inner Catch
                            ' reports it.
                            Process.Start("C:\CGUI\programs\OnlineUpdates\cguiupd32nt.exe")
                            updlog("The standalone updater application has started, please continue there.")
                        Catch ex As Exception
                            ICEngine.appcrashed("GetUpdates", "GetUpdates encountered an issue whilst gathering updates. The specified error was: " + ex.Message)
                        End Try
                    Else
                        MsgBox("The update can be installed at a later date.", MsgBoxStyle.Information)
                    End If
                Catch ex As Exception
                    ICEngine.appcrashed("GetUpdates", "GetUpdates encountered an issue whilst gathering updates. The specified error was: " + ex.Message)
                End Try
            Case "cguiupd32nt"
                updlog("Requesting updates for CoreGUI Updater (x32) (NT/Backport)....")
                updlog("Connecting to http://updates.example/instadl/ai/cgui/infdev/1.2.4-enterprise-backport/cguiupd32nt/latest/cguiupd32nt.exe")
                Dim dlup As New WebClient
                Try
                    dlup.DownloadFile("http://updates.example/instadl/ai/cgui/infdev/1.2.4-enterprise-backport/cguiupd32nt/latest/cguiupd32nt.exe", "c:\cgui\programs\onlineupdates\cguiupd32nt.exe")
                    ' The file is checked after a download that did not throw, and a separate
                    ' message covers the case where it is still absent.
                    If ICEngine.DoesFileExist("c:\cgui\programs\onlineupdates\cguiupd32nt.exe") = True Then
                        MsgBox("Mandatory update for CoreGUI Updater completed! You may now check CoreGUI for updates.", MsgBoxStyle.Information)
                    Else
                        MsgBox("An error occurred whilst updating the CoreGUI Standalone updater application, the download completed, but the file could not be found.", MsgBoxStyle.Critical)
                    End If
                Catch ex As Exception
                    ICEngine.appcrashed("GetUpdates", "GetUpdates encountered an issue whilst gathering updates. The specified error was: " + ex.Message)
                End Try
            ' The chooser sets this tag when the user backs out; the progress bar is reset so the
            ' earlier pre-download increments disappear.
            Case "Cancelled"
                ProgressBar1.Value = 0
                updlog("The update request was cancelled.")
            Case Else
                updlog("Invalid package requested, no update information can be collected for the request package '" + package + "'")
        End Select
    End Sub

    Private Sub TrackBar1_Scroll(sender As Object, e As EventArgs) Handles TrackBar1.Scroll
        ' The slider value is scaled by 1000 into the 0–1 opacity range, and by 10 for the label.
        ' For example, 850 gives Opacity 0.85 and the label "85%".
        ICEngine.appopacit = TrackBar1.Value / 1000
        Opacity = ICEngine.appopacit
        Try
            ' Opening and closing the writer creates opacity.inf or empties it without writing any
            ' content. IO errors are swallowed so the opacity change still applies.
            Dim strWriter As New StreamWriter("C:\cgui\programs\f1\opacity.inf")
            strWriter.Close()
        Catch ex As Exception

        End Try
        opacstat.Text = TrackBar1.Value / 10 & "%"
    End Sub

    ''' <summary>
    ''' Maps a page name to its tab, and any name not listed lands on the main menu tab.
    ''' </summary>
    Sub switchsettab(page2go2 As String)
        Select Case page2go2
            Case "MainMenu"
                TabControl1.SelectedTab = TabPageMainMenu
            Case "Diagnostics"
                TabControl1.SelectedTab = TabPageDiagnostics
            Case "Specs"
                TabControl1.SelectedTab = TabPageSpecs
            Case "Updates"
                TabControl1.SelectedTab = TabPageUpdates
            Case "Security"
                TabControl1.SelectedTab = TabPageSecurity
            Case "About"
                TabControl1.SelectedTab = TabPageAbout
            Case Else
                TabControl1.SelectedTab = TabPageMainMenu
        End Select
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        switchsettab("About")
    End Sub

    Private Sub Button10_Click(sender As Object, e As EventArgs) Handles Button10.Click
        switchsettab("Updates")
    End Sub

    ''' <summary>
    ''' Button16 leads to the same Updates tab as Button10.
    ''' </summary>
    Private Sub Button16_Click(sender As Object, e As EventArgs) Handles Button16.Click
        switchsettab("Updates")
    End Sub

    Private Sub Button17_Click(sender As Object, e As EventArgs) Handles Button17.Click
        ' The tag is set before the dialog is shown modally, so modmgr can read it while it is
        ' open.
        Dim moddy As New modmgr
        moddy.Tag = "cguiupd32nt"
        moddy.ShowDialog()
    End Sub

    Private Sub Button28_Click(sender As Object, e As EventArgs) Handles Button28.Click
        ' Show is non-modal, so each click opens a further independent window; the same holds for
        ' the About form below.
        Dim advupd As New AdvancedUpdateSettingsForm
        advupd.Show()
    End Sub

    Private Sub Label8_Click(sender As Object, e As EventArgs) Handles Label8.Click
        Dim aboutcoresett As New AboutForm
        aboutcoresett.Show()
    End Sub

End Class
