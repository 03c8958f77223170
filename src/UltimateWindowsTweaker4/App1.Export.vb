Imports System.IO
Partial Public Class App1
    Inherits Form

    ''' <summary>
    ''' Builds one settings file per click. If the dialog is cancelled, nothing is written and
    ''' _exportPath keeps whatever value the previous export left in it.
    ''' </summary>
    Private Sub OnExportClick(ByVal sender As Object, ByVal e As EventArgs)
        ' Only a folder is chosen here, and the file name is assembled below from the
        ' RegistryNames prefix, the timestamp and the extension, so the dialog never sees or
        ' checks a file name.
        Dim sfd As New FolderBrowserDialog
        ' The time is read before the dialog opens, so the name reflects when the button was
        ' clicked, not when a folder was chosen. The date leads and the parts are zero-padded: on
        ' 1 March 2026 at 9:05:07 they join as "20260301090507", so no two seconds share a name.
        Dim H = Now.ToString("yyyyMMddHH")
        ' Lower-case mm is minutes in .NET custom format strings, while upper-case MM in H is the
        ' month, so swapping the case would put the month where the minutes belong; HH in H is the
        ' 24-hour clock, so 9 pm gives "21", not "09".
        Dim M = Now.ToString("mm")
        ' Two-digit seconds complete the fourteen-character stamp, e.g. 7 seconds gives "07", so
        ' every name built on the same prefix has the same length and sorts in time order.
        Dim S = Now.ToString("ss")

        ' Comparing with OK alone means Cancel and every other DialogResult fall through to End If
        ' without touching the disk.
        If sfd.ShowDialog = Windows.Forms.DialogResult.OK Then
            ' No separator is added between the chosen folder and the prefix. Whether the file
            ' lands inside the folder or beside it depends only on what ExportFileNamePrefix
            ' returns.
            Dim ofd = sfd.SelectedPath + RegistryNames.ExportFileNamePrefix() + H + M + S + RegistryNames.ExportFileExtension()
            ' Must be set before any Export* call runs, because every helper below reads and
            ' rewrites the file at this path rather than taking it as a parameter.
            _exportPath = ofd

            ' File.WriteAllText creates the file or replaces an existing one with the same name.
            ' The header becomes the first content. Every later write reads this file back first,
            ' so it has to exist before the first section runs.
            File.WriteAllText(ofd, RegistryNames.ExportFileHeader())
            ' The sections write their lines in exactly this order, so reordering these calls
            ' reorders the file. Any exception from a write stops the export here and leaves a
            ' partly written file. In that case the completion message below is not shown.
            ExportTaskbar()
            ' Explorer output follows the last taskbar line directly and starts with the line
            ' break that ExportFun puts in front of each value.
            ExportExplorerSection()
            ExportUniversalUI()
            ExportWindows10()
            ExportThisPc()
            ' User accounts and Internet Explorer both write free text from text boxes, so their
            ' line counts can grow with what the user typed, unlike the purely check box sections.
            ExportUserAccounts()
            ExportPerformance()
            ExportSecurity()
            ExportPrivacy()
            ExportInternetExplorer()
            ' Universal apps runs after Internet Explorer, and its 36 lines include 18 combo box
            ' values that may be empty.
            ExportUniversalApps()
            ExportDesktopContextMenu()
            ExportDesktopContextMenu2()
            ExportOtherContextMenus()
            ' Nothing after this call in the handler writes to the file, so the lines of
            ' ExportAdditional come last.
            ExportAdditional()
            ' Reached only when every section has finished without throwing. The full path is
            ' appended to the message so the user can find the timestamped file.
            MsgBox(RegistryNames.ExportCompletedMessage() + ofd, MsgBoxStyle.Information)
        End If
    End Sub

    ''' <summary>
    ''' Writes one line for a checkbox: parameter when it is checked, nopara when it is not. Each
    ''' call reads the whole file, adds a line break and the chosen string, and writes everything
    ''' back. The file must already exist and _exportPath must be set.
    ''' </summary>
    Sub ExportFun(parameter As String, nopara As String, cntrl As CheckBox)

        ' cntrl is typed CheckBox, so a RadioButton cannot be passed, and the drag-and-drop radio
        ' group is therefore written inline in ExportExplorerSection. Checked is also True when a
        ' three-state box shows Indeterminate, so that state exports the parameter string just as
        ' a tick does.
        If cntrl.Checked = True Then
            ' The False argument means overwrite, not append. The append happens because the old
            ' content is read back and concatenated first, so dropping the ReadAllText part would
            ' erase everything written so far.
            FileIO.FileSystem.WriteAllText(_exportPath, FileIO.FileSystem.ReadAllText(_exportPath) + Environment.NewLine + parameter, False)
        Else
            ' The unchecked branch still writes a line, so each call adds exactly one line. With
            ' the header and 200 lines already written, the next call reads all of them and writes
            ' 201 back, so the work per line grows with the file.
            FileIO.FileSystem.WriteAllText(_exportPath, FileIO.FileSystem.ReadAllText(_exportPath) + Environment.NewLine + nopara, False)
        End If
    End Sub
    ''' <summary>
    ''' Writes four lines in the order 3D Builder, Windows Defender scan, 3D Paint edit, cast to
    ''' device, and runs after both desktop context menu sections and before ExportAdditional.
    ''' </summary>
    Private Sub ExportOtherContextMenus()
        ' The On string is always the first argument and the Off string the second. Swapping them
        ' would invert what the file says about that box, because ExportFun writes the first when
        ' Checked is True.
        ExportFun(RegistryNames.Remove3DBuilderOn(), RegistryNames.Remove3DBuilderOff(), Remove3DBuilder)
        ExportFun(RegistryNames.ScanWithWindowsDefOn(), RegistryNames.ScanWithWindowsDefOff(), ScanWithWindowsDef)
        ExportFun(RegistryNames.Edit3DPaintOn(), RegistryNames.Edit3DPaintOff(), Edit3DPaint)
        ExportFun(RegistryNames.CastToDeviceOn(), RegistryNames.CastToDeviceOff(), CastToDevice)
    End Sub
    ''' <summary>
    ''' As the first section, this runs directly after the header is written. It writes 9 check box
    ''' lines, one combo box line and 7 slider lines, 17 in total.
    ''' </summary>
    Private Sub ExportTaskbar()
        ' Unlike every other entry, no Environment.NewLine is prepended here. This value therefore
        ' follows the header text directly on the same line unless the header itself ends with a
        ' line break.
        If VolumeIcon.Checked = True Then
            ' VolumeIconOn is chosen whenever Checked is True, which includes a three-state box
            ' left in Indeterminate.
            FileIO.FileSystem.WriteAllText(_exportPath, FileIO.FileSystem.ReadAllText(_exportPath) + RegistryNames.VolumeIconOn(), False)
        Else
            FileIO.FileSystem.WriteAllText(_exportPath, FileIO.FileSystem.ReadAllText(_exportPath) + RegistryNames.VolumeIconOff(), False)
        End If
        ' From NotifyArea onward every line is preceded by Environment.NewLine, so only the volume
        ' icon value can share a line with the header.
        ExportFun(RegistryNames.NotifyAreaOn(), RegistryNames.NotifyAreaOff(), NotifyArea)
        ExportFun(RegistryNames.NetworkIconOn(), RegistryNames.NetworkIconOff(), NetworkIcon)
        ExportFun(RegistryNames.RemoveActionCenterCheckOn(), RegistryNames.RemoveActionCenterCheckOff(), RemoveActionCenterCheck)
        ExportFun(RegistryNames.ClockForeverOn(), RegistryNames.ClockForeverOff(), ClockForever)
        ExportFun(RegistryNames.RemoveBatteryOn(), RegistryNames.RemoveBatteryOff(), RemoveBattery)
        ExportFun(RegistryNames.TaskbarCheckBoxOn(), RegistryNames.TaskbarCheckBoxOff(), TaskbarCheckBox)
        ExportFun(RegistryNames.TaskbarButtonsOn(), RegistryNames.TaskbarButtonsOff(), TaskbarButtons)
        ExportFun(RegistryNames.ShowSecondsInClockOn(), RegistryNames.ShowSecondsInClockOff(), ShowSecondsInClock)
        ' Key and value are joined with no separator, so any delimiter a reader expects has to be
        ' part of the key string. With nothing selected in SecondComboBox the key is written
        ' with an empty value.
        FileIO.FileSystem.WriteAllText(_exportPath, FileIO.FileSystem.ReadAllText(_exportPath) + Environment.NewLine + RegistryNames.SecondComboBoxKey() + SecondComboBox.SelectedItem?.ToString, False)
        ' Each slider contributes one line with its current integer position as text, e.g. a value
        ' of 5 writes the key followed by "5".
        FileIO.FileSystem.WriteAllText(_exportPath, FileIO.FileSystem.ReadAllText(_exportPath) + Environment.NewLine + RegistryNames.MinThumbnailBarKey() + CType(MinThumbnailBar.Value, String), False)
        ' The thumbnail limits come as Min then Max, followed by the margins in the order top,
        ' bottom, left, right. Moving any of these calls moves its line in the file by the same
        ' amount.
        FileIO.FileSystem.WriteAllText(_exportPath, FileIO.FileSystem.ReadAllText(_exportPath) + Environment.NewLine + RegistryNames.MaxThumbnailBarKey() + CType(MaxThumbnailBar.Value, String), False)
        FileIO.FileSystem.WriteAllText(_exportPath, FileIO.FileSystem.ReadAllText(_exportPath) + Environment.NewLine + RegistryNames.TopMarginBarKey() + CType(TopMarginBar.Value, String), False)
        FileIO.FileSystem.WriteAllText(_exportPath, FileIO.FileSystem.ReadAllText(_exportPath) + Environment.NewLine + RegistryNames.BottomMarginTrackBarKey() + CType(BottomMarginTrackBar.Value, String), False)
        FileIO.FileSystem.WriteAllText(_exportPath, FileIO.FileSystem.ReadAllText(_exportPath) + Environment.NewLine + RegistryNames.LeftMarginTrackBarKey() + CType(LeftMarginTrackBar.Value, String), False)
        FileIO.FileSystem.WriteAllText(_exportPath, FileIO.FileSystem.ReadAllText(_exportPath) + Environment.NewLine + RegistryNames.RightMarginTrackBarKey() + CType(RightMarginTrackBar.Value, String), False)
        ' DelayTrackBar closes the taskbar section, and the first Explorer check box line follows
        ' it.
        FileIO.FileSystem.WriteAllText(_exportPath, FileIO.FileSystem.ReadAllText(_exportPath) + Environment.NewLine + RegistryNames.DelayTrackBarKey() + CType(DelayTrackBar.Value, String), False)
    End Sub
    ''' <summary>
    ''' Writes 17 check box lines, then one drag-and-drop line and one ThirdComboBox line, 19 in
    ''' all.
    ''' </summary>
    Private Sub ExportExplorerSection()
        ExportFun(RegistryNames.ShowWindowsVersionCheckOn(), RegistryNames.ShowWindowsVersionCheckOff(), ShowWindowsVersionCheck)
        ExportFun(RegistryNames.DisableAeroShakeOn(), RegistryNames.DisableAeroShakeOff(), DisableAeroShake)
        ExportFun(RegistryNames.EnableAutoColorizationCheckOn(), RegistryNames.EnableAutoColorizationCheckOff(), EnableAutoColorizationCheck)
        ExportFun(RegistryNames.HidePreviewPaneOn(), RegistryNames.HidePreviewPaneOff(), HidePreviewPane)
        ExportFun(RegistryNames.DisableAeroPeekOn(), RegistryNames.DisableAeroPeekOff(), DisableAeroPeek)
        ExportFun(RegistryNames.DisableAeroSnapOn(), RegistryNames.DisableAeroSnapOff(), DisableAeroSnap)
        ExportFun(RegistryNames.DontShowLowDiskWarningOn(), RegistryNames.DontShowLowDiskWarningOff(), DontShowLowDiskWarning)
        ExportFun(RegistryNames.ShowStatusBarOn(), RegistryNames.ShowStatusBarOff(), ShowStatusBar)
        ExportFun(RegistryNames.DisableInfoTipsOn(), RegistryNames.DisableInfoTipsOff(), DisableInfoTips)
        ExportFun(RegistryNames.LaunchFoldersInNewWindowOn(), RegistryNames.LaunchFoldersInNewWindowOff(), LaunchFoldersInNewWindow)
        ExportFun(RegistryNames.LastActiveWindowOn(), RegistryNames.LastActiveWindowOff(), LastActiveWindow)
        ' EnableCheckBox, RestoreLastOpened and DeletePageFile are declared with the desktop menu
        ' controls in the other App1 partial file.
        ExportFun(RegistryNames.EnableCheckBoxOn(), RegistryNames.EnableCheckBoxOff(), EnableCheckBox)
        ExportFun(RegistryNames.RestoreLastOpenedOn(), RegistryNames.RestoreLastOpenedOff(), RestoreLastOpened)
        ExportFun(RegistryNames.DeletePageFileOn(), RegistryNames.DeletePageFileOff(), DeletePageFile)
        ExportFun(RegistryNames.CheckByDefaultDoForAllCurrentOn(), RegistryNames.CheckByDefaultDoForAllCurrentOff(), CheckByDefaultDoForAllCurrent)
        ExportFun(RegistryNames.EnableAutoCompleteOn(), RegistryNames.EnableAutoCompleteOff(), EnableAutoComplete)
        ExportFun(RegistryNames.DisableTaskbarAndStartJumplistsOn(), RegistryNames.DisableTaskbarAndStartJumplistsOff(), DisableTaskbarAndStartJumplists)
        ' Stays at the None value when none of the four drag-and-drop radio buttons is checked. If
        ' several were checked, the first one in the order below wins.
        Dim dragDropAction As String = RegistryNames.DragDropActionNone()
        ' Example: with DDcopy and DDmove both checked and DDdef and DDcreateshort not, the chain
        ' passes the first two tests, stops at DDcopy and writes the Copy value.
        If DDdef.Checked Then
            dragDropAction = RegistryNames.DragDropActionDefault()
        ElseIf DDcreateshort.Checked Then
            dragDropAction = RegistryNames.DragDropActionCreateShortcut()
        ElseIf DDcopy.Checked Then
            dragDropAction = RegistryNames.DragDropActionCopy()
        ElseIf DDmove.Checked Then
            dragDropAction = RegistryNames.DragDropActionMove()
        End If
        ' Exactly one drag-and-drop line is written whichever branch ran, so the line count of
        ' this section does not depend on the radio state.
        FileIO.FileSystem.WriteAllText(_exportPath, FileIO.FileSystem.ReadAllText(_exportPath) + Environment.NewLine + RegistryNames.DragDropActionKey() + dragDropAction, False)
        ' Same rule as SecondComboBox: an empty selection in ThirdComboBox writes an empty value.
        FileIO.FileSystem.WriteAllText(_exportPath, FileIO.FileSystem.ReadAllText(_exportPath) + Environment.NewLine + RegistryNames.ThirdComboBoxKey() + ThirdComboBox.SelectedItem?.ToString, False)
    End Sub
    ''' <summary>
    ''' Writes 13 check box lines, then the NotificationsDisplay value as the last line of the
    ''' section, 14 in all.
    ''' </summary>
    Private Sub ExportUniversalUI()
        ExportFun(RegistryNames.DisableLockScreenOn(), RegistryNames.DisableLockScreenOff(), DisableLockScreen)
        ExportFun(RegistryNames.DisableChangingLockScreenImageOn(), RegistryNames.DisableChangingLockScreenImageOff(), DisableChangingLockScreenImage)
        ExportFun(RegistryNames.EnableUserSwitchingOn(), RegistryNames.EnableUserSwitchingOff(), EnableUserSwitching)
        ExportFun(RegistryNames.EnableSlideshowOn(), RegistryNames.EnableSlideshowOff(), EnableSlideshow)
        ExportFun(RegistryNames.SevenOnBatteryOn(), RegistryNames.SevenOnBatteryOff(), SevenOnBattery)
        ExportFun(RegistryNames.UseThosePicsWhichOn(), RegistryNames.UseThosePicsWhichOff(), UseThosePicsWhich)
        ExportFun(RegistryNames.EnableFirstSignInOn(), RegistryNames.EnableFirstSignInOff(), EnableFirstSignIn)
        ExportFun(RegistryNames.TurnOnSmartScreenFilterStoreOn(), RegistryNames.TurnOnSmartScreenFilterStoreOff(), TurnOnSmartScreenFilterStore)
        ExportFun(RegistryNames.DisableLookForOn(), RegistryNames.DisableLookForOff(), DisableLookFor)
        ExportFun(RegistryNames.DisableYouHaveNewAlertOn(), RegistryNames.DisableYouHaveNewAlertOff(), DisableYouHaveNewAlert)
        ExportFun(RegistryNames.DisableToastNotifyOn(), RegistryNames.DisableToastNotifyOff(), DisableToastNotify)
        ExportFun(RegistryNames.EnableTileLockOn(), RegistryNames.EnableTileLockOff(), EnableTileLock)
        ExportFun(RegistryNames.DisableLiveTilesOn(), RegistryNames.DisableLiveTilesOff(), DisableLiveTiles)
        ' The value is written in whatever text form CType gives for the control's Value, with no
        ' formatting applied.
        FileIO.FileSystem.WriteAllText(_exportPath, FileIO.FileSystem.ReadAllText(_exportPath) + Environment.NewLine + RegistryNames.NotificationsDisplayKey() + CType(NotificationsDisplay.Value, String), False)
    End Sub
    ''' <summary>
    ''' Writes 20 check box lines and then the two tab preview delay values, 22 lines in all. Unlike
    ''' the other section writers in this file it is Public, but any caller still needs _exportPath
    ''' set and the file created first, since it appends through that path.
    ''' </summary>
    Public Sub ExportWindows10()
        ExportFun(RegistryNames.ShowHibernateCheckBoxOn(), RegistryNames.ShowHibernateCheckBoxOff(), ShowHibernateCheckBox)
        ExportFun(RegistryNames.ShowSignOutCheckBoxOn(), RegistryNames.ShowSignOutCheckBoxOff(), ShowSignOutCheckBox)
        ExportFun(RegistryNames.ShowSleepCheckBoxOn(), RegistryNames.ShowSleepCheckBoxOff(), ShowSleepCheckBox)
        ExportFun(RegistryNames.HideAllCheckBoxOn(), RegistryNames.HideAllCheckBoxOff(), HideAllCheckBox)
        ExportFun(RegistryNames.ShowLockCheckBoxOn(), RegistryNames.ShowLockCheckBoxOff(), ShowLockCheckBox)
        ExportFun(RegistryNames.AppsUseLightThemeOn(), RegistryNames.AppsUseLightThemeOff(), AppsUseLightTheme)
        ExportFun(RegistryNames.DontReplaceCmdOn(), RegistryNames.DontReplaceCmdOff(), DontReplaceCmd)
        ExportFun(RegistryNames.EnableAccessToCameraCheckBoxOn(), RegistryNames.EnableAccessToCameraCheckBoxOff(), EnableAccessToCameraCheckBox)
        ExportFun(RegistryNames.ShowFrequentFoldersOn(), RegistryNames.ShowFrequentFoldersOff(), ShowFrequentFolders)
        ExportFun(RegistryNames.ShowRecentFilesOn(), RegistryNames.ShowRecentFilesOff(), ShowRecentFiles)
        ExportFun(RegistryNames.UseNewBatteryFlyoutOn(), RegistryNames.UseNewBatteryFlyoutOff(), UseNewBatteryFlyout)
        ExportFun(RegistryNames.UseNewVolumeOn(), RegistryNames.UseNewVolumeOff(), UseNewVolume)
        ExportFun(RegistryNames.NarrowdownOn(), RegistryNames.NarrowdownOff(), Narrowdown)
        ExportFun(RegistryNames.UseIncreasedTaskbarTransparencyOn(), RegistryNames.UseIncreasedTaskbarTransparencyOff(), UseIncreasedTaskbarTransparency)
        ExportFun(RegistryNames.DisableQuickActionOn(), RegistryNames.DisableQuickActionOff(), DisableQuickAction)
        ExportFun(RegistryNames.DisableEdgeTabPreOn(), RegistryNames.DisableEdgeTabPreOff(), DisableEdgeTabPre)
        ExportFun(RegistryNames.EnableSharePageOn(), RegistryNames.EnableSharePageOff(), EnableSharePage)
        ExportFun(RegistryNames.HideWinDefenderIconOn(), RegistryNames.HideWinDefenderIconOff(), HideWinDefenderIcon)
        ExportFun(RegistryNames.DisableInkWorkspaceOn(), RegistryNames.DisableInkWorkspaceOff(), DisableInkWorkspace)
        ExportFun(RegistryNames.DoYouWantToCloseAllTabsOn(), RegistryNames.DoYouWantToCloseAllTabsOff(), DoYouWantToCloseAllTabs)
        ' Both delay values are written after all Windows 10 checkbox lines, and show delay
        ' precedes hide delay.
        FileIO.FileSystem.WriteAllText(_exportPath, FileIO.FileSystem.ReadAllText(_exportPath) + Environment.NewLine + RegistryNames.TabPreShowDelayKey() + CType(TabPreShowDelay.Value, String), False)
        ' The hide delay is the last line of this section, immediately before the first This PC
        ' line.
        FileIO.FileSystem.WriteAllText(_exportPath, FileIO.FileSystem.ReadAllText(_exportPath) + Environment.NewLine + RegistryNames.TabPreHideDelayKey() + CType(TabPreHideDelay.Value, String), False)
    End Sub
    ''' <summary>
    ''' Writes exactly 20 lines, one per check box and no value lines. The last six are the user
    ''' folders Desktop, Documents, Downloads, Music, Pictures and Videos, in that order.
    ''' </summary>
    Private Sub ExportThisPc()
        ExportFun(RegistryNames.SystemThisPcCheckBoxOn(), RegistryNames.SystemThisPcCheckBoxOff(), SystemThisPcCheckBox)
        ExportFun(RegistryNames.ActionCenterThisPcCheckBoxOn(), RegistryNames.ActionCenterThisPcCheckBoxOff(), ActionCenterThisPcCheckBox)
        ExportFun(RegistryNames.PowerOptionsCheckBoxOn(), RegistryNames.PowerOptionsCheckBoxOff(), PowerOptionsCheckBox)
        ExportFun(RegistryNames.SysRestoreThisPcCheckBoxOn(), RegistryNames.SysRestoreThisPcCheckBoxOff(), SysRestoreThisPcCheckBox)
        ExportFun(RegistryNames.NetworkSharingCheckBoxOn(), RegistryNames.NetworkSharingCheckBoxOff(), NetworkSharingCheckBox)
        ExportFun(RegistryNames.DisplayThisPcCheckBoxOn(), RegistryNames.DisplayThisPcCheckBoxOff(), DisplayThisPcCheckBox)
        ExportFun(RegistryNames.FolderOptionsThisPcCheckBoxOn(), RegistryNames.FolderOptionsThisPcCheckBoxOff(), FolderOptionsThisPcCheckBox)
        ExportFun(RegistryNames.OneDriveCheckBoxOn(), RegistryNames.OneDriveCheckBoxOff(), OneDriveCheckBox)
        ExportFun(RegistryNames.TroubleshootingThisPcCheckBoxOn(), RegistryNames.TroubleshootingThisPcCheckBoxOff(), TroubleshootingThisPcCheckBox)
        ExportFun(RegistryNames.ControlPanelThisPcCheckBoxOn(), RegistryNames.ControlPanelThisPcCheckBoxOff(), ControlPanelThisPcCheckBox)
        ExportFun(RegistryNames.ProgramsAndFeaturesThisPcCheckBoxOn(), RegistryNames.ProgramsAndFeaturesThisPcCheckBoxOff(), ProgramsAndFeaturesThisPcCheckBox)
        ExportFun(RegistryNames.UserAccountsThisPcCheckBoxOn(), RegistryNames.UserAccountsThisPcCheckBoxOff(), UserAccountsThisPcCheckBox)
        ExportFun(RegistryNames.RecycleBinThisPcCheckBoxOn(), RegistryNames.RecycleBinThisPcCheckBoxOff(), RecycleBinThisPcCheckBox)
        ExportFun(RegistryNames.PersonalizationThisPcCheckBoxOn(), RegistryNames.PersonalizationThisPcCheckBoxOff(), PersonalizationThisPcCheckBox)
        ExportFun(RegistryNames.DesktopThisPcCheckBoxOn(), RegistryNames.DesktopThisPcCheckBoxOff(), DesktopThisPcCheckBox)
        ExportFun(RegistryNames.DocumentsThisPcOn(), RegistryNames.DocumentsThisPcOff(), DocumentsThisPc)
        ExportFun(RegistryNames.DownloadsThisPcCheckBoxOn(), RegistryNames.DownloadsThisPcCheckBoxOff(), DownloadsThisPcCheckBox)
        ExportFun(RegistryNames.MusicThisPcOn(), RegistryNames.MusicThisPcOff(), MusicThisPc)
        ExportFun(RegistryNames.PicturesThisPcOn(), RegistryNames.PicturesThisPcOff(), PicturesThisPc)
        ExportFun(RegistryNames.VideosThisPcOn(), RegistryNames.VideosThisPcOff(), VideosThisPc)
    End Sub
    ''' <summary>
    ''' Writes 10 check box lines, then the InputTextBox, NotesRichTextBox and ComboBox1 values: 13
    ''' lines when neither text contains a line break.
    ''' </summary>
    Private Sub ExportUserAccounts()
        ExportFun(RegistryNames.FirstOptionCheckBoxOn(), RegistryNames.FirstOptionCheckBoxOff(), FirstOptionCheckBox)
        ExportFun(RegistryNames.SecondaryOptionCheckBoxOn(), RegistryNames.SecondaryOptionCheckBoxOff(), SecondaryOptionCheckBox)
        ExportFun(RegistryNames.PrimaryOptionCheckBoxOn(), RegistryNames.PrimaryOptionCheckBoxOff(), PrimaryOptionCheckBox)
        ExportFun(RegistryNames.DisableUpdatingGroupCheckOn(), RegistryNames.DisableUpdatingGroupCheckOff(), DisableUpdatingGroupCheck)
        ExportFun(RegistryNames.DisableSwitchingOn(), RegistryNames.DisableSwitchingOff(), DisableSwitching)
        ExportFun(RegistryNames.EnableVirtualizationOn(), RegistryNames.EnableVirtualizationOff(), EnableVirtualization)
        ExportFun(RegistryNames.EnableAdminApprovalOn(), RegistryNames.EnableAdminApprovalOff(), EnableAdminApproval)
        ExportFun(RegistryNames.EnableDetectionOfOn(), RegistryNames.EnableDetectionOfOff(), EnableDetectionOf)
        ExportFun(RegistryNames.EnableVerboseOn(), RegistryNames.EnableVerboseOff(), EnableVerbose)
        ExportFun(RegistryNames.DisableCadOn(), RegistryNames.DisableCadOff(), DisableCad)
        ' Text is written exactly as entered. Any line breaks in it end up as extra lines in the
        ' file, and those lines do not start with a key.
        FileIO.FileSystem.WriteAllText(_exportPath, FileIO.FileSystem.ReadAllText(_exportPath) + Environment.NewLine + RegistryNames.InputTextBoxKey() + InputTextBox.Text, False)
        ' Multi-line notes spread over several lines of the file in the same way, after the
        ' NotesRichTextBox key.
        FileIO.FileSystem.WriteAllText(_exportPath, FileIO.FileSystem.ReadAllText(_exportPath) + Environment.NewLine + RegistryNames.NotesRichTextBoxKey() + NotesRichTextBox.Text, False)
        ' ComboBox1 uses ToString, and an empty selection writes an empty value here as well.
        FileIO.FileSystem.WriteAllText(_exportPath, FileIO.FileSystem.ReadAllText(_exportPath) + Environment.NewLine + RegistryNames.ComboBox1Key() + ComboBox1.SelectedItem?.ToString, False)
    End Sub
    ''' <summary>
    ''' Writes 13 check box lines followed by three slider values, 16 lines in all.
    ''' </summary>
    Private Sub ExportPerformance()
        ExportFun(RegistryNames.AutoEndNonResponCheckOn(), RegistryNames.AutoEndNonResponCheckOff(), AutoEndNonResponCheck)
        ExportFun(RegistryNames.DisableWinTimeOn(), RegistryNames.DisableWinTimeOff(), DisableWinTime)
        ExportFun(RegistryNames.RestartShellAutoCheckOn(), RegistryNames.RestartShellAutoCheckOff(), RestartShellAutoCheck)
        ExportFun(RegistryNames.DisableTabletInputOn(), RegistryNames.DisableTabletInputOff(), DisableTabletInput)
        ExportFun(RegistryNames.AlwaysUnloadDllsCheckOn(), RegistryNames.AlwaysUnloadDllsCheckOff(), AlwaysUnloadDllsCheck)
        ExportFun(RegistryNames.DisableSecurityCenterServiceOn(), RegistryNames.DisableSecurityCenterServiceOff(), DisableSecurityCenterService)
        ExportFun(RegistryNames.DisableAutomaticFolderViewCheckOn(), RegistryNames.DisableAutomaticFolderViewCheckOff(), DisableAutomaticFolderViewCheck)
        ExportFun(RegistryNames.DisablePrefetchServiceOn(), RegistryNames.DisablePrefetchServiceOff(), DisablePrefetchService)
        ExportFun(RegistryNames.TurnOffSearchIndexerOn(), RegistryNames.TurnOffSearchIndexerOff(), TurnOffSearchIndexer)
        ' DisableSuperFetch and DisablePrinterSpool below are declared with the desktop menu
        ' controls in the other App1 partial file.
        ExportFun(RegistryNames.DisableSuperFetchOn(), RegistryNames.DisableSuperFetchOff(), DisableSuperFetch)
        ExportFun(RegistryNames.IncreaseForegroundPriorityOn(), RegistryNames.IncreaseForegroundPriorityOff(), IncreaseForegroundPriority)
        ExportFun(RegistryNames.DisablePrinterSpoolOn(), RegistryNames.DisablePrinterSpoolOff(), DisablePrinterSpool)
        ExportFun(RegistryNames.DisableSmoothScrollingOn(), RegistryNames.DisableSmoothScrollingOff(), DisableSmoothScrolling)
        ' Three slider lines close the services section, always in the order FirstBar, SecondBar,
        ' ThirdBar.
        FileIO.FileSystem.WriteAllText(_exportPath, FileIO.FileSystem.ReadAllText(_exportPath) + Environment.NewLine + RegistryNames.FirstBarKey() + CType(FirstBar.Value, String), False)
        FileIO.FileSystem.WriteAllText(_exportPath, FileIO.FileSystem.ReadAllText(_exportPath) + Environment.NewLine + RegistryNames.SecondBarKey() + CType(SecondBar.Value, String), False)
        FileIO.FileSystem.WriteAllText(_exportPath, FileIO.FileSystem.ReadAllText(_exportPath) + Environment.NewLine + RegistryNames.ThirdBarKey() + CType(ThirdBar.Value, String), False)
    End Sub
    ''' <summary>
    ''' Writes 25 lines, one per check box and nothing else.
    ''' </summary>
    Private Sub ExportSecurity()
        ExportFun(RegistryNames.DisableRegistryEditingOn(), RegistryNames.DisableRegistryEditingOff(), DisableRegistryEditing)
        ExportFun(RegistryNames.DisableUserAccountControlOn(), RegistryNames.DisableUserAccountControlOff(), DisableUserAccountControl)
        ExportFun(RegistryNames.DisableControlPanelOn(), RegistryNames.DisableControlPanelOff(), DisableControlPanel)
        ExportFun(RegistryNames.DisableShutdownOn(), RegistryNames.DisableShutdownOff(), DisableShutdown)
        ExportFun(RegistryNames.DisableTaskManagerOn(), RegistryNames.DisableTaskManagerOff(), DisableTaskManager)
        ExportFun(RegistryNames.DisableAbilityOn(), RegistryNames.DisableAbilityOff(), DisableAbility)
        ExportFun(RegistryNames.DisableWinKeyShortcutsOn(), RegistryNames.DisableWinKeyShortcutsOff(), DisableWinKeyShortcuts)
        ExportFun(RegistryNames.DisableCommandPromptOn(), RegistryNames.DisableCommandPromptOff(), DisableCommandPrompt)
        ExportFun(RegistryNames.DisableSystemRestoreOn(), RegistryNames.DisableSystemRestoreOff(), DisableSystemRestore)
        ExportFun(RegistryNames.DisableSnapInsOn(), RegistryNames.DisableSnapInsOff(), DisableSnapIns)
        ExportFun(RegistryNames.DisableAutoLogonOn(), RegistryNames.DisableAutoLogonOff(), DisableAutoLogon)
        ExportFun(RegistryNames.DisableFolderOptionsMenuCheckOn(), RegistryNames.DisableFolderOptionsMenuCheckOff(), DisableFolderOptionsMenuCheck)
        ExportFun(RegistryNames.DisableAdminSharesOn(), RegistryNames.DisableAdminSharesOff(), DisableAdminShares)
        ExportFun(RegistryNames.DisableFileEncryptionOn(), RegistryNames.DisableFileEncryptionOff(), DisableFileEncryption)
        ExportFun(RegistryNames.DisableExplorerContextMenuCheckOn(), RegistryNames.DisableExplorerContextMenuCheckOff(), DisableExplorerContextMenuCheck)
        ExportFun(RegistryNames.DisableWallpaperChangeOn(), RegistryNames.DisableWallpaperChangeOff(), DisableWallpaperChange)
        ExportFun(RegistryNames.DisableAccessToTaskbarConCheckOn(), RegistryNames.DisableAccessToTaskbarConCheckOff(), DisableAccessToTaskbarConCheck)
        ExportFun(RegistryNames.TurnOffUserSwitchingOn(), RegistryNames.TurnOffUserSwitchingOff(), TurnOffUserSwitching)
        ExportFun(RegistryNames.RestrictAccessToTaskbarAndStartCheckOn(), RegistryNames.RestrictAccessToTaskbarAndStartCheckOff(), RestrictAccessToTaskbarAndStartCheck)
        ExportFun(RegistryNames.DisableDisplayPerformanceOn(), RegistryNames.DisableDisplayPerformanceOff(), DisableDisplayPerformance)
        ExportFun(RegistryNames.DisableWinErrorReportingOn(), RegistryNames.DisableWinErrorReportingOff(), DisableWinErrorReporting)
        ExportFun(RegistryNames.DisableWinMobilityCenterOn(), RegistryNames.DisableWinMobilityCenterOff(), DisableWinMobilityCenter)
        ExportFun(RegistryNames.DisableWindowsDefenderOn(), RegistryNames.DisableWindowsDefenderOff(), DisableWindowsDefender)
        ExportFun(RegistryNames.DisableOneDriveOn(), RegistryNames.DisableOneDriveOff(), DisableOneDrive)
        ' DisableWinUpdate is declared in the desktop menu partial file, and its line is the last
        ' of the security section.
        ExportFun(RegistryNames.DisableWinUpdateOn(), RegistryNames.DisableWinUpdateOff(), DisableWinUpdate)
    End Sub
    ''' <summary>
    ''' Writes 20 lines, one per check box, with no value lines.
    ''' </summary>
    Private Sub ExportPrivacy()
        ExportFun(RegistryNames.DisableAppTelemetryOn(), RegistryNames.DisableAppTelemetryOff(), DisableAppTelemetry)
        ExportFun(RegistryNames.DisableWinUpdateSharingOn(), RegistryNames.DisableWinUpdateSharingOff(), DisableWinUpdateSharing)
        ExportFun(RegistryNames.DisableBiometricsOn(), RegistryNames.DisableBiometricsOff(), DisableBiometrics)
        ExportFun(RegistryNames.DisableWindowsFeedbackOn(), RegistryNames.DisableWindowsFeedbackOff(), DisableWindowsFeedback)
        ExportFun(RegistryNames.DisableAndResetAdvertisingIdOn(), RegistryNames.DisableAndResetAdvertisingIdOff(), DisableAndResetAdvertisingId)
        ExportFun(RegistryNames.DisablePasswordRevealOn(), RegistryNames.DisablePasswordRevealOff(), DisablePasswordReveal)
        ExportFun(RegistryNames.DisableHandwritingDataSharingOn(), RegistryNames.DisableHandwritingDataSharingOff(), DisableHandwritingDataSharing)
        ExportFun(RegistryNames.DisableStepsRecorderOn(), RegistryNames.DisableStepsRecorderOff(), DisableStepsRecorder)
        ExportFun(RegistryNames.DisableWebSearchOn(), RegistryNames.DisableWebSearchOff(), DisableWebSearch)
        ExportFun(RegistryNames.DisableInventoryCollectorOn(), RegistryNames.DisableInventoryCollectorOff(), DisableInventoryCollector)
        ExportFun(RegistryNames.DisableCortanaOn(), RegistryNames.DisableCortanaOff(), DisableCortana)
        ExportFun(RegistryNames.DisableApplicationTelemetryOn(), RegistryNames.DisableApplicationTelemetryOff(), DisableApplicationTelemetry)
        ExportFun(RegistryNames.DisableWiFiSenseOn(), RegistryNames.DisableWiFiSenseOff(), DisableWiFiSense)
        ExportFun(RegistryNames.DisableSyncSettingsOn(), RegistryNames.DisableSyncSettingsOff(), DisableSyncSettings)
        ExportFun(RegistryNames.DisableLocationAccessOn(), RegistryNames.DisableLocationAccessOff(), DisableLocationAccess)
        ExportFun(RegistryNames.DisableAppAccessCalenderOn(), RegistryNames.DisableAppAccessCalenderOff(), DisableAppAccessCalender)
        ExportFun(RegistryNames.DisableAppAccessCameraOn(), RegistryNames.DisableAppAccessCameraOff(), DisableAppAccessCamera)
        ExportFun(RegistryNames.DisableAppAccessMicrophoneOn(), RegistryNames.DisableAppAccessMicrophoneOff(), DisableAppAccessMicrophone)
        ExportFun(RegistryNames.DisableAppAccessMessagesOn(), RegistryNames.DisableAppAccessMessagesOff(), DisableAppAccessMessages)
        ExportFun(RegistryNames.DisableAppAccessUserAccountOn(), RegistryNames.DisableAppAccessUserAccountOff(), DisableAppAccessUserAccount)
    End Sub
    ''' <summary>
    ''' Writes 25 check box lines and then the home page text: 26 lines as long as that text stays
    ''' on one line.
    ''' </summary>
    Private Sub ExportInternetExplorer()
        ExportFun(RegistryNames.EnableMenuBarOn(), RegistryNames.EnableMenuBarOff(), EnableMenuBar)
        ExportFun(RegistryNames.EnableSuggestedSitesOn(), RegistryNames.EnableSuggestedSitesOff(), EnableSuggestedSites)
        ExportFun(RegistryNames.EnableCaretOn(), RegistryNames.EnableCaretOff(), EnableCaret)
        ExportFun(RegistryNames.UseClearTypeOn(), RegistryNames.UseClearTypeOff(), UseClearType)
        ExportFun(RegistryNames.DisableCompatibilityViewOn(), RegistryNames.DisableCompatibilityViewOff(), DisableCompatibilityView)
        ExportFun(RegistryNames.ShowTabsBelowAddressBarOn(), RegistryNames.ShowTabsBelowAddressBarOff(), ShowTabsBelowAddressBar)
        ExportFun(RegistryNames.ClearCacheOnExitOn(), RegistryNames.ClearCacheOnExitOff(), ClearCacheOnExit)
        ExportFun(RegistryNames.NotifyWhenDownloadCompletesOn(), RegistryNames.NotifyWhenDownloadCompletesOff(), NotifyWhenDownloadCompletes)
        ExportFun(RegistryNames.WarnOnClosingMultipleTabsOn(), RegistryNames.WarnOnClosingMultipleTabsOff(), WarnOnClosingMultipleTabs)
        ExportFun(RegistryNames.AutoHideTabBarOn(), RegistryNames.AutoHideTabBarOff(), AutoHideTabBar)
        ExportFun(RegistryNames.SpeedUpIeOn(), RegistryNames.SpeedUpIeOff(), SpeedUpIe)
        ExportFun(RegistryNames.LoadInFullScreenOn(), RegistryNames.LoadInFullScreenOff(), LoadInFullScreen)
        ExportFun(RegistryNames.EnableDoNotTrackOn(), RegistryNames.EnableDoNotTrackOff(), EnableDoNotTrack)
        ExportFun(RegistryNames.CheckExecSignaturesOn(), RegistryNames.CheckExecSignaturesOff(), CheckExecSignatures)
        ExportFun(RegistryNames.EnableAutoImageResizeOn(), RegistryNames.EnableAutoImageResizeOff(), EnableAutoImageResize)
        ExportFun(RegistryNames.AllowRunningExecutablesOn(), RegistryNames.AllowRunningExecutablesOff(), AllowRunningExecutables)
        ExportFun(RegistryNames.EnableSmoothScrollingOn(), RegistryNames.EnableSmoothScrollingOff(), EnableSmoothScrolling)
        ExportFun(RegistryNames.DisableActiveScriptingOn(), RegistryNames.DisableActiveScriptingOff(), DisableActiveScripting)
        ExportFun(RegistryNames.ShowHttpErrorsOn(), RegistryNames.ShowHttpErrorsOff(), ShowHttpErrors)
        ExportFun(RegistryNames.DisableScriptingOfJavaOn(), RegistryNames.DisableScriptingOfJavaOff(), DisableScriptingOfJava)
        ExportFun(RegistryNames.DisableScriptDebuggingOn(), RegistryNames.DisableScriptDebuggingOff(), DisableScriptDebugging)
        ExportFun(RegistryNames.UseSoftwareRenderingOn(), RegistryNames.UseSoftwareRenderingOff(), UseSoftwareRendering)
        ExportFun(RegistryNames.EnableDomStorageOn(), RegistryNames.EnableDomStorageOff(), EnableDomStorage)
        ExportFun(RegistryNames.EnableThirdPartyOn(), RegistryNames.EnableThirdPartyOff(), EnableThirdParty)
        ExportFun(RegistryNames.EnableSmartScreenOn(), RegistryNames.EnableSmartScreenOff(), EnableSmartScreen)
        ' The home page text is written as entered, with nothing between it and its key.
        FileIO.FileSystem.WriteAllText(_exportPath, FileIO.FileSystem.ReadAllText(_exportPath) + Environment.NewLine + RegistryNames.HomePageTextBoxKey() + HomePageTextBox.Text, False)
    End Sub
    ''' <summary>
    ''' Writes 18 check box lines and then 18 combo box lines. Each combo line is a key followed by
    ''' the selected item's text, or by nothing.
    ''' </summary>
    Private Sub ExportUniversalApps()
        ExportFun(RegistryNames.ModNewsCheckBoxOn(), RegistryNames.ModNewsCheckBoxOff(), ModNewsCheckBox)
        ExportFun(RegistryNames.GamesCheckBoxOn(), RegistryNames.GamesCheckBoxOff(), GamesCheckBox)
        ExportFun(RegistryNames.TravelCheckBoxOn(), RegistryNames.TravelCheckBoxOff(), TravelCheckBox)
        ExportFun(RegistryNames.WeatherCheckBoxOn(), RegistryNames.WeatherCheckBoxOff(), WeatherCheckBox)
        ExportFun(RegistryNames.MapsCheckBoxOn(), RegistryNames.MapsCheckBoxOff(), MapsCheckBox)
        ExportFun(RegistryNames.SportsCheckBoxOn(), RegistryNames.SportsCheckBoxOff(), SportsCheckBox)
        ExportFun(RegistryNames.PeopleCheckBoxOn(), RegistryNames.PeopleCheckBoxOff(), PeopleCheckBox)
        ExportFun(RegistryNames.CalendarCheckBoxOn(), RegistryNames.CalendarCheckBoxOff(), CalendarCheckBox)
        ExportFun(RegistryNames.MailCheckBoxOn(), RegistryNames.MailCheckBoxOff(), MailCheckBox)
        ExportFun(RegistryNames.VideoCheckBoxOn(), RegistryNames.VideoCheckBoxOff(), VideoCheckBox)
        ExportFun(RegistryNames.MusicCheckBoxOn(), RegistryNames.MusicCheckBoxOff(), MusicCheckBox)
        ExportFun(RegistryNames.StoreCheckBoxOn(), RegistryNames.StoreCheckBoxOff(), StoreCheckBox)
        ExportFun(RegistryNames.FinanceCheckBoxOn(), RegistryNames.FinanceCheckBoxOff(), FinanceCheckBox)
        ExportFun(RegistryNames.ReadingListCheckBoxOn(), RegistryNames.ReadingListCheckBoxOff(), ReadingListCheckBox)
        ExportFun(RegistryNames.ModEdgeOn(), RegistryNames.ModEdgeOff(), ModEdge)
        ExportFun(RegistryNames.ModSettingsOn(), RegistryNames.ModSettingsOff(), ModSettings)
        ExportFun(RegistryNames.ModAlarmsClockOn(), RegistryNames.ModAlarmsClockOff(), ModAlarmsClock)
        ExportFun(RegistryNames.ModOneNoteOn(), RegistryNames.ModOneNoteOff(), ModOneNote)
        ' These lines use & with SelectedItem, which is an Object. When nothing is selected, &
        ' treats the missing item as an empty string, so the key is written with nothing after it.
        FileIO.FileSystem.WriteAllText(_exportPath, FileIO.FileSystem.ReadAllText(_exportPath) + Environment.NewLine + RegistryNames.NewsComboBoxKey() & NewsComboBox.SelectedItem, False)
        ' + binds tighter than &, so the file content, line break and key are joined first and the
        ' selected item is appended last. The resulting text is the same as a left-to-right join.
        FileIO.FileSystem.WriteAllText(_exportPath, FileIO.FileSystem.ReadAllText(_exportPath) + Environment.NewLine + RegistryNames.TravelComboBoxKey() & TravelComboBox.SelectedItem, False)
        FileIO.FileSystem.WriteAllText(_exportPath, FileIO.FileSystem.ReadAllText(_exportPath) + Environment.NewLine + RegistryNames.MapsComboBoxKey() & MapsComboBox.SelectedItem, False)
        FileIO.FileSystem.WriteAllText(_exportPath, FileIO.FileSystem.ReadAllText(_exportPath) + Environment.NewLine + RegistryNames.PeopleComboBoxKey() & PeopleComboBox.SelectedItem, False)
        FileIO.FileSystem.WriteAllText(_exportPath, FileIO.FileSystem.ReadAllText(_exportPath) + Environment.NewLine + RegistryNames.MailComboBoxKey() & MailComboBox.SelectedItem, False)
        FileIO.FileSystem.WriteAllText(_exportPath, FileIO.FileSystem.ReadAllText(_exportPath) + Environment.NewLine + RegistryNames.MusicComboBoxKey() & MusicComboBox.SelectedItem, False)
        FileIO.FileSystem.WriteAllText(_exportPath, FileIO.FileSystem.ReadAllText(_exportPath) + Environment.NewLine + RegistryNames.FinanceComboBoxKey() & FinanceComboBox.SelectedItem, False)
        ' The Cb-named boxes are interleaved: CbEdge and CbAlarmsClock sit between Finance and
        ' Games, while CbSettings and CbOneNote close the list.
        FileIO.FileSystem.WriteAllText(_exportPath, FileIO.FileSystem.ReadAllText(_exportPath) + Environment.NewLine + RegistryNames.CbEdgeKey() & CbEdge.SelectedItem, False)
        FileIO.FileSystem.WriteAllText(_exportPath, FileIO.FileSystem.ReadAllText(_exportPath) + Environment.NewLine + RegistryNames.CbAlarmsClockKey() & CbAlarmsClock.SelectedItem, False)
        FileIO.FileSystem.WriteAllText(_exportPath, FileIO.FileSystem.ReadAllText(_exportPath) + Environment.NewLine + RegistryNames.GamesComboBoxKey() & GamesComboBox.SelectedItem, False)
        FileIO.FileSystem.WriteAllText(_exportPath, FileIO.FileSystem.ReadAllText(_exportPath) + Environment.NewLine + RegistryNames.WeatherComboBoxKey() & WeatherComboBox.SelectedItem, False)
        FileIO.FileSystem.WriteAllText(_exportPath, FileIO.FileSystem.ReadAllText(_exportPath) + Environment.NewLine + RegistryNames.SportsComboBoxKey() & SportsComboBox.SelectedItem, False)
        FileIO.FileSystem.WriteAllText(_exportPath, FileIO.FileSystem.ReadAllText(_exportPath) + Environment.NewLine + RegistryNames.CalendarComboBoxKey() & CalendarComboBox.SelectedItem, False)
        FileIO.FileSystem.WriteAllText(_exportPath, FileIO.FileSystem.ReadAllText(_exportPath) + Environment.NewLine + RegistryNames.VideoComboBoxKey() & VideoComboBox.SelectedItem, False)
        FileIO.FileSystem.WriteAllText(_exportPath, FileIO.FileSystem.ReadAllText(_exportPath) + Environment.NewLine + RegistryNames.StoreComboBoxKey() & StoreComboBox.SelectedItem, False)
        FileIO.FileSystem.WriteAllText(_exportPath, FileIO.FileSystem.ReadAllText(_exportPath) + Environment.NewLine + RegistryNames.ReadingListComboBoxKey() & ReadingListComboBox.SelectedItem, False)
        FileIO.FileSystem.WriteAllText(_exportPath, FileIO.FileSystem.ReadAllText(_exportPath) + Environment.NewLine + RegistryNames.CbSettingsKey() & CbSettings.SelectedItem, False)
        ' Dropdown lines follow all checkbox lines of this section, in a fixed order that differs
        ' from the checkbox order above.
        FileIO.FileSystem.WriteAllText(_exportPath, FileIO.FileSystem.ReadAllText(_exportPath) + Environment.NewLine + RegistryNames.CbOneNoteKey() & CbOneNote.SelectedItem, False)
    End Sub
End Class
