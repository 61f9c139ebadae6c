''' <summary>
''' A notification: Label1 is the header, Label2 the message and PictureBox1 the icon.
''' </summary>
Public Class notificationbox
    Inherits System.Windows.Forms.Form

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()
    End Sub
End Class
