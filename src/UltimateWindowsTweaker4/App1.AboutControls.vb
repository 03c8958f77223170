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
    Friend WithEvents dialogGroupBox18 As GroupBox
    Friend WithEvents groupBox15 As GroupBox
    Friend WithEvents disableChangingLockScreenCheck As CheckBox
    Friend WithEvents slideshowDuration As NumericUpDown
    Friend WithEvents disableLockScreen As CheckBox
    Friend WithEvents label31 As Label
    Friend WithEvents label32 As Label
    Friend WithEvents label30 As Label
    Friend WithEvents usePicsWhichCheck As CheckBox
    Friend WithEvents sevenOnBattery As CheckBox
    Friend WithEvents enableSlideshow As CheckBox
    Friend WithEvents aboutPage As TabPage
    Friend WithEvents aboutRichTextBox As RichTextBox
    Friend WithEvents aboutLabel10 As Label
    Friend WithEvents aboutLink2 As LinkLabel
    Friend WithEvents aboutLink1 As LinkLabel
    Friend WithEvents aboutLabel29 As Label
    Friend WithEvents aboutLabel28 As Label
    Friend WithEvents notifyIcon As System.Windows.Forms.NotifyIcon
    Friend WithEvents groupBox19 As GroupBox
    Friend WithEvents Timer1 As Timer
    Friend WithEvents scrollBarWidth As TrackBar
    Friend WithEvents label44 As Label
    Friend WithEvents notificationsDisplay As TrackBar
    Friend WithEvents label45 As Label
    Friend WithEvents disableToastNotify As CheckBox
    Friend WithEvents disableLookFor As CheckBox
    Friend WithEvents runOnStartup As CheckBox
    Friend WithEvents showStatusBar As CheckBox
    Friend WithEvents turnOnSmartScreenFilterCheck As CheckBox
    Friend WithEvents aboutLink4 As LinkLabel
    Friend WithEvents aboutLink3 As LinkLabel
    Friend WithEvents aboutLabel43 As Label
    Friend WithEvents aboutLabel42 As Label
    Friend WithEvents disableAeroPeek As CheckBox
    Friend WithEvents useAutoPlayForAll As CheckBox
    Friend WithEvents disableCad As CheckBox
End Class
