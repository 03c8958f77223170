Partial Class App1
    Inherits System.Windows.Forms.Form

    Friend WithEvents DocumentsThisPc As System.Windows.Forms.CheckBox
    Friend WithEvents VideosThisPc As System.Windows.Forms.CheckBox
    Friend WithEvents PicturesThisPc As System.Windows.Forms.CheckBox
    Friend WithEvents MusicThisPc As System.Windows.Forms.CheckBox
    Friend WithEvents SfcScan As ButtonExtended.CommandLink
    Friend WithEvents RecoveryLink As ButtonExtended.CommandLink
    Friend WithEvents SystemRestoreLink As ButtonExtended.CommandLink
    Friend WithEvents DesktopContextMenu As System.Windows.Forms.TabPage
    Friend WithEvents DesktopGroup As System.Windows.Forms.GroupBox
    Friend WithEvents WdFullScan As System.Windows.Forms.CheckBox
    Friend WithEvents WdQuickScan As System.Windows.Forms.CheckBox
    Friend WithEvents WdSettings As System.Windows.Forms.CheckBox
    Friend WithEvents WdUpdate As System.Windows.Forms.CheckBox
    Friend WithEvents WdOpen As System.Windows.Forms.CheckBox
    Friend WithEvents DefenderCombo As System.Windows.Forms.ComboBox
    Friend WithEvents DefenderLabel As System.Windows.Forms.Label
    Friend WithEvents DismLink As ButtonExtended.CommandLink
    Friend WithEvents ContextMenuGroup As System.Windows.Forms.GroupBox
    Friend WithEvents AddMoveTo As System.Windows.Forms.CheckBox
    Friend WithEvents AddCopyTo As System.Windows.Forms.CheckBox
    Friend WithEvents AddOpenCommand As System.Windows.Forms.CheckBox
    Friend WithEvents AddTakeOwnership As System.Windows.Forms.CheckBox
    Friend WithEvents DriveGroup As System.Windows.Forms.GroupBox
    Friend WithEvents DriveLabel As System.Windows.Forms.Label
    Friend WithEvents DrivesCombo As System.Windows.Forms.ComboBox
    Friend WithEvents RemoveLink As ButtonExtended.CommandLink
    Friend WithEvents AddLink As ButtonExtended.CommandLink
    Friend WithEvents PositionLabel As System.Windows.Forms.Label
    Friend WithEvents PositionCombo As System.Windows.Forms.ComboBox
    Friend WithEvents ExtraLink As ButtonExtended.CommandLink
    Friend WithEvents OtherContextMenus As System.Windows.Forms.TabPage
    Friend WithEvents PrivacyTab As System.Windows.Forms.TabPage
    Friend WithEvents ReservedLink As ButtonExtended.CommandLink
    Friend WithEvents Logo As System.Windows.Forms.PictureBox
    Friend WithEvents ModOneNote As System.Windows.Forms.CheckBox
    Friend WithEvents ModSettings As System.Windows.Forms.CheckBox
    Friend WithEvents ModAlarmsClock As System.Windows.Forms.CheckBox
    Friend WithEvents ModEdge As System.Windows.Forms.CheckBox
    Friend WithEvents CbOneNote As System.Windows.Forms.ComboBox
    Friend WithEvents CbSettings As System.Windows.Forms.ComboBox
    Friend WithEvents CbAlarmsClock As System.Windows.Forms.ComboBox
    Friend WithEvents CbEdge As System.Windows.Forms.ComboBox
    Friend WithEvents TooltipLabel As System.Windows.Forms.Label
    Friend WithEvents DisableAppTelemetry As System.Windows.Forms.CheckBox
    Friend WithEvents DisablePasswordReveal As System.Windows.Forms.CheckBox
    Friend WithEvents DisableWindowsFeedback As System.Windows.Forms.CheckBox
    Friend WithEvents DisableCortana As System.Windows.Forms.CheckBox

    ''' <summary>
    ''' SendMessage does not return until the receiving window has handled the message, and its
    ''' result is whatever that window returns, so the meaning depends on msg.
    ''' </summary>
    ''' <summary>
    ''' With Auto, strings marshal as Unicode on Windows NT. A zero parent searches top-level
    ''' windows, a zero child-after starts from the first window, and Nothing for class or title
    ''' matches any. Zero comes back when nothing matches.
    ''' </summary>
    ''' <summary>
    ''' The result is nonzero only if the window was visible before the call; it does not report
    ''' whether the call succeeded.
    ''' </summary>
End Class
