Public Class selupdtype
    Inherits System.Windows.Forms.Form

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
    End Sub

'button 2 = cancel, returns "Cancelled"
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
    ' Tag is set before Close so the caller can read the choice after the dialog returns.
    Me.Tag = "Cancelled"
    Me.Close()
    End Sub
'button 1 = ok, returns "CoreGUI" or "cguiupd32nt"
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If Me.RadioButton1.Checked = True Then
            Me.Tag = "CoreGUI"
        Else
            If Me.RadioButton2.Checked = True Then
                Me.Tag = "cguiupd32nt"
            End If
        End If
    Me.Close()
    End Sub
' If CGUI Update Module is missing, cguiupd32nt must be used, rather than CoreGUI
    Private Sub selupdtype_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Without the updater executable, the CoreGUI choice is disabled and the module is forced.
        ' Checking RadioButton2 clears RadioButton1, so OK always returns "cguiupd32nt".
        If Not CBool(ICEngine.DoesFileExist("c:\cgui\programs\onlineupdates\cguiupd32nt.exe")) Then
            RadioButton1.Enabled = False
            RadioButton2.Checked = True
            RadioButton2.Text = "CoreGUI Update Module (REQUIRED BEFORE FIRST UPDATE)"
        End If

    End Sub
End Class
