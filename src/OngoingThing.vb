''' <summary>
''' The log window: Label1 is its heading, and each Log call adds a line to the box below it.
''' </summary>
Public Class OngoingThing
    Inherits System.Windows.Forms.Form

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()
    End Sub

    Public Sub Log(ByVal text As String)
        TextBox1.AppendText(text & Environment.NewLine)
    End Sub
End Class
