Partial Public Class App1
    Inherits System.Windows.Forms.Form

    ' Names that the logic reads and nothing declared, each joined to the designer's control.
    Friend AllowRunningExecutables As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' Joined to Button1. Its Click is wired last in JoinControls and runs ApplyTweaks, so this
    ''' field and GetButtonOne both reach the control that writes the sections in view.
    ''' </summary>
    Friend ButtonOne As System.Windows.Forms.Button
    ''' <summary>
    ''' Joined to Button3, whose Click goes to CloseForm.
    ''' </summary>
    Friend ButtonThree As System.Windows.Forms.Button
    ''' <summary>
    ''' Joined to Button2, whose Click goes to ResetThumbnailSlidersToDefaults. The thumbnail
    ''' trackbars it concerns have their own Scroll handlers wired in JoinControls.
    ''' </summary>
    Friend ButtonTwo As System.Windows.Forms.Button
    Friend CheckExecSignatures As System.Windows.Forms.CheckBox
    Friend ClearCacheOnExit As System.Windows.Forms.CheckBox
    Friend ConvertToTilesCheckBox As System.Windows.Forms.CheckBox
    Friend CreateRestoreContextCheckBox As System.Windows.Forms.CheckBox
    Friend DesktopThisPcCheckBox As System.Windows.Forms.CheckBox
    Friend DisableAbility As System.Windows.Forms.CheckBox
    Friend DisableAndResetAdvertisingId As System.Windows.Forms.CheckBox
    Friend DisableApplicationTelemetry As System.Windows.Forms.CheckBox
    Friend DisableChangingLockScreenImage As System.Windows.Forms.CheckBox
    Friend DisableCompatibilityView As System.Windows.Forms.CheckBox
    Friend DisableDisplayPerformance As System.Windows.Forms.CheckBox
    Friend DisableFileEncryption As System.Windows.Forms.CheckBox
    Friend DisableHandwritingDataSharing As System.Windows.Forms.CheckBox
    Friend DisableInfoTips As System.Windows.Forms.CheckBox
    Friend DisablePrefetchService As System.Windows.Forms.CheckBox
    Friend DisableScriptDebugging As System.Windows.Forms.CheckBox
    Friend DisableSecurityCenterService As System.Windows.Forms.CheckBox
    Friend DisableShutdown As System.Windows.Forms.CheckBox
    Friend DisableSmoothScrolling As System.Windows.Forms.CheckBox
    Friend DisableTabletInput As System.Windows.Forms.CheckBox
    Friend DisableWallpaperChange As System.Windows.Forms.CheckBox
    Friend DontShowLowDiskWarning As System.Windows.Forms.CheckBox
    Friend DownloadsThisPcCheckBox As System.Windows.Forms.CheckBox
    Friend EnableAutoImageResize As System.Windows.Forms.CheckBox
    Friend EnableDomStorage As System.Windows.Forms.CheckBox
    Friend EnableNetworkAdapterOnboardProcessor As System.Windows.Forms.CheckBox
    Friend EnableSmoothScrolling As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' Receives the MicrosoftEdge page, not the FileExplorer page. The FileExplorer page is held by
    ''' fileExplorerTab, which ApplyTweaks tests as FileExplorerTab. Despite the similar names, the
    ''' two fields point at different pages.
    ''' </summary>
    Friend FileExplorerTabPage As System.Windows.Forms.TabPage
    ''' <summary>
    ''' Holds BackgroundWorker1, whose DoWork goes to CheckForUpdatesWork. LinkLabel4's LinkClicked
    ''' goes to StartUpdateWorker, so the update check's work runs off the UI thread once the worker
    ''' is started.
    ''' </summary>
    Friend FirstBackgroundWorker As System.ComponentModel.BackgroundWorker
    Friend HideComputerFromBrowserList As System.Windows.Forms.CheckBox
    Friend HomePageTextBox As System.Windows.Forms.TextBox
    Friend IncreaseForegroundPriority As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' Holds the IE page. ApplyTweaks calls IETab only while this exact page instance is in
    ''' TabControl1's pages.
    ''' </summary>
    Friend InternetExplorerTab As System.Windows.Forms.TabPage
    Friend MusicCheckBox As System.Windows.Forms.CheckBox
    Friend PeopleCheckBox As System.Windows.Forms.CheckBox
    Friend Personalization As System.Windows.Forms.CheckBox
    Friend ReadingListCheckBox As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' Holds RestartExpAfter. ApplyTweaks reads it only after every section writer has returned, so
    ''' an Explorer restart, when asked for, comes once and after all writes.
    ''' </summary>
    Friend RestartExplorerAfter As System.Windows.Forms.CheckBox
    Friend RestrictAnonymousAccess As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' Holds BackgroundWorker2, whose DoWork goes to CreateRestorePointWork. That handler runs on a
    ''' worker thread, not the UI thread, once the worker is started.
    ''' </summary>
    Friend SecondBackgroundWorker As System.ComponentModel.BackgroundWorker
    Friend SecondComboBox As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' Holds TabControl1, the control whose TabPages collection ApplyTweaks tests page by page;
    ''' ApplyTweaks reads TabControl1 itself rather than this alias.
    ''' </summary>
    Friend sectionTab As System.Windows.Forms.TabControl
    Friend ShowFrequentFolders As System.Windows.Forms.CheckBox
    Friend ShowHttpErrors As System.Windows.Forms.CheckBox
    Friend SportsCheckBox As System.Windows.Forms.CheckBox
    Friend StoreCheckBox As System.Windows.Forms.CheckBox
    Friend SyncAccounts As System.Windows.Forms.CheckBox
    Friend SyncDevices As System.Windows.Forms.CheckBox
    Friend SyncEaseOfAccess As System.Windows.Forms.CheckBox
    Friend SyncNetworkInternet As System.Windows.Forms.CheckBox
    Friend SyncPrivacy As System.Windows.Forms.CheckBox
    Friend SyncTimeLanguage As System.Windows.Forms.CheckBox
    Friend SyncUpdateSecurity As System.Windows.Forms.CheckBox
    Friend ThirdComboBox As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' Holds ToolTip12, the same component WireHints asks for hint text. A tip set on any other
    ''' ToolTip component does not make a control show its hint on focus.
    ''' </summary>
    Friend toolTips As System.Windows.Forms.ToolTip
    Friend TravelCheckBox As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' Holds NotifyIcon1, which GetNotifyIcon1 also returns.
    ''' </summary>
    Friend TrayIcon As System.Windows.Forms.NotifyIcon
    Friend TurnOffUserSwitching As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' Holds the UniversalUI page, whose presence in TabControl1 makes ApplyTweaks call
    ''' TabUniversalUI third in its sequence.
    ''' </summary>
    Friend UniversalUiTab As System.Windows.Forms.TabPage
    Friend VideoCheckBox As System.Windows.Forms.CheckBox
    Friend WarnOnClosingMultipleTabs As System.Windows.Forms.CheckBox
    Friend WeatherCheckBox As System.Windows.Forms.CheckBox

    ''' <summary>
    ''' Joins the names that the logic reads to the controls that InitializeComponent creates, and
    ''' wires the handlers that no Handles clause reaches. Runs right after InitializeComponent.
    ''' </summary>
    Private Sub JoinControls()
        ' Every assignment here copies the current reference out of a designer field, so the
        ' designer must already have created the controls; run earlier, each alias would stay
        ' Nothing. Only the reference is copied, so putting a new control into a designer field
        ' later leaves its alias pointing at the old one. Visual Basic names ignore case, so pairs
        ' such as additionalTab here and AdditionalTab in ApplyTweaks are a single field.
        _components = components
        aboutLink = sideabout
        aboutPage = About
        ' ActionButton and the AddHandler for Button5 further down reach one button, whose Click
        ' goes to ConfirmAndRunWorker.
        ActionButton = Button5
        ActionCenterThisPcCheckBox = actioncenterthispc
        ' additionalTab is the same identifier as the AdditionalTab that ApplyTweaks tests,
        ' because case is ignored; this line therefore decides which page triggers TabAdditional.
        additionalTab = Additional
        AllowRunningExecutables = allowrunningexec
        autoEndNonResponCheck = autoendnonrespon
        BottomMarginTrackBar = bottommargin
        ButtonOne = Button1
        ButtonThree = Button3
        ButtonTwo = Button2
        CalculatorCheck = calculator
        CalculatorCombo = cbcalculator
        calendarCheckBox = modCalender
        calendarComboBox = cbcalender
        CheckExecSignatures = checkexecsign
        ClearCacheOnExit = clearcacheon
        ClearClipboardCheckBox = clearclipboard
        ClearClipboardComboBox = cbclearclip
        CmdCheck = cmd1
        CmdCombo = cbcmd
        ControlPanelThisPcCheckBox = controlpanelthispc
        ConvertToTilesCheckBox = convertintoTiles
        createContextComboBox = cbcreatecontext
        CreateRestoreContextCheckBox = createrestorecontext
        DefenderCombo = cbdefender
        DelayTrackBar = delaytime
        DeletePageFile = delpagefile
        ' DesktopContextMenuTab holds DesktopContextMenu2. ApplyTweaks tests it apart from
        ' DesktopContextMenu, which gets no alias here, and calls TabDCM2 for this page and TabDCM
        ' for the other.
        DesktopContextMenuTab = DesktopContextMenu2
        DesktopThisPcCheckBox = desktopthispc
        DisableAbility = disabletheability
        disableAccessToTaskbarConCheck = disableaccesstotaskbarcon
        DisableAndResetAdvertisingId = disableandresetadid
        DisableApplicationTelemetry = disableapplicationtel
        disableAutomaticFolderViewCheck = disableautomaticfolderviewdis
        DisableChangingLockScreenImage = disablechanginglockscreenim
        DisableCommandPrompt = disablecmndprompt
        DisableCompatibilityView = disablecompati
        DisableControlPanel = disablecontrlpanel
        DisableDisplayPerformance = disabledisplayper
        disableExplorerContextMenuCheck = disableexplorercontextmenu
        DisableFileEncryption = disableencryptingfile
        disableFolderOptionsMenuCheck = disablefolderoptionsmenu
        DisableHandwritingDataSharing = disablehanddatasharing
        DisableInfoTips = disableinfotipfor
        disableLockScreen = disablelockscr
        DisablePrefetchService = disableprefetchser
        DisableRegistryEditing = disableregedit
        DisableScriptDebugging = disablescriptdebug
        DisableSecurityCenterService = disablewinsecuritycenterservice
        DisableShutdown = disabletheabilityofshutdown
        DisableSmoothScrolling = disablesmooth
        DisableSuperFetch = disablesuperfe
        DisableSystemRestore = disablesysrestore
        DisableTabletInput = disabletabletinout
        DisableTaskManager = disabletskmngr
        disableUpdatingGroupCheck = disableupdatinggroup
        DisableWallpaperChange = disablechangingwallpaper
        disableYouHaveNewAlert = disableyouhavenew
        DisplayThisPcCheckBox = displaythispc
        DontShowLowDiskWarning = dontshowlowdisk
        DownloadsThisPcCheckBox = downloadsthispc
        EnableAccessToCameraCheckBox = enableaccesstocamera
        enableAutoColorizationCheck = enableautocolorization
        EnableAutoImageResize = enableautoim
        EnableDomStorage = enabledom
        enableDoNotTrack = enabledonottrac
        EnableNetworkAdapterOnboardProcessor = EnabletheNetworkAdapterOnboardProcessor
        EnableSmoothScrolling = enablesomooth
        enableSuggestedSites = enablesuggeste
        ' fileExplorerTab, not FileExplorerTabPage, holds the FileExplorer page. The
        ' FileExplorerTab test in ApplyTweaks resolves to this field because names ignore case.
        fileExplorerTab = FileExplorer
        ' FileExplorerTabPage receives the MicrosoftEdge page; none of the fourteen page tests in
        ' ApplyTweaks reads this alias.
        FileExplorerTabPage = MicrosoftEdge
        financeCheckBox = modfinance
        financeComboBox = cbfinance
        FirstBackgroundWorker = BackgroundWorker1
        FirstOptionCheckBox = CheckBox1
        FolderOptionsThisPcCheckBox = folderoptionsthispc
        gamesCheckBox = modgames
        gamesComboBox = cbgames
        GodModeCheckBox = godmode
        GodModeComboBox = cbgodmode
        HideAllCheckBox = hideall
        HideComputerFromBrowserList = HidecomputerfromtheBrowserlist
        HomePageTextBox = homepage
        iconSizeTrackBar = iconsize
        IeCombo = cbie
        IeContextCheck = iecontext
        IncreaseForegroundPriority = increasepriorityof
        InputTextBox = TextBox1
        InternetExplorerTab = IE
        launchFoldersInNewWindow = launchfoldersina
        LeftMarginTrackBar = leftmargin
        MagnifierCheck = magnifier
        MagnifierCombo = cbmagnifier
        mailCheckBox = modmail
        mailComboBox = cbmail
        mapsCheckBox = modmaps
        mapsComboBox = cbmaps
        maxThumbnailBar = maxthumbnail
        minThumbnailBar = minthumbnail
        ModNewsCheckBox = modnews
        MusicCheckBox = modmusic
        musicComboBox = cbmusic
        NarratorCheck = narrator
        NarratorCombo = cbnarrator
        NetworkIcon = network
        NetworkSharingCheckBox = networksharing
        NewsComboBox = cbnews
        NotepadCheck = notepad
        NotepadCombo = cbnotepad
        NotesRichTextBox = RichTextBox1
        OneDriveCheckBox = onedrive
        OnScreenCheck = onscreen
        OnScreenCombo = cbonscreen
        OsLabel = os
        PaintCheck = paint1
        PaintCombo = cbpaint
        PeopleCheckBox = modpeople
        peopleComboBox = cbpeople
        ' performanceTab and the PerformanceTab tested in ApplyTweaks are one field holding the
        ' Performance page.
        performanceTab = Performance
        Personalization = SPersonalization
        PersonalizationThisPcCheckBox = personalizationthispc
        PowerOptionsCheckBox = poweroptions
        PowerShellCheck = powershell
        PowerShellCombo = cbpowershell
        PrimaryOptionCheckBox = CheckBox4
        PrivacyTab = Privacy
        ProcessorLabel = processor
        ProgramsAndFeaturesThisPcCheckBox = programsandfeaturesthispc
        RamLabel = ram
        ReadingListCheckBox = modreadinglist
        readingListComboBox = cbreadinglist
        RecycleBinThisPcCheckBox = recyclebinthispc
        RegeditCheck = regedit
        RegeditCombo = cbregedit
        RemoteCombo = cbremote
        RemoteDesktopCheck = remotedesktop
        removeActionCenterCheck = removeactioncenter
        ResmonCheckBox = resmon
        ResmonComboBox = cbresmon
        RestartComboBox = cbrestart
        RestartDesktopCheckBox = restartdesktop
        RestartExplorerAfter = RestartExpAfter
        restartShellAutoCheck = restartshellauto
        restrictAccessToTaskbarAndStartCheck = restrictaccesstotaskbarandstart
        RestrictAnonymousAccess = Restrictaccessoveranonymousconnections
        RightMarginTrackBar = rightmargin
        SecondaryOptionCheckBox = CheckBox2
        SecondBackgroundWorker = BackgroundWorker2
        SecondComboBox = ComboBox2
        ' sectionTab and the TabControl1 that ApplyTweaks and the getters read directly are the
        ' same control.
        sectionTab = TabControl1
        SecurityPage = Security
        ShowFrequentFolders = ShowFreqFolders
        ShowHibernateCheckBox = showhibernate
        ShowHttpErrors = showhttpserror
        ShowLockCheckBox = showlock
        ShowSignOutCheckBox = showsignout
        ShowSleepCheckBox = showsleep
        showTabsBelowAddressBar = showtabsbelowaddress
        showWindowsVersionCheck = showwindowsversion
        ShutdownComboBox = cbshutdown
        ShutdownDesktopCheckBox = shutdowndesktop
        sideAdditionalLink = sideadditional
        sideCustomizaLink = sidecustomiza
        sideIeLink = sideie
        sidePerformanceLink = sideperformance
        sideSecurityLink = sidesecurity
        sideSysInfoLink = sidesysinfo
        SideUnnamedLinkLabel = sideunnamed
        sideUserLink = sideuser
        slideshowDuration = slideshowdura
        SnippingCheckBox = snipping
        SnippingComboBox = cbsnipping
        SportsCheckBox = modSports
        sportsComboBox = cbsports
        StoreCheckBox = modStore
        storeComboBox = cbstore
        SyncAccounts = SAccounts
        SyncDevices = SDevices
        SyncEaseOfAccess = SEaseOfAccess
        SyncNetworkInternet = SNetworkInternet
        SyncPrivacy = SPrivacy
        SyncTimeLanguage = STimeLang
        SyncUpdateSecurity = SUpdateSecurity
        SysInfoPage = SysInfo
        SysRestoreThisPcCheckBox = sysrestorethispc
        SystemRestoreCheckBox = systemrestore
        SystemRestoreComboBox = cbsystemrestore
        SystemThisPcCheckBox = systemthispc
        SystemTypeLabel = systype
        TaskbarButtons = taskbuttons
        ' TaskbarCheckBox holds the Taskbar check box, whose CheckedChanged goes to
        ' ToggleTaskbarWindow. TaskbarPage on the next line holds the Taskbar1 page, which
        ' ApplyTweaks tests first.
        TaskbarCheckBox = Taskbar
        TaskbarPage = Taskbar1
        TaskmgrCheckBox = taskmgr
        TaskmgrComboBox = cbtaskmgr
        ThirdComboBox = ComboBox3
        ThisPcTabPage = ThisPc
        TooltipLabel = tooltip
        ' toolTips and ToolTip12 are one component. Tips added through either name are what
        ' WireHints sees.
        toolTips = ToolTip12
        topMarginBar = topmargin
        TravelCheckBox = modtravel
        travelComboBox = cbtravel
        TrayIcon = NotifyIcon1
        TroubleshootingThisPcCheckBox = troubleshootingthispc
        TurnOffUserSwitching = turnoffuser
        UniversalAppsTabPage = UniversalApps
        UniversalUiTab = UniversalUI
        UserAccountsPage = UserAccounts
        UserAccountsThisPcCheckBox = Useraccountsthispc
        UsernameLabel = username
        VideoCheckBox = modVideo
        videoComboBox = cbvideo
        VolumeIcon = volume
        WarnOnClosingMultipleTabs = warnonclosingmultiple
        WeatherCheckBox = modweather
        weatherComboBox = cbweather
        WeiLabel = wei
        Windows10TabPage = Windows_10
        WmpCheckBox = wmp
        WmpComboBox = cbwmp
        ' Each AddHandler appends another delegate. Running JoinControls a second time would
        ' attach every handler again, and each event would then run its handler twice, so this
        ' method must run once per form.
        AddHandler Button7.Click, AddressOf ApplyEnableSettings
        AddHandler Button8.Click, AddressOf ApplyDisableSettings
        ' systemrestorecommandlink's Click goes to CreateRestorePointFromLink. BackgroundWorker2's
        ' DoWork, wired near the end, goes to CreateRestorePointWork.
        AddHandler systemrestorecommandlink.Click, AddressOf CreateRestorePointFromLink
        AddHandler AddCommandLink.Click, AddressOf AddCommandLink_Click
        AddHandler RemoveCommandLink.Click, AddressOf RemoveCommandLink_Click
        AddHandler ResetLiveTileCache.Click, AddressOf RunHiddenCommand_Click
        ' modEdge, modAlarmsClock, modSettings and modOneNote go through Click, not
        ' CheckedChanged. Click is raised by user action, so setting Checked from code on these
        ' boxes does not reach their handlers.
        AddHandler modEdge.Click, AddressOf SyncEdgeEnabled_Click
        AddHandler modAlarmsClock.Click, AddressOf SyncAlarmsClockEnabled_Click
        AddHandler modSettings.Click, AddressOf SyncSettingsEnabled_Click
        AddHandler modOneNote.Click, AddressOf SyncOneNoteEnabled_Click
        AddHandler dism.Click, AddressOf ShowRestartNotice_Click
        AddHandler LinkLabel1.LinkClicked, AddressOf OpenLink_LinkClicked
        AddHandler LinkLabel8.LinkClicked, AddressOf RunIfPluggedIn_LinkClicked
        ' removesuffix and showsuffix have separate handlers: one for a hex registry value and one
        ' for a hex default value.
        AddHandler removesuffix.Click, AddressOf ApplyHexRegistryValue_Click
        AddHandler showsuffix.Click, AddressOf ApplyHexDefaultValue_Click
        AddHandler EnableWinPhoto.Click, AddressOf ResetRegistryDefaults_Click
        ' Export and Import go to OnExportClick and LoadSettingsFile. Loading that sets Checked on
        ' boxes wired through CheckedChanged below also fires those handlers, because
        ' CheckedChanged follows the value, not the input source.
        AddHandler Export.Click, AddressOf OnExportClick
        AddHandler Import.Click, AddressOf LoadSettingsFile
        ' scrollbarwidth's Scroll and TextScrollWidth's ValueChanged, wired further down, form a
        ' two-way pair. A TrackBar raises Scroll only when the user moves it, not when code sets
        ' Value, so the numeric-to-bar handler cannot bounce back here. A NumericUpDown raises
        ' ValueChanged only when the value actually changes, which ends the bar-to-numeric path
        ' after one step.
        AddHandler scrollbarwidth.Scroll, AddressOf SyncScrollBarWidthNumericFromBar
        ' CommandLink1 and CommandLink3 go to EnableBuiltInAdministrator and
        ' DisableBuiltInAdministrator, one handler per direction.
        AddHandler CommandLink1.Click, AddressOf EnableBuiltInAdministrator
        AddHandler CommandLink3.Click, AddressOf DisableBuiltInAdministrator
        ' first, second and third are the numeric halves of three pairs. Their trackbars firstbar,
        ' secondbar and thirdbar are wired further down through the Set*NumericFromSlider
        ' handlers, so each number and bar keeps the other current.
        AddHandler first.ValueChanged, AddressOf SyncKillAppsTimeoutBarFromNumeric
        AddHandler second.ValueChanged, AddressOf SyncEndServicesTimeoutBarFromNumeric
        AddHandler third.ValueChanged, AddressOf SyncHungAppTimeoutBarFromNumeric
        AddHandler LinkLabel7.LinkClicked, AddressOf ShowChangelogWindow
        ' slide1, slide11, slide2 to slide5 and val drive minthumbnail, maxthumbnail, topmargin,
        ' bottommargin, leftmargin, rightmargin and delaytime in that order. The bars' own Scroll
        ' events go to the Show*BarValue handlers wired below, so pairs match as slide1 with
        ' minthumbnail, slide11 with maxthumbnail and val with delaytime.
        AddHandler slide1.ValueChanged, AddressOf SyncMinThumbnailBarFromNumeric
        AddHandler slide11.ValueChanged, AddressOf SyncMaxThumbnailBarFromNumeric
        AddHandler slide2.ValueChanged, AddressOf SyncTopMarginBarFromNumeric
        AddHandler slide3.ValueChanged, AddressOf SyncBottomMarginBarFromNumeric
        AddHandler slide4.ValueChanged, AddressOf SyncLeftMarginBarFromNumeric
        AddHandler slide5.ValueChanged, AddressOf SyncRightMarginBarFromNumeric
        AddHandler val.ValueChanged, AddressOf SyncThumbnailDelayBarFromNumeric
        ' CheckedChanged fires both for a user click and when code sets Checked. A reset or import
        ' that changes hideall or showsignout also runs SyncPowerMenuFromHideAll or
        ' SyncDisableSignOutFromShowSignOut.
        AddHandler hideall.CheckedChanged, AddressOf SyncPowerMenuFromHideAll
        AddHandler showsignout.CheckedChanged, AddressOf SyncDisableSignOutFromShowSignOut
        ' inactivecolor and EdgeDefaultDownloadLocation open pickers whose results go to the
        ' registry. EdgeDefaultDownloadLocation is a different control from the
        ' EdgeDownloadLocation text box that a getter returns.
        AddHandler inactivecolor.Click, AddressOf PickColorToRegistry
        AddHandler EdgeDefaultDownloadLocation.Click, AddressOf PickFolderToRegistry
        ' TextShowDelay with TabPreShowDelay, and TextHideDelay with TabPreHideDelay, are two more
        ' number and bar pairs. They follow the same Scroll and ValueChanged rule, so neither
        ' direction loops.
        AddHandler TextShowDelay.ValueChanged, AddressOf SyncTabPreviewShowDelayBarFromNumeric
        AddHandler TextHideDelay.ValueChanged, AddressOf SyncTabPreviewHideDelayBarFromNumeric
        AddHandler TabPreShowDelay.Scroll, AddressOf SyncTabPreviewShowDelayNumericFromBar
        AddHandler TabPreHideDelay.Scroll, AddressOf SyncTabPreviewHideDelayNumericFromBar
        ' setNotifDisplay pairs with notificationsdisplay, whose Scroll goes to
        ' SyncNotificationsDisplayNumericFromBar further down.
        AddHandler setNotifDisplay.ValueChanged, AddressOf SyncNotificationsDisplayBarFromNumeric
        ' currenticonsize pairs with iconsize, whose Scroll is wired near the end of this method.
        AddHandler currenticonsize.ValueChanged, AddressOf SyncIconSizeBarFromNumeric
        AddHandler TextScrollWidth.ValueChanged, AddressOf SyncScrollBarWidthBarFromNumeric
        AddHandler LinkLabel9.LinkClicked, AddressOf ShowSearchWindow
        AddHandler viewWEI.Click, AddressOf ShowWeiWindow
        ' Paint is raised on every repaint of Panel1, including resizes and uncovering, so
        ' PaintGradientBackground runs many times and draws the whole background each time it is
        ' raised.
        AddHandler SplitContainer1.Panel1.Paint, AddressOf PaintGradientBackground
        AddHandler ExecutiveInfoBar.Click, AddressOf ShowHintWindow
        ' characterMap, controlPanel and windowsUpdate each drive the enabled handler of their
        ' combo. None of the six controls gets an alias in JoinControls; they are read through
        ' their designer names or the getters.
        AddHandler characterMap.CheckedChanged, AddressOf UpdateCharacterMapComboEnabled
        AddHandler controlPanel.CheckedChanged, AddressOf UpdateControlPanelComboEnabled
        AddHandler windowsUpdate.CheckedChanged, AddressOf UpdateWindowsUpdateComboEnabled
        ' Taskbar and taskbuttons open or close their windows through CheckedChanged, so setting
        ' Checked from code toggles those windows as well.
        AddHandler Taskbar.CheckedChanged, AddressOf ToggleTaskbarWindow
        AddHandler taskbuttons.CheckedChanged, AddressOf ToggleTaskbarButtonsWindow
        AddHandler Button2.Click, AddressOf ResetThumbnailSlidersToDefaults
        ' These seven Scroll handlers show the bar's value. Because Scroll comes only from user
        ' movement, a bar moved by its numeric partner above does not reach them.
        AddHandler minthumbnail.Scroll, AddressOf ShowMinThumbnailBarValue
        AddHandler topmargin.Scroll, AddressOf ShowTopMarginBarValue
        AddHandler bottommargin.Scroll, AddressOf ShowBottomMarginBarValue
        AddHandler leftmargin.Scroll, AddressOf ShowLeftMarginBarValue
        AddHandler rightmargin.Scroll, AddressOf ShowRightMarginBarValue
        AddHandler maxthumbnail.Scroll, AddressOf ShowMaxThumbnailBarValue
        AddHandler delaytime.Scroll, AddressOf ShowThumbnailDelayBarValue
        ' firstbar, secondbar and thirdbar push their value into first, second and third. Those
        ' numerics' ValueChanged handlers, wired above, then try to set the bar to the value it
        ' already has.
        AddHandler firstbar.Scroll, AddressOf SetKillAppsTimeoutNumericFromSlider
        AddHandler secondbar.Scroll, AddressOf SetEndServicesTimeoutNumericFromSlider
        AddHandler thirdbar.Scroll, AddressOf SetHungAppTimeoutNumericFromSlider
        ' enableslideshow goes to SyncEnabledState; code that sets its Checked reaches the handler
        ' too.
        AddHandler enableslideshow.CheckedChanged, AddressOf SyncEnabledState
        AddHandler Button3.Click, AddressOf CloseForm
        ' Button4 goes to ResetAllSettings and Button5 to ConfirmAndRunWorker. Button5 is also the
        ' ActionButton alias.
        AddHandler Button4.Click, AddressOf ResetAllSettings
        AddHandler Button5.Click, AddressOf ConfirmAndRunWorker
        ' sideabout keeps a handler in designer-style naming, and the eight side links wired near
        ' the end follow the same pattern. Each link is also joined to a side*Link alias above.
        AddHandler sideabout.LinkClicked, AddressOf sideabout_LinkClicked
        AddHandler LinkLabel6.LinkClicked, AddressOf OpenProjectLink
        AddHandler PictureBox3.Click, AddressOf OpenProjectButton
        AddHandler Label21.Click, AddressOf OpenSupportButton
        ' Timer1 raises Tick only while it is enabled, once per Interval, and StopTimer receives
        ' each tick.
        AddHandler Timer1.Tick, AddressOf StopTimer
        AddHandler Button6.Click, AddressOf RunMinimizedCommand
        AddHandler notificationsdisplay.Scroll, AddressOf SyncNotificationsDisplayNumericFromBar
        AddHandler LinkLabel10.LinkClicked, AddressOf OpenHelpLink
        ' StartUpdateWorker is the link side of BackgroundWorker1. Starting a BackgroundWorker
        ' that is still busy raises InvalidOperationException, so a second click during a check
        ' reaches that case.
        AddHandler LinkLabel4.LinkClicked, AddressOf StartUpdateWorker
        AddHandler LinkLabel5.LinkClicked, AddressOf OpenForumLink
        AddHandler LinkLabel2.LinkClicked, AddressOf OpenContactLink
        ' removeshortarrows, resmonper and sfcscan each start a tool or registry change from a
        ' single Click. Their handlers differ in how they notify and in the window style they
        ' launch with.
        AddHandler removeshortarrows.Click, AddressOf ToggleRegistryOption
        AddHandler resmonper.Click, AddressOf RunMinimizedTool
        AddHandler sfcscan.Click, AddressOf NotifyAndRunTool
        ' From here through modreadinglist, each check box's CheckedChanged goes to the handler
        ' named for its combo. The aliases joined above, such as CalculatorCheck with
        ' CalculatorCombo, name the same controls.
        AddHandler calculator.CheckedChanged, AddressOf UpdateCalculatorComboEnabled
        AddHandler cmd1.CheckedChanged, AddressOf UpdateCmdComboEnabled
        AddHandler iecontext.CheckedChanged, AddressOf UpdateIeContextComboEnabled
        AddHandler magnifier.CheckedChanged, AddressOf UpdateMagnifierComboEnabled
        AddHandler narrator.CheckedChanged, AddressOf UpdateNarratorComboEnabled
        AddHandler notepad.CheckedChanged, AddressOf UpdateNotepadComboEnabled
        AddHandler onscreen.CheckedChanged, AddressOf UpdateOnScreenKeyboardComboEnabled
        AddHandler paint1.CheckedChanged, AddressOf UpdatePaintComboEnabled
        AddHandler powershell.CheckedChanged, AddressOf UpdatePowerShellComboEnabled
        AddHandler regedit.CheckedChanged, AddressOf UpdateRegeditComboEnabled
        AddHandler remotedesktop.CheckedChanged, AddressOf UpdateRemoteDesktopComboEnabled
        AddHandler resmon.CheckedChanged, AddressOf UpdateResmonComboEnabled
        AddHandler snipping.CheckedChanged, AddressOf UpdateSnippingComboEnabled
        AddHandler taskmgr.CheckedChanged, AddressOf UpdateTaskmgrComboEnabled
        AddHandler systemrestore.CheckedChanged, AddressOf UpdateSystemRestoreComboEnabled
        AddHandler wmp.CheckedChanged, AddressOf UpdateWmpComboEnabled
        AddHandler clearclipboard.CheckedChanged, AddressOf UpdateClearClipboardComboEnabled
        AddHandler shutdowndesktop.CheckedChanged, AddressOf UpdateShutdownComboEnabled
        AddHandler restartdesktop.CheckedChanged, AddressOf UpdateRestartComboEnabled
        AddHandler godmode.CheckedChanged, AddressOf UpdateGodModeComboEnabled
        AddHandler modnews.CheckedChanged, AddressOf UpdateNewsComboEnabled
        AddHandler modtravel.CheckedChanged, AddressOf UpdateTravelComboEnabled
        AddHandler modmaps.CheckedChanged, AddressOf UpdateMapsComboEnabled
        AddHandler modpeople.CheckedChanged, AddressOf UpdatePeopleComboEnabled
        AddHandler modmail.CheckedChanged, AddressOf UpdateMailComboEnabled
        AddHandler modmusic.CheckedChanged, AddressOf UpdateMusicComboEnabled
        AddHandler modfinance.CheckedChanged, AddressOf UpdateFinanceComboEnabled
        AddHandler modgames.CheckedChanged, AddressOf UpdateGamesComboEnabled
        AddHandler modweather.CheckedChanged, AddressOf UpdateWeatherComboEnabled
        AddHandler modSports.CheckedChanged, AddressOf UpdateSportsComboEnabled
        AddHandler modCalender.CheckedChanged, AddressOf UpdateCalendarComboEnabled
        AddHandler modVideo.CheckedChanged, AddressOf UpdateVideoComboEnabled
        AddHandler modStore.CheckedChanged, AddressOf UpdateStoreComboEnabled
        AddHandler modreadinglist.CheckedChanged, AddressOf UpdateReadingListComboEnabled
        ' iconsize completes its pair with currenticonsize. The bar reports user moves, and the
        ' numeric reports any change.
        AddHandler iconsize.Scroll, AddressOf SyncIconSizeNumericFromBar
        ' disableAnimations and enableAnimations go to handlers that apply a recommended set or a
        ' default set and then notify.
        AddHandler disableAnimations.Click, AddressOf ApplyRecommendedAndNotify
        AddHandler enableAnimations.Click, AddressOf ApplyDefaultsAndNotify
        ' createrestorecontext toggles the combo held by createContextComboBox, which is
        ' cbcreatecontext.
        AddHandler createrestorecontext.CheckedChanged, AddressOf UpdateRestorePointComboEnabled
        AddHandler OEMInfo.Click, AddressOf ShowOemInfoWindow
        ' DoWork runs on a thread-pool thread after RunWorkerAsync. CheckForUpdatesWork and
        ' CreateRestorePointWork therefore run off the UI thread, and control access from them has
        ' to be marshalled back.
        AddHandler BackgroundWorker1.DoWork, AddressOf CheckForUpdatesWork
        AddHandler BackgroundWorker2.DoWork, AddressOf CreateRestorePointWork
        ' The side links each go to their own LinkClicked handler. Their aliases sideSysInfoLink
        ' through sideAdditionalLink, joined above, name the same links.
        AddHandler sidesysinfo.LinkClicked, AddressOf sidesysinfo_LinkClicked
        AddHandler sidecustomiza.LinkClicked, AddressOf sidecustomiza_LinkClicked
        AddHandler sideuser.LinkClicked, AddressOf sideuser_LinkClicked
        AddHandler sideperformance.LinkClicked, AddressOf sideperformance_LinkClicked
        AddHandler sidesecurity.LinkClicked, AddressOf sidesecurity_LinkClicked
        AddHandler sideie.LinkClicked, AddressOf sideie_LinkClicked
        AddHandler sideunnamed.LinkClicked, AddressOf sideunnamed_LinkClicked
        AddHandler sideadditional.LinkClicked, AddressOf sideadditional_LinkClicked
        ' Button1's Click, which runs ApplyTweaks, is the last handler attached before the hint
        ' wiring.
        AddHandler Button1.Click, AddressOf ApplyTweaks
        ' WireHints runs after all other handlers and walks the whole control tree from the form
        ' down. Controls added to the form after this call get no focus hint.
        WireHints(Me)
    End Sub

    ''' <summary>
    ''' Shows the hint of each control that has one in the hint label when the control gets the
    ''' focus.
    ''' </summary>
    Private Sub WireHints(parent As Control)
        ' Controls lists only direct children. The recursive call reaches deeper levels, so call
        ' depth follows the nesting depth of containers.
        For Each child As Control In parent.Controls
            ' GetToolTip returns the text set on ToolTip12 for the control, or an empty string
            ' when none is set, so only controls with tip text get the handler. Enter is raised
            ' when focus moves into a control, not on hover. A control that never takes focus
            ' never shows its hint, and a container with a tip also raises Enter when focus enters
            ' one of its children.
            If ToolTip12.GetToolTip(child) <> "" Then AddHandler child.Enter, AddressOf ShowControlToolTip_Enter
            ' The recursion runs whether or not the parent had a tip, so controls inside an
            ' untipped panel or group box are still reached.
            WireHints(child)
        Next
    End Sub

    ''' <summary>
    ''' Apply Tweaks: writes the choices of the section in view (the pages that TabControl1 holds)
    ''' in the order that the reset and the import use, restarts Explorer when asked to, then shows
    ''' the tray notice.
    ''' </summary>
    Private Sub ApplyTweaks(sender As Object, e As EventArgs)
        ' Contains compares page instances, so a section counts only while that exact page sits in
        ' TabControl1's collection.
        Dim pages As TabControl.TabPageCollection = TabControl1.TabPages
        ' The tests run in a fixed order: Taskbar1, FileExplorer, UniversalUI, Windows_10, ThisPc,
        ' UserAccounts, Performance, Privacy, Security, IE, UniversalApps, DesktopContextMenu,
        ' DesktopContextMenu2, Additional. Each writer returns before the next starts. With only
        ' ThisPc and Security present, TabThisPC runs, then TabSecurity, and the other twelve
        ' tests fall through.
        If pages.Contains(TaskbarPage) Then TabTaskbar()
        If pages.Contains(FileExplorerTab) Then TabFileExplorer()
        If pages.Contains(UniversalUiTab) Then TabUniversalUI()
        If pages.Contains(Windows10TabPage) Then TabWindows10()
        If pages.Contains(ThisPcTabPage) Then TabThisPC()
        If pages.Contains(UserAccountsPage) Then TabUserAccounts()
        If pages.Contains(PerformanceTab) Then TabPerformance()
        ' PrivacyTab holds the Privacy page and SecurityPage the Security page, both joined in
        ' JoinControls.
        If pages.Contains(PrivacyTab) Then TabPrivacy()
        If pages.Contains(SecurityPage) Then TabSecurity()
        ' IETab breaks the Tab* naming of the other writers but is the one tied to the IE page.
        If pages.Contains(InternetExplorerTab) Then IETab()
        If pages.Contains(UniversalAppsTabPage) Then TabUniversalApps()
        ' DesktopContextMenu has no alias in JoinControls, so this test reads the designer field
        ' itself. The next test uses the alias for DesktopContextMenu2.
        If pages.Contains(DesktopContextMenu) Then TabDCM()
        If pages.Contains(DesktopContextMenuTab) Then TabDCM2()
        ' AdditionalTab is the additionalTab alias because names ignore case, so this is the
        ' Additional page.
        If pages.Contains(AdditionalTab) Then TabAdditional()
        ' The restart check comes after all fourteen writers, so a restarted Explorer starts after
        ' every value above is written. RestartExplorerAfter is RestartExpAfter.
        If RestartExplorerAfter.Checked = True Then
            ' Shell starts the command in a hidden window and, with Wait left at its default of
            ' False, returns at once. The tray notice below can therefore appear while Explorer is
            ' still restarting. If Shell throws because the command cannot start, ShowTrayNotice
            ' is not reached.
            Shell(RegistryNames.RestartExplorerCommand(), AppWinStyle.Hide)
        End If
        ' ShowTrayNotice receives the same sender and EventArgs, so when Button1 is clicked it
        ' sees Button1 as the sender.
        ShowTrayNotice(sender, e)
    End Sub

    ''' <summary>
    ''' These getters read the designer fields directly rather than the aliases. They return the
    ''' controls once InitializeComponent has run, even before JoinControls.
    ''' </summary>
    Private Function GetAboutLink() As System.Windows.Forms.LinkLabel
        Return sideabout
    End Function
    Private Function GetAboutPage() As System.Windows.Forms.TabPage
        Return About
    End Function
    ''' <summary>
    ''' Returns actioncenterthispc, the control also joined as ActionCenterThisPcCheckBox.
    ''' </summary>
    Private Function GetActionCenterThisPcCheckBox() As System.Windows.Forms.CheckBox
        Return actioncenterthispc
    End Function
    ''' <summary>
    ''' Returns Additional, the page that ApplyTweaks tests last, just before the Explorer restart
    ''' check.
    ''' </summary>
    Private Function GetAdditionalTab() As System.Windows.Forms.TabPage
        Return Additional
    End Function
    Private Function GetAllowRunningExecutables() As System.Windows.Forms.CheckBox
        Return allowrunningexec
    End Function
    Private Function GetAlwaysUnloadDllsCheck() As System.Windows.Forms.CheckBox
        Return alwaysUnloadDllsCheck
    End Function
    Private Function GetAppsUseLightTheme() As System.Windows.Forms.CheckBox
        Return AppsUseLightTheme
    End Function
    Private Function GetAutoEndNonResponCheck() As System.Windows.Forms.CheckBox
        Return autoendnonrespon
    End Function
    Private Function GetAutoHideTabBar() As System.Windows.Forms.CheckBox
        Return autohidetabbar
    End Function
    ''' <summary>
    ''' Returns Button1, whose Click runs ApplyTweaks; ButtonOne holds the same button.
    ''' </summary>
    Private Function GetButtonOne() As System.Windows.Forms.Button
        Return Button1
    End Function
    ''' <summary>
    ''' Returns Button3, whose Click goes to CloseForm.
    ''' </summary>
    Private Function GetButtonThree() As System.Windows.Forms.Button
        Return Button3
    End Function
    ''' <summary>
    ''' Returns Button2, whose Click goes to ResetThumbnailSlidersToDefaults.
    ''' </summary>
    Private Function GetButtonTwo() As System.Windows.Forms.Button
        Return Button2
    End Function
    Private Function GetCalendarCheckBox() As System.Windows.Forms.CheckBox
        Return modCalender
    End Function
    Private Function GetCalendarComboBox() As System.Windows.Forms.ComboBox
        Return cbcalender
    End Function
    Private Function GetCastToDevice() As System.Windows.Forms.CheckBox
        Return CastToDevice
    End Function
    ''' <summary>
    ''' cbCharacterMap is the combo named by UpdateCharacterMapComboEnabled, which characterMap's
    ''' CheckedChanged reaches.
    ''' </summary>
    Private Function GetCbCharacterMap() As System.Windows.Forms.ComboBox
        Return cbCharacterMap
    End Function
    ''' <summary>
    ''' cbControlPanel is the combo paired with the controlPanel check box, not with
    ''' controlpanelthispc.
    ''' </summary>
    Private Function GetCbControlPanel() As System.Windows.Forms.ComboBox
        Return cbControlPanel
    End Function
    Private Function GetCbWindowsUpdate() As System.Windows.Forms.ComboBox
        Return cbWindowsUpdate
    End Function
    Private Function GetCharacterMap() As System.Windows.Forms.CheckBox
        Return characterMap
    End Function
    Private Function GetCheckByDefaultDoForAllCurrent() As System.Windows.Forms.CheckBox
        Return CheckByDefaultDoForAllCurrent
    End Function
    Private Function GetCheckExecSignatures() As System.Windows.Forms.CheckBox
        Return checkexecsign
    End Function
    Private Function GetClearCacheOnExit() As System.Windows.Forms.CheckBox
        Return clearcacheon
    End Function
    Private Function GetClearClipboardCheckBox() As System.Windows.Forms.CheckBox
        Return clearclipboard
    End Function
    Private Function GetClearClipboardComboBox() As System.Windows.Forms.ComboBox
        Return cbclearclip
    End Function
    ''' <summary>
    ''' ComboBox1 gets no alias, while ComboBox2 and ComboBox3 are joined as SecondComboBox and
    ''' ThirdComboBox.
    ''' </summary>
    Private Function GetComboBox1() As System.Windows.Forms.ComboBox
        Return ComboBox1
    End Function
    Private Function GetControlPanel() As System.Windows.Forms.CheckBox
        Return controlPanel
    End Function
    ''' <summary>
    ''' controlpanelthispc is a different check box from the controlPanel that GetControlPanel
    ''' returns; only controlPanel has a CheckedChanged handler in JoinControls.
    ''' </summary>
    Private Function GetControlPanelThisPcCheckBox() As System.Windows.Forms.CheckBox
        Return controlpanelthispc
    End Function
    Private Function GetConvertToTilesCheckBox() As System.Windows.Forms.CheckBox
        Return convertintoTiles
    End Function
    Private Function GetCreateContextComboBox() As System.Windows.Forms.ComboBox
        Return cbcreatecontext
    End Function
    Private Function GetCreateRestoreContextCheckBox() As System.Windows.Forms.CheckBox
        Return createrestorecontext
    End Function
    ''' <summary>
    ''' currenticonsize is the numeric half of the icon-size pair whose bar GetIconSizeTrackBar
    ''' returns.
    ''' </summary>
    Private Function GetCurrenticonsize() As System.Windows.Forms.NumericUpDown
        Return currenticonsize
    End Function
    ''' <summary>
    ''' DDcopy is one of four DD radio buttons returned by getters in this class. JoinControls wires
    ''' none of them.
    ''' </summary>
    Private Function GetDDcopy() As System.Windows.Forms.RadioButton
        Return DDcopy
    End Function
    Private Function GetDDcreateshort() As System.Windows.Forms.RadioButton
        Return DDcreateshort
    End Function
    Private Function GetDDdef() As System.Windows.Forms.RadioButton
        Return DDdef
    End Function
    Private Function GetDDmove() As System.Windows.Forms.RadioButton
        Return DDmove
    End Function
    Private Function GetDesktopThisPcCheckBox() As System.Windows.Forms.CheckBox
        Return desktopthispc
    End Function
    ''' <summary>
    ''' disabletheability and the disabletheabilityofshutdown returned by GetDisableShutdown are two
    ''' separate check boxes; the aliases DisableAbility and DisableShutdown keep them apart.
    ''' </summary>
    Private Function GetDisableAbility() As System.Windows.Forms.CheckBox
        Return disabletheability
    End Function
    Private Function GetDisableAccessToTaskbarConCheck() As System.Windows.Forms.CheckBox
        Return disableaccesstotaskbarcon
    End Function
    Private Function GetDisableActiveScripting() As System.Windows.Forms.CheckBox
        Return disableactivescripting
    End Function
    Private Function GetDisableAdminShares() As System.Windows.Forms.CheckBox
        Return disableadminshares
    End Function
    Private Function GetDisableAeroPeek() As System.Windows.Forms.CheckBox
        Return disableaeropeek
    End Function
    Private Function GetDisableAeroShake() As System.Windows.Forms.CheckBox
        Return disableaeroshake
    End Function
    Private Function GetDisableAeroSnap() As System.Windows.Forms.CheckBox
        Return disableaerosnap
    End Function
    Private Function GetDisableAndResetAdvertisingId() As System.Windows.Forms.CheckBox
        Return disableandresetadid
    End Function
    Private Function GetDisableAppAccessCalender() As System.Windows.Forms.CheckBox
        Return DisableAppAccessCalender
    End Function
    Private Function GetDisableAppAccessCamera() As System.Windows.Forms.CheckBox
        Return DisableAppAccessCamera
    End Function
    Private Function GetDisableAppAccessMessages() As System.Windows.Forms.CheckBox
        Return DisableAppAccessMessages
    End Function
    Private Function GetDisableAppAccessMicrophone() As System.Windows.Forms.CheckBox
        Return DisableAppAccessMicrophone
    End Function
    Private Function GetDisableAppAccessUserAccount() As System.Windows.Forms.CheckBox
        Return DisableAppAccessUserAccount
    End Function
    Private Function GetDisableApplicationTelemetry() As System.Windows.Forms.CheckBox
        Return disableapplicationtel
    End Function
    Private Function GetDisableAutoLogon() As System.Windows.Forms.CheckBox
        Return disableautologon
    End Function
    Private Function GetDisableAutomaticFolderViewCheck() As System.Windows.Forms.CheckBox
        Return disableautomaticfolderviewdis
    End Function
    Private Function GetDisableBiometrics() As System.Windows.Forms.CheckBox
        Return disablebiometrics
    End Function
    Private Function GetDisableCad() As System.Windows.Forms.CheckBox
        Return disablecad
    End Function
    Private Function GetDisableChangingLockScreenImage() As System.Windows.Forms.CheckBox
        Return disablechanginglockscreenim
    End Function
    Private Function GetDisableCompatibilityView() As System.Windows.Forms.CheckBox
        Return disablecompati
    End Function
    Private Function GetDisableDisplayPerformance() As System.Windows.Forms.CheckBox
        Return disabledisplayper
    End Function
    Private Function GetDisableEdgeTabPre() As System.Windows.Forms.CheckBox
        Return DisableEdgeTabPre
    End Function
    Private Function GetDisableExplorerContextMenuCheck() As System.Windows.Forms.CheckBox
        Return disableexplorercontextmenu
    End Function
    Private Function GetDisableFileEncryption() As System.Windows.Forms.CheckBox
        Return disableencryptingfile
    End Function
    Private Function GetDisableFolderOptionsMenuCheck() As System.Windows.Forms.CheckBox
        Return disablefolderoptionsmenu
    End Function
    Private Function GetDisableHandwritingDataSharing() As System.Windows.Forms.CheckBox
        Return disablehanddatasharing
    End Function
    Private Function GetDisableInfoTips() As System.Windows.Forms.CheckBox
        Return disableinfotipfor
    End Function
    Private Function GetDisableInkWorkspace() As System.Windows.Forms.CheckBox
        Return DisableInkWorkspace
    End Function
    Private Function GetDisableInventoryCollector() As System.Windows.Forms.CheckBox
        Return disableinventorycollector
    End Function
    Private Function GetDisableLiveTiles() As System.Windows.Forms.CheckBox
        Return DisableLiveTiles
    End Function
    Private Function GetDisableLocationAccess() As System.Windows.Forms.CheckBox
        Return DisableLocationAccess
    End Function
    Private Function GetDisableLockScreen() As System.Windows.Forms.CheckBox
        Return disablelockscr
    End Function
    Private Function GetDisableLookFor() As System.Windows.Forms.CheckBox
        Return disablelookfor
    End Function
    Private Function GetDisableOneDrive() As System.Windows.Forms.CheckBox
        Return disableonedrive
    End Function
    Private Function GetDisablePrefetchService() As System.Windows.Forms.CheckBox
        Return disableprefetchser
    End Function
    Private Function GetDisableQuickAction() As System.Windows.Forms.CheckBox
        Return DisableQuickAction
    End Function
    Private Function GetDisableRecentSharesInNetworkPlaces() As System.Windows.Forms.CheckBox
        Return DisablerecentsharesinNetworkPlaces
    End Function
    Private Function GetDisableScriptDebugging() As System.Windows.Forms.CheckBox
        Return disablescriptdebug
    End Function
    Private Function GetDisableScriptingOfJava() As System.Windows.Forms.CheckBox
        Return disablescriptingofjava
    End Function
    Private Function GetDisableSecurityCenterService() As System.Windows.Forms.CheckBox
        Return disablewinsecuritycenterservice
    End Function
    ''' <summary>
    ''' Returns disabletheabilityofshutdown, joined as DisableShutdown, not the disabletheability
    ''' box above.
    ''' </summary>
    Private Function GetDisableShutdown() As System.Windows.Forms.CheckBox
        Return disabletheabilityofshutdown
    End Function
    Private Function GetDisableSmoothScrolling() As System.Windows.Forms.CheckBox
        Return disablesmooth
    End Function
    Private Function GetDisableSnapIns() As System.Windows.Forms.CheckBox
        Return disablesnapins
    End Function
    Private Function GetDisableStepsRecorder() As System.Windows.Forms.CheckBox
        Return Disablestepsrecorder
    End Function
    Private Function GetDisableSwitching() As System.Windows.Forms.CheckBox
        Return disableswitching
    End Function
    Private Function GetDisableSyncSettings() As System.Windows.Forms.CheckBox
        Return DisableSyncSettings
    End Function
    Private Function GetDisableTabletInput() As System.Windows.Forms.CheckBox
        Return disabletabletinout
    End Function
    Private Function GetDisableTaskbarAndStartJumplists() As System.Windows.Forms.CheckBox
        Return DisableTaskbarAndStartJumplists
    End Function
    Private Function GetDisableToastNotify() As System.Windows.Forms.CheckBox
        Return disabletoastnotify
    End Function
    Private Function GetDisableUpdatingGroupCheck() As System.Windows.Forms.CheckBox
        Return disableupdatinggroup
    End Function
    Private Function GetDisableUserAccountControl() As System.Windows.Forms.CheckBox
        Return disableuseraccountcontrol
    End Function
    Private Function GetDisableWallpaperChange() As System.Windows.Forms.CheckBox
        Return disablechangingwallpaper
    End Function
    Private Function GetDisableWiFiSense() As System.Windows.Forms.CheckBox
        Return DisableWiFiSense
    End Function
    Private Function GetDisableWindowsDefender() As System.Windows.Forms.CheckBox
        Return disablewindowsdefender
    End Function
    Private Function GetDisableWinErrorReporting() As System.Windows.Forms.CheckBox
        Return disablewinerrorreporting
    End Function
    Private Function GetDisableWinMobilityCenter() As System.Windows.Forms.CheckBox
        Return disablewinmobilitycenter
    End Function
    Private Function GetDisableWinTime() As System.Windows.Forms.CheckBox
        Return disablewintime
    End Function
    Private Function GetDisableWinUpdateSharing() As System.Windows.Forms.CheckBox
        Return DisableWinUpdateSharing
    End Function
    Private Function GetDisableYouHaveNewAlert() As System.Windows.Forms.CheckBox
        Return disableyouhavenew
    End Function
    Private Function GetDisplayThisPcCheckBox() As System.Windows.Forms.CheckBox
        Return displaythispc
    End Function
    Private Function GetDontReplaceCmd() As System.Windows.Forms.CheckBox
        Return dontreplacecmd
    End Function
    Private Function GetDontShowLowDiskWarning() As System.Windows.Forms.CheckBox
        Return dontshowlowdisk
    End Function
    Private Function GetDownloadsThisPcCheckBox() As System.Windows.Forms.CheckBox
        Return downloadsthispc
    End Function
    Private Function GetDoYouWantToCloseAllTabs() As System.Windows.Forms.CheckBox
        Return DoYouWantToCloseAllTabs
    End Function
    ''' <summary>
    ''' EdgeDownloadLocation is a text box. The control whose Click opens the folder picker is
    ''' EdgeDefaultDownloadLocation, a different control.
    ''' </summary>
    Private Function GetEdgeDownloadLocation() As System.Windows.Forms.TextBox
        Return EdgeDownloadLocation
    End Function
    Private Function GetEdit3DPaint() As System.Windows.Forms.CheckBox
        Return Edit3DPaint
    End Function
    Private Function GetEnableAccessToCameraCheckBox() As System.Windows.Forms.CheckBox
        Return enableaccesstocamera
    End Function
    Private Function GetEnableAdminApproval() As System.Windows.Forms.CheckBox
        Return enableadminapproval
    End Function
    Private Function GetEnableAutoColorizationCheck() As System.Windows.Forms.CheckBox
        Return enableautocolorization
    End Function
    Private Function GetEnableAutoComplete() As System.Windows.Forms.CheckBox
        Return EnableAutoComplete
    End Function
    Private Function GetEnableAutoImageResize() As System.Windows.Forms.CheckBox
        Return enableautoim
    End Function
    Private Function GetEnableCaret() As System.Windows.Forms.CheckBox
        Return enablecaret
    End Function
    Private Function GetEnableDetectionOf() As System.Windows.Forms.CheckBox
        Return enabledetectionof
    End Function
    Private Function GetEnableDomStorage() As System.Windows.Forms.CheckBox
        Return enabledom
    End Function
    Private Function GetEnableDoNotTrack() As System.Windows.Forms.CheckBox
        Return enabledonottrac
    End Function
    Private Function GetEnableFirstSignIn() As System.Windows.Forms.CheckBox
        Return enablefirstsignin
    End Function
    Private Function GetEnableMenuBar() As System.Windows.Forms.CheckBox
        Return enablemenubar
    End Function
    Private Function GetEnableNetworkAdapterOnboardProcessor() As System.Windows.Forms.CheckBox
        Return EnabletheNetworkAdapterOnboardProcessor
    End Function
    Private Function GetEnableSharePage() As System.Windows.Forms.CheckBox
        Return EnableSharePage
    End Function
    ''' <summary>
    ''' enableslideshow's CheckedChanged goes to SyncEnabledState, so setting this box from code
    ''' also runs that handler.
    ''' </summary>
    Private Function GetEnableSlideshow() As System.Windows.Forms.CheckBox
        Return enableslideshow
    End Function
    Private Function GetEnableSmartScreen() As System.Windows.Forms.CheckBox
        Return enablesmartscreen
    End Function
    Private Function GetEnableSmoothScrolling() As System.Windows.Forms.CheckBox
        Return enablesomooth
    End Function
    Private Function GetEnableSuggestedSites() As System.Windows.Forms.CheckBox
        Return enablesuggeste
    End Function
    Private Function GetEnableThirdParty() As System.Windows.Forms.CheckBox
        Return enablethirdparty
    End Function
    Private Function GetEnableTileLock() As System.Windows.Forms.CheckBox
        Return enabletilelock
    End Function
    Private Function GetEnableUserSwitching() As System.Windows.Forms.CheckBox
        Return enableuserswitching
    End Function
    Private Function GetEnableVerbose() As System.Windows.Forms.CheckBox
        Return enableverbose
    End Function
    Private Function GetEnableVirtualization() As System.Windows.Forms.CheckBox
        Return enablevirtualization
    End Function
    ''' <summary>
    ''' ExecutiveInfoBar's Click goes to ShowHintWindow.
    ''' </summary>
    Private Function GetExecutiveInfoBar() As System.Windows.Forms.Button
        Return ExecutiveInfoBar
    End Function
    ''' <summary>
    ''' Returns the FileExplorer page, which ApplyTweaks tests as FileExplorerTab.
    ''' </summary>
    Private Function GetFileExplorerTab() As System.Windows.Forms.TabPage
        Return FileExplorer
    End Function
    ''' <summary>
    ''' Returns the MicrosoftEdge page, matching the FileExplorerTabPage alias rather than the
    ''' FileExplorer page returned just above.
    ''' </summary>
    Private Function GetFileExplorerTabPage() As System.Windows.Forms.TabPage
        Return MicrosoftEdge
    End Function
    Private Function GetFinanceCheckBox() As System.Windows.Forms.CheckBox
        Return modfinance
    End Function
    Private Function GetFinanceComboBox() As System.Windows.Forms.ComboBox
        Return cbfinance
    End Function
    ''' <summary>
    ''' first pairs with firstbar, returned next; ValueChanged on this numeric and Scroll on that
    ''' bar keep them in step.
    ''' </summary>
    Private Function GetFirst() As System.Windows.Forms.NumericUpDown
        Return first
    End Function
    Private Function GetFirstBar() As System.Windows.Forms.TrackBar
        Return firstbar
    End Function
    Private Function GetFolderOptionsThisPcCheckBox() As System.Windows.Forms.CheckBox
        Return folderoptionsthispc
    End Function
    Private Function GetGamesCheckBox() As System.Windows.Forms.CheckBox
        Return modgames
    End Function
    Private Function GetGamesComboBox() As System.Windows.Forms.ComboBox
        Return cbgames
    End Function
    Private Function GetGodModeCheckBox() As System.Windows.Forms.CheckBox
        Return godmode
    End Function
    Private Function GetGodModeComboBox() As System.Windows.Forms.ComboBox
        Return cbgodmode
    End Function
    ''' <summary>
    ''' hideall's CheckedChanged goes to SyncPowerMenuFromHideAll.
    ''' </summary>
    Private Function GetHideAllCheckBox() As System.Windows.Forms.CheckBox
        Return hideall
    End Function
    Private Function GetHideComputerFromBrowserList() As System.Windows.Forms.CheckBox
        Return HidecomputerfromtheBrowserlist
    End Function
    Private Function GetHideInactiveIcons() As System.Windows.Forms.CheckBox
        Return hideinactiveicons
    End Function
    Private Function GetHidePreviewPane() As System.Windows.Forms.CheckBox
        Return hidepreviewpane
    End Function
    Private Function GetHideWinDefenderIcon() As System.Windows.Forms.CheckBox
        Return HideWinDefenderIcon
    End Function
    Private Function GetHomePageTextBox() As System.Windows.Forms.TextBox
        Return homepage
    End Function
    ''' <summary>
    ''' iconsize pairs with currenticonsize; its Scroll goes to SyncIconSizeNumericFromBar.
    ''' </summary>
    Private Function GetIconSizeTrackBar() As System.Windows.Forms.TrackBar
        Return iconsize
    End Function
    Private Function GetIncreaseForegroundPriority() As System.Windows.Forms.CheckBox
        Return increasepriorityof
    End Function
    ''' <summary>
    ''' Returns the IE page, the one that makes ApplyTweaks call IETab.
    ''' </summary>
    Private Function GetInternetExplorerTab() As System.Windows.Forms.TabPage
        Return IE
    End Function
    Private Function GetLastActiveWindow() As System.Windows.Forms.CheckBox
        Return lastactivewindow
    End Function
    Private Function GetLaunchFoldersInNewWindow() As System.Windows.Forms.CheckBox
        Return launchfoldersina
    End Function
    Private Function GetLoadInFullScreen() As System.Windows.Forms.CheckBox
        Return loadinfullscreen
    End Function
    Private Function GetMailCheckBox() As System.Windows.Forms.CheckBox
        Return modmail
    End Function
    Private Function GetMailComboBox() As System.Windows.Forms.ComboBox
        Return cbmail
    End Function
    Private Function GetMapsCheckBox() As System.Windows.Forms.CheckBox
        Return modmaps
    End Function
    Private Function GetMapsComboBox() As System.Windows.Forms.ComboBox
        Return cbmaps
    End Function
    ''' <summary>
    ''' maxthumbnail pairs with slide11, and minthumbnail, returned next, pairs with slide1.
    ''' </summary>
    Private Function GetMaxThumbnailBar() As System.Windows.Forms.TrackBar
        Return maxthumbnail
    End Function
    Private Function GetMinThumbnailBar() As System.Windows.Forms.TrackBar
        Return minthumbnail
    End Function
    Private Function GetModNewsCheckBox() As System.Windows.Forms.CheckBox
        Return modnews
    End Function
    Private Function GetMusicCheckBox() As System.Windows.Forms.CheckBox
        Return modmusic
    End Function
    Private Function GetMusicComboBox() As System.Windows.Forms.ComboBox
        Return cbmusic
    End Function
    Private Function GetNarrowdown() As System.Windows.Forms.CheckBox
        Return narrowdown
    End Function
    Private Function GetNetworkSharingCheckBox() As System.Windows.Forms.CheckBox
        Return networksharing
    End Function
    Private Function GetNewsComboBox() As System.Windows.Forms.ComboBox
        Return cbnews
    End Function
    ''' <summary>
    ''' notificationsdisplay pairs with setNotifDisplay, returned by GetSetNotifDisplay.
    ''' </summary>
    Private Function GetNotificationsDisplay() As System.Windows.Forms.TrackBar
        Return notificationsdisplay
    End Function
    ''' <summary>
    ''' NotifyIcon1 is also held by TrayIcon.
    ''' </summary>
    Private Function GetNotifyIcon1() As System.Windows.Forms.NotifyIcon
        Return NotifyIcon1
    End Function
    Private Function GetNotifyWhenDownloadCompletes() As System.Windows.Forms.CheckBox
        Return notifywhendownloadcompletes
    End Function
    Private Function GetOneDriveCheckBox() As System.Windows.Forms.CheckBox
        Return onedrive
    End Function
    Private Function GetPeopleCheckBox() As System.Windows.Forms.CheckBox
        Return modpeople
    End Function
    Private Function GetPeopleComboBox() As System.Windows.Forms.ComboBox
        Return cbpeople
    End Function
    Private Function GetPerformanceTab() As System.Windows.Forms.TabPage
        Return Performance
    End Function
    ''' <summary>
    ''' SPersonalization is one of the S-prefixed sync boxes, alongside SAccounts and the others
    ''' returned by the GetSync getters.
    ''' </summary>
    Private Function GetPersonalization() As System.Windows.Forms.CheckBox
        Return SPersonalization
    End Function
    Private Function GetPersonalizationThisPcCheckBox() As System.Windows.Forms.CheckBox
        Return personalizationthispc
    End Function
    Private Function GetPowerOptionsCheckBox() As System.Windows.Forms.CheckBox
        Return poweroptions
    End Function
    Private Function GetPreventNetworkAutoDiscovery() As System.Windows.Forms.CheckBox
        Return Preventnetworkautodiscovery
    End Function
    Private Function GetProgramsAndFeaturesThisPcCheckBox() As System.Windows.Forms.CheckBox
        Return programsandfeaturesthispc
    End Function
    Private Function GetReadingListCheckBox() As System.Windows.Forms.CheckBox
        Return modreadinglist
    End Function
    Private Function GetReadingListComboBox() As System.Windows.Forms.ComboBox
        Return cbreadinglist
    End Function
    Private Function GetRecycleBinThisPcCheckBox() As System.Windows.Forms.CheckBox
        Return recyclebinthispc
    End Function
    Private Function GetRemove3DBuilder() As System.Windows.Forms.CheckBox
        Return Remove3DBuilder
    End Function
    Private Function GetRemoveActionCenterCheck() As System.Windows.Forms.CheckBox
        Return removeactioncenter
    End Function
    Private Function GetRemoveBattery() As System.Windows.Forms.CheckBox
        Return removebattery
    End Function
    Private Function GetResmonCheckBox() As System.Windows.Forms.CheckBox
        Return resmon
    End Function
    Private Function GetResmonComboBox() As System.Windows.Forms.ComboBox
        Return cbresmon
    End Function
    Private Function GetRestartComboBox() As System.Windows.Forms.ComboBox
        Return cbrestart
    End Function
    Private Function GetRestartDesktopCheckBox() As System.Windows.Forms.CheckBox
        Return restartdesktop
    End Function
    ''' <summary>
    ''' RestartExpAfter is the box ApplyTweaks reads, through its alias, to decide on the Explorer
    ''' restart.
    ''' </summary>
    Private Function GetRestartExplorerAfter() As System.Windows.Forms.CheckBox
        Return RestartExpAfter
    End Function
    Private Function GetRestartShellAutoCheck() As System.Windows.Forms.CheckBox
        Return restartshellauto
    End Function
    Private Function GetRestrictAccessToTaskbarAndStartCheck() As System.Windows.Forms.CheckBox
        Return restrictaccesstotaskbarandstart
    End Function
    Private Function GetRestrictAnonymousAccess() As System.Windows.Forms.CheckBox
        Return Restrictaccessoveranonymousconnections
    End Function
    Private Function GetScanWithWindowsDef() As System.Windows.Forms.CheckBox
        Return ScanWithWindowsDef
    End Function
    ''' <summary>
    ''' scrollbarwidth pairs with TextScrollWidth, returned by GetTextScrollWidth.
    ''' </summary>
    Private Function GetScrollBarWidth() As System.Windows.Forms.TrackBar
        Return scrollbarwidth
    End Function
    ''' <summary>
    ''' second pairs with secondbar, returned next.
    ''' </summary>
    Private Function GetSecond() As System.Windows.Forms.NumericUpDown
        Return second
    End Function
    Private Function GetSecondBar() As System.Windows.Forms.TrackBar
        Return secondbar
    End Function
    Private Function GetSecondComboBox() As System.Windows.Forms.ComboBox
        Return ComboBox2
    End Function
    ''' <summary>
    ''' setNotifDisplay's ValueChanged moves notificationsdisplay through
    ''' SyncNotificationsDisplayBarFromNumeric.
    ''' </summary>
    Private Function GetSetNotifDisplay() As System.Windows.Forms.NumericUpDown
        Return setNotifDisplay
    End Function
    Private Function GetSevenOnBattery() As System.Windows.Forms.CheckBox
        Return sevenonbattery
    End Function
    Private Function GetShowFrequentFolders() As System.Windows.Forms.CheckBox
        Return ShowFreqFolders
    End Function
    Private Function GetShowHibernateCheckBox() As System.Windows.Forms.CheckBox
        Return showhibernate
    End Function
    Private Function GetShowHttpErrors() As System.Windows.Forms.CheckBox
        Return showhttpserror
    End Function
    Private Function GetShowLockCheckBox() As System.Windows.Forms.CheckBox
        Return showlock
    End Function
    Private Function GetShowRecentFiles() As System.Windows.Forms.CheckBox
        Return ShowRecentFiles
    End Function
    Private Function GetShowSecondsInClock() As System.Windows.Forms.CheckBox
        Return ShowSecondsInClock
    End Function
    ''' <summary>
    ''' showsignout's CheckedChanged goes to SyncDisableSignOutFromShowSignOut.
    ''' </summary>
    Private Function GetShowSignOutCheckBox() As System.Windows.Forms.CheckBox
        Return showsignout
    End Function
    Private Function GetShowSleepCheckBox() As System.Windows.Forms.CheckBox
        Return showsleep
    End Function
    Private Function GetShowStatusBar() As System.Windows.Forms.CheckBox
        Return showstatusbar
    End Function
    Private Function GetShowTabsBelowAddressBar() As System.Windows.Forms.CheckBox
        Return showtabsbelowaddress
    End Function
    Private Function GetShowWindowsVersionCheck() As System.Windows.Forms.CheckBox
        Return showwindowsversion
    End Function
    Private Function GetShutdownComboBox() As System.Windows.Forms.ComboBox
        Return cbshutdown
    End Function
    Private Function GetShutdownDesktopCheckBox() As System.Windows.Forms.CheckBox
        Return shutdowndesktop
    End Function
    ''' <summary>
    ''' The side link getters return the same eight links whose LinkClicked handlers are wired near
    ''' the end of JoinControls.
    ''' </summary>
    Private Function GetSideAdditionalLink() As System.Windows.Forms.LinkLabel
        Return sideadditional
    End Function
    Private Function GetSideCustomizaLink() As System.Windows.Forms.LinkLabel
        Return sidecustomiza
    End Function
    Private Function GetSideIeLink() As System.Windows.Forms.LinkLabel
        Return sideie
    End Function
    Private Function GetSidePerformanceLink() As System.Windows.Forms.LinkLabel
        Return sideperformance
    End Function
    Private Function GetSideSecurityLink() As System.Windows.Forms.LinkLabel
        Return sidesecurity
    End Function
    Private Function GetSideSysInfoLink() As System.Windows.Forms.LinkLabel
        Return sidesysinfo
    End Function
    Private Function GetSideUnnamedLinkLabel() As System.Windows.Forms.LinkLabel
        Return sideunnamed
    End Function
    Private Function GetSideUserLink() As System.Windows.Forms.LinkLabel
        Return sideuser
    End Function
    ''' <summary>
    ''' slide1 through slide5, slide11 and val are the numeric halves of the thumbnail pairs listed
    ''' in JoinControls.
    ''' </summary>
    Private Function GetSlide1() As System.Windows.Forms.NumericUpDown
        Return slide1
    End Function
    Private Function GetSlide11() As System.Windows.Forms.NumericUpDown
        Return slide11
    End Function
    Private Function GetSlide2() As System.Windows.Forms.NumericUpDown
        Return slide2
    End Function
    Private Function GetSlide3() As System.Windows.Forms.NumericUpDown
        Return slide3
    End Function
    Private Function GetSlide4() As System.Windows.Forms.NumericUpDown
        Return slide4
    End Function
    Private Function GetSlide5() As System.Windows.Forms.NumericUpDown
        Return slide5
    End Function
    Private Function GetSnippingCheckBox() As System.Windows.Forms.CheckBox
        Return snipping
    End Function
    Private Function GetSnippingComboBox() As System.Windows.Forms.ComboBox
        Return cbsnipping
    End Function
    Private Function GetSpeedUpIe() As System.Windows.Forms.CheckBox
        Return speedupie
    End Function
    Private Function GetSportsCheckBox() As System.Windows.Forms.CheckBox
        Return modSports
    End Function
    Private Function GetSportsComboBox() As System.Windows.Forms.ComboBox
        Return cbsports
    End Function
    Private Function GetStoreCheckBox() As System.Windows.Forms.CheckBox
        Return modStore
    End Function
    Private Function GetStoreComboBox() As System.Windows.Forms.ComboBox
        Return cbstore
    End Function
    ''' <summary>
    ''' The GetSync getters return the S-prefixed boxes also joined as SyncAccounts through
    ''' SyncUpdateSecurity.
    ''' </summary>
    Private Function GetSyncAccounts() As System.Windows.Forms.CheckBox
        Return SAccounts
    End Function
    Private Function GetSyncDevices() As System.Windows.Forms.CheckBox
        Return SDevices
    End Function
    Private Function GetSyncEaseOfAccess() As System.Windows.Forms.CheckBox
        Return SEaseOfAccess
    End Function
    Private Function GetSyncNetworkInternet() As System.Windows.Forms.CheckBox
        Return SNetworkInternet
    End Function
    Private Function GetSyncPrivacy() As System.Windows.Forms.CheckBox
        Return SPrivacy
    End Function
    Private Function GetSyncTimeLanguage() As System.Windows.Forms.CheckBox
        Return STimeLang
    End Function
    Private Function GetSyncUpdateSecurity() As System.Windows.Forms.CheckBox
        Return SUpdateSecurity
    End Function
    Private Function GetSysRestoreThisPcCheckBox() As System.Windows.Forms.CheckBox
        Return sysrestorethispc
    End Function
    ''' <summary>
    ''' Returns SSystem, an S-prefixed sync box that gets no alias in JoinControls.
    ''' </summary>
    Private Function GetSystem() As System.Windows.Forms.CheckBox
        Return SSystem
    End Function
    Private Function GetSystemRestoreCheckBox() As System.Windows.Forms.CheckBox
        Return systemrestore
    End Function
    Private Function GetSystemRestoreComboBox() As System.Windows.Forms.ComboBox
        Return cbsystemrestore
    End Function
    Private Function GetSystemThisPcCheckBox() As System.Windows.Forms.CheckBox
        Return systemthispc
    End Function
    ''' <summary>
    ''' TabPreHideDelay pairs with TextHideDelay, and TabPreShowDelay, returned next, pairs with
    ''' TextShowDelay.
    ''' </summary>
    Private Function GetTabPreHideDelay() As System.Windows.Forms.TrackBar
        Return TabPreHideDelay
    End Function
    Private Function GetTabPreShowDelay() As System.Windows.Forms.TrackBar
        Return TabPreShowDelay
    End Function
    Private Function GetTaskmgrCheckBox() As System.Windows.Forms.CheckBox
        Return taskmgr
    End Function
    Private Function GetTaskmgrComboBox() As System.Windows.Forms.ComboBox
        Return cbtaskmgr
    End Function
    ''' <summary>
    ''' TextHideDelay, TextScrollWidth and TextShowDelay are the numeric halves of their trackbar
    ''' pairs.
    ''' </summary>
    Private Function GetTextHideDelay() As System.Windows.Forms.NumericUpDown
        Return TextHideDelay
    End Function
    Private Function GetTextScrollWidth() As System.Windows.Forms.NumericUpDown
        Return TextScrollWidth
    End Function
    Private Function GetTextShowDelay() As System.Windows.Forms.NumericUpDown
        Return TextShowDelay
    End Function
    ''' <summary>
    ''' third pairs with thirdbar, returned next.
    ''' </summary>
    Private Function GetThird() As System.Windows.Forms.NumericUpDown
        Return third
    End Function
    Private Function GetThirdBar() As System.Windows.Forms.TrackBar
        Return thirdbar
    End Function
    ''' <summary>
    ''' Returns ComboBox3, the same control as ThirdComboBox.
    ''' </summary>
    Private Function GetThirdComboBox() As System.Windows.Forms.ComboBox
        Return ComboBox3
    End Function
    ''' <summary>
    ''' Returns the ThisPc page, which makes ApplyTweaks call TabThisPC.
    ''' </summary>
    Private Function GetThisPcTabPage() As System.Windows.Forms.TabPage
        Return ThisPc
    End Function
    Private Function GetTopMarginBar() As System.Windows.Forms.TrackBar
        Return topmargin
    End Function
    Private Function GetTravelCheckBox() As System.Windows.Forms.CheckBox
        Return modtravel
    End Function
    Private Function GetTravelComboBox() As System.Windows.Forms.ComboBox
        Return cbtravel
    End Function
    Private Function GetTroubleshootingThisPcCheckBox() As System.Windows.Forms.CheckBox
        Return troubleshootingthispc
    End Function
    Private Function GetTurnOffAutomaticTermination() As System.Windows.Forms.CheckBox
        Return turnoffautomatictermination
    End Function
    Private Function GetTurnOffSearchIndexer() As System.Windows.Forms.CheckBox
        Return turnoffsearchindexer
    End Function
    Private Function GetTurnOffUserSwitching() As System.Windows.Forms.CheckBox
        Return turnoffuser
    End Function
    Private Function GetTurnOnSmartScreenFilterStore() As System.Windows.Forms.CheckBox
        Return turnonsmartscreenfilterstore
    End Function
    ''' <summary>
    ''' UniversalApps and UniversalUI, returned next, are separate pages with separate writers,
    ''' TabUniversalApps and TabUniversalUI.
    ''' </summary>
    Private Function GetUniversalAppsTabPage() As System.Windows.Forms.TabPage
        Return UniversalApps
    End Function
    Private Function GetUniversalUiTab() As System.Windows.Forms.TabPage
        Return UniversalUI
    End Function
    Private Function GetUseAutoPlayForAll() As System.Windows.Forms.CheckBox
        Return useautoplayforall
    End Function
    Private Function GetUseClearType() As System.Windows.Forms.CheckBox
        Return usecleartype
    End Function
    Private Function GetUseIncreasedTaskbarTransparency() As System.Windows.Forms.CheckBox
        Return useIncreasedTaskbarTransparency
    End Function
    Private Function GetUseNewBatteryFlyout() As System.Windows.Forms.CheckBox
        Return UseNewBatteryFlyout
    End Function
    Private Function GetUseNewVolume() As System.Windows.Forms.CheckBox
        Return UseNewVolume
    End Function
    Private Function GetUserAccountsThisPcCheckBox() As System.Windows.Forms.CheckBox
        Return Useraccountsthispc
    End Function
    Private Function GetUseSmallTaskbarIcons() As System.Windows.Forms.CheckBox
        Return usesmalltaskbaricons
    End Function
    Private Function GetUseSoftwareRendering() As System.Windows.Forms.CheckBox
        Return usesoftwarerendering
    End Function
    Private Function GetUseThosePicsWhich() As System.Windows.Forms.CheckBox
        Return usethosepicswhich
    End Function
    ''' <summary>
    ''' val pairs with delaytime; its ValueChanged goes to SyncThumbnailDelayBarFromNumeric.
    ''' </summary>
    Private Function GetVal() As System.Windows.Forms.NumericUpDown
        Return val
    End Function
    Private Function GetVideoCheckBox() As System.Windows.Forms.CheckBox
        Return modVideo
    End Function
    Private Function GetVideoComboBox() As System.Windows.Forms.ComboBox
        Return cbvideo
    End Function
    Private Function GetWarnOnClosingMultipleTabs() As System.Windows.Forms.CheckBox
        Return warnonclosingmultiple
    End Function
    Private Function GetWeatherCheckBox() As System.Windows.Forms.CheckBox
        Return modweather
    End Function
    Private Function GetWeatherComboBox() As System.Windows.Forms.ComboBox
        Return cbweather
    End Function
    ''' <summary>
    ''' Returns the Windows_10 page, tested fourth in ApplyTweaks.
    ''' </summary>
    Private Function GetWindows10TabPage() As System.Windows.Forms.TabPage
        Return Windows_10
    End Function
    ''' <summary>
    ''' windowsUpdate's CheckedChanged goes to UpdateWindowsUpdateComboEnabled, which concerns
    ''' cbWindowsUpdate.
    ''' </summary>
    Private Function GetWindowsUpdate() As System.Windows.Forms.CheckBox
        Return windowsUpdate
    End Function
    ''' <summary>
    ''' wmp and cbwmp, returned next, are joined as WmpCheckBox and WmpComboBox. The check box's
    ''' CheckedChanged goes to UpdateWmpComboEnabled.
    ''' </summary>
    Private Function GetWmpCheckBox() As System.Windows.Forms.CheckBox
        Return wmp
    End Function
    Private Function GetWmpComboBox() As System.Windows.Forms.ComboBox
        Return cbwmp
    End Function
End Class
