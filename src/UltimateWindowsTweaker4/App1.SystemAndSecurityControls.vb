Imports System.IO, System.Text, System.Threading, System.Text.RegularExpressions, System.Net, Microsoft.Win32, System.Runtime.InteropServices, System.Security.AccessControl, System.Xml
Partial Public Class App1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Because these fields are WithEvents, assigning a new control moves every Handles-bound
    ''' method from the old control to the new one.
    ''' </summary>
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
    ''' <summary>
    ''' RemoveTab takes this page out of TabControl1, and sideunnamed_LinkClicked then adds back
    ''' only four other pages, so once that handler runs this page stays out of the strip until
    ''' other code adds it again.
    ''' </summary>
    Friend WithEvents SysInfoPage As System.Windows.Forms.TabPage
    Friend WithEvents OsLabel As System.Windows.Forms.Label
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents ProcessorLabel As System.Windows.Forms.Label
    Friend WithEvents SystemTypeLabel As System.Windows.Forms.Label
    Friend WithEvents RamLabel As System.Windows.Forms.Label
    Friend WithEvents UsernameLabel As System.Windows.Forms.Label
    ''' <summary>
    ''' RemoveTab removes this page together with the system information, taskbar and security
    ''' pages, so all four leave the strip in one call.
    ''' </summary>
    Friend WithEvents UserAccountsPage As System.Windows.Forms.TabPage
    ''' <summary>
    ''' sideunnamed_LinkClicked makes this button visible together with the three side buttons and
    ''' the info bar, and nothing in that handler hides it again.
    ''' </summary>
    Friend WithEvents ActionButton As System.Windows.Forms.Button
    Friend WithEvents PrimaryOptionCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents SecondaryOptionCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents FirstOptionCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents NotesRichTextBox As System.Windows.Forms.RichTextBox
    Friend WithEvents InputTextBox As System.Windows.Forms.TextBox
    ''' <summary>
    ''' RemoveTab does not dispose this page, so the field still refers to a usable page that
    ''' TabPages.Add can put back.
    ''' </summary>
    Friend WithEvents SecurityPage As System.Windows.Forms.TabPage
    Friend WithEvents DisableRegistryEditing As System.Windows.Forms.CheckBox
    Friend WithEvents DisableCommandPrompt As System.Windows.Forms.CheckBox
    Friend WithEvents DisableWinKeyShortcuts As System.Windows.Forms.CheckBox
    Friend WithEvents DisableTaskManager As System.Windows.Forms.CheckBox
    Friend WithEvents DisableControlPanel As System.Windows.Forms.CheckBox
    Friend WithEvents DisableSystemRestore As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' If this page is added back, its place in the strip depends only on the order of the
    ''' TabPages.Add calls, because Add appends each page at the end.
    ''' </summary>
    Friend WithEvents TaskbarPage As System.Windows.Forms.TabPage
    Friend WithEvents ClockForever As System.Windows.Forms.CheckBox
    Friend WithEvents TaskbarCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents TaskbarButtons As System.Windows.Forms.CheckBox
    Friend WithEvents NetworkIcon As System.Windows.Forms.CheckBox
    Friend WithEvents VolumeIcon As System.Windows.Forms.CheckBox
    Friend WithEvents NotifyArea As System.Windows.Forms.CheckBox
    Friend WithEvents DelayTrackBar As System.Windows.Forms.TrackBar
    Friend WithEvents RightMarginTrackBar As System.Windows.Forms.TrackBar
    Friend WithEvents LeftMarginTrackBar As System.Windows.Forms.TrackBar
    Friend WithEvents BottomMarginTrackBar As System.Windows.Forms.TrackBar
End Class
