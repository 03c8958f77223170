Partial Public Class App1

    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' WithEvents lets Handles clauses attach to these fields. Assigning a new control moves those
    ''' handlers to it.
    ''' </summary>
    Friend WithEvents disableAeroShake As CheckBox
    ''' <summary>
    ''' Like every field in this block, it has no initializer and holds Nothing until a control is
    ''' assigned, so reading Checked before then throws NullReferenceException.
    ''' </summary>
    Friend WithEvents lastActiveWindow As CheckBox
    Friend WithEvents launchFoldersInNewWindow As CheckBox
    Friend WithEvents disableAeroSnap As CheckBox
    Friend WithEvents disableSwitching As CheckBox
    Friend WithEvents enableVirtualization As CheckBox
    Friend WithEvents enableAdminApproval As CheckBox
    ''' <summary>
    ''' This is the only LinkLabel in the block, so a handler attached to it would use LinkClicked
    ''' rather than the CheckedChanged event the check boxes raise.
    ''' </summary>
    Friend WithEvents aboutLink As LinkLabel
    Friend WithEvents enableVerbose As CheckBox
    Friend WithEvents enableMenuBar As CheckBox
    Friend WithEvents enableSuggestedSites As CheckBox
    Friend WithEvents enableCaret As CheckBox
    Friend WithEvents speedUpIe As CheckBox
    Friend WithEvents showTabsBelowAddressBar As CheckBox
    Friend WithEvents useClearType As CheckBox
    Friend WithEvents notifyWhenDownloadCompletes As CheckBox
    Friend WithEvents autoHideTabBar As CheckBox
    Friend WithEvents loadInFullScreen As CheckBox
    Friend WithEvents disableActiveScripting As CheckBox
    Friend WithEvents enableThirdParty As CheckBox
    Friend WithEvents enableDoNotTrack As CheckBox
    Friend WithEvents useSoftwareRendering As CheckBox
    Friend WithEvents enableSmartScreen As CheckBox
    ''' <summary>
    ''' Friend access lets any code in the same assembly, not only App1, read or replace these
    ''' controls.
    ''' </summary>
    Friend WithEvents disableYouHaveNewAlert As CheckBox
End Class
