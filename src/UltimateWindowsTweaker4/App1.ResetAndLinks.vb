' Drives the main form's sidebar navigation, a full reset of the tweak settings, and a set of
' small handlers that open external targets, show tray balloons and start background workers. Each
' sidebar handler sets the visibility of the five action controls, rebuilds every sidebar link's
' font so only the clicked link is bold, calls RemoveTab and then adds the matching tab page or
' pages to TabControl1. ResetAllSettings first puts a long list of controls back to default
' values, then writes a few registry keys, calls the Tab* methods in a fixed order and may finally
' run a shell command. Registry names, messages and launch targets all come from RegistryNames
' methods rather than literals in this file.
Imports Microsoft.Win32

Partial Public Class App1
    Inherits Form

    ''' <summary>
    ''' Shows the additional-settings view: the five action controls become visible,
    ''' SideAdditionalLink becomes the only bold sidebar link, and AdditionalTab is added to
    ''' TabControl1. It has no sender or event-argument parameters, so other code can call it
    ''' without building event arguments.
    ''' </summary>
    Public Sub sideadditional_LinkClicked()
        ButtonThree.Visible = True
        ButtonTwo.Visible = True
        ButtonOne.Visible = True
        ActionButton.Visible = True
        ExecutiveInfoBar.Visible = True
        ' Every link's new Font takes its family and size from SideSysInfoLink, which is
        ' reassigned first. Only the style changes, so the later lines still read the same family
        ' and size, and all nine links keep one face and size, differing only in bold.
        SideSysInfoLink.Font = New Font(SideSysInfoLink.Font.FontFamily, SideSysInfoLink.Font.Size, FontStyle.Regular)
        SideCustomizaLink.Font = New Font(SideSysInfoLink.Font.FontFamily, SideSysInfoLink.Font.Size, FontStyle.Regular)
        SideUserLink.Font = New Font(SideSysInfoLink.Font.FontFamily, SideSysInfoLink.Font.Size, FontStyle.Regular)
        SidePerformanceLink.Font = New Font(SideSysInfoLink.Font.FontFamily, SideSysInfoLink.Font.Size, FontStyle.Regular)
        SideSecurityLink.Font = New Font(SideSysInfoLink.Font.FontFamily, SideSysInfoLink.Font.Size, FontStyle.Regular)
        SideAdditionalLink.Font = New Font(SideSysInfoLink.Font.FontFamily, SideSysInfoLink.Font.Size, FontStyle.Bold)
        SideIeLink.Font = New Font(SideSysInfoLink.Font.FontFamily, SideSysInfoLink.Font.Size, FontStyle.Regular)
        AboutLink.Font = New Font(SideSysInfoLink.Font.FontFamily, SideSysInfoLink.Font.Size, FontStyle.Regular)
        SideUnnamedLinkLabel.Font = New Font(SideSysInfoLink.Font.FontFamily, SideSysInfoLink.Font.Size, FontStyle.Regular)
        ' RemoveTab runs before the Add, so whatever it does to TabControl1's pages is done before
        ' AdditionalTab goes in.
        RemoveTab()
        TabControl1.TabPages.Add(AdditionalTab)
    End Sub
    ''' <summary>
    ''' Keeps the three slideshow options usable only while EnableSlideshow is checked. When it is
    ''' checked, all three are enabled; when it is unchecked, all three are disabled. Their own
    ''' Checked or Value state is left as it was.
    ''' </summary>
    Private Sub SyncEnabledState(ByVal sender As Object, ByVal e As EventArgs)
        If EnableSlideshow.Checked = True Then
            SevenOnBattery.Enabled = True
            UseThosePicsWhich.Enabled = True
            SlideshowDuration.Enabled = True

        Else
            SevenOnBattery.Enabled = False
            UseThosePicsWhich.Enabled = False
            SlideshowDuration.Enabled = False

        End If
    End Sub
    ''' <summary>
    ''' Same pattern as sideadditional_LinkClicked, but only SideIeLink is bold and InternetExplorerTab
    ''' is shown.
    ''' </summary>
    Public Sub sideie_LinkClicked()
        ' sideabout_LinkClicked hides these five controls, but this view shows them again, so
        ' moving from the about view to this one brings them back.
        ButtonThree.Visible = True
        ButtonTwo.Visible = True
        ButtonOne.Visible = True
        ActionButton.Visible = True
        ExecutiveInfoBar.Visible = True
        SideSysInfoLink.Font = New Font(SideSysInfoLink.Font.FontFamily, SideSysInfoLink.Font.Size, FontStyle.Regular)
        SideCustomizaLink.Font = New Font(SideSysInfoLink.Font.FontFamily, SideSysInfoLink.Font.Size, FontStyle.Regular)
        SideUserLink.Font = New Font(SideSysInfoLink.Font.FontFamily, SideSysInfoLink.Font.Size, FontStyle.Regular)
        SidePerformanceLink.Font = New Font(SideSysInfoLink.Font.FontFamily, SideSysInfoLink.Font.Size, FontStyle.Regular)
        SideSecurityLink.Font = New Font(SideSysInfoLink.Font.FontFamily, SideSysInfoLink.Font.Size, FontStyle.Regular)
        SideAdditionalLink.Font = New Font(SideSysInfoLink.Font.FontFamily, SideSysInfoLink.Font.Size, FontStyle.Regular)
        SideIeLink.Font = New Font(SideSysInfoLink.Font.FontFamily, SideSysInfoLink.Font.Size, FontStyle.Bold)
        AboutLink.Font = New Font(SideSysInfoLink.Font.FontFamily, SideSysInfoLink.Font.Size, FontStyle.Regular)
        SideUnnamedLinkLabel.Font = New Font(SideSysInfoLink.Font.FontFamily, SideSysInfoLink.Font.Size, FontStyle.Regular)
        RemoveTab()
        TabControl1.TabPages.Add(InternetExplorerTab)
    End Sub
    ''' <summary>
    ''' Me.Close raises the form's closing events, so any FormClosing handling elsewhere in the
    ''' class still runs.
    ''' </summary>
    Private Sub CloseForm(ByVal sender As Object, ByVal e As EventArgs)
        Me.Close()
    End Sub
    ''' <summary>
    ''' Resets the tweaks after the user confirms. Information + YesNo is 64 + 4 = 68, and any
    ''' answer but Yes leaves all controls and the registry untouched. The reset runs in stages:
    ''' control defaults with two helper calls interleaved among them, then direct registry writes,
    ''' then the Tab* methods.
    ''' </summary>
    Private Sub ResetAllSettings(ByVal sender As Object, ByVal e As EventArgs)
        If MsgBox(RegistryNames.fja(), MsgBoxStyle.Information + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            ' From here to the end of the method, any runtime error skips to the next statement.
            ' For example, OpenSubKey returns Nothing for a missing key, which makes the chained
            ' call throw. A failed assignment or registry call therefore does not stop the
            ' remaining defaults from being applied.
            On Error Resume Next
            CharacterMap.Checked = False
            WindowsUpdate.Checked = False
            ControlPanel.Checked = False
            CastToDevice.Checked = False
            Edit3DPaint.Checked = False
            ScanWithWindowsDef.Checked = False
            Remove3DBuilder.Checked = False
            DoYouWantToCloseAllTabs.Checked = True
            HideWinDefenderIcon.Checked = False
            DisableLiveTiles.Checked = False
            DDdef.Checked = True
            DisableTaskbarAndStartJumplists.Checked = False
            EnableAutoComplete.Checked = True
            CheckByDefaultDoForAllCurrent.Checked = False
            ShowSecondsInClock.Checked = False
            DisableInkWorkspace.Checked = False
            EnableSharePage.Checked = False
            DisableAppAccessUserAccount.Checked = False
            DisableAppAccessMicrophone.Checked = False
            DisableAppAccessMessages.Checked = False
            DisableAppAccessCamera.Checked = False
            DisableAppAccessCalender.Checked = False
            DisableLocationAccess.Checked = False
            ' Value assignments like these throw when they fall outside the control's
            ' Minimum..Maximum range. Under the error trap, such a control simply keeps its
            ' previous value.
            TabPreShowDelay.Value = 1000
            TabPreHideDelay.Value = 1000
            DisableEdgeTabPre.Checked = False
            DisableQuickAction.Checked = False
            UseIncreasedTaskbarTransparency.Checked = False
            ' RestartExplorerAfter is set True here, which makes the check at the end of this
            ' method pass unless something in between clears it.
            RestartExplorerAfter.Checked = True
            GetSystem().Checked = False
            SyncDevices.Checked = False
            SyncNetworkInternet.Checked = False
            Personalization.Checked = False
            SyncAccounts.Checked = False
            SyncTimeLanguage.Checked = False
            SyncEaseOfAccess.Checked = False
            SyncPrivacy.Checked = False
            SyncUpdateSecurity.Checked = False
            DisableWiFiSense.Checked = False
            DisableSyncSettings.Checked = False
            DesktopThisPcCheckBox.Checked = True
            DocumentsThisPc.Checked = True
            DownloadsThisPcCheckBox.Checked = True
            MusicThisPc.Checked = True
            PicturesThisPc.Checked = True
            VideosThisPc.Checked = True
            Narrowdown.Checked = False
            UseNewBatteryFlyout.Checked = True
            UseNewVolume.Checked = True
            DisableApplicationTelemetry.Checked = False
            DisableWinUpdate.Checked = False
            DisableWindowsDefender.Checked = False
            DisableOneDrive.Checked = False
            DisableInventoryCollector.Checked = False
            DisableStepsRecorder.Checked = False
            DisablePasswordReveal.Checked = False
            DisableWindowsFeedback.Checked = False
            DisableWinUpdateSharing.Checked = False
            DisableCortana.Checked = False
            DisableWebSearch.Checked = False
            DisableHandwritingDataSharing.Checked = False
            DisableAndResetAdvertisingId.Checked = False
            DisableBiometrics.Checked = False
            DisableAppTelemetry.Checked = False
            ' ApplyDefaultsAndNotify runs midway. It sees the defaults assigned above it but not
            ' those assigned below, such as AppsUseLightTheme or the Disable* policy checkboxes.
            ApplyDefaultsAndNotify(sender, e)
            AppsUseLightTheme.Checked = True
            ShowRecentFiles.Checked = True
            ShowFrequentFolders.Checked = True
            FirstOptionCheckBox.Checked = False
            SecondaryOptionCheckBox.Checked = False
            PrimaryOptionCheckBox.Checked = False
            DisableUpdatingGroupCheck.Checked = False
            DisableSwitching.Checked = False
            EnableVirtualization.Checked = False
            EnableAdminApproval.Checked = True
            EnableVerbose.Checked = False
            EnableDetectionOf.Checked = True
            InputTextBox.Text = RegistryNames.g()
            NotesRichTextBox.Text = RegistryNames.g()
            ComboBox1.SelectedItem = RegistryNames.dS()
            DisableCommandPrompt.Checked = False
            DisableRegistryEditing.Checked = False
            DisableControlPanel.Checked = False
            DisableFolderOptionsMenuCheck.Checked = False
            DisableAccessToTaskbarConCheck.Checked = False
            DisableActiveScripting.Checked = False
            DisableAdminShares.Checked = False
            DisableFileEncryption.Checked = False
            DisableAutoLogon.Checked = False
            DisableTaskManager.Checked = False
            DisableWinKeyShortcuts.Checked = False
            DisableUserAccountControl.Checked = False
            DisableAbility.Checked = False
            DisableShutdown.Checked = False
            DisableSystemRestore.Checked = False
            DisableSnapIns.Checked = False
            DisableExplorerContextMenuCheck.Checked = False
            DisableAccessToTaskbarConCheck.Checked = False
            RestrictAccessToTaskbarAndStartCheck.Checked = False
            DisableWallpaperChange.Checked = False
            TurnOffUserSwitching.Checked = False
            DisableWinErrorReporting.Checked = False
            DisableSecurityCenterService.Checked = False
            DisableWinTime.Checked = False
            DisableDisplayPerformance.Checked = False
            TaskbarCheckBox.Checked = False
            TaskbarButtons.Checked = False
            NotifyArea.Checked = False
            NetworkIcon.Checked = False
            RemoveActionCenterCheck.Checked = False
            VolumeIcon.Checked = False
            RemoveBattery.Checked = False
            ClockForever.Checked = False
            ' Both thumbnail bars go to 200 and all four margin bars to 16. If any of these
            ' exceeds that bar's Maximum, the assignment fails silently and the bar keeps its old
            ' position.
            MinThumbnailBar.Value = 200
            MaxThumbnailBar.Value = 200
            TopMarginBar.Value = 16
            BottomMarginTrackBar.Value = 16
            LeftMarginTrackBar.Value = 16
            RightMarginTrackBar.Value = 16
            DelayTrackBar.Value = 400
            AutoEndNonResponCheck.Checked = False
            RestartShellAutoCheck.Checked = True
            AlwaysUnloadDllsCheck.Checked = False
            DisableAutomaticFolderViewCheck.Checked = False
            TurnOffSearchIndexer.Checked = True
            DisableTabletInput.Checked = False
            DisablePrefetchService.Checked = False
            IncreaseForegroundPriority.Checked = False
            DisableSmoothScrolling.Checked = False
            FirstBar.Value = 20000
            SecondBar.Value = 20000
            ThirdBar.Value = 5000
            ShowWindowsVersionCheck.Checked = False
            EnableAutoColorizationCheck.Checked = False
            UseAutoPlayForAll.Checked = True
            DontShowLowDiskWarning.Checked = False
            DisableInfoTips.Checked = False
            LaunchFoldersInNewWindow.Checked = False
            LastActiveWindow.Checked = False
            DisableAeroPeek.Checked = False
            DisableAeroShake.Checked = False
            DisableAeroSnap.Checked = False
            HidePreviewPane.Checked = False
            UseSmallTaskbarIcons.Checked = False
            HideInactiveIcons.Checked = True
            TurnOffAutomaticTermination.Checked = False
            BlinkingCursorWidth.Value = 2
            CursorBlinkingTime.Value = 1000
            EnableNetworkAdapterOnboardProcessor.Checked = False
            RestrictAnonymousAccess.Checked = False
            DisableRecentSharesInNetworkPlaces.Checked = False
            PreventNetworkAutoDiscovery.Checked = False
            HideComputerFromBrowserList.Checked = False
            DontReplaceCmd.Checked = False
            DisableLockScreen.Checked = False
            DisableChangingLockScreenImage.Checked = False
            EnableUserSwitching.Checked = True
            ' EnableSlideshow is unchecked before its three dependent options are cleared.
            ' SyncEnabledState disables those options whenever it runs with the box unchecked.
            EnableSlideshow.Checked = False
            SevenOnBattery.Checked = False
            UseThosePicsWhich.Checked = False
            SlideshowDuration.Value = 1
            EnableFirstSignIn.Checked = False
            EnableTileLock.Checked = False
            DisableYouHaveNewAlert.Checked = False
            EnableMenuBar.Checked = False
            EnableSuggestedSites.Checked = False
            EnableCaret.Checked = False
            UseClearType.Checked = True
            DisableCompatibilityView.Checked = False
            HomePageTextBox.Text = RegistryNames.fK()
            ShowTabsBelowAddressBar.Checked = False
            NotifyWhenDownloadCompletes.Checked = True
            AutoHideTabBar.Checked = False
            LoadInFullScreen.Checked = False
            CheckExecSignatures.Checked = True
            AllowRunningExecutables.Checked = False
            ClearCacheOnExit.Checked = False
            WarnOnClosingMultipleTabs.Checked = False
            SpeedUpIe.Checked = False
            EnableDoNotTrack.Checked = True
            EnableAutoImageResize.Checked = False
            EnableSmoothScrolling.Checked = False
            DisableScriptingOfJava.Checked = False
            UseSoftwareRendering.Checked = False
            EnableThirdParty.Checked = False
            ShowHttpErrors.Checked = False
            DisableScriptDebugging.Checked = False
            EnableDomStorage.Checked = False
            EnableSmartScreen.Checked = True
            ThirdComboBox.SelectedItem = RegistryNames.dl()
            ScrollBarWidth.Value = 255
            NotificationsDisplay.Value = 5
            DisableLookFor.Checked = False
            DisableToastNotify.Checked = False
            DisableYouHaveNewAlert.Checked = False
            RunOnStartup.Checked = False
            AddTakeOwnership.Checked = False
            AddCopyTo.Checked = False
            AddMoveTo.Checked = False
            DisablePasswordReveal.Checked = False
            TurnOnSmartScreenFilterStore.Checked = True
            EnableNtlm2.Checked = False
            DisableDefaultAdminAnd.Checked = False
            SetGlobalNetworkOff.Checked = False
            HideEntire.Checked = False
            RestoreLastOpened.Checked = False
            EnableCheckBox.Checked = False
            DisableCad.Checked = False
            DisableSuperFetch.Checked = False
            DisablePrinterSpool.Checked = False
            DisableWinUpdate.Checked = False
            DeletePageFile.Checked = False
            CalculatorCheck.Checked = False
            CmdCheck.Checked = False
            IeContextCheck.Checked = False
            MagnifierCheck.Checked = False
            NarratorCheck.Checked = False
            NotepadCheck.Checked = False
            OnScreenCheck.Checked = False
            PaintCheck.Checked = False
            PowerShellCheck.Checked = False
            RegeditCheck.Checked = False
            RemoteDesktopCheck.Checked = False
            ResmonCheckBox.Checked = False
            SnippingCheckBox.Checked = False
            SystemRestoreCheckBox.Checked = False
            TaskmgrCheckBox.Checked = False
            WmpCheckBox.Checked = False
            WdOpen.Checked = False
            WdUpdate.Checked = False
            WdSettings.Checked = False
            WdQuickScan.Checked = False
            WdFullScan.Checked = False
            SystemThisPcCheckBox.Checked = False
            PowerOptionsCheckBox.Checked = False
            NetworkSharingCheckBox.Checked = False
            FolderOptionsThisPcCheckBox.Checked = False
            TroubleshootingThisPcCheckBox.Checked = False
            ProgramsAndFeaturesThisPcCheckBox.Checked = False
            RecycleBinThisPcCheckBox.Checked = False
            PersonalizationThisPcCheckBox.Checked = False
            ControlPanelThisPcCheckBox.Checked = False
            ActionCenterThisPcCheckBox.Checked = False
            DisplayThisPcCheckBox.Checked = False
            SystemRestoreCheckBox.Checked = False
            OneDriveCheckBox.Checked = False
            UserAccountsThisPcCheckBox.Checked = False
            GodModeCheckBox.Checked = False
            ClearClipboardCheckBox.Checked = False
            RestartDesktopCheckBox.Checked = False
            ShutdownDesktopCheckBox.Checked = False
            EnableAccessToCameraCheckBox.Checked = True
            ShowHibernateCheckBox.Checked = True
            ShowSleepCheckBox.Checked = True
            ShowLockCheckBox.Checked = True
            ShowSignOutCheckBox.Checked = True
            HideAllCheckBox.Checked = False
            CreateRestoreContextCheckBox.Checked = False
            ModNewsCheckBox.Checked = False
            TravelCheckBox.Checked = False
            MapsCheckBox.Checked = False
            PeopleCheckBox.Checked = False
            MailCheckBox.Checked = False
            MusicCheckBox.Checked = False
            FinanceCheckBox.Checked = False
            GamesCheckBox.Checked = False
            WeatherCheckBox.Checked = False
            SportsCheckBox.Checked = False
            CalendarCheckBox.Checked = False
            VideoCheckBox.Checked = False
            StoreCheckBox.Checked = False
            ReadingListCheckBox.Checked = False
            ModSettings.Checked = False
            ModEdge.Checked = False
            ModAlarmsClock.Checked = False
            ModOneNote.Checked = False
            ConvertToTilesCheckBox.Checked = False
            ' ApplyEnableSettings runs after the last checkbox default is set, so it sees the
            ' complete reset state of the controls.
            ApplyEnableSettings(sender, e)
            ' The parent key is opened writable, which CreateSubKey and SetValue need.
            ' CreateSubKey opens the subkey if it exists and creates it otherwise, so repeating
            ' the reset does not fail on an existing key. SetValue with the Integer 1 stores a
            ' DWORD.
            My.Computer.Registry.CurrentUser.OpenSubKey(RegistryNames.D(), True).CreateSubKey(RegistryNames.db()).SetValue(RegistryNames.E(), 1)
            ' This line and the next only make sure a subkey exists; the returned keys are not
            ' used further.
            My.Computer.Registry.CurrentUser.OpenSubKey(RegistryNames.Da(), True).CreateSubKey(RegistryNames.en())
            My.Computer.Registry.CurrentUser.OpenSubKey(RegistryNames.eO(), True).CreateSubKey(RegistryNames.Cr())
            ' The four nested OpenSubKey calls each need the previous key to exist. If any returns
            ' Nothing, the next call throws and the error trap skips the whole line, so the final
            ' subkey is not created.
            My.Computer.Registry.CurrentUser.OpenSubKey(RegistryNames.D(), True).OpenSubKey(RegistryNames.P(), True).OpenSubKey(RegistryNames.cx(), True).OpenSubKey(RegistryNames.Q(), True).CreateSubKey(RegistryNames.eoa())
            ' The Tab* methods run after all control defaults and registry writes, in this fixed
            ' order, so anything they read from the controls reflects the reset values.
            TabTaskbar()
            TabFileExplorer()
            TabUniversalUI()
            TabWindows10()
            TabThisPC()
            TabUserAccounts()
            TabPerformance()
            TabPrivacy()
            TabSecurity()
            IETab()
            TabUniversalApps()
            TabDCM()
            TabDCM2()
            TabAdditional()
            ' RestartExplorerAfter was set True earlier in this method, so the hidden shell
            ' command runs unless one of the calls above changed the checkbox.
            If RestartExplorerAfter.Checked = True Then
                Shell(RegistryNames.eWc(), AppWinStyle.Hide)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Asks for confirmation before starting SecondBackgroundWorker. The prompt joins two
    ''' RegistryNames messages with a blank line (two NewLines) and uses a third message as the
    ''' title.
    ''' </summary>
    Private Sub ConfirmAndRunWorker(ByVal sender As Object, ByVal e As EventArgs)
        If MsgBox(RegistryNames.fka() + Environment.NewLine + Environment.NewLine + RegistryNames.fL(), MsgBoxStyle.Information + MsgBoxStyle.YesNo, RegistryNames.fla()) = MsgBoxResult.Yes Then
            ' RunWorkerAsync throws InvalidOperationException when the worker is already busy. The
            ' error trap swallows that, so confirming again during a run starts nothing new;
            ' StartUpdateWorker reaches the same result with an explicit IsBusy check.
            On Error Resume Next
            SecondBackgroundWorker.RunWorkerAsync()
        End If
    End Sub
    ''' <summary>
    ''' Shows the about view. Unlike the other sidebar handlers, it hides the five action controls.
    ''' It bolds AboutLink and adds two pages, AboutPage first and TroubleshootUWT second, which
    ''' sets their order in the tab strip.
    ''' </summary>
    Private Sub sideabout_LinkClicked(ByVal sender As Object, ByVal e As LinkLabelLinkClickedEventArgs)
        ButtonThree.Visible = False
        ButtonTwo.Visible = False
        ButtonOne.Visible = False
        ActionButton.Visible = False
        ExecutiveInfoBar.Visible = False
        SideSysInfoLink.Font = New Font(SideSysInfoLink.Font.FontFamily, SideSysInfoLink.Font.Size, FontStyle.Regular)
        SideCustomizaLink.Font = New Font(SideSysInfoLink.Font.FontFamily, SideSysInfoLink.Font.Size, FontStyle.Regular)
        SideUserLink.Font = New Font(SideSysInfoLink.Font.FontFamily, SideSysInfoLink.Font.Size, FontStyle.Regular)
        SidePerformanceLink.Font = New Font(SideSysInfoLink.Font.FontFamily, SideSysInfoLink.Font.Size, FontStyle.Regular)
        SideSecurityLink.Font = New Font(SideSysInfoLink.Font.FontFamily, SideSysInfoLink.Font.Size, FontStyle.Regular)
        SideAdditionalLink.Font = New Font(SideSysInfoLink.Font.FontFamily, SideSysInfoLink.Font.Size, FontStyle.Regular)
        SideIeLink.Font = New Font(SideSysInfoLink.Font.FontFamily, SideSysInfoLink.Font.Size, FontStyle.Regular)
        AboutLink.Font = New Font(SideSysInfoLink.Font.FontFamily, SideSysInfoLink.Font.Size, FontStyle.Bold)
        SideUnnamedLinkLabel.Font = New Font(SideSysInfoLink.Font.FontFamily, SideSysInfoLink.Font.Size, FontStyle.Regular)
        RemoveTab()
        TabControl1.TabPages.Add(AboutPage)
        TabControl1.TabPages.Add(TroubleshootUWT)
    End Sub
    ''' <summary>
    ''' OpenProjectLink, OpenProjectButton and OpenSupportButton all launch the same
    ''' RegistryNames.fM target. Process.Start has no error trap in these handlers, so a launch
    ''' failure surfaces from the click handler.
    ''' </summary>
    Private Sub OpenProjectLink(ByVal sender As Object, ByVal e As LinkLabelLinkClickedEventArgs)
        Process.Start(RegistryNames.fM())
    End Sub
    Private Sub OpenProjectButton(ByVal sender As Object, ByVal e As EventArgs)
        Process.Start(RegistryNames.fM())
    End Sub
    Private Sub OpenSupportButton(ByVal sender As Object, ByVal e As EventArgs)
        Process.Start(RegistryNames.fM())
    End Sub
    Private Sub OpenDonationLink(ByVal sender As Object, ByVal e As LinkLabelLinkClickedEventArgs)
        Process.Start(RegistryNames.fma())
    End Sub
    ''' <summary>
    ''' The notify icon is made visible before the balloon is shown, since a balloon tip needs a
    ''' visible tray icon. 5000 is the requested display time in milliseconds.
    ''' </summary>
    Private Sub ShowTrayNotice(ByVal sender As Object, ByVal e As EventArgs)
        NotifyIcon1.Visible = True
        NotifyIcon1.ShowBalloonTip(5000, RegistryNames.ew(), RegistryNames.eXb(), ToolTipIcon.Info)
    End Sub
    ''' <summary>
    ''' After Stop, Timer1 raises no further Tick events until it is started again.
    ''' </summary>
    Private Sub StopTimer(ByVal sender As Object, ByVal e As EventArgs)
        Timer1.Stop()
    End Sub
    ''' <summary>
    ''' Shell starts the command minimized with focus and returns without waiting for it. The error
    ''' trap means a failed start is ignored rather than raised to the caller.
    ''' </summary>
    Private Sub RunMinimizedCommand(ByVal sender As Object, ByVal e As EventArgs)
        On Error Resume Next
        Shell(RegistryNames.fN(), AppWinStyle.MinimizedFocus)
    End Sub
    ''' <summary>
    ''' Mirrors NotificationsDisplay into SetNotifDisplay; after a reset the bar holds 5, so the
    ''' numeric shows 5. A value outside SetNotifDisplay's Minimum..Maximum would throw, and the
    ''' error trap then leaves the numeric unchanged.
    ''' </summary>
    Private Sub SyncNotificationsDisplayNumericFromBar(ByVal sender As Object, ByVal e As EventArgs)
        On Error Resume Next
        SetNotifDisplay.Value = NotificationsDisplay.Value
    End Sub
    Private Sub OpenHelpLink(ByVal sender As Object, ByVal e As LinkLabelLinkClickedEventArgs)
        Process.Start(RegistryNames.fna())
    End Sub
    ''' <summary>
    ''' A click while FirstBackgroundWorker is still running does nothing.
    ''' </summary>
    Private Sub StartUpdateWorker(ByVal sender As Object, ByVal e As LinkLabelLinkClickedEventArgs)
        If Not FirstBackgroundWorker.IsBusy Then FirstBackgroundWorker.RunWorkerAsync()
    End Sub
    Private Sub OpenForumLink(ByVal sender As Object, ByVal e As LinkLabelLinkClickedEventArgs)
        Process.Start(RegistryNames.fO())
    End Sub
    Private Sub OpenContactLink(ByVal sender As Object, ByVal e As LinkLabelLinkClickedEventArgs)
        Process.Start(RegistryNames.foa())
    End Sub
    ''' <summary>
    ''' Uses RemoveShortArrows' caption as the on/off state. If the caption equals RegistryNames.Ct,
    ''' it switches to CU and the named value is deleted from a LocalMachine key. Otherwise it
    ''' switches to Ct and the value is written as a string. Each click therefore alternates the
    ''' caption between the two strings.
    ''' </summary>
    Private Sub ToggleRegistryOption(ByVal sender As Object, ByVal e As EventArgs)
        If RemoveShortArrows.Text = RegistryNames.Ct() Then
            RemoveShortArrows.Text = RegistryNames.CU()
            ' DeleteValue with False does not throw when the value is already absent, and
            ' CreateSubKey creates the last key if it is missing. This branch therefore works
            ' whether or not the value was set before.
            My.Computer.Registry.LocalMachine.OpenSubKey(RegistryNames.CRa(), True).OpenSubKey(RegistryNames.Q(), True).OpenSubKey(RegistryNames.Cr(), True).CreateSubKey(RegistryNames.CS()).DeleteValue(RegistryNames.Csa(), False)
        Else
            RemoveShortArrows.Text = RegistryNames.Ct()
            ' The stored string is _installDirectory followed directly by RegistryNames.O. No
            ' separator is inserted here, so the two parts must already join correctly.
            My.Computer.Registry.LocalMachine.OpenSubKey(RegistryNames.CRa(), True).OpenSubKey(RegistryNames.Q(), True).OpenSubKey(RegistryNames.Cr(), True).CreateSubKey(RegistryNames.CS()).SetValue(RegistryNames.Csa(), _installDirectory & RegistryNames.O(), RegistryValueKind.String)
        End If
        ' The error trap covers only the statements after it. Errors from the restart command or
        ' the balloon do not escape, while the registry calls above run outside it.
        On Error Resume Next
        If RestartExplorerAfter.Checked = True Then
            Shell(RegistryNames.eWc(), AppWinStyle.Hide)
        End If
        NotifyIcon1.ShowBalloonTip(5000, RegistryNames.fP(), RegistryNames.fpa(), ToolTipIcon.Info)
    End Sub
    ''' <summary>
    ''' Unlike RunMinimizedCommand, this launch has no error trap, so a failure to start the program
    ''' propagates out of the handler.
    ''' </summary>
    Private Sub RunMinimizedTool(ByVal sender As Object, ByVal e As EventArgs)
        Shell(RegistryNames.fQ(), AppWinStyle.MinimizedFocus)
    End Sub
    ''' <summary>
    ''' The 15000 ms balloon is shown first. Shell then starts the tool with normal focus and
    ''' returns without waiting for it to exit.
    ''' </summary>
    Private Sub NotifyAndRunTool(ByVal sender As Object, ByVal e As EventArgs)
        NotifyIcon1.ShowBalloonTip(15000, RegistryNames.fP(), RegistryNames.fqa(), ToolTipIcon.Info)
        Shell(RegistryNames.fRb(), AppWinStyle.NormalFocus)
    End Sub
End Class
