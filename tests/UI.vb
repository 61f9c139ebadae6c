Imports System.Reflection
Imports App = CoreGUI_V1._2._4_Enterprise_B123702_Backport

''' <summary>
''' Drives the program's windows the way a user would, and cleans up after each test.
''' </summary>
Module UI
    ''' <summary>Where the program downloads the updater module, and where selupdtype and modmgr look for it.</summary>
    Public Const UpdaterModule As String = "c:\cgui\programs\onlineupdates\cguiupd32nt.exe"
    ReadOnly originalPath As String = Environment.GetEnvironmentVariable("PATH")
    ReadOnly timers As New List(Of Timer)

    ''' <summary>Lets the windows handle their pending events for a while.</summary>
    Sub Pump(Optional ByVal ms As Integer = 300)
        Dim untilTime = Date.Now.AddMilliseconds(ms)
        Do
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop While Date.Now < untilTime
    End Sub

    ''' <summary>Pumps until done() holds, for five seconds at most.</summary>
    Function WaitFor(ByVal done As Func(Of Boolean)) As Boolean
        For i = 1 To 100
            If done() Then Return True
            Pump(50)
        Next
        Return done()
    End Function

    ''' <summary>The open windows of one kind.</summary>
    Function Opened(Of T As Form)() As List(Of T)
        Return Application.OpenForms.OfType(Of T)().ToList()
    End Function

    ''' <summary>Closes every window a test opened, stops its timers and takes its programs off PATH.</summary>
    Sub CloseAll()
        timers.ForEach(Sub(t) t.Dispose())
        timers.Clear()
        For Each f In Application.OpenForms.Cast(Of Form)().ToList()
            f.Close()
        Next
        Pump(100)
        Environment.SetEnvironmentVariable("PATH", originalPath)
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

    ''' <summary>Raises a control's protected event, such as OnClick, as the user's action would.</summary>
    Sub Raise(ByVal target As Object, ByVal method As String, ByVal args As EventArgs)
        target.GetType().GetMethod(method, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(target, New Object() {args})
    End Sub

    ''' <summary>
    ''' Hands each modal window (a MsgBox or a ShowDialog) that opens, in turn, to the next answer:
    ''' a blocked test goes on this way.
    ''' </summary>
    Sub Answer(ByVal ParamArray answers() As Action(Of Form))
        Dim t As New Timer With {.Interval = 100}
        Dim answered As Form = Nothing
        Dim i = 0
        AddHandler t.Tick, Sub()
                               Dim f = Application.OpenForms.Cast(Of Form)().LastOrDefault(Function(x) x.Modal AndAlso x.Visible)
                               If f Is Nothing OrElse f Is answered OrElse i >= answers.Length Then Return
                               answered = f
                               i += 1
                               answers(i - 1)(f)
                           End Sub
        timers.Add(t)
        t.Start()
    End Sub

    ''' <summary>Clicks the button with this text on a window, a MsgBox's Yes or No among them.</summary>
    Sub Press(ByVal f As Control, ByVal text As String)
        Dim b = f.Controls.OfType(Of Button)().First(Function(x) x.Text = text)
        b.PerformClick()
    End Sub

    ''' <summary>Answers the next MsgBox with OK; the function returned gives its message.</summary>
    Function AnswerOk() As Func(Of String)
        Dim message = ""
        Answer(Sub(box)
                   message = MessageOf(box)
                   Press(box, "OK")
               End Sub)
        Return Function() message
    End Function

    ''' <summary>The message of a MsgBox, which Mono draws rather than holding in a control.</summary>
    Function MessageOf(ByVal box As Form) As String
        Return CStr(box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box))
    End Function

    ''' <summary>
    ''' Puts programs of these names first on PATH; each records its name and arguments, a line a
    ''' start, in the file whose path this returns.
    ''' </summary>
    Function Probe(ByVal ParamArray names() As String) As String
        Dim dir = Path.GetFullPath("probes")
        Directory.CreateDirectory(dir)
        Dim log = Path.Combine(dir, "started.txt")
        File.Delete(log)
        For Each name In names
            Dim script = Path.Combine(dir, name)
            File.WriteAllText(script, "#!/bin/sh" & vbLf & "echo ""$(basename ""$0"") $*"" >> """ & log & """" & vbLf)
            Process.Start("chmod", "+x " & script).WaitForExit()
        Next
        Environment.SetEnvironmentVariable("PATH", dir & ":" & originalPath)
        Return log
    End Function

    ''' <summary>What the probes recorded, once they have had time to start.</summary>
    Function Started(ByVal log As String, ByVal lines As Integer) As String()
        WaitFor(Function() File.Exists(log) AndAlso File.ReadAllLines(log).Length >= lines)
        Return If(File.Exists(log), File.ReadAllLines(log), New String() {})
    End Function
End Module
