Partial Class App1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' WithEvents lets Handles clauses attach to these controls. Assigning a new control to a field
    ''' moves its handlers to the new one.
    ''' </summary>
    Friend WithEvents enableTileLock As CheckBox
    Friend WithEvents enableUserSwitching As CheckBox
    Friend WithEvents enableFirstSignIn As CheckBox
    Friend WithEvents pictureBox3 As PictureBox
    Friend WithEvents label21 As Label
    Friend WithEvents dontReplaceCmd As CheckBox
    Friend WithEvents groupBox15 As GroupBox
    Friend WithEvents slideshowDuration As NumericUpDown
    Friend WithEvents disableLockScreen As CheckBox
    Friend WithEvents label31 As Label
    Friend WithEvents label32 As Label
    Friend WithEvents label30 As Label
    Friend WithEvents sevenOnBattery As CheckBox
    Friend WithEvents enableSlideshow As CheckBox
    Friend WithEvents aboutPage As TabPage
    Friend WithEvents notifyIcon As System.Windows.Forms.NotifyIcon
    Friend WithEvents groupBox19 As GroupBox
    Friend WithEvents Timer1 As Timer
    ''' <summary>
    ''' Visual Basic names ignore case, so TabAdditional reads this same control as ScrollBarWidth.
    ''' It puts its Value after ScrollSizePrefix and writes that text to both the scroll width and
    ''' the scroll height.
    ''' </summary>
    Friend WithEvents scrollBarWidth As TrackBar
    Friend WithEvents label44 As Label
    Friend WithEvents notificationsDisplay As TrackBar
    Friend WithEvents label45 As Label
    Friend WithEvents disableToastNotify As CheckBox
    Friend WithEvents disableLookFor As CheckBox
    ''' <summary>
    ''' TabAdditional reads this field as RunOnStartup. It applies the Checked state on every call,
    ''' whether or not the box was changed.
    ''' </summary>
    Friend WithEvents runOnStartup As CheckBox
    Friend WithEvents showStatusBar As CheckBox
    Friend WithEvents disableAeroPeek As CheckBox
    ''' <summary>
    ''' This is the UseAutoPlayForAll that TabAdditional reads. Ticked writes 1 and unticked writes
    ''' 0, so the value is kept rather than deleted.
    ''' </summary>
    Friend WithEvents useAutoPlayForAll As CheckBox
    Friend WithEvents disableCad As CheckBox
End Class
