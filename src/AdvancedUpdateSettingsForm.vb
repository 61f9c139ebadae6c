''' <summary>
''' Updates > Advanced Update Settings: the update source and download folder that GetUpdates uses.
''' </summary>
Public Class AdvancedUpdateSettingsForm
    Inherits System.Windows.Forms.Form

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub
End Class
