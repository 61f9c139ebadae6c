''' <summary>
''' File Explorer > Map Network Drive: runs net use <drive> <path>.
''' </summary>
Public Class MapNetworkDriveForm
    Inherits System.Windows.Forms.Form

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If TextBox2.Text = "" Then
            MsgBox(errorSTRs.dirNotExist, MsgBoxStyle.Critical)
            Return
        End If
        ICEngine.startProc("net", "use " & TextBox1.Text & " " & TextBox2.Text)
        Me.Close()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub
End Class
