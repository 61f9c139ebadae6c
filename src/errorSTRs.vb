''' <summary>
''' Holds shared message text for access, timeout, missing-file, internal and registry errors, plus
''' virtual-machine labels and a Wine flag; as public Module fields, any code in the project can
''' read or reassign them without qualification.
''' </summary>
Module errorSTRs
    Public noaccess As String = "You don't have access to this directory"
    Public timeout As String = "Time out caught, this could be due to a slow network link or slow responding drive."
    Public fileNotExist As String = "File does not exist or cannot be found."
    Public dirNotExist As String = "Directory does not exist or cannot be found."
    Public intfault As String = "An Internal error occurred"
    Public FreezeWRN As String = "CoreGUI Might freeze whilst downloading. Please wait until complete."
    Public IsWineSystem As Boolean = False
    Public vmDetectHyperVVM As String = "Hyper-V Virtual Machine"
    Public vmDetectVMwareVM As String = "VMware Virtual Machine"
    Public creditz As String = "moved to readme.txt"
    'Returned when an error occurs when trying to re-load the registry whilst running reinit.
    Public reinitNonExistant As String = "The specified configuration does not exist in the virtual registry filesystem."
    ''' <summary>
    ''' The three parts are joined with &amp; into one message, and each keeps a trailing space so
    ''' the sentences stay separated.
    ''' </summary>
    Public reinitUnableToAccess As String = "An error occurred whilst reading configuration from the registry. " & _
        "Please validate that the configuration is correct and accessible. " & _
        "Alternatively, run reinit to re-initialise the registry's virtual filesystem."
    ''' <summary>
    ''' Ends with a colon and space so the error detail can be appended directly after it.
    ''' </summary>
    Public specificError = "The specific error was: "
End Module
