Imports System.Drawing
Imports App = CoreGUI_V1._2._4_Enterprise_B123702_Backport

Public Class StripTests
    Implements IDisposable

    Public Sub Dispose() Implements IDisposable.Dispose
        CloseAll()
    End Sub

    <Fact>
    Public Sub StartLaysTheStripAlongTheBottomAndOpensLogAndNotification()
        Dim strip = StartStrip()
        Dim screen = System.Windows.Forms.Screen.PrimaryScreen.Bounds
        Assert.Equal(New Point(0, screen.Height - 40), strip.Location)
        Assert.Equal(screen.Width, strip.Width)
        Assert.Equal(FormBorderStyle.None, strip.FormBorderStyle)
        Assert.True(strip.TopMost)
        Assert.True(strip.logger.Visible)
        Assert.Contains("[F1] Loading now...", strip.logger.TextBox1.Text)
        Dim note = Assert.Single(Opened(Of App.notificationbox)())
        Assert.Equal("CoreGUI", note.Label1.Text)
        Assert.Equal("Load Complete.", note.Label2.Text)
        Assert.True(strip.clocktimer.Enabled)
    End Sub
End Class
