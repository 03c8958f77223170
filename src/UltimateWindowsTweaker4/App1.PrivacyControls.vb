Partial Class App1
    Inherits System.Windows.Forms.Form

    Friend WithEvents disableWebSearch As System.Windows.Forms.CheckBox
    Friend WithEvents disableHandDataSharingCheck As System.Windows.Forms.CheckBox
    Friend WithEvents disableAndResetAdidCheck As System.Windows.Forms.CheckBox
    Friend WithEvents disableBiometricsCheck As System.Windows.Forms.CheckBox
    Friend WithEvents disableStepsRecorderCheck As System.Windows.Forms.CheckBox
    Friend WithEvents disableInventoryCollectorCheck As System.Windows.Forms.CheckBox
    Friend WithEvents disableOneDriveCheck As System.Windows.Forms.CheckBox
    Friend WithEvents disableWindowsDefenderCheck As System.Windows.Forms.CheckBox
    Friend WithEvents disableWinMobilityCenterControl As System.Windows.Forms.CheckBox
    Friend WithEvents disableWinErrorReportingCheck As System.Windows.Forms.CheckBox
    Friend WithEvents backgroundWorker3 As System.ComponentModel.BackgroundWorker
    Friend WithEvents headerLabel As System.Windows.Forms.Label
    Friend WithEvents appsUseLightThemeCheck As System.Windows.Forms.CheckBox
    Friend WithEvents showRecentFilesCheck As System.Windows.Forms.CheckBox
    Friend WithEvents showFreqFoldersCheck As System.Windows.Forms.CheckBox
    Friend WithEvents disableWinUpdateSharingCheck As System.Windows.Forms.CheckBox
    Friend WithEvents aboutLink8 As System.Windows.Forms.LinkLabel
    Friend WithEvents footerLabel As System.Windows.Forms.Label
    Friend WithEvents useNewBatteryFlyoutCheck As System.Windows.Forms.CheckBox
    Friend WithEvents useNewVolumeCheck As System.Windows.Forms.CheckBox
    Friend WithEvents disableApplicationTelCheck As System.Windows.Forms.CheckBox
    Friend WithEvents privacyGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents explorerGroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents showSuffixButton As System.Windows.Forms.Button
    Friend WithEvents removeSuffixButton As System.Windows.Forms.Button
    Friend WithEvents suffixLabel As System.Windows.Forms.Label
    Friend WithEvents enableWinPhotoCommandLink As ButtonExtended.CommandLink
    Friend WithEvents oemInfoCommandLink As ButtonExtended.CommandLink
    Friend WithEvents importCommandLink As ButtonExtended.CommandLink
    Friend WithEvents exportCommandLink As ButtonExtended.CommandLink
    Friend WithEvents resmonPerCommandLink As ButtonExtended.CommandLink
    Friend WithEvents disableWiFiSenseCheck As System.Windows.Forms.CheckBox
    Friend WithEvents disableSyncSettingsCheck As System.Windows.Forms.CheckBox
    Friend WithEvents syncGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents RestartExpAfter As System.Windows.Forms.CheckBox
    Friend WithEvents sNetworkInternetCheck As System.Windows.Forms.CheckBox
    Friend WithEvents sDevicesCheck As System.Windows.Forms.CheckBox
    Friend WithEvents sTimeLangCheck As System.Windows.Forms.CheckBox
    Friend WithEvents sAccountsCheck As System.Windows.Forms.CheckBox
    Friend WithEvents sUpdateSecurityCheck As System.Windows.Forms.CheckBox
    Friend WithEvents sPrivacyCheck As System.Windows.Forms.CheckBox
    Friend WithEvents SEaseOfAccess As System.Windows.Forms.CheckBox
End Class
