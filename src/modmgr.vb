''' <summary>
''' The additional dependency manager for the module named by its Tag, such as cguiupd32nt.
''' </summary>
Public Class modmgr
    Inherits System.Windows.Forms.Form

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()
    End Sub

    Private Function ModulePath() As String
        Return "c:\cgui\programs\onlineupdates\" & Me.Tag & ".exe"
    End Function

    Private Sub ShowState()
        If CBool(ICEngine.DoesFileExist(ModulePath())) Then
            Label2.Text = "Installed"
        Else
            Label2.Text = "Not installed"
        End If
    End Sub

    Private Sub modmgr_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Label1.Text = Me.Tag
        ShowState()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ICEngine.DeleteFile(ModulePath())
        ShowState()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub
End Class
