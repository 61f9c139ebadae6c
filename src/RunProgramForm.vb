''' <summary>
''' Apps > Run: starts the program typed, with its arguments.
''' </summary>
Public Class RunProgramForm
    Inherits System.Windows.Forms.Form

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If Not CBool(ICEngine.startProc(TextBox1.Text, TextBox2.Text)) Then
            MsgBox(errorSTRs.fileNotExist, MsgBoxStyle.Critical)
        End If
        Me.Close()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub
End Class
