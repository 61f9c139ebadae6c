Imports System.Linq
Imports System.Reflection
Imports App = CoreGUI_V1._2._4_Enterprise_B123702_Backport

''' <summary>
''' Drives the program's windows the way a user would, and cleans up after each test.
''' </summary>
Module UI

    ''' <summary>Lets the windows handle their pending events for a while.</summary>
    Sub Pump(Optional ByVal ms As Integer = 300)
        Dim untilTime = Date.Now.AddMilliseconds(ms)
        Do
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop While Date.Now < untilTime
    End Sub

    ''' <summary>The open windows of one kind.</summary>
    Function Opened(Of T As Form)() As List(Of T)
        Return Application.OpenForms.OfType(Of T)().ToList()
    End Function

    ''' <summary>Closes every window a test opened.</summary>
    Sub CloseAll()
        For Each f In Application.OpenForms.Cast(Of Form)().ToList()
            f.Close()
        Next
        Pump(100)
    End Sub

    ''' <summary>Starts the strip as the program does: My.MyApplication makes Form1 its main form.</summary>
    Function StartStrip() As App.Form1
        Dim flags = BindingFlags.NonPublic Or BindingFlags.Instance
        Dim program As New App.My.MyApplication()
        GetType(App.My.MyApplication).GetMethod("OnCreateMainForm", flags).Invoke(program, Nothing)
        Dim strip = CType(GetType(App.My.MyApplication).GetProperty("MainForm", flags).GetValue(program), App.Form1)
        strip.Show()
        Pump()
        Return strip
    End Function

    ''' <summary>Once a modal window (a MsgBox or a ShowDialog) is open, hands it to answer.</summary>
    Sub WhenModal(ByVal answer As Action(Of Form))
        Dim t As New Timer With {.Interval = 100}
        AddHandler t.Tick, Sub()
                               Dim f = Application.OpenForms.Cast(Of Form)().LastOrDefault(Function(x) x.Modal)
                               If f Is Nothing Then Return
                               t.Stop()
                               answer(f)
                           End Sub
        t.Start()
    End Sub

    ''' <summary>Clicks the button with this text on a window, a MsgBox's Yes or No among them.</summary>
    Sub Press(ByVal f As Control, ByVal text As String)
        For Each c As Control In f.Controls
            If TypeOf c Is Button AndAlso c.Text = text Then
                CType(c, Button).PerformClick()
                Return
            End If
        Next
        Throw New ArgumentException("No button " & text & " on " & f.Text)
    End Sub

    ''' <summary>The message of a MsgBox, which Mono draws rather than holding in a control.</summary>
    Function MessageOf(ByVal box As Form) As String
        Return CStr(box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box))
    End Function
End Module
