' Stand-in for the CoreGUI standalone updater (cguiupd32nt.exe): it applies nothing; it says that it
' started and whether the update that CoreSettings downloaded is in the working folder, then ends.
Module cguiupd32nt

    Sub Main()
        Console.WriteLine("cguiupd32nt stand-in: started.")
        If System.IO.File.Exists("C:\cgui\programs\onlineupdates\potupd.exe") Then
            Console.WriteLine("cguiupd32nt stand-in: the downloaded update potupd.exe is there.")
        Else
            Console.WriteLine("cguiupd32nt stand-in: no downloaded update (potupd.exe) found.")
        End If
    End Sub
End Module
