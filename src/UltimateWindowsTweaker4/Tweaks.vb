''' <summary>
''' The captions of the tabs that the Search window opens, each the caption of the page that its
''' branch in Search selects.
''' </summary>
Friend NotInheritable Class Tweaks
    Public Const SYSTEM As String = "System Information"
    Public Const SYSTEMAPPEAR As String = "Windows 10"
    Public Const LOGANDLOG As String = "Taskbar"
    Public Const SYSTEMAPPEARP As String = "File Explorer"
    Public Const FONTSCLEAR As String = "Universal UI"
    Public Const DESKTOP As String = "This PC"
    Public Const USER As String = "User Accounts"
    Public Const PERFORMANCEH As String = "Performance Tweaks"
    Public Const SECURITY As String = "Security Settings"
    Public Const IE As String = "Privacy"
    Public Const EXPLORER As String = "Internet Explorer"
    Public Const GENERAL As String = "Universal Apps"
    Public Const UPDATES As String = "Desktop Context Menu 2"
    Public Const BACKUP As String = "Desktop Context Menu"
    Public Const ABOUTHELP As String = "Other Context Menus"
End Class
