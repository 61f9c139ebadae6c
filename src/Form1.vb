' Runs a full-width, always-on-top strip on the primary screen, with a toolbar, a clock label and
' a log window. On load it positions itself, shows the logger and a notification, colours the
' toolbar and starts the clock timer. Clicking the toolbar opens a context menu. Its items open
' other forms, launch command shells or exit the application. Public fields hold settings and
' paths as initial values.
Imports Microsoft.Win32

Public Class Form1
    Inherits System.Windows.Forms.Form

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    ''' <summary>
    ''' Win32 ShowWindow from user32, where nCmdShow selects how the window identified by hWnd is
    ''' shown.
    ''' </summary>
    Public Declare Function ShowWindow Lib "user32" (ByVal hWnd As Integer, ByVal nCmdShow As Integer) As Integer

    'Globals
    Dim loglocation As String = "C:\cgui\CGUI-Backend.log"
    Public isdevmode As Boolean = False

    Public guestaccount = False
    Public appname = "Core-GUI Enterprise"
    Public appver = "v1.2.4-Backport (B123702)"
    Public apptyp = "V1.2.4-Backport"
    Public disableIE As Boolean = False
    Public appopacit As Double = 1

    Public curres As String = "" 'current session resolution
    Public curscreenres As String 'screenres string
    Public basedir As String = "C:\cgui\" 'Base dir for cgui
    ''' <summary>
    ''' Initializers run in declaration order, so basedir is already set here and this becomes
    ''' "C:\cgui\apps\".
    ''' </summary>
    Public ModularityAppsDir As String = basedir & "apps\" ' Default legacy apps dir
    Public UnsignedAppCrashTag As String = "F1 runtime Application"
    Public unsignedAppCrashLog As String = "An error occurred but the exception was not received."
    Public IsVirtualMachine As Boolean = False
    Public tStop As Integer = 0
    Public showAppsOnTaskbar As Boolean = False
    Public privatebuild As Boolean = True
    Public LoggingMode As Boolean = True
    Public useDockPolicy As Boolean = False
    Public DefaultPolicyLocation As String = "c:\cgui\programs\f1\dock\policy\dock.conf" 'The inital location of dock policy
    Public resourcepacklocation As String = "C:\cgui\" 'The default location for cgui resource pack extraction
    ''' <summary>
    ''' Created together with the form; Form1_Load shows it and writes the first log line to it.
    ''' </summary>
    Public logger As New OngoingThing
    Public IsSOWARNenabled As Boolean = False

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        logger.Show()
        logger.Log("[F1] Loading now...")

        'FullScreen Toggle
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None

        ' The strip's top edge sits 40 pixels above the bottom of the screen, so on a
        ' 1080-pixel-high screen the form is placed at y = 1040.
        Dim heightv = System.Windows.Forms.Screen.PrimaryScreen.Bounds.Height - 40
        Dim widthv = (System.Windows.Forms.Screen.PrimaryScreen.Bounds.Width)

        Me.TopMost = True
        Me.Location = New System.Drawing.Point(0, heightv)
        ' Only the width changes, to the screen width; the designer height is kept.
        Me.Size = New System.Drawing.Size(widthv, Me.Size.Height)
        Me.BringToFront()

        'Display complete notification
        ICEngine.showNotifcation(Nothing, "CoreGUI", "Load Complete.")
        'Colors
        ToolBar1.BackColor = Color.FromArgb(25, 25, 25)
        ToolBar1.ForeColor = Color.White
        ' Parenting the label to the toolbar draws it on top of the toolbar, with its position now
        ' relative to the toolbar.
        Label1.Parent = Me.ToolBar1
        Label1.BackColor = Color.FromArgb(241, 238, 240)
        Label1.ForeColor = Color.Black
        'Start Clock
        clocktimer.Start()
    End Sub

    Dim batIsCharging As Boolean = False
    Dim batstat As Integer = 100

    Dim usew8men As Boolean = False

    Private Sub ToolBar1_ButtonClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolBarButtonClickEventArgs) Handles ToolBar1.ButtonClick

        ' The point is read in ToolBar1's client coordinates, although Location is given in form
        ' coordinates.
        ContextMenu1.Show(Me.ToolBar1, Me.ToolBar1.Location)

    End Sub

    Private Sub MenuItem23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem23.Click
        ' Application.Exit closes every open form of the application, including the logger window.
        System.Windows.Forms.Application.Exit()

    End Sub

    Private Sub MenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem3.Click
        Try

            ' Any failure to start SCONFIG is caught and dropped, with no message or log entry.
            System.Diagnostics.Process.Start("SCONFIG")
        Catch ex As Exception
        End Try
    End Sub

    Private Sub MenuItem15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem15.Click
        Dim runprog As New RunProgramForm
        runprog.Show()
    End Sub

    Private Sub MenuItem20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem20.Click
        Dim cset As New CoreSettings
        cset.Show()
    End Sub

    Private Sub MenuItem5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem5.Click
        Dim mapdrive As New MapNetworkDriveForm
        mapdrive.Show()
    End Sub

    Private Sub ContextMenu1_Popup(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ContextMenu1.Popup

    End Sub

    ''' <summary>
    ''' Like MenuItem20, this creates a new settings window on each click, so repeated clicks open
    ''' several windows.
    ''' </summary>
    Private Sub MenuItem27_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem27.Click
        Dim cset As New CoreSettings
        cset.Show()
    End Sub

    Private Sub MenuItem26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem26.Click
        Dim runprog As New RunProgramForm
        runprog.Show()
    End Sub

    Private Sub MenuItem30_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem30.Click
        Try
            ' A False result from startProc is turned into an exception with the file-not-exist
            ' text, so it reaches the same appcrashed report as any other failure.
            If Not CBool(ICEngine.startProc("COMMAND.COM", Nothing)) Then Throw New Exception(errorSTRs.fileNotExist)
        Catch ex As Exception
            ICEngine.appcrashed("F1/StartProc", "Unable to start the requested application: " & ex.Message)
        End Try
    End Sub

    Private Sub MenuItem31_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem31.Click
        Try
            ' Same pattern as the COMMAND.COM item, but it starts CMD.exe.
            If Not CBool(ICEngine.startProc("CMD.exe", Nothing)) Then Throw New Exception(errorSTRs.fileNotExist)
        Catch ex As Exception
            ICEngine.appcrashed("F1/StartProc", "Unable to start the requested application: " & ex.Message)
        End Try
    End Sub

    Private Sub clocktimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles clocktimer.Tick
        ' Date.Now is converted to a string with the current culture's format, and the label is
        ' refreshed on every timer tick.
        Label1.Text = Date.Now
    End Sub

    Private Sub MenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem1.Click
        Dim cgsrvman As New ServerManager
        cgsrvman.Show()
    End Sub

End Class
