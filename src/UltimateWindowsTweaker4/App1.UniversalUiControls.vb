Partial Class App1
    Inherits System.Windows.Forms.Form

    Friend WithEvents personalizationBox As System.Windows.Forms.CheckBox
    Friend WithEvents sSystemCheck As System.Windows.Forms.CheckBox
    Friend WithEvents narrowDownBox As System.Windows.Forms.CheckBox
    Friend WithEvents commandLink3 As ButtonExtended.CommandLink
    Friend WithEvents commandLink1 As ButtonExtended.CommandLink
    Friend WithEvents aboutLink7 As System.Windows.Forms.LinkLabel
    Friend WithEvents valNumeric As System.Windows.Forms.NumericUpDown
    Friend WithEvents slide5Numeric As System.Windows.Forms.NumericUpDown
    Friend WithEvents slide4Numeric As System.Windows.Forms.NumericUpDown
    Friend WithEvents slide3Numeric As System.Windows.Forms.NumericUpDown
    Friend WithEvents slide2Numeric As System.Windows.Forms.NumericUpDown
    Friend WithEvents slide11Numeric As System.Windows.Forms.NumericUpDown
    Friend WithEvents slide1Numeric As System.Windows.Forms.NumericUpDown
    Friend WithEvents taskbarTransparencyBox As System.Windows.Forms.CheckBox
    Friend WithEvents groupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents inactiveColorButton As System.Windows.Forms.Button
    Friend WithEvents colorLabel As System.Windows.Forms.Label
    Friend WithEvents edgeDownloadLocationTextBox As System.Windows.Forms.TextBox
    Friend WithEvents edgeDefaultDownloadButton As System.Windows.Forms.Button
    Friend WithEvents downloadLocationLabel As System.Windows.Forms.Label
    Friend WithEvents disableQuickActionBox As System.Windows.Forms.CheckBox
    Friend WithEvents groupBox28 As System.Windows.Forms.GroupBox
    Friend WithEvents disableEdgeTabPreBox As System.Windows.Forms.CheckBox
    Friend WithEvents textHideDelayNumeric As System.Windows.Forms.NumericUpDown
    Friend WithEvents textShowDelayNumeric As System.Windows.Forms.NumericUpDown
    Friend WithEvents tabPreHideDelayTrackBar As System.Windows.Forms.TrackBar
    Friend WithEvents tabPreShowDelayTrackBar As System.Windows.Forms.TrackBar
    Friend WithEvents delayLabel33 As System.Windows.Forms.Label
    Friend WithEvents delayLabel18 As System.Windows.Forms.Label
    Friend WithEvents delayLabel36 As System.Windows.Forms.Label
    Friend WithEvents delayLabel34 As System.Windows.Forms.Label
    Friend WithEvents notifDisplayUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents thirdNumeric As System.Windows.Forms.NumericUpDown
    Friend WithEvents secondNumeric As System.Windows.Forms.NumericUpDown
    Friend WithEvents firstNumeric As System.Windows.Forms.NumericUpDown
    Friend WithEvents currentIconSizeNumeric As System.Windows.Forms.NumericUpDown
    Friend WithEvents textScrollWidthNumeric As System.Windows.Forms.NumericUpDown
    Friend WithEvents disableLocationAccess As System.Windows.Forms.CheckBox
End Class
