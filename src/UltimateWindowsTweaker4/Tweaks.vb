''' <summary>
''' The captions of the tabs that the Search window opens, each the caption of the page that its
''' branch in Search selects.
''' </summary>
Friend NotInheritable Class Tweaks
    Public Const SYSTEM As String = "System Information"
    Public Const WINDOWS10 As String = "Windows 10"
    Public Const TASKBAR As String = "Taskbar"
    Public Const FILEEXPLORER As String = "File Explorer"
    Public Const UNIVERSALUI As String = "Universal UI"
    Public Const THISPC As String = "This PC"
    Public Const USER As String = "User Accounts"
    Public Const PERFORMANCE As String = "Performance Tweaks"
    Public Const SECURITY As String = "Security Settings"
    Public Const PRIVACY As String = "Privacy"
    Public Const INTERNETEXPLORER As String = "Internet Explorer"
    Public Const UNIVERSALAPPS As String = "Universal Apps"
    Public Const DESKTOPCONTEXTMENU2 As String = "Desktop Context Menu 2"
    Public Const DESKTOPCONTEXTMENU As String = "Desktop Context Menu"
    Public Const OTHERCONTEXTMENUS As String = "Other Context Menus"
End Class
