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
    ''' This plain Dim field is a separate reference from the WithEvents _openFileDialog1 below.
    ''' Settings such as Filter or InitialDirectory made on one do not carry over to the other, and
    ''' only _openFileDialog1 can be the target of a Handles clause.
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
    Friend WithEvents _sysInfoPage As System.Windows.Forms.TabPage
    Friend WithEvents _osLabel As System.Windows.Forms.Label
    Friend WithEvents _splitContainer As System.Windows.Forms.SplitContainer
    Friend WithEvents _processorLabel As System.Windows.Forms.Label
    Friend WithEvents _systemTypeLabel As System.Windows.Forms.Label
    Friend WithEvents _ramLabel As System.Windows.Forms.Label
    Friend WithEvents _usernameLabel As System.Windows.Forms.Label
    Friend WithEvents _userAccountsPage As System.Windows.Forms.TabPage
    Friend WithEvents _actionButton As System.Windows.Forms.Button
    Friend WithEvents _mainGroupBox As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' CheckedChanged fires whenever Checked changes, including when code sets it. Loading current
    ''' settings into these boxes therefore runs their handlers unless something suppresses them.
    ''' Setting Checked to the value it already has raises no event.
    ''' </summary>
    Friend WithEvents _option4CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents _option2CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents _firstOptionCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents _secondaryGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents _descriptionLabel As System.Windows.Forms.Label
    Friend WithEvents _descriptionBox As System.Windows.Forms.RichTextBox
    Friend WithEvents _inputTextBox As System.Windows.Forms.TextBox
    Friend WithEvents _detailLabel As System.Windows.Forms.Label
    Friend WithEvents _detailValueLabel As System.Windows.Forms.Label
    Friend WithEvents _securityPage As System.Windows.Forms.TabPage
    Friend WithEvents _securityGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents _disableRegeditCheck As System.Windows.Forms.CheckBox
    Friend WithEvents _disableCmdPromptCheck As System.Windows.Forms.CheckBox
    Friend WithEvents _disableWinKeyShortcuts As System.Windows.Forms.CheckBox
    Friend WithEvents _disableTaskManager As System.Windows.Forms.CheckBox
    Friend WithEvents _disableControlPanel As System.Windows.Forms.CheckBox
    Friend WithEvents _disableSystemRestore As System.Windows.Forms.CheckBox
    Friend WithEvents _taskbarPage As System.Windows.Forms.TabPage
    Friend WithEvents _taskbarGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents _clockForever As System.Windows.Forms.CheckBox
    Friend WithEvents _taskbarCheck As System.Windows.Forms.CheckBox
    Friend WithEvents _taskButtonsCheck As System.Windows.Forms.CheckBox
    Friend WithEvents _networkIcon As System.Windows.Forms.CheckBox
    Friend WithEvents _volumeIcon As System.Windows.Forms.CheckBox
    Friend WithEvents _notifyArea As System.Windows.Forms.CheckBox
    Friend WithEvents _iconsGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents _marginGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents _delayLabel As System.Windows.Forms.Label
    ''' <summary>
    ''' TrackBar.Value must lie between Minimum and Maximum. Assigning a value outside that range,
    ''' for instance one read back from stored settings, throws ArgumentOutOfRangeException and is
    ''' not clamped. Scroll is raised only by user interaction, while ValueChanged is also raised
    ''' when code sets Value.
    ''' </summary>
    Friend WithEvents _delayTimeTrackBar As System.Windows.Forms.TrackBar
    Friend WithEvents _rightMarginLabel As System.Windows.Forms.Label
    Friend WithEvents _rightMarginTrackBar As System.Windows.Forms.TrackBar
    Friend WithEvents _leftMarginLabel As System.Windows.Forms.Label
    Friend WithEvents _leftMarginTrackBar As System.Windows.Forms.TrackBar
    Friend WithEvents _bottomMarginLabel As System.Windows.Forms.Label
    Friend WithEvents _bottomMarginTrackBar As System.Windows.Forms.TrackBar
    Friend WithEvents _label13 As System.Windows.Forms.Label
    Friend WithEvents _topMarginBar As System.Windows.Forms.TrackBar
    Friend WithEvents _label12 As System.Windows.Forms.Label
    Friend WithEvents _applyButton2 As System.Windows.Forms.Button
    Friend WithEvents _label11 As System.Windows.Forms.Label
    Friend WithEvents _minThumbnailBar As System.Windows.Forms.TrackBar
    Friend WithEvents _maxThumbnailBar As System.Windows.Forms.TrackBar
    Friend WithEvents _openFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents _performanceTab As System.Windows.Forms.TabPage
    Friend WithEvents _firstBar As System.Windows.Forms.TrackBar
    Friend WithEvents _firstBarLabel As System.Windows.Forms.Label
    Friend WithEvents _secondBar As System.Windows.Forms.TrackBar
    Friend WithEvents _label25 As System.Windows.Forms.Label
    Friend WithEvents _thirdBar As System.Windows.Forms.TrackBar
    Friend WithEvents _label26 As System.Windows.Forms.Label
    Friend WithEvents _autoEndNonResponCheck As System.Windows.Forms.CheckBox
    Friend WithEvents _restartShellAutoCheck As System.Windows.Forms.CheckBox
    Friend WithEvents _alwaysUnloadDllsCheck As System.Windows.Forms.CheckBox
    Friend WithEvents _disableAutomaticFolderViewCheck As System.Windows.Forms.CheckBox
    Friend WithEvents _explorerGroupBox As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' ComboBox.SelectedIndex is -1 when nothing is selected, and SelectedIndexChanged also fires
    ''' when code sets the index. Unless DropDownStyle is DropDownList, Text can hold a typed value
    ''' that is not in Items.
    ''' </summary>
    Friend WithEvents _comboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents _explorerLabel As System.Windows.Forms.Label
    Friend WithEvents _removeActionCenterCheck As System.Windows.Forms.CheckBox
    Friend WithEvents _groupBox11 As System.Windows.Forms.GroupBox
    Friend WithEvents _disableUpdatingGroupCheck As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' LinkLabel raises LinkClicked but does not mark the link as visited by itself. LinkVisited
    ''' changes the link's colour only when code sets it.
    ''' </summary>
    Friend WithEvents _sidePerformanceLink As System.Windows.Forms.LinkLabel
    Friend WithEvents _sideUserLink As System.Windows.Forms.LinkLabel
    Friend WithEvents _sideCustomizaLink As System.Windows.Forms.LinkLabel
    Friend WithEvents _sideSecurityLink As System.Windows.Forms.LinkLabel
    Friend WithEvents _sideIeLink As System.Windows.Forms.LinkLabel
    Friend WithEvents _sideSysInfoLink As System.Windows.Forms.LinkLabel
    Friend WithEvents _fileExplorerTab As System.Windows.Forms.TabPage
    Friend WithEvents _showWindowsVersionCheck As System.Windows.Forms.CheckBox
    Friend WithEvents _enableAutoColorizationCheck As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' One ToolTip instance supplies text for many controls through SetToolTip. The text is keyed
    ''' by control, so setting it again for the same control replaces the earlier text.
    ''' </summary>
    Friend WithEvents _toolTip As System.Windows.Forms.ToolTip
    Friend WithEvents _disableExplorerContextMenuCheck As System.Windows.Forms.CheckBox
    Friend WithEvents _disableFolderOptionsMenuCheck As System.Windows.Forms.CheckBox
    Friend WithEvents _restrictAccessToTaskbarAndStartCheck As System.Windows.Forms.CheckBox
    Friend WithEvents _disableAccessToTaskbarConCheck As System.Windows.Forms.CheckBox
    Friend WithEvents _sideAdditionalLink As System.Windows.Forms.LinkLabel
    Friend WithEvents _additionalTab As System.Windows.Forms.TabPage
    Friend WithEvents _disableUacCheck As System.Windows.Forms.CheckBox
    Friend WithEvents _disableChangingWallpaperCheck As System.Windows.Forms.CheckBox
    Friend WithEvents _disableShutdown As System.Windows.Forms.CheckBox
    Friend WithEvents _disableAbility As System.Windows.Forms.CheckBox
    Friend WithEvents _turnOffSearchIndexer As System.Windows.Forms.CheckBox
    Friend WithEvents _disableWinTime As System.Windows.Forms.CheckBox
    Friend WithEvents _disableTabletInOutCheck As System.Windows.Forms.CheckBox
    Friend WithEvents _disableSecurityCenterService As System.Windows.Forms.CheckBox
    Friend WithEvents _useSmallTaskbarIcons As System.Windows.Forms.CheckBox
    Friend WithEvents _hideInactiveIcons As System.Windows.Forms.CheckBox
    Friend WithEvents _disableAdminShares As System.Windows.Forms.CheckBox
    Friend WithEvents _disableSnapIns As System.Windows.Forms.CheckBox
    Friend WithEvents _disableAutoLogon As System.Windows.Forms.CheckBox
    Friend WithEvents _disableEncryptingFileCheck As System.Windows.Forms.CheckBox
    Friend WithEvents _disablePrefetchService As System.Windows.Forms.CheckBox
    Friend WithEvents _dontShowLowDiskCheck As System.Windows.Forms.CheckBox
    Friend WithEvents _increaseForegroundPriority As System.Windows.Forms.CheckBox
    Friend WithEvents _disableInfoTips As System.Windows.Forms.CheckBox
    Friend WithEvents _disableDisplayPerformance As System.Windows.Forms.CheckBox
    Friend WithEvents _removeBattery As System.Windows.Forms.CheckBox
    Friend WithEvents _networkGroup As System.Windows.Forms.GroupBox
    Friend WithEvents _enableNetworkAdapterCheck As System.Windows.Forms.CheckBox
    Friend WithEvents _restrictAnonymousAccessCheck As System.Windows.Forms.CheckBox
    Friend WithEvents _hideComputerBrowserCheck As System.Windows.Forms.CheckBox
    Friend WithEvents _disableRecentSharesCheck As System.Windows.Forms.CheckBox
    Friend WithEvents _preventNetworkAutoDiscovery As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' NumericUpDown.Value is a Decimal, and setting it outside Minimum to Maximum throws
    ''' ArgumentOutOfRangeException. Converting it with CInt rounds half to even, so 2.5 becomes 2
    ''' and 3.5 becomes 4.
    ''' </summary>
    Friend WithEvents _cursorBlinkingTime As System.Windows.Forms.NumericUpDown
    Friend WithEvents _blinkingCursorWidth As System.Windows.Forms.NumericUpDown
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
    Friend WithEvents _hidePreviewPane As System.Windows.Forms.CheckBox
    Friend WithEvents _disableSmoothScrollCheck As System.Windows.Forms.CheckBox
    Friend WithEvents _disableAeroShake As System.Windows.Forms.CheckBox
    Friend WithEvents _lastActiveWindow As System.Windows.Forms.CheckBox
    Friend WithEvents _launchFoldersInNewWindow As System.Windows.Forms.CheckBox
    Friend WithEvents _disableAeroSnap As System.Windows.Forms.CheckBox
    Friend WithEvents _disableSwitching As System.Windows.Forms.CheckBox
    Friend WithEvents _choiceComboBox3 As System.Windows.Forms.ComboBox
    Friend WithEvents _choiceLabel20 As System.Windows.Forms.Label
    Friend WithEvents _enableVirtualization As System.Windows.Forms.CheckBox
    Friend WithEvents _enableAdminApproval As System.Windows.Forms.CheckBox
    Friend WithEvents _enableDetectionCheck As System.Windows.Forms.CheckBox
    Friend WithEvents _aboutLink As System.Windows.Forms.LinkLabel
    Friend WithEvents _enableVerbose As System.Windows.Forms.CheckBox
    Friend WithEvents _choiceComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents _choiceLabel19 As System.Windows.Forms.Label
    Friend WithEvents _ieGroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents _enableMenuBar As System.Windows.Forms.CheckBox
    Friend WithEvents _enableSuggestedSites As System.Windows.Forms.CheckBox
    Friend WithEvents _enableCaret As System.Windows.Forms.CheckBox
    Friend WithEvents _warnOnClosingMultipleCheck As System.Windows.Forms.CheckBox
    Friend WithEvents _speedUpIe As System.Windows.Forms.CheckBox
    Friend WithEvents _showTabsBelowAddressBar As System.Windows.Forms.CheckBox
    Friend WithEvents _useClearType As System.Windows.Forms.CheckBox
    Friend WithEvents _notifyWhenDownloadCompletes As System.Windows.Forms.CheckBox
    Friend WithEvents _autoHideTabBar As System.Windows.Forms.CheckBox
    Friend WithEvents _loadInFullScreen As System.Windows.Forms.CheckBox
    Friend WithEvents _disableScriptingJavaCheck As System.Windows.Forms.CheckBox
    Friend WithEvents _disableActiveScripting As System.Windows.Forms.CheckBox
    Friend WithEvents _clearCacheOnCheck As System.Windows.Forms.CheckBox
    Friend WithEvents _disableCompatibilityCheck As System.Windows.Forms.CheckBox
    Friend WithEvents _eighthGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents _enableThirdParty As System.Windows.Forms.CheckBox
    Friend WithEvents _enableDoNotTrack As System.Windows.Forms.CheckBox
    Friend WithEvents _fourteenthGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents _disableScriptDebugCheck As System.Windows.Forms.CheckBox
    Friend WithEvents _showHttpErrorCheck As System.Windows.Forms.CheckBox
    Friend WithEvents _useSoftwareRendering As System.Windows.Forms.CheckBox
    Friend WithEvents _enableSmoothCheck As System.Windows.Forms.CheckBox
    Friend WithEvents _enableDomCheck As System.Windows.Forms.CheckBox
    Friend WithEvents _enableAutoImCheck As System.Windows.Forms.CheckBox
    Friend WithEvents _checkExecSignCheck As System.Windows.Forms.CheckBox
    Friend WithEvents _allowRunningExecCheck As System.Windows.Forms.CheckBox
    Friend WithEvents _enableSmartScreen As System.Windows.Forms.CheckBox
    Friend WithEvents _disableYouHaveNewAlert As System.Windows.Forms.CheckBox
    Friend WithEvents _enableTileLock As System.Windows.Forms.CheckBox
    Friend WithEvents _enableUserSwitching As System.Windows.Forms.CheckBox
    Friend WithEvents _enableFirstSignIn As System.Windows.Forms.CheckBox
    Friend WithEvents _pictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents _label21 As System.Windows.Forms.Label
    Friend WithEvents _dontReplaceCmd As System.Windows.Forms.CheckBox
    Friend WithEvents _dialogGroupBox18 As System.Windows.Forms.GroupBox
    Friend WithEvents _groupBox15 As System.Windows.Forms.GroupBox
    Friend WithEvents _disableChangingLockScreenCheck As System.Windows.Forms.CheckBox
    Friend WithEvents _slideshowDuration As System.Windows.Forms.NumericUpDown
    Friend WithEvents _disableLockScreen As System.Windows.Forms.CheckBox
    Friend WithEvents _label31 As System.Windows.Forms.Label
    Friend WithEvents _label32 As System.Windows.Forms.Label
    Friend WithEvents _label30 As System.Windows.Forms.Label
    Friend WithEvents _usePicsWhichCheck As System.Windows.Forms.CheckBox
    Friend WithEvents _sevenOnBattery As System.Windows.Forms.CheckBox
    Friend WithEvents _enableSlideshow As System.Windows.Forms.CheckBox
    Friend WithEvents _aboutPage As System.Windows.Forms.TabPage
    Friend WithEvents _aboutRichTextBox As System.Windows.Forms.RichTextBox
    Friend WithEvents _aboutLabel10 As System.Windows.Forms.Label
    Friend WithEvents _aboutLink2 As System.Windows.Forms.LinkLabel
    Friend WithEvents _aboutLink1 As System.Windows.Forms.LinkLabel
    Friend WithEvents _aboutLabel29 As System.Windows.Forms.Label
    Friend WithEvents _aboutLabel28 As System.Windows.Forms.Label
    ''' <summary>
    ''' A NotifyIcon stays in the notification area while Visible is True. If the process ends
    ''' without hiding or disposing it, the icon can remain there until the pointer passes over it.
    ''' </summary>
    Friend WithEvents _notifyIcon As System.Windows.Forms.NotifyIcon
    Friend WithEvents _groupBox19 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' System.Windows.Forms.Timer raises Tick on the UI thread through the message loop. A long
    ''' Tick handler freezes the window, and ticks do not overlap unless the handler pumps messages.
    ''' Its accuracy is about 55 ms, so Interval values below that do not fire any faster.
    ''' </summary>
    Friend WithEvents _timer1 As System.Windows.Forms.Timer
    Friend WithEvents _scrollBarWidth As System.Windows.Forms.TrackBar
    Friend WithEvents _label44 As System.Windows.Forms.Label
    Friend WithEvents _notificationsDisplay As System.Windows.Forms.TrackBar
    Friend WithEvents _label45 As System.Windows.Forms.Label
    Friend WithEvents _disableToastNotify As System.Windows.Forms.CheckBox
    Friend WithEvents _disableLookFor As System.Windows.Forms.CheckBox
    Friend WithEvents _runOnStartup As System.Windows.Forms.CheckBox
    Friend WithEvents _showStatusBar As System.Windows.Forms.CheckBox
    Friend WithEvents _turnOnSmartScreenFilterCheck As System.Windows.Forms.CheckBox
    Friend WithEvents _aboutLink4 As System.Windows.Forms.LinkLabel
    Friend WithEvents _aboutLink3 As System.Windows.Forms.LinkLabel
    Friend WithEvents _aboutLabel43 As System.Windows.Forms.Label
    Friend WithEvents _aboutLabel42 As System.Windows.Forms.Label
    Friend WithEvents _disableAeroPeek As System.Windows.Forms.CheckBox
    Friend WithEvents _useAutoPlayForAll As System.Windows.Forms.CheckBox
    Friend WithEvents _disableCad As System.Windows.Forms.CheckBox
    Friend WithEvents _enableNtlm2 As System.Windows.Forms.CheckBox
    Friend WithEvents _setGlobalNetworkOff As System.Windows.Forms.CheckBox
    Friend WithEvents _disableDefaultAdminAnd As System.Windows.Forms.CheckBox
    Friend WithEvents _hideEntire As System.Windows.Forms.CheckBox
    Friend WithEvents _restoreLastOpened As System.Windows.Forms.CheckBox
    Friend WithEvents _enableCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents _disableSuperFetch As System.Windows.Forms.CheckBox
    Friend WithEvents _disablePrinterSpool As System.Windows.Forms.CheckBox
    Friend WithEvents _disableWinUpdate As System.Windows.Forms.CheckBox
    Friend WithEvents _delPageFileCheck As System.Windows.Forms.CheckBox
    Friend WithEvents _integrateToDesktop As System.Windows.Forms.CheckBox
    Friend WithEvents _aboutLink5 As System.Windows.Forms.LinkLabel
    Friend WithEvents _aboutLabel47 As System.Windows.Forms.Label
    Friend WithEvents _aboutLink6 As System.Windows.Forms.LinkLabel
    Friend WithEvents _aboutLabel48 As System.Windows.Forms.Label
    Friend WithEvents _removeShortArrows As System.Windows.Forms.Button
    Friend WithEvents _weiLabel As System.Windows.Forms.Label
    Friend WithEvents _desktopContextMenuTab As System.Windows.Forms.TabPage
    Friend WithEvents _calculatorCheck As System.Windows.Forms.CheckBox
    Friend WithEvents _calculatorCombo As System.Windows.Forms.ComboBox
    Friend WithEvents _contextLabel53 As System.Windows.Forms.Label
    Friend WithEvents _contextLabel52 As System.Windows.Forms.Label
    Friend WithEvents _cmdCombo As System.Windows.Forms.ComboBox
    Friend WithEvents _cmd1Check As System.Windows.Forms.CheckBox
    Friend WithEvents _ieCombo As System.Windows.Forms.ComboBox
    Friend WithEvents _ieContextCheck As System.Windows.Forms.CheckBox
    Friend WithEvents _magnifierCombo As System.Windows.Forms.ComboBox
    Friend WithEvents _magnifierCheck As System.Windows.Forms.CheckBox
    Friend WithEvents _narratorCombo As System.Windows.Forms.ComboBox
    Friend WithEvents _narratorCheck As System.Windows.Forms.CheckBox
    Friend WithEvents _notepadCombo As System.Windows.Forms.ComboBox
    Friend WithEvents _notepadCheck As System.Windows.Forms.CheckBox
    Friend WithEvents _onScreenCombo As System.Windows.Forms.ComboBox
    Friend WithEvents _onScreenCheck As System.Windows.Forms.CheckBox
    Friend WithEvents _paintCombo As System.Windows.Forms.ComboBox
    Friend WithEvents _paint1Check As System.Windows.Forms.CheckBox
    Friend WithEvents _powerShellCombo As System.Windows.Forms.ComboBox
    Friend WithEvents _powerShellCheck As System.Windows.Forms.CheckBox
    Friend WithEvents _regeditCombo As System.Windows.Forms.ComboBox
    Friend WithEvents _regeditCheck As System.Windows.Forms.CheckBox
    Friend WithEvents _remoteCombo As System.Windows.Forms.ComboBox
    Friend WithEvents _remoteDesktopCheck As System.Windows.Forms.CheckBox
    Friend WithEvents _resmonComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents _resmonCheck As System.Windows.Forms.CheckBox
    Friend WithEvents _snippingComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents _snippingCheck As System.Windows.Forms.CheckBox
    Friend WithEvents _contextLabel55 As System.Windows.Forms.Label
    Friend WithEvents _contextLabel54 As System.Windows.Forms.Label
    Friend WithEvents _taskMgrComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents _taskMgrCheck As System.Windows.Forms.CheckBox
    Friend WithEvents _systemRestoreComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents _systemRestoreCheck As System.Windows.Forms.CheckBox
    Friend WithEvents _wmpComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents _wmpCheck As System.Windows.Forms.CheckBox
    Friend WithEvents _thisPcTab As System.Windows.Forms.TabPage
    Friend WithEvents _systemThisPcCheck As System.Windows.Forms.CheckBox
    Friend WithEvents _powerOptionsCheck As System.Windows.Forms.CheckBox
    Friend WithEvents _folderOptionsThisPcCheck As System.Windows.Forms.CheckBox
    Friend WithEvents _networkSharingCheck As System.Windows.Forms.CheckBox
    Friend WithEvents _programsAndFeaturesThisPcCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents _troubleshootingThisPcCheck As System.Windows.Forms.CheckBox
    Friend WithEvents _recycleBinThisPcCheck As System.Windows.Forms.CheckBox
    Friend WithEvents _controlPanelThisPcCheck As System.Windows.Forms.CheckBox
    Friend WithEvents _personalizationThisPcCheck As System.Windows.Forms.CheckBox
    Friend WithEvents _clearClipboardCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents _clearClipboardCheck As System.Windows.Forms.CheckBox
    Friend WithEvents _clearClipComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents _restartDesktopCheck As System.Windows.Forms.CheckBox
    Friend WithEvents _shutdownDesktopCheck As System.Windows.Forms.CheckBox
    Friend WithEvents _restartComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents _shutdownComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents _godModeCheck As System.Windows.Forms.CheckBox
    Friend WithEvents _godModeComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents _actionCenterThisPcCheck As System.Windows.Forms.CheckBox
    Friend WithEvents _sysRestoreThisPcCheck As System.Windows.Forms.CheckBox
    Friend WithEvents _oneDriveCheck As System.Windows.Forms.CheckBox
    Friend WithEvents _displayThisPcCheck As System.Windows.Forms.CheckBox
    Friend WithEvents _userAccountsThisPcCheck As System.Windows.Forms.CheckBox
    Friend WithEvents _windows10Tab As System.Windows.Forms.TabPage
    Friend WithEvents _enableAccessToCameraCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents _groupBox22 As System.Windows.Forms.GroupBox
    Friend WithEvents _showSignOutCheck As System.Windows.Forms.CheckBox
    Friend WithEvents _showLockCheck As System.Windows.Forms.CheckBox
    Friend WithEvents _showSleepCheck As System.Windows.Forms.CheckBox
    Friend WithEvents _showHibernateCheck As System.Windows.Forms.CheckBox
    Friend WithEvents _hideAllCheck As System.Windows.Forms.CheckBox
    Friend WithEvents _universalAppsTab As System.Windows.Forms.TabPage
    Friend WithEvents _sideUnnamedLink As System.Windows.Forms.LinkLabel
    Friend WithEvents _modNewsCheck As System.Windows.Forms.CheckBox
    Friend WithEvents _modNewsCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents _newsComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents _travelLabel As System.Windows.Forms.Label
    Friend WithEvents _modTravelCheck As System.Windows.Forms.CheckBox
    Friend WithEvents _travelComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents _modStoreCheck As System.Windows.Forms.CheckBox
    Friend WithEvents _modVideoCheck As System.Windows.Forms.CheckBox
    Friend WithEvents _calendarCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents _modSportsCheck As System.Windows.Forms.CheckBox
    Friend WithEvents _modWeatherCheck As System.Windows.Forms.CheckBox
    Friend WithEvents _gamesCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents _financeCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents _modMusicCheck As System.Windows.Forms.CheckBox
    Friend WithEvents _mailCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents _modPeopleCheck As System.Windows.Forms.CheckBox
    Friend WithEvents _mapsCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents _storeComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents _videoComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents _sectionLabel63 As System.Windows.Forms.Label
    Friend WithEvents _calendarComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents _sportsComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents _weatherComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents _gamesComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents _financeComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents _musicComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents _mailComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents _peopleComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents _mapsComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents _mapsLabel62 As System.Windows.Forms.Label
    Friend WithEvents _modReadingListCheck As System.Windows.Forms.CheckBox
    Friend WithEvents _readingListComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents _groupBox23 As System.Windows.Forms.GroupBox
    Friend WithEvents _iconSizeTrackBar As System.Windows.Forms.TrackBar
    Friend WithEvents _iconSizeLabel As System.Windows.Forms.Label
    Friend WithEvents _convertIntoTilesCheck As System.Windows.Forms.CheckBox
    Friend WithEvents _fileExplorer2Tab As System.Windows.Forms.TabPage
    Friend WithEvents _animationsGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents _disableAnimationsButton As System.Windows.Forms.Button
    Friend WithEvents _enableAnimationsButton As System.Windows.Forms.Button
    Friend WithEvents _createContextComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents _createRestoreContextCheck As System.Windows.Forms.CheckBox
    Friend WithEvents _createContextLabel As System.Windows.Forms.Label
    ''' <summary>
    ''' BackgroundWorker runs DoWork on a thread-pool thread, where controls on this form must not
    ''' be touched. ProgressChanged and RunWorkerCompleted are raised on the thread that called
    ''' RunWorkerAsync when that thread has a Windows Forms synchronization context, so UI updates
    ''' belong in those handlers. Calling RunWorkerAsync while IsBusy is True throws
    ''' InvalidOperationException, so each worker runs one job at a time.
    ''' </summary>
    Friend WithEvents _backgroundWorker1 As System.ComponentModel.BackgroundWorker
    Friend WithEvents _backgroundWorker2 As System.ComponentModel.BackgroundWorker
    Friend WithEvents _buttonGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents _actionButton8 As System.Windows.Forms.Button
    Friend WithEvents _actionButton7 As System.Windows.Forms.Button
    Friend WithEvents _thisPcGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents _desktopThisPcCheck As System.Windows.Forms.CheckBox
    Friend WithEvents _downloadsThisPc As System.Windows.Forms.CheckBox
    Friend WithEvents _documentsThisPc As System.Windows.Forms.CheckBox
    Friend WithEvents _videosThisPc As System.Windows.Forms.CheckBox
    Friend WithEvents _picturesThisPc As System.Windows.Forms.CheckBox
    Friend WithEvents _musicThisPc As System.Windows.Forms.CheckBox
    Friend WithEvents _sfcScan As ButtonExtended.CommandLink
    Friend WithEvents _recoveryCommandLink As ButtonExtended.CommandLink
    Friend WithEvents _systemRestoreCommandLink As ButtonExtended.CommandLink
    Friend WithEvents _desktopContextMenu As System.Windows.Forms.TabPage
    Friend WithEvents _defenderGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents _wdFullScan As System.Windows.Forms.CheckBox
    Friend WithEvents _wdQuickScan As System.Windows.Forms.CheckBox
    Friend WithEvents _wdSettings As System.Windows.Forms.CheckBox
    Friend WithEvents _wdUpdate As System.Windows.Forms.CheckBox
    Friend WithEvents _wdOpen As System.Windows.Forms.CheckBox
    Friend WithEvents _defenderCombo As System.Windows.Forms.ComboBox
    Friend WithEvents _defenderLabel As System.Windows.Forms.Label
    Friend WithEvents _dismCommandLink As ButtonExtended.CommandLink
    Friend WithEvents _addToContextGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents _addMoveTo As System.Windows.Forms.CheckBox
    Friend WithEvents _addCopyTo As System.Windows.Forms.CheckBox
    Friend WithEvents _addOpenCommand As System.Windows.Forms.CheckBox
    Friend WithEvents _addTakeOwnership As System.Windows.Forms.CheckBox
    Friend WithEvents _driveGroup As System.Windows.Forms.GroupBox
    Friend WithEvents _driveLabel As System.Windows.Forms.Label
    Friend WithEvents _drivesCombo As System.Windows.Forms.ComboBox
    Friend WithEvents _removeCommandLink As ButtonExtended.CommandLink
    Friend WithEvents _addCommandLink As ButtonExtended.CommandLink
    Friend WithEvents _positionLabel As System.Windows.Forms.Label
    Friend WithEvents _positionCombo As System.Windows.Forms.ComboBox
    Friend WithEvents _extraLink As ButtonExtended.CommandLink
    Friend WithEvents _otherContextMenus As System.Windows.Forms.TabPage
    Friend WithEvents _privacyTab As System.Windows.Forms.TabPage
    Friend WithEvents _fixCommandLink As ButtonExtended.CommandLink
    Friend WithEvents _logo As System.Windows.Forms.PictureBox
    Friend WithEvents _modOneNote As System.Windows.Forms.CheckBox
    Friend WithEvents _modSettings As System.Windows.Forms.CheckBox
    Friend WithEvents _modAlarmsClock As System.Windows.Forms.CheckBox
    Friend WithEvents _modEdge As System.Windows.Forms.CheckBox
    Friend WithEvents _cbOneNote As System.Windows.Forms.ComboBox
    Friend WithEvents _cbSettings As System.Windows.Forms.ComboBox
    Friend WithEvents _alarmsClockComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents _cbEdge As System.Windows.Forms.ComboBox
    Friend WithEvents _tooltipLabel As System.Windows.Forms.Label
    Friend WithEvents _disableAppTelemetry As System.Windows.Forms.CheckBox
    Friend WithEvents _disablePasswordReveal As System.Windows.Forms.CheckBox
    Friend WithEvents _disableWindowsFeedback As System.Windows.Forms.CheckBox
    Friend WithEvents _disableCortana As System.Windows.Forms.CheckBox
    Friend WithEvents _disableWebSearch As System.Windows.Forms.CheckBox
    Friend WithEvents _disableHandDataSharingCheck As System.Windows.Forms.CheckBox
    Friend WithEvents _disableAndResetAdidCheck As System.Windows.Forms.CheckBox
    Friend WithEvents _disableBiometricsCheck As System.Windows.Forms.CheckBox
    Friend WithEvents _disableStepsRecorderCheck As System.Windows.Forms.CheckBox
    Friend WithEvents _disableInventoryCollectorCheck As System.Windows.Forms.CheckBox
    Friend WithEvents _disableOneDriveCheck As System.Windows.Forms.CheckBox
    Friend WithEvents _disableWindowsDefenderCheck As System.Windows.Forms.CheckBox
    Friend WithEvents _disableWinMobilityCenterControl As System.Windows.Forms.CheckBox
    Friend WithEvents _disableWinErrorReportingCheck As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' The same threading rules apply here as to _backgroundWorker1 and _backgroundWorker2, and an
    ''' exception thrown in DoWork arrives in RunWorkerCompleted as e.Error instead of propagating.
    ''' </summary>
    Friend WithEvents _backgroundWorker3 As System.ComponentModel.BackgroundWorker
    Friend WithEvents _headerLabel As System.Windows.Forms.Label
    Friend WithEvents _appsUseLightThemeCheck As System.Windows.Forms.CheckBox
    Friend WithEvents _showRecentFilesCheck As System.Windows.Forms.CheckBox
    Friend WithEvents _showFreqFoldersCheck As System.Windows.Forms.CheckBox
    Friend WithEvents _disableWinUpdateSharingCheck As System.Windows.Forms.CheckBox
    Friend WithEvents _aboutLink8 As System.Windows.Forms.LinkLabel
    Friend WithEvents _footerLabel As System.Windows.Forms.Label
    Friend WithEvents _useNewBatteryFlyoutCheck As System.Windows.Forms.CheckBox
    Friend WithEvents _useNewVolumeCheck As System.Windows.Forms.CheckBox
    Friend WithEvents _disableApplicationTelCheck As System.Windows.Forms.CheckBox
    Friend WithEvents _privacyGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents _explorerGroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents _showSuffixButton As System.Windows.Forms.Button
    Friend WithEvents _removeSuffixButton As System.Windows.Forms.Button
    Friend WithEvents _suffixLabel As System.Windows.Forms.Label
    Friend WithEvents _enableWinPhotoCommandLink As ButtonExtended.CommandLink
    Friend WithEvents _oemInfoCommandLink As ButtonExtended.CommandLink
    Friend WithEvents _importCommandLink As ButtonExtended.CommandLink
    Friend WithEvents _exportCommandLink As ButtonExtended.CommandLink
    Friend WithEvents _resmonPerCommandLink As ButtonExtended.CommandLink
    Friend WithEvents _disableWiFiSenseCheck As System.Windows.Forms.CheckBox
    Friend WithEvents _disableSyncSettingsCheck As System.Windows.Forms.CheckBox
    Friend WithEvents _syncGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents _restartExplorerAfterCheck As System.Windows.Forms.CheckBox
    Friend WithEvents _sNetworkInternetCheck As System.Windows.Forms.CheckBox
    Friend WithEvents _sDevicesCheck As System.Windows.Forms.CheckBox
    Friend WithEvents _sTimeLangCheck As System.Windows.Forms.CheckBox
    Friend WithEvents _sAccountsCheck As System.Windows.Forms.CheckBox
    Friend WithEvents _sUpdateSecurityCheck As System.Windows.Forms.CheckBox
    Friend WithEvents _sPrivacyCheck As System.Windows.Forms.CheckBox
    Friend WithEvents _sEaseOfAccessCheck As System.Windows.Forms.CheckBox
    Friend WithEvents _personalizationBox As System.Windows.Forms.CheckBox
    Friend WithEvents _sSystemCheck As System.Windows.Forms.CheckBox
    Friend WithEvents _narrowDownBox As System.Windows.Forms.CheckBox
    Friend WithEvents _commandLink3 As ButtonExtended.CommandLink
    Friend WithEvents _commandLink1 As ButtonExtended.CommandLink
    Friend WithEvents _aboutLink7 As System.Windows.Forms.LinkLabel
    Friend WithEvents _valNumeric As System.Windows.Forms.NumericUpDown
    Friend WithEvents _slide5Numeric As System.Windows.Forms.NumericUpDown
    Friend WithEvents _slide4Numeric As System.Windows.Forms.NumericUpDown
    Friend WithEvents _slide3Numeric As System.Windows.Forms.NumericUpDown
    Friend WithEvents _slide2Numeric As System.Windows.Forms.NumericUpDown
    Friend WithEvents _slide11Numeric As System.Windows.Forms.NumericUpDown
    Friend WithEvents _slide1Numeric As System.Windows.Forms.NumericUpDown
    Friend WithEvents _taskbarTransparencyBox As System.Windows.Forms.CheckBox
    Friend WithEvents _groupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents _inactiveColorButton As System.Windows.Forms.Button
    Friend WithEvents _colorLabel As System.Windows.Forms.Label
    Friend WithEvents _edgeDownloadLocationTextBox As System.Windows.Forms.TextBox
    Friend WithEvents _edgeDefaultDownloadButton As System.Windows.Forms.Button
    Friend WithEvents _downloadLocationLabel As System.Windows.Forms.Label
    Friend WithEvents _disableQuickActionBox As System.Windows.Forms.CheckBox
    Friend WithEvents _groupBox28 As System.Windows.Forms.GroupBox
    Friend WithEvents _disableEdgeTabPreBox As System.Windows.Forms.CheckBox
    Friend WithEvents _textHideDelayNumeric As System.Windows.Forms.NumericUpDown
    Friend WithEvents _textShowDelayNumeric As System.Windows.Forms.NumericUpDown
    Friend WithEvents _tabPreHideDelayTrackBar As System.Windows.Forms.TrackBar
    Friend WithEvents _tabPreShowDelayTrackBar As System.Windows.Forms.TrackBar
    Friend WithEvents _delayLabel33 As System.Windows.Forms.Label
    Friend WithEvents _delayLabel18 As System.Windows.Forms.Label
    Friend WithEvents _delayLabel36 As System.Windows.Forms.Label
    Friend WithEvents _delayLabel34 As System.Windows.Forms.Label
    Friend WithEvents _notifDisplayUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents _thirdNumeric As System.Windows.Forms.NumericUpDown
    Friend WithEvents _secondNumeric As System.Windows.Forms.NumericUpDown
    Friend WithEvents _firstNumeric As System.Windows.Forms.NumericUpDown
    Friend WithEvents _currentIconSizeNumeric As System.Windows.Forms.NumericUpDown
    Friend WithEvents _textScrollWidthNumeric As System.Windows.Forms.NumericUpDown
    Friend WithEvents _disableLocationAccess As System.Windows.Forms.CheckBox
    Friend WithEvents _disableAppAccessCalendarCheck As System.Windows.Forms.CheckBox
    Friend WithEvents _disableAppAccessCamera As System.Windows.Forms.CheckBox
    Friend WithEvents _disableAppAccessMicrophone As System.Windows.Forms.CheckBox
    Friend WithEvents _disableAppAccessMessages As System.Windows.Forms.CheckBox
    Friend WithEvents _disableAppAccessUserAccount As System.Windows.Forms.CheckBox
    Friend WithEvents _enableSharePage As System.Windows.Forms.CheckBox
    Friend WithEvents _aboutLink9 As System.Windows.Forms.LinkLabel
    Friend WithEvents _viewWEI As ButtonExtended.CommandLink
    Friend WithEvents _disableInkWorkspace As System.Windows.Forms.CheckBox
    Friend WithEvents _enableAutoComplete As System.Windows.Forms.CheckBox
    Friend WithEvents _disableTaskbarAndStartJumplists As System.Windows.Forms.CheckBox
    Friend WithEvents _checkByDefaultDoForAllCheck As System.Windows.Forms.CheckBox
    Friend WithEvents _dragDropGroupBox As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' A RadioButton with AutoCheck on clears its siblings in the same parent container, so at most
    ''' one of the buttons sharing a parent is checked at a time. CheckedChanged fires for both the
    ''' button turning off and the one turning on, so a handler should test Checked before acting.
    ''' </summary>
    Friend WithEvents _ddCopy As System.Windows.Forms.RadioButton
    Friend WithEvents _ddCreateShort As System.Windows.Forms.RadioButton
    Friend WithEvents _ddMove As System.Windows.Forms.RadioButton
    Friend WithEvents _ddDef As System.Windows.Forms.RadioButton
    Friend WithEvents _remove3DBuilder As System.Windows.Forms.CheckBox
    Friend WithEvents _castGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents _castToDevice As System.Windows.Forms.CheckBox
    Friend WithEvents _scanWithDefCheck As System.Windows.Forms.CheckBox
    Friend WithEvents _edit3DPaint As System.Windows.Forms.CheckBox
    Friend WithEvents _closeAllTabsCheck As System.Windows.Forms.CheckBox
    Friend WithEvents _hideDefenderIconCheck As System.Windows.Forms.CheckBox
    Friend WithEvents _showSecondsInClock As System.Windows.Forms.CheckBox
    Friend WithEvents _disableLiveTiles As System.Windows.Forms.CheckBox
    Friend WithEvents _executiveInfoBar As System.Windows.Forms.Button
    Friend WithEvents _cbCharacterMap As System.Windows.Forms.ComboBox
    Friend WithEvents _characterMap As System.Windows.Forms.CheckBox
    Friend WithEvents _cbControlPanel As System.Windows.Forms.ComboBox
    Friend WithEvents _controlPanel As System.Windows.Forms.CheckBox
    Friend WithEvents _cbWindowsUpdate As System.Windows.Forms.ComboBox
    Friend WithEvents _windowsUpdate As System.Windows.Forms.CheckBox

    ''' <summary>
    ''' ExactSpelling makes the runtime look up the entry point by the name exactly as written, with
    ''' no A or W suffix appended. CharSet.Ansi only governs how string arguments are marshaled, and
    ''' this signature passes none. With SetLastError set, the Win32 error from a call can be read
    ''' with Marshal.GetLastWin32Error, and it must be read before any other interop call overwrites
    ''' it. The return value is whatever the target window's procedure returns for msg, so what it
    ''' means depends on the message sent.
    ''' </summary>
    <DllImport("USER32.DLL", EntryPoint:="SendMessage", ExactSpelling:=True, CharSet:=CharSet.Ansi, SetLastError:=True)> Private Shared Function SendMessage(ByVal hWnd As IntPtr, ByVal msg As Integer, ByVal wParam As Integer, ByVal lParam As IntPtr) As Integer
    End Function
    ''' <summary>
    ''' Window handles go in and come out as Integer here, which is why FirstWindowHandle and
    ''' SecondWindowHandle are declared Integer and not IntPtr. A hwndParent of 0 searches the
    ''' top-level windows, and a hwndChildAfter of 0 starts at the first child. Passing a previous
    ''' result as hwndChildAfter continues the search after that window, so repeated calls walk
    ''' every match. The function returns 0 when no window matches. VBByRefStr passes each String by
    ''' reference in the Visual Basic style, and CharSet.Auto selects the Unicode entry point on
    ''' Windows NT-based systems.
    ''' </summary>
    <DllImport("user32", SetLastError:=True, CharSet:=CharSet.Auto)> Private Shared Function FindWindowEx(ByVal hwndParent As Integer, ByVal hwndChildAfter As Integer, <MarshalAs(UnmanagedType.VBByRefStr)> ByRef lpszClass As String, <MarshalAs(UnmanagedType.VBByRefStr)> ByRef lpszWindow As String) As Integer
    End Function
    ''' <summary>
    ''' nCmdShow takes one of the SW_ show-state constants. The return value reports whether the
    ''' window was visible before the call: nonzero if it was visible, 0 if it was hidden. It does
    ''' not report success or failure, so a 0 result does not mean the call failed. hwnd is an
    ''' Integer to match the handles FindWindowEx returns above.
    ''' </summary>
    <DllImport("user32", SetLastError:=True, CharSet:=CharSet.Auto)> Private Shared Function ShowWindow(ByVal hwnd As Integer, ByVal nCmdShow As Integer) As Integer
    End Function
End Class
