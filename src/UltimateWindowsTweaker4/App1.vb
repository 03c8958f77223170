Imports System.Runtime.InteropServices

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class App1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Class-level Dim fields are Private and are not WithEvents, so a Handles clause cannot target
    ''' them and any event on them has to be wired with AddHandler. Process implements IDisposable,
    ''' and assigning a new array or reference to these fields does not dispose the instances they
    ''' held before.
    ''' </summary>
    Dim _processes() As Process
    Dim _process As Process
    Dim _selectedTabIndex As Integer
    ''' <summary>
    ''' Kept as Integer so a value returned by FindWindowEx can go straight into ShowWindow, or back
    ''' into FindWindowEx as hwndParent or hwndChildAfter, without conversion. 0 is both the field's
    ''' initial value and FindWindowEx's no-match result, so a 0 here cannot tell a search that has
    ''' not run yet from one that found nothing.
    ''' </summary>
    Dim FirstWindowHandle As Integer
    ''' <summary>
    ''' Same Integer handle convention, and the same double meaning of 0, as FirstWindowHandle.
    ''' </summary>
    Dim SecondWindowHandle As Integer
    Dim _retryCount As Integer
    ''' <summary>
    ''' String fields start as Nothing, not as an empty string. In Visual Basic, comparing with = ""
    ''' treats Nothing as equal to empty, but calling a method on a Nothing string throws
    ''' NullReferenceException.
    ''' </summary>
    Dim _installDirectory As String
    Dim RegistryValueName As String
    Dim _statusText As String
    Dim _exportPath As String
    ''' <summary>
    ''' This plain Dim field is a separate reference from the WithEvents openFileDialog1.
    ''' Settings such as Filter or InitialDirectory made on one do not carry over to the other, and
    ''' only openFileDialog1 can be the target of a Handles clause.
    ''' </summary>
    Dim _openFileDialog As System.Windows.Forms.OpenFileDialog
    ''' <summary>
    ''' An IContainer disposes every component added to it when it is itself disposed. ToolTip,
    ''' Timer and NotifyIcon each have a constructor that takes a container and adds the component
    ''' to it.
    ''' </summary>
    Dim _components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets handler subs bind with a Handles clause. Assigning a new object to a
    ''' WithEvents field detaches those handlers from the old object and attaches them to the new
    ''' one, and assigning Nothing detaches them. Replace one of these fields only when moving its
    ''' handlers along is intended. Friend makes the fields visible to the whole assembly.
    ''' </summary>
    Friend WithEvents _tabControl As System.Windows.Forms.TabControl
    ''' <summary>
    ''' SelectedPath is only meaningful when ShowDialog returns DialogResult.OK. After Cancel it
    ''' keeps whatever value it held before.
    ''' </summary>
    Friend WithEvents _folderBrowserDialog As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents _splitContainer As System.Windows.Forms.SplitContainer
    ''' <summary>
    ''' CheckedChanged fires whenever Checked changes, including when code sets it. Loading current
    ''' settings into these boxes therefore runs their handlers unless something suppresses them.
    ''' Setting Checked to the value it already has raises no event.
    ''' </summary>
    Friend WithEvents _option4CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents _option2CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents _descriptionBox As System.Windows.Forms.RichTextBox
    Friend WithEvents _disableRegeditCheck As System.Windows.Forms.CheckBox
    Friend WithEvents _disableCmdPromptCheck As System.Windows.Forms.CheckBox
    Friend WithEvents _taskbarCheck As System.Windows.Forms.CheckBox
    Friend WithEvents _taskButtonsCheck As System.Windows.Forms.CheckBox
    Friend WithEvents _iconsGroupBox As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' TrackBar.Value must lie between Minimum and Maximum. Assigning a value outside that range,
    ''' for instance one read back from stored settings, throws ArgumentOutOfRangeException and is
    ''' not clamped. Scroll is raised only by user interaction, while ValueChanged is also raised
    ''' when code sets Value.
    ''' </summary>
    Friend WithEvents _delayTimeTrackBar As System.Windows.Forms.TrackBar
    Friend WithEvents _disableUacCheck As System.Windows.Forms.CheckBox
    Friend WithEvents _disableChangingWallpaperCheck As System.Windows.Forms.CheckBox
    Friend WithEvents _disableShutdown As System.Windows.Forms.CheckBox
    Friend WithEvents _disableAbility As System.Windows.Forms.CheckBox
    Friend WithEvents _disableTabletInOutCheck As System.Windows.Forms.CheckBox
    Friend WithEvents _disableSecurityCenterService As System.Windows.Forms.CheckBox
    Friend WithEvents _disableEncryptingFileCheck As System.Windows.Forms.CheckBox
    Friend WithEvents _disablePrefetchService As System.Windows.Forms.CheckBox
    Friend WithEvents _dontShowLowDiskCheck As System.Windows.Forms.CheckBox
    Friend WithEvents _increaseForegroundPriority As System.Windows.Forms.CheckBox
    Friend WithEvents _disableInfoTips As System.Windows.Forms.CheckBox
    Friend WithEvents _disableDisplayPerformance As System.Windows.Forms.CheckBox
    Friend WithEvents _networkGroup As System.Windows.Forms.GroupBox
    Friend WithEvents _enableNetworkAdapterCheck As System.Windows.Forms.CheckBox
    Friend WithEvents _restrictAnonymousAccessCheck As System.Windows.Forms.CheckBox
    Friend WithEvents _hideComputerBrowserCheck As System.Windows.Forms.CheckBox
    Friend WithEvents _disableRecentSharesCheck As System.Windows.Forms.CheckBox
    Friend WithEvents _cursorBlinkTimeLabel As System.Windows.Forms.Label
    Friend WithEvents _cursorTimeLabel As System.Windows.Forms.Label
    Friend WithEvents _universalUiTab As System.Windows.Forms.TabPage
    Friend WithEvents _ieTab As System.Windows.Forms.TabPage
    Friend WithEvents _homePageTextBox As System.Windows.Forms.TextBox
    Friend WithEvents _homePageLabel As System.Windows.Forms.Label
    Friend WithEvents _buttonOne As System.Windows.Forms.Button
    Friend WithEvents _buttonTwo As System.Windows.Forms.Button
    Friend WithEvents _buttonThree As System.Windows.Forms.Button
    Friend WithEvents _turnOffUserCheck As System.Windows.Forms.CheckBox
    Friend WithEvents _turnOffAutoTerminationCheck As System.Windows.Forms.CheckBox
    Friend WithEvents _delPageFileCheck As System.Windows.Forms.CheckBox
    Friend WithEvents _aboutLink5 As System.Windows.Forms.LinkLabel
    Friend WithEvents _aboutLabel47 As System.Windows.Forms.Label
    Friend WithEvents _aboutLink6 As System.Windows.Forms.LinkLabel
    Friend WithEvents _aboutLabel48 As System.Windows.Forms.Label
    Friend WithEvents _contextLabel53 As System.Windows.Forms.Label
    Friend WithEvents _contextLabel52 As System.Windows.Forms.Label
    Friend WithEvents _cmd1Check As System.Windows.Forms.CheckBox
    Friend WithEvents _paint1Check As System.Windows.Forms.CheckBox
    Friend WithEvents _resmonCheck As System.Windows.Forms.CheckBox
    Friend WithEvents _snippingCheck As System.Windows.Forms.CheckBox
    Friend WithEvents _contextLabel55 As System.Windows.Forms.Label
    Friend WithEvents _contextLabel54 As System.Windows.Forms.Label
    Friend WithEvents _taskMgrCheck As System.Windows.Forms.CheckBox
    Friend WithEvents _systemRestoreCheck As System.Windows.Forms.CheckBox
    Friend WithEvents _wmpCheck As System.Windows.Forms.CheckBox
    Friend WithEvents _thisPcTab As System.Windows.Forms.TabPage
    Friend WithEvents _systemThisPcCheck As System.Windows.Forms.CheckBox
    Friend WithEvents _powerOptionsCheck As System.Windows.Forms.CheckBox
    Friend WithEvents _folderOptionsThisPcCheck As System.Windows.Forms.CheckBox
    Friend WithEvents _networkSharingCheck As System.Windows.Forms.CheckBox
    Friend WithEvents _troubleshootingThisPcCheck As System.Windows.Forms.CheckBox
    Friend WithEvents _recycleBinThisPcCheck As System.Windows.Forms.CheckBox
    Friend WithEvents _controlPanelThisPcCheck As System.Windows.Forms.CheckBox
    Friend WithEvents _personalizationThisPcCheck As System.Windows.Forms.CheckBox
    Friend WithEvents _clearClipboardCheck As System.Windows.Forms.CheckBox
    Friend WithEvents _clearClipComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents _restartDesktopCheck As System.Windows.Forms.CheckBox
    Friend WithEvents _shutdownDesktopCheck As System.Windows.Forms.CheckBox
    Friend WithEvents _godModeCheck As System.Windows.Forms.CheckBox
    Friend WithEvents _actionCenterThisPcCheck As System.Windows.Forms.CheckBox
    Friend WithEvents _sysRestoreThisPcCheck As System.Windows.Forms.CheckBox
    Friend WithEvents _oneDriveCheck As System.Windows.Forms.CheckBox
    Friend WithEvents _displayThisPcCheck As System.Windows.Forms.CheckBox
    Friend WithEvents _userAccountsThisPcCheck As System.Windows.Forms.CheckBox
    Friend WithEvents _windows10Tab As System.Windows.Forms.TabPage
    Friend WithEvents _showSignOutCheck As System.Windows.Forms.CheckBox
    Friend WithEvents _showLockCheck As System.Windows.Forms.CheckBox
    Friend WithEvents _showSleepCheck As System.Windows.Forms.CheckBox
    Friend WithEvents _showHibernateCheck As System.Windows.Forms.CheckBox
    Friend WithEvents _hideAllCheck As System.Windows.Forms.CheckBox
    Friend WithEvents _universalAppsTab As System.Windows.Forms.TabPage
    Friend WithEvents _sideUnnamedLink As System.Windows.Forms.LinkLabel
    Friend WithEvents _modNewsCheck As System.Windows.Forms.CheckBox
    Friend WithEvents _recoveryCommandLink As ButtonExtended.CommandLink
    Friend WithEvents _defenderGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents _dismCommandLink As ButtonExtended.CommandLink
    Friend WithEvents _addToContextGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents _fixCommandLink As ButtonExtended.CommandLink
    Friend WithEvents _alarmsClockComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents _restartExplorerAfterCheck As System.Windows.Forms.CheckBox
    Friend WithEvents _sEaseOfAccessCheck As System.Windows.Forms.CheckBox
    Friend WithEvents _disableAppAccessCalendarCheck As System.Windows.Forms.CheckBox
    Friend WithEvents _aboutLink9 As System.Windows.Forms.LinkLabel
    Friend WithEvents _checkByDefaultDoForAllCheck As System.Windows.Forms.CheckBox
    Friend WithEvents _dragDropGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents _castGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents _scanWithDefCheck As System.Windows.Forms.CheckBox
    Friend WithEvents _closeAllTabsCheck As System.Windows.Forms.CheckBox
    Friend WithEvents _hideDefenderIconCheck As System.Windows.Forms.CheckBox

End Class
