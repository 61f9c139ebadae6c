' Shared helper module for the GUI shell: it checks files and directories, starts processes, reads
' the primary screen size, does integer arithmetic, writes debug output and opens notification and
' crash windows. Most functions wrap their work in Try/Catch and return a boxed True on success
' and False on failure, so callers receive Object and must test the value. CreateDirectory and
' DeleteFile pass I/O errors to appcrashed, which shows the crash form before returning.
' EngineStat is shared state that GetEngineState hands back unchanged.
Imports System.IO
Imports System.Threading

Module ICEngine

    ''' <summary>
    ''' Starts as "Stopped"; no function here assigns it, and GetEngineState returns it as is.
    ''' </summary>
    Public EngineStat As String = "Stopped"
    ''' <summary>
    ''' Declared without a type, so it is Object; the trailing backslash lets key names be appended
    ''' directly.
    ''' </summary>
    Public configBase = "HKEY_CURRENT_USER\Software\CoreGUI\"
    Public appopacit As Object
    ''' <summary>
    ''' These flags hold the text "false" rather than a Boolean, so tests against them must compare
    ''' strings.
    ''' </summary>
    Public hasacatcheck As String = "false"
    Public haswactcheck As String = "false"
    Public waslastactivated As Boolean = False


    Function log(ByVal logtxt As String) As Object
        Try
            Return True
        Catch e As Exception
            Return False
        End Try
    End Function

    Function getHelp(ByVal appname As String) As Object
        Try
        Catch ex As Exception
            errorHandler("Application Help", "Error displaying Application Help. Your computer might not have Internet Explorer installed.")
        End Try

        Return True
    End Function

    ''' <summary>
    ''' "ScreenRes" calls itself twice and joins the results, e.g. 1920 and 1080 give "1920x1080".
    ''' Any name not matched returns "Invalid part requested.", and matched names without their own
    ''' Return fall through to the default text.
    ''' </summary>
    Function GetSystemSpec(ByVal part As String) As Object
        Dim OutPut As String = "Unable to get information."

        Select Case part
            Case "ScreenRes"
                Return GetSystemSpec("ScreenResWidth") & "x" & GetSystemSpec("ScreenResHeight")
            Case "ScreenResHeight"
                Return System.Windows.Forms.Screen.PrimaryScreen.Bounds.Height.ToString
            Case "ScreenResWidth"
                Return System.Windows.Forms.Screen.PrimaryScreen.Bounds.Width.ToString
            Case "CPU"
            Case "GPU"
            Case "MemoryTotal"
            Case "MemoryFree"
            Case "MemoryInUse"
            Case Else
                Return "Invalid part requested."
        End Select

        Return OutPut
    End Function

    ''' <summary>
    ''' The form is opened with Show, so this returns at once without waiting for the box to close.
    ''' An icon that is not an Image fails the assignment, and the function then returns False.
    ''' </summary>
    Function showNotifcation(ByVal icon As Object, ByVal header As String, ByVal message As String) As Object
        Try
            Dim notibox As New notificationbox
            notibox.Label1.Text = header
            notibox.Label2.Text = message
            notibox.PictureBox1.Image = icon
            notibox.PictureBox1.SizeMode = PictureBoxSizeMode.CenterImage
            notibox.Show()
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function

    ''' <summary>
    ''' File.Exists returns False rather than throwing for Nothing, empty or inaccessible paths.
    ''' </summary>
    Function DoesFileExist(ByVal filename As String) As Object
        If File.Exists(filename) Then
            Return True
        Else
            Return False
        End If
    End Function
    Function DoesDirectoryExist(ByVal directoryname As String) As Object
        If Directory.Exists(directoryname) Then
            Return True
        Else
            Return False
        End If
    End Function
    ''' <summary>
    ''' Directory.CreateDirectory does not fail on an existing directory, so an existing path gives
    ''' True. After an exception the crash window opens and the function ends without a Return, so
    ''' callers get Nothing, not False.
    ''' </summary>
    Function CreateDirectory(ByVal directoryname As String, ByVal Verify As Boolean) As Object
        Try
            Directory.CreateDirectory(directoryname)
            If Verify Then
                If DoesDirectoryExist(directoryname) Then
                    Return True
                Else
                    Return False
                End If
            End If
            Return True
        Catch e As Exception
            appcrashed("ICEngine I/O Operation", "An error occurred creating directory '" & directoryname & "'. The error caught was " & e.Message)
        End Try
    End Function

    ''' <summary>
    ''' File.Delete does not throw for a missing file, so deleting one that is already gone returns
    ''' True.
    ''' </summary>
    Function DeleteFile(ByVal filename As String) As Object
        Try
            File.Delete(filename)
            Return True
        Catch e As Exception
            appcrashed("ICEngine I/O Operation", "An error occurred deleting file '" & filename & "'. The error caught was " & e.Message)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' The crash text goes after a newline, so it follows whatever the form's text box already
    ''' holds; the form is shown without blocking.
    ''' </summary>
    Function appcrashed(ByVal appname As String, ByVal crashlog As String)
        Dim crashmsgbox As New appcrash()
        crashmsgbox.Tag = appname
        crashmsgbox.TextBox1.AppendText(Environment.NewLine & crashlog)
        crashmsgbox.Show()

        Return Nothing
    End Function

    ''' <summary>
    ''' A result of 0 can also mean GetProcesses threw.
    ''' </summary>
    Public Function GetProcessesCount()
        Dim pcount As Integer = 0
        Dim processes() As Process
        Try
            processes = Process.GetProcesses()
            Dim p As Process
            For Each p In processes
                pcount = pcount + 1
            Next
            GetProcessesCount = pcount
        Catch ex As Exception
            GetProcessesCount = 0
        End Try
    End Function

    Public Function startProc(ByVal proc As String, ByVal startarguments As String)
        Try
            ' In VB, = Nothing is also true for an empty string, so "" takes the no-arguments path
            ' too.
            If startarguments = Nothing Then
                Process.Start(proc)

                Return True
            End If
            Process.Start(proc, startarguments)

            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Returns the Integer height on success but False on failure, so callers must check the type.
    ''' </summary>
    Public Function GetScreenHeight()
        Try
            Return System.Windows.Forms.Screen.PrimaryScreen.Bounds.Height
        Catch e As Exception
            GetScreenHeight = False
        End Try
    End Function

    Public Function GetScreenWidth()
        Try
            Return System.Windows.Forms.Screen.PrimaryScreen.Bounds.Width
        Catch e As Exception
            GetScreenWidth = False
        End Try
    End Function

    Public Function GetScreenResolution()
        Try
            ' & turns both integers into text, e.g. "1280x720".
            Return GetScreenWidth() & "x" & GetScreenHeight()
        Catch e As Exception
            GetScreenResolution = False
        End Try
    End Function

    ''' <summary>
    ''' VB checks integer overflow by default, so sums outside the Integer range throw and the
    ''' result becomes False; subtract and times behave the same way.
    ''' </summary>
    Public Function MathAdd(ByVal Integer1 As Integer, ByVal Integer2 As Integer)
        Try
            MathAdd = Integer1 + Integer2
            Exit Function

        Catch e As Exception
            MathAdd = False
        End Try
    End Function

    Public Function MathSubtract(ByVal Integer1 As Integer, ByVal Integer2 As Integer)
        Try
            MathSubtract = Integer1 - Integer2
            Exit Function

        Catch e As Exception
            MathSubtract = False
        End Try
    End Function

    Public Function MathDivide(ByVal Integer1 As Integer, ByVal Integer2 As Integer)
        Try
            ' / on integers gives a Double, e.g. 7 and 2 give 3.5. Dividing by zero yields
            ' Infinity or NaN instead of throwing, so the Catch does not fire.
            MathDivide = Integer1 / Integer2
            Exit Function

        Catch e As Exception
            MathDivide = False
        End Try
    End Function

    Public Function MathTimes(ByVal Integer1 As Integer, ByVal Integer2 As Integer)
        Try
            MathTimes = Integer1 * Integer2
            Exit Function

        Catch e As Exception
            MathTimes = False
        End Try
    End Function

    ''' <summary>
    ''' Debug output appears only in builds that define DEBUG; this writes a newline, and
    ''' WriteDebugSL does not.
    ''' </summary>
    Public Function WriteDebugNL(ByVal dbgline As String)
        Try
            Debug.WriteLine(dbgline)
            Return True
        Catch e As Exception
            Return False
        End Try
    End Function

    Public Function WriteDebugSL(ByVal dbgline As String)
        Try
            Debug.Write(dbgline)
            Return True
        Catch e As Exception
            Return False
        End Try
    End Function

    ''' <summary>
    ''' The = operator treats Nothing and "" as equal and, under the default binary compare, is
    ''' case-sensitive, so "a" and "A" give False.
    ''' </summary>
    Public Function IsStringSame(ByVal StringToCompare As String, ByVal StringAgainst As String)
        Try
            If StringToCompare = StringAgainst Then
                Return True
            Else : Return False
            End If
        Catch e As Exception
            Return False
        End Try
    End Function

    Public Function ExMsg(ByVal extxt As String)
        Try
            ' If extxt is Nothing, .ToString throws, and the function returns False.
            Debug.WriteLine("Caught Exception: " & extxt.ToString)
            Return True
        Catch e As Exception
            Return False
        End Try
    End Function

    Public Function HaltThread(ByVal TimeInMS As Integer)
        Try
            ' This blocks the calling thread, so the UI freezes if it runs there. A value of -1
            ' waits forever, and any other negative value throws and gives False.
            Thread.Sleep(TimeInMS)
            Return True

        Catch ex As Exception
            Return False
        End Try
    End Function

    Public Function GetEngineState()
        Try
            Return EngineStat

        Catch ex As Exception
            Return False
        End Try

    End Function

    'Enterprise not-implemented function
    'boottypes are Normal, Debug, Install, and Wine.
    Public Function StartCGUI(ByVal boottype As String)
        Select Case boottype
            Case "Normal"

            Case "Install"

            Case "Debug"

            Case "Wine"

        End Select

    End Function

    'Enterprise not-implemented function
    Public Function StopCGUI(ByVal countdown As Integer)

    End Function

    Function errorHandler(ByVal faultingApp As String, ByVal faultdesc As String)
        Try
            Return True
        Catch e As Exception
            Return False
        End Try

    End Function
End Module
