Partial Class App1
    Inherits System.Windows.Forms.Form

    Friend WithEvents DocumentsThisPc As System.Windows.Forms.CheckBox
    Friend WithEvents VideosThisPc As System.Windows.Forms.CheckBox
    Friend WithEvents PicturesThisPc As System.Windows.Forms.CheckBox
    Friend WithEvents MusicThisPc As System.Windows.Forms.CheckBox
    Friend WithEvents SfcScan As ButtonExtended.CommandLink
    Friend WithEvents DesktopContextMenu As System.Windows.Forms.TabPage
    ''' <summary>
    ''' With all five Wd boxes cleared, ApplyTweakSelections deletes the whole Defender menu key
    ''' instead of editing its sub-command list.
    ''' </summary>
    Friend WithEvents WdFullScan As System.Windows.Forms.CheckBox
    Friend WithEvents WdQuickScan As System.Windows.Forms.CheckBox
    Friend WithEvents WdSettings As System.Windows.Forms.CheckBox
    Friend WithEvents WdUpdate As System.Windows.Forms.CheckBox
    Friend WithEvents WdOpen As System.Windows.Forms.CheckBox
    Friend WithEvents DefenderCombo As System.Windows.Forms.ComboBox
    Friend WithEvents AddMoveTo As System.Windows.Forms.CheckBox
    Friend WithEvents AddCopyTo As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' Unlike the neighbouring boxes, clearing this one writes an empty extended value on two keys
    ''' rather than deleting a key.
    ''' </summary>
    Friend WithEvents AddOpenCommand As System.Windows.Forms.CheckBox
    Friend WithEvents AddTakeOwnership As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' Add and remove both build the key name from the selected item's text, so removing targets
    ''' whichever item is selected at that time.
    ''' </summary>
    Friend WithEvents DrivesCombo As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' Its selected item is stored as the added item's position, with no error trap if nothing is
    ''' selected.
    ''' </summary>
    Friend WithEvents PositionCombo As System.Windows.Forms.ComboBox
    Friend WithEvents OtherContextMenus As System.Windows.Forms.TabPage
    Friend WithEvents PrivacyTab As System.Windows.Forms.TabPage
    Friend WithEvents Logo As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' Each Mod box enables or disables the Cb combo sharing its suffix through the Sync handlers.
    ''' </summary>
    Friend WithEvents ModOneNote As System.Windows.Forms.CheckBox
    Friend WithEvents ModSettings As System.Windows.Forms.CheckBox
    Friend WithEvents ModAlarmsClock As System.Windows.Forms.CheckBox
    Friend WithEvents ModEdge As System.Windows.Forms.CheckBox
    Friend WithEvents CbOneNote As System.Windows.Forms.ComboBox
    Friend WithEvents CbSettings As System.Windows.Forms.ComboBox
    Friend WithEvents CbAlarmsClock As System.Windows.Forms.ComboBox
    Friend WithEvents CbEdge As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' Refreshed on each control's Enter with that control's tooltip or the default hint, and
    ''' mirrored to TooltipF while that form is visible.
    ''' </summary>
    Friend WithEvents TooltipLabel As System.Windows.Forms.Label
    Friend WithEvents DisableAppTelemetry As System.Windows.Forms.CheckBox
    Friend WithEvents DisablePasswordReveal As System.Windows.Forms.CheckBox
    Friend WithEvents DisableWindowsFeedback As System.Windows.Forms.CheckBox
    Friend WithEvents DisableCortana As System.Windows.Forms.CheckBox
End Class
