''' <summary>
''' Server > Server Manager: the machine, its OS, process count, resolution and the engine state.
''' </summary>
Public Class ServerManager
    Inherits System.Windows.Forms.Form

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()
    End Sub

    Private Sub ServerManager_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        TextBox1.Lines = New String() { _
            "Machine Name : " & Environment.MachineName, _
            "OS Version   : " & Environment.OSVersion.ToString, _
            "Processes    : " & ICEngine.GetProcessesCount(), _
            "Resolution   : " & ICEngine.GetSystemSpec("ScreenRes"), _
            "Engine State : " & ICEngine.GetEngineState()}
    End Sub
End Class
