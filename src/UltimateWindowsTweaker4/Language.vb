Namespace Language
    ''' <summary>
    ''' The program's own texts for the update check and the restore point, in English.
    ''' </summary>
    Friend NotInheritable Class T
        Public Const UWTCheckForUpdates As String = "Check for Updates"
        Public Const UWTCheckForUpdatesContext As String = "Checking for a newer version..."
        Public Const UWTCheckForUpdatesContext1 As String = "You are running the latest version."
        Public Const UWTCheckForUpdatesContext2 As String = "A newer version is available: "
        Public Const UWTCheckForUpdatesContext3 As String = "."
        Public Const UWTCheckForUpdatesContext59 As String = "Do you want to open the download page?"
        Public Const OpcjeWifi As String = "No network connection is available."
        Public Const SystemRestore As String = "A system restore point has been created."
        Public Const SystemRestoreFailed As String = "The system restore point could not be created."
    End Class
End Namespace

''' <summary>
''' Characters that the messages and commands put between their parts.
''' </summary>
Friend Module TextConstants
    Public Const CRLF As String = vbCrLf
    Public Const QUOTES As String = """"
End Module
